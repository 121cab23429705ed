Partial Class falsh
    Inherits System.Windows.Forms.Form

    Friend WithEvents 复制帧ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴帧ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 清除帧ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选择所有帧ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 翻转帧ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 同步符号ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 动作ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 测试窗口ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重新加载ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 下一题ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上一题ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 导入到舞台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导入到库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开外部库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导入视频ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 临时测试ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents photoshop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑EToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图像IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图层LToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选择SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 滤镜TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 视图VToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 窗口WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 浏览BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开位AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最近打开文件RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 在ImageReady中编辑DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关闭CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭全部ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭并转到bridgtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 存储SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 存储为VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
