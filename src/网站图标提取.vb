' A small window without its own title-bar behaviour fetches a website's icon and shows it as the
' background of Button6. The window can be dragged from its panel and labels, using offsets in c
' and d that MouseDown records and MouseMove reads. Button2 guesses "/favicon.ico" at the site
' root and saves it as the host name plus ".ico". Button5 downloads the page, scans lines that
' mention "favicon", and downloads each href it finds. Both fetch paths save under path &
' "\设鬼初始化\favicon\", creating that folder on first use, and dispose the previous preview before
' fetching.
Option Compare Text

Imports System

Public Class 网站图标提取

    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Startup folder of the application; every icon file is read from and written to a folder
    ''' beneath it.
    ''' </summary>
    Dim path As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' c and d hold the cursor position, relative to the pressed control, at the moment the button
    ''' went down.
    ''' </summary>
    Public l As Integer, t As Integer, c As Integer, d As Integer
    Private Sub 网站图标提取_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Panel1.MouseDown, Label3.MouseDown, Label1.MouseDown
        c = e.X  '获取点下时的位置
        d = e.Y
    End Sub
    Private Sub 网站图标提取_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove, Label3.MouseMove, Label1.MouseMove
        ' The form moves with the cursor, so after each move e.X and e.Y come back near c and d
        ' and the drag stays anchored to the press point.
        If c = e.X And d = e.Y Then
            '说明程序开始运行就检测鼠标移动事件，
            '这时c,d的值都是0，要改变窗体位置
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' Example: pressed at (10,5), then moved to (14,8) with the left button held; the form
            ' shifts 4 pixels right and 3 down.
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
        ' From here any error, such as a URL without "//" or a failed download, skips that
        ' statement and continues, so the FileExists checks below decide what is shown.
        On Error Resume Next
        Dim faviconUrl As String
        Dim wc As New Net.WebClient
        Dim pageUrl As String
        pageUrl = TextBox1.Text
        Dim 前缀 As String
        前缀 = Split(pageUrl, "//")(0)
        Dim 域名 As String
        域名 = Split(pageUrl, "//")(1)
        Dim 域名分区 As String
        域名分区 = Split(域名, "/")(0)
        Dim 底层 As String
        底层 = 前缀 & "//" & 域名分区
        faviconUrl = 底层 & "/favicon.ico"
        ' When no network is up nothing is downloaded, and the preview stays empty because it was
        ' cleared above.
        If My.Computer.Network.IsAvailable = True Then
            ' Both branches download and preview the same way; the second first creates the
            ' folder. The file is named after the host, so fetching the same host again overwrites
            ' it.
            If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                wc.DownloadFile(faviconUrl, path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico") Then
                    ' Image.FromFile keeps the file open until the image is disposed, which is why
                    ' each fetch first disposes the old preview.
                    Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
                    Button6.Text = ""
                Else
                    Button6.BackgroundImage = Nothing
                    Button6.Text = ""
                End If
            Else
                System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                wc.DownloadFile(faviconUrl, path & "\设鬼初始化\favicon\" & 域名分区 & ".ico")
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
        ' Opens the icon folder in the shell; an error from Process.Start is swallowed by On Error
        ' Resume Next.
        If My.Computer.FileSystem.DirectoryExists(路径) Then
            Button3.Enabled = True
            System.Diagnostics.Process.Start(路径 & "\设鬼初始化\favicon\")
        Else
            Button3.Enabled = False
        End If
    End Sub
    Private Sub 网站图标提取_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, Label1.MouseClick, Panel1.MouseClick
        ' A middle click on the form, Panel1 or Label1 closes the window.
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            Me.Close()
        End If
    End Sub
    Private Sub LabClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabClose.Click
        Me.Close()
    End Sub
    Private Sub LabClose_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabClose.MouseDown
        ' LabClose gives hover and press feedback: gold on enter, darker gold while pressed, the
        ' system dark colour on leave.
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
        Dim totalLength As Integer
        Dim lastSlash As Integer

        totalLength = Len(FilePathFileName)
        lastSlash = InStrRev(FilePathFileName, "/")   '将"/"改为"\"可以获取文件路径
        GetFileName = Mid(FilePathFileName, lastSlash + 1, totalLength) '获取文件名

    End Function
    ''' <summary>
    ''' Gives a bare file name that lands directly inside the icon folder, or "" when none can be
    ''' made. Example: "/static/favicon.ico?v=2" gives "favicon.ico". ".." resolves outside the
    ''' folder and gives "".
    ''' </summary>
    Private Function 图标文件名(ByVal 地址 As String) As String
        Try
            Dim 目录 As String = System.IO.Path.GetFullPath(path & "\设鬼初始化\favicon\")
            ' The query, as in "favicon.ico?v=2", is no part of the saved name.
            Dim 文件名 As String = System.IO.Path.GetFileName(GetFileName(Split(地址, "?")(0)))
            If String.IsNullOrEmpty(文件名) Then Return ""
            Dim 全路径 As String = System.IO.Path.GetFullPath(目录 & 文件名)
            ' Resolving the combined path catches names such as "." or ".." that would point at
            ' the folder itself or above it.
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
        Dim pageClient As New Net.WebClient
        Dim pageUrl As String
        pageUrl = TextBox1.Text
        ' A page that can't be opened or read goes to 打不开, which lets go of the reader and shows
        ' the failure. The page is always decoded as UTF-8.
        On Error GoTo 打不开
        Dim pageReader As New System.IO.StreamReader(pageClient.OpenRead(pageUrl), System.Text.Encoding.UTF8)
        Dim pageSource As String
        pageSource = pageReader.ReadToEnd()
        ' The page text goes into RichTextBox1 so that its Lines property can split it into lines.
        RichTextBox1.Text = pageSource
        pageReader.Close()

        Dim wc As New Net.WebClient
        Dim 源码数量 As Integer = RichTextBox1.Lines.Count '获取源代码行数
        Dim lineIndex As Integer
        lineIndex = 0
        Dim sourceLine As String
        Dim iconUrl As String
        While lineIndex <= 源码数量 - 1
            sourceLine = RichTextBox1.Lines(lineIndex)
            ' InStr returns a position, and any non-zero value counts as True. Under Option
            ' Compare Text the match ignores case, so "FavIcon" also matches.
            If InStr(sourceLine, "favicon") Then
                ' This replaces the 打不开 handler for the rest of the method, so errors inside the
                ' loop continue with the next statement instead of jumping there.
                On Error Resume Next
                ' Example: the line <link rel="icon" href="/img/fav.png"> gives "/img/fav.png"
                ' after the quote split below. Single quotes are handled the same way.
                iconUrl = Mid(sourceLine, InStr(sourceLine, "href="))
                If iconUrl.Substring(0, 6) = "href=""" Then
                    iconUrl = Split(sourceLine, "href=""")(1)
                    iconUrl = Split(iconUrl, """")(0)
                Else
                    If iconUrl.Substring(0, 6) = "href='" Then
                        iconUrl = Split(sourceLine, "href='")(1)
                        iconUrl = Split(iconUrl, "'")(0)
                    Else
                    End If
                End If
                ' Under Option Compare Text this test ignores case, so "HTTP…" also counts as an
                ' absolute address.
                If iconUrl.Substring(0, 4) = "http" Then
                    If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                        ' The saved name comes from the icon URL, not the host, so icons from
                        ' different sites with the same file name overwrite each other.
                        wc.DownloadFile(iconUrl, path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl)) Then
                            TextBox1.Text = "提取成功"
                            ' Every matching line is processed, so a later match replaces the
                            ' status text and preview set by an earlier one.
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    Else
                        System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                        wc.DownloadFile(iconUrl, path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl)) Then
                            '执行刷新
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    End If
                Else
                    If My.Computer.FileSystem.DirectoryExists(path & "\设鬼初始化\favicon\") Then
                        wc.DownloadFile(New Uri(New Uri(pageUrl), iconUrl).AbsoluteUri, path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl)) Then
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    Else
                        System.IO.Directory.CreateDirectory(path & "\设鬼初始化\favicon\")
                        wc.DownloadFile(New Uri(New Uri(pageUrl), iconUrl).AbsoluteUri, path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                        If My.Computer.FileSystem.FileExists(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl)) Then
                            '执行刷新
                            TextBox1.Text = "提取成功"
                            Button6.BackgroundImage = Image.FromFile(path & "\设鬼初始化\favicon\" & 图标文件名(iconUrl))
                            Button6.Text = ""
                        Else
                            TextBox1.Text = "这网站太牛了，设鬼也无能为力"
                            Button6.BackgroundImage = Nothing
                            Button6.Text = "XX"
                        End If
                    End If
                End If
            End If
            lineIndex = lineIndex + 1     '当需要进行循环的语句执行完毕后，一定不要忘了将循环变量加1。
        End While
        ' Keeps the normal path from falling through into the 打不开 label.
        Exit Sub
打不开:
        ' pageReader is still Nothing when OpenRead failed before it was built.
        If pageReader IsNot Nothing Then pageReader.Close()
        TextBox1.Text = "这网站太牛了，设鬼也无能为力"
        Button6.Text = "XX"
    End Sub
    Private Sub XCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XCLOSE.Click
        Me.Close()
    End Sub

    Private Sub 网站图标提取_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a one-pixel Goldenrod frame around the form.
        Dim pen As New System.Drawing.Pen(Brushes.Goldenrod, 1.0F)
        e.Graphics.DrawLine(pen, 0, 0, Me.Width, 0)
        e.Graphics.DrawLine(pen, 0, 0, 0, Me.Height)
        ' The right and bottom lines use Width - 1 and Height - 1, the last visible column and
        ' row.
        e.Graphics.DrawLine(pen, Me.Width - 1, 0, Me.Width - 1, Me.Height)
        e.Graphics.DrawLine(pen, 0, Me.Height - 1, Me.Width - 1, Me.Height - 1)
        pen.Dispose()
    End Sub


End Class
