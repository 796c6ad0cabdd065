''' <summary>
''' Drives btnEncode_Click end to end, with the settings pointed at programs under stubs/ and at
''' folders inside a fresh temporary folder. The rows frmReport lists are captured as path|reason.
''' The tests then check which files were reported and what the output and temporary folders hold.
''' </summary>
Public Class EncodeTests
    Private ReadOnly Folder As String = NewFolder()

    ''' <summary>Clicks the encode button with the MLP encoder set to its stand-in; returns frmReport's rows.</summary>
    Private Function Encode(ByVal Main As frmMain, ByVal Eac3toPath As String) As String()
        ' These write the shared My.Settings default, so the values remain set for any test that
        ' runs later.
        Settings.Eac3toPath = Eac3toPath
        Settings.MlpEncoderPath = Stub("mlpencoder")
        Settings.TempPath = IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "temp")).FullName
        Settings.SavePath = IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "save")).FullName
        Dim Listed As String() = Nothing
        Answer(Forms.frmReport, Sub()
                                    Listed = Forms.frmReport.lvlstErrorFile.Items.Cast(Of ListViewItem)().Select(Function(Item) Item.Text & "|" & Item.SubItems(1).Text).ToArray()
                                    Forms.frmReport.btnOK.PerformClick()
                                End Sub)
        ' The click returns only after frmReport has been answered, so Listed is already filled by
        ' then.
        Main.btnEncode.PerformClick()
        Return Listed
    End Function

    <Fact>
    Public Sub EncodesEachRowToMlpAndReportsTheFilesThatFail()
        Using Main As New frmMain
            Main.Show()
            Dim Gone As String = WriteWav(IO.Path.Combine(Folder, "gone.wav"))
            Main.AddFiles({WriteWav(IO.Path.Combine(Folder, "good.wav")), Gone})
            ' Deleting the file after it has been listed makes only its decoding step fail, with a
            ' nonzero exit code.
            IO.File.Delete(Gone)
            Dim Listed As String() = Encode(Main, Stub("eac3to"))
            Assert.Single(Listed)
            Assert.StartsWith(Gone & "|eac3to 返回了错误代码 ", Listed(0))
        End Using
        ' ffprobe must be on the path; it confirms that the saved file decodes as MLP.
        Dim Probe As New Diagnostics.ProcessStartInfo("ffprobe", "-v error -show_entries stream=codec_name -of csv=p=0 """ & IO.Path.Combine(Folder, "save", "good.mlp") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Proc As Diagnostics.Process = Diagnostics.Process.Start(Probe)
            Assert.Equal("mlp", Proc.StandardOutput.ReadToEnd().Trim())
        End Using
        ' The temporary folder is empty even though one file failed, because each WAV is deleted
        ' after its steps.
        Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(Folder, "temp")))
    End Sub

    <Fact>
    Public Sub AStepThatCannotStartReportsItsMessage()
        Using Main As New frmMain
            Main.Show()
            Dim Wav As String = WriteWav(IO.Path.Combine(Folder, "good.wav"))
            Main.AddFiles({Wav})
            ' No program exists at this path, so RunStep returns the exception message rather than
            ' an exit-code message.
            Dim Listed As String() = Encode(Main, IO.Path.Combine(Folder, "missing"))
            Assert.Single(Listed)
            Assert.StartsWith(Wav & "|", Listed(0))
            Assert.DoesNotContain("返回了错误代码", Listed(0))
            Assert.True(Listed(0).Length > Wav.Length + 1)
        End Using
        ' The encoder never runs after a failed decode, so nothing is saved.
        Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(Folder, "save")))
    End Sub
End Class
