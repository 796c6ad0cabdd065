' Answers a modal dialog of the program: xunit runs the tests one at a time, and each waits in
' ShowDialog until the answer closes the dialog.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Dialogs
    ''' <summary>Runs Answer once, when the dialog is shown next.</summary>
    Sub OnNextShown(ByVal Dialog As Form, ByVal Answer As Action)
        Dim Handler As EventHandler = Nothing
        Handler = Sub(sender, e)
                      RemoveHandler Dialog.Shown, Handler
                      Answer()
                  End Sub
        AddHandler Dialog.Shown, Handler
    End Sub

    ReadOnly Property Settings As Global.Batch_MLP_Encoder.My.MySettings
        Get
            Return Global.Batch_MLP_Encoder.My.MySettings.Default
        End Get
    End Property

    ReadOnly Property Forms As Global.Batch_MLP_Encoder.My.MyProject.MyForms
        Get
            Return Global.Batch_MLP_Encoder.My.MyProject.Forms
        End Get
    End Property
End Module
