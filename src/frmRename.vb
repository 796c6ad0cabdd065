''' <summary>
''' Rename dialog: the ShowDialog(FileName) overload stores the trimmed name, prefills the title and
''' text box, then shows the form modally, where Load selects the prefilled text and Shown beeps.
''' </summary>
Public Class frmRename
    Protected strFileName As String
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        If txtName.Text = String.Empty Or Trim(txtName.Text) = strFileName Then
            btnRename.Enabled = False
        Else : btnRename.Enabled = True
        End If
    End Sub

    Public Overloads Function ShowDialog(ByVal FileName As String) As System.Windows.Forms.DialogResult
        strFileName = Trim(FileName)
        Me.Text = strFileName & " - 重命名"
        ' Assigning the text raises TextChanged, which disables the rename button until the name
        ' differs.
        txtName.Text = strFileName
        Return ShowDialog()
    End Function

    Private Sub frmRename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtName.SelectAll()
    End Sub

    Private Sub frmRename_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
    End Sub
End Class
