<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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
        Me.lblMessage = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.lvlstErrorFile = New System.Windows.Forms.ListView
        Me.chFilePath = New System.Windows.Forms.ColumnHeader
        Me.chReason = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(12, 9)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(561, 17)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "恭喜你！任务成功完成，并且程序没有返回任何错误。但这不保证生成的MLP文件一定符合您的期望值。"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(538, 195)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "确定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lvlstErrorFile
        '
        Me.lvlstErrorFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chFilePath, Me.chReason})
        Me.lvlstErrorFile.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvlstErrorFile.Location = New System.Drawing.Point(12, 29)
        Me.lvlstErrorFile.MultiSelect = False
        Me.lvlstErrorFile.Name = "lvlstErrorFile"
        Me.lvlstErrorFile.ShowItemToolTips = True
        Me.lvlstErrorFile.Size = New System.Drawing.Size(601, 160)
        Me.lvlstErrorFile.TabIndex = 3
        Me.lvlstErrorFile.UseCompatibleStateImageBehavior = False
        Me.lvlstErrorFile.View = System.Windows.Forms.View.Details
        '
        'chFilePath
        '
        Me.chFilePath.Text = "文件路径"
        Me.chFilePath.Width = 389
        '
        'chReason
        '
        Me.chReason.Text = "失败原因"
        Me.chReason.Width = 208
        '
        'frmReport
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(625, 230)
        Me.Controls.Add(Me.lvlstErrorFile)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblMessage)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "任务结果"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lvlstErrorFile As System.Windows.Forms.ListView
    Friend WithEvents chFilePath As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReason As System.Windows.Forms.ColumnHeader
End Class
