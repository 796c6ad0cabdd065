''' <summary>
''' Checks that the path boxes on frmMain both show and update the settings, and that the licence
''' button shows frmGPL's notice.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub PathBoxesShowAndKeepTheSettings()
        Settings.SavePath = "/saved/mlp"
        Using Main As New frmMain
            Main.Show()
            Assert.Equal("/saved/mlp", Main.txtSavePath.Text)
            Main.txtMlpEncoderPath.Text = "/typed/mlpencoder"
            ' Typing into the box updates the setting at once, without any other action.
            Assert.Equal("/typed/mlpencoder", Settings.MlpEncoderPath)
        End Using
    End Sub

    <Fact>
    Public Sub LicenceButtonShowsTheNotice()
        Dim Notice As String = Nothing
        Answer(Forms.frmGPL, Sub()
                                      Notice = Forms.frmGPL.txtGPL.Text
                                      Forms.frmGPL.btnOK.PerformClick()
                                  End Sub)
        Using Main As New frmMain
            Main.Show()
            Main.btnGPL.PerformClick()
        End Using
        ' Notice was read inside the dialog's modal loop, before OK closed it.
        Assert.Contains("GNU General Public License", Notice)
        Assert.Contains("https://www.gnu.org/licenses/", Notice)
    End Sub
End Class
