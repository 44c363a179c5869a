Namespace Document
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class PapersizeDialog
        Inherits System.Windows.Forms.Form

        'Form 重写 Dispose，以清理组件列表。
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows 窗体设计器所必需的
        Private components As System.ComponentModel.IContainer

        '注意: 以下过程是 Windows 窗体设计器所必需的
        '可以使用 Windows 窗体设计器修改它。
        '不要使用代码编辑器修改它。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.ComboBoxPaperSize = New System.Windows.Forms.ComboBox()
            Me.ComboBoxOrientation = New System.Windows.Forms.ComboBox()
            Me.ButtonOK = New System.Windows.Forms.Button()
            Me.ButtonCancel = New System.Windows.Forms.Button()
            Me.SuspendLayout()
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(12, 18)
            Me.Label1.Name = "Label1"
            Me.Label1.Text = "纸张大小:"
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(12, 50)
            Me.Label2.Name = "Label2"
            Me.Label2.Text = "纸张方向:"
            '
            'ComboBoxPaperSize
            '
            Me.ComboBoxPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.ComboBoxPaperSize.Location = New System.Drawing.Point(90, 15)
            Me.ComboBoxPaperSize.Name = "ComboBoxPaperSize"
            Me.ComboBoxPaperSize.Size = New System.Drawing.Size(170, 20)
            Me.ComboBoxPaperSize.TabIndex = 0
            '
            'ComboBoxOrientation
            '
            Me.ComboBoxOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.ComboBoxOrientation.Location = New System.Drawing.Point(90, 47)
            Me.ComboBoxOrientation.Name = "ComboBoxOrientation"
            Me.ComboBoxOrientation.Size = New System.Drawing.Size(170, 20)
            Me.ComboBoxOrientation.TabIndex = 1
            '
            'ButtonOK
            '
            Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ButtonOK.Location = New System.Drawing.Point(104, 84)
            Me.ButtonOK.Name = "ButtonOK"
            Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
            Me.ButtonOK.TabIndex = 2
            Me.ButtonOK.Text = "确定"
            '
            'ButtonCancel
            '
            Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.ButtonCancel.Location = New System.Drawing.Point(185, 84)
            Me.ButtonCancel.Name = "ButtonCancel"
            Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
            Me.ButtonCancel.TabIndex = 3
            Me.ButtonCancel.Text = "取消"
            '
            'PapersizeDialog
            '
            Me.AcceptButton = Me.ButtonOK
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.CancelButton = Me.ButtonCancel
            Me.ClientSize = New System.Drawing.Size(274, 121)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.ComboBoxPaperSize)
            Me.Controls.Add(Me.ComboBoxOrientation)
            Me.Controls.Add(Me.ButtonOK)
            Me.Controls.Add(Me.ButtonCancel)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "PapersizeDialog"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "格式设置"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents ComboBoxPaperSize As System.Windows.Forms.ComboBox
        Friend WithEvents ComboBoxOrientation As System.Windows.Forms.ComboBox
        Friend WithEvents ButtonOK As System.Windows.Forms.Button
        Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    End Class
End Namespace
