Public Class frmMain

    Private Sub btnGPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPL.Click
        frmGPL.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If dlgOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            AddFiles(dlgOpen.FileNames)
        End If
    End Sub

    ''' <summary>
    ''' 按顺序将文件加入列表。重名时请用户重命名，音频信息不完整时请用户填写；用户取消则忽略该文件。
    ''' </summary>
    ''' <param name="FilePaths">要加入的文件的路径。</param>
    Friend Sub AddFiles(ByVal FilePaths() As String)
        For Each FilePath As String In FilePaths
            Dim FileName As String = IO.Path.GetFileNameWithoutExtension(FilePath)
            Do While lvlstFile.Items.ContainsKey(FileName)
                If frmRename.ShowDialog(FileName) <> System.Windows.Forms.DialogResult.OK Then Continue For
                FileName = Trim(frmRename.txtName.Text)
            Loop

            ' 读不出标签的文件，五项都是 0。
            Dim Length As Double = 0
            Dim SampleRate As Integer = 0, BitsPerSample As Integer = 0, Channels As Integer = 0, BitRate As Integer = 0
            Try
                Using Tag As TagLib.File = TagLib.File.Create(FilePath)
                    Length = Tag.Properties.Duration.TotalSeconds
                    SampleRate = Tag.Properties.AudioSampleRate
                    BitsPerSample = Tag.Properties.BitsPerSample
                    Channels = Tag.Properties.AudioChannels
                    BitRate = Tag.Properties.AudioBitrate
                End Using
            Catch ex As Exception
            End Try

            If Length = 0 Or SampleRate = 0 Or BitsPerSample = 0 Or Channels = 0 Or BitRate = 0 Then
                If frmEnterInfo.ShowDialog(FileName, Length, SampleRate, BitsPerSample, Channels, BitRate, FilePath) <> System.Windows.Forms.DialogResult.OK Then Continue For
                Length = CDbl(frmEnterInfo.txtLength.Text)
                SampleRate = CInt(frmEnterInfo.txtSampleRate.Text)
                BitsPerSample = CInt(frmEnterInfo.txtBitsPerSample.Text)
                Channels = CInt(frmEnterInfo.txtChannels.Text)
                BitRate = CInt(frmEnterInfo.txtBitRate.Text)
            End If

            Dim Item As New ListViewItem(FileName)
            Item.Name = FileName
            Item.SubItems.AddRange(New String() {FilePath, Length, SampleRate, BitsPerSample, Channels, BitRate})
            lvlstFile.Items.Add(Item)
        Next
    End Sub
End Class
