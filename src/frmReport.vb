''' <summary>
''' Result dialog built by the ShowDialog(Successful, ...) overload before it shows itself modally,
''' with an asterisk sound. Success shrinks it to a message-only height and hides the list; failure
''' makes it taller and lists one row per failed path, with its reason as a subitem.
''' </summary>
Public Class frmReport
    Private Sub frmReport_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
    End Sub

    ''' <summary>
    ''' 显示用户指定的对话框。
    ''' </summary>
    ''' <param name="Successful">对话框的消息正文是否是“成功”。</param>
    ''' <param name="ErrorFilePath">任务失败的文件的路径列表。</param>
    ''' <param name="ErrorReason">任务失败的原因列表。</param>
    Public Overloads Function ShowDialog(ByVal Successful As Boolean, Optional ByRef ErrorFilePath As Generic.List(Of String) = Nothing, Optional ByVal ErrorReason As Generic.List(Of String) = Nothing) As System.Windows.Forms.DialogResult
        If Successful = True Then '成功
            Me.Size = New Size(631, 100)
            lvlstErrorFile.Visible = False
            lblMessage.Text = "恭喜你！任务成功完成，并且程序没有返回任何错误。但这不保证生成的MLP文件一定符合您的期望值。"
        Else '失败
            Me.Size = New Size(631, 258)
            lblMessage.Text = "程序报告有文件生成失败。以下是生成失败的文件列表："
            lvlstErrorFile.Visible = True
            lvlstErrorFile.Items.Clear()
            ' Paths and reasons pair by index, so on failure both lists must be given and
            ' ErrorReason must be at least as long as ErrorFilePath.
            For t As Integer = 0 To ErrorFilePath.Count - 1
                Dim Item As New ListViewItem(ErrorFilePath.Item(t))
                Item.SubItems.Add(ErrorReason.Item(t))
                lvlstErrorFile.Items.Add(Item)
            Next
        End If

        Return Me.ShowDialog()
    End Function
End Class
