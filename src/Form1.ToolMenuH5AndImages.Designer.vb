Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 微信编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 微信编辑器ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 易企微编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents I排版ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H5无码在线制作 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents H5特效全鉴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 点点客海报ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初页ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 秀米秀制作ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 易企秀ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 意派epud360ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 易传单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vxplo互动大师ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 搜狐快站ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAKAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FroontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 云来ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最酷网ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 兔展ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 图片在线处理 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线美图秀秀ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片美化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片处理PSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 批量图片处理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量加水印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 照片变卡通ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片去背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 图片格式转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 人脸拼图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 艺术字生成 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线书法字生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 各种字体生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线书法字转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 字体下载大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 涂鸦画板 As System.Windows.Forms.ToolStripMenuItem
End Class
