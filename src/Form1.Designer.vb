Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.sosuotxt = New System.Windows.Forms.TextBox()
        Me.有道 = New System.Windows.Forms.Button()
        Me.必应 = New System.Windows.Forms.Button()
        Me.好搜 = New System.Windows.Forms.Button()
        Me.百度 = New System.Windows.Forms.Button()
        Me.网页 = New System.Windows.Forms.Label()
        Me.图像 = New System.Windows.Forms.Label()
        Me.图库 = New System.Windows.Forms.Label()
        Me.灵感 = New System.Windows.Forms.Label()
        Me.图标 = New System.Windows.Forms.Label()
        Me.网页模板 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.提取网站图标 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.高清截屏 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.屏幕取色 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.屏幕涂鸦 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.百度脑图 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.便签 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.色彩搭配 = New System.Windows.Forms.Button()
        Me.notes = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.模型3D = New System.Windows.Forms.Label()
        Me.影视模板 = New System.Windows.Forms.Label()
        Me.名博微信 = New System.Windows.Forms.Label()
        Me.网盘 = New System.Windows.Forms.Label()
        Me.文库 = New System.Windows.Forms.Label()
        Me.翻译 = New System.Windows.Forms.Label()
        Me.材质贴图 = New System.Windows.Forms.Label()
        Me.sheguino = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.frmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.设鬼素材导航 = New System.Windows.Forms.ToolStripMenuItem()
        Me.设鬼收藏夹 = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统桌面文件夹 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.开机启动设置MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于设鬼MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.试试鼠标中键ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出设鬼 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mini = New System.Windows.Forms.Button()
        Me.toolMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.常用工具 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Adobe配色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线配色网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线记事本ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度脑图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DocQ在线文档编辑处理工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线图表创建ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微软在线办公ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sway在线PPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.网址提交 = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到百度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到好搜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到搜狗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提交网址到必应ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.站长小工具 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ico图标生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Banner在线制作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTF8代码转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.二维码生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.香港国外空间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国内免费空间ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度代码 = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度短网址ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度分享代码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度地图生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.百度站长平台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.点击统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信图文编辑器 = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.微信编辑器ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.易企微编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.I排版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.H5无码在线制作 = New System.Windows.Forms.ToolStripMenuItem()
        Me.H5特效全鉴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.点点客海报ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.秀米秀制作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.易企秀ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.意派epud360ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.易传单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vxplo互动大师ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.搜狐快站ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FroontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.云来ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最酷网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.兔展ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mugeda云动画制作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.串串出图快手ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.PP匠在线PPT转H5工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UI工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.墨刀在线原型工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessOn交互原型工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.标你妹啊UI设计自动标注工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TowerimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.WordPress主题侦测器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fur多网址打包服务ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线生成favicon图标ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线批量压缩PNG图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.创客贴图形设计工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片在线处理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线美图秀秀ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Camera360在线图片处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.Polarr泼辣修图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片美化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片处理PSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.批量图片处理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.批量加水印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.FotoJet创意照片拼图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Picfull在线合成特效照片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhotoMontage照片物资ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPiccyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.快速制作老照片日本的神器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.把脸贴到别人头上ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.照片变卡通ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.人脸拼图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.图片去背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.抠图魔法神器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.完美在线无损图片压缩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.艺术字生成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线书法字生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.各种字体生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线书法字转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.字体下载大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.涂鸦画板 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SketchBook在线画图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线涂鸦国内ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线绘画神器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.茶绘君多人在线绘图协作工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.白板讨论工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.暴走漫画DIYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.在线背景生成 = New System.Windows.Forms.ToolStripMenuItem()
        Me.图案背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.布纹背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.条纹背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.多边形背景生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.多边形图片生成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.条纹图案生成器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.多平台在线AutoCAD编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sketchfab在线3D模型展示工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.D模模搭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.酷家乐3D云设计室内效果图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.爱福窝家装云设计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.三维家3D云设计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.魔猴网在线3DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Aau全球3D打印360度服务平台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.各种字典辞典 = New System.Windows.Forms.ToolStripMenuItem()
        Me.爱词霸ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.汉典网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.综合辞典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新华字典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成语词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.格式转换及单位转换 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PP匠在线PPT转H5工具ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.多功能在线文件格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.常用文件格式转换大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeConverter格式转换神器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Word文档版本转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全能格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片格式转换2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.视频格式转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.PDF转换2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF转换1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDF全能工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.简繁体转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.尺寸单位转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.sosuoClick = New System.Windows.Forms.Label()
        Me.link1 = New System.Windows.Forms.Label()
        Me.link2 = New System.Windows.Forms.Label()
        Me.link3 = New System.Windows.Forms.Label()
        Me.link4 = New System.Windows.Forms.Label()
        Me.link8 = New System.Windows.Forms.Label()
        Me.link7 = New System.Windows.Forms.Label()
        Me.link6 = New System.Windows.Forms.Label()
        Me.link5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.资源大全 = New System.Windows.Forms.Label()
        Me.在线工具 = New System.Windows.Forms.Label()
        Me.网址收藏 = New System.Windows.Forms.Label()
        Me.bgno = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.注册 = New System.Windows.Forms.Label()
        Me.登陆同步 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.站长工具 = New System.Windows.Forms.Button()
        Me.H5在线出图快手 = New System.Windows.Forms.Button()
        Me.ICO图标生成 = New System.Windows.Forms.Button()
        Me.拼脸画 = New System.Windows.Forms.Button()
        Me.在线美图秀秀 = New System.Windows.Forms.Button()
        Me.在线抠图神器 = New System.Windows.Forms.Button()
        Me.在线绘图 = New System.Windows.Forms.Button()
        Me.简繁体转换 = New System.Windows.Forms.Button()
        Me.OCR图片转文字 = New System.Windows.Forms.Button()
        Me.字体识别 = New System.Windows.Forms.Button()
        Me.书法字生成 = New System.Windows.Forms.Button()
        Me.在线浏览字体 = New System.Windows.Forms.Button()
        Me.有事问设鬼 = New System.Windows.Forms.Label()
        Me.Timer2txt = New System.Windows.Forms.Timer(Me.components)
        Me.Ltxt = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.frmenu.SuspendLayout()
        Me.toolMenu.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(10, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(182, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'sosuotxt
        '
        Me.sosuotxt.BackColor = System.Drawing.SystemColors.Menu
        Me.sosuotxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sosuotxt.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.sosuotxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.sosuotxt.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.sosuotxt.Location = New System.Drawing.Point(241, 78)
        Me.sosuotxt.Margin = New System.Windows.Forms.Padding(0)
        Me.sosuotxt.Name = "sosuotxt"
        Me.sosuotxt.Size = New System.Drawing.Size(302, 16)
        Me.sosuotxt.TabIndex = 14
        Me.sosuotxt.WordWrap = False
        '
        '有道
        '
        Me.有道.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.有道.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.有道.FlatAppearance.BorderSize = 0
        Me.有道.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.有道.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.有道.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.有道.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.有道.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.有道.Location = New System.Drawing.Point(789, 73)
        Me.有道.Margin = New System.Windows.Forms.Padding(0)
        Me.有道.Name = "有道"
        Me.有道.Size = New System.Drawing.Size(80, 27)
        Me.有道.TabIndex = 18
        Me.有道.Text = "搜狗"
        Me.有道.UseVisualStyleBackColor = False
        '
        '必应
        '
        Me.必应.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.必应.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.必应.FlatAppearance.BorderSize = 0
        Me.必应.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.必应.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.必应.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.必应.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.必应.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.必应.Location = New System.Drawing.Point(708, 73)
        Me.必应.Margin = New System.Windows.Forms.Padding(0)
        Me.必应.Name = "必应"
        Me.必应.Size = New System.Drawing.Size(80, 27)
        Me.必应.TabIndex = 17
        Me.必应.Text = "必应"
        Me.必应.UseVisualStyleBackColor = False
        '
        '好搜
        '
        Me.好搜.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.好搜.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.好搜.FlatAppearance.BorderSize = 0
        Me.好搜.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.好搜.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.好搜.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.好搜.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.好搜.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.好搜.Location = New System.Drawing.Point(627, 73)
        Me.好搜.Margin = New System.Windows.Forms.Padding(0)
        Me.好搜.Name = "好搜"
        Me.好搜.Size = New System.Drawing.Size(80, 27)
        Me.好搜.TabIndex = 16
        Me.好搜.Text = "好搜"
        Me.好搜.UseVisualStyleBackColor = False
        '
        '百度
        '
        Me.百度.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.百度.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.百度.FlatAppearance.BorderSize = 0
        Me.百度.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.百度.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.百度.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.百度.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.百度.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.百度.Location = New System.Drawing.Point(546, 73)
        Me.百度.Margin = New System.Windows.Forms.Padding(0)
        Me.百度.Name = "百度"
        Me.百度.Size = New System.Drawing.Size(80, 27)
        Me.百度.TabIndex = 15
        Me.百度.Text = "百度"
        Me.百度.UseVisualStyleBackColor = False
        '
        '网页
        '
        Me.网页.AutoSize = True
        Me.网页.BackColor = System.Drawing.Color.Transparent
        Me.网页.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网页.ForeColor = System.Drawing.Color.Gold
        Me.网页.Location = New System.Drawing.Point(234, 50)
        Me.网页.Name = "网页"
        Me.网页.Size = New System.Drawing.Size(37, 20)
        Me.网页.TabIndex = 1
        Me.网页.Text = "网页"
        Me.网页.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图像
        '
        Me.图像.AutoSize = True
        Me.图像.BackColor = System.Drawing.Color.Transparent
        Me.图像.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图像.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图像.Location = New System.Drawing.Point(273, 50)
        Me.图像.Name = "图像"
        Me.图像.Size = New System.Drawing.Size(37, 20)
        Me.图像.TabIndex = 2
        Me.图像.Text = "图像"
        Me.图像.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图库
        '
        Me.图库.AutoSize = True
        Me.图库.BackColor = System.Drawing.Color.Transparent
        Me.图库.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图库.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图库.Location = New System.Drawing.Point(312, 50)
        Me.图库.Name = "图库"
        Me.图库.Size = New System.Drawing.Size(37, 20)
        Me.图库.TabIndex = 3
        Me.图库.Text = "图库"
        Me.图库.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '灵感
        '
        Me.灵感.AutoSize = True
        Me.灵感.BackColor = System.Drawing.Color.Transparent
        Me.灵感.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.灵感.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.灵感.Location = New System.Drawing.Point(351, 50)
        Me.灵感.Name = "灵感"
        Me.灵感.Size = New System.Drawing.Size(37, 20)
        Me.灵感.TabIndex = 4
        Me.灵感.Text = "灵感"
        Me.灵感.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '图标
        '
        Me.图标.AutoSize = True
        Me.图标.BackColor = System.Drawing.Color.Transparent
        Me.图标.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.图标.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.图标.Location = New System.Drawing.Point(390, 50)
        Me.图标.Name = "图标"
        Me.图标.Size = New System.Drawing.Size(37, 20)
        Me.图标.TabIndex = 5
        Me.图标.Text = "图标"
        Me.图标.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '网页模板
        '
        Me.网页模板.AutoSize = True
        Me.网页模板.BackColor = System.Drawing.Color.Transparent
        Me.网页模板.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网页模板.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网页模板.Location = New System.Drawing.Point(429, 50)
        Me.网页模板.Name = "网页模板"
        Me.网页模板.Size = New System.Drawing.Size(65, 20)
        Me.网页模板.TabIndex = 6
        Me.网页模板.Text = "网页模板"
        Me.网页模板.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.提取网站图标)
        Me.Panel13.Location = New System.Drawing.Point(401, 269)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(27, 22)
        Me.Panel13.TabIndex = 107
        '
        '提取网站图标
        '
        Me.提取网站图标.BackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.提取网站图标.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.提取网站图标.FlatAppearance.BorderSize = 0
        Me.提取网站图标.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.提取网站图标.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.提取网站图标.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.提取网站图标.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.提取网站图标.Location = New System.Drawing.Point(-5, -7)
        Me.提取网站图标.Name = "提取网站图标"
        Me.提取网站图标.Size = New System.Drawing.Size(38, 38)
        Me.提取网站图标.TabIndex = 33
        Me.提取网站图标.Text = "v"
        Me.提取网站图标.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.高清截屏)
        Me.Panel12.Location = New System.Drawing.Point(373, 269)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(27, 22)
        Me.Panel12.TabIndex = 108
        '
        '高清截屏
        '
        Me.高清截屏.BackColor = System.Drawing.Color.Transparent
        Me.高清截屏.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.高清截屏.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.高清截屏.FlatAppearance.BorderSize = 0
        Me.高清截屏.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.高清截屏.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.高清截屏.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.高清截屏.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.高清截屏.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.高清截屏.Location = New System.Drawing.Point(-6, -6)
        Me.高清截屏.Name = "高清截屏"
        Me.高清截屏.Size = New System.Drawing.Size(38, 38)
        Me.高清截屏.TabIndex = 32
        Me.高清截屏.Text = "u"
        Me.高清截屏.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.屏幕取色)
        Me.Panel8.Location = New System.Drawing.Point(289, 269)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(27, 22)
        Me.Panel8.TabIndex = 109
        '
        '屏幕取色
        '
        Me.屏幕取色.BackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.屏幕取色.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.屏幕取色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.屏幕取色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.屏幕取色.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.屏幕取色.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.屏幕取色.Location = New System.Drawing.Point(-3, -7)
        Me.屏幕取色.Name = "屏幕取色"
        Me.屏幕取色.Size = New System.Drawing.Size(38, 38)
        Me.屏幕取色.TabIndex = 29
        Me.屏幕取色.Text = "w"
        Me.屏幕取色.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.屏幕涂鸦)
        Me.Panel11.Location = New System.Drawing.Point(345, 269)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(27, 22)
        Me.Panel11.TabIndex = 110
        '
        '屏幕涂鸦
        '
        Me.屏幕涂鸦.BackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.屏幕涂鸦.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.屏幕涂鸦.FlatAppearance.BorderSize = 0
        Me.屏幕涂鸦.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.屏幕涂鸦.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.屏幕涂鸦.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.屏幕涂鸦.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.屏幕涂鸦.Location = New System.Drawing.Point(-3, -7)
        Me.屏幕涂鸦.Name = "屏幕涂鸦"
        Me.屏幕涂鸦.Size = New System.Drawing.Size(30, 38)
        Me.屏幕涂鸦.TabIndex = 31
        Me.屏幕涂鸦.Text = "s"
        Me.屏幕涂鸦.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.百度脑图)
        Me.Panel7.Location = New System.Drawing.Point(233, 269)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(27, 22)
        Me.Panel7.TabIndex = 111
        '
        '百度脑图
        '
        Me.百度脑图.BackColor = System.Drawing.Color.Transparent
        Me.百度脑图.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.百度脑图.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.百度脑图.FlatAppearance.BorderSize = 0
        Me.百度脑图.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.百度脑图.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.百度脑图.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.百度脑图.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.百度脑图.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.百度脑图.Location = New System.Drawing.Point(-9, -7)
        Me.百度脑图.Name = "百度脑图"
        Me.百度脑图.Size = New System.Drawing.Size(37, 38)
        Me.百度脑图.TabIndex = 27
        Me.百度脑图.Text = "J"
        Me.百度脑图.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.便签)
        Me.Panel6.Location = New System.Drawing.Point(261, 269)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(27, 22)
        Me.Panel6.TabIndex = 113
        '
        '便签
        '
        Me.便签.BackColor = System.Drawing.Color.Transparent
        Me.便签.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.便签.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.便签.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.便签.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.便签.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.便签.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.便签.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.便签.Location = New System.Drawing.Point(-7, -7)
        Me.便签.Name = "便签"
        Me.便签.Size = New System.Drawing.Size(38, 38)
        Me.便签.TabIndex = 28
        Me.便签.Text = "r"
        Me.便签.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.色彩搭配)
        Me.Panel9.Location = New System.Drawing.Point(317, 269)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(27, 22)
        Me.Panel9.TabIndex = 114
        '
        '色彩搭配
        '
        Me.色彩搭配.BackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.BackgroundImage = CType(resources.GetObject("色彩搭配.BackgroundImage"), System.Drawing.Image)
        Me.色彩搭配.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.色彩搭配.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.色彩搭配.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.色彩搭配.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.色彩搭配.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!)
        Me.色彩搭配.Location = New System.Drawing.Point(4, 3)
        Me.色彩搭配.Name = "色彩搭配"
        Me.色彩搭配.Size = New System.Drawing.Size(18, 18)
        Me.色彩搭配.TabIndex = 30
        Me.色彩搭配.UseVisualStyleBackColor = False
        '
        'notes
        '
        Me.notes.AutoSize = True
        Me.notes.BackColor = System.Drawing.Color.Transparent
        Me.notes.Font = New System.Drawing.Font("微软雅黑", 8.5!)
        Me.notes.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.notes.Location = New System.Drawing.Point(235, 250)
        Me.notes.Name = "notes"
        Me.notes.Size = New System.Drawing.Size(80, 17)
        Me.notes.TabIndex = 117
        Me.notes.Text = "常用工具栏："
        Me.notes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(628, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(13, 13)
        Me.Button1.TabIndex = 118
        Me.Button1.UseVisualStyleBackColor = False
        '
        '模型3D
        '
        Me.模型3D.AutoSize = True
        Me.模型3D.BackColor = System.Drawing.Color.Transparent
        Me.模型3D.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.模型3D.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.模型3D.Location = New System.Drawing.Point(496, 50)
        Me.模型3D.Name = "模型3D"
        Me.模型3D.Size = New System.Drawing.Size(56, 20)
        Me.模型3D.TabIndex = 7
        Me.模型3D.Text = "3D模型"
        Me.模型3D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '影视模板
        '
        Me.影视模板.AutoSize = True
        Me.影视模板.BackColor = System.Drawing.Color.Transparent
        Me.影视模板.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.影视模板.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.影视模板.Location = New System.Drawing.Point(621, 50)
        Me.影视模板.Name = "影视模板"
        Me.影视模板.Size = New System.Drawing.Size(65, 20)
        Me.影视模板.TabIndex = 9
        Me.影视模板.Text = "影视素材"
        Me.影视模板.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '名博微信
        '
        Me.名博微信.AutoSize = True
        Me.名博微信.BackColor = System.Drawing.Color.Transparent
        Me.名博微信.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.名博微信.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.名博微信.Location = New System.Drawing.Point(688, 50)
        Me.名博微信.Name = "名博微信"
        Me.名博微信.Size = New System.Drawing.Size(65, 20)
        Me.名博微信.TabIndex = 10
        Me.名博微信.Text = "名博微信"
        Me.名博微信.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '网盘
        '
        Me.网盘.AutoSize = True
        Me.网盘.BackColor = System.Drawing.Color.Transparent
        Me.网盘.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.网盘.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网盘.Location = New System.Drawing.Point(755, 50)
        Me.网盘.Name = "网盘"
        Me.网盘.Size = New System.Drawing.Size(37, 20)
        Me.网盘.TabIndex = 11
        Me.网盘.Text = "网盘"
        Me.网盘.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '文库
        '
        Me.文库.AutoSize = True
        Me.文库.BackColor = System.Drawing.Color.Transparent
        Me.文库.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.文库.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.文库.Location = New System.Drawing.Point(794, 50)
        Me.文库.Name = "文库"
        Me.文库.Size = New System.Drawing.Size(37, 20)
        Me.文库.TabIndex = 12
        Me.文库.Text = "文库"
        Me.文库.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '翻译
        '
        Me.翻译.AutoSize = True
        Me.翻译.BackColor = System.Drawing.Color.Transparent
        Me.翻译.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.翻译.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.翻译.Location = New System.Drawing.Point(833, 50)
        Me.翻译.Name = "翻译"
        Me.翻译.Size = New System.Drawing.Size(37, 20)
        Me.翻译.TabIndex = 13
        Me.翻译.Text = "翻译"
        Me.翻译.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '材质贴图
        '
        Me.材质贴图.AutoSize = True
        Me.材质贴图.BackColor = System.Drawing.Color.Transparent
        Me.材质贴图.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.材质贴图.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.材质贴图.Location = New System.Drawing.Point(554, 50)
        Me.材质贴图.Name = "材质贴图"
        Me.材质贴图.Size = New System.Drawing.Size(65, 20)
        Me.材质贴图.TabIndex = 8
        Me.材质贴图.Text = "材质贴图"
        Me.材质贴图.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sheguino
        '
        Me.sheguino.AutoSize = True
        Me.sheguino.BackColor = System.Drawing.Color.Transparent
        Me.sheguino.Font = New System.Drawing.Font("微软雅黑", 8.0!)
        Me.sheguino.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.sheguino.Location = New System.Drawing.Point(6, 276)
        Me.sheguino.Name = "sheguino"
        Me.sheguino.Size = New System.Drawing.Size(29, 16)
        Me.sheguino.TabIndex = 119
        Me.sheguino.Text = "2.01"
        Me.sheguino.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(801, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(13, 13)
        Me.Button2.TabIndex = 118
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(710, 107)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(13, 13)
        Me.Button3.TabIndex = 118
        Me.Button3.UseVisualStyleBackColor = False
        '
        'frmenu
        '
        Me.frmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.设鬼素材导航, Me.设鬼收藏夹, Me.系统桌面文件夹, Me.ToolStripSeparator16, Me.开机启动设置MenuItem1, Me.关于设鬼MenuItem1, Me.ToolStripSeparator15, Me.试试鼠标中键ToolStripMenuItem, Me.退出设鬼})
        Me.frmenu.Name = "frmenu"
        Me.frmenu.ShowItemToolTips = False
        Me.frmenu.Size = New System.Drawing.Size(250, 170)
        '
        '设鬼素材导航
        '
        Me.设鬼素材导航.Name = "设鬼素材导航"
        Me.设鬼素材导航.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.设鬼素材导航.Size = New System.Drawing.Size(249, 22)
        Me.设鬼素材导航.Text = "素材资源大全"
        '
        '设鬼收藏夹
        '
        Me.设鬼收藏夹.Name = "设鬼收藏夹"
        Me.设鬼收藏夹.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.设鬼收藏夹.Size = New System.Drawing.Size(249, 22)
        Me.设鬼收藏夹.Text = "我的同步收藏夹"
        '
        '系统桌面文件夹
        '
        Me.系统桌面文件夹.Name = "系统桌面文件夹"
        Me.系统桌面文件夹.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.系统桌面文件夹.Size = New System.Drawing.Size(249, 22)
        Me.系统桌面文件夹.Text = "系统桌面（空白处双击）"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(246, 6)
        '
        '开机启动设置MenuItem1
        '
        Me.开机启动设置MenuItem1.Name = "开机启动设置MenuItem1"
        Me.开机启动设置MenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.开机启动设置MenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.开机启动设置MenuItem1.Text = "开机启动设置"
        '
        '关于设鬼MenuItem1
        '
        Me.关于设鬼MenuItem1.Name = "关于设鬼MenuItem1"
        Me.关于设鬼MenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.关于设鬼MenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.关于设鬼MenuItem1.Text = "关于我们"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(246, 6)
        '
        '试试鼠标中键ToolStripMenuItem
        '
        Me.试试鼠标中键ToolStripMenuItem.Name = "试试鼠标中键ToolStripMenuItem"
        Me.试试鼠标中键ToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.试试鼠标中键ToolStripMenuItem.Text = "最小化（按鼠标中键）       Esc"
        Me.试试鼠标中键ToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '退出设鬼
        '
        Me.退出设鬼.Name = "退出设鬼"
        Me.退出设鬼.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.退出设鬼.Size = New System.Drawing.Size(249, 22)
        Me.退出设鬼.Text = "退出设鬼"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'mini
        '
        Me.mini.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.mini.Location = New System.Drawing.Point(885, -30)
        Me.mini.Name = "mini"
        Me.mini.Size = New System.Drawing.Size(63, 23)
        Me.mini.TabIndex = 120
        Me.mini.Text = "最小化"
        Me.mini.UseVisualStyleBackColor = True
        '
        'toolMenu
        '
        Me.toolMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.常用工具, Me.ToolStripSeparator12, Me.网址提交, Me.站长小工具, Me.百度代码, Me.微信图文编辑器, Me.H5无码在线制作, Me.UI工具ToolStripMenuItem, Me.ToolStripSeparator13, Me.图片在线处理, Me.艺术字生成, Me.涂鸦画板, Me.在线背景生成, Me.ToolStripSeparator14, Me.DToolStripMenuItem, Me.ToolStripSeparator26, Me.各种字典辞典, Me.格式转换及单位转换})
        Me.toolMenu.Name = "toolMenu"
        Me.toolMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.[System]
        Me.toolMenu.Size = New System.Drawing.Size(185, 336)
        '
        '常用工具
        '
        Me.常用工具.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Adobe配色ToolStripMenuItem, Me.在线配色网ToolStripMenuItem, Me.在线记事本ToolStripMenuItem, Me.百度脑图ToolStripMenuItem, Me.ToolStripSeparator4, Me.DocQ在线文档编辑处理工具ToolStripMenuItem, Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem, Me.在线图表创建ToolStripMenuItem, Me.微软在线办公ToolStripMenuItem, Me.Sway在线PPTToolStripMenuItem})
        Me.常用工具.Name = "常用工具"
        Me.常用工具.Size = New System.Drawing.Size(184, 22)
        Me.常用工具.Text = "常用工具"
        '
        'Adobe配色ToolStripMenuItem
        '
        Me.Adobe配色ToolStripMenuItem.Name = "Adobe配色ToolStripMenuItem"
        Me.Adobe配色ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.Adobe配色ToolStripMenuItem.Text = "Adobe公司的在线配色"
        '
        '在线配色网ToolStripMenuItem
        '
        Me.在线配色网ToolStripMenuItem.Name = "在线配色网ToolStripMenuItem"
        Me.在线配色网ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.在线配色网ToolStripMenuItem.Text = "在线配色网"
        '
        '在线记事本ToolStripMenuItem
        '
        Me.在线记事本ToolStripMenuItem.Name = "在线记事本ToolStripMenuItem"
        Me.在线记事本ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.在线记事本ToolStripMenuItem.Text = "在线记事纸（中文版）"
        Me.在线记事本ToolStripMenuItem.ToolTipText = "只需创建一个用户名，即可拥有一张在线云记事纸，在纸上的任何文字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "输入都会自动保存起来，同时可以将纸张加密，仅自己可见。访问页面" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "时仅需输入用户名即可。"
        '
        '百度脑图ToolStripMenuItem
        '
        Me.百度脑图ToolStripMenuItem.Name = "百度脑图ToolStripMenuItem"
        Me.百度脑图ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.百度脑图ToolStripMenuItem.Text = "百度脑图"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(333, 6)
        '
        'DocQ在线文档编辑处理工具ToolStripMenuItem
        '
        Me.DocQ在线文档编辑处理工具ToolStripMenuItem.Name = "DocQ在线文档编辑处理工具ToolStripMenuItem"
        Me.DocQ在线文档编辑处理工具ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.DocQ在线文档编辑处理工具ToolStripMenuItem.Text = "DocQ在线文档编辑处理工具"
        Me.DocQ在线文档编辑处理工具ToolStripMenuItem.ToolTipText = "DocQ网站 是一个将文档编辑和文档分享集于一身的在线工具，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支持将文档变成链接，在微信、QQ、手机和浏览器之间快速分享。"
        '
        'IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem
        '
        Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem.Name = "IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem"
        Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem.Text = " iPresst-PPT幻灯片制作发布（比微软的酷多了）"
        Me.IPresstPPT幻灯片制作发布比微软的酷多了ToolStripMenuItem.ToolTipText = "iPresst:在线PPT幻灯片制作发布平台是一个纯国产的在线PPT文档制作平台，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "让每个人都可以很方便地制作上很酷很帅气的在线幻灯片，瞬间秒杀传统PPT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "工具，通过浏览器就是轻松制作精美的PPT文档。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "网站是腾讯前端团队 " &
    "AlloyTeam 最近推出的一个 HTML5 在线时尚专业、简" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "约随性的在线创作平台，你并不需要安装任何软件，直接在浏览器上就能在线" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "制作幻灯片了。"
        '
        '在线图表创建ToolStripMenuItem
        '
        Me.在线图表创建ToolStripMenuItem.Name = "在线图表创建ToolStripMenuItem"
        Me.在线图表创建ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.在线图表创建ToolStripMenuItem.Text = "ProcessOn-流程图工具"
        Me.在线图表创建ToolStripMenuItem.ToolTipText = "ProcessOn专注于流程管理领域，利用互联网技术颠覆了人们画流程的方法习惯，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "继而使商业用户获得比传统模式更高的效率和持续价值，改善人们对流程图的创作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "过程。创作者可以安全的邀请企业内同事或外部伙伴即时、协作的完成流程梳理，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "这意味着跨部门的流程梳理、优化和确认可以即刻完成。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '微软在线办公ToolStripMenuItem
        '
        Me.微软在线办公ToolStripMenuItem.Name = "微软在线办公ToolStripMenuItem"
        Me.微软在线办公ToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.微软在线办公ToolStripMenuItem.Text = "微软在线办公（打开有点慢）"
        Me.微软在线办公ToolStripMenuItem.ToolTipText = "微软官方的免费的在线办公，功能跟word,excel,ppt都是基本一样，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "只是部分用户反映有点慢。可以尝试。"
        '
        'Sway在线PPTToolStripMenuItem
        '
        Me.Sway在线PPTToolStripMenuItem.Name = "Sway在线PPTToolStripMenuItem"
        Me.Sway在线PPTToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.Sway在线PPTToolStripMenuItem.Text = "Sway在线PPT(微软的，有点慢）"
        Me.Sway在线PPTToolStripMenuItem.ToolTipText = "这就是微软官方推出的在线版的PPT软件，工具本身是不错的，局部地区的用户进入网站有点慢。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "希望你不在这个局部地区。"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        '网址提交
        '
        Me.网址提交.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.提交网址到百度ToolStripMenuItem, Me.提交网址到好搜ToolStripMenuItem, Me.提交网址到搜狗ToolStripMenuItem, Me.提交网址到必应ToolStripMenuItem})
        Me.网址提交.Name = "网址提交"
        Me.网址提交.Size = New System.Drawing.Size(184, 22)
        Me.网址提交.Text = "网址提交"
        '
        '提交网址到百度ToolStripMenuItem
        '
        Me.提交网址到百度ToolStripMenuItem.Name = "提交网址到百度ToolStripMenuItem"
        Me.提交网址到百度ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到百度ToolStripMenuItem.Text = "提交网址到百度"
        '
        '提交网址到好搜ToolStripMenuItem
        '
        Me.提交网址到好搜ToolStripMenuItem.Name = "提交网址到好搜ToolStripMenuItem"
        Me.提交网址到好搜ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到好搜ToolStripMenuItem.Text = "提交网址到好搜"
        '
        '提交网址到搜狗ToolStripMenuItem
        '
        Me.提交网址到搜狗ToolStripMenuItem.Name = "提交网址到搜狗ToolStripMenuItem"
        Me.提交网址到搜狗ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到搜狗ToolStripMenuItem.Text = "提交网址到搜狗"
        '
        '提交网址到必应ToolStripMenuItem
        '
        Me.提交网址到必应ToolStripMenuItem.Name = "提交网址到必应ToolStripMenuItem"
        Me.提交网址到必应ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.提交网址到必应ToolStripMenuItem.Text = "提交网址到必应"
        '
        '站长小工具
        '
        Me.站长小工具.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ico图标生成ToolStripMenuItem, Me.Banner在线制作ToolStripMenuItem, Me.GIFToolStripMenuItem, Me.UTF8代码转换ToolStripMenuItem, Me.ToolStripSeparator2, Me.二维码生成ToolStripMenuItem, Me.ToolStripSeparator3, Me.香港国外空间ToolStripMenuItem, Me.国内免费空间ToolStripMenuItem})
        Me.站长小工具.Name = "站长小工具"
        Me.站长小工具.Size = New System.Drawing.Size(184, 22)
        Me.站长小工具.Text = "站长小工具"
        '
        'Ico图标生成ToolStripMenuItem
        '
        Me.Ico图标生成ToolStripMenuItem.Name = "Ico图标生成ToolStripMenuItem"
        Me.Ico图标生成ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.Ico图标生成ToolStripMenuItem.Text = "ico图标生成"
        '
        'Banner在线制作ToolStripMenuItem
        '
        Me.Banner在线制作ToolStripMenuItem.Name = "Banner在线制作ToolStripMenuItem"
        Me.Banner在线制作ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.Banner在线制作ToolStripMenuItem.Text = "Banner在线制作"
        '
        'GIFToolStripMenuItem
        '
        Me.GIFToolStripMenuItem.Name = "GIFToolStripMenuItem"
        Me.GIFToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.GIFToolStripMenuItem.Text = "GIF在线制作"
        '
        'UTF8代码转换ToolStripMenuItem
        '
        Me.UTF8代码转换ToolStripMenuItem.Name = "UTF8代码转换ToolStripMenuItem"
        Me.UTF8代码转换ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.UTF8代码转换ToolStripMenuItem.Text = "UTF-8代码转换"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(216, 6)
        '
        '二维码生成ToolStripMenuItem
        '
        Me.二维码生成ToolStripMenuItem.Name = "二维码生成ToolStripMenuItem"
        Me.二维码生成ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.二维码生成ToolStripMenuItem.Text = "二维码生成"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(216, 6)
        '
        '香港国外空间ToolStripMenuItem
        '
        Me.香港国外空间ToolStripMenuItem.Name = "香港国外空间ToolStripMenuItem"
        Me.香港国外空间ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.香港国外空间ToolStripMenuItem.Text = "香港国外空间(18元/年起）"
        Me.香港国外空间ToolStripMenuItem.ToolTipText = "香港和国外的一些低价空间，超便宜的一年才18元、当然也有" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "更高配置的可选，对于站长用来测试或做企业站是不错的。"
        '
        '国内免费空间ToolStripMenuItem
        '
        Me.国内免费空间ToolStripMenuItem.Name = "国内免费空间ToolStripMenuItem"
        Me.国内免费空间ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.国内免费空间ToolStripMenuItem.Text = "国内免费空间"
        Me.国内免费空间ToolStripMenuItem.ToolTipText = "国内空间商主机屋的免费空间，免费期好像是一个月，到期后进行继期还可继续免费。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不过如果嫌麻烦，建议还是使用香港或国外的空间，也很便宜。"
        '
        '百度代码
        '
        Me.百度代码.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.百度短网址ToolStripMenuItem, Me.百度统计ToolStripMenuItem, Me.百度分享代码ToolStripMenuItem, Me.百度地图生成ToolStripMenuItem, Me.百度站长平台ToolStripMenuItem, Me.ToolStripSeparator1, Me.点击统计ToolStripMenuItem})
        Me.百度代码.Name = "百度代码"
        Me.百度代码.Size = New System.Drawing.Size(184, 22)
        Me.百度代码.Text = "百度代码"
        '
        '百度短网址ToolStripMenuItem
        '
        Me.百度短网址ToolStripMenuItem.Name = "百度短网址ToolStripMenuItem"
        Me.百度短网址ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.百度短网址ToolStripMenuItem.Text = "百度短网址"
        '
        '百度统计ToolStripMenuItem
        '
        Me.百度统计ToolStripMenuItem.Name = "百度统计ToolStripMenuItem"
        Me.百度统计ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.百度统计ToolStripMenuItem.Text = "百度统计"
        '
        '百度分享代码ToolStripMenuItem
        '
        Me.百度分享代码ToolStripMenuItem.Name = "百度分享代码ToolStripMenuItem"
        Me.百度分享代码ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.百度分享代码ToolStripMenuItem.Text = "百度分享代码"
        '
        '百度地图生成ToolStripMenuItem
        '
        Me.百度地图生成ToolStripMenuItem.Name = "百度地图生成ToolStripMenuItem"
        Me.百度地图生成ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.百度地图生成ToolStripMenuItem.Text = "百度地图生成"
        '
        '百度站长平台ToolStripMenuItem
        '
        Me.百度站长平台ToolStripMenuItem.Name = "百度站长平台ToolStripMenuItem"
        Me.百度站长平台ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.百度站长平台ToolStripMenuItem.Text = "百度站长平台"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        '点击统计ToolStripMenuItem
        '
        Me.点击统计ToolStripMenuItem.Name = "点击统计ToolStripMenuItem"
        Me.点击统计ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.点击统计ToolStripMenuItem.Text = "CNZZ点击统计"
        '
        '微信图文编辑器
        '
        Me.微信图文编辑器.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.微信编辑器ToolStripMenuItem, Me.编辑器ToolStripMenuItem, Me.微信编辑器ToolStripMenuItem1, Me.易企微编辑器ToolStripMenuItem, Me.I排版ToolStripMenuItem})
        Me.微信图文编辑器.Name = "微信图文编辑器"
        Me.微信图文编辑器.Size = New System.Drawing.Size(184, 22)
        Me.微信图文编辑器.Text = "微信图文编辑器"
        '
        '微信编辑器ToolStripMenuItem
        '
        Me.微信编辑器ToolStripMenuItem.Name = "微信编辑器ToolStripMenuItem"
        Me.微信编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.微信编辑器ToolStripMenuItem.Text = "96微信编辑器"
        Me.微信编辑器ToolStripMenuItem.ToolTipText = "96微信编辑器工具是一款专业强大的微信公众平台在线编辑排版工具，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "提供手机预览功能，让用户在微信图文 、文章、内容排版、文本编辑、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "素材编辑上更加方便，帮助拥有公众帐号的用户发布排版整洁、精美的" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "优质推送文章。"
        '
        '编辑器ToolStripMenuItem
        '
        Me.编辑器ToolStripMenuItem.Name = "编辑器ToolStripMenuItem"
        Me.编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.编辑器ToolStripMenuItem.Text = "135编辑器"
        Me.编辑器ToolStripMenuItem.ToolTipText = "135编辑器是一款在线图文排版工具，打破传统排版方式，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通过【秒刷】功能，选中内容(图片、文字)，应用样式，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "快速排版。"
        '
        '微信编辑器ToolStripMenuItem1
        '
        Me.微信编辑器ToolStripMenuItem1.Name = "微信编辑器ToolStripMenuItem1"
        Me.微信编辑器ToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.微信编辑器ToolStripMenuItem1.Text = "微信-编辑器"
        '
        '易企微编辑器ToolStripMenuItem
        '
        Me.易企微编辑器ToolStripMenuItem.Name = "易企微编辑器ToolStripMenuItem"
        Me.易企微编辑器ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.易企微编辑器ToolStripMenuItem.Text = "易企微编辑器"
        '
        'I排版ToolStripMenuItem
        '
        Me.I排版ToolStripMenuItem.Name = "I排版ToolStripMenuItem"
        Me.I排版ToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.I排版ToolStripMenuItem.Text = "i排版"
        Me.I排版ToolStripMenuItem.ToolTipText = "爱排版在线微信图文编辑器是一个基于微信的图文编辑器工具，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帮助微信公众帐号传播正能量减少工作量提供助力，输入网址" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "即可进入" & Global.Microsoft.VisualBasic.ChrW(34) & "i排版" & Global.Microsoft.VisualBasic.ChrW(34) & "编辑器进行图文编辑，方便快捷，随时随地都" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可以发布微信文章。"
        '
        'H5无码在线制作
        '
        Me.H5无码在线制作.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.H5特效全鉴ToolStripMenuItem, Me.ToolStripSeparator5, Me.点点客海报ToolStripMenuItem, Me.初页ToolStripMenuItem, Me.秀米秀制作ToolStripMenuItem, Me.易企秀ToolStripMenuItem, Me.意派epud360ToolStripMenuItem, Me.易传单ToolStripMenuItem, Me.Vxplo互动大师ToolStripMenuItem, Me.搜狐快站ToolStripMenuItem, Me.WixToolStripMenuItem, Me.MAKAToolStripMenuItem, Me.FroontToolStripMenuItem, Me.云来ToolStripMenuItem, Me.最酷网ToolStripMenuItem, Me.兔展ToolStripMenuItem, Me.ToolStripSeparator17, Me.Mugeda云动画制作ToolStripMenuItem, Me.串串出图快手ToolStripMenuItem, Me.ToolStripSeparator30, Me.PP匠在线PPT转H5工具ToolStripMenuItem})
        Me.H5无码在线制作.Name = "H5无码在线制作"
        Me.H5无码在线制作.Size = New System.Drawing.Size(184, 22)
        Me.H5无码在线制作.Text = "H5场景及动画"
        '
        'H5特效全鉴ToolStripMenuItem
        '
        Me.H5特效全鉴ToolStripMenuItem.Name = "H5特效全鉴ToolStripMenuItem"
        Me.H5特效全鉴ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.H5特效全鉴ToolStripMenuItem.Text = "H5特效全览"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(233, 6)
        '
        '点点客海报ToolStripMenuItem
        '
        Me.点点客海报ToolStripMenuItem.Name = "点点客海报ToolStripMenuItem"
        Me.点点客海报ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.点点客海报ToolStripMenuItem.Text = "点点客海报"
        '
        '初页ToolStripMenuItem
        '
        Me.初页ToolStripMenuItem.Name = "初页ToolStripMenuItem"
        Me.初页ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.初页ToolStripMenuItem.Text = "初页"
        '
        '秀米秀制作ToolStripMenuItem
        '
        Me.秀米秀制作ToolStripMenuItem.Name = "秀米秀制作ToolStripMenuItem"
        Me.秀米秀制作ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.秀米秀制作ToolStripMenuItem.Text = "秀米秀制作"
        '
        '易企秀ToolStripMenuItem
        '
        Me.易企秀ToolStripMenuItem.Name = "易企秀ToolStripMenuItem"
        Me.易企秀ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.易企秀ToolStripMenuItem.Text = "易企秀"
        '
        '意派epud360ToolStripMenuItem
        '
        Me.意派epud360ToolStripMenuItem.Name = "意派epud360ToolStripMenuItem"
        Me.意派epud360ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.意派epud360ToolStripMenuItem.Text = "意派epud360"
        '
        '易传单ToolStripMenuItem
        '
        Me.易传单ToolStripMenuItem.Name = "易传单ToolStripMenuItem"
        Me.易传单ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.易传单ToolStripMenuItem.Text = "易传单"
        '
        'Vxplo互动大师ToolStripMenuItem
        '
        Me.Vxplo互动大师ToolStripMenuItem.Name = "Vxplo互动大师ToolStripMenuItem"
        Me.Vxplo互动大师ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Vxplo互动大师ToolStripMenuItem.Text = "iH5"
        '
        '搜狐快站ToolStripMenuItem
        '
        Me.搜狐快站ToolStripMenuItem.Name = "搜狐快站ToolStripMenuItem"
        Me.搜狐快站ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.搜狐快站ToolStripMenuItem.Text = "搜狐快站"
        '
        'WixToolStripMenuItem
        '
        Me.WixToolStripMenuItem.Name = "WixToolStripMenuItem"
        Me.WixToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.WixToolStripMenuItem.Text = "Wix"
        '
        'MAKAToolStripMenuItem
        '
        Me.MAKAToolStripMenuItem.Name = "MAKAToolStripMenuItem"
        Me.MAKAToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MAKAToolStripMenuItem.Text = "MAKA"
        '
        'FroontToolStripMenuItem
        '
        Me.FroontToolStripMenuItem.Name = "FroontToolStripMenuItem"
        Me.FroontToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FroontToolStripMenuItem.Text = "Froont"
        '
        '云来ToolStripMenuItem
        '
        Me.云来ToolStripMenuItem.Name = "云来ToolStripMenuItem"
        Me.云来ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.云来ToolStripMenuItem.Text = "云来"
        '
        '最酷网ToolStripMenuItem
        '
        Me.最酷网ToolStripMenuItem.Name = "最酷网ToolStripMenuItem"
        Me.最酷网ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.最酷网ToolStripMenuItem.Text = "最酷网"
        '
        '兔展ToolStripMenuItem
        '
        Me.兔展ToolStripMenuItem.Name = "兔展ToolStripMenuItem"
        Me.兔展ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.兔展ToolStripMenuItem.Text = "兔展"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(233, 6)
        '
        'Mugeda云动画制作ToolStripMenuItem
        '
        Me.Mugeda云动画制作ToolStripMenuItem.Name = "Mugeda云动画制作ToolStripMenuItem"
        Me.Mugeda云动画制作ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Mugeda云动画制作ToolStripMenuItem.Text = "Mugeda云动画制作"
        Me.Mugeda云动画制作ToolStripMenuItem.ToolTipText = "专业级HTML5交互动画内容制作云平台，拥有业界最为强大的动画" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "编辑能力和最为自由的创作空间。UI是仿flash的，操作起来很方便。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（免费版制作数量有限）"
        '
        '串串出图快手ToolStripMenuItem
        '
        Me.串串出图快手ToolStripMenuItem.Name = "串串出图快手ToolStripMenuItem"
        Me.串串出图快手ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.串串出图快手ToolStripMenuItem.Text = "串串出图快手（H5动画制作）"
        Me.串串出图快手ToolStripMenuItem.ToolTipText = "在线轻松制作H5动态广告，电商运维、新媒体运营营销工具（目前免费）"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(233, 6)
        '
        'PP匠在线PPT转H5工具ToolStripMenuItem
        '
        Me.PP匠在线PPT转H5工具ToolStripMenuItem.Name = "PP匠在线PPT转H5工具ToolStripMenuItem"
        Me.PP匠在线PPT转H5工具ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PP匠在线PPT转H5工具ToolStripMenuItem.Text = "PP匠在线PPT转H5工具"
        Me.PP匠在线PPT转H5工具ToolStripMenuItem.ToolTipText = "PP匠是一个支持在线将做好的幻灯片演示转换为 HTML5 动画，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "并保留原有的演示格式，包括动画、渐变、超链接、嵌入的音视" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "频及样式等。让你不必借助复杂的软件即可轻松完成HTML5移动" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "端的展示。"
        '
        'UI工具ToolStripMenuItem
        '
        Me.UI工具ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.墨刀在线原型工具ToolStripMenuItem, Me.ProcessOn交互原型工具ToolStripMenuItem, Me.标你妹啊UI设计自动标注工具ToolStripMenuItem, Me.TowerimToolStripMenuItem, Me.ToolStripSeparator22, Me.WordPress主题侦测器ToolStripMenuItem, Me.Fur多网址打包服务ToolStripMenuItem, Me.在线生成favicon图标ToolStripMenuItem, Me.在线批量压缩PNG图片ToolStripMenuItem, Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem, Me.创客贴图形设计工具ToolStripMenuItem})
        Me.UI工具ToolStripMenuItem.Name = "UI工具ToolStripMenuItem"
        Me.UI工具ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.UI工具ToolStripMenuItem.Text = "网页/UI设计工具"
        '
        '墨刀在线原型工具ToolStripMenuItem
        '
        Me.墨刀在线原型工具ToolStripMenuItem.Name = "墨刀在线原型工具ToolStripMenuItem"
        Me.墨刀在线原型工具ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.墨刀在线原型工具ToolStripMenuItem.Text = "墨刀-在线原型工具"
        Me.墨刀在线原型工具ToolStripMenuItem.ToolTipText = "在线移动应用原型工具，旨在帮助产品经理及UI/UX设计师快速构建" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移动应用产品原型，并及时与团队内其他成员分享和讨论。"
        '
        'ProcessOn交互原型工具ToolStripMenuItem
        '
        Me.ProcessOn交互原型工具ToolStripMenuItem.Name = "ProcessOn交互原型工具ToolStripMenuItem"
        Me.ProcessOn交互原型工具ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ProcessOn交互原型工具ToolStripMenuItem.Text = "ProcessOn-免费流程作图工具"
        Me.ProcessOn交互原型工具ToolStripMenuItem.ToolTipText = "ProcessOn专注于流程管理领域，利用互联网技术颠覆了人们画流程的方法习惯，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "继而使商业用户获得比传统模式更高的效率和持续价值，改善人们对流程图的创作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "过程。创作者可以安全的邀请企业内同事或外部伙伴即时、协作的完成流程梳理，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "这意味着跨部门的流程梳理、优化和确认可以即刻完成。"
        '
        '标你妹啊UI设计自动标注工具ToolStripMenuItem
        '
        Me.标你妹啊UI设计自动标注工具ToolStripMenuItem.Name = "标你妹啊UI设计自动标注工具ToolStripMenuItem"
        Me.标你妹啊UI设计自动标注工具ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.标你妹啊UI设计自动标注工具ToolStripMenuItem.Text = "标你妹啊—UI设计自动标注工具"
        Me.标你妹啊UI设计自动标注工具ToolStripMenuItem.ToolTipText = "免费的UI界面设计自动标注工具。云端，无需下载客户端。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一键自动分析并生成标注数据。"
        '
        'TowerimToolStripMenuItem
        '
        Me.TowerimToolStripMenuItem.Name = "TowerimToolStripMenuItem"
        Me.TowerimToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.TowerimToolStripMenuItem.Text = "Tower.im在线项目协同工具"
        Me.TowerimToolStripMenuItem.ToolTipText = "在线项目协同工具，可以作为项目管理工具，KPI评估工具，还可以用来做个人GTD"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(260, 6)
        '
        'WordPress主题侦测器ToolStripMenuItem
        '
        Me.WordPress主题侦测器ToolStripMenuItem.Name = "WordPress主题侦测器ToolStripMenuItem"
        Me.WordPress主题侦测器ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.WordPress主题侦测器ToolStripMenuItem.Text = "WordPress主题侦测器"
        Me.WordPress主题侦测器ToolStripMenuItem.ToolTipText = "它可以在线分析出任何Wordpress博客的主题信息及下载地址。"
        '
        'Fur多网址打包服务ToolStripMenuItem
        '
        Me.Fur多网址打包服务ToolStripMenuItem.Name = "Fur多网址打包服务ToolStripMenuItem"
        Me.Fur多网址打包服务ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.Fur多网址打包服务ToolStripMenuItem.Text = "fur-多网址打包服务"
        Me.Fur多网址打包服务ToolStripMenuItem.ToolTipText = "可以将多个链接打包成一个短网址，打开这个地址的朋友可以同时看到打包的N多网址。"
        '
        '在线生成favicon图标ToolStripMenuItem
        '
        Me.在线生成favicon图标ToolStripMenuItem.Name = "在线生成favicon图标ToolStripMenuItem"
        Me.在线生成favicon图标ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.在线生成favicon图标ToolStripMenuItem.Text = "在线生成favicon图标"
        Me.在线生成favicon图标ToolStripMenuItem.ToolTipText = "上传一张你设计好的图片，网站就会生成一个ico格式的文件。"
        '
        '在线批量压缩PNG图片ToolStripMenuItem
        '
        Me.在线批量压缩PNG图片ToolStripMenuItem.Name = "在线批量压缩PNG图片ToolStripMenuItem"
        Me.在线批量压缩PNG图片ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.在线批量压缩PNG图片ToolStripMenuItem.Text = "在线批量压缩PNG图片"
        Me.在线批量压缩PNG图片ToolStripMenuItem.ToolTipText = "可以在线批量压缩PNG图片，高达70%的压缩率。"
        '
        'DCloudHBuilderHTML5开发工具ToolStripMenuItem
        '
        Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem.Name = "DCloudHBuilderHTML5开发工具ToolStripMenuItem"
        Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem.Text = "DCloudHBuilder-HTML5开发工具"
        Me.DCloudHBuilderHTML5开发工具ToolStripMenuItem.ToolTipText = "DCloudHBuilder是基于HTML5开发工具是当前最快的HTML开发工具，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "强大的代码助手帮你快速完成开发，最全的语法库和浏览器兼容性数据" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "让浏览器碎片化不再头痛，DCloud 还提供云端打包服务，可以让开发者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "直接在云端生成 .ipa 或 .apk 安装包供部署调试。"
        '
        '创客贴图形设计工具ToolStripMenuItem
        '
        Me.创客贴图形设计工具ToolStripMenuItem.Name = "创客贴图形设计工具ToolStripMenuItem"
        Me.创客贴图形设计工具ToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.创客贴图形设计工具ToolStripMenuItem.Text = "创客贴图形设计工具"
        Me.创客贴图形设计工具ToolStripMenuItem.ToolTipText = "创客贴是一个在线版简单易用、功能强大的线上图形设计工具，用户可使用平台提供" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的大量的图片、模板等设计元素，通过简单的拖拉拽设计出精美的海报、邀请函、ppt、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "信息图、名片等。"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(181, 6)
        '
        '图片在线处理
        '
        Me.图片在线处理.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线美图秀秀ToolStripMenuItem, Me.Camera360在线图片处理ToolStripMenuItem, Me.ToolStripSeparator29, Me.Polarr泼辣修图ToolStripMenuItem, Me.图片美化ToolStripMenuItem, Me.图片处理PSToolStripMenuItem, Me.批量图片处理ToolStripMenuItem, Me.ToolStripSeparator6, Me.批量加水印ToolStripMenuItem, Me.ToolStripSeparator7, Me.FotoJet创意照片拼图ToolStripMenuItem, Me.Picfull在线合成特效照片ToolStripMenuItem, Me.PhotoMontage照片物资ToolStripMenuItem, Me.IPiccyToolStripMenuItem, Me.快速制作老照片日本的神器ToolStripMenuItem, Me.把脸贴到别人头上ToolStripMenuItem, Me.照片变卡通ToolStripMenuItem, Me.ToolStripSeparator8, Me.图片格式转换ToolStripMenuItem, Me.人脸拼图ToolStripMenuItem, Me.ToolStripSeparator18, Me.图片去背景ToolStripMenuItem, Me.抠图魔法神器ToolStripMenuItem, Me.ToolStripSeparator21, Me.完美在线无损图片压缩ToolStripMenuItem})
        Me.图片在线处理.Name = "图片在线处理"
        Me.图片在线处理.Size = New System.Drawing.Size(184, 22)
        Me.图片在线处理.Text = "图片在线处理"
        '
        '在线美图秀秀ToolStripMenuItem
        '
        Me.在线美图秀秀ToolStripMenuItem.Name = "在线美图秀秀ToolStripMenuItem"
        Me.在线美图秀秀ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.在线美图秀秀ToolStripMenuItem.Text = "在线美图秀秀"
        Me.在线美图秀秀ToolStripMenuItem.ToolTipText = "美图秀秀的图片处理功能基本上做设计的人都知道，这是网页版，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "功能一样丰富，速度也快，在线工具就是好，省掉了不少硬盘空间。"
        '
        'Camera360在线图片处理ToolStripMenuItem
        '
        Me.Camera360在线图片处理ToolStripMenuItem.Name = "Camera360在线图片处理ToolStripMenuItem"
        Me.Camera360在线图片处理ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.Camera360在线图片处理ToolStripMenuItem.Text = "Camera360在线图片处理"
        Me.Camera360在线图片处理ToolStripMenuItem.ToolTipText = "Camera360创办的在线网站版图片处理工具，将产品从手机延伸到电脑；主打图片处理工具，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "功能包括用户常用的剪裁、效果等，用户 可以旋转、剪裁、风景美化、校正、人像美肤等;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "而在" & Global.Microsoft.VisualBasic.ChrW(34) & "特效" & Global.Microsoft.VisualBasic.ChrW(34) & "这块，则把Camera360上很多滤镜效果移到了这里，针对风景、人像、美食、夜景、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "艺术等 素材提供了多种滤镜效果。"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(325, 6)
        '
        'Polarr泼辣修图ToolStripMenuItem
        '
        Me.Polarr泼辣修图ToolStripMenuItem.Name = "Polarr泼辣修图ToolStripMenuItem"
        Me.Polarr泼辣修图ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.Polarr泼辣修图ToolStripMenuItem.Text = "Polarr泼辣修图"
        Me.Polarr泼辣修图ToolStripMenuItem.ToolTipText = "在线智能图片处理工具是由一群年轻的程序员和摄影师们组建的，目的是打造专业级的图片处理引擎，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通过该工具来创作最佳的图片效果，让你拍摄的图片拥有独特的艺术风格。"
        '
        '图片美化ToolStripMenuItem
        '
        Me.图片美化ToolStripMenuItem.Name = "图片美化ToolStripMenuItem"
        Me.图片美化ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.图片美化ToolStripMenuItem.Text = "图片简单编辑器"
        Me.图片美化ToolStripMenuItem.ToolTipText = "能对图片进行简单的自动优化、亮度对比度调整、色调饱和度、色阶曲线、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "图片尺寸、图片旋转翻转、裁切、除皱、锐化、增色、增白、去红眼等操作。"
        '
        '图片处理PSToolStripMenuItem
        '
        Me.图片处理PSToolStripMenuItem.Name = "图片处理PSToolStripMenuItem"
        Me.图片处理PSToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.图片处理PSToolStripMenuItem.Text = "图片处理PS（有大部分PS功能）"
        Me.图片处理PSToolStripMenuItem.ToolTipText = "能完成大部分PS软件的图片处理功能。出门没带PS，基本上用这个" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可以搞定大部分工作了，只是速度肯定跟本机安装的没法比的。"
        '
        '批量图片处理ToolStripMenuItem
        '
        Me.批量图片处理ToolStripMenuItem.Name = "批量图片处理ToolStripMenuItem"
        Me.批量图片处理ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.批量图片处理ToolStripMenuItem.Text = "批量图片处理(批量改格式、改大小 、加水印等)"
        Me.批量图片处理ToolStripMenuItem.ToolTipText = "可以批量图片处理，可以批量修改图片格式、批量图片格式转换、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "批量图片添加文字、批量图片添加水印、批量修改图片大小、批量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "图片变黑白、反色、老照片等。"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(325, 6)
        '
        '批量加水印ToolStripMenuItem
        '
        Me.批量加水印ToolStripMenuItem.Name = "批量加水印ToolStripMenuItem"
        Me.批量加水印ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.批量加水印ToolStripMenuItem.Text = "批量加水印（只能加文字水印）"
        Me.批量加水印ToolStripMenuItem.ToolTipText = "最多支持上传1000张图片，貌似仅支持添加文字水印。"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(325, 6)
        '
        'FotoJet创意照片拼图ToolStripMenuItem
        '
        Me.FotoJet创意照片拼图ToolStripMenuItem.Name = "FotoJet创意照片拼图ToolStripMenuItem"
        Me.FotoJet创意照片拼图ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.FotoJet创意照片拼图ToolStripMenuItem.Text = "FotoJet-创意照片拼图"
        Me.FotoJet创意照片拼图ToolStripMenuItem.ToolTipText = "使用FotoJet，您可以自由地编辑美化您的照片拼图。"
        '
        'Picfull在线合成特效照片ToolStripMenuItem
        '
        Me.Picfull在线合成特效照片ToolStripMenuItem.Name = "Picfull在线合成特效照片ToolStripMenuItem"
        Me.Picfull在线合成特效照片ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.Picfull在线合成特效照片ToolStripMenuItem.Text = "Picfull在线合成特效照片"
        Me.Picfull在线合成特效照片ToolStripMenuItem.ToolTipText = "很简单的在线照片特效处理工具，各种常用的模糊、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "素描、怀旧、双色等效果一应具全。"
        '
        'PhotoMontage照片物资ToolStripMenuItem
        '
        Me.PhotoMontage照片物资ToolStripMenuItem.Name = "PhotoMontage照片物资ToolStripMenuItem"
        Me.PhotoMontage照片物资ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.PhotoMontage照片物资ToolStripMenuItem.Text = "photo montage照片特效"
        Me.PhotoMontage照片物资ToolStripMenuItem.ToolTipText = "包括蒙太奇合成、变脸、图片装饰、抠图等功能。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（访问有点慢）"
        '
        'IPiccyToolStripMenuItem
        '
        Me.IPiccyToolStripMenuItem.Name = "IPiccyToolStripMenuItem"
        Me.IPiccyToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.IPiccyToolStripMenuItem.Text = "iPiccy多功能图片编辑器"
        Me.IPiccyToolStripMenuItem.ToolTipText = "网站包括图片常规修改、图片特效滤镜、在线绘画等功能于一身，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全程傻瓜式操作。"
        '
        '快速制作老照片日本的神器ToolStripMenuItem
        '
        Me.快速制作老照片日本的神器ToolStripMenuItem.Name = "快速制作老照片日本的神器ToolStripMenuItem"
        Me.快速制作老照片日本的神器ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.快速制作老照片日本的神器ToolStripMenuItem.Text = "快速制作老照片（日本的神器）"
        Me.快速制作老照片日本的神器ToolStripMenuItem.ToolTipText = "这是来自日本的网站，将图片智能处理成逼真的老照片效果，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "真的很老旧哦。处理完可下载。(有英文）"
        '
        '把脸贴到别人头上ToolStripMenuItem
        '
        Me.把脸贴到别人头上ToolStripMenuItem.Name = "把脸贴到别人头上ToolStripMenuItem"
        Me.把脸贴到别人头上ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.把脸贴到别人头上ToolStripMenuItem.Text = "把脸贴到别人头上（照片蒙太奇）"
        Me.把脸贴到别人头上ToolStripMenuItem.ToolTipText = "可以在线用蒙太奇效果合成上传的图片，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "模板超多，操作简单，完美支持中文。"
        '
        '照片变卡通ToolStripMenuItem
        '
        Me.照片变卡通ToolStripMenuItem.Name = "照片变卡通ToolStripMenuItem"
        Me.照片变卡通ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.照片变卡通ToolStripMenuItem.Text = "照片变卡通(日本的，6种风格）"
        Me.照片变卡通ToolStripMenuItem.ToolTipText = "来自日本的技术，上传的文件有限制，仅限500KB以内图片，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "格式jpg或png，最大输出为500X500，6种卡通风格供选。"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(325, 6)
        '
        '图片格式转换ToolStripMenuItem
        '
        Me.图片格式转换ToolStripMenuItem.Name = "图片格式转换ToolStripMenuItem"
        Me.图片格式转换ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.图片格式转换ToolStripMenuItem.Text = "图片格式转换（jpg/gif/bmp/png)"
        Me.图片格式转换ToolStripMenuItem.ToolTipText = "我拉网里的工具，支持jpg/gif/png/bmp格式转换。"
        '
        '人脸拼图ToolStripMenuItem
        '
        Me.人脸拼图ToolStripMenuItem.Name = "人脸拼图ToolStripMenuItem"
        Me.人脸拼图ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.人脸拼图ToolStripMenuItem.Text = "人脸拼图（刑侦专用）"
        Me.人脸拼图ToolStripMenuItem.ToolTipText = "比较好玩的工具，收集了很多人脸部五官、头发等，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通过组合及拉伸缩放变成不同的人物形象。"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(325, 6)
        '
        '图片去背景ToolStripMenuItem
        '
        Me.图片去背景ToolStripMenuItem.Name = "图片去背景ToolStripMenuItem"
        Me.图片去背景ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.图片去背景ToolStripMenuItem.Text = "图片去背景"
        Me.图片去背景ToolStripMenuItem.ToolTipText = "在线版的图片去背景工具，支持上传任何图片进行抠图去背景，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "无需用户进行复杂的操作即可将纯色背景的图片转换为背景透" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "明的图片，支持IE9+,或者谷歌,火狐,360,搜狗等浏览器。"
        '
        '抠图魔法神器ToolStripMenuItem
        '
        Me.抠图魔法神器ToolStripMenuItem.Name = "抠图魔法神器ToolStripMenuItem"
        Me.抠图魔法神器ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.抠图魔法神器ToolStripMenuItem.Text = "抠图魔法神器"
        Me.抠图魔法神器ToolStripMenuItem.ToolTipText = "非常好用的在线抠图工具。可以在线超简单的进行智能抠图，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "操作类似PS里的抽出滤镜，不同的是它更智能化。"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(325, 6)
        '
        '完美在线无损图片压缩ToolStripMenuItem
        '
        Me.完美在线无损图片压缩ToolStripMenuItem.Name = "完美在线无损图片压缩ToolStripMenuItem"
        Me.完美在线无损图片压缩ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.完美在线无损图片压缩ToolStripMenuItem.Text = "Web Resizer图片无损压缩"
        Me.完美在线无损图片压缩ToolStripMenuItem.ToolTipText = "在不损伤图片质量的情况下将图片体积缩小。"
        '
        '艺术字生成
        '
        Me.艺术字生成.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.在线书法字生成ToolStripMenuItem, Me.各种字体生成ToolStripMenuItem, Me.在线书法字转换ToolStripMenuItem, Me.字体下载大全ToolStripMenuItem})
        Me.艺术字生成.Name = "艺术字生成"
        Me.艺术字生成.Size = New System.Drawing.Size(184, 22)
        Me.艺术字生成.Text = "艺术字生成"
        '
        '在线书法字生成ToolStripMenuItem
        '
        Me.在线书法字生成ToolStripMenuItem.Name = "在线书法字生成ToolStripMenuItem"
        Me.在线书法字生成ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.在线书法字生成ToolStripMenuItem.Text = "在线书法字生成（支持单字，可导出SVG矢量）"
        Me.在线书法字生成ToolStripMenuItem.ToolTipText = "输入一个字，能生成众多国内书法名家的书法字体，并可保存成矢量SVG格式或PNG格式。"
        '
        '各种字体生成ToolStripMenuItem
        '
        Me.各种字体生成ToolStripMenuItem.Name = "各种字体生成ToolStripMenuItem"
        Me.各种字体生成ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.各种字体生成ToolStripMenuItem.Text = "各种艺术字体生成（非书法字）"
        Me.各种字体生成ToolStripMenuItem.ToolTipText = "这个功能适合不想在电脑上安装艺术字体的设友，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "输入若干字，生成各种字库中的有艺术风格的字体。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（这里的艺术字不是名家书法的那种艺术字）"
        '
        '在线书法字转换ToolStripMenuItem
        '
        Me.在线书法字转换ToolStripMenuItem.Name = "在线书法字转换ToolStripMenuItem"
        Me.在线书法字转换ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.在线书法字转换ToolStripMenuItem.Text = "名家书法字（多字输入，另存图片）"
        Me.在线书法字转换ToolStripMenuItem.ToolTipText = "生成如毛体、邓体等古今中国名家书法54种书法字体。支持多字输入生成，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支持字体设置大小，通过右键另存为图片可将字体保存。"
        '
        '字体下载大全ToolStripMenuItem
        '
        Me.字体下载大全ToolStripMenuItem.Name = "字体下载大全ToolStripMenuItem"
        Me.字体下载大全ToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.字体下载大全ToolStripMenuItem.Text = "字体下载大全（打包下载）"
        Me.字体下载大全ToolStripMenuItem.ToolTipText = "最全的字体下载目录，可打包下载，也可单独下载。"
        '
        '涂鸦画板
        '
        Me.涂鸦画板.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SketchBook在线画图ToolStripMenuItem, Me.在线涂鸦国内ToolStripMenuItem, Me.在线绘画神器ToolStripMenuItem, Me.ToolStripSeparator20, Me.茶绘君多人在线绘图协作工具ToolStripMenuItem, Me.白板讨论工具ToolStripMenuItem, Me.ToolStripSeparator9, Me.暴走漫画DIYToolStripMenuItem})
        Me.涂鸦画板.Name = "涂鸦画板"
        Me.涂鸦画板.Size = New System.Drawing.Size(184, 22)
        Me.涂鸦画板.Text = "在线绘图涂鸦"
        '
        'SketchBook在线画图ToolStripMenuItem
        '
        Me.SketchBook在线画图ToolStripMenuItem.Name = "SketchBook在线画图ToolStripMenuItem"
        Me.SketchBook在线画图ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.SketchBook在线画图ToolStripMenuItem.Text = "SketchBook在线画图"
        Me.SketchBook在线画图ToolStripMenuItem.ToolTipText = "Autodesk推出的一个很专业的在线绘画工具，同时支持鼠标、手写板操作，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "专业级的笔刷效果可以让懂绘画的朋友玩得游刃有余，不懂绘画的同学也不" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要急，网站支持图片上传并转换为素描风格。(此站好像有时会被劫持)"
        '
        '在线涂鸦国内ToolStripMenuItem
        '
        Me.在线涂鸦国内ToolStripMenuItem.Name = "在线涂鸦国内ToolStripMenuItem"
        Me.在线涂鸦国内ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.在线涂鸦国内ToolStripMenuItem.Text = "功能丰富的在线涂鸦"
        Me.在线涂鸦国内ToolStripMenuItem.ToolTipText = "功能较丰富的国内涂鸦画板，笔触较多，画布规格可自定义，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支持图层操作，还有填充工具、橡皮擦工具、吸管。可全屏" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "绘画，并可插入图片进行蒙版描绘。"
        '
        '在线绘画神器ToolStripMenuItem
        '
        Me.在线绘画神器ToolStripMenuItem.Name = "在线绘画神器ToolStripMenuItem"
        Me.在线绘画神器ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.在线绘画神器ToolStripMenuItem.Text = "17HuaHua在线手绘画画"
        Me.在线绘画神器ToolStripMenuItem.ToolTipText = "17HuaHua是一款易于使用的在线手绘软件，支持在线播放绘画过程，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "专注于自然画笔的研发，拥有海量的手绘教程和画画作品，是学习绘" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画的必备工具之一。"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(229, 6)
        '
        '茶绘君多人在线绘图协作工具ToolStripMenuItem
        '
        Me.茶绘君多人在线绘图协作工具ToolStripMenuItem.Name = "茶绘君多人在线绘图协作工具ToolStripMenuItem"
        Me.茶绘君多人在线绘图协作工具ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.茶绘君多人在线绘图协作工具ToolStripMenuItem.Text = "茶绘君多人在线绘图协作工具"
        Me.茶绘君多人在线绘图协作工具ToolStripMenuItem.ToolTipText = "茶绘君是一款能让你和你的朋友一起在线上绘画、享受创作的软件！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "实时同步显示绘画结果，支持多图层，可房间内聊天，最多支持8人" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在一个房间画画。"
        '
        '白板讨论工具ToolStripMenuItem
        '
        Me.白板讨论工具ToolStripMenuItem.Name = "白板讨论工具ToolStripMenuItem"
        Me.白板讨论工具ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.白板讨论工具ToolStripMenuItem.Text = "白板-设计讨论工具"
        Me.白板讨论工具ToolStripMenuItem.ToolTipText = "一款设计文件实时讨论工具。为设计师提供一个更好的方式将设计展示给团队，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以原地作标记的方式与团队进行实时讨论。"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(229, 6)
        '
        '暴走漫画DIYToolStripMenuItem
        '
        Me.暴走漫画DIYToolStripMenuItem.Name = "暴走漫画DIYToolStripMenuItem"
        Me.暴走漫画DIYToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.暴走漫画DIYToolStripMenuItem.Text = "暴走漫画DIY"
        '
        '在线背景生成
        '
        Me.在线背景生成.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图案背景生成ToolStripMenuItem, Me.布纹背景生成ToolStripMenuItem, Me.条纹背景生成ToolStripMenuItem, Me.多边形背景生成ToolStripMenuItem, Me.ToolStripSeparator10, Me.多边形图片生成ToolStripMenuItem, Me.条纹图案生成器ToolStripMenuItem})
        Me.在线背景生成.Name = "在线背景生成"
        Me.在线背景生成.Size = New System.Drawing.Size(184, 22)
        Me.在线背景生成.Text = "背景图案生成"
        '
        '图案背景生成ToolStripMenuItem
        '
        Me.图案背景生成ToolStripMenuItem.Name = "图案背景生成ToolStripMenuItem"
        Me.图案背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.图案背景生成ToolStripMenuItem.Text = "图案背景生成"
        '
        '布纹背景生成ToolStripMenuItem
        '
        Me.布纹背景生成ToolStripMenuItem.Name = "布纹背景生成ToolStripMenuItem"
        Me.布纹背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.布纹背景生成ToolStripMenuItem.Text = "布纹背景生成"
        '
        '条纹背景生成ToolStripMenuItem
        '
        Me.条纹背景生成ToolStripMenuItem.Name = "条纹背景生成ToolStripMenuItem"
        Me.条纹背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.条纹背景生成ToolStripMenuItem.Text = "条纹背景生成"
        '
        '多边形背景生成ToolStripMenuItem
        '
        Me.多边形背景生成ToolStripMenuItem.Name = "多边形背景生成ToolStripMenuItem"
        Me.多边形背景生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.多边形背景生成ToolStripMenuItem.Text = "多边形背景生成"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(157, 6)
        '
        '多边形图片生成ToolStripMenuItem
        '
        Me.多边形图片生成ToolStripMenuItem.Name = "多边形图片生成ToolStripMenuItem"
        Me.多边形图片生成ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.多边形图片生成ToolStripMenuItem.Text = "多边形图片生成"
        '
        '条纹图案生成器ToolStripMenuItem
        '
        Me.条纹图案生成器ToolStripMenuItem.Name = "条纹图案生成器ToolStripMenuItem"
        Me.条纹图案生成器ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.条纹图案生成器ToolStripMenuItem.Text = "条纹图案生成器"
        Me.条纹图案生成器ToolStripMenuItem.ToolTipText = "Patternizer可以在线生成几乎所有样式的条纹图片。"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(181, 6)
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem, Me.多平台在线AutoCAD编辑器ToolStripMenuItem, Me.Sketchfab在线3D模型展示工具ToolStripMenuItem, Me.D模模搭ToolStripMenuItem, Me.ToolStripSeparator23, Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem, Me.酷家乐3D云设计室内效果图ToolStripMenuItem, Me.爱福窝家装云设计ToolStripMenuItem, Me.三维家3D云设计ToolStripMenuItem, Me.ToolStripSeparator24, Me.魔猴网在线3DToolStripMenuItem, Me.Aau全球3D打印360度服务平台ToolStripMenuItem})
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DToolStripMenuItem.Text = "3D设计在线工具"
        '
        'Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem
        '
        Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem.Name = "Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem"
        Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem.Text = "Smoothie 3D全免费在线3D栅格建模软件"
        Me.Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem.ToolTipText = "使用用户从一张照片上勾勒出来的部分作为基础数据生成3D模型，并使其与背景分离。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "这种直观的方式给人的感觉更像描摹，而不是3D CAD软件中常见的复杂指令。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能够不费多大的事就能创建一个说得过去的3D模型。"
        '
        '多平台在线AutoCAD编辑器ToolStripMenuItem
        '
        Me.多平台在线AutoCAD编辑器ToolStripMenuItem.Name = "多平台在线AutoCAD编辑器ToolStripMenuItem"
        Me.多平台在线AutoCAD编辑器ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.多平台在线AutoCAD编辑器ToolStripMenuItem.Text = "多平台在线AutoCAD编辑器"
        Me.多平台在线AutoCAD编辑器ToolStripMenuItem.ToolTipText = "它是一个无客户端、无插件就可以编辑DWG文档的在线工具。"
        '
        'Sketchfab在线3D模型展示工具ToolStripMenuItem
        '
        Me.Sketchfab在线3D模型展示工具ToolStripMenuItem.Name = "Sketchfab在线3D模型展示工具ToolStripMenuItem"
        Me.Sketchfab在线3D模型展示工具ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.Sketchfab在线3D模型展示工具ToolStripMenuItem.Text = "Sketchfab 在线3D模型展示工具"
        Me.Sketchfab在线3D模型展示工具ToolStripMenuItem.ToolTipText = "可以上传自己的模型,360度在线展示。 还可以代码分享嵌入到任何地方," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "功能简便实用。 也下载别人的模型,3D打印。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "唯一缺憾就是访问速度有些慢。"
        '
        'D模模搭ToolStripMenuItem
        '
        Me.D模模搭ToolStripMenuItem.Name = "D模模搭ToolStripMenuItem"
        Me.D模模搭ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.D模模搭ToolStripMenuItem.Text = "3D模模搭-3D场景搭建工具"
        Me.D模模搭ToolStripMenuItem.ToolTipText = "简单、好用、免费的3D场景搭建工具。一起模模搭,人人都会用3D,随心所欲,搭你想搭，可以搭建出你心中所想的场景"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(315, 6)
        '
        'Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem
        '
        Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem.Name = "Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem"
        Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem.Text = "Planoplan—免费虚拟房间设计的3D房间设计"
        Me.Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem.ToolTipText = "新型三维房间设计工具,允许你在线创建平面图和内饰。免费在线设计你的房间。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "有了Planoplan,你可以获得房间、家具和装饰的简便的三维可视化景象。"
        '
        '酷家乐3D云设计室内效果图ToolStripMenuItem
        '
        Me.酷家乐3D云设计室内效果图ToolStripMenuItem.Name = "酷家乐3D云设计室内效果图ToolStripMenuItem"
        Me.酷家乐3D云设计室内效果图ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.酷家乐3D云设计室内效果图ToolStripMenuItem.Text = "酷家乐3D云设计（室内效果图）"
        Me.酷家乐3D云设计室内效果图ToolStripMenuItem.ToolTipText = "让你5分钟完成一份设计方案 ，10秒钟产出高清效果图。"
        '
        '爱福窝家装云设计ToolStripMenuItem
        '
        Me.爱福窝家装云设计ToolStripMenuItem.Name = "爱福窝家装云设计ToolStripMenuItem"
        Me.爱福窝家装云设计ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.爱福窝家装云设计ToolStripMenuItem.Text = "爱福窝家装云设计"
        Me.爱福窝家装云设计ToolStripMenuItem.ToolTipText = "免费装修三维户型图设计软件,爱福窝3D云渲染引擎专利技术,8秒出高清效果图。"
        '
        '三维家3D云设计ToolStripMenuItem
        '
        Me.三维家3D云设计ToolStripMenuItem.Name = "三维家3D云设计ToolStripMenuItem"
        Me.三维家3D云设计ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.三维家3D云设计ToolStripMenuItem.Text = "三维家3D云设计"
        Me.三维家3D云设计ToolStripMenuItem.ToolTipText = "三维家云设计作为1分钟户型绘制、10分钟方案设计、3分钟渲染出高清720°全" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "景效果图的傻瓜式3D家装设计软件。"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(315, 6)
        '
        '魔猴网在线3DToolStripMenuItem
        '
        Me.魔猴网在线3DToolStripMenuItem.Name = "魔猴网在线3DToolStripMenuItem"
        Me.魔猴网在线3DToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.魔猴网在线3DToolStripMenuItem.Text = "魔猴网-在线3D打印云平台"
        '
        'Aau全球3D打印360度服务平台ToolStripMenuItem
        '
        Me.Aau全球3D打印360度服务平台ToolStripMenuItem.Name = "Aau全球3D打印360度服务平台ToolStripMenuItem"
        Me.Aau全球3D打印360度服务平台ToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.Aau全球3D打印360度服务平台ToolStripMenuItem.Text = "aau-全球3D打印360度服务平台"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(181, 6)
        '
        '各种字典辞典
        '
        Me.各种字典辞典.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.爱词霸ToolStripMenuItem, Me.ToolStripSeparator11, Me.汉典网ToolStripMenuItem, Me.综合辞典ToolStripMenuItem, Me.新华字典ToolStripMenuItem, Me.成语词典ToolStripMenuItem})
        Me.各种字典辞典.Name = "各种字典辞典"
        Me.各种字典辞典.Size = New System.Drawing.Size(184, 22)
        Me.各种字典辞典.Text = "各种字典辞典"
        '
        '爱词霸ToolStripMenuItem
        '
        Me.爱词霸ToolStripMenuItem.Name = "爱词霸ToolStripMenuItem"
        Me.爱词霸ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.爱词霸ToolStripMenuItem.Text = "爱词霸"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(145, 6)
        '
        '汉典网ToolStripMenuItem
        '
        Me.汉典网ToolStripMenuItem.Name = "汉典网ToolStripMenuItem"
        Me.汉典网ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.汉典网ToolStripMenuItem.Text = "汉典网"
        '
        '综合辞典ToolStripMenuItem
        '
        Me.综合辞典ToolStripMenuItem.Name = "综合辞典ToolStripMenuItem"
        Me.综合辞典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.综合辞典ToolStripMenuItem.Text = "中华在线词典"
        '
        '新华字典ToolStripMenuItem
        '
        Me.新华字典ToolStripMenuItem.Name = "新华字典ToolStripMenuItem"
        Me.新华字典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.新华字典ToolStripMenuItem.Text = "新华字典"
        '
        '成语词典ToolStripMenuItem
        '
        Me.成语词典ToolStripMenuItem.Name = "成语词典ToolStripMenuItem"
        Me.成语词典ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.成语词典ToolStripMenuItem.Text = "成语词典"
        '
        '格式转换及单位转换
        '
        Me.格式转换及单位转换.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PP匠在线PPT转H5工具ToolStripMenuItem1, Me.ToolStripSeparator28, Me.多功能在线文件格式转换ToolStripMenuItem, Me.常用文件格式转换大全ToolStripMenuItem, Me.OfficeConverter格式转换神器ToolStripMenuItem, Me.Word文档版本转换ToolStripMenuItem, Me.全能格式转换ToolStripMenuItem, Me.图片格式转换2ToolStripMenuItem1, Me.视频格式转换ToolStripMenuItem, Me.ToolStripSeparator27, Me.PDF转换2ToolStripMenuItem1, Me.PDF转换1ToolStripMenuItem, Me.PDF全能工具ToolStripMenuItem, Me.ToolStripSeparator25, Me.简繁体转换ToolStripMenuItem, Me.尺寸单位转换ToolStripMenuItem})
        Me.格式转换及单位转换.Name = "格式转换及单位转换"
        Me.格式转换及单位转换.Size = New System.Drawing.Size(184, 22)
        Me.格式转换及单位转换.Text = "格式转换及单位转换"
        '
        'PP匠在线PPT转H5工具ToolStripMenuItem1
        '
        Me.PP匠在线PPT转H5工具ToolStripMenuItem1.Name = "PP匠在线PPT转H5工具ToolStripMenuItem1"
        Me.PP匠在线PPT转H5工具ToolStripMenuItem1.Size = New System.Drawing.Size(400, 22)
        Me.PP匠在线PPT转H5工具ToolStripMenuItem1.Text = "PP匠在线PPT转H5工具"
        Me.PP匠在线PPT转H5工具ToolStripMenuItem1.ToolTipText = "PP匠是一个支持在线将做好的幻灯片演示转换为 HTML5 动画，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "并保留原有的演示格式，包括动画、渐变、超链接、嵌入的音视" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "频及样式等。让你不必借助复杂的软件即可轻松完成HTML5移动" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "端的展示。"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(397, 6)
        '
        '多功能在线文件格式转换ToolStripMenuItem
        '
        Me.多功能在线文件格式转换ToolStripMenuItem.Name = "多功能在线文件格式转换ToolStripMenuItem"
        Me.多功能在线文件格式转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.多功能在线文件格式转换ToolStripMenuItem.Text = "多功能在线文件格式转换（主要是办公及图片格式，有点慢）"
        Me.多功能在线文件格式转换ToolStripMenuItem.ToolTipText = "（国外，打开慢）可以在线阅读及转换PDF、DOC、DOCX、PPT、XLS、XLSX、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JPEG、GIF、BMP、PNG、PSD等多种格式，乃办公必备之网站。"
        '
        '常用文件格式转换大全ToolStripMenuItem
        '
        Me.常用文件格式转换大全ToolStripMenuItem.Name = "常用文件格式转换大全ToolStripMenuItem"
        Me.常用文件格式转换大全ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.常用文件格式转换大全ToolStripMenuItem.Text = "常用文件格式转换大全（中文，还有OCR功能）"
        Me.常用文件格式转换大全ToolStripMenuItem.ToolTipText = "集合了众多我们常用的文件格式互转工具，实时转换，操作便捷，多语言版本支持中文，甚至还能OCR文字识别。"
        '
        'OfficeConverter格式转换神器ToolStripMenuItem
        '
        Me.OfficeConverter格式转换神器ToolStripMenuItem.Name = "OfficeConverter格式转换神器ToolStripMenuItem"
        Me.OfficeConverter格式转换神器ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.OfficeConverter格式转换神器ToolStripMenuItem.Text = "Office Converter格式转换神器"
        Me.OfficeConverter格式转换神器ToolStripMenuItem.ToolTipText = "几乎可以在线转换所有我们常见的文件格式。"
        '
        'Word文档版本转换ToolStripMenuItem
        '
        Me.Word文档版本转换ToolStripMenuItem.Name = "Word文档版本转换ToolStripMenuItem"
        Me.Word文档版本转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.Word文档版本转换ToolStripMenuItem.Text = "Word文档版本转换(doc/docx互转)"
        Me.Word文档版本转换ToolStripMenuItem.ToolTipText = "非常实用之Word文档版本转换-DOCX to DOC"
        '
        '全能格式转换ToolStripMenuItem
        '
        Me.全能格式转换ToolStripMenuItem.Name = "全能格式转换ToolStripMenuItem"
        Me.全能格式转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.全能格式转换ToolStripMenuItem.Text = "全能格式转换(几乎所有文件格式都有）"
        Me.全能格式转换ToolStripMenuItem.ToolTipText = "（打开有点慢）支持的格式实在是太多了，多得不想列举。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "唯一不足是国外网站，打开速度确实有点慢。"
        '
        '图片格式转换2ToolStripMenuItem1
        '
        Me.图片格式转换2ToolStripMenuItem1.Name = "图片格式转换2ToolStripMenuItem1"
        Me.图片格式转换2ToolStripMenuItem1.Size = New System.Drawing.Size(400, 22)
        Me.图片格式转换2ToolStripMenuItem1.Text = "图片格式转换（jpg/gif/bmp/png)"
        Me.图片格式转换2ToolStripMenuItem1.ToolTipText = "我拉网里的工具，支持jpg/gif/png/bmp格式转换。"
        '
        '视频格式转换ToolStripMenuItem
        '
        Me.视频格式转换ToolStripMenuItem.Name = "视频格式转换ToolStripMenuItem"
        Me.视频格式转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.视频格式转换ToolStripMenuItem.Text = "视频格式转换"
        Me.视频格式转换ToolStripMenuItem.ToolTipText = "可以让你通过网站随时随地将视频格式转" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "换成你要的视频格式。"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(397, 6)
        '
        'PDF转换2ToolStripMenuItem1
        '
        Me.PDF转换2ToolStripMenuItem1.Name = "PDF转换2ToolStripMenuItem1"
        Me.PDF转换2ToolStripMenuItem1.Size = New System.Drawing.Size(400, 22)
        Me.PDF转换2ToolStripMenuItem1.Text = "PDF全能转换"
        Me.PDF转换2ToolStripMenuItem1.ToolTipText = "功能包括：PDF与Word互转、PDF与图片互转、PDF解密、添加水印、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PDF合并、删文字、内容替换、PDF分割、页面删除、页面提取、页面" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拼接、页面旋转、PDF剪切。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其它功能：Word转图片、Word转Html、Excel转Word、各种图片格" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "式转换。"
        '
        'PDF转换1ToolStripMenuItem
        '
        Me.PDF转换1ToolStripMenuItem.Name = "PDF转换1ToolStripMenuItem"
        Me.PDF转换1ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.PDF转换1ToolStripMenuItem.Text = "PDF转换大师（word\excel\ppt转PDF）"
        Me.PDF转换1ToolStripMenuItem.ToolTipText = "55.la里的工具之一，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "功能：PDF与word互转、excel转PDF、PPT转PDF"
        '
        'PDF全能工具ToolStripMenuItem
        '
        Me.PDF全能工具ToolStripMenuItem.Name = "PDF全能工具ToolStripMenuItem"
        Me.PDF全能工具ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.PDF全能工具ToolStripMenuItem.Text = "Smallpdf-PDF相关在线工具大全"
        Me.PDF全能工具ToolStripMenuItem.ToolTipText = "可以辅助我们合并、压缩、转换PDF等操作。"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(397, 6)
        '
        '简繁体转换ToolStripMenuItem
        '
        Me.简繁体转换ToolStripMenuItem.Name = "简繁体转换ToolStripMenuItem"
        Me.简繁体转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.简繁体转换ToolStripMenuItem.Text = "简繁体转换"
        '
        '尺寸单位转换ToolStripMenuItem
        '
        Me.尺寸单位转换ToolStripMenuItem.Name = "尺寸单位转换ToolStripMenuItem"
        Me.尺寸单位转换ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.尺寸单位转换ToolStripMenuItem.Text = "尺寸单位转换"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(764, 182)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(20, 27)
        Me.WebBrowser1.TabIndex = 122
        Me.WebBrowser1.Url = New System.Uri("http://www.search-home.example/sgsearch/softhome/index.html", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'sosuoClick
        '
        Me.sosuoClick.AutoSize = True
        Me.sosuoClick.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.sosuoClick.Location = New System.Drawing.Point(693, 199)
        Me.sosuoClick.Name = "sosuoClick"
        Me.sosuoClick.Size = New System.Drawing.Size(65, 12)
        Me.sosuoClick.TabIndex = 123
        Me.sosuoClick.Text = "sosuoClick"
        Me.sosuoClick.Visible = False
        '
        'link1
        '
        Me.link1.AutoSize = True
        Me.link1.BackColor = System.Drawing.Color.Transparent
        Me.link1.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link1.Location = New System.Drawing.Point(234, 175)
        Me.link1.Name = "link1"
        Me.link1.Size = New System.Drawing.Size(87, 17)
        Me.link1.TabIndex = 19
        Me.link1.Tag = "http://www.hao123.com/"
        Me.link1.Text = "● hao123导航"
        Me.link1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link2
        '
        Me.link2.AutoSize = True
        Me.link2.BackColor = System.Drawing.Color.Transparent
        Me.link2.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link2.Location = New System.Drawing.Point(351, 175)
        Me.link2.Name = "link2"
        Me.link2.Size = New System.Drawing.Size(89, 17)
        Me.link2.TabIndex = 20
        Me.link2.Tag = "http://hao.360.cn/"
        Me.link2.Text = "● 360网址导航"
        Me.link2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link3
        '
        Me.link3.AutoSize = True
        Me.link3.BackColor = System.Drawing.Color.Transparent
        Me.link3.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link3.Location = New System.Drawing.Point(470, 175)
        Me.link3.Name = "link3"
        Me.link3.Size = New System.Drawing.Size(56, 17)
        Me.link3.TabIndex = 21
        Me.link3.Tag = "http://www.nipic.com/"
        Me.link3.Text = "● 昵图网"
        Me.link3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link4
        '
        Me.link4.AutoSize = True
        Me.link4.BackColor = System.Drawing.Color.Transparent
        Me.link4.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link4.Location = New System.Drawing.Point(587, 175)
        Me.link4.Name = "link4"
        Me.link4.Size = New System.Drawing.Size(56, 17)
        Me.link4.TabIndex = 22
        Me.link4.Tag = "http://www.58pic.com/"
        Me.link4.Text = "● 千图网"
        Me.link4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link8
        '
        Me.link8.AutoSize = True
        Me.link8.BackColor = System.Drawing.Color.Transparent
        Me.link8.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link8.Location = New System.Drawing.Point(587, 197)
        Me.link8.Name = "link8"
        Me.link8.Size = New System.Drawing.Size(70, 17)
        Me.link8.TabIndex = 26
        Me.link8.Tag = "https://www.pinterest.com/"
        Me.link8.Text = "● Pinterest"
        Me.link8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link7
        '
        Me.link7.AutoSize = True
        Me.link7.BackColor = System.Drawing.Color.Transparent
        Me.link7.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link7.Location = New System.Drawing.Point(470, 197)
        Me.link7.Name = "link7"
        Me.link7.Size = New System.Drawing.Size(69, 17)
        Me.link7.TabIndex = 25
        Me.link7.Tag = "https://www.behance.net/"
        Me.link7.Text = "● behance"
        Me.link7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link6
        '
        Me.link6.AutoSize = True
        Me.link6.BackColor = System.Drawing.Color.Transparent
        Me.link6.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link6.Location = New System.Drawing.Point(351, 197)
        Me.link6.Name = "link6"
        Me.link6.Size = New System.Drawing.Size(68, 17)
        Me.link6.TabIndex = 24
        Me.link6.Tag = "http://www.redocn.com/"
        Me.link6.Text = "● 红动中国"
        Me.link6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link5
        '
        Me.link5.AutoSize = True
        Me.link5.BackColor = System.Drawing.Color.Transparent
        Me.link5.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.link5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.link5.Location = New System.Drawing.Point(234, 197)
        Me.link5.Name = "link5"
        Me.link5.Size = New System.Drawing.Size(68, 17)
        Me.link5.TabIndex = 23
        Me.link5.Tag = "http://www.vcg.com/"
        Me.link5.Text = "● 视觉中国"
        Me.link5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 8.5!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(236, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(296, 17)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "我们都是设鬼，那些尘封多年的创意终于可以出街了。"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '资源大全
        '
        Me.资源大全.AutoSize = True
        Me.资源大全.BackColor = System.Drawing.Color.Transparent
        Me.资源大全.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.资源大全.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.资源大全.Location = New System.Drawing.Point(644, 106)
        Me.资源大全.Name = "资源大全"
        Me.资源大全.Size = New System.Drawing.Size(56, 17)
        Me.资源大全.TabIndex = 51
        Me.资源大全.Text = "资源大全"
        '
        '在线工具
        '
        Me.在线工具.AutoSize = True
        Me.在线工具.BackColor = System.Drawing.Color.Transparent
        Me.在线工具.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.在线工具.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线工具.Location = New System.Drawing.Point(816, 106)
        Me.在线工具.Name = "在线工具"
        Me.在线工具.Size = New System.Drawing.Size(56, 17)
        Me.在线工具.TabIndex = 52
        Me.在线工具.Text = "在线工具"
        '
        '网址收藏
        '
        Me.网址收藏.AutoSize = True
        Me.网址收藏.BackColor = System.Drawing.Color.Transparent
        Me.网址收藏.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.网址收藏.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.网址收藏.Location = New System.Drawing.Point(725, 106)
        Me.网址收藏.Name = "网址收藏"
        Me.网址收藏.Size = New System.Drawing.Size(68, 17)
        Me.网址收藏.TabIndex = 53
        Me.网址收藏.Text = "同步收藏夹"
        '
        'bgno
        '
        Me.bgno.AutoSize = True
        Me.bgno.ForeColor = System.Drawing.SystemColors.Control
        Me.bgno.Location = New System.Drawing.Point(737, 182)
        Me.bgno.Name = "bgno"
        Me.bgno.Size = New System.Drawing.Size(11, 12)
        Me.bgno.TabIndex = 139
        Me.bgno.Text = "0"
        Me.bgno.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Menu
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Menu
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Menu
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.SystemColors.Menu
        Me.Button5.Location = New System.Drawing.Point(237, 73)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(308, 27)
        Me.Button5.TabIndex = 141
        Me.Button5.UseVisualStyleBackColor = False
        '
        '注册
        '
        Me.注册.AutoSize = True
        Me.注册.BackColor = System.Drawing.Color.Transparent
        Me.注册.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.注册.ForeColor = System.Drawing.SystemColors.Control
        Me.注册.Location = New System.Drawing.Point(288, 3)
        Me.注册.Name = "注册"
        Me.注册.Size = New System.Drawing.Size(32, 17)
        Me.注册.TabIndex = 143
        Me.注册.Text = "注册"
        '
        '登陆同步
        '
        Me.登陆同步.AutoSize = True
        Me.登陆同步.BackColor = System.Drawing.Color.Transparent
        Me.登陆同步.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.登陆同步.ForeColor = System.Drawing.SystemColors.Control
        Me.登陆同步.Location = New System.Drawing.Point(330, 3)
        Me.登陆同步.Name = "登陆同步"
        Me.登陆同步.Size = New System.Drawing.Size(56, 17)
        Me.登陆同步.TabIndex = 144
        Me.登陆同步.Text = "登陆同步"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(436, 273)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 16)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "|"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微软雅黑 Light", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(613, 273)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 16)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "|"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.站长工具)
        Me.Panel2.Controls.Add(Me.H5在线出图快手)
        Me.Panel2.Controls.Add(Me.ICO图标生成)
        Me.Panel2.Controls.Add(Me.拼脸画)
        Me.Panel2.Controls.Add(Me.在线美图秀秀)
        Me.Panel2.Controls.Add(Me.在线抠图神器)
        Me.Panel2.Controls.Add(Me.在线绘图)
        Me.Panel2.Controls.Add(Me.简繁体转换)
        Me.Panel2.Controls.Add(Me.OCR图片转文字)
        Me.Panel2.Controls.Add(Me.字体识别)
        Me.Panel2.Controls.Add(Me.书法字生成)
        Me.Panel2.Controls.Add(Me.在线浏览字体)
        Me.Panel2.Location = New System.Drawing.Point(455, 272)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(404, 22)
        Me.Panel2.TabIndex = 147
        '
        '站长工具
        '
        Me.站长工具.BackColor = System.Drawing.Color.Transparent
        Me.站长工具.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.站长工具.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.站长工具.FlatAppearance.BorderSize = 0
        Me.站长工具.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.站长工具.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.站长工具.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.站长工具.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.站长工具.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.站长工具.Location = New System.Drawing.Point(364, -10)
        Me.站长工具.Name = "站长工具"
        Me.站长工具.Size = New System.Drawing.Size(27, 38)
        Me.站长工具.TabIndex = 39
        Me.站长工具.Text = "a"
        Me.站长工具.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.站长工具.UseVisualStyleBackColor = False
        '
        'H5在线出图快手
        '
        Me.H5在线出图快手.BackColor = System.Drawing.Color.Transparent
        Me.H5在线出图快手.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.H5在线出图快手.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.H5在线出图快手.FlatAppearance.BorderSize = 0
        Me.H5在线出图快手.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.H5在线出图快手.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.H5在线出图快手.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H5在线出图快手.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.H5在线出图快手.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.H5在线出图快手.Location = New System.Drawing.Point(333, -10)
        Me.H5在线出图快手.Name = "H5在线出图快手"
        Me.H5在线出图快手.Size = New System.Drawing.Size(27, 38)
        Me.H5在线出图快手.TabIndex = 38
        Me.H5在线出图快手.Text = "I"
        Me.H5在线出图快手.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.H5在线出图快手.UseVisualStyleBackColor = False
        '
        'ICO图标生成
        '
        Me.ICO图标生成.BackColor = System.Drawing.Color.Transparent
        Me.ICO图标生成.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ICO图标生成.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ICO图标生成.FlatAppearance.BorderSize = 0
        Me.ICO图标生成.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ICO图标生成.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ICO图标生成.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICO图标生成.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.ICO图标生成.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ICO图标生成.Location = New System.Drawing.Point(303, -10)
        Me.ICO图标生成.Name = "ICO图标生成"
        Me.ICO图标生成.Size = New System.Drawing.Size(27, 38)
        Me.ICO图标生成.TabIndex = 37
        Me.ICO图标生成.Text = "K"
        Me.ICO图标生成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ICO图标生成.UseVisualStyleBackColor = False
        '
        '拼脸画
        '
        Me.拼脸画.BackColor = System.Drawing.Color.Transparent
        Me.拼脸画.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.拼脸画.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.拼脸画.FlatAppearance.BorderSize = 0
        Me.拼脸画.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.拼脸画.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.拼脸画.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.拼脸画.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.拼脸画.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.拼脸画.Location = New System.Drawing.Point(271, -10)
        Me.拼脸画.Name = "拼脸画"
        Me.拼脸画.Size = New System.Drawing.Size(27, 38)
        Me.拼脸画.TabIndex = 36
        Me.拼脸画.Text = "F"
        Me.拼脸画.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.拼脸画.UseVisualStyleBackColor = False
        '
        '在线美图秀秀
        '
        Me.在线美图秀秀.BackColor = System.Drawing.Color.Transparent
        Me.在线美图秀秀.BackgroundImage = CType(resources.GetObject("在线美图秀秀.BackgroundImage"), System.Drawing.Image)
        Me.在线美图秀秀.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.在线美图秀秀.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.在线美图秀秀.FlatAppearance.BorderSize = 0
        Me.在线美图秀秀.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.在线美图秀秀.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.在线美图秀秀.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.在线美图秀秀.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.在线美图秀秀.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线美图秀秀.Location = New System.Drawing.Point(239, -10)
        Me.在线美图秀秀.Name = "在线美图秀秀"
        Me.在线美图秀秀.Size = New System.Drawing.Size(27, 38)
        Me.在线美图秀秀.TabIndex = 35
        Me.在线美图秀秀.Text = " "
        Me.在线美图秀秀.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.在线美图秀秀.UseVisualStyleBackColor = False
        '
        '在线抠图神器
        '
        Me.在线抠图神器.BackColor = System.Drawing.Color.Transparent
        Me.在线抠图神器.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.在线抠图神器.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.在线抠图神器.FlatAppearance.BorderSize = 0
        Me.在线抠图神器.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.在线抠图神器.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.在线抠图神器.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.在线抠图神器.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.在线抠图神器.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线抠图神器.Location = New System.Drawing.Point(207, -9)
        Me.在线抠图神器.Name = "在线抠图神器"
        Me.在线抠图神器.Size = New System.Drawing.Size(27, 38)
        Me.在线抠图神器.TabIndex = 34
        Me.在线抠图神器.Text = "L"
        Me.在线抠图神器.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.在线抠图神器.UseVisualStyleBackColor = False
        '
        '在线绘图
        '
        Me.在线绘图.BackColor = System.Drawing.Color.Transparent
        Me.在线绘图.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.在线绘图.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.在线绘图.FlatAppearance.BorderSize = 0
        Me.在线绘图.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.在线绘图.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.在线绘图.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.在线绘图.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.在线绘图.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线绘图.Location = New System.Drawing.Point(175, -10)
        Me.在线绘图.Name = "在线绘图"
        Me.在线绘图.Size = New System.Drawing.Size(27, 38)
        Me.在线绘图.TabIndex = 33
        Me.在线绘图.Text = "N"
        Me.在线绘图.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.在线绘图.UseVisualStyleBackColor = False
        '
        '简繁体转换
        '
        Me.简繁体转换.BackColor = System.Drawing.Color.Transparent
        Me.简繁体转换.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.简繁体转换.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.简繁体转换.FlatAppearance.BorderSize = 0
        Me.简繁体转换.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.简繁体转换.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.简繁体转换.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.简繁体转换.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.简繁体转换.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.简繁体转换.Location = New System.Drawing.Point(122, -10)
        Me.简繁体转换.Name = "简繁体转换"
        Me.简繁体转换.Size = New System.Drawing.Size(27, 38)
        Me.简繁体转换.TabIndex = 32
        Me.简繁体转换.Text = "G"
        Me.简繁体转换.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.简繁体转换.UseVisualStyleBackColor = False
        '
        'OCR图片转文字
        '
        Me.OCR图片转文字.BackColor = System.Drawing.Color.Transparent
        Me.OCR图片转文字.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OCR图片转文字.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OCR图片转文字.FlatAppearance.BorderSize = 0
        Me.OCR图片转文字.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OCR图片转文字.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.OCR图片转文字.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OCR图片转文字.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.OCR图片转文字.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.OCR图片转文字.Location = New System.Drawing.Point(91, -10)
        Me.OCR图片转文字.Name = "OCR图片转文字"
        Me.OCR图片转文字.Size = New System.Drawing.Size(27, 38)
        Me.OCR图片转文字.TabIndex = 31
        Me.OCR图片转文字.Text = "M"
        Me.OCR图片转文字.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OCR图片转文字.UseVisualStyleBackColor = False
        '
        '字体识别
        '
        Me.字体识别.BackColor = System.Drawing.Color.Transparent
        Me.字体识别.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.字体识别.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.字体识别.FlatAppearance.BorderSize = 0
        Me.字体识别.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.字体识别.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.字体识别.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.字体识别.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.字体识别.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.字体识别.Location = New System.Drawing.Point(60, -10)
        Me.字体识别.Name = "字体识别"
        Me.字体识别.Size = New System.Drawing.Size(27, 38)
        Me.字体识别.TabIndex = 30
        Me.字体识别.Text = "H"
        Me.字体识别.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.字体识别.UseVisualStyleBackColor = False
        '
        '书法字生成
        '
        Me.书法字生成.BackColor = System.Drawing.Color.Transparent
        Me.书法字生成.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.书法字生成.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.书法字生成.FlatAppearance.BorderSize = 0
        Me.书法字生成.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.书法字生成.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.书法字生成.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.书法字生成.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.书法字生成.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.书法字生成.Location = New System.Drawing.Point(29, -9)
        Me.书法字生成.Name = "书法字生成"
        Me.书法字生成.Size = New System.Drawing.Size(27, 38)
        Me.书法字生成.TabIndex = 29
        Me.书法字生成.Text = "O"
        Me.书法字生成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.书法字生成.UseVisualStyleBackColor = False
        '
        '在线浏览字体
        '
        Me.在线浏览字体.BackColor = System.Drawing.Color.Transparent
        Me.在线浏览字体.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.在线浏览字体.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.在线浏览字体.FlatAppearance.BorderSize = 0
        Me.在线浏览字体.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.在线浏览字体.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.在线浏览字体.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.在线浏览字体.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.在线浏览字体.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.在线浏览字体.Location = New System.Drawing.Point(-2, -10)
        Me.在线浏览字体.Name = "在线浏览字体"
        Me.在线浏览字体.Size = New System.Drawing.Size(27, 38)
        Me.在线浏览字体.TabIndex = 28
        Me.在线浏览字体.Text = "q"
        Me.在线浏览字体.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.在线浏览字体.UseVisualStyleBackColor = False
        '
        '有事问设鬼
        '
        Me.有事问设鬼.AutoSize = True
        Me.有事问设鬼.BackColor = System.Drawing.Color.Transparent
        Me.有事问设鬼.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.有事问设鬼.ForeColor = System.Drawing.SystemColors.Control
        Me.有事问设鬼.Location = New System.Drawing.Point(235, 3)
        Me.有事问设鬼.Name = "有事问设鬼"
        Me.有事问设鬼.Size = New System.Drawing.Size(44, 17)
        Me.有事问设鬼.TabIndex = 149
        Me.有事问设鬼.Text = "找设鬼"
        '
        'Timer2txt
        '
        Me.Timer2txt.Enabled = True
        Me.Timer2txt.Interval = 1
        '
        'Ltxt
        '
        Me.Ltxt.AutoSize = True
        Me.Ltxt.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Ltxt.Location = New System.Drawing.Point(798, 197)
        Me.Ltxt.Name = "Ltxt"
        Me.Ltxt.Size = New System.Drawing.Size(11, 12)
        Me.Ltxt.TabIndex = 150
        Me.Ltxt.Text = "0"
        Me.Ltxt.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.mini
        Me.ClientSize = New System.Drawing.Size(898, 298)
        Me.ContextMenuStrip = Me.frmenu
        Me.ControlBox = False
        Me.Controls.Add(Me.Ltxt)
        Me.Controls.Add(Me.有事问设鬼)
        Me.Controls.Add(Me.notes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.登陆同步)
        Me.Controls.Add(Me.注册)
        Me.Controls.Add(Me.bgno)
        Me.Controls.Add(Me.link8)
        Me.Controls.Add(Me.link7)
        Me.Controls.Add(Me.link6)
        Me.Controls.Add(Me.link5)
        Me.Controls.Add(Me.link4)
        Me.Controls.Add(Me.link3)
        Me.Controls.Add(Me.link2)
        Me.Controls.Add(Me.link1)
        Me.Controls.Add(Me.sosuoClick)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.mini)
        Me.Controls.Add(Me.sheguino)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.sosuotxt)
        Me.Controls.Add(Me.有道)
        Me.Controls.Add(Me.必应)
        Me.Controls.Add(Me.好搜)
        Me.Controls.Add(Me.百度)
        Me.Controls.Add(Me.翻译)
        Me.Controls.Add(Me.文库)
        Me.Controls.Add(Me.网盘)
        Me.Controls.Add(Me.名博微信)
        Me.Controls.Add(Me.影视模板)
        Me.Controls.Add(Me.模型3D)
        Me.Controls.Add(Me.网页模板)
        Me.Controls.Add(Me.灵感)
        Me.Controls.Add(Me.图像)
        Me.Controls.Add(Me.材质贴图)
        Me.Controls.Add(Me.图标)
        Me.Controls.Add(Me.图库)
        Me.Controls.Add(Me.网页)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.网址收藏)
        Me.Controls.Add(Me.在线工具)
        Me.Controls.Add(Me.资源大全)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 220)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.frmenu.ResumeLayout(False)
        Me.toolMenu.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
