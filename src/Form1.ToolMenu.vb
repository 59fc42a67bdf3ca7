Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the menu item raises Click, whether it is chosen by mouse or keyboard. Visual
    ''' Basic allows the Handles clause only when the item is declared WithEvents in the form's
    ''' designer part. The handler never reads sender or e, so the same body would work for any item
    ''' it was attached to.
    ''' </summary>
    Private Sub WixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WixToolStripMenuItem.Click
        ' The empty Catch swallows every exception, including a Win32Exception when no application
        ' is registered for the scheme. A failed click therefore shows nothing. Each handler has
        ' its own Try, so any error reporting has to be added to each one separately.
        Try
            ' The Process that Process.Start returns is discarded. It can be Nothing when an
            ' already running browser takes the address, and nothing here relies on it.
            System.Diagnostics.Process.Start("http://www.wix.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Like every handler in this class, it keeps no state and touches no other member. Handlers
    ''' can be reordered, removed or added without affecting each other, and a new menu entry needs
    ''' only its own method with its own Handles clause.
    ''' </summary>
    Private Sub MAKAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAKAToolStripMenuItem.Click
        Try
            ' Passing a bare address to Process.Start relies on shell execution. On .NET
            ' Framework, UseShellExecute defaults to True, so the scheme's registered handler
            ' opens the page. Under .NET Core and later the default is False and this call throws,
            ' and the empty Catch below absorbs the exception.
            System.Diagnostics.Process.Start("http://www.maka.im/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The method name is the menu item's name plus "_Click". If the item is renamed by hand and
    ''' the Handles clause is not updated, the project fails to compile, because Handles must name
    ''' an existing WithEvents field.
    ''' </summary>
    Private Sub FroontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FroontToolStripMenuItem.Click
        Try
            ' Only the host root is given, so the site itself decides which page the browser shows
            ' first.
            System.Diagnostics.Process.Start("http://froont.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Visual Basic allows Chinese characters in identifiers. The name in the Handles clause must
    ''' match the menu item's declared name character for character.
    ''' </summary>
    Private Sub 云来ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 云来ToolStripMenuItem.Click
        ' The call runs on the UI thread inside the Click event, so the form is busy until
        ' Process.Start returns. It does not wait for the launched browser to exit.
        Try
            System.Diagnostics.Process.Start("http://www.liveapp.cn/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Nothing is built at run time. The address is a literal, so what this entry opens changes
    ''' only by editing this string.
    ''' </summary>
    Private Sub 最酷网ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最酷网ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.zuiku.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 兔展ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 兔展ToolStripMenuItem.Click
        Try
            ' If the shell finds no handler for the address, Process.Start raises an exception
            ' before anything opens. Control then moves to the Catch and the handler returns with
            ' no visible effect.
            System.Diagnostics.Process.Start("http://www.rabbitpre.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Handles target must match the designer's field name exactly, including every Chinese
    ''' character, or the project will not compile.
    ''' </summary>
    Private Sub 在线美图秀秀ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线美图秀秀ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://xiuxiu.web.meitu.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 图片美化ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片美化ToolStripMenuItem.Click
        Try
            ' This uses the same host as the next handler. Only the path after the host decides
            ' which tool page opens, so the path must be kept whole when editing either entry.
            System.Diagnostics.Process.Start("http://www.kantu.com/tool/meitu/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 图片处理PSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片处理PSToolStripMenuItem.Click
        Try
            ' This differs from the previous handler's address only in its last path segment.
            System.Diagnostics.Process.Start("http://www.kantu.com/tool/ps/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 批量图片处理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 批量图片处理ToolStripMenuItem.Click
        Try
            ' This address has no trailing slash. The string reaches the shell exactly as typed,
            ' and nothing here adds or removes characters.
            System.Diagnostics.Process.Start("http://www.utsing.cn/tupian/piliang")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 批量加水印ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 批量加水印ToolStripMenuItem.Click
        Try
            ' The host is a subdomain, and the subdomain is part of the address that is opened.
            System.Diagnostics.Process.Start("http://batch.p12345.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 照片变卡通ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 照片变卡通ToolStripMenuItem.Click
        Try
            ' The address points straight at a page path rather than a site root, so the browser
            ' opens that page directly.
            System.Diagnostics.Process.Start("http://cn.kusocartoon.com/photo-to-cartoon.php")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 图片去背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片去背景ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.2gei.com/bgremover")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both this entry and 图片格式转换2ToolStripMenuItem1 launch an identical address. Each handler
    ''' holds its own copy of the literal, so changing one leaves the other untouched.
    ''' </summary>
    Private Sub 图片格式转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片格式转换ToolStripMenuItem.Click
        Try
            ' This is the same literal as in 图片格式转换2ToolStripMenuItem1_Click.
            System.Diagnostics.Process.Start("http://pic.55.la/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 人脸拼图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 人脸拼图ToolStripMenuItem.Click
        Try
            ' Process.Start receives a single string with no arguments, so the shell treats the
            ' whole value as one address.
            System.Diagnostics.Process.Start("http://www.facemake.net/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线书法字生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线书法字生成ToolStripMenuItem.Click
        Try
            ' The host name consists of digits followed by the domain suffix. It is used verbatim.
            System.Diagnostics.Process.Start("http://www.3312345.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 各种字体生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 各种字体生成ToolStripMenuItem.Click
        Try
            ' Like the other handlers, this one opens the site root with the http scheme.
            System.Diagnostics.Process.Start("http://www.qt86.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线书法字转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线书法字转换ToolStripMenuItem.Click
        Try
            ' The "/mb/" path with its trailing slash is part of the address.
            System.Diagnostics.Process.Start("http://www.akuziti.com/mb/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 字体下载大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 字体下载大全ToolStripMenuItem.Click
        Try
            ' The full path to a single page is passed as written. The shell does not shorten or
            ' rewrite it.
            System.Diagnostics.Process.Start("http://www.ps123.net/photoshop/List/Allfont_cn.html")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线涂鸦国内ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线涂鸦国内ToolStripMenuItem.Click
        Try
            ' The three-segment path ends in a slash. All of it is passed through, so the page
            ' under "/tuya/create/" opens rather than the host root.
            System.Diagnostics.Process.Start("http://shuxia.cc/tuya/create/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线绘画神器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线绘画神器ToolStripMenuItem.Click
        Try
            ' The "/art/" path is kept so that this entry reaches that section of the host.
            System.Diagnostics.Process.Start("http://www.17huahua.com/art/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 白板讨论工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 白板讨论工具ToolStripMenuItem.Click
        Try
            ' This address uses https. Keep each scheme exactly as written, since a page may not
            ' answer on the other scheme.
            System.Diagnostics.Process.Start("https://bearyboard.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 暴走漫画DIYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 暴走漫画DIYToolStripMenuItem.Click
        Try
            ' The path ends in "/makers/1", and the whole path is kept in the string so the
            ' browser opens that exact page.
            System.Diagnostics.Process.Start("http://baozou.com/makers/1")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 图案背景生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图案背景生成ToolStripMenuItem.Click
        Try
            ' This, 布纹背景生成 and 条纹背景生成 are three separate handlers with separate literals. No
            ' shared list of addresses exists, so each must be edited on its own.
            System.Diagnostics.Process.Start("http://bgpatterns.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 布纹背景生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 布纹背景生成ToolStripMenuItem.Click
        Try
            ' This uses the http scheme with a www host, opened as written.
            System.Diagnostics.Process.Start("http://www.tartanmaker.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 条纹背景生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 条纹背景生成ToolStripMenuItem.Click
        Try
            ' This entry is independent of the two handlers above, although its menu text belongs
            ' to the same group.
            System.Diagnostics.Process.Start("http://www.stripegenerator.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 多边形图片生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 多边形图片生成ToolStripMenuItem.Click
        Try
            ' A path under a github.io host is opened as given; the trailing slash is part of the
            ' address.
            System.Diagnostics.Process.Start("http://snorpey.github.io/triangulation/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 多边形背景生成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 多边形背景生成ToolStripMenuItem.Click
        Try
            ' The trailing slash after the path is part of the address.
            System.Diagnostics.Process.Start("http://qrohlf.com/trianglify-generator/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 爱词霸ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爱词霸ToolStripMenuItem.Click
        Try
            ' A plain http root address is given, and the scheme is kept as typed.
            System.Diagnostics.Process.Start("http://www.iciba.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 汉典网ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 汉典网ToolStripMenuItem.Click
        Try
            ' Process.Start's return value is not stored here either, so nothing tracks the opened
            ' browser.
            System.Diagnostics.Process.Start("http://www.zdic.net/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 综合辞典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 综合辞典ToolStripMenuItem.Click
        Try
            ' This is opened the same way as the neighbouring handlers, with its own Try.
            System.Diagnostics.Process.Start("http://www.ourdict.cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 新华字典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新华字典ToolStripMenuItem.Click
        Try
            ' This differs from the next handler's address only in the leftmost subdomain label,
            ' so the two entries reach different hosts under the same domain.
            System.Diagnostics.Process.Start("http://xh.5156edu.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 成语词典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 成语词典ToolStripMenuItem.Click
        Try
            ' The subdomain label before the shared domain is what separates this address from the
            ' previous handler's.
            System.Diagnostics.Process.Start("http://cy.5156edu.com/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the "1" in the middle of the name tells this item apart from PDF转换2ToolStripMenuItem1.
    ''' The digit has to stay in the Handles clause for it to bind to the right field.
    ''' </summary>
    Private Sub PDF转换1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDF转换1ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://exceltopdf.55.la/")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The trailing "1" in PDF转换2ToolStripMenuItem1 is part of the declared name, so the Handles
    ''' clause has to keep it.
    ''' </summary>
    Private Sub PDF转换2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDF转换2ToolStripMenuItem1.Click
        Try
            ' The path "/m/default.html" is part of the address and reaches the browser unchanged.
            System.Diagnostics.Process.Start("http://www.pdfdo.com/m/default.html")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The name carries both a "2" and a trailing "1", and the Handles clause must keep both. The
    ''' address it opens is identical to the one opened by 图片格式转换ToolStripMenuItem_Click.
    ''' </summary>
    Private Sub 图片格式转换2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片格式转换2ToolStripMenuItem1.Click
        Try
            System.Diagnostics.Process.Start("http://pic.55.la/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 全能格式转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全能格式转换ToolStripMenuItem.Click
        Try
            ' A www host root over http is opened exactly as written.
            System.Diagnostics.Process.Start("http://www.convertfiles.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 简繁体转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 简繁体转换ToolStripMenuItem.Click
        Try
            ' Nothing is read from the form before launching, so this entry behaves the same
            ' whatever else the form is showing.
            System.Diagnostics.Process.Start("http://www.aies.cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 尺寸单位转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 尺寸单位转换ToolStripMenuItem.Click
        Try
            ' The address includes a path to a specific HTML page, which the shell passes through
            ' unchanged.
            System.Diagnostics.Process.Start("http://www.zhuanhuanqi.com/danwei/danwei.html")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 视频格式转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 视频格式转换ToolStripMenuItem.Click
        Try
            ' The host is a subdomain root, and no path follows it.
            System.Diagnostics.Process.Start("http://online.movavi.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 抠图魔法神器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 抠图魔法神器ToolStripMenuItem.Click
        Try
            ' This address uses https. The scheme is kept as written, and the shell picks the
            ' handler registered for that scheme.
            System.Diagnostics.Process.Start("https://clippingmagic.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FotoJet创意照片拼图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FotoJet创意照片拼图ToolStripMenuItem.Click
        Try
            ' The https scheme and the "/cn/" path, with its trailing slash, are both part of what
            ' is launched.
            System.Diagnostics.Process.Start("https://www.fotojet.com/cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 条纹图案生成器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 条纹图案生成器ToolStripMenuItem.Click
        Try
            ' The "/dspf" path is part of the address and is passed to the shell unchanged.
            System.Diagnostics.Process.Start("https://www.patternizer.com/dspf")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SketchBook在线画图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SketchBook在线画图ToolStripMenuItem.Click
        Try
            ' The name mixes Latin letters and Chinese characters, and Visual Basic accepts this
            ' in identifiers. The Handles target must still match the field character for
            ' character.
            System.Diagnostics.Process.Start("http://www.sketchbook.cn/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Picfull在线合成特效照片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picfull在线合成特效照片ToolStripMenuItem.Click
        Try
            ' An http root address is used with no path or query.
            System.Diagnostics.Process.Start("http://www.picfull.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PhotoMontage照片物资ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotoMontage照片物资ToolStripMenuItem.Click
        Try
            ' A ".php" page path is part of the address and is opened exactly as written.
            System.Diagnostics.Process.Start("http://moonlighting.io/photomontager-web.php")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IPiccyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPiccyToolStripMenuItem.Click
        Try
            ' The host has no www label, and the string is used exactly as it stands.
            System.Diagnostics.Process.Start("http://ipiccy.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 把脸贴到别人头上ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 把脸贴到别人头上ToolStripMenuItem.Click
        Try
            ' Process.Start runs only when this item's Click fires, and it opens a single address.
            System.Diagnostics.Process.Start("http://www.montagraph.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 快速制作老照片日本的神器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 快速制作老照片日本的神器ToolStripMenuItem.Click
        Try
            ' The "/olds" path is part of the address, so this entry opens that page and not the
            ' host's front page.
            System.Diagnostics.Process.Start("http://labs.wanokoto.jp/olds")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 完美在线无损图片压缩ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 完美在线无损图片压缩ToolStripMenuItem.Click
        Try
            ' This follows the same pattern as the neighbouring handlers: one literal, one
            ' Process.Start call, and exceptions absorbed.
            System.Diagnostics.Process.Start("http://www.webresizer.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 墨刀在线原型工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 墨刀在线原型工具ToolStripMenuItem.Click
        Try
            ' This is an https root address.
            System.Diagnostics.Process.Start("https://mockingbot.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProcessOn交互原型工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessOn交互原型工具ToolStripMenuItem.Click
        Try
            ' An https host with a www label is opened, and its scheme is kept as typed.
            System.Diagnostics.Process.Start("https://www.processon.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 标你妹啊UI设计自动标注工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 标你妹啊UI设计自动标注工具ToolStripMenuItem.Click
        Try
            ' The method name is long, but Handles needs only an exact match to the declared
            ' field.
            System.Diagnostics.Process.Start("http://www.biaonimeia.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TowerimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TowerimToolStripMenuItem.Click
        Try
            ' This is an https root on a two-label host.
            System.Diagnostics.Process.Start("https://tower.im/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WordPress主题侦测器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordPress主题侦测器ToolStripMenuItem.Click
        Try
            ' This is an http root address.
            System.Diagnostics.Process.Start("http://whatwpthemeisthat.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Fur多网址打包服务ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fur多网址打包服务ToolStripMenuItem.Click
        Try
            ' The host is short and has no path, so the site decides what is shown.
            System.Diagnostics.Process.Start("http://fur.ly/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线生成favicon图标ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线生成favicon图标ToolStripMenuItem.Click
        Try
            ' Nothing is cached between clicks. Every click calls Process.Start again, so each
            ' click may open a new browser window or tab.
            System.Diagnostics.Process.Start("http://favikon.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 在线批量压缩PNG图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 在线批量压缩PNG图片ToolStripMenuItem.Click
        Try
            ' This is an https root address.
            System.Diagnostics.Process.Start("https://tinypng.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 多平台在线AutoCAD编辑器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 多平台在线AutoCAD编辑器ToolStripMenuItem.Click
        Try
            ' This is an https host with a www label, passed unchanged.
            System.Diagnostics.Process.Start("https://www.autocad360.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Sketchfab在线3D模型展示工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sketchfab在线3D模型展示工具ToolStripMenuItem.Click
        Try
            ' This entry, like 516 and 524 below it, has its own literal and its own Try.
            System.Diagnostics.Process.Start("https://sketchfab.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 魔猴网在线3DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 魔猴网在线3DToolStripMenuItem.Click
        Try
            ' This is an http root with a www label.
            System.Diagnostics.Process.Start("http://www.mohou.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Aau全球3D打印360度服务平台ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aau全球3D打印360度服务平台ToolStripMenuItem.Click
        Try
            ' A hyphenated host name is used exactly as written.
            System.Diagnostics.Process.Start("http://www.china-aau.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub D模模搭ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D模模搭ToolStripMenuItem.Click
        Try
            ' The "/draw" path is part of the address, so the browser opens that page rather than
            ' the site root.
            System.Diagnostics.Process.Start("http://www.3dmomoda.com/draw")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem.Click
        Try
            ' A hyphenated host with the http scheme is used.
            System.Diagnostics.Process.Start("http://www.smoothie-3d.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 酷家乐3D云设计室内效果图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 酷家乐3D云设计室内效果图ToolStripMenuItem.Click
        Try
            ' A subdomain root is opened.
            System.Diagnostics.Process.Start("http://yun.kujiale.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 爱福窝家装云设计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爱福窝家装云设计ToolStripMenuItem.Click
        Try
            ' The host begins with a digit-and-letter subdomain label, and the string is used
            ' verbatim.
            System.Diagnostics.Process.Start("http://3d.fuwo.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 三维家3D云设计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 三维家3D云设计ToolStripMenuItem.Click
        Try
            ' The path "/Home/Index" is kept as written and passed whole to the shell.
            System.Diagnostics.Process.Start("http://3d.3vjia.com/Home/Index")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem.Click
        Try
            ' The query string "?new" is part of the address. It is passed to the shell unchanged
            ' along with the rest of the URL.
            System.Diagnostics.Process.Start("http://planoplan.com/cn/demo/?new")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 多功能在线文件格式转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 多功能在线文件格式转换ToolStripMenuItem.Click
        Try
            ' This is an http root address.
            System.Diagnostics.Process.Start("http://www.docspal.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Word文档版本转换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Word文档版本转换ToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.doc.investintech.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 常用文件格式转换大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 常用文件格式转换大全ToolStripMenuItem.Click
        Try
            ' This is a subdomain root over http.
            System.Diagnostics.Process.Start("http://cn.diywz.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OfficeConverter格式转换神器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeConverter格式转换神器ToolStripMenuItem.Click
        Try
            ' This uses a hyphenated host under a subdomain, over http.
            System.Diagnostics.Process.Start("http://cn.office-converter.com/")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PDF全能工具ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDF全能工具ToolStripMenuItem.Click
        Try
            ' The "/cn" path is part of the address and reaches the browser as given.
            System.Diagnostics.Process.Start("https://smallpdf.com/cn")
        Catch ex As Exception

        End Try
    End Sub

End Class
