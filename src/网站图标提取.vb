Option Compare Text

Imports System

Public Class 网站图标提取

    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Dim path As String = System.Windows.Forms.Application.StartupPath
    Public l As Integer, t As Integer, c As Integer, d As Integer
    Private Sub 网站图标提取_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown, Label3.MouseDown, Label1.MouseDown
        c = e.X  '获取点下时的位置
        d = e.Y
    End Sub
    Private Sub 网站图标提取_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove, Label3.MouseMove, Label1.MouseMove
        ' c and d hold the cursor offset from mouse-down. Adding the movement delta keeps that
        ' point under the cursor, and only the left button drags.
        If c = e.X And d = e.Y Then
            '说明程序开始运行就检测鼠标移动事件，
            '这时c,d的值都是0，要改变窗体位置
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            Left = Left + e.X - c
            Top = Top + e.Y - d
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = My.Computer.Clipboard.GetText
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The earlier preview lets go of its file, so that the same site can be fetched again.
        If Button6.BackgroundImage IsNot Nothing Then Button6.BackgroundImage.Dispose()
        Button6.BackgroundImage = Nothing
        On Error Resume Next
        Dim DIY_ico As String
        Dim wc As New Net.WebClient
        Dim www As String
        www = TextBox1.Text
        Dim 前缀 As String
        前缀 = Split(www, "//")(0)
        Dim 域名 As String
        域名 = Split(www, "//")(1)
        Dim 域名分区 As String
        域名分区 = Split(域名, "/")(0)
        Dim 底层 As String
        底层 = 前缀 & "//" & 域名分区
        DIY_ico = 底层 & "/favicon.ico"
        ' When no network is up nothing is downloaded, and the preview stays empty because it was
        ' cleared above.
        If My.Computer.Network.IsAvailable = True Then
            If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                ' The saved file is named after the host, for example "a.com.ico", so fetching the
                ' same site again writes to the same file.
                wc.DownloadFile(DIY_ico, path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico") Then
                    ' Image.FromFile keeps the file open for as long as the image is alive.
                    Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                    Button6.Text = ""
                Else
                    Button6.BackgroundImage = Nothing
                    Button6.Text = ""
                End If
            Else
                System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                wc.DownloadFile(DIY_ico, path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico") Then
                    '执行刷新
                    Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                    Button6.Text = ""
                Else
                    Button6.BackgroundImage = Nothing
                    Button6.Text = ""
                End If
            End If
        Else
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim 路径 As String
        路径 = System.Windows.Forms.Application.StartupPath
        If My.Computer.FileSystem.DirectoryExists(路径) Then
            Button3.Enabled = True
            ' Process.Start on a folder path opens it in the shell's file browser.
            System.Diagnostics.Process.Start(路径 & "\设鬼初始化\favicon\")
        Else
            Button3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Middle-click on the form, Label1 or Panel1 closes the window, as the title text says.
    ''' </summary>
    Private Sub 网站图标提取_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, Label1.MouseClick, Panel1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            Me.Close()
        End If
    End Sub
    Private Sub LabClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClose.Click
        Me.Close()
    End Sub
    Private Sub LabClose_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClose.MouseDown
        LabClose.ForeColor = Color.DarkGoldenrod
    End Sub
    Private Sub LabClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClose.MouseEnter
        LabClose.ForeColor = Color.Gold
    End Sub
    Private Sub LabClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClose.MouseLeave
        LabClose.ForeColor = SystemColors.ControlDark
    End Sub
    Public Function GetFileName(ByVal FilePathFileName As String) As String     'FileName为包含路径的文件名
        On Error Resume Next
        Dim IndexI As Integer
        Dim IndexB As Integer

        IndexI = Len(FilePathFileName)
        IndexB = InStrRev(FilePathFileName, "/")   '将"/"改为"\"可以获取文件路径
        GetFileName = Mid(FilePathFileName, IndexB + 1, IndexI) '获取文件名

    End Function
    Private Function 图标文件名(ByVal 地址 As String) As String
        Try
            Dim 目录 As String = System.IO.Path.GetFullPath(path & "\设鬼初始化\favicon\")
            ' The query, as in "favicon.ico?v=2", is no part of the saved name.
            Dim 文件名 As String = System.IO.Path.GetFileName(GetFileName(Split(地址, "?")(0)))
            If String.IsNullOrEmpty(文件名) Then Return ""
            Dim 全路径 As String = System.IO.Path.GetFullPath(目录 & 文件名)
            If Not 全路径.StartsWith(目录, StringComparison.OrdinalIgnoreCase) OrElse 全路径.Length <= 目录.Length Then Return ""
            If 全路径.Substring(目录.Length).IndexOfAny(New Char() {"\"c, "/"c}) >= 0 Then Return ""
            Return 文件名
        Catch
            Return ""
        End Try
    End Function
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Button6.BackgroundImage IsNot Nothing Then Button6.BackgroundImage.Dispose()
        Button6.BackgroundImage = Nothing
        Dim hh2h As New Net.WebClient
        Dim hh2 As String
        hh2 = TextBox1.Text
        ' A page that can't be opened or read goes to 打不开, which lets go of the reader and shows
        ' the failure. The page is always decoded as UTF-8.
        On Error GoTo 打不开
        Dim hh1 As New System.IO.StreamReader(hh2h.OpenRead(hh2), System.Text.Encoding.UTF8)
        Dim byj As String
        byj = hh1.ReadToEnd()
        RichTextBox1.Text = byj
        hh1.Close()

        Dim wc As New Net.WebClient
        Dim h2 As String
        h2 = RichTextBox1.Text
        ' Every source line containing "favicon" is tried in turn. A later match replaces the
        ' preview and TextBox1 text of an earlier one.
        Dim 源码数量 As Integer = RichTextBox1.Lines.Count '获取源代码行数
        Dim ij As Integer
        ij = 0
        Dim ird As String
        Dim ic As String
        While ij <= 源码数量 - 1
            ird = RichTextBox1.Lines(ij)
            ' Option Compare Text makes InStr and the "=" checks below case-insensitive, so
            ' "FAVICON" and "HREF=" also match.
            If InStr(ird, "favicon") Then
                On Error Resume Next
                ic = Mid(ird, InStr(ird, "href="))
                If ic.Substring(0, 6) = "href=""" Then
                    ic = Split(ird, "href=""")(1)
                    ic = Split(ic, """")(0)
                Else
                    If ic.Substring(0, 6) = "href='" Then
                        ic = Split(ird, "href='")(1)
                        ic = Split(ic, "'")(0)
                    Else
                    End If
                End If
                If ic.Substring(0, 4) = "http" Then
                    If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                        wc.DownloadFile(ic, path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(ic)) Then
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    Else
                        System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                        wc.DownloadFile(ic, path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(ic)) Then
                            '执行刷新
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    End If
                Else
                    If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                        wc.DownloadFile(New Uri(New Uri(hh2), ic).AbsoluteUri, path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(ic)) Then
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    Else
                        System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                        wc.DownloadFile(New Uri(New Uri(hh2), ic).AbsoluteUri, path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(ic)) Then
                            '执行刷新
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(ic))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    End If
                End If
            End If
            ij = ij + 1     '当需要进行循环的语句执行完毕后，一定不要忘了将循环变量加1。
        End While
        Exit Sub
打不开:
        If hh1 IsNot Nothing Then hh1.Close()
        TextBox1.Text = "这网站太牛了，设鬼也无能为力"
        Button6.Text = "XX"
    End Sub
    ''' <summary>
    ''' XCLOSE is the form's CancelButton and sits above the visible area, so Esc closes the form
    ''' through it.
    ''' </summary>
    Private Sub XCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XCLOSE.Click
        Me.Close()
    End Sub

    Private Sub 网站图标提取_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The window has no border, so a 1-pixel frame is drawn. Width-1 and Height-1 keep the
        ' right and bottom lines inside the client area.
        Dim pen As New System.Drawing.Pen(Brushes.Goldenrod, 1.0F)
        e.Graphics.DrawLine(pen, 0, 0, Me.Width, 0)
        e.Graphics.DrawLine(pen, 0, 0, 0, Me.Height)
        e.Graphics.DrawLine(pen, Me.Width - 1, 0, Me.Width - 1, Me.Height)
        e.Graphics.DrawLine(pen, 0, Me.Height - 1, Me.Width - 1, Me.Height - 1)
        pen.Dispose()
    End Sub


End Class
