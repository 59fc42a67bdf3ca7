Option Compare Text
Imports System.Net
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub link1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles link1.MouseClick, link2.MouseClick, link3.MouseClick, link4.MouseClick, link8.MouseClick, link7.MouseClick, link6.MouseClick, link5.MouseClick
        On Error Resume Next
        Dim loadInLabel As Label = DirectCast(sender, Label)
        Select Case loadInLabel.Name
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
    Private Sub link1_mousedown(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseDown, link2.MouseDown, link3.MouseDown, link4.MouseDown, link8.MouseDown, link7.MouseDown, link6.MouseDown, link5.MouseDown
        Dim jumpInLabel As Label = DirectCast(sender, Label)
        If jumpInLabel.Name = "link1" Then
            link1.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link2" Then
            link2.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link3" Then
            link3.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link4" Then
            link4.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link5" Then
            link5.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link6" Then
            link6.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link7" Then
            link7.ForeColor = Color.Gold
        ElseIf jumpInLabel.Name = "link8" Then
            link8.ForeColor = Color.Gold
        End If
    End Sub
    Private Sub link1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseEnter, link2.MouseEnter, link3.MouseEnter, link4.MouseEnter, link8.MouseEnter, link7.MouseEnter, link6.MouseEnter, link5.MouseEnter, link1.MouseUp, link2.MouseUp, link3.MouseUp, link4.MouseUp, link5.MouseUp, link6.MouseUp, link7.MouseUp, link8.MouseUp
        Dim jumpInLabel As Label = DirectCast(sender, Label)
        If jumpInLabel.Name = "link1" Then
            link1.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link2" Then
            link2.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link3" Then
            link3.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link4" Then
            link4.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link5" Then
            link5.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link6" Then
            link6.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link7" Then
            link7.ForeColor = Color.Yellow
        ElseIf jumpInLabel.Name = "link8" Then
            link8.ForeColor = Color.Yellow
        End If
    End Sub
    Private Sub link1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles link1.MouseLeave, link2.MouseLeave, link3.MouseLeave, link4.MouseLeave, link5.MouseLeave, link6.MouseLeave, link7.MouseLeave, link8.MouseLeave
        Dim jumpInLabel As Label = DirectCast(sender, Label)
        If jumpInLabel.Name = "link1" Then
            link1.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link2" Then
            link2.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link3" Then
            link3.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link4" Then
            link4.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link5" Then
            link5.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link6" Then
            link6.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link7" Then
            link7.ForeColor = SystemColors.Menu
        ElseIf jumpInLabel.Name = "link8" Then
            link8.ForeColor = SystemColors.Menu
        End If
    End Sub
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
    Private Sub 登陆同步_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 登陆同步.Click
        login.ShowDialog()
        登陆同步.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub 注册_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 注册.Click
        If 注册.Text = "注册" Then
            login.ShowDialog()
            注册.ForeColor = SystemColors.ButtonFace
        ElseIf 注册.Text = "注销" Then
            Dim tmpvar As String = 登陆同步.Text
            登陆同步.Text = "登陆同步"
            If Not IsPlainUserName(tmpvar) Then
                Return
            End If
            Dim wclient As WebClient = New WebClient()
            wclient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            wclient.UploadFile("ftp://203.0.113.10/htdocs/dateUs/" + tmpvar + ".txt", Application.StartupPath + "\设鬼初始化\fav.txt")
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Mon.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Mon.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Tues.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Tues.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Wedn.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Wedn.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Thur.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Thur.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Fri.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Fri.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Sat.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Sat.xaml")
            Catch ex As Exception
            End Try
            Try
                wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Sun.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Sun.xaml")
            Catch ex As Exception
            End Try
            wclient.Dispose()
        End If
    End Sub

    Private Sub 登陆同步_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseDown, 注册.MouseDown, 登陆同步.MouseDown
        Dim senderN As Label = CType(sender, Label)
        senderN.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub 登陆同步_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 有事问设鬼.MouseLeave, 注册.MouseLeave, 登陆同步.MouseLeave
        Dim senderN As Label = CType(sender, Label)
        senderN.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub 登陆同步_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseMove, 注册.MouseMove, 登陆同步.MouseMove
        Dim senderN As Label = CType(sender, Label)
        senderN.ForeColor = Color.Gold
    End Sub
    Private Sub 登陆同步_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 有事问设鬼.MouseUp, 注册.MouseUp, 登陆同步.MouseUp
        Dim senderN As Label = CType(sender, Label)
        senderN.ForeColor = SystemColors.ButtonFace
    End Sub

    Private Sub Label6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseDown
        Label6.ForeColor = SystemColors.ButtonFace
    End Sub
    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.ForeColor = SystemColors.ButtonFace
    End Sub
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

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Computer.FileSystem.FileExists(appath + "\设鬼初始化\设鬼升级组件.exe") Then
            启动窗.Show()
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub 登陆同步_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 登陆同步.TextChanged
        If 登陆同步.Text = "登陆同步" Then
            注册.Text = "注册"
        Else
            注册.Text = "注销"
            If Not IsPlainUserName(登陆同步.Text) Then
                Return
            End If
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\") Then

            Else
                System.IO.Directory.CreateDirectory(Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\")
            End If
            Dim wclient As WebClient = New WebClient()
            Try
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Mon.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Mon.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Tues.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Tues.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Wedn.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Wedn.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Thur.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Thur.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Fri.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Fri.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Sat.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Sat.xaml")
                wclient.DownloadFile("http://www.notes-host.example/sgNotesBac/" & 登陆同步.Text & "Sun.xaml", Application.StartupPath + "\设鬼初始化\" + 登陆同步.Text + "\Sun.xaml")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Shared Function IsPlainUserName(ByVal name As String) As Boolean
        If name Is Nothing Then
            Return False
        End If
        Return name <> "." AndAlso name <> ".." AndAlso name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0
    End Function

    Sub UpNote()
        Dim tmpvar As String = 登陆同步.Text
        If Not IsPlainUserName(tmpvar) Then
            Return
        End If
        Dim wclient As WebClient = New WebClient()
        wclient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Mon.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Mon.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Tues.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Tues.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Wedn.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Wedn.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Thur.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Thur.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Fri.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Fri.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Sat.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Sat.xaml")
        Catch ex As Exception
        End Try
        Try
            wclient.UploadFile("ftp://203.0.113.10/htdocs/sgNotesBac/" + tmpvar + "Sun.xaml", Application.StartupPath + "\设鬼初始化\" + tmpvar + "\Sun.xaml")
        Catch ex As Exception
        End Try
        wclient.Dispose()
    End Sub

    Private Sub 有事问设鬼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 有事问设鬼.Click
        有事问设鬼窗口.ShowDialog()
    End Sub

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
End Class
