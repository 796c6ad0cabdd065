Public Class frmMain

    Private Sub btnGPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPL.Click
        frmGPL.ShowDialog()
    End Sub
End Class
