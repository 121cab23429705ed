' Declares the form's control fields and a few per-form state fields, with no methods of its own.
' The DesignerGenerated attribute marks these declarations as maintained by the Windows Forms
' designer, so hand edits to the control fields may be overwritten when the designer regenerates
' them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class falsh
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields. Assigning a new object
    ''' to such a field detaches the handlers from the old object and attaches them to the new one,
    ''' so a menu item replaced at runtime keeps its handlers.
    ''' </summary>
    Friend WithEvents 剪切TToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制CToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴PToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为图片SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 隐藏图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 叠放次序RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置于顶层TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置于底层KToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上移一层FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 下移一层BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自定义动画MToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 动作设置AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设置图片格式IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 超链接HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator119 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator120 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator121 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator122 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator123 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 播放声音PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑声音对象OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 显示图片工具栏PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator124 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Reference fields start as Nothing, so _activeControl and _currentFilePath must be checked
    ''' before use until something assigns them.
    ''' </summary>
    Private _activeControl As Control
    ''' <summary>
    ''' Public, so code outside the form can set it; it stays 0 until assigned.
    ''' </summary>
    Public QuestionNumber As Integer
    Private _currentFilePath As String
    ''' <summary>
    ''' Starts as Point.Empty, that is (0, 0), until assigned, so a read before any assignment gives
    ''' the form's top-left corner rather than a real mouse position.
    ''' </summary>
    Private _lastMouseLocation As Point
End Class
