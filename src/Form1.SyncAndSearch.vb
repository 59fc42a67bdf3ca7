Option Compare Text
Imports System.Net
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the eight link labels keeps its target in Tag, and Process.Start hands it to the
    ''' shell, which opens a URL in the default browser. On Error Resume Next drops a failed start
    ''' without a message, including one from an empty or unusable Tag.
    ''' </summary>
    Private Sub link1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles link1.MouseClick, link2.MouseClick, link3.MouseClick, link4.MouseClick, link8.MouseClick, link7.MouseClick, link6.MouseClick, link5.MouseClick
        On Error Resume Next
        Dim link As Label = DirectCast(sender, Label)
        ' The sender's Name picks the case, not the sender reference. A label added to the Handles
        ' list without a matching Case does nothing on click.
        Select Case link.Name
            Case "link1"
                Process.Start(link1.Tag)
            Case "link2"
                Process.Start(link2.Tag)
            Case "link3"
                Process.Start(link3.Tag)
            Case "link4"
                Process.Start(link4.Tag)
            Case "link5"
                Process.Start(link5.Tag)
            Case "link6"
                Process.Start(link6.Tag)
            Case "link7"
                Process.Start(link7.Tag)
            Case "link8"
                Process.Start(link8.Tag)
        End Select
    End Sub
    ''' <summary>
    ''' The three colour handlers give the links a press-and-hover cycle. A link is Gold while the
    ''' button is down, Yellow on entering and again on release, and SystemColors.Menu after
    ''' leaving.
    ''' </summary>
    Private Sub link1_mousedown(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseDown, link2.MouseDown, link3.MouseDown, link4.MouseDown, link8.MouseDown, link7.MouseDown, link6.MouseDown, link5.MouseDown
        Dim link As Label = DirectCast(sender, Label)
        If link.Name = "link1" Then
            link1.ForeColor = Color.Gold
        ElseIf link.Name = "link2" Then
            link2.ForeColor = Color.Gold
        ElseIf link.Name = "link3" Then
            link3.ForeColor = Color.Gold
        ElseIf link.Name = "link4" Then
            link4.ForeColor = Color.Gold
        ElseIf link.Name = "link5" Then
            link5.ForeColor = Color.Gold
        ElseIf link.Name = "link6" Then
            link6.ForeColor = Color.Gold
        ElseIf link.Name = "link7" Then
            link7.ForeColor = Color.Gold
        ElseIf link.Name = "link8" Then
            link8.ForeColor = Color.Gold
        End If
    End Sub
    ''' <summary>
    ''' MouseUp shares this handler, so releasing the button turns a link from the pressed Gold back
    ''' to the hover colour.
    ''' </summary>
    Private Sub link1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseEnter, link2.MouseEnter, link3.MouseEnter, link4.MouseEnter, link8.MouseEnter, link7.MouseEnter, link6.MouseEnter, link5.MouseEnter, link1.MouseUp, link2.MouseUp, link3.MouseUp, link4.MouseUp, link5.MouseUp, link6.MouseUp, link7.MouseUp, link8.MouseUp
        Dim link As Label = DirectCast(sender, Label)
        If link.Name = "link1" Then
            link1.ForeColor = Color.Yellow
        ElseIf link.Name = "link2" Then
            link2.ForeColor = Color.Yellow
        ElseIf link.Name = "link3" Then
            link3.ForeColor = Color.Yellow
        ElseIf link.Name = "link4" Then
            link4.ForeColor = Color.Yellow
        ElseIf link.Name = "link5" Then
            link5.ForeColor = Color.Yellow
        ElseIf link.Name = "link6" Then
            link6.ForeColor = Color.Yellow
        ElseIf link.Name = "link7" Then
            link7.ForeColor = Color.Yellow
        ElseIf link.Name = "link8" Then
            link8.ForeColor = Color.Yellow
        End If
    End Sub
    Private Sub link1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseLeave, link2.MouseLeave, link3.MouseLeave, link4.MouseLeave, link5.MouseLeave, link6.MouseLeave, link7.MouseLeave, link8.MouseLeave
        Dim link As Label = DirectCast(sender, Label)
        If link.Name = "link1" Then
            link1.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link2" Then
            link2.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link3" Then
            link3.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link4" Then
            link4.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link5" Then
            link5.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link6" Then
            link6.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link7" Then
            link7.ForeColor = SystemColors.Menu
        ElseIf link.Name = "link8" Then
            link8.ForeColor = SystemColors.Menu
        End If
    End Sub
    ''' <summary>
    ''' bgno.Tag holds the author link that Ltxt_TextChanged read for the current slot. An empty Tag
    ''' means the slot has no link, so the click does nothing, which matches the default cursor set
    ''' there.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        On Error Resume Next
        If bgno.Tag = "" Then
            Return
        End If
        Process.Start(bgno.Tag)
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://www.notes-host.example")
    End Sub
    ''' <summary>
    ''' The dialog is modal, so the colour reset runs only after it closes. By then the label has
    ''' been turned Gold by its MouseMove.
    ''' </summary>
    Private Sub 登陆同步_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 登陆同步.Click
        login.ShowDialog()
        登陆同步.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub 注册_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 注册.Click
        ' The caption doubles as login state: 登陆同步_TextChanged sets 注册 while 登陆同步 reads "登陆同步",
        ' and 注销 once 登陆同步 holds a user name.
        If 注册.Text = "注册" Then
            login.ShowDialog()
            注册.ForeColor = SystemColors.ButtonFace
        ElseIf 注册.Text = "注销" Then
            ' The name must be read before the next line resets the caption. That reset fires
            ' 登陆同步_TextChanged, which switches this label back to 注册 and downloads nothing.
            Dim userName As String = 登陆同步.Text
            登陆同步.Text = "登陆同步"
            ' A name with path characters, or "." or "..", would reach outside the user's folder
            ' or the server directory, so nothing is uploaded for it.
            If Not IsPlainUserName(userName) Then
                Return
            End If
            Dim wclient As WebClient = New WebClient()
            wclient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            ' The FTP host comes from the shegui section of the settings file. The literal is only
            ' what GetINI returns when the key is absent.
            Dim ftpserver As String = GetINI("shegui", "ftpserver", "203.0.113.10", setinipath)
            ' fav.txt goes to the dateUs directory as the name plus .txt, and the seven notes go
            ' to sgNotesBac as the name plus the day plus .xaml. Each upload has its own Try, so a
            ' missing local file skips only that one.
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/dateUs/" + userName + ".txt", Application.StartupPath + "\设鬼初始化\fav.txt")
            Catch ex As Exception
            End Try
            Try
                ' The day suffixes Mon, Tues, Wedn, Thur, Fri, Sat and Sun must match the ones
                ' 登陆同步_TextChanged downloads and UpNote uploads, or that day's note would not
                ' round-trip.
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Mon.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Mon.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Tues.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Tues.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Wedn.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Wedn.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Thur.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Thur.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Fri.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Fri.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Sat.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Sat.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Sun.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Sun.xaml")
            Catch ex As Exception
            End Try
            ' Every upload failure is caught above, so Dispose is always reached.
            wclient.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' These handlers colour the six top labels. MouseMove sets Gold for only three of them; 在线工具,
    ''' 网址收藏 and 资源大全 get Gold from 网页_MouseEnter instead.
    ''' </summary>
    Private Sub 登陆同步_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseDown, 注册.MouseDown, 登陆同步.MouseDown, 在线工具.MouseDown, 网址收藏.MouseDown, 资源大全.MouseDown
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = SystemColors.ButtonFace
    End Sub
    ''' <summary>
    ''' Leave always resets to ButtonFace. That is how the three labels missing from 网页_MouseLeave
    ''' still lose their hover colour.
    ''' </summary>
    Private Sub 登陆同步_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 有事问设鬼.MouseLeave, 注册.MouseLeave, 登陆同步.MouseLeave, 在线工具.MouseLeave, 网址收藏.MouseLeave, 资源大全.MouseLeave
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub 登陆同步_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseMove, 注册.MouseMove, 登陆同步.MouseMove
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = Color.Gold
    End Sub
    Private Sub 登陆同步_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseUp, 注册.MouseUp, 登陆同步.MouseUp, 在线工具.MouseUp, 网址收藏.MouseUp, 资源大全.MouseUp
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = SystemColors.ButtonFace
    End Sub

    ''' <summary>
    ''' Label6's colour handlers mirror those of the top labels, except that its MouseMove can skip
    ''' the Gold.
    ''' </summary>
    Private Sub Label6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseDown
        Label6.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.ForeColor = SystemColors.ButtonFace
    End Sub
    ''' <summary>
    ''' As with the hand cursor set in Ltxt_TextChanged, an author name without a link never
    ''' highlights.
    ''' </summary>
    Private Sub Label6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove
        If bgno.Tag = "" Then
            Label6.ForeColor = SystemColors.ButtonFace
        Else
            Label6.ForeColor = Color.Gold
        End If
    End Sub
    Private Sub Label6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseUp
        Label6.ForeColor = SystemColors.ButtonFace
    End Sub

    ''' <summary>
    ''' Timer1 polls for the upgrade component's file. Once the file appears, 启动窗 is shown a single
    ''' time, because the same tick disables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Computer.FileSystem.FileExists(appath + "\设鬼初始化\设鬼升级组件.exe") Then
            启动窗.Show()
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub 登陆同步_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 登陆同步.TextChanged
        ' The default caption means logged out. Any other text is taken as the user name.
        If 登陆同步.Text = "登陆同步" Then
            注册.Text = "注册"
        Else
            注册.Text = "注销"
            ' The name is checked before it goes into a folder path and download URLs, for the
            ' same reason as in 注册_Click.
            If Not IsPlainUserName(登陆同步.Text) Then
                Return
            End If
            ' The user's folder is created before the writes below, since File.WriteAllBytes does
            ' not create missing directories.
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\") Then

            Else
                System.IO.Directory.CreateDirectory(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\")
            End If
            Dim wclient As WebClient = New WebClient()
            ' Each day comes on its own, and is written only once it has arrived: a day that the
            ' notes host doesn't have, or can't send, keeps the note that is here.
            Try
                ' Downloads come over HTTP from the notes host, while uploads go by FTP to
                ' ftpserver. The download path /sgNotesBac/ mirrors the upload path
                ' /htdocs/sgNotesBac/.
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Mon.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Mon.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Tues.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Tues.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Wedn.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Wedn.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Thur.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Thur.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Fri.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Fri.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Sat.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Sat.xaml"))
            Catch ex As Exception
            End Try
            Try
                File.WriteAllBytes(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Sun.xaml", wclient.DownloadData("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Sun.xaml"))
            Catch ex As Exception
            End Try
            wclient.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Every user name used in a local path or remote file name passes through here. Nothing, "."
    ''' and ".." fail, and so does any name containing a character from
    ''' Path.GetInvalidFileNameChars, which includes both slash kinds. Example: "ann" passes, while
    ''' "..\x" fails on the backslash.
    ''' </summary>
    Private Shared Function IsPlainUserName(ByVal name As String) As Boolean
        If name Is Nothing Then
            Return False
        End If
        Return name <> "." AndAlso name <> ".." AndAlso name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0
    End Function

    ''' <summary>
    ''' This pushes the logged-in user's seven day notes, like the logout branch of 注册_Click but
    ''' without fav.txt. The name is read once, so all seven paths use the same one.
    ''' </summary>
    Sub UpNote()
        Dim userName As String = 登陆同步.Text
        If Not IsPlainUserName(userName) Then
            Return
        End If
        Dim wclient As WebClient = New WebClient()
        wclient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
        Dim ftpserver As String = GetINI("shegui", "ftpserver", "203.0.113.10", setinipath)
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Mon.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Mon.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Tues.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Tues.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Wedn.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Wedn.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Thur.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Thur.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Fri.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Fri.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Sat.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Sat.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://" + ftpserver + "/htdocs/sgNotesBac/" + userName + "Sun.xaml", Application.StartupPath + "\设鬼初始化\" + userName + "\Sun.xaml")
        Catch ex As Exception
        End Try
        wclient.Dispose()
    End Sub

    Private Sub 有事问设鬼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 有事问设鬼.Click
        有事问设鬼窗口.ShowDialog()
    End Sub

    ''' <summary>
    ''' This item and PP匠在线PPT转H5工具ToolStripMenuItem1 open the same address, so changing it means
    ''' changing both.
    ''' </summary>
    Private Sub PP匠在线PPT转H5工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PP匠在线PPT转H5工具ToolStripMenuItem.Click
        Try
            Process.Start("http://ppj.io/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PP匠在线PPT转H5工具ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PP匠在线PPT转H5工具ToolStripMenuItem1.Click
        Try
            Process.Start("http://ppj.io/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DocQ在线文档编辑处理工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocQ在线文档编辑处理工具ToolStripMenuItem.Click
        Try
            Process.Start("http://docq.cn/")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem.Click
        Try
            Process.Start("http://www.ipresst.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DCloudHBuilderHTML5开发工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCloudHBuilderHTML5开发工具ToolStripMenuItem.Click
        Try
            Process.Start("http://dcloud.io/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 茶绘君多人在线绘图协作工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 茶绘君多人在线绘图协作工具ToolStripMenuItem.Click
        Try
            Process.Start("http://mrspaint.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Camera360在线图片处理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Camera360在线图片处理ToolStripMenuItem.Click
        Try
            Process.Start("http://web.camera360.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 创客贴图形设计工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 创客贴图形设计工具ToolStripMenuItem.Click
        Try
            Process.Start("http://www.chuangkit.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Polarr泼辣修图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Polarr泼辣修图ToolStripMenuItem.Click
        Try
            Process.Start("https://v3.polarr.co/")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' c and d hold the point where the left button went down, in form coordinates, for dragging
    ''' the window by its surface.
    ''' </summary>
    Dim c As Integer
    ''' <summary>
    ''' This holds the Name of the selected search category label. The default matches the first
    ''' category, so a search works before any category is clicked.
    ''' </summary>
    Dim sosuoLei As String = "网页"
    ''' <summary>
    ''' The collection is kept as a field so that it, and the font file it loaded, outlive the fonts
    ''' built from its families.
    ''' </summary>
    Dim sgFonts As New System.Drawing.Text.PrivateFontCollection

    ''' <summary>
    ''' Puts the icon font on the toolbar's glyph buttons; each button keeps its size.
    ''' </summary>
    Private Sub ApplyIconFont(ByVal family As FontFamily)
        ' Mono's libgdiplus cannot measure a font of a private collection once installed fonts are
        ' in use; there the family's name finds the same face among the installed fonts.
        Dim byName As Boolean = False
        Try
            ' Building a Font and reading Height makes GDI+ measure the family. An
            ' ArgumentException here signals that the by-name lookup must be used.
            Dim height As Integer = New Font(family, 9).Height
        Catch ex As ArgumentException
            byName = True
        End Try
        For Each glyph As Button In New Button() {提取网站图标, 高清截屏, 屏幕取色, 屏幕涂鸦, 百度脑图, 便签, 色彩搭配, 站长工具, H5在线出图快手, ICO图标生成, 拼脸画, 在线美图秀秀, 在线抠图神器, 在线绘图, 简繁体转换, OCR图片转文字, 字体识别, 书法字生成, 在线浏览字体}
            ' Assigning Font can change a button's size, so the size is captured first and written
            ' back afterwards.
            Dim size As Size = glyph.Size
            If byName Then
                ' New Font with a name string looks the face up among the installed fonts. The
                ' other branch uses the collection's FontFamily object directly.
                glyph.Font = New Font(family.Name, glyph.Font.Size)
            Else
                glyph.Font = New Font(family, glyph.Font.Size)
            End If
            glyph.Size = size
        Next
    End Sub

    Private Sub firstopen()
        ' If the file is absent, nothing happens and the buttons keep their current font.
        Dim ttf As String = Path.Combine(appath, "设鬼初始化", "sgFont.ttf")
        If My.Computer.FileSystem.FileExists(ttf) Then
            sgFonts.AddFontFile(ttf)
            ' The collection holds only this one file, so Families(0) is its family. Invoke runs
            ' iconFontApplier on the thread that owns the form's handle.
            Invoke(iconFontApplier, sgFonts.Families(0))
        End If
    End Sub

    Private Sub checkstart()
        ' Option Compare Text lets any casing of "true" match, such as "True". Anything else,
        ' including a missing key, shows the 关 text.
        Dim power = GetINI("shegui", "power", "", setinipath)
        If power = "true" Then
            ' The text is set through Invoke so the change runs on the thread that owns the form.
            Invoke(New Action(Sub() 开机启动设置MenuItem1.Text = "开机启动设置(开)"))
        Else
            Invoke(New Action(Sub() 开机启动设置MenuItem1.Text = "开机启动设置(关)"))
        End If
    End Sub

    Private Sub threadCheckError()
        ' snpath is the file that Ltxt_TextChanged reads section sn from. Without it the author
        ' label stays empty, so the user is asked to check the network and restart.
        If My.Computer.FileSystem.FileExists(snpath) = False Then
            MsgBox("未能获取设鬼初始化数据，请检查网络连接后重新启动设鬼。")
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The three startup jobs start first, then the update poll, then the fade. Setting
        ' bgno.Text to bgi fires bgno_TextChanged, which loads the background picture.
        firstopenGo.Start()
        checkstartgo.Start()
        threadchk.Start()
        Timer1.Enabled = True
        FormFade("in")
        bgno.Text = bgi
    End Sub

    ''' <summary>
    ''' The designer's text fires this too, while star may still be writing bg.jpg; a file that is not
    ''' a whole picture yet is passed over, and Load's number tries again.
    ''' </summary>
    Private Sub bgno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgno.TextChanged
        ' Any failure while reading the picture is dropped, and the previous background stays.
        On Error Resume Next
        Dim bg As String = Path.Combine(appath, "设鬼初始化", "bg.jpg")
        If My.Computer.FileSystem.FileExists(bg) Then
            Me.BackgroundImage = Image.FromFile(bg)
        End If
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' d stores the vertical half of the grab point beside c.
        c = e.X
        d = e.Y
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Example: the grab is at (100, 40) and the pointer moves to form X 112. Left grows by 12,
        ' the window moves under the pointer, the next event reports 100 again, and this check
        ' returns early.
        If c = e.X And d = e.Y Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + e.X - c
            Me.Top = Me.Top + e.Y - d
        End If
    End Sub
    Private Sub Form1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' A middle click on the form's own surface minimises the window, just as the 试试鼠标中键 menu
        ' item does.
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            mini_Click(sender, e)
        End If
    End Sub

    Private Sub mini_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mini.Click, 试试鼠标中键ToolStripMenuItem.Click
        FormFade("out")
        Me.WindowState = FormWindowState.Minimized
        ' Opacity is set back to 1 after minimising, so the window is fully visible when restored,
        ' whatever FormFade left it at.
        Me.Opacity = 1
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The form fades out on Closing. Closed then calls Application.Exit, which ends the
        ' message loops so other open forms don't keep the process running.
        FormFade("out")
    End Sub
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Application.Exit()
    End Sub
    Private Sub 退出设鬼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 退出设鬼.Click
        Me.Close()
    End Sub

    Private Sub 关于设鬼MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 关于设鬼MenuItem1.Click
        ' The version shown is the text of the sheguino control.
        MsgBox("设鬼助手  版本 " & sheguino.Text)
    End Sub
    ''' <summary>
    ''' A double-click on the form's background also opens the desktop folder through the shell.
    ''' </summary>
    Private Sub 系统桌面文件夹_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 系统桌面文件夹.Click, Me.DoubleClick
        On Error Resume Next
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop)
    End Sub
    Private Sub 开机启动设置MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 开机启动设置MenuItem1.Click
        开机启动选择.ShowDialog()
    End Sub
    ''' <summary>
    ''' The menu item and the 网址收藏 label open the same default instance of the favourites window.
    ''' </summary>
    Private Sub 设鬼收藏夹_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 设鬼收藏夹.Click, 网址收藏.Click
        网址收藏夹.Show()
    End Sub
    Private Sub 设鬼素材导航_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 设鬼素材导航.Click, 资源大全.Click
        设鬼导航窗体.Show()
    End Sub
    Private Sub 在线工具_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 在线工具.Click
        ' The point is relative to 在线工具, so (0, Height) drops the menu from the label's
        ' bottom-left corner.
        toolMenu.Show(在线工具, New Point(0, 在线工具.Height))
    End Sub
    Private Sub Mugeda云动画制作ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mugeda云动画制作ToolStripMenuItem.Click
        Try
            Process.Start("https://www.mugeda.com/")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Entering turns any of these labels Gold, including the selected category, which is already
    ''' Gold.
    ''' </summary>
    Private Sub 网页_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网页.MouseEnter, 图像.MouseEnter, 图库.MouseEnter, 灵感.MouseEnter, 图标.MouseEnter, 网页模板.MouseEnter, 模型3D.MouseEnter, 材质贴图.MouseEnter, 影视模板.MouseEnter, 名博微信.MouseEnter, 网盘.MouseEnter, 文库.MouseEnter, 翻译.MouseEnter, 在线工具.MouseEnter, 网址收藏.MouseEnter, 资源大全.MouseEnter
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = Color.Gold
    End Sub
    Private Sub 网页_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网页.MouseLeave, 图像.MouseLeave, 图库.MouseLeave, 灵感.MouseLeave, 图标.MouseLeave, 网页模板.MouseLeave, 模型3D.MouseLeave, 材质贴图.MouseLeave, 影视模板.MouseLeave, 名博微信.MouseLeave, 网盘.MouseLeave, 文库.MouseLeave, 翻译.MouseLeave
        Dim senderLabel As Label = CType(sender, Label)
        ' The selected category keeps Gold when the pointer leaves. It is recognised by its Name
        ' matching sosuoLei.
        If senderLabel.Name <> sosuoLei Then
            senderLabel.ForeColor = SystemColors.ButtonFace
        End If
    End Sub
    ''' <summary>
    ''' Selects the search category: the chosen label turns Gold and the others go back to ButtonFace.
    ''' </summary>
    Private Sub 网页_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网页.Click, 图像.Click, 图库.Click, 灵感.Click, 图标.Click, 网页模板.Click, 模型3D.Click, 材质贴图.Click, 影视模板.Click, 名博微信.Click, 网盘.Click, 文库.Click, 翻译.Click
        ' Resetting all thirteen labels first leaves exactly one category Gold, the one just
        ' clicked.
        For Each lei As Label In New Label() {网页, 图像, 图库, 灵感, 图标, 网页模板, 模型3D, 材质贴图, 影视模板, 名博微信, 网盘, 文库, 翻译}
            lei.ForeColor = SystemColors.ButtonFace
        Next
        Dim senderLabel As Label = CType(sender, Label)
        senderLabel.ForeColor = Color.Gold
        sosuoLei = senderLabel.Name
    End Sub

    ''' <summary>
    ''' 网页 uses the engine's web search and 图像 its image search; the other categories search the
    ''' category's caption with the text. 3D模型 and 材质贴图 load the site in the hidden WebBrowser1,
    ''' whose DocumentCompleted fills in the site's search box.
    ''' </summary>
    Private Sub 百度_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 百度.Click, 好搜.Click, 必应.Click, 有道.Click
        ' An empty box starts nothing. The sender's Name picks the engine, and the Else branch
        ' covers 有道, the fourth engine wired here.
        If sosuotxt.Text = "" Then Return
        Dim engine As String = CType(sender, Button).Name
        Dim web, pic As String
        If engine = "百度" Then
            web = "https://www.baidu.com/s?wd="
            pic = "http://image.baidu.com/search/index?tn=baiduimage&word="
        ElseIf engine = "好搜" Then
            web = "https://www.so.com/s?q="
            pic = "http://image.so.com/i?q="
        ElseIf engine = "必应" Then
            web = "http://cn.bing.com/search?q="
            pic = "http://cn.bing.com/images/search?q="
        Else
            web = "https://www.sogou.com/web?query="
            pic = "http://pic.sogou.com/pics?query="
        End If
        ' These categories skip the engines. sosuoClick's text is set before Navigate, so that
        ' WebBrowser1_DocumentCompleted knows which site's search box to fill when the page
        ' arrives.
        If sosuoLei = "模型3D" Then
            sosuoClick.Text = "3D模型云"
            WebBrowser1.Navigate("http://www.moxingyun.com/")
        ElseIf sosuoLei = "材质贴图" And (engine = "百度" Or engine = "好搜") Then
            sosuoClick.Text = "材质模型云"
            WebBrowser1.Navigate("http://www.moxingyun.com/vray/bzcz/")
        ElseIf sosuoLei = "材质贴图" Then
            sosuoClick.Text = "材质3D学院"
            WebBrowser1.Navigate("http://www.3dxy.com/vray/")
        Else
            ' Uri.EscapeDataString encodes spaces and non-ASCII text for the query string. A
            ' failed start is ignored.
            Try
                If sosuoLei = "网页" Then
                    Process.Start(web & Uri.EscapeDataString(sosuotxt.Text))
                ElseIf sosuoLei = "图像" Then
                    Process.Start(pic & Uri.EscapeDataString(sosuotxt.Text))
                Else
                    ' Controls(sosuoLei) finds the category label by its name among the form's
                    ' controls, and its caption prefixes the query. Example: with category 图标 and
                    ' text "cat", the search is the 图标 caption, a space, then "cat", all escaped.
                    Process.Start(web & Uri.EscapeDataString(Controls(sosuoLei).Text & " " & sosuotxt.Text))
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub sosuotxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sosuotxt.KeyDown
        ' Pressing Enter always uses 百度's URLs, because 百度 is passed as the sender. The cast in
        ' 百度_Click needs that sender to be a Button.
        If e.KeyCode = Keys.Enter Then
            百度_Click(百度, e)
        End If
    End Sub
End Class
