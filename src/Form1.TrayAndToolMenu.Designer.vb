Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 系统桌面文件夹 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 开机启动设置MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于设鬼MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 试试鼠标中键ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出设鬼 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mini As System.Windows.Forms.Button
    Friend WithEvents sosuotxt As System.Windows.Forms.TextBox
    Friend WithEvents toolMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 常用工具 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adobe配色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线配色网ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线记事本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度脑图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 微软在线办公ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sway在线PPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线图表创建ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 网址提交 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到百度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到好搜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到搜狗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提交网址到必应ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 站长小工具 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ico图标生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Banner在线制作ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTF8代码转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 二维码生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 香港国外空间ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国内免费空间ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度代码 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度短网址ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度分享代码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度地图生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 百度站长平台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 点击统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 微信图文编辑器 As System.Windows.Forms.ToolStripMenuItem

End Class
