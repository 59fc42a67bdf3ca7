Imports System.Net

''' <summary>
''' 登陆 / 注册: takes a user name (there is no password), downloads that user's favourites into
''' 设鬼初始化\fav.txt and puts the name into Form1.登陆同步, whose TextChanged fetches the notes.
''' </summary>
Public Class login
    Public l, t, c, d As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("请输入用户名")
            Return
        End If
        Dim wclient As WebClient = New WebClient()
        ' A user with no favourites on the server is a new user, who starts with an empty fav.txt
        ' (注销 uploads it, and another user's favourites must not stay behind in it).
        Try
            wclient.DownloadFile("http://www.notes-host.example/dateUs/" & TextBox1.Text & ".txt", Application.StartupPath + "\设鬼初始化\fav.txt")
        Catch ex As Exception
            System.IO.File.WriteAllText(Application.StartupPath + "\设鬼初始化\fav.txt", "")
        End Try
        wclient.Dispose()
        Form1.登陆同步.Text = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub login_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim p As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(p, 0, 0, Width, 0)
        e.Graphics.DrawLine(p, 0, 0, 0, Height)
        e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
        p.Dispose()
    End Sub

    Private Sub login_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown
        c = e.X
        d = e.Y
    End Sub
    Private Sub login_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove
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
