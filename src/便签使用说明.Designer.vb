<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 便签使用说明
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(便签使用说明))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.XCLOSE = New System.Windows.Forms.Button()
        Me.LabClose = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(16, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(366, 289)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = resources.GetString("Label2.Text")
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
        Me.Panel1.TabIndex = 99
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
        Me.LabClose.TabIndex = 102
        Me.LabClose.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(107, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "设鬼图文便签使用说明"
        '
        '便签使用说明
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.XCLOSE
        Me.ClientSize = New System.Drawing.Size(395, 379)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "便签使用说明"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "便签使用说明"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents XCLOSE As System.Windows.Forms.Button
    Friend WithEvents LabClose As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
