<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 自定义网址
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.XCLOSE = New System.Windows.Forms.Button()
        Me.LabClose = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.B清空 = New System.Windows.Forms.Button()
        Me.B保存 = New System.Windows.Forms.Button()
        Me.webname9 = New System.Windows.Forms.TextBox()
        Me.webadd9 = New System.Windows.Forms.TextBox()
        Me.webname15 = New System.Windows.Forms.TextBox()
        Me.webname12 = New System.Windows.Forms.TextBox()
        Me.webadd15 = New System.Windows.Forms.TextBox()
        Me.webadd12 = New System.Windows.Forms.TextBox()
        Me.webname14 = New System.Windows.Forms.TextBox()
        Me.webname11 = New System.Windows.Forms.TextBox()
        Me.webadd14 = New System.Windows.Forms.TextBox()
        Me.webadd11 = New System.Windows.Forms.TextBox()
        Me.webname13 = New System.Windows.Forms.TextBox()
        Me.webname10 = New System.Windows.Forms.TextBox()
        Me.webadd13 = New System.Windows.Forms.TextBox()
        Me.webadd10 = New System.Windows.Forms.TextBox()
        Me.webadd8 = New System.Windows.Forms.TextBox()
        Me.webadd7 = New System.Windows.Forms.TextBox()
        Me.webadd6 = New System.Windows.Forms.TextBox()
        Me.webadd5 = New System.Windows.Forms.TextBox()
        Me.webadd4 = New System.Windows.Forms.TextBox()
        Me.webadd3 = New System.Windows.Forms.TextBox()
        Me.webadd2 = New System.Windows.Forms.TextBox()
        Me.webadd1 = New System.Windows.Forms.TextBox()
        Me.webname8 = New System.Windows.Forms.TextBox()
        Me.webname7 = New System.Windows.Forms.TextBox()
        Me.webname6 = New System.Windows.Forms.TextBox()
        Me.webname5 = New System.Windows.Forms.TextBox()
        Me.webname4 = New System.Windows.Forms.TextBox()
        Me.webname3 = New System.Windows.Forms.TextBox()
        Me.webname2 = New System.Windows.Forms.TextBox()
        Me.webname1 = New System.Windows.Forms.TextBox()
        Me.B取消 = New System.Windows.Forms.Button()
        Me.paste15 = New System.Windows.Forms.Button()
        Me.paste8 = New System.Windows.Forms.Button()
        Me.paste11 = New System.Windows.Forms.Button()
        Me.paste4 = New System.Windows.Forms.Button()
        Me.paste13 = New System.Windows.Forms.Button()
        Me.paste6 = New System.Windows.Forms.Button()
        Me.paste9 = New System.Windows.Forms.Button()
        Me.paste14 = New System.Windows.Forms.Button()
        Me.paste2 = New System.Windows.Forms.Button()
        Me.paste10 = New System.Windows.Forms.Button()
        Me.paste7 = New System.Windows.Forms.Button()
        Me.paste12 = New System.Windows.Forms.Button()
        Me.paste3 = New System.Windows.Forms.Button()
        Me.paste5 = New System.Windows.Forms.Button()
        Me.paste1 = New System.Windows.Forms.Button()
        Me.paste17 = New System.Windows.Forms.Button()
        Me.paste19 = New System.Windows.Forms.Button()
        Me.paste18 = New System.Windows.Forms.Button()
        Me.paste16 = New System.Windows.Forms.Button()
        Me.paste20 = New System.Windows.Forms.Button()
        Me.webadd18 = New System.Windows.Forms.TextBox()
        Me.webname18 = New System.Windows.Forms.TextBox()
        Me.webadd16 = New System.Windows.Forms.TextBox()
        Me.webadd19 = New System.Windows.Forms.TextBox()
        Me.webname16 = New System.Windows.Forms.TextBox()
        Me.webname19 = New System.Windows.Forms.TextBox()
        Me.webadd17 = New System.Windows.Forms.TextBox()
        Me.webadd20 = New System.Windows.Forms.TextBox()
        Me.webname17 = New System.Windows.Forms.TextBox()
        Me.webname20 = New System.Windows.Forms.TextBox()
        Dim Button1 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button3 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button4 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button5 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button6 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button7 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button8 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button9 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button10 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button11 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button12 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button13 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button14 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button15 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button16 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button17 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button18 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button19 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button20 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Dim Button21 As System.Windows.Forms.Button = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Button1.Enabled = False
        Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button1.Location = New System.Drawing.Point(31, 55)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(63, 40)
        Button1.TabIndex = 131
        Button1.Text = "名   称"
        Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Button3.Enabled = False
        Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button3.Location = New System.Drawing.Point(225, 55)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(63, 40)
        Button3.TabIndex = 132
        Button3.Text = "名   称"
        Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Button4.Enabled = False
        Button4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button4.Location = New System.Drawing.Point(418, 55)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(63, 40)
        Button4.TabIndex = 131
        Button4.Text = "名   称"
        Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Button5.Enabled = False
        Button5.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button5.Location = New System.Drawing.Point(612, 55)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(63, 40)
        Button5.TabIndex = 132
        Button5.Text = "名   称"
        Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Button6.Enabled = False
        Button6.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button6.Location = New System.Drawing.Point(808, 55)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(63, 40)
        Button6.TabIndex = 132
        Button6.Text = "名   称"
        Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Button7.Enabled = False
        Button7.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button7.Location = New System.Drawing.Point(418, 152)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(63, 40)
        Button7.TabIndex = 131
        Button7.Text = "名   称"
        Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Button8.Enabled = False
        Button8.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button8.Location = New System.Drawing.Point(612, 152)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(63, 40)
        Button8.TabIndex = 132
        Button8.Text = "名   称"
        Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Button9.Enabled = False
        Button9.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button9.Location = New System.Drawing.Point(808, 152)
        Button9.Name = "Button9"
        Button9.Size = New System.Drawing.Size(63, 40)
        Button9.TabIndex = 132
        Button9.Text = "名   称"
        Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Button10.Enabled = False
        Button10.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button10.Location = New System.Drawing.Point(31, 152)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(63, 40)
        Button10.TabIndex = 131
        Button10.Text = "名   称"
        Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Button11.Enabled = False
        Button11.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button11.Location = New System.Drawing.Point(225, 152)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(63, 40)
        Button11.TabIndex = 132
        Button11.Text = "名   称"
        Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Button12.Enabled = False
        Button12.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button12.Location = New System.Drawing.Point(418, 249)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(63, 40)
        Button12.TabIndex = 131
        Button12.Text = "名   称"
        Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Button13.Enabled = False
        Button13.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button13.Location = New System.Drawing.Point(612, 249)
        Button13.Name = "Button13"
        Button13.Size = New System.Drawing.Size(63, 40)
        Button13.TabIndex = 132
        Button13.Text = "名   称"
        Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Button14.Enabled = False
        Button14.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button14.Location = New System.Drawing.Point(808, 249)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(63, 40)
        Button14.TabIndex = 132
        Button14.Text = "名   称"
        Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Button15.Enabled = False
        Button15.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button15.Location = New System.Drawing.Point(31, 249)
        Button15.Name = "Button15"
        Button15.Size = New System.Drawing.Size(63, 40)
        Button15.TabIndex = 131
        Button15.Text = "名   称"
        Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Button16.Enabled = False
        Button16.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button16.Location = New System.Drawing.Point(225, 249)
        Button16.Name = "Button16"
        Button16.Size = New System.Drawing.Size(63, 40)
        Button16.TabIndex = 132
        Button16.Text = "名   称"
        Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Button17.Enabled = False
        Button17.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button17.Location = New System.Drawing.Point(418, 347)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(63, 40)
        Button17.TabIndex = 131
        Button17.Text = "名   称"
        Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Button18.Enabled = False
        Button18.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button18.Location = New System.Drawing.Point(612, 347)
        Button18.Name = "Button18"
        Button18.Size = New System.Drawing.Size(63, 40)
        Button18.TabIndex = 132
        Button18.Text = "名   称"
        Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Button19.Enabled = False
        Button19.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button19.Location = New System.Drawing.Point(808, 347)
        Button19.Name = "Button19"
        Button19.Size = New System.Drawing.Size(63, 40)
        Button19.TabIndex = 132
        Button19.Text = "名   称"
        Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Button20.Enabled = False
        Button20.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button20.Location = New System.Drawing.Point(31, 347)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(63, 40)
        Button20.TabIndex = 131
        Button20.Text = "名   称"
        Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Button21.Enabled = False
        Button21.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDark
        Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Button21.Location = New System.Drawing.Point(225, 347)
        Button21.Name = "Button21"
        Button21.Size = New System.Drawing.Size(63, 40)
        Button21.TabIndex = 132
        Button21.Text = "名   称"
        Button21.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.XCLOSE)
        Me.Panel2.Controls.Add(Me.LabClose)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1022, 38)
        Me.Panel2.TabIndex = 130
        '
        'XCLOSE
        '
        Me.XCLOSE.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.XCLOSE.Location = New System.Drawing.Point(949, -23)
        Me.XCLOSE.Name = "XCLOSE"
        Me.XCLOSE.Size = New System.Drawing.Size(26, 20)
        Me.XCLOSE.TabIndex = 104
        Me.XCLOSE.Text = "X"
        Me.XCLOSE.UseVisualStyleBackColor = True
        '
        'LabClose
        '
        Me.LabClose.AutoSize = True
        Me.LabClose.Font = New System.Drawing.Font("微软雅黑 Light", 13.0!)
        Me.LabClose.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LabClose.Location = New System.Drawing.Point(999, 8)
        Me.LabClose.Name = "LabClose"
        Me.LabClose.Size = New System.Drawing.Size(21, 24)
        Me.LabClose.TabIndex = 103
        Me.LabClose.Text = "X"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label4.Location = New System.Drawing.Point(423, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 20)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "我的同步收藏夹管理器"
        '
        'B清空
        '
        Me.B清空.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.B清空.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.B清空.ForeColor = System.Drawing.Color.DimGray
        Me.B清空.Location = New System.Drawing.Point(749, 441)
        Me.B清空.Name = "B清空"
        Me.B清空.Size = New System.Drawing.Size(93, 35)
        Me.B清空.TabIndex = 42
        Me.B清空.Text = "清空"
        Me.B清空.UseVisualStyleBackColor = False
        '
        'B保存
        '
        Me.B保存.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.B保存.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.B保存.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.B保存.ForeColor = System.Drawing.Color.DimGray
        Me.B保存.Location = New System.Drawing.Point(853, 441)
        Me.B保存.Name = "B保存"
        Me.B保存.Size = New System.Drawing.Size(137, 35)
        Me.B保存.TabIndex = 43
        Me.B保存.Text = "保存设置(回车)"
        Me.B保存.UseVisualStyleBackColor = False
        '
        'webname9
        '
        Me.webname9.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname9.ForeColor = System.Drawing.Color.Gray
        Me.webname9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname9.Location = New System.Drawing.Point(674, 152)
        Me.webname9.MaxLength = 34
        Me.webname9.Multiline = True
        Me.webname9.Name = "webname9"
        Me.webname9.Size = New System.Drawing.Size(119, 40)
        Me.webname9.TabIndex = 17
        '
        'webadd9
        '
        Me.webadd9.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd9.ForeColor = System.Drawing.Color.Gray
        Me.webadd9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd9.Location = New System.Drawing.Point(674, 191)
        Me.webadd9.Multiline = True
        Me.webadd9.Name = "webadd9"
        Me.webadd9.Size = New System.Drawing.Size(119, 38)
        Me.webadd9.TabIndex = 18
        '
        'webname15
        '
        Me.webname15.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname15.ForeColor = System.Drawing.Color.Gray
        Me.webname15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname15.Location = New System.Drawing.Point(870, 249)
        Me.webname15.MaxLength = 34
        Me.webname15.Multiline = True
        Me.webname15.Name = "webname15"
        Me.webname15.Size = New System.Drawing.Size(119, 40)
        Me.webname15.TabIndex = 29
        '
        'webname12
        '
        Me.webname12.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname12.ForeColor = System.Drawing.Color.Gray
        Me.webname12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname12.Location = New System.Drawing.Point(287, 249)
        Me.webname12.MaxLength = 34
        Me.webname12.Multiline = True
        Me.webname12.Name = "webname12"
        Me.webname12.Size = New System.Drawing.Size(119, 40)
        Me.webname12.TabIndex = 23
        '
        'webadd15
        '
        Me.webadd15.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd15.ForeColor = System.Drawing.Color.Gray
        Me.webadd15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd15.Location = New System.Drawing.Point(870, 288)
        Me.webadd15.MaxLength = 32767
        Me.webadd15.Multiline = True
        Me.webadd15.Name = "webadd15"
        Me.webadd15.Size = New System.Drawing.Size(119, 38)
        Me.webadd15.TabIndex = 30
        '
        'webadd12
        '
        Me.webadd12.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd12.ForeColor = System.Drawing.Color.Gray
        Me.webadd12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd12.Location = New System.Drawing.Point(287, 288)
        Me.webadd12.MaxLength = 32767
        Me.webadd12.Multiline = True
        Me.webadd12.Name = "webadd12"
        Me.webadd12.Size = New System.Drawing.Size(119, 38)
        Me.webadd12.TabIndex = 24
        '
        'webname14
        '
        Me.webname14.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname14.ForeColor = System.Drawing.Color.Gray
        Me.webname14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname14.Location = New System.Drawing.Point(674, 249)
        Me.webname14.MaxLength = 34
        Me.webname14.Multiline = True
        Me.webname14.Name = "webname14"
        Me.webname14.Size = New System.Drawing.Size(119, 40)
        Me.webname14.TabIndex = 27
        '
        'webname11
        '
        Me.webname11.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname11.ForeColor = System.Drawing.Color.Gray
        Me.webname11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname11.Location = New System.Drawing.Point(93, 249)
        Me.webname11.MaxLength = 34
        Me.webname11.Multiline = True
        Me.webname11.Name = "webname11"
        Me.webname11.Size = New System.Drawing.Size(119, 40)
        Me.webname11.TabIndex = 21
        '
        'webadd14
        '
        Me.webadd14.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd14.ForeColor = System.Drawing.Color.Gray
        Me.webadd14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd14.Location = New System.Drawing.Point(674, 288)
        Me.webadd14.MaxLength = 32767
        Me.webadd14.Multiline = True
        Me.webadd14.Name = "webadd14"
        Me.webadd14.Size = New System.Drawing.Size(119, 38)
        Me.webadd14.TabIndex = 28
        '
        'webadd11
        '
        Me.webadd11.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd11.ForeColor = System.Drawing.Color.Gray
        Me.webadd11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd11.Location = New System.Drawing.Point(93, 288)
        Me.webadd11.MaxLength = 32767
        Me.webadd11.Multiline = True
        Me.webadd11.Name = "webadd11"
        Me.webadd11.Size = New System.Drawing.Size(119, 38)
        Me.webadd11.TabIndex = 22
        '
        'webname13
        '
        Me.webname13.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname13.ForeColor = System.Drawing.Color.Gray
        Me.webname13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname13.Location = New System.Drawing.Point(480, 249)
        Me.webname13.MaxLength = 34
        Me.webname13.Multiline = True
        Me.webname13.Name = "webname13"
        Me.webname13.Size = New System.Drawing.Size(119, 40)
        Me.webname13.TabIndex = 25
        '
        'webname10
        '
        Me.webname10.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname10.ForeColor = System.Drawing.Color.Gray
        Me.webname10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname10.Location = New System.Drawing.Point(870, 152)
        Me.webname10.MaxLength = 34
        Me.webname10.Multiline = True
        Me.webname10.Name = "webname10"
        Me.webname10.Size = New System.Drawing.Size(119, 40)
        Me.webname10.TabIndex = 19
        '
        'webadd13
        '
        Me.webadd13.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd13.ForeColor = System.Drawing.Color.Gray
        Me.webadd13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd13.Location = New System.Drawing.Point(480, 288)
        Me.webadd13.MaxLength = 32767
        Me.webadd13.Multiline = True
        Me.webadd13.Name = "webadd13"
        Me.webadd13.Size = New System.Drawing.Size(119, 38)
        Me.webadd13.TabIndex = 26
        '
        'webadd10
        '
        Me.webadd10.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd10.ForeColor = System.Drawing.Color.Gray
        Me.webadd10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd10.Location = New System.Drawing.Point(870, 191)
        Me.webadd10.MaxLength = 32767
        Me.webadd10.Multiline = True
        Me.webadd10.Name = "webadd10"
        Me.webadd10.Size = New System.Drawing.Size(119, 38)
        Me.webadd10.TabIndex = 20
        '
        'webadd8
        '
        Me.webadd8.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd8.ForeColor = System.Drawing.Color.Gray
        Me.webadd8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd8.Location = New System.Drawing.Point(480, 191)
        Me.webadd8.Multiline = True
        Me.webadd8.Name = "webadd8"
        Me.webadd8.Size = New System.Drawing.Size(119, 38)
        Me.webadd8.TabIndex = 16
        '
        'webadd7
        '
        Me.webadd7.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd7.ForeColor = System.Drawing.Color.Gray
        Me.webadd7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd7.Location = New System.Drawing.Point(287, 191)
        Me.webadd7.Multiline = True
        Me.webadd7.Name = "webadd7"
        Me.webadd7.Size = New System.Drawing.Size(119, 38)
        Me.webadd7.TabIndex = 14
        '
        'webadd6
        '
        Me.webadd6.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd6.ForeColor = System.Drawing.Color.Gray
        Me.webadd6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd6.Location = New System.Drawing.Point(93, 191)
        Me.webadd6.Multiline = True
        Me.webadd6.Name = "webadd6"
        Me.webadd6.Size = New System.Drawing.Size(119, 38)
        Me.webadd6.TabIndex = 12
        '
        'webadd5
        '
        Me.webadd5.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd5.ForeColor = System.Drawing.Color.Gray
        Me.webadd5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd5.Location = New System.Drawing.Point(870, 94)
        Me.webadd5.Multiline = True
        Me.webadd5.Name = "webadd5"
        Me.webadd5.Size = New System.Drawing.Size(119, 38)
        Me.webadd5.TabIndex = 10
        '
        'webadd4
        '
        Me.webadd4.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd4.ForeColor = System.Drawing.Color.Gray
        Me.webadd4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd4.Location = New System.Drawing.Point(674, 94)
        Me.webadd4.Multiline = True
        Me.webadd4.Name = "webadd4"
        Me.webadd4.Size = New System.Drawing.Size(119, 38)
        Me.webadd4.TabIndex = 8
        '
        'webadd3
        '
        Me.webadd3.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd3.ForeColor = System.Drawing.Color.Gray
        Me.webadd3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd3.Location = New System.Drawing.Point(480, 94)
        Me.webadd3.Multiline = True
        Me.webadd3.Name = "webadd3"
        Me.webadd3.Size = New System.Drawing.Size(119, 38)
        Me.webadd3.TabIndex = 6
        '
        'webadd2
        '
        Me.webadd2.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd2.ForeColor = System.Drawing.Color.Gray
        Me.webadd2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd2.Location = New System.Drawing.Point(287, 94)
        Me.webadd2.Multiline = True
        Me.webadd2.Name = "webadd2"
        Me.webadd2.Size = New System.Drawing.Size(119, 38)
        Me.webadd2.TabIndex = 4
        '
        'webadd1
        '
        Me.webadd1.AllowDrop = True
        Me.webadd1.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd1.ForeColor = System.Drawing.Color.Gray
        Me.webadd1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd1.Location = New System.Drawing.Point(93, 94)
        Me.webadd1.Multiline = True
        Me.webadd1.Name = "webadd1"
        Me.webadd1.Size = New System.Drawing.Size(119, 38)
        Me.webadd1.TabIndex = 2
        '
        'webname8
        '
        Me.webname8.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname8.ForeColor = System.Drawing.Color.Gray
        Me.webname8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname8.Location = New System.Drawing.Point(480, 152)
        Me.webname8.MaxLength = 34
        Me.webname8.Multiline = True
        Me.webname8.Name = "webname8"
        Me.webname8.Size = New System.Drawing.Size(119, 40)
        Me.webname8.TabIndex = 15
        '
        'webname7
        '
        Me.webname7.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname7.ForeColor = System.Drawing.Color.Gray
        Me.webname7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname7.Location = New System.Drawing.Point(287, 152)
        Me.webname7.MaxLength = 34
        Me.webname7.Multiline = True
        Me.webname7.Name = "webname7"
        Me.webname7.Size = New System.Drawing.Size(119, 40)
        Me.webname7.TabIndex = 13
        '
        'webname6
        '
        Me.webname6.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname6.ForeColor = System.Drawing.Color.Gray
        Me.webname6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname6.Location = New System.Drawing.Point(93, 152)
        Me.webname6.MaxLength = 34
        Me.webname6.Multiline = True
        Me.webname6.Name = "webname6"
        Me.webname6.Size = New System.Drawing.Size(119, 40)
        Me.webname6.TabIndex = 11
        '
        'webname5
        '
        Me.webname5.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname5.ForeColor = System.Drawing.Color.Gray
        Me.webname5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname5.Location = New System.Drawing.Point(870, 55)
        Me.webname5.MaxLength = 34
        Me.webname5.Multiline = True
        Me.webname5.Name = "webname5"
        Me.webname5.Size = New System.Drawing.Size(119, 40)
        Me.webname5.TabIndex = 9
        '
        'webname4
        '
        Me.webname4.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname4.ForeColor = System.Drawing.Color.Gray
        Me.webname4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname4.Location = New System.Drawing.Point(674, 55)
        Me.webname4.MaxLength = 34
        Me.webname4.Multiline = True
        Me.webname4.Name = "webname4"
        Me.webname4.Size = New System.Drawing.Size(119, 40)
        Me.webname4.TabIndex = 7
        '
        'webname3
        '
        Me.webname3.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname3.ForeColor = System.Drawing.Color.Gray
        Me.webname3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname3.Location = New System.Drawing.Point(480, 55)
        Me.webname3.MaxLength = 34
        Me.webname3.Multiline = True
        Me.webname3.Name = "webname3"
        Me.webname3.Size = New System.Drawing.Size(119, 40)
        Me.webname3.TabIndex = 5
        '
        'webname2
        '
        Me.webname2.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname2.ForeColor = System.Drawing.Color.Gray
        Me.webname2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname2.Location = New System.Drawing.Point(287, 55)
        Me.webname2.MaxLength = 34
        Me.webname2.Multiline = True
        Me.webname2.Name = "webname2"
        Me.webname2.Size = New System.Drawing.Size(119, 40)
        Me.webname2.TabIndex = 3
        '
        'webname1
        '
        Me.webname1.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname1.ForeColor = System.Drawing.Color.Gray
        Me.webname1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname1.Location = New System.Drawing.Point(93, 55)
        Me.webname1.MaxLength = 34
        Me.webname1.Multiline = True
        Me.webname1.Name = "webname1"
        Me.webname1.Size = New System.Drawing.Size(119, 40)
        Me.webname1.TabIndex = 1
        '
        'B取消
        '
        Me.B取消.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.B取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.B取消.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.B取消.ForeColor = System.Drawing.Color.DimGray
        Me.B取消.Location = New System.Drawing.Point(635, 441)
        Me.B取消.Name = "B取消"
        Me.B取消.Size = New System.Drawing.Size(103, 35)
        Me.B取消.TabIndex = 41
        Me.B取消.Text = "取消(Esc)"
        Me.B取消.UseVisualStyleBackColor = False
        '
        'paste15
        '
        Me.paste15.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste15.Location = New System.Drawing.Point(807, 287)
        Me.paste15.Name = "paste15"
        Me.paste15.Size = New System.Drawing.Size(65, 40)
        Me.paste15.TabIndex = 125
        Me.paste15.Text = "粘贴网址"
        Me.paste15.UseVisualStyleBackColor = True
        '
        'paste8
        '
        Me.paste8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste8.Location = New System.Drawing.Point(417, 190)
        Me.paste8.Name = "paste8"
        Me.paste8.Size = New System.Drawing.Size(65, 40)
        Me.paste8.TabIndex = 124
        Me.paste8.Text = "粘贴网址"
        Me.paste8.UseVisualStyleBackColor = True
        '
        'paste11
        '
        Me.paste11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste11.Location = New System.Drawing.Point(30, 287)
        Me.paste11.Name = "paste11"
        Me.paste11.Size = New System.Drawing.Size(65, 40)
        Me.paste11.TabIndex = 123
        Me.paste11.Text = "粘贴网址"
        Me.paste11.UseVisualStyleBackColor = True
        '
        'paste4
        '
        Me.paste4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste4.Location = New System.Drawing.Point(611, 93)
        Me.paste4.Name = "paste4"
        Me.paste4.Size = New System.Drawing.Size(65, 40)
        Me.paste4.TabIndex = 122
        Me.paste4.Text = "粘贴网址"
        Me.paste4.UseVisualStyleBackColor = True
        '
        'paste13
        '
        Me.paste13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste13.Location = New System.Drawing.Point(417, 287)
        Me.paste13.Name = "paste13"
        Me.paste13.Size = New System.Drawing.Size(65, 40)
        Me.paste13.TabIndex = 127
        Me.paste13.Text = "粘贴网址"
        Me.paste13.UseVisualStyleBackColor = True
        '
        'paste6
        '
        Me.paste6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste6.Location = New System.Drawing.Point(30, 190)
        Me.paste6.Name = "paste6"
        Me.paste6.Size = New System.Drawing.Size(65, 40)
        Me.paste6.TabIndex = 120
        Me.paste6.Text = "粘贴网址"
        Me.paste6.UseVisualStyleBackColor = True
        '
        'paste9
        '
        Me.paste9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste9.Location = New System.Drawing.Point(611, 190)
        Me.paste9.Name = "paste9"
        Me.paste9.Size = New System.Drawing.Size(65, 40)
        Me.paste9.TabIndex = 116
        Me.paste9.Text = "粘贴网址"
        Me.paste9.UseVisualStyleBackColor = True
        '
        'paste14
        '
        Me.paste14.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste14.Location = New System.Drawing.Point(611, 287)
        Me.paste14.Name = "paste14"
        Me.paste14.Size = New System.Drawing.Size(65, 40)
        Me.paste14.TabIndex = 113
        Me.paste14.Text = "粘贴网址"
        Me.paste14.UseVisualStyleBackColor = True
        '
        'paste2
        '
        Me.paste2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste2.Location = New System.Drawing.Point(224, 93)
        Me.paste2.Name = "paste2"
        Me.paste2.Size = New System.Drawing.Size(65, 40)
        Me.paste2.TabIndex = 114
        Me.paste2.Text = "粘贴网址"
        Me.paste2.UseVisualStyleBackColor = True
        '
        'paste10
        '
        Me.paste10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste10.Location = New System.Drawing.Point(807, 190)
        Me.paste10.Name = "paste10"
        Me.paste10.Size = New System.Drawing.Size(65, 40)
        Me.paste10.TabIndex = 115
        Me.paste10.Text = "粘贴网址"
        Me.paste10.UseVisualStyleBackColor = True
        '
        'paste7
        '
        Me.paste7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste7.Location = New System.Drawing.Point(224, 190)
        Me.paste7.Name = "paste7"
        Me.paste7.Size = New System.Drawing.Size(65, 40)
        Me.paste7.TabIndex = 118
        Me.paste7.Text = "粘贴网址"
        Me.paste7.UseVisualStyleBackColor = True
        '
        'paste12
        '
        Me.paste12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste12.Location = New System.Drawing.Point(224, 287)
        Me.paste12.Name = "paste12"
        Me.paste12.Size = New System.Drawing.Size(65, 40)
        Me.paste12.TabIndex = 117
        Me.paste12.Text = "粘贴网址"
        Me.paste12.UseVisualStyleBackColor = True
        '
        'paste3
        '
        Me.paste3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste3.Location = New System.Drawing.Point(417, 93)
        Me.paste3.Name = "paste3"
        Me.paste3.Size = New System.Drawing.Size(65, 40)
        Me.paste3.TabIndex = 119
        Me.paste3.Text = "粘贴网址"
        Me.paste3.UseVisualStyleBackColor = True
        '
        'paste5
        '
        Me.paste5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste5.Location = New System.Drawing.Point(807, 93)
        Me.paste5.Name = "paste5"
        Me.paste5.Size = New System.Drawing.Size(65, 40)
        Me.paste5.TabIndex = 126
        Me.paste5.Text = "粘贴网址"
        Me.paste5.UseVisualStyleBackColor = True
        '
        'paste1
        '
        Me.paste1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste1.Location = New System.Drawing.Point(30, 93)
        Me.paste1.Name = "paste1"
        Me.paste1.Size = New System.Drawing.Size(65, 40)
        Me.paste1.TabIndex = 121
        Me.paste1.Text = "粘贴网址"
        Me.paste1.UseVisualStyleBackColor = True
        '
        'paste17
        '
        Me.paste17.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste17.Location = New System.Drawing.Point(224, 385)
        Me.paste17.Name = "paste17"
        Me.paste17.Size = New System.Drawing.Size(65, 40)
        Me.paste17.TabIndex = 117
        Me.paste17.Text = "粘贴网址"
        Me.paste17.UseVisualStyleBackColor = True
        '
        'paste19
        '
        Me.paste19.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste19.Location = New System.Drawing.Point(611, 385)
        Me.paste19.Name = "paste19"
        Me.paste19.Size = New System.Drawing.Size(65, 40)
        Me.paste19.TabIndex = 113
        Me.paste19.Text = "粘贴网址"
        Me.paste19.UseVisualStyleBackColor = True
        '
        'paste18
        '
        Me.paste18.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste18.Location = New System.Drawing.Point(417, 385)
        Me.paste18.Name = "paste18"
        Me.paste18.Size = New System.Drawing.Size(65, 40)
        Me.paste18.TabIndex = 127
        Me.paste18.Text = "粘贴网址"
        Me.paste18.UseVisualStyleBackColor = True
        '
        'paste16
        '
        Me.paste16.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste16.Location = New System.Drawing.Point(30, 385)
        Me.paste16.Name = "paste16"
        Me.paste16.Size = New System.Drawing.Size(65, 40)
        Me.paste16.TabIndex = 123
        Me.paste16.Text = "粘贴网址"
        Me.paste16.UseVisualStyleBackColor = True
        '
        'paste20
        '
        Me.paste20.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paste20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.paste20.Location = New System.Drawing.Point(807, 385)
        Me.paste20.Name = "paste20"
        Me.paste20.Size = New System.Drawing.Size(65, 40)
        Me.paste20.TabIndex = 125
        Me.paste20.Text = "粘贴网址"
        Me.paste20.UseVisualStyleBackColor = True
        '
        'webadd18
        '
        Me.webadd18.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd18.ForeColor = System.Drawing.Color.Gray
        Me.webadd18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd18.Location = New System.Drawing.Point(480, 386)
        Me.webadd18.MaxLength = 32767
        Me.webadd18.Multiline = True
        Me.webadd18.Name = "webadd18"
        Me.webadd18.Size = New System.Drawing.Size(119, 38)
        Me.webadd18.TabIndex = 36
        '
        'webname18
        '
        Me.webname18.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname18.ForeColor = System.Drawing.Color.Gray
        Me.webname18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname18.Location = New System.Drawing.Point(480, 347)
        Me.webname18.MaxLength = 34
        Me.webname18.Multiline = True
        Me.webname18.Name = "webname18"
        Me.webname18.Size = New System.Drawing.Size(119, 40)
        Me.webname18.TabIndex = 35
        '
        'webadd16
        '
        Me.webadd16.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd16.ForeColor = System.Drawing.Color.Gray
        Me.webadd16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd16.Location = New System.Drawing.Point(93, 386)
        Me.webadd16.MaxLength = 32767
        Me.webadd16.Multiline = True
        Me.webadd16.Name = "webadd16"
        Me.webadd16.Size = New System.Drawing.Size(119, 38)
        Me.webadd16.TabIndex = 32
        '
        'webadd19
        '
        Me.webadd19.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd19.ForeColor = System.Drawing.Color.Gray
        Me.webadd19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd19.Location = New System.Drawing.Point(674, 386)
        Me.webadd19.MaxLength = 32767
        Me.webadd19.Multiline = True
        Me.webadd19.Name = "webadd19"
        Me.webadd19.Size = New System.Drawing.Size(119, 38)
        Me.webadd19.TabIndex = 38
        '
        'webname16
        '
        Me.webname16.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname16.ForeColor = System.Drawing.Color.Gray
        Me.webname16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname16.Location = New System.Drawing.Point(93, 347)
        Me.webname16.MaxLength = 34
        Me.webname16.Multiline = True
        Me.webname16.Name = "webname16"
        Me.webname16.Size = New System.Drawing.Size(119, 40)
        Me.webname16.TabIndex = 31
        '
        'webname19
        '
        Me.webname19.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname19.ForeColor = System.Drawing.Color.Gray
        Me.webname19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname19.Location = New System.Drawing.Point(674, 347)
        Me.webname19.MaxLength = 34
        Me.webname19.Multiline = True
        Me.webname19.Name = "webname19"
        Me.webname19.Size = New System.Drawing.Size(119, 40)
        Me.webname19.TabIndex = 37
        '
        'webadd17
        '
        Me.webadd17.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd17.ForeColor = System.Drawing.Color.Gray
        Me.webadd17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd17.Location = New System.Drawing.Point(287, 386)
        Me.webadd17.MaxLength = 32767
        Me.webadd17.Multiline = True
        Me.webadd17.Name = "webadd17"
        Me.webadd17.Size = New System.Drawing.Size(119, 38)
        Me.webadd17.TabIndex = 34
        '
        'webadd20
        '
        Me.webadd20.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!)
        Me.webadd20.ForeColor = System.Drawing.Color.Gray
        Me.webadd20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webadd20.Location = New System.Drawing.Point(870, 386)
        Me.webadd20.MaxLength = 32767
        Me.webadd20.Multiline = True
        Me.webadd20.Name = "webadd20"
        Me.webadd20.Size = New System.Drawing.Size(119, 38)
        Me.webadd20.TabIndex = 40
        '
        'webname17
        '
        Me.webname17.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname17.ForeColor = System.Drawing.Color.Gray
        Me.webname17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname17.Location = New System.Drawing.Point(287, 347)
        Me.webname17.MaxLength = 34
        Me.webname17.Multiline = True
        Me.webname17.Name = "webname17"
        Me.webname17.Size = New System.Drawing.Size(119, 40)
        Me.webname17.TabIndex = 33
        '
        'webname20
        '
        Me.webname20.Font = New System.Drawing.Font("微软雅黑 Light", 9.0!)
        Me.webname20.ForeColor = System.Drawing.Color.Gray
        Me.webname20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.webname20.Location = New System.Drawing.Point(870, 347)
        Me.webname20.MaxLength = 34
        Me.webname20.Multiline = True
        Me.webname20.Name = "webname20"
        Me.webname20.Size = New System.Drawing.Size(119, 40)
        Me.webname20.TabIndex = 39
        '
        '自定义网址
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.CancelButton = Me.XCLOSE
        Me.ClientSize = New System.Drawing.Size(1024, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.webadd9)
        Me.Controls.Add(Me.webadd10)
        Me.Controls.Add(Me.webadd8)
        Me.Controls.Add(Me.webadd7)
        Me.Controls.Add(Me.webadd6)
        Me.Controls.Add(Me.webadd5)
        Me.Controls.Add(Me.webadd4)
        Me.Controls.Add(Me.webadd3)
        Me.Controls.Add(Me.webadd2)
        Me.Controls.Add(Me.webadd1)
        Me.Controls.Add(Me.paste8)
        Me.Controls.Add(Me.paste4)
        Me.Controls.Add(Me.paste6)
        Me.Controls.Add(Me.paste9)
        Me.Controls.Add(Me.paste10)
        Me.Controls.Add(Me.paste7)
        Me.Controls.Add(Me.paste3)
        Me.Controls.Add(Me.paste5)
        Me.Controls.Add(Me.webadd20)
        Me.Controls.Add(Me.webadd15)
        Me.Controls.Add(Me.webadd17)
        Me.Controls.Add(Me.webadd12)
        Me.Controls.Add(Me.webadd19)
        Me.Controls.Add(Me.webadd16)
        Me.Controls.Add(Me.webadd14)
        Me.Controls.Add(Me.webadd11)
        Me.Controls.Add(Me.webadd18)
        Me.Controls.Add(Me.webadd13)
        Me.Controls.Add(Me.paste20)
        Me.Controls.Add(Me.paste16)
        Me.Controls.Add(Me.paste15)
        Me.Controls.Add(Me.paste18)
        Me.Controls.Add(Me.paste11)
        Me.Controls.Add(Me.paste19)
        Me.Controls.Add(Me.paste13)
        Me.Controls.Add(Me.paste17)
        Me.Controls.Add(Me.paste14)
        Me.Controls.Add(Me.paste12)
        Me.Controls.Add(Me.paste2)
        Me.Controls.Add(Me.paste1)
        Me.Controls.Add(Me.webname9)
        Me.Controls.Add(Me.webname20)
        Me.Controls.Add(Me.webname15)
        Me.Controls.Add(Me.webname17)
        Me.Controls.Add(Me.webname12)
        Me.Controls.Add(Me.webname19)
        Me.Controls.Add(Me.webname14)
        Me.Controls.Add(Me.webname16)
        Me.Controls.Add(Me.webname11)
        Me.Controls.Add(Me.webname18)
        Me.Controls.Add(Me.webname13)
        Me.Controls.Add(Me.webname10)
        Me.Controls.Add(Me.webname8)
        Me.Controls.Add(Me.webname7)
        Me.Controls.Add(Me.webname6)
        Me.Controls.Add(Me.webname5)
        Me.Controls.Add(Me.webname4)
        Me.Controls.Add(Me.webname3)
        Me.Controls.Add(Me.webname2)
        Me.Controls.Add(Me.webname1)
        Me.Controls.Add(Button3)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button6)
        Me.Controls.Add(Button5)
        Me.Controls.Add(Button4)
        Me.Controls.Add(Button16)
        Me.Controls.Add(Button11)
        Me.Controls.Add(Button15)
        Me.Controls.Add(Button10)
        Me.Controls.Add(Button14)
        Me.Controls.Add(Button9)
        Me.Controls.Add(Button13)
        Me.Controls.Add(Button12)
        Me.Controls.Add(Button8)
        Me.Controls.Add(Button7)
        Me.Controls.Add(Button21)
        Me.Controls.Add(Button20)
        Me.Controls.Add(Button19)
        Me.Controls.Add(Button18)
        Me.Controls.Add(Button17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.B清空)
        Me.Controls.Add(Me.B保存)
        Me.Controls.Add(Me.B取消)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "自定义网址"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "z"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents B清空 As System.Windows.Forms.Button
    Friend WithEvents B保存 As System.Windows.Forms.Button
    Friend WithEvents webname9 As System.Windows.Forms.TextBox
    Friend WithEvents webadd9 As System.Windows.Forms.TextBox
    Friend WithEvents webname15 As System.Windows.Forms.TextBox
    Friend WithEvents webname12 As System.Windows.Forms.TextBox
    Friend WithEvents webadd15 As System.Windows.Forms.TextBox
    Friend WithEvents webadd12 As System.Windows.Forms.TextBox
    Friend WithEvents webname14 As System.Windows.Forms.TextBox
    Friend WithEvents webname11 As System.Windows.Forms.TextBox
    Friend WithEvents webadd14 As System.Windows.Forms.TextBox
    Friend WithEvents webadd11 As System.Windows.Forms.TextBox
    Friend WithEvents webname13 As System.Windows.Forms.TextBox
    Friend WithEvents webname10 As System.Windows.Forms.TextBox
    Friend WithEvents webadd13 As System.Windows.Forms.TextBox
    Friend WithEvents webadd10 As System.Windows.Forms.TextBox
    Friend WithEvents webadd8 As System.Windows.Forms.TextBox
    Friend WithEvents webadd7 As System.Windows.Forms.TextBox
    Friend WithEvents webadd6 As System.Windows.Forms.TextBox
    Friend WithEvents webadd5 As System.Windows.Forms.TextBox
    Friend WithEvents webadd4 As System.Windows.Forms.TextBox
    Friend WithEvents webadd3 As System.Windows.Forms.TextBox
    Friend WithEvents webadd2 As System.Windows.Forms.TextBox
    Friend WithEvents webadd1 As System.Windows.Forms.TextBox
    Friend WithEvents webname8 As System.Windows.Forms.TextBox
    Friend WithEvents webname7 As System.Windows.Forms.TextBox
    Friend WithEvents webname6 As System.Windows.Forms.TextBox
    Friend WithEvents webname5 As System.Windows.Forms.TextBox
    Friend WithEvents webname4 As System.Windows.Forms.TextBox
    Friend WithEvents webname3 As System.Windows.Forms.TextBox
    Friend WithEvents webname2 As System.Windows.Forms.TextBox
    Friend WithEvents webname1 As System.Windows.Forms.TextBox
    Friend WithEvents B取消 As System.Windows.Forms.Button
    Friend WithEvents paste15 As System.Windows.Forms.Button
    Friend WithEvents paste8 As System.Windows.Forms.Button
    Friend WithEvents paste11 As System.Windows.Forms.Button
    Friend WithEvents paste4 As System.Windows.Forms.Button
    Friend WithEvents paste13 As System.Windows.Forms.Button
    Friend WithEvents paste6 As System.Windows.Forms.Button
    Friend WithEvents paste9 As System.Windows.Forms.Button
    Friend WithEvents paste14 As System.Windows.Forms.Button
    Friend WithEvents paste2 As System.Windows.Forms.Button
    Friend WithEvents paste10 As System.Windows.Forms.Button
    Friend WithEvents paste7 As System.Windows.Forms.Button
    Friend WithEvents paste12 As System.Windows.Forms.Button
    Friend WithEvents paste3 As System.Windows.Forms.Button
    Friend WithEvents paste5 As System.Windows.Forms.Button
    Friend WithEvents paste1 As System.Windows.Forms.Button
    Friend WithEvents paste17 As System.Windows.Forms.Button
    Friend WithEvents paste19 As System.Windows.Forms.Button
    Friend WithEvents paste18 As System.Windows.Forms.Button
    Friend WithEvents paste16 As System.Windows.Forms.Button
    Friend WithEvents paste20 As System.Windows.Forms.Button
    Friend WithEvents webadd18 As System.Windows.Forms.TextBox
    Friend WithEvents webname18 As System.Windows.Forms.TextBox
    Friend WithEvents webadd16 As System.Windows.Forms.TextBox
    Friend WithEvents webadd19 As System.Windows.Forms.TextBox
    Friend WithEvents webname16 As System.Windows.Forms.TextBox
    Friend WithEvents webname19 As System.Windows.Forms.TextBox
    Friend WithEvents webadd17 As System.Windows.Forms.TextBox
    Friend WithEvents webadd20 As System.Windows.Forms.TextBox
    Friend WithEvents webname17 As System.Windows.Forms.TextBox
    Friend WithEvents webname20 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabClose As System.Windows.Forms.Label
    Friend WithEvents XCLOSE As System.Windows.Forms.Button
End Class
