Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 串串出图快手ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 抠图魔法神器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FotoJet创意照片拼图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 条纹图案生成器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SketchBook在线画图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Picfull在线合成特效照片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotoMontage照片物资ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPiccyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 把脸贴到别人头上ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 快速制作老照片日本的神器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 完美在线无损图片压缩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UI工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 墨刀在线原型工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessOn交互原型工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 标你妹啊UI设计自动标注工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TowerimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WordPress主题侦测器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Fur多网址打包服务ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线生成favicon图标ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线批量压缩PNG图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 多平台在线AutoCAD编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sketchfab在线3D模型展示工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 魔猴网在线3DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Aau全球3D打印360度服务平台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D模模搭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Smoothie3D全免费在线3D栅格建模软件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 酷家乐3D云设计室内效果图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 爱福窝家装云设计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 三维家3D云设计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Planoplan免费虚拟房间设计的3D房间设计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator

End Class
