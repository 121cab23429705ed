Partial Class falsh
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip3 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 视图VToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插入IToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 格式OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 幻灯片放映DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 窗口WToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭CToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator94 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为网页GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文件搜索HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator95 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 网页预览BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator96 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 页面设置UToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印预览VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印PToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator97 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 发送DToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 属性IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出XToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撤销UToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重复RToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator102 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 剪切TToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office剪贴板BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴PToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选择性粘贴SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴为超链接HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator101 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 清除AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全选LToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
