<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 网址收藏夹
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.XCLOSE = New System.Windows.Forms.Button()
        Me.LabClose = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bnet1 = New System.Windows.Forms.Button()
        Me.Bnet2 = New System.Windows.Forms.Button()
        Me.Bnet3 = New System.Windows.Forms.Button()
        Me.Bnet4 = New System.Windows.Forms.Button()
        Me.Bnet5 = New System.Windows.Forms.Button()
        Me.Bnet6 = New System.Windows.Forms.Button()
        Me.Bnet7 = New System.Windows.Forms.Button()
        Me.Bnet8 = New System.Windows.Forms.Button()
        Me.Bnet9 = New System.Windows.Forms.Button()
        Me.Bnet10 = New System.Windows.Forms.Button()
        Me.Bnet11 = New System.Windows.Forms.Button()
        Me.Bnet12 = New System.Windows.Forms.Button()
        Me.Bnet13 = New System.Windows.Forms.Button()
        Me.Bnet14 = New System.Windows.Forms.Button()
        Me.Bnet15 = New System.Windows.Forms.Button()
        Me.Bnet16 = New System.Windows.Forms.Button()
        Me.Bnet17 = New System.Windows.Forms.Button()
        Me.Bnet18 = New System.Windows.Forms.Button()
        Me.Bnet19 = New System.Windows.Forms.Button()
        Me.Bnet20 = New System.Windows.Forms.Button()
        Me.管理 = New System.Windows.Forms.Button()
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
        Me.Panel1.Size = New System.Drawing.Size(518, 37)
        '
        'XCLOSE
        '
        Me.XCLOSE.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.XCLOSE.Location = New System.Drawing.Point(0, -23)
        Me.XCLOSE.Name = "XCLOSE"
        Me.XCLOSE.Size = New System.Drawing.Size(26, 20)
        Me.XCLOSE.Text = "X"
        '
        'LabClose
        '
        Me.LabClose.AutoSize = True
        Me.LabClose.Font = New System.Drawing.Font("微软雅黑 Light", 13.0!)
        Me.LabClose.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabClose.Location = New System.Drawing.Point(492, 7)
        Me.LabClose.Name = "LabClose"
        Me.LabClose.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "同步收藏夹"
        '
        'Bnet1 … Bnet20, four to a row
        '
        Dim i As Integer = 0
        For Each Bnet As System.Windows.Forms.Button In New System.Windows.Forms.Button() {Me.Bnet1, Me.Bnet2, Me.Bnet3, Me.Bnet4, Me.Bnet5, Me.Bnet6, Me.Bnet7, Me.Bnet8, Me.Bnet9, Me.Bnet10, Me.Bnet11, Me.Bnet12, Me.Bnet13, Me.Bnet14, Me.Bnet15, Me.Bnet16, Me.Bnet17, Me.Bnet18, Me.Bnet19, Me.Bnet20}
            Bnet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Bnet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
            Bnet.Font = New System.Drawing.Font("微软雅黑", 9.0!)
            Bnet.ForeColor = System.Drawing.SystemColors.ButtonFace
            Bnet.Location = New System.Drawing.Point(14 + (i Mod 4) * 124, 50 + (i \ 4) * 38)
            Bnet.Name = "Bnet" & (i + 1)
            Bnet.Size = New System.Drawing.Size(118, 32)
            Bnet.TabIndex = i
            Me.Controls.Add(Bnet)
            i = i + 1
        Next
        '
        '管理
        '
        Me.管理.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.管理.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.管理.ForeColor = System.Drawing.Color.Gold
        Me.管理.Location = New System.Drawing.Point(386, 244)
        Me.管理.Name = "管理"
        Me.管理.Size = New System.Drawing.Size(118, 32)
        Me.管理.TabIndex = 20
        Me.管理.Text = "管理收藏夹"
        '
        '网址收藏夹
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelButton = Me.XCLOSE
        Me.ClientSize = New System.Drawing.Size(520, 290)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.管理)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "网址收藏夹"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "同步收藏夹"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bnet1 As System.Windows.Forms.Button
    Friend WithEvents Bnet2 As System.Windows.Forms.Button
    Friend WithEvents Bnet3 As System.Windows.Forms.Button
    Friend WithEvents Bnet4 As System.Windows.Forms.Button
    Friend WithEvents Bnet5 As System.Windows.Forms.Button
    Friend WithEvents Bnet6 As System.Windows.Forms.Button
    Friend WithEvents Bnet7 As System.Windows.Forms.Button
    Friend WithEvents Bnet8 As System.Windows.Forms.Button
    Friend WithEvents Bnet9 As System.Windows.Forms.Button
    Friend WithEvents Bnet10 As System.Windows.Forms.Button
    Friend WithEvents Bnet11 As System.Windows.Forms.Button
    Friend WithEvents Bnet12 As System.Windows.Forms.Button
    Friend WithEvents Bnet13 As System.Windows.Forms.Button
    Friend WithEvents Bnet14 As System.Windows.Forms.Button
    Friend WithEvents Bnet15 As System.Windows.Forms.Button
    Friend WithEvents Bnet16 As System.Windows.Forms.Button
    Friend WithEvents Bnet17 As System.Windows.Forms.Button
    Friend WithEvents Bnet18 As System.Windows.Forms.Button
    Friend WithEvents Bnet19 As System.Windows.Forms.Button
    Friend WithEvents Bnet20 As System.Windows.Forms.Button
    Friend WithEvents 管理 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents XCLOSE As System.Windows.Forms.Button
    Friend WithEvents LabClose As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
