''' <summary>
''' Shows license text, starting with the caret at the top, and closes on OK.
''' </summary>
Public Class frmGPL

    Private Sub frmGPL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtGPL.Select(0, 0)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
