Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 有道 As System.Windows.Forms.Button
    Friend WithEvents 必应 As System.Windows.Forms.Button
    Friend WithEvents 好搜 As System.Windows.Forms.Button
    Friend WithEvents 百度 As System.Windows.Forms.Button
    Friend WithEvents 网页 As System.Windows.Forms.Label
    Friend WithEvents 图像 As System.Windows.Forms.Label
    Friend WithEvents 图库 As System.Windows.Forms.Label
    Friend WithEvents 灵感 As System.Windows.Forms.Label
    Friend WithEvents 图标 As System.Windows.Forms.Label
    Friend WithEvents 网页模板 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents 提取网站图标 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents 高清截屏 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents 屏幕取色 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents 屏幕涂鸦 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents 百度脑图 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents 便签 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents 色彩搭配 As System.Windows.Forms.Button
    Friend WithEvents notes As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 模型3D As System.Windows.Forms.Label
    Friend WithEvents 影视模板 As System.Windows.Forms.Label
    Friend WithEvents 名博微信 As System.Windows.Forms.Label
    Friend WithEvents 网盘 As System.Windows.Forms.Label
    Friend WithEvents 文库 As System.Windows.Forms.Label
    Friend WithEvents 翻译 As System.Windows.Forms.Label
    Friend WithEvents 材质贴图 As System.Windows.Forms.Label
    Friend WithEvents sheguino As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents frmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 设鬼素材导航 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设鬼收藏夹 As System.Windows.Forms.ToolStripMenuItem
End Class
