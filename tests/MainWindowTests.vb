Imports System.IO

Public Class MainWindowTests
    <Fact>
    Public Sub AuthorLineFollowsTheTurnAndAnEmptyNameHidesLabel6()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 f.Ltxt.Text = 3
                 f.Ltxt.Text = 0
                 Assert.Equal("设鬼", f.Label6.Text)
                 Assert.Equal("http://www.notes-host.example/", f.bgno.Tag)
                 Assert.Equal(Cursors.Hand, f.Label6.Cursor)
                 f.Ltxt.Text = 1
                 Assert.False(f.Label6.Visible)
                 Assert.Equal(Cursors.Default, f.Label6.Cursor)
                 f.Ltxt.Text = 2
                 Assert.True(f.Label6.Visible)
                 Assert.Equal("设鬼助手", f.Label6.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub IconFontLandsOnTheGlyphButtonsKeepingTheirSize()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 ' The icon font may reach the glyph buttons only after Form1 is up, so Until
                 ' waits for it before comparing. The size check shows the font face is swapped
                 ' while 14 points is kept, and sosuotxt is the control that must not receive it.
                 Assert.True(Until(Function() f.便签.Font.Name = "DejaVu Serif"))
                 Assert.Equal("DejaVu Serif", f.在线浏览字体.Font.Name)
                 Assert.Equal(14.0F, f.便签.Font.Size)
                 Assert.NotEqual("DejaVu Serif", f.sosuotxt.Font.Name)
             End Sub)
    End Sub

    <Fact>
    Public Sub StartOnBootMenuTextFollowsPower()
        Dim ini = Path.Combine(Init, "shegui.ini")
        Dim f = Stage.Form1()
        ' Each pass writes power to shegui.ini and then opens a fresh Form1 that reads the file on
        ' load. The menu starts with the plain caption, so the test waits for any other text. It
        ' then checks that "TRUE" in upper case still counts as on (开) and "false" gives off (关).
        For Each power In {"TRUE", "false"}
            f.WriteINI("shegui", "power", power, ini)
            OnUI(Sub()
                     Dim another As New 设鬼助手.Form1()
                     another.Show()
                     Assert.True(Until(Function() another.开机启动设置MenuItem1.Text <> "开机启动设置"))
                     Assert.Equal(If(power = "TRUE", "开机启动设置(开)", "开机启动设置(关)"), another.开机启动设置MenuItem1.Text)
                     another.Dispose()
                 End Sub)
        Next
    End Sub

    <Fact>
    Public Sub CategoryThenEngineSearchesThe3DSiteInTheHiddenBrowser()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 Click(f.模型3D)
                 Assert.Equal(Color.Gold, f.模型3D.ForeColor)
                 Assert.Equal(SystemColors.ButtonFace, f.网页.ForeColor)
                 f.sosuotxt.Text = ""
                 f.sosuoClick.Text = "sosuoClick"
                 Click(f.百度)
                 Assert.Equal("sosuoClick", f.sosuoClick.Text)
                 f.sosuotxt.Text = "椅子"
                 Click(f.百度)
                 ' Mono's WebBrowser has no engine: it neither raises Navigating nor keeps the address.
                 Assert.Equal("3D模型云", f.sosuoClick.Text)
                 Click(f.材质贴图)
                 Click(f.必应)
                 Assert.Equal("材质3D学院", f.sosuoClick.Text)
                 Click(f.网页)
             End Sub)
    End Sub

    <Fact>
    Public Sub OnlineToolsLabelShowsToolMenu()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 Click(f.在线工具)
                 Assert.True(f.toolMenu.Visible)
                 f.toolMenu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub UpgradeWindowStartsTheUpgradeComponent()
        Dim log = Path.Combine(Init, "tools.log")
        Dim f = Stage.Form1()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tool.exe"), Path.Combine(Init, "设鬼升级组件.exe"), True)
        If File.Exists(log) Then File.Delete(log)
        OnUI(Sub()
                 Dim w = Forms().启动窗
                 w.Show()
                 Assert.True(w.IsDisposed)
                 Assert.True(Until(Function() File.Exists(log)))
             End Sub)
        Assert.StartsWith("设鬼升级组件.exe", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub ResourcesLabelOpensTheNavigationWindowAndSetsTheIEFont()
        Dim f = Stage.Form1()
        OnUI(Sub()
                 Click(f.资源大全)
                 ' Clicking 资源大全 opens the navigation window through iefont. The IE font value is
                 ' read after OnUI returns, from the current user's Scripts key.
                 Assert.True(Until(Function() Forms().设鬼导航窗体.Visible))
                 Forms().设鬼导航窗体.Close()
             End Sub)
        Assert.Equal("simsnu", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\International\Scripts\26", "IEPropFontName", ""))
    End Sub

    <Fact>
    Public Sub ToolbarStartsTheLocalTools()
        Dim log = Path.Combine(Init, "tools.log")
        Dim f = Stage.Form1()
        For Each tool In {"GetColor.exe", "screenpaint.exe", "fastCapture.exe"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tool.exe"), Path.Combine(Init, tool), True)
        Next
        If File.Exists(log) Then File.Delete(log)
        OnUI(Sub()
                 Click(f.屏幕取色)
                 Click(f.屏幕涂鸦)
                 Click(f.高清截屏)
                 Assert.True(Until(Function() File.Exists(log) AndAlso {"GetColor.exe", "screenpaint.exe", "fastCapture.exe"}.All(Function(tool) File.ReadAllText(log).Contains(tool))))
             End Sub)
    End Sub

    <Fact>
    Public Sub StartOnBootDialogWritesRunValueAndPower()
        Dim f = Stage.Form1()
        Dim run = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"
        Dim name = Path.GetFileName(Application.ExecutablePath)
        f.WriteINI("shegui", "power", "false", Path.Combine(Init, "shegui.ini"))
        For Each turnOn In {True, False, False}
            ' The last time the file still says on, but the Run value is gone already.
            If Not turnOn AndAlso My.Computer.Registry.GetValue(run, name, Nothing) Is Nothing Then f.WriteINI("shegui", "power", "true", Path.Combine(Init, "shegui.ini"))
            OnUI(Sub()
                     ' The answer to 开机启动选择 is armed before the menu click because the click does
                     ' not return until the dialog closes. The Later timer fills CheckBox1 and
                     ' presses Button33 once the dialog is up.
                     Later(Sub()
                               Dim dialog = Application.OpenForms.OfType(Of 设鬼助手.开机启动选择).Single()
                               dialog.CheckBox1.Checked = turnOn
                               Click(dialog.Button33)
                           End Sub)
                     f.开机启动设置MenuItem1.PerformClick()
                 End Sub)
            Assert.Equal(If(turnOn, "true", "false"), f.GetINI("shegui", "power", "", Path.Combine(Init, "shegui.ini")))
            Assert.Equal(If(turnOn, Application.ExecutablePath, Nothing), My.Computer.Registry.GetValue(run, name, Nothing))
            Assert.Equal(If(turnOn, "开机启动设置(开)", "开机启动设置(关)"), f.开机启动设置MenuItem1.Text)
        Next
    End Sub
End Class
