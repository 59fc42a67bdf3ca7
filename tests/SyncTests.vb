' Tests login sync, logout upload and the feedback mail against the local server. Setting
' 登陆同步.Text logs in, as the login form does, and turns 注册 into 注销. Clicking 注册 then logs out,
' uploading fav.txt and the user's notes, which the test reads back over HTTP through the
' http_proxy Stage set. Each test then stops the server to check the failure path and restarts it
' in Finally on the same port.
Imports System.IO
Imports System.Net

Public Class SyncTests
    <Fact>
    Public Sub LogoutUploadsFavouritesAndNotesThatTheNotesHostServesBack()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 f.登陆同步.Text = "老王"
                 Assert.Equal("注销", f.注册.Text)
                 File.WriteAllText(Path.Combine(Init, "fav.txt"), "[fav]" & vbCrLf & "netname1=设鬼" & vbCrLf)
                 ' The per-user folder under init must exist after login; this note should come
                 ' back under the user name as a prefix, 老王Mon.xaml.
                 File.WriteAllText(Path.Combine(Init, "老王", "Mon.xaml"), "周一的便签")
                 Click(f.注册)
                 Assert.Equal("登陆同步", f.登陆同步.Text)
                 Assert.Equal("注册", f.注册.Text)
             End Sub)
        ' UTF-8 so that the Chinese text compares equal.
        Dim web As New WebClient With {.Encoding = Text.Encoding.UTF8}
        Assert.Contains("netname1=设鬼", web.DownloadString("http://www.notes-host.example/dateUs/老王.txt"))
        Assert.Equal("周一的便签", web.DownloadString("http://www.notes-host.example/sgNotesBac/老王Mon.xaml"))

        ' With the server down, logout must still return the form to its logged-out text.
        StopServer()
        Try
            OnUI(Sub()
                     f.登陆同步.Text = "老王"
                     Click(f.注册)
                     Assert.Equal("登陆同步", f.登陆同步.Text)
                 End Sub)
        Finally
            StartServer()
        End Try
    End Sub

    <Fact>
    Public Sub LogoutOfANameWithAPathCharacterUploadsNothing()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 File.WriteAllText(Path.Combine(Init, "fav.txt"), "[fav]" & vbCrLf)
                 f.登陆同步.Text = "../王"
                 Click(f.注册)
             End Sub)
        ' A name containing "../" must not put a file one level up in the served root.
        Assert.False(File.Exists(Served("王.txt")))
        Assert.Equal("登陆同步", f.登陆同步.Text)
    End Sub

    <Fact>
    Public Sub FeedbackMailCarriesTheQQTextAndDescriptionOrReportsFailure()
        Dim w As 设鬼助手.有事问设鬼窗口 = Nothing
        OnUI(Sub()
                 w = Forms().有事问设鬼窗口
                 w.Show()
                 w.TextBox3.Text = "123456"
                 w.TextBox2.Text = "搜索框太小了"
                 Click(w.Button1)
             End Sub)
        Assert.True(w.IsDisposed)
        ' The server stores each mail as a file under Root\mail; the last listed one is taken as
        ' this test's.
        Dim mail = File.ReadAllText(Directory.GetFiles(Path.Combine(Root, "mail")).Last())
        Assert.Contains("Subject: 设鬼助手QQ会员反馈信息,来自：123456", mail)
        Assert.Contains("搜索框太小了", mail)
        Assert.Contains("发送成功，感谢您的支持，设鬼一直在努力变得更好", Messages.Last())

        StopServer()
        Try
            OnUI(Sub()
                     w = Forms().有事问设鬼窗口
                     w.Show()
                     w.TextBox3.Text = "654321"
                     Click(w.Button1)
                 End Sub)
            Assert.Equal("发送不成功，请再试一试", Messages.Last())
            ' A failed send keeps the window open so the user can try again.
            Assert.True(w.Visible)
        Finally
            ' Closed in Finally so the default instance does not stay open for later tests.
            OnUI(Sub() w.Close())
            StartServer()
        End Try
    End Sub
End Class
