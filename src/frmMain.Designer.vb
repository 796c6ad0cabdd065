<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnEncode = New System.Windows.Forms.Button
        Me.btnGPL = New System.Windows.Forms.Button
        Me.lvlstFile = New System.Windows.Forms.ListView
        Me.chName = New System.Windows.Forms.ColumnHeader
        Me.chFilePath = New System.Windows.Forms.ColumnHeader
        Me.chLength = New System.Windows.Forms.ColumnHeader
        Me.chSampleRate = New System.Windows.Forms.ColumnHeader
        Me.chBitsPerSample = New System.Windows.Forms.ColumnHeader
        Me.chChannels = New System.Windows.Forms.ColumnHeader
        Me.chBitRate = New System.Windows.Forms.ColumnHeader
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMlpEncoderPath = New System.Windows.Forms.TextBox
        Me.txtEac3toPath = New System.Windows.Forms.TextBox
        Me.txtTempPath = New System.Windows.Forms.TextBox
        Me.txtSavePath = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Image = Global.Batch_MLP_Encoder.My.Resources.Resources.AudioCD
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(110, 40)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "添加文件(&A)"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnEncode
        '
        Me.btnEncode.Image = Global.Batch_MLP_Encoder.My.Resources.Resources.BurnCD
        Me.btnEncode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEncode.Location = New System.Drawing.Point(128, 12)
        Me.btnEncode.Name = "btnEncode"
        Me.btnEncode.Size = New System.Drawing.Size(110, 40)
        Me.btnEncode.TabIndex = 1
        Me.btnEncode.Text = "开始编码(&E)"
        Me.btnEncode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEncode.UseVisualStyleBackColor = True
        '
        'btnGPL
        '
        Me.btnGPL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGPL.Location = New System.Drawing.Point(538, 12)
        Me.btnGPL.Name = "btnGPL"
        Me.btnGPL.Size = New System.Drawing.Size(90, 40)
        Me.btnGPL.TabIndex = 2
        Me.btnGPL.Text = "许可协议(&G)"
        Me.btnGPL.UseVisualStyleBackColor = True
        '
        'lvlstFile
        '
        Me.lvlstFile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvlstFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chName, Me.chFilePath, Me.chLength, Me.chSampleRate, Me.chBitsPerSample, Me.chChannels, Me.chBitRate})
        Me.lvlstFile.FullRowSelect = True
        Me.lvlstFile.Location = New System.Drawing.Point(12, 58)
        Me.lvlstFile.Name = "lvlstFile"
        Me.lvlstFile.ShowItemToolTips = True
        Me.lvlstFile.Size = New System.Drawing.Size(616, 197)
        Me.lvlstFile.TabIndex = 3
        Me.lvlstFile.UseCompatibleStateImageBehavior = False
        Me.lvlstFile.View = System.Windows.Forms.View.Details
        '
        'chName
        '
        Me.chName.Text = "文件名"
        Me.chName.Width = 80
        '
        'chFilePath
        '
        Me.chFilePath.Text = "文件路径"
        Me.chFilePath.Width = 170
        '
        'chLength
        '
        Me.chLength.Text = "持续时间(秒)"
        Me.chLength.Width = 80
        '
        'chSampleRate
        '
        Me.chSampleRate.Text = "采样率(Hz)"
        Me.chSampleRate.Width = 70
        '
        'chBitsPerSample
        '
        Me.chBitsPerSample.Text = "采样精度(Bit)"
        Me.chBitsPerSample.Width = 80
        '
        'chChannels
        '
        Me.chChannels.Text = "声道数"
        Me.chChannels.Width = 50
        '
        'chBitRate
        '
        Me.chBitRate.Text = "比特率(Kbps)"
        Me.chBitRate.Width = 80
        '
        'dlgOpen
        '
        Me.dlgOpen.Multiselect = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "MLP编码器路径"
        '
        'txtMlpEncoderPath
        '
        Me.txtMlpEncoderPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMlpEncoderPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Batch_MLP_Encoder.My.MySettings.Default, "MlpEncoderPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMlpEncoderPath.Location = New System.Drawing.Point(110, 264)
        Me.txtMlpEncoderPath.Name = "txtMlpEncoderPath"
        Me.txtMlpEncoderPath.Size = New System.Drawing.Size(518, 23)
        Me.txtMlpEncoderPath.TabIndex = 5
        Me.txtMlpEncoderPath.Text = Global.Batch_MLP_Encoder.My.MySettings.Default.MlpEncoderPath
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "eac3to路径"
        '
        'txtEac3toPath
        '
        Me.txtEac3toPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEac3toPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Batch_MLP_Encoder.My.MySettings.Default, "Eac3toPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEac3toPath.Location = New System.Drawing.Point(110, 293)
        Me.txtEac3toPath.Name = "txtEac3toPath"
        Me.txtEac3toPath.Size = New System.Drawing.Size(518, 23)
        Me.txtEac3toPath.TabIndex = 7
        Me.txtEac3toPath.Text = Global.Batch_MLP_Encoder.My.MySettings.Default.Eac3toPath
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 325)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "临时文件夹"
        '
        'txtTempPath
        '
        Me.txtTempPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTempPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Batch_MLP_Encoder.My.MySettings.Default, "TempPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtTempPath.Location = New System.Drawing.Point(110, 322)
        Me.txtTempPath.Name = "txtTempPath"
        Me.txtTempPath.Size = New System.Drawing.Size(518, 23)
        Me.txtTempPath.TabIndex = 9
        Me.txtTempPath.Text = Global.Batch_MLP_Encoder.My.MySettings.Default.TempPath
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 354)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "保存文件夹"
        '
        'txtSavePath
        '
        Me.txtSavePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSavePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Batch_MLP_Encoder.My.MySettings.Default, "SavePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSavePath.Location = New System.Drawing.Point(110, 351)
        Me.txtSavePath.Name = "txtSavePath"
        Me.txtSavePath.Size = New System.Drawing.Size(518, 23)
        Me.txtSavePath.TabIndex = 11
        Me.txtSavePath.Text = Global.Batch_MLP_Encoder.My.MySettings.Default.SavePath
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 386)
        Me.Controls.Add(Me.txtSavePath)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTempPath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtEac3toPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMlpEncoderPath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lvlstFile)
        Me.Controls.Add(Me.btnGPL)
        Me.Controls.Add(Me.btnEncode)
        Me.Controls.Add(Me.btnAdd)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(500, 300)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Batch MLP Encoder"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEncode As System.Windows.Forms.Button
    Friend WithEvents btnGPL As System.Windows.Forms.Button
    Friend WithEvents lvlstFile As System.Windows.Forms.ListView
    Friend WithEvents chName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFilePath As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLength As System.Windows.Forms.ColumnHeader
    Friend WithEvents chSampleRate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chBitsPerSample As System.Windows.Forms.ColumnHeader
    Friend WithEvents chChannels As System.Windows.Forms.ColumnHeader
    Friend WithEvents chBitRate As System.Windows.Forms.ColumnHeader
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMlpEncoderPath As System.Windows.Forms.TextBox
    Friend WithEvents txtEac3toPath As System.Windows.Forms.TextBox
    Friend WithEvents txtTempPath As System.Windows.Forms.TextBox
    Friend WithEvents txtSavePath As System.Windows.Forms.TextBox
End Class
