' Tests the program's startup and its INI helpers through Stage, which starts the program once and
' shares its forms, init folder and server root among all tests. Most tests change a file the
' server serves, or one in the init folder, then show star again on the UI thread. Each waits
' until star has disposed itself and then checks the init files and the main window. Anything
' moved aside is moved back in Finally, so later tests again see the usual setup.
Imports System.IO

Public Class StartupTests
    <Fact>
    Public Sub IniWritesThenReadsBackAndMissingKeyGivesDefault()
        Dim f = Stage.Form1()
        Dim ini = Application.StartupPath & "\设鬼初始化\测试.ini"
        OnUI(Sub()
                 f.WriteINI("节", "键", "设鬼值", ini)
                 ' A second write to the same key must replace the value and not add another
                 ' entry, so the read below gives 新值.
                 f.WriteINI("节", "键", "新值", ini)
                 f.WriteINI("节", "b", "2", ini)
                 Assert.Equal("新值", f.GetINI("节", "键", "缺省", ini))
                 ' Key lookup is expected to ignore case: "b" is written and "B" reads back "2".
                 Assert.Equal("2", f.GetINI("节", "B", "缺省", ini))
                 Assert.Equal("缺省", f.GetINI("节", "无", "缺省", ini))
                 Assert.Equal("缺省", f.GetINI("无节", "键", "缺省", ini))
                 ' A missing file yields the default just as a missing section or key does.
                 Assert.Equal("缺省", f.GetINI("节", "键", "缺省", ini & ".none"))
             End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartFetchesInitFolderAndShowsForm1()
        Dim f = Stage.Form1()
        For Each name In {"shegui.ini", "sn.ini", "sgFont.ttf", "设鬼升级组件.exe", "bg.jpg"}
            Assert.True(File.Exists(Path.Combine(Init, name)), name)
        Next
        Assert.True(f.Visible)
        Assert.Contains(Messages, Function(m) m.Contains("首次使用设鬼搜索"))
    End Sub

    <Fact>
    Public Sub SecondStartWithNewUpdateNoFetchesComponentAgain()
        Dim f = Stage.Form1()
        Dim exe = Path.Combine(Init, "设鬼升级组件.exe")
        Dim sn = Path.Combine(Root, "files.example", "sgsearch", "searchSN.ini")
        ' Overwriting the component with "old" lets the final byte comparison show whether star
        ' fetched it again.
        File.WriteAllText(exe, "old")
        ' Raising updateNo from 1 to 2 on the served copy is what should make star refetch, and
        ' the local shegui.ini must then record 2.
        File.WriteAllText(sn, File.ReadAllText(sn).Replace("updateNo=1", "updateNo=2"))
        OnUI(Sub()
                 Dim again = Forms().star
                 again.Show()
                 ' Until returns false after ten seconds, so a star that never closes fails here.
                 Assert.True(Until(Function() again.IsDisposed))
             End Sub)
        Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tool.exe")), File.ReadAllBytes(exe))
        Assert.Equal("2", f.GetINI("shegui", "updateNo", "", Path.Combine(Init, "shegui.ini")))
    End Sub

    <Fact>
    Public Sub StartWhoseBackgroundPictureFailsStillOpensTheMainWindow()
        Dim f = Stage.Form1()
        Dim bg = Path.Combine(Root, "files.example", "sgsearch", "bg.jpg")
        ' With the picture gone from the server its download fails, and the main window must still
        ' open.
        File.Move(bg, bg & ".away")
        Try
            OnUI(Sub()
                     Dim again = Forms().star
                     again.Show()
                     Assert.True(Until(Function() again.IsDisposed))
                 End Sub)
            Assert.True(f.Visible)
        Finally
            File.Move(bg & ".away", bg)
            ' Copied back into the init folder so later tests find the picture there again.
            File.Copy(bg, Path.Combine(Init, "bg.jpg"), True)
        End Try
    End Sub

    <Fact>
    Public Sub MainWindowWithoutSnIniTellsTheUserOnce()
        ' Only Start is needed, because this test builds its own Form1 and not the default
        ' instance.
        Stage.Start()
        Dim sn = Path.Combine(Init, "sn.ini")
        File.Move(sn, sn & ".away")
        Try
            OnUI(Sub()
                     Dim another As New 设鬼助手.Form1()
                     another.Show()
                     ' Stage's timer closes the message box and keeps its text in Messages, which
                     ' is what this waits for.
                     Assert.True(Until(Function() Messages.Any(Function(m) m.StartsWith("未能获取设鬼初始化数据"))))
                     another.Dispose()
                 End Sub)
        Finally
            File.Move(sn & ".away", sn)
        End Try
    End Sub
End Class
