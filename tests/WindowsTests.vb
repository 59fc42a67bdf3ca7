Imports System.IO
Imports System.Net

Public Class WindowsTests
    ''' <summary>
    ''' Stage.Start runs first so Root is set. Then the file is written under the web root for the
    ''' site, creating any subfolder the name has.
    ''' </summary>
    Private Sub Serve(ByVal site As String, ByVal name As String, ByVal data As Byte())
        Stage.Start()
        Directory.CreateDirectory(Path.Combine(Root, site, Path.GetDirectoryName(name)))
        File.WriteAllBytes(Path.Combine(Root, site, name), data)
    End Sub

    ''' <summary>
    ''' The 自定义网址 dialog opened by 管理 is filled from the Later timer, armed before the click. Slot 3
    ''' has a name without an address. Slot 15 is cleared and its address typed in, so it passes
    ''' through the box's keyboard handling that assigning Text skips.
    ''' </summary>
    Private Sub SaveFavourites(ByVal fav As 设鬼助手.网址收藏夹)
        Later(Sub()
                  Dim dialog = Application.OpenForms.OfType(Of 设鬼助手.自定义网址).Single()
                  dialog.webname1.Text = "设鬼"
                  dialog.webadd1.Text = "http://www.a.example/"
                  dialog.webname2.Text = "素材"
                  dialog.webadd2.Text = "http://www.b.example/"
                  dialog.webname3.Text = "无址"
                  dialog.webadd3.Text = ""
                  dialog.webname15.Text = "长址"
                  dialog.webadd15.Text = ""
                  Type(dialog.webadd15, "http://www.c.example/a/long/path.html")
                  Click(dialog.B保存)
              End Sub)
        Click(fav.管理)
    End Sub

    <Fact>
    Public Sub SavedFavouritesBecomeCaptionsFromSheguiIniOrWhenLoggedInFromFavTxt()
        Dim f = Stage.Form1()
        For Each user In {"登陆同步", "小李"}
            OnUI(Sub()
                     f.登陆同步.Text = user
                     Dim fav = Forms().网址收藏夹
                     fav.Show()
                     SaveFavourites(fav)
                     fav.Close()
                     fav = Forms().网址收藏夹
                     fav.Show()
                     Assert.Equal({"设鬼", "素材", "", ""}, {fav.Bnet1.Text, fav.Bnet2.Text, fav.Bnet3.Text, fav.Bnet4.Text})
                     fav.Close()
                     f.登陆同步.Text = "登陆同步"
                 End Sub)
            Dim ini = If(user = "登陆同步", Path.Combine(Init, "shegui.ini"), Path.Combine(Init, "fav.txt"))
            Assert.Equal("http://www.b.example/", f.GetINI(If(user = "登陆同步", "shegui", "fav"), "netadd2", "", ini))
            Assert.Equal("http://www.c.example/a/long/path.html", f.GetINI(If(user = "登陆同步", "shegui", "fav"), "netadd15", "", ini))
        Next
    End Sub

    <Fact>
    Public Sub PasteFillsNameAndAddressFromThePageTitle()
        Serve("www.site.example", "utf8.html", Text.Encoding.UTF8.GetBytes("<html><head><meta charset=""utf-8""><title>设鬼素材站</title></head></html>"))
        Serve("www.site.example", "gb.html", Text.Encoding.ASCII.GetBytes("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=gb2312""><title>GB Site</title></head></html>"))
        Serve("www.site.example", "bare.html", Text.Encoding.ASCII.GetBytes("<html><head><title>Bare</title></head></html>"))
        Serve("www.site.example", "lang.html", Text.Encoding.ASCII.GetBytes("<html><head><meta charset=""utf-8""><title lang=""en"">Lang</title></head></html>"))
        Stage.Start()
        OnUI(Sub()
                 Dim dialog = Forms().自定义网址
                 dialog.Show()
                 For Each page In {"utf8.html", "gb.html"}
                     My.Computer.Clipboard.SetText("http://www.site.example/" & page)
                     Click(dialog.paste5)
                     Assert.Equal("http://www.site.example/" & page, dialog.webadd5.Text)
                     Assert.Equal(If(page = "utf8.html", "设鬼素材站", "GB Site"), dialog.webname5.Text)
                 Next
                 For Each page In {"bare.html", "lang.html"}
                     Dim told = Messages.Count
                     My.Computer.Clipboard.SetText("http://www.site.example/" & page)
                     Click(dialog.paste5)
                     Assert.Equal({told + 1, "无法获取该网址标题，请手动输入。"}, {Messages.Count, Messages.Last()})
                     Assert.Equal("GB Site", dialog.webname5.Text)
                 Next
                 dialog.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub FaviconIsSavedUnderTheHostAndPreviewedAndHardModeFindsTheLinkedIcon()
        Dim icon As New MemoryStream()
        SystemIcons.Application.Save(icon)
        Serve("www.icon.example", "favicon.ico", icon.ToArray())
        Serve("www.icon.example", "img/favicon.ico", icon.ToArray())
        Serve("www.icon.example", "index.html", Text.Encoding.UTF8.GetBytes("<html><head>" & vbLf & "<link rel='shortcut icon' href='http://www.icon.example/img/favicon.ico'>" & vbLf & "</head></html>"))
        Serve("www.icon.example", "root/favicon2.ico", icon.ToArray())
        Serve("www.icon.example", "root/index.html", Text.Encoding.UTF8.GetBytes("<link rel=""icon"" href=""/root/favicon2.ico"">"))
        Serve("www.icon.example", "root/favicon3.ico", icon.ToArray())
        Serve("www.icon.example", "root/v.html", Text.Encoding.UTF8.GetBytes("<link rel=""icon"" href=""favicon3.ico?v=2"">"))
        Stage.Start()
        OnUI(Sub()
                 Dim w = Forms().网站图标提取
                 w.Show()
                 w.TextBox1.Text = "http://www.icon.example/index.html"
                 Click(w.Button2)
                 ' The preview's Image.FromFile is native under Mono and doesn't take the backslash path.
                 Assert.Equal(icon.ToArray(), File.ReadAllBytes(Path.Combine(Init, "favicon", "www.icon.example.ico")))
                 Click(w.Button5)
                 Assert.Equal("提取成功", w.TextBox1.Text)
                 Assert.True(File.Exists(Path.Combine(Init, "favicon", "favicon.ico")))
                 w.TextBox1.Text = "http://www.icon.example/root/index.html"
                 Click(w.Button5)
                 Assert.Equal(icon.ToArray(), File.ReadAllBytes(Path.Combine(Init, "favicon", "favicon2.ico")))
                 w.TextBox1.Text = "http://www.icon.example/root/v.html"
                 Click(w.Button5)
                 Assert.Equal(icon.ToArray(), File.ReadAllBytes(Path.Combine(Init, "favicon", "favicon3.ico")))
                 w.TextBox1.Text = "http://www.icon.example/none.html"
                 Click(w.Button5)
                 Assert.Equal("这网站太牛了，设鬼也无能为力", w.TextBox1.Text)
                 w.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub LoginDownloadsFavouritesAndNotesAndAnEmptyNameKeepsTheDialog()
        Serve("www.notes-host.example", "dateUs/小张.txt", Text.Encoding.UTF8.GetBytes("[fav]" & vbCrLf & "netname1=小张的站" & vbCrLf))
        Directory.CreateDirectory(Path.Combine(Init, "小张"))
        File.WriteAllText(Path.Combine(Init, "小张", "Mon.xaml"), "本机的周一")
        For Each day In {"Tues", "Wedn", "Thur", "Fri", "Sat", "Sun"}
            Serve("www.notes-host.example", "sgNotesBac/小张" & day & ".xaml", Text.Encoding.UTF8.GetBytes(day))
        Next
        Dim f = Stage.Form1()
        Dim stayed As Boolean
        OnUI(Sub()
                 Later(Sub()
                           Dim dialog = Application.OpenForms.OfType(Of 设鬼助手.login).Single()
                           dialog.TextBox1.Text = ""
                           Click(dialog.Button1)
                           stayed = dialog.Visible
                           dialog.TextBox1.Text = "小张"
                           Click(dialog.Button1)
                       End Sub)
                 Click(f.登陆同步)
             End Sub)
        Assert.True(stayed)
        Assert.Contains("请输入用户名", Messages)
        Assert.Equal("小张", f.登陆同步.Text)
        Assert.Contains("netname1=小张的站", File.ReadAllText(Path.Combine(Init, "fav.txt")))
        Assert.Equal("Fri", File.ReadAllText(Path.Combine(Init, "小张", "Fri.xaml")))
        Assert.Equal("本机的周一", File.ReadAllText(Path.Combine(Init, "小张", "Mon.xaml")))
        OnUI(Sub()
                 Dim dialog = Forms().login
                 dialog.Show()
                 dialog.TextBox1.Text = "新来的"
                 Click(dialog.Button1)
                 f.登陆同步.Text = "登陆同步"
             End Sub)
        ' A name the server has no favourites for leaves fav.txt empty.
        Assert.Equal("", File.ReadAllText(Path.Combine(Init, "fav.txt")))
    End Sub

    <Fact>
    Public Sub NotesAreKeptInTheDayFileAndUploadedWhenLoggedIn()
        Dim f = Stage.Form1()
        For Each user In {"登陆同步", "小赵"}
            OnUI(Sub()
                     f.登陆同步.Text = user
                     Dim notes = Forms().设鬼便签
                     Click(f.便签)
                     ' The notes window opens on today's tab with Monday as index 0. Weekday with
                     ' Monday as first day gives 1 to 7, so on a Wednesday 3 - 1 = 2, the same
                     ' page 页(2) written below.
                     Assert.Equal(Weekday(Now, FirstDayOfWeek.Monday) - 1, notes.TabControl1.SelectedIndex)
                     notes.页(2).Text = user & "的周三"
                     Click(notes.说明)
                     Assert.Contains("周一", Forms().便签使用说明.Label2.Text)
                     Forms().便签使用说明.Close()
                     notes.Close()
                     notes = Forms().设鬼便签
                     Click(f.便签)
                     Assert.Equal(user & "的周三", notes.页(2).Text)
                     notes.Close()
                     f.登陆同步.Text = "登陆同步"
                 End Sub)
        Next
        Assert.True(File.Exists(Path.Combine(Init, "登陆同步", "Wedn.xaml")))
        Assert.Contains("小赵的周三", (New WebClient With {.Encoding = Text.Encoding.UTF8}).DownloadString("http://www.notes-host.example/sgNotesBac/小赵Wedn.xaml"))
    End Sub
End Class
