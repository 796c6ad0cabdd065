''' <summary>
''' Builds a list of audio files with their duration and PCM format, then encodes each one to MLP.
''' Each file is first decoded to a temporary WAV with eac3to, and that WAV is then passed to the
''' MLP encoder. AddFiles fills lvlstFile, and btnEncode_Click reads the same rows back by fixed
''' sub-item positions, so the column order in AddFiles must match the indexes used there. RunStep
''' turns each external run into Nothing or a failure message, and the failures are gathered for
''' frmReport.
''' </summary>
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
            ' Item names double as list keys, so this is a loop: a name typed into the dialog can
            ' clash too, and it is checked again.
            Do While lvlstFile.Items.ContainsKey(FileName)
                ' Continue For leaves the rename loop and drops only this file; later paths are
                ' still processed.
                If frmRename.ShowDialog(FileName) <> System.Windows.Forms.DialogResult.OK Then Continue For
                FileName = Trim(frmRename.txtName.Text)
            Loop

            ' 读不出标签的文件，五项都是 0。
            Dim Length As Double = 0
            Dim SampleRate As Integer = 0, BitsPerSample As Integer = 0, Channels As Integer = 0, BitRate As Integer = 0
            ' Any read failure is swallowed. Values assigned before the exception keep their
            ' values and the rest stay 0, which the check below sends to the dialog.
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

            ' A single zero among the five is enough to ask, and the dialog is given the values
            ' found so far.
            If Length = 0 Or SampleRate = 0 Or BitsPerSample = 0 Or Channels = 0 Or BitRate = 0 Then
                If frmEnterInfo.ShowDialog(FileName, Length, SampleRate, BitsPerSample, Channels, BitRate, FilePath) <> System.Windows.Forms.DialogResult.OK Then Continue For
                ' These conversions rely on frmEnterInfo enabling OK only for numbers above zero
                ' that fit their type.
                Length = CDbl(frmEnterInfo.txtLength.Text)
                SampleRate = CInt(frmEnterInfo.txtSampleRate.Text)
                BitsPerSample = CInt(frmEnterInfo.txtBitsPerSample.Text)
                Channels = CInt(frmEnterInfo.txtChannels.Text)
                BitRate = CInt(frmEnterInfo.txtBitRate.Text)
            End If

            Dim Item As New ListViewItem(FileName)
            ' Setting Name is what lets ContainsKey find this file on later calls.
            Item.Name = FileName
            ' The column order is name, path, length, sample rate, bits, channels and bit rate.
            ' btnEncode_Click reads the path from index 1 and passes indexes 3 to 5 to the
            ' encoder. For one second of 16-bit mono at 48000 Hz this gives 1, 48000, 16, 1 and
            ' 768.
            Item.SubItems.AddRange(New String() {FilePath, Length, SampleRate, BitsPerSample, Channels, BitRate})
            lvlstFile.Items.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' 按列表顺序，先用 eac3to 将每个文件解码为临时 WAV，再用 MLP 编码器生成 MLP，最后报告失败的文件。
    ''' </summary>
    Private Sub btnEncode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncode.Click
        Dim ErrorFilePath As New Generic.List(Of String)
        Dim ErrorReason As New Generic.List(Of String)
        For Each Item As ListViewItem In lvlstFile.Items
            ' Both paths come from the item text, which AddFiles keeps unique, so two rows never
            ' share a WAV or MLP name.
            Dim WavPath As String = IO.Path.Combine(My.Settings.TempPath, Item.Text & ".wav")
            Dim MlpPath As String = IO.Path.Combine(My.Settings.SavePath, Item.Text & ".mlp")
            Dim Reason As String = RunStep("eac3to", My.Settings.Eac3toPath, String.Format("""{0}"" ""{1}""", Item.SubItems(1).Text, WavPath))
            If Reason Is Nothing Then
                ' The encoder runs only when decoding succeeded, and the length and bit rate are
                ' not passed to it.
                Reason = RunStep("MLP编码器", My.Settings.MlpEncoderPath, String.Format("""{0}"" ""{1}"" {2} {3} {4}", WavPath, MlpPath, Item.SubItems(3).Text, Item.SubItems(4).Text, Item.SubItems(5).Text))
            End If
            ' The WAV is removed whether or not a step failed, so no temporary files are left
            ' behind.
            If IO.File.Exists(WavPath) Then IO.File.Delete(WavPath)
            If Reason IsNot Nothing Then
                ErrorFilePath.Add(Item.SubItems(1).Text)
                ErrorReason.Add(Reason)
            End If
        Next
        ' The first argument is True only when every file succeeded.
        frmReport.ShowDialog(ErrorFilePath.Count = 0, ErrorFilePath, ErrorReason)
    End Sub

    ''' <summary>
    ''' 运行外部程序并等待其结束。
    ''' </summary>
    ''' <returns>失败的原因；程序正常结束（返回 0）时为 Nothing。</returns>
    Private Function RunStep(ByVal StepName As String, ByVal ProgramPath As String, ByVal Arguments As String) As String
        Try
            ' A program that cannot be started raises an exception, which is caught below.
            Using Proc As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo(ProgramPath, Arguments) With {.UseShellExecute = False})
                Proc.WaitForExit()
                ' Any nonzero exit code counts as a failure, and the message carries the step name
                ' and the code.
                If Proc.ExitCode <> 0 Then Return StepName & " 返回了错误代码 " & Proc.ExitCode
            End Using
        Catch ex As Exception
            ' A start failure returns the exception message itself, without the step name.
            Return ex.Message
        End Try
        Return Nothing
    End Function
End Class
