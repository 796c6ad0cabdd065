''' <summary>
''' Dialog that collects five audio parameters for a file, prefilled through a ShowDialog overload,
''' and keeps OK enabled only while every field holds a positive number. Load then focuses the first
''' field still at zero, and Shown beeps to draw attention.
''' </summary>
Public Class frmEnterInfo

    Private Sub txtTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChannels.TextChanged, txtBitsPerSample.TextChanged, txtBitRate.TextChanged, txtLength.TextChanged, txtSampleRate.TextChanged
        ' Shared by all five boxes, so any edit rechecks every field; IsNumeric runs first so the
        ' conversions below only see numeric text.
        If IsNumeric(txtBitRate.Text) And IsNumeric(txtBitsPerSample.Text) And IsNumeric(txtChannels.Text) And IsNumeric(txtLength.Text) And IsNumeric(txtSampleRate.Text) Then
            ' Only Length may be fractional; CInt rounds the rest, so "0.4" counts as zero, and a number too big for Integer disables OK.
            Try
                If CInt(txtBitRate.Text) > 0 And CInt(txtBitsPerSample.Text) > 0 And CInt(txtChannels.Text) > 0 And CDbl(txtLength.Text) > 0 And CInt(txtSampleRate.Text) > 0 Then
                    btnOK.Enabled = True
                Else
                    btnOK.Enabled = False
                End If
            Catch ex As OverflowException
                btnOK.Enabled = False
            End Try
        Else
            btnOK.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Each Text assignment converts the number to a string and raises TextChanged, so OK's state
    ''' already matches the given values before the dialog opens; for example BitRate 0 leaves OK
    ''' disabled.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal FileName As String, ByVal Length As Double, ByVal SampleRate As Integer, ByVal BitsPerSample As Integer, ByVal Channels As Integer, ByVal BitRate As Integer, ByVal FullPath As String) As System.Windows.Forms.DialogResult
        Me.Text = FileName & " - 完善音频信息"
        txtBitRate.Text = BitRate
        txtLength.Text = Length
        txtSampleRate.Text = SampleRate
        txtBitsPerSample.Text = BitsPerSample
        txtChannels.Text = Channels
        txtFilePath.Text = FullPath
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmEnterInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Compares the constant "0" against each box in this order and stops at the first match,
        ' so when both BitRate and Length are zero only BitRate gets focus.
        Select Case "0"
            Case txtBitRate.Text
                txtBitRate.Select()
                txtBitRate.SelectAll()
            Case txtSampleRate.Text
                txtSampleRate.Select()
                txtSampleRate.SelectAll()
            Case txtBitsPerSample.Text
                txtBitsPerSample.Select()
                txtBitsPerSample.SelectAll()
            Case txtLength.Text
                txtLength.Select()
                txtLength.SelectAll()
            Case txtChannels.Text
                txtChannels.Select()
                txtChannels.SelectAll()
        End Select
    End Sub

    Private Sub frmEnterInfo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
    End Sub
End Class
