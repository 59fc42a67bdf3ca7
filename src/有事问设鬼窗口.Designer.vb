<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 有事问设鬼窗口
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.XCLOSE = New System.Windows.Forms.Button()
        Me.LabClose = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.XCLOSE)
        Me.Panel1.Controls.Add(Me.LabClose)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(393, 37)
        Me.Panel1.TabIndex = 100
        '
        'XCLOSE
        '
        Me.XCLOSE.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.XCLOSE.Location = New System.Drawing.Point(732, -23)
        Me.XCLOSE.Name = "XCLOSE"
        Me.XCLOSE.Size = New System.Drawing.Size(26, 20)
        Me.XCLOSE.TabIndex = 103
        Me.XCLOSE.Text = "X"
        Me.XCLOSE.UseVisualStyleBackColor = True
        '
        'LabClose
        '
        Me.LabClose.AutoSize = True
        Me.LabClose.Font = New System.Drawing.Font("微软雅黑 Light", 13.0!)
        Me.LabClose.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabClose.Location = New System.Drawing.Point(369, 7)
        Me.LabClose.Name = "LabClose"
        Me.LabClose.Size = New System.Drawing.Size(21, 24)
        Me.LabClose.TabIndex = 4
        Me.LabClose.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(97, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "请将要反馈的问题发送给设鬼"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.5!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label2.Location = New System.Drawing.Point(38, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 19)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "问题描述"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox2.Location = New System.Drawing.Point(40, 127)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(310, 173)
        Me.TextBox2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.Button1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Button1.Location = New System.Drawing.Point(40, 310)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(310, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "发给设鬼"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.5!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label4.Location = New System.Drawing.Point(38, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 19)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "您的QQ（如有必要，设鬼将通过QQ邮件联系您）"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox3.Location = New System.Drawing.Point(41, 72)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(310, 23)
        Me.TextBox3.TabIndex = 1
        '
        '有事问设鬼窗口
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.XCLOSE
        Me.ClientSize = New System.Drawing.Size(395, 387)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "有事问设鬼窗口"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "有事问设鬼窗口"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents XCLOSE As System.Windows.Forms.Button
    Friend WithEvents LabClose As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
End Class
