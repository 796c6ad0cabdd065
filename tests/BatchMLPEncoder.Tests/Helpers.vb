' xunit runs the tests one at a time: each waits in the program's ShowDialog until an answer
' closes the dialog.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    ''' <summary>Answers the dialog's next showings, one answer each, in order, from inside its modal loop.</summary>
    Sub Answer(ByVal Dialog As Form, ByVal ParamArray Answers() As Action)
        Dim Count As Integer = 0
        Dim Handler As EventHandler = Nothing
        Handler = Sub(sender, e)
                      If Not Dialog.Visible Then Return
                      Count += 1
                      If Count = Answers.Length Then RemoveHandler Dialog.VisibleChanged, Handler
                      Dialog.BeginInvoke(Answers(Count - 1))
                  End Sub
        AddHandler Dialog.VisibleChanged, Handler
    End Sub

    ''' <summary>Writes a second of silent 16-bit mono PCM at 48000 Hz; the header may claim other bits.</summary>
    Function WriteWav(ByVal Path As String, Optional ByVal HeaderBits As Short = 16) As String
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Path))
        Using Writer As New IO.BinaryWriter(IO.File.Create(Path))
            Writer.Write("RIFF".ToCharArray()) : Writer.Write(36 + 96000) : Writer.Write("WAVEfmt ".ToCharArray())
            Writer.Write(16) : Writer.Write(CShort(1)) : Writer.Write(CShort(1)) : Writer.Write(48000) : Writer.Write(96000)
            Writer.Write(CShort(2)) : Writer.Write(HeaderBits)
            Writer.Write("data".ToCharArray()) : Writer.Write(96000) : Writer.Write(New Byte(95999) {})
        End Using
        Return Path
    End Function

    ''' <summary>The path of a stand-in in stubs/, from the tests' bin/Debug/net48 folder.</summary>
    Function Stub(ByVal Name As String) As String
        Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs", Name))
    End Function

    Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function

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
