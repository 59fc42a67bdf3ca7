Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 在线涂鸦国内ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线绘画神器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 白板讨论工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 暴走漫画DIYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents 在线背景生成 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图案背景生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 布纹背景生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 条纹背景生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 多边形图片生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 多边形背景生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents 各种字典辞典 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 爱词霸ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 汉典网ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 综合辞典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新华字典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 成语词典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 格式转换及单位转换 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PDF转换1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PDF转换2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片格式转换2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全能格式转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 简繁体转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 尺寸单位转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents sosuoClick As System.Windows.Forms.Label
    Friend WithEvents link1 As System.Windows.Forms.Label
    Friend WithEvents link2 As System.Windows.Forms.Label
    Friend WithEvents link3 As System.Windows.Forms.Label
    Friend WithEvents link4 As System.Windows.Forms.Label
    Friend WithEvents link8 As System.Windows.Forms.Label
    Friend WithEvents link7 As System.Windows.Forms.Label
    Friend WithEvents link6 As System.Windows.Forms.Label
End Class
