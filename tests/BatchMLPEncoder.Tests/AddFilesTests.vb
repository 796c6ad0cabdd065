''' <summary>
''' Exercises AddFiles on a shown frmMain with generated WAV files. frmRename and frmEnterInfo are
''' answered through Answer, so each modal dialog returns inside the call. Rows flattens every list
''' item into a name|path|length|sample rate|bits|channels|bit rate string for comparison. The last
''' two tests check the rules the two dialogs use to enable their confirm buttons.
''' </summary>
Public Class AddFilesTests
    ''' <summary>
    ''' xunit builds a new instance for each test, so each test gets its own temporary folder.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    Private Function Rows(ByVal Main As frmMain) As String()
        Return Main.lvlstFile.Items.Cast(Of ListViewItem)().Select(Function(Item) String.Join("|", Item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(SubItem) SubItem.Text))).ToArray()
    End Function

    <Fact>
    Public Sub AddsAWavWithItsValues()
        Dim Wav As String = WriteWav(IO.Path.Combine(Folder, "tone.wav"))
        Using Main As New frmMain
            Main.Show()
            Main.AddFiles({Wav})
            ' The file holds 96000 data bytes at 96000 bytes per second, so the length is 1, and
            ' 48000 × 16 × 1 / 1000 gives the bit rate of 768.
            Assert.Equal({"tone|" & Wav & "|1|48000|16|1|768"}, Rows(Main))
        End Using
    End Sub

    <Fact>
    Public Sub ClashingNameAsksForAnotherUntilRenamedOrSkipped()
        Dim Asked As New List(Of String)
        Dim Rename = Sub(NewName As String)
                         Asked.Add(Forms.frmRename.txtName.Text)
                         Forms.frmRename.txtName.Text = NewName
                         Forms.frmRename.btnRename.PerformClick()
                     End Sub
        ' Trace: the first a.wav is added as "a". The second clashes and is renamed " b ", which
        ' is trimmed to "b". The third is renamed "b", clashes again, and is skipped at the third
        ' showing.
        Answer(Forms.frmRename, Sub() Rename(" b "), Sub() Rename("b"),
               Sub()
                   Asked.Add(Forms.frmRename.txtName.Text)
                   Forms.frmRename.btnSkip.PerformClick()
               End Sub)
        Using Main As New frmMain
            Main.Show()
            Main.AddFiles({WriteWav(IO.Path.Combine(Folder, "1", "a.wav")), WriteWav(IO.Path.Combine(Folder, "2", "a.wav")), WriteWav(IO.Path.Combine(Folder, "3", "a.wav"))})
            Assert.Equal({"a", "a", "b"}, Asked)
            Assert.Equal({"a", "b"}, Main.lvlstFile.Items.Cast(Of ListViewItem)().Select(Function(Item) Item.Text))
        End Using
    End Sub

    <Fact>
    Public Sub MissingValuesAreTypedIntoFrmEnterInfoOrTheFileIsLeftOut()
        Dim Focused As New List(Of String)
        Dim Dialog As frmEnterInfo = Forms.frmEnterInfo
        Answer(Dialog,
               Sub()
                   ' Records which field has focus when the dialog opens for each file.
                   Focused.Add(Dialog.ActiveControl.Name)
                   Dialog.txtBitsPerSample.Text = "24"
                   Dialog.btnOK.PerformClick()
               End Sub,
               Sub()
                   Focused.Add(Dialog.ActiveControl.Name)
                   Assert.Equal("0", Dialog.txtSampleRate.Text)
                   Dialog.btnCancel.PerformClick()
               End Sub)
        Dim NotAudio As String = IO.Path.Combine(Folder, "text.wav")
        IO.File.WriteAllText(NotAudio, "not audio")
        Using Main As New frmMain
            Main.Show()
            ' The header claims 0 bits per sample, and the test expects that one value to be asked
            ' for. The text file cannot be read at all, and cancelling its dialog leaves it out.
            Dim NoBits As String = WriteWav(IO.Path.Combine(Folder, "nobits.wav"), 0)
            Main.AddFiles({NoBits, NotAudio})
            Assert.Equal({"txtBitsPerSample", "txtBitRate"}, Focused)
            Assert.Equal({"nobits|" & NoBits & "|1|48000|24|1|768"}, Rows(Main))
        End Using
    End Sub

    <Fact>
    Public Sub EnterInfoAllowsOKOnlyWhenAllFiveAreNumbersAboveZero()
        Using Dialog As New frmEnterInfo
            Dialog.txtBitRate.Text = "128" : Dialog.txtSampleRate.Text = "8000" : Dialog.txtBitsPerSample.Text = "16"
            Dialog.txtChannels.Text = "1" : Dialog.txtLength.Text = "0.4"
            Assert.True(Dialog.btnOK.Enabled)
            ' The integer fields reject a decimal, even though the length field accepts 0.4.
            Dialog.txtBitRate.Text = "0.4"
            Assert.False(Dialog.btnOK.Enabled)
            Dialog.txtBitRate.Text = "128" : Dialog.txtChannels.Text = "two"
            Assert.False(Dialog.btnOK.Enabled)
            ' 4800000000 is above the largest Integer value, so CInt in AddFiles could not convert
            ' it.
            Dialog.txtChannels.Text = "1" : Dialog.txtSampleRate.Text = "4800000000"
            Assert.False(Dialog.btnOK.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RenameIsAllowedOnlyForANewNonEmptyName()
        Dim Enabled As New List(Of Boolean)
        Using Dialog As New frmRename
            Answer(Dialog, Sub()
                               For Each Text As String In {"a", " a ", "", "b"}
                                   Dialog.txtName.Text = Text
                                   Enabled.Add(Dialog.btnRename.Enabled)
                               Next
                               Dialog.btnSkip.PerformClick()
                           End Sub)
            ' The dialog is shown with " a". The results show that "a" and " a " count as the same
            ' name after trimming, and that an empty name is refused.
            Dialog.ShowDialog(" a")
        End Using
        Assert.Equal({False, False, False, True}, Enabled)
    End Sub
End Class
