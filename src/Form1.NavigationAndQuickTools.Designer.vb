Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents link5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 资源大全 As System.Windows.Forms.Label
    Friend WithEvents 在线工具 As System.Windows.Forms.Label
    Friend WithEvents 网址收藏 As System.Windows.Forms.Label
    Friend WithEvents bgno As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents 注册 As System.Windows.Forms.Label
    Friend WithEvents 登陆同步 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents 在线浏览字体 As System.Windows.Forms.Button
    Friend WithEvents 简繁体转换 As System.Windows.Forms.Button
    Friend WithEvents OCR图片转文字 As System.Windows.Forms.Button
    Friend WithEvents 字体识别 As System.Windows.Forms.Button
    Friend WithEvents 书法字生成 As System.Windows.Forms.Button
    Friend WithEvents H5在线出图快手 As System.Windows.Forms.Button
    Friend WithEvents ICO图标生成 As System.Windows.Forms.Button
    Friend WithEvents 拼脸画 As System.Windows.Forms.Button
    Friend WithEvents 在线美图秀秀 As System.Windows.Forms.Button
    Friend WithEvents 在线抠图神器 As System.Windows.Forms.Button
    Friend WithEvents 在线绘图 As System.Windows.Forms.Button
    Friend WithEvents 站长工具 As System.Windows.Forms.Button
    Friend WithEvents 视频格式转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Mugeda云动画制作ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
