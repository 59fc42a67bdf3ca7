' Runs a search inside an embedded browser on three sites and serves a row of tool buttons and a
' tools menu. The WebBrowser1.DocumentCompleted handler uses the caption of sosuoClick as shared
' state for a two-step search. A plain site label means fill in the search box and submit it. The
' same label with 完成 appended means open the next top-level page in the system browser. Three
' mouse handlers, shared by the tool buttons, colour the hovered or pressed button and move the
' notes label to a fixed offset with a caption for it. The remaining Click handlers each open one
' fixed address or local helper program through Process.Start, or show another form, and discard
' any failure. Option Compare Text makes every = test on strings here ignore case, including the
' captions, names and class values checked below.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once for every finished document, frames included, so one navigation can fire it
    ''' several times. Each of the three blocks below checks only its own label pair in sosuoClick.
    ''' The caption holds one value at a time, so at most one block acts on a given event.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' This is the second step. The e.Url test passes only for the top-level document, because
        ' a frame's completion carries the frame's own address. The last test keeps the site's
        ' start page from being sent out. For example, with the caption 3D模型云完成 and a results page
        ' finishing at any other address, that address opens externally. The caption is not
        ' changed here, so each later top-level page on another address opens too.
        If (sosuoClick.Text = "3D模型云完成") And (e.Url.ToString = WebBrowser1.Url.ToString) And (WebBrowser1.Url.ToString <> "http://www.moxingyun.com/") Then
            ' Process.Start given an address string hands it to the shell, which opens it in the
            ' system's default browser.
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)
        Else
            ' This is the first step. The caption still lacks the 完成 suffix, so the page just
            ' loaded is treated as the search page and filled from sosuotxt.
            If sosuoClick.Text = "3D模型云" Then
                ' The page's element whose id or name is "key" gets the text. Document.All.Item
                ' returns Nothing when the page has none, and then there is nothing to fill.
                If WebBrowser1.Document.All.Item("key") IsNot Nothing Then
                    WebBrowser1.Document.All.Item("key").SetAttribute("value", sosuotxt.Text)
                End If
                ' Finds the submit control by its class value and clicks only the first match, and
                ' Exit For keeps a second match from submitting again. If nothing matches, the
                ' text is filled in but no search is sent.
                For Each link As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                    ' The whole returned string must equal the class text, including the space, so
                    ' an element that carries any further class does not match.
                    If link.GetAttribute("classname") = "mx_sobtn r" Then
                        link.InvokeMember("click")
                        Exit For
                    End If
                Next
                ' The caption moves to the second state right after the click, before the results
                ' page arrives. The results page's completion then takes the branch above instead
                ' of filling and submitting again. The caption changes even when no button was
                ' found.
                sosuoClick.Text = "3D模型云完成"
            End If
        End If

        ' Same two-step flow for a second site, with its own label pair and start address.
        If (sosuoClick.Text = "材质3D学院完成") And (e.Url.ToString = WebBrowser1.Url.ToString) And (WebBrowser1.Url.ToString <> "http://www.3dxy.com/vray/") Then
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)
        Else
            If sosuoClick.Text = "材质3D学院" Then
                ' Here the search box is found by class rather than by id or name, and the button
                ' search runs inside the box loop. For each matching box the value is set and the
                ' first searchBtn input is clicked, so a page with two such boxes gets two clicks.
                For Each link As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                    If link.GetAttribute("classname") = "searchInput" Then
                        link.SetAttribute("value", sosuotxt.Text)
                        For Each searchButton As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                            If searchButton.GetAttribute("classname") = "searchBtn" Then
                                searchButton.InvokeMember("click")
                                Exit For
                            End If
                        Next
                    End If
                Next
                ' Set whether or not any box matched, as in the first block.
                sosuoClick.Text = "材质3D学院完成"
            End If
        End If
        ' Third site, with its own label pair and start address, reusing the first site's key
        ' field and button class.
        If (sosuoClick.Text = "材质模型云完成") And (e.Url.ToString = WebBrowser1.Url.ToString) And (WebBrowser1.Url.ToString <> "http://www.moxingyun.com/vray/bzcz/") Then
            System.Diagnostics.Process.Start(WebBrowser1.Url.ToString)
        Else
            If sosuoClick.Text = "材质模型云" Then
                ' Writes the search text into the element whose id or name is key, then submits
                ' through the same mx_sobtn r lookup as the first block.
                WebBrowser1.Document.All.Item("key").SetAttribute("value", sosuotxt.Text)
                For Each link As HtmlElement In WebBrowser1.Document.GetElementsByTagName("input")
                    If link.GetAttribute("classname") = "mx_sobtn r" Then
                        link.InvokeMember("click")
                        Exit For
                    End If
                Next
                ' After this, the next top-level page at any address other than this site's start
                ' address is opened externally.
                sosuoClick.Text = "材质模型云完成"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared press handler that turns the pressed button gold. 色彩搭配 and 在线美图秀秀 are not in this
    ''' list, so they never turn gold while held. CType throws InvalidCastException if a control
    ''' that is not a Button is added to the Handles list, and the same holds for the other two
    ''' mouse handlers.
    ''' </summary>
    Private Sub 百度脑图_mousedown(ByVal sender As Object, ByVal e As System.EventArgs) Handles 提取网站图标.MouseDown, 屏幕取色.MouseDown, 便签.MouseDown, 高清截屏.MouseDown, 百度脑图.MouseDown, 屏幕涂鸦.MouseDown, H5在线出图快手.MouseDown, 书法字生成.MouseDown, 字体识别.MouseDown, OCR图片转文字.MouseDown, 简繁体转换.MouseDown, 在线抠图神器.MouseDown, 在线绘图.MouseDown, 拼脸画.MouseDown, ICO图标生成.MouseDown, 在线浏览字体.MouseDown, 站长工具.MouseDown
        Dim toolButton As Button = CType(sender, Button)
        toolButton.ForeColor = Color.Gold
    End Sub
    ''' <summary>
    ''' Handles MouseEnter and, for most buttons, MouseUp, so releasing a pressed button turns it
    ''' from gold back to yellow while the pointer stays over it. 站长工具 is in the press list but has
    ''' no MouseUp here, so it stays gold after release until the pointer leaves.
    ''' </summary>
    Private Sub 百度脑图_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 提取网站图标.MouseUp, 提取网站图标.MouseEnter, 高清截屏.MouseUp, 高清截屏.MouseEnter, 屏幕取色.MouseUp, 屏幕取色.MouseEnter, 屏幕涂鸦.MouseUp, 屏幕涂鸦.MouseEnter, 百度脑图.MouseUp, 百度脑图.MouseEnter, 便签.MouseUp, 便签.MouseEnter, 色彩搭配.MouseEnter, 在线浏览字体.MouseUp, 在线浏览字体.MouseEnter, 简繁体转换.MouseUp, 简繁体转换.MouseEnter, OCR图片转文字.MouseUp, OCR图片转文字.MouseEnter, 字体识别.MouseUp, 字体识别.MouseEnter, 书法字生成.MouseUp, 书法字生成.MouseEnter, H5在线出图快手.MouseUp, H5在线出图快手.MouseEnter, ICO图标生成.MouseUp, ICO图标生成.MouseEnter, 拼脸画.MouseUp, 拼脸画.MouseEnter, 在线美图秀秀.MouseUp, 在线美图秀秀.MouseEnter, 在线抠图神器.MouseUp, 在线抠图神器.MouseEnter, 在线绘图.MouseUp, 在线绘图.MouseEnter, 站长工具.MouseEnter
        Dim toolButton As Button = CType(sender, Button)
        toolButton.ForeColor = Color.Yellow

        ' The button is picked by its Name, and each button wired to this handler has a branch. A
        ' name without a branch would leave notes showing its previous text and position. The Left
        ' values are fixed pixel offsets, not read from the button, so they do not follow a button
        ' that is moved or resized.
        If toolButton.Name = "百度脑图" Then
            notes.Text = "百度思维导图"
            notes.Left = 213
        ElseIf toolButton.Name = "高清截屏" Then
            notes.Text = "高清截屏"
            notes.Left = 363
        ElseIf toolButton.Name = "屏幕涂鸦" Then
            notes.Text = "屏幕涂鸦"
            notes.Left = 334
        ElseIf toolButton.Name = "屏幕取色" Then
            notes.Text = "屏幕取色"
            notes.Left = 275
        ElseIf toolButton.Name = "便签" Then
            notes.Text = "设鬼云便签"
            notes.Left = 245
        ElseIf toolButton.Name = "提取网站图标" Then
            notes.Text = "提取网站图标"
            notes.Left = 375
        ElseIf toolButton.Name = "色彩搭配" Then
            notes.Text = "色彩搭配"
            notes.Left = 303
        ElseIf toolButton.Name = "H5在线出图快手" Then
            notes.Text = "H5动画在线做"
            notes.Left = 757
        ElseIf toolButton.Name = "书法字生成" Then
            notes.Text = "各种书法字体生成"
            notes.Left = 451
        ElseIf toolButton.Name = "字体识别" Then
            notes.Text = "求字体-字体识别"
            notes.Left = 485
        ElseIf toolButton.Name = "OCR图片转文字" Then
            notes.Text = "OCR图片转文字"
            notes.Left = 518
        ElseIf toolButton.Name = "简繁体转换" Then
            notes.Text = "简繁体转换"
            notes.Left = 561
        ElseIf toolButton.Name = "在线绘图" Then
            notes.Text = "好用的在线绘图"
            notes.Left = 602
        ElseIf toolButton.Name = "在线抠图神器" Then
            notes.Text = "在线抠图神器"
            notes.Left = 634
        ElseIf toolButton.Name = "拼脸画" Then
            notes.Text = "记忆拼脸刑侦专用"
            notes.Left = 685
        ElseIf toolButton.Name = "ICO图标生成" Then
            notes.Text = "ICO图标生成"
            notes.Left = 730
        ElseIf toolButton.Name = "在线浏览字体" Then
            notes.Text = "在线浏览字体"
            notes.Left = 432
        ElseIf toolButton.Name = "在线美图秀秀" Then
            notes.Text = "在线美图秀秀"
            notes.Left = 667
        ElseIf toolButton.Name = "站长工具" Then
            notes.Text = "站长工具"
            notes.Left = 801
        End If
    End Sub

    ''' <summary>
    ''' Undoes the two handlers above: the button goes back to SystemColors.Menu, and notes is
    ''' emptied and parked at Left 32. Every button in the enter list is also in this list, so no
    ''' caption is left behind when the pointer moves off.
    ''' </summary>
    Private Sub 百度脑图_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 便签.MouseLeave, 提取网站图标.MouseLeave, 屏幕取色.MouseLeave, 高清截屏.MouseLeave, 百度脑图.MouseLeave, 屏幕涂鸦.MouseLeave, 色彩搭配.MouseLeave, H5在线出图快手.MouseLeave, 书法字生成.MouseLeave, 字体识别.MouseLeave, OCR图片转文字.MouseLeave, 简繁体转换.MouseLeave, 在线抠图神器.MouseLeave, 拼脸画.MouseLeave, ICO图标生成.MouseLeave, 在线浏览字体.MouseLeave, 在线绘图.MouseLeave, 站长工具.MouseLeave, 在线美图秀秀.MouseLeave
        Dim toolButton As Button = CType(sender, Button)
        toolButton.ForeColor = SystemColors.Menu
        notes.Text = ""
        notes.Left = 32

    End Sub
    Private Sub 百度脑图_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度脑图.Click
        ' On Error Resume Next swallows any failure from the start call, for example when nothing
        ' can open the address, and the click then does nothing. Every toolbar button handler
        ' below uses the same pattern.
        On Error Resume Next
        System.Diagnostics.Process.Start("http://naotu.baidu.com/")
    End Sub

    ''' <summary>
    ''' Brings the 设鬼便签 form up. WindowState is set to Normal first so a minimized window is
    ''' restored, Show makes it visible, and Activate then gives it focus.
    ''' </summary>
    Private Sub 便签_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 便签.Click
        On Error Resume Next
        设鬼便签.WindowState = FormWindowState.Normal
        设鬼便签.Show()
        设鬼便签.Activate()
    End Sub


    ''' <summary>
    ''' Starts a helper program from the 设鬼初始化 folder beside the running executable.
    ''' Application.StartupPath has no trailing backslash, so the path supplies one. If the file is
    ''' missing, the start call throws and On Error Resume Next hides it.
    ''' </summary>
    Private Sub 屏幕取色_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 屏幕取色.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼初始化\GetColor.exe")
    End Sub

    ''' <summary>
    ''' Opens the same address as 在线配色网ToolStripMenuItem_Click, which is a separate handler, so a
    ''' change to one does not reach the other.
    ''' </summary>
    Private Sub 色彩搭配_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 色彩搭配.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.peise.net/tools/web/")
    End Sub
    ''' <summary>
    ''' Same helper-folder pattern as 屏幕取色_click, with its own executable name.
    ''' </summary>
    Private Sub 屏幕涂鸦_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 屏幕涂鸦.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼初始化\screenpaint.exe")
    End Sub

    ''' <summary>
    ''' A third program from the same folder. All three depend on that folder being shipped next to
    ''' the application.
    ''' </summary>
    Private Sub 高清截屏_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 高清截屏.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\设鬼初始化\fastCapture.exe")
    End Sub

    ''' <summary>
    ''' Shows the 网站图标提取 form instead of starting a process, so no file or address is involved.
    ''' </summary>
    Private Sub 提取网站图标_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提取网站图标.Click
        On Error Resume Next
        网站图标提取.Show()
    End Sub

    ''' <summary>
    ''' Wired to both the toolbar button and a menu item, so changing this one address changes both
    ''' entries.
    ''' </summary>
    Private Sub H5在线出图快手_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H5在线出图快手.Click, 串串出图快手ToolStripMenuItem.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.kabob.cc/")
    End Sub

    Private Sub 书法字生成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 书法字生成.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://tool.sccnn.com/SF/")
    End Sub

    Private Sub 字体识别_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 字体识别.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.qiuziti.com/")
    End Sub

    Private Sub OCR图片转文字_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCR图片转文字.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://ocr.wdku.net/conv/index.html")
    End Sub

    Private Sub 简繁体转换_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 简繁体转换.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.aies.cn/")
    End Sub


    Private Sub 在线绘图_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线绘图.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.17huahua.com/art/")
    End Sub
    Private Sub 在线抠图神器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线抠图神器.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("https://clippingmagic.com/")
    End Sub

    Private Sub 在线美图秀秀_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线美图秀秀.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://xiuxiu.web.meitu.com/")
    End Sub
    Private Sub 拼脸画_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 拼脸画.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.facemake.net/")
    End Sub


    ''' <summary>
    ''' Opens the same address as Ico图标生成ToolStripMenuItem_Click, which is kept in a separate
    ''' handler.
    ''' </summary>
    Private Sub ICO图标生成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICO图标生成.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.bitbug.net/")
    End Sub

    Private Sub 在线浏览字体_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线浏览字体.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://wordmark.it/")
    End Sub

    Private Sub 站长工具_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 站长工具.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://tool.chinaz.com/")
    End Sub

    ''' <summary>
    ''' Each menu handler from here on opens one fixed address. The empty Catch discards any
    ''' exception from Process.Start, to the same effect as On Error Resume Next in the toolbar
    ''' handlers.
    ''' </summary>
    Private Sub Adobe配色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adobe配色ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://color.adobe.com/zh/create/color-wheel/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线配色网ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线配色网ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.peise.net/tools/web/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线记事本ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线记事本ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://tibiji.com")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the address of 百度脑图_click in its own handler, so the two must be edited together to
    ''' stay alike.
    ''' </summary>
    Private Sub 百度脑图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度脑图ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://naotu.baidu.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 微软在线办公ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 微软在线办公ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://www.office.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Sway在线PPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sway在线PPTToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://sway.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线图表创建ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线图表创建ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("https://www.processon.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next three differ only in the address they open, and none shares code
    ''' with another.
    ''' </summary>
    Private Sub 提交网址到百度ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提交网址到百度ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://zhanzhang.baidu.com/linksubmit/url")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 提交网址到好搜ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提交网址到好搜ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://info.so.360.cn/site_submit.html")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 提交网址到搜狗ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提交网址到搜狗ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.sogou.com/feedback/urlfeedback.php")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 提交网址到必应ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提交网址到必应ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.bing.com/toolbox/submit-site-url")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same address as ICO图标生成_Click on the toolbar.
    ''' </summary>
    Private Sub Ico图标生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ico图标生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.bitbug.net/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Banner在线制作ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Banner在线制作ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.55.la/banner/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GIFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GIFToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.kantu.com/tool/gif/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UTF8代码转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UTF8代码转换ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://tool.chinaz.com/Tools/UTF-8.aspx")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 二维码生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 二维码生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://cli.im/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 香港国外空间ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 香港国外空间ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://service.technetcal.com/index.php")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 国内免费空间ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 国内免费空间ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.zhujiwu.com/vhost/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 百度短网址ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度短网址ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://dwz.cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 百度统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度统计ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://tongji.baidu.com/web/welcome/login")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 百度分享代码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度分享代码ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://share.baidu.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 百度地图生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度地图生成ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://api.map.baidu.com/lbsapi/creatmap/index.html")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 百度站长平台ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百度站长平台ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://zhanzhang.baidu.com")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 点击统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 点击统计ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.rdcnzz.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 微信编辑器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 微信编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://bj.96weixin.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 编辑器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.135editor.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Its own menu item and handler, distinct from 微信编辑器ToolStripMenuItem_Click despite the
    ''' similar name. The numeric suffix tells the two items apart, and each opens a different
    ''' address.
    ''' </summary>
    Private Sub 微信编辑器ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 微信编辑器ToolStripMenuItem1.Click
        Try
            System.Diagnostics.Process.Start("http://www.weixinbianjiqi.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 易企微编辑器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 易企微编辑器ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://bjq.e7wei.cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub I排版ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I排版ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.ipaiban.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub H5特效全鉴ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H5特效全鉴ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://fff.cmiscm.com/#!/main")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 点点客海报ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 点点客海报ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.dodoca.com/index/index")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 初页ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 初页ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://chuye.cloud7.com.cn/account/login")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 秀米秀制作ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 秀米秀制作ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://xiumi.us/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 易企秀ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 易企秀ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://eqxiu.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 意派epud360ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 意派epud360ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.epub360.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 易传单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 易传单ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.echuandan.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Vxplo互动大师ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vxplo互动大师ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.ih5.cn/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Last of the menu handlers. A new menu entry needs its own item and a handler in this same
    ''' Try/Catch form, because these handlers share no code.
    ''' </summary>
    Private Sub 搜狐快站ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 搜狐快站ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://zhan.sohu.com/")
        Catch ex As Exception

        End Try
    End Sub
End Class
