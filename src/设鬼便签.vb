''' <summary>
''' 设鬼图文便签: one page a weekday. Each page is kept in
''' 设鬼初始化\&lt;登陆同步's text&gt;\&lt;day&gt;.xaml, the files that Form1's sync code downloads at login and
''' UpNote uploads.
''' </summary>
Public Class 设鬼便签
    ''' <summary>
    ''' c and d keep the mouse-down point used by MouseMove to drag the window.
    ''' </summary>
    Public l, t, c, d As Integer
    ''' <summary>
    ''' Index 0 is Monday and 6 is Sunday, matching both the tab order and the file names.
    ''' </summary>
    Dim days() As String = {"Mon", "Tues", "Wedn", "Thur", "Fri", "Sat", "Sun"}

    ''' <summary>
    ''' For user abc and i = 2 this gives 设鬼初始化\abc\Wedn.xaml. Before login the folder is named
    ''' 登陆同步.
    ''' </summary>
    Private Function 便签文件(ByVal i As Integer) As String
        Return Application.StartupPath & "\设鬼初始化\" & Form1.登陆同步.Text & "\" & days(i) & ".xaml"
    End Function

    Private Sub 设鬼便签_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For i As Integer = 0 To 6
            ' A day without a file keeps the page text it already has.
            If My.Computer.FileSystem.FileExists(便签文件(i)) Then
                页(i).Text = System.IO.File.ReadAllText(便签文件(i))
            End If
        Next
        ' Weekday with Monday as first day returns 1 to 7. A Wednesday gives 3, which selects tab
        ' index 2.
        TabControl1.SelectedIndex = Weekday(Now, FirstDayOfWeek.Monday) - 1
    End Sub

    Private Sub 设鬼便签_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The user's folder must exist before WriteAllText. CreateDirectory leaves an existing
        ' folder as it is.
        System.IO.Directory.CreateDirectory(Application.StartupPath & "\设鬼初始化\" & Form1.登陆同步.Text & "\")
        ' All seven files are rewritten on every close, including pages left unchanged.
        For i As Integer = 0 To 6
            System.IO.File.WriteAllText(便签文件(i), 页(i).Text)
        Next
        ' Only a logged-in user has a server copy, so the upload is skipped while the caption is
        ' still the placeholder.
        If Form1.登陆同步.Text <> "登陆同步" Then
            Form1.UpNote()
        End If
    End Sub

    Private Sub 说明_Click(sender As Object, e As EventArgs) Handles 说明.Click
        便签使用说明.Show()
    End Sub

    Private Sub 设鬼便签_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim p As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(p, 0, 0, Width, 0)
        e.Graphics.DrawLine(p, 0, 0, 0, Height)
        e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
        p.Dispose()
    End Sub

    Private Sub 设鬼便签_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown
        c = e.X
        d = e.Y
    End Sub
    Private Sub 设鬼便签_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove
        If c = e.X And d = e.Y Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + e.X - c
            Me.Top = Me.Top + e.Y - d
        End If
    End Sub

    Private Sub LabClose_Click(sender As Object, e As EventArgs) Handles LabClose.Click, XCLOSE.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' These handlers are shared by LabClose and 说明, so they recolour whichever label raised the
    ''' event.
    ''' </summary>
    Private Sub LabClose_MouseDown(sender As Object, e As MouseEventArgs) Handles LabClose.MouseDown, 说明.MouseDown
        CType(sender, Label).ForeColor = Color.DarkGoldenrod
    End Sub
    Private Sub LabClose_MouseEnter(sender As Object, e As EventArgs) Handles LabClose.MouseEnter, 说明.MouseEnter
        CType(sender, Label).ForeColor = Color.Gold
    End Sub
    Private Sub LabClose_MouseLeave(sender As Object, e As EventArgs) Handles LabClose.MouseLeave, 说明.MouseLeave
        CType(sender, Label).ForeColor = SystemColors.ControlDark
    End Sub
End Class
