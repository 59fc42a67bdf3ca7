''' <summary>
''' 同步收藏夹: twenty buttons, one for each favourite that 自定义网址 manages. While nobody is logged
''' in the favourites are in shegui.ini, section shegui; after login in 设鬼初始化\fav.txt, section fav.
''' </summary>
Public Class 网址收藏夹
    ''' <summary>
    ''' c and d hold the pointer position from the last mouse-down on the form or Panel1, which the
    ''' MouseMove handler uses to drag the borderless window.
    ''' </summary>
    Public l, t, c, d As Integer

    ''' <summary>
    ''' The caption of Form1.登陆同步 doubles as the login state: it reads "登陆同步" until login replaces
    ''' it with the user name, so the same key is read from shegui.ini before login and from fav.txt
    ''' after it.
    ''' </summary>
    Private Function 收藏(ByVal key As String) As String
        If Form1.登陆同步.Text = "登陆同步" Then
            Return Form1.GetINI("shegui", key, "", Application.StartupPath & "\设鬼初始化\shegui.ini")
        End If
        Return Form1.GetINI("fav", key, "", Application.StartupPath & "\设鬼初始化\fav.txt")
    End Function

    ''' <summary>
    ''' A button gets a caption only when both its name and its address are stored, the rule that
    ''' 自定义网址_FormClosing applies.
    ''' </summary>
    Private Sub 网址收藏夹_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lookup by name relies on the buttons being named Bnet1 to Bnet20 and sitting
        ' directly on the form.
        For i As Integer = 1 To 20
            Dim netname As String = 收藏("netname" & i)
            ' Or evaluates both lookups on every pass, and an empty caption marks a slot that
            ' lacks either its name or its address.
            If netname = "" Or 收藏("netadd" & i) = "" Then
                Controls("Bnet" & i).Text = ""
            Else
                Controls("Bnet" & i).Text = netname
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all twenty buttons and tells them apart only by the sender's name.
    ''' </summary>
    Private Sub Bnet1_Click(sender As Object, e As EventArgs) Handles Bnet1.Click, Bnet2.Click, Bnet3.Click, Bnet4.Click, Bnet5.Click, Bnet6.Click, Bnet7.Click, Bnet8.Click, Bnet9.Click, Bnet10.Click, Bnet11.Click, Bnet12.Click, Bnet13.Click, Bnet14.Click, Bnet15.Click, Bnet16.Click, Bnet17.Click, Bnet18.Click, Bnet19.Click, Bnet20.Click
        ' A missing or unusable address makes Process.Start fail, and that failure is silently
        ' skipped here.
        On Error Resume Next
        ' Mid from position 5 drops the "Bnet" prefix, so button Bnet12 gives "12" and reads key
        ' netadd12.
        System.Diagnostics.Process.Start(收藏("netadd" & Mid(CType(sender, Button).Name, 5)))
    End Sub

    Private Sub 管理_Click(sender As Object, e As EventArgs) Handles 管理.Click
        自定义网址.ShowDialog()
    End Sub

    ''' <summary>
    ''' Right and bottom edges use Width - 1 and Height - 1 so the one-pixel frame stays inside the
    ''' form.
    ''' </summary>
    Private Sub 网址收藏夹_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim p As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(p, 0, 0, Width, 0)
        e.Graphics.DrawLine(p, 0, 0, 0, Height)
        e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
        p.Dispose()
    End Sub

    Private Sub 网址收藏夹_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown
        c = e.X
        d = e.Y
    End Sub
    ''' <summary>
    ''' The window moves by the pointer's offset from the mouse-down point: pressing at (10, 5) and
    ''' moving to (14, 5) adds 4 to Left. The early exit skips events where the pointer is back on
    ''' that point.
    ''' </summary>
    Private Sub 网址收藏夹_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove
        If c = e.X And d = e.Y Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + e.X - c
            Me.Top = Me.Top + e.Y - d
        End If
    End Sub

    Private Sub LabClose_Click(sender As Object, e As EventArgs) Handles LabClose.Click, XCLOSE.Click
        Me.Close()
    End Sub
    Private Sub LabClose_MouseDown(sender As Object, e As MouseEventArgs) Handles LabClose.MouseDown
        LabClose.ForeColor = Color.DarkGoldenrod
    End Sub
    Private Sub LabClose_MouseEnter(sender As Object, e As EventArgs) Handles LabClose.MouseEnter
        LabClose.ForeColor = Color.Gold
    End Sub
    Private Sub LabClose_MouseLeave(sender As Object, e As EventArgs) Handles LabClose.MouseLeave
        LabClose.ForeColor = SystemColors.ControlDark
    End Sub
End Class
