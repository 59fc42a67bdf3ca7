' A borderless feedback window that sends the text typed into two text boxes as a plain-text email
' over SMTP. The SMTP host is read from an ini file. The form draws its own goldenrod border.
' Holding the left button on the form or Panel1 drags the window, and the close label changes
' colour on hover and press.
Imports System
Imports System.Net.Mail
Imports System.Net

Public Class 有事问设鬼窗口
    Private Function SendMail(ByVal ReceiveAddress As String, _
      ByVal Subject As String, ByVal Content As String, _
      Optional ByVal AttachFile As Hashtable = Nothing) _
      As Boolean
        ' The host comes from the shegui section of an ini file in the startup folder, read
        ' through Form1.GetINI, which is passed a fallback host for when the key is absent.
        Dim MailSmtp As New SmtpClient(Form1.GetINI("shegui", "smtpserver", "smtp.163.com", Application.StartupPath & "\设鬼初始化\shegui.ini"))
        MailSmtp.Credentials = New NetworkCredential("sender@mail.example", "YOUR_SMTP_PASSWORD")

        Dim MailMsg As New MailMessage
        MailMsg.SubjectEncoding = System.Text.Encoding.GetEncoding("GB2312")   '编码格式，中文邮件不会乱码
        MailMsg.BodyEncoding = System.Text.Encoding.GetEncoding("GB2312")      '编码格式，防止发送乱码据说.Net2.0Beta2已解决此问题
        MailMsg.Priority = MailPriority.Normal
        MailMsg.IsBodyHtml = False '是否是HTML邮件
        MailMsg.From = New MailAddress("sender@mail.example") '发件人邮箱地址
        MailMsg.To.Add("feedback@mail.example") '收件人的邮箱
        MailMsg.Subject = Subject '邮件标题
        MailMsg.Body = Content '邮件内容
        ' Any send failure becomes False instead of an exception, and the Finally disposes the
        ' message on both paths.
        Try
            MailSmtp.Send(MailMsg)
            Return True
        Catch
            Return False
        Finally
            MailMsg.Dispose() '释放所有mailMessage所占有的占有资源
        End Try
    End Function
    Private Sub 有事问设鬼窗口_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim p As New Pen(Brushes.Goldenrod, 1)
        e.Graphics.DrawLine(p, 0, 0, Width, 0)
        e.Graphics.DrawLine(p, 0, 0, 0, Height)
        ' The right and bottom lines use Width - 1 and Height - 1 so they land on the last pixel
        ' column and row rather than just outside the form.
        e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height)
        e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
        p.Dispose()
    End Sub
    Private Sub LabClose_Click(sender As System.Object, e As System.EventArgs) Handles LabClose.Click
        Close()
    End Sub
    Private Sub LabClose_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LabClose.MouseDown
        LabClose.ForeColor = Color.DarkGoldenrod
    End Sub

    Private Sub LabClose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles LabClose.MouseEnter
        LabClose.ForeColor = Color.Gold
    End Sub

    Private Sub LabClose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LabClose.MouseLeave
        LabClose.ForeColor = SystemColors.ControlDark
    End Sub
    ''' <summary>
    ''' c and d keep the cursor position inside the pressed control at mouse down, and MouseMove
    ''' measures the drag against that point.
    ''' </summary>
    Public l, t, c, d As Integer

    Private Sub 有事问设鬼窗口_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown
        c = e.X
        d = e.Y
    End Sub
    Private Sub 有事问设鬼窗口_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove
        ' For example, grabbing at (10,5) and moving to (14,5) with the left button held shifts
        ' Left by 4 and leaves Top unchanged.
        If c = e.X And d = e.Y Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + e.X - c
            Me.Top = Me.Top + e.Y - d
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' The subject is a fixed prefix followed by TextBox3, and the body is TextBox2. The
            ' window closes only on success, so a failed attempt keeps the typed text for a retry.
            If SendMail("feedback@mail.example", "设鬼助手QQ会员反馈信息,来自：" + TextBox3.Text, TextBox2.Text) Then
                MsgBox("发送成功，感谢您的支持，设鬼一直在努力变得更好")
                Me.Close()
            Else
                MsgBox("发送不成功，请再试一试")
            End If
        Catch ex As Exception
            MsgBox("发送不成功，请再试一试")
        End Try
    End Sub

    Private Sub 有事问设鬼窗口_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox3.Focus()
    End Sub
End Class
