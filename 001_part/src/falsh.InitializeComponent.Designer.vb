Partial Public Class falsh
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插入IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.修改MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.控制OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导入IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存为AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.导入到库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建元件NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.时间轴TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关键帧KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分离KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试影片MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试窗口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重新加载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下一题ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上一题ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.临时测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.photoshop = New System.Windows.Forms.ToolStripMenuItem()
        Me.图像IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图层LToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.滤镜TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.存储SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.存储为VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.调整AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图像大小IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画布大小SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.旋转画布EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.亮度对比度CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.任意角度AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.艺术效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水彩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下一题ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.上一题ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插入IToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.格式OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.幻灯片放映DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新幻灯片NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.影片和声音VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.来自文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.文件中的声音NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.背景KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自定义动画MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.幻灯片切换TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下一题ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.上一题ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.插入帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插入关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.拷贝图层样式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴图层样式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.叠放次序RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自定义动画MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑声音对象OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.置于底层KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.tiao1 = New System.Windows.Forms.TrackBar()
        Me.tiao2 = New System.Windows.Forms.TrackBar()
        Me.tiao3 = New System.Windows.Forms.TrackBar()
        Me.liangdu1 = New System.Windows.Forms.TrackBar()
        Me.liangdu2 = New System.Windows.Forms.TrackBar()
        Me.Tex1 = New System.Windows.Forms.TextBox()
        Me.Tex2 = New System.Windows.Forms.TextBox()
        Me.Tex3 = New System.Windows.Forms.TextBox()
        Me.Texld1 = New System.Windows.Forms.TextBox()
        Me.Texld2 = New System.Windows.Forms.TextBox()
        Me.duoxuan1 = New System.Windows.Forms.CheckBox()
        Me.duoxuan2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.MenuStrip3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiao2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiao3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.liangdu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.liangdu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.插入IToolStripMenuItem, Me.修改MToolStripMenuItem, Me.控制OToolStripMenuItem, Me.测试ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 25)
        Me.MenuStrip1.TabIndex = 0
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.photoshop, Me.图像IToolStripMenuItem, Me.图层LToolStripMenuItem1, Me.滤镜TToolStripMenuItem, Me.测试ToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1000, 25)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Visible = False
        '
        'MenuStrip3
        '
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.插入IToolStripMenuItem1, Me.格式OToolStripMenuItem, Me.幻灯片放映DToolStripMenuItem, Me.测试ToolStripMenuItem2})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(1000, 25)
        Me.MenuStrip3.TabIndex = 2
        Me.MenuStrip3.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.插入帧ToolStripMenuItem, Me.插入关键帧ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 70)
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.拷贝图层样式ToolStripMenuItem, Me.粘贴图层样式ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(153, 70)
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.叠放次序RToolStripMenuItem, Me.自定义动画MToolStripMenuItem1, Me.编辑声音对象OToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(153, 70)
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开OToolStripMenuItem, Me.导入IToolStripMenuItem, Me.ToolStripMenuItem2, Me.另存为AToolStripMenuItem})
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.文件ToolStripMenuItem.Text = "文件"
        '
        '插入IToolStripMenuItem
        '
        Me.插入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建元件NToolStripMenuItem, Me.时间轴TToolStripMenuItem})
        Me.插入IToolStripMenuItem.Name = "插入IToolStripMenuItem"
        Me.插入IToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.插入IToolStripMenuItem.Text = "插入(&I)"
        '
        '修改MToolStripMenuItem
        '
        Me.修改MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分离KToolStripMenuItem})
        Me.修改MToolStripMenuItem.Name = "修改MToolStripMenuItem"
        Me.修改MToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.修改MToolStripMenuItem.Text = "修改(&M)"
        '
        '控制OToolStripMenuItem
        '
        Me.控制OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.测试影片MToolStripMenuItem})
        Me.控制OToolStripMenuItem.Name = "控制OToolStripMenuItem"
        Me.控制OToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.控制OToolStripMenuItem.Text = "控制(&O)"
        '
        '测试ToolStripMenuItem
        '
        Me.测试ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.测试窗口ToolStripMenuItem, Me.重新加载ToolStripMenuItem, Me.下一题ToolStripMenuItem, Me.上一题ToolStripMenuItem, Me.临时测试ToolStripMenuItem})
        Me.测试ToolStripMenuItem.Name = "测试ToolStripMenuItem"
        Me.测试ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.测试ToolStripMenuItem.Text = "测试"
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.打开OToolStripMenuItem.Text = "打开(&O)"
        '
        '导入IToolStripMenuItem
        '
        Me.导入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导入到库ToolStripMenuItem})
        Me.导入IToolStripMenuItem.Name = "导入IToolStripMenuItem"
        Me.导入IToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.导入IToolStripMenuItem.Text = "导入(&I)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "保存(&S)"
        '
        '另存为AToolStripMenuItem
        '
        Me.另存为AToolStripMenuItem.Name = "另存为AToolStripMenuItem"
        Me.另存为AToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.另存为AToolStripMenuItem.Text = "另存为(&A)"
        '
        '导入到库ToolStripMenuItem
        '
        Me.导入到库ToolStripMenuItem.Name = "导入到库ToolStripMenuItem"
        Me.导入到库ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.导入到库ToolStripMenuItem.Text = "导入到库"
        '
        '新建元件NToolStripMenuItem
        '
        Me.新建元件NToolStripMenuItem.Name = "新建元件NToolStripMenuItem"
        Me.新建元件NToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.新建元件NToolStripMenuItem.Text = "新建元件(&N)"
        '
        '时间轴TToolStripMenuItem
        '
        Me.时间轴TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关键帧KToolStripMenuItem})
        Me.时间轴TToolStripMenuItem.Name = "时间轴TToolStripMenuItem"
        Me.时间轴TToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.时间轴TToolStripMenuItem.Text = "时间轴(&T)"
        '
        '关键帧KToolStripMenuItem
        '
        Me.关键帧KToolStripMenuItem.Name = "关键帧KToolStripMenuItem"
        Me.关键帧KToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.关键帧KToolStripMenuItem.Text = "关键帧(&K)"
        '
        '分离KToolStripMenuItem
        '
        Me.分离KToolStripMenuItem.Name = "分离KToolStripMenuItem"
        Me.分离KToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.分离KToolStripMenuItem.Text = "分离(&K)"
        '
        '测试影片MToolStripMenuItem
        '
        Me.测试影片MToolStripMenuItem.Name = "测试影片MToolStripMenuItem"
        Me.测试影片MToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.测试影片MToolStripMenuItem.Text = "测试影片(&M)"
        '
        '测试窗口ToolStripMenuItem
        '
        Me.测试窗口ToolStripMenuItem.Name = "测试窗口ToolStripMenuItem"
        Me.测试窗口ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.测试窗口ToolStripMenuItem.Text = "测试窗口"
        '
        '重新加载ToolStripMenuItem
        '
        Me.重新加载ToolStripMenuItem.Name = "重新加载ToolStripMenuItem"
        Me.重新加载ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.重新加载ToolStripMenuItem.Text = "重新加载"
        '
        '下一题ToolStripMenuItem
        '
        Me.下一题ToolStripMenuItem.Name = "下一题ToolStripMenuItem"
        Me.下一题ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.下一题ToolStripMenuItem.Text = "下一题"
        '
        '上一题ToolStripMenuItem
        '
        Me.上一题ToolStripMenuItem.Name = "上一题ToolStripMenuItem"
        Me.上一题ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.上一题ToolStripMenuItem.Text = "上一题"
        '
        '临时测试ToolStripMenuItem
        '
        Me.临时测试ToolStripMenuItem.Name = "临时测试ToolStripMenuItem"
        Me.临时测试ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.临时测试ToolStripMenuItem.Text = "临时测试"
        '
        'photoshop
        '
        Me.photoshop.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem1, Me.打开OToolStripMenuItem1, Me.存储SToolStripMenuItem, Me.存储为VToolStripMenuItem})
        Me.photoshop.Name = "photoshop"
        Me.photoshop.Size = New System.Drawing.Size(152, 22)
        Me.photoshop.Text = "文件(&F)"
        '
        '图像IToolStripMenuItem
        '
        Me.图像IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.调整AToolStripMenuItem, Me.图像大小IToolStripMenuItem, Me.画布大小SToolStripMenuItem, Me.旋转画布EToolStripMenuItem})
        Me.图像IToolStripMenuItem.Name = "图像IToolStripMenuItem"
        Me.图像IToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.图像IToolStripMenuItem.Text = "图像(&I)"
        '
        '图层LToolStripMenuItem1
        '
        Me.图层LToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.图层LToolStripMenuItem1.Name = "图层LToolStripMenuItem1"
        Me.图层LToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.图层LToolStripMenuItem1.Text = "图层(&L)"
        '
        '滤镜TToolStripMenuItem
        '
        Me.滤镜TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.艺术效果ToolStripMenuItem})
        Me.滤镜TToolStripMenuItem.Name = "滤镜TToolStripMenuItem"
        Me.滤镜TToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.滤镜TToolStripMenuItem.Text = "滤镜(&T)"
        '
        '测试ToolStripMenuItem1
        '
        Me.测试ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.下一题ToolStripMenuItem1, Me.上一题ToolStripMenuItem1})
        Me.测试ToolStripMenuItem1.Name = "测试ToolStripMenuItem1"
        Me.测试ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.测试ToolStripMenuItem1.Text = "测试"
        '
        '新建NToolStripMenuItem1
        '
        Me.新建NToolStripMenuItem1.Name = "新建NToolStripMenuItem1"
        Me.新建NToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.新建NToolStripMenuItem1.Text = "新建(&N)"
        '
        '打开OToolStripMenuItem1
        '
        Me.打开OToolStripMenuItem1.Name = "打开OToolStripMenuItem1"
        Me.打开OToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.打开OToolStripMenuItem1.Text = "打开(&O)"
        '
        '存储SToolStripMenuItem
        '
        Me.存储SToolStripMenuItem.Name = "存储SToolStripMenuItem"
        Me.存储SToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.存储SToolStripMenuItem.Text = "存储(&S)"
        '
        '存储为VToolStripMenuItem
        '
        Me.存储为VToolStripMenuItem.Name = "存储为VToolStripMenuItem"
        Me.存储为VToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.存储为VToolStripMenuItem.Text = "存储为(&V)"
        '
        '调整AToolStripMenuItem
        '
        Me.调整AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.亮度对比度CToolStripMenuItem})
        Me.调整AToolStripMenuItem.Name = "调整AToolStripMenuItem"
        Me.调整AToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.调整AToolStripMenuItem.Text = "调整(&A)"
        '
        '图像大小IToolStripMenuItem
        '
        Me.图像大小IToolStripMenuItem.Name = "图像大小IToolStripMenuItem"
        Me.图像大小IToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.图像大小IToolStripMenuItem.Text = "图像大小(&I)"
        '
        '画布大小SToolStripMenuItem
        '
        Me.画布大小SToolStripMenuItem.Name = "画布大小SToolStripMenuItem"
        Me.画布大小SToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.画布大小SToolStripMenuItem.Text = "画布大小(&S)"
        '
        '旋转画布EToolStripMenuItem
        '
        Me.旋转画布EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.任意角度AToolStripMenuItem})
        Me.旋转画布EToolStripMenuItem.Name = "旋转画布EToolStripMenuItem"
        Me.旋转画布EToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.旋转画布EToolStripMenuItem.Text = "旋转画布(&E)"
        '
        '亮度对比度CToolStripMenuItem
        '
        Me.亮度对比度CToolStripMenuItem.Name = "亮度对比度CToolStripMenuItem"
        Me.亮度对比度CToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.亮度对比度CToolStripMenuItem.Text = "亮度/对比度(&C)"
        '
        '任意角度AToolStripMenuItem
        '
        Me.任意角度AToolStripMenuItem.Name = "任意角度AToolStripMenuItem"
        Me.任意角度AToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.任意角度AToolStripMenuItem.Text = "任意角度(&A)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "新建(&N)"
        '
        '艺术效果ToolStripMenuItem
        '
        Me.艺术效果ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.水彩ToolStripMenuItem})
        Me.艺术效果ToolStripMenuItem.Name = "艺术效果ToolStripMenuItem"
        Me.艺术效果ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.艺术效果ToolStripMenuItem.Text = "艺术效果"
        '
        '水彩ToolStripMenuItem
        '
        Me.水彩ToolStripMenuItem.Name = "水彩ToolStripMenuItem"
        Me.水彩ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.水彩ToolStripMenuItem.Text = "水彩"
        '
        '下一题ToolStripMenuItem1
        '
        Me.下一题ToolStripMenuItem1.Name = "下一题ToolStripMenuItem1"
        Me.下一题ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.下一题ToolStripMenuItem1.Text = "下一题"
        '
        '上一题ToolStripMenuItem1
        '
        Me.上一题ToolStripMenuItem1.Name = "上一题ToolStripMenuItem1"
        Me.上一题ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.上一题ToolStripMenuItem1.Text = "上一题"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem3, Me.打开OToolStripMenuItem2, Me.保存SToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        Me.文件FToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.文件FToolStripMenuItem.Text = "文件(&F)"
        '
        '插入IToolStripMenuItem1
        '
        Me.插入IToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新幻灯片NToolStripMenuItem, Me.图片PToolStripMenuItem, Me.影片和声音VToolStripMenuItem})
        Me.插入IToolStripMenuItem1.Name = "插入IToolStripMenuItem1"
        Me.插入IToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.插入IToolStripMenuItem1.Text = "插入(&I)"
        '
        '格式OToolStripMenuItem
        '
        Me.格式OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.背景KToolStripMenuItem})
        Me.格式OToolStripMenuItem.Name = "格式OToolStripMenuItem"
        Me.格式OToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.格式OToolStripMenuItem.Text = "格式(&O)"
        '
        '幻灯片放映DToolStripMenuItem
        '
        Me.幻灯片放映DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自定义动画MToolStripMenuItem, Me.幻灯片切换TToolStripMenuItem})
        Me.幻灯片放映DToolStripMenuItem.Name = "幻灯片放映DToolStripMenuItem"
        Me.幻灯片放映DToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.幻灯片放映DToolStripMenuItem.Text = "幻灯片放映(&D)"
        '
        '测试ToolStripMenuItem2
        '
        Me.测试ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.下一题ToolStripMenuItem2, Me.上一题ToolStripMenuItem2})
        Me.测试ToolStripMenuItem2.Name = "测试ToolStripMenuItem2"
        Me.测试ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.测试ToolStripMenuItem2.Text = "测试"
        '
        '新建NToolStripMenuItem3
        '
        Me.新建NToolStripMenuItem3.Name = "新建NToolStripMenuItem3"
        Me.新建NToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.新建NToolStripMenuItem3.Text = "新建(&N)"
        '
        '打开OToolStripMenuItem2
        '
        Me.打开OToolStripMenuItem2.Name = "打开OToolStripMenuItem2"
        Me.打开OToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.打开OToolStripMenuItem2.Text = "打开(&O)"
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        Me.保存SToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.保存SToolStripMenuItem.Text = "保存(&S)"
        '
        '新幻灯片NToolStripMenuItem
        '
        Me.新幻灯片NToolStripMenuItem.Name = "新幻灯片NToolStripMenuItem"
        Me.新幻灯片NToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.新幻灯片NToolStripMenuItem.Text = "新幻灯片(&N)"
        '
        '图片PToolStripMenuItem
        '
        Me.图片PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.来自文件FToolStripMenuItem})
        Me.图片PToolStripMenuItem.Name = "图片PToolStripMenuItem"
        Me.图片PToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.图片PToolStripMenuItem.Text = "图片(&P)"
        '
        '影片和声音VToolStripMenuItem
        '
        Me.影片和声音VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件中的声音NToolStripMenuItem})
        Me.影片和声音VToolStripMenuItem.Name = "影片和声音VToolStripMenuItem"
        Me.影片和声音VToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.影片和声音VToolStripMenuItem.Text = "影片和声音(&V)"
        '
        '来自文件FToolStripMenuItem
        '
        Me.来自文件FToolStripMenuItem.Name = "来自文件FToolStripMenuItem"
        Me.来自文件FToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.来自文件FToolStripMenuItem.Text = "来自文件(&F)"
        '
        '文件中的声音NToolStripMenuItem
        '
        Me.文件中的声音NToolStripMenuItem.Name = "文件中的声音NToolStripMenuItem"
        Me.文件中的声音NToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.文件中的声音NToolStripMenuItem.Text = "文件中的声音(&N)"
        '
        '背景KToolStripMenuItem
        '
        Me.背景KToolStripMenuItem.Name = "背景KToolStripMenuItem"
        Me.背景KToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.背景KToolStripMenuItem.Text = "背景(&K)"
        '
        '自定义动画MToolStripMenuItem
        '
        Me.自定义动画MToolStripMenuItem.Name = "自定义动画MToolStripMenuItem"
        Me.自定义动画MToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.自定义动画MToolStripMenuItem.Text = "自定义动画(&M)"
        '
        '幻灯片切换TToolStripMenuItem
        '
        Me.幻灯片切换TToolStripMenuItem.Name = "幻灯片切换TToolStripMenuItem"
        Me.幻灯片切换TToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.幻灯片切换TToolStripMenuItem.Text = "幻灯片切换(&T)"
        '
        '下一题ToolStripMenuItem2
        '
        Me.下一题ToolStripMenuItem2.Name = "下一题ToolStripMenuItem2"
        Me.下一题ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.下一题ToolStripMenuItem2.Text = "下一题"
        '
        '上一题ToolStripMenuItem2
        '
        Me.上一题ToolStripMenuItem2.Name = "上一题ToolStripMenuItem2"
        Me.上一题ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.上一题ToolStripMenuItem2.Text = "上一题"
        '
        '插入帧ToolStripMenuItem
        '
        Me.插入帧ToolStripMenuItem.Name = "插入帧ToolStripMenuItem"
        Me.插入帧ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.插入帧ToolStripMenuItem.Text = "插入帧"
        '
        '插入关键帧ToolStripMenuItem
        '
        Me.插入关键帧ToolStripMenuItem.Name = "插入关键帧ToolStripMenuItem"
        Me.插入关键帧ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.插入关键帧ToolStripMenuItem.Text = "插入关键帧"
        '
        '拷贝图层样式ToolStripMenuItem
        '
        Me.拷贝图层样式ToolStripMenuItem.Name = "拷贝图层样式ToolStripMenuItem"
        Me.拷贝图层样式ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.拷贝图层样式ToolStripMenuItem.Text = "拷贝图层样式"
        '
        '粘贴图层样式ToolStripMenuItem
        '
        Me.粘贴图层样式ToolStripMenuItem.Name = "粘贴图层样式ToolStripMenuItem"
        Me.粘贴图层样式ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.粘贴图层样式ToolStripMenuItem.Text = "粘贴图层样式"
        '
        '叠放次序RToolStripMenuItem
        '
        Me.叠放次序RToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.置于底层KToolStripMenuItem})
        Me.叠放次序RToolStripMenuItem.Name = "叠放次序RToolStripMenuItem"
        Me.叠放次序RToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.叠放次序RToolStripMenuItem.Text = "叠放次序(&R)"
        '
        '自定义动画MToolStripMenuItem1
        '
        Me.自定义动画MToolStripMenuItem1.Name = "自定义动画MToolStripMenuItem1"
        Me.自定义动画MToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.自定义动画MToolStripMenuItem1.Text = "自定义动画(&M)"
        '
        '编辑声音对象OToolStripMenuItem
        '
        Me.编辑声音对象OToolStripMenuItem.Name = "编辑声音对象OToolStripMenuItem"
        Me.编辑声音对象OToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.编辑声音对象OToolStripMenuItem.Text = "编辑声音对象(&O)"
        '
        '置于底层KToolStripMenuItem
        '
        Me.置于底层KToolStripMenuItem.Name = "置于底层KToolStripMenuItem"
        Me.置于底层KToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.置于底层KToolStripMenuItem.Text = "置于底层(&K)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Controls.Add(Me.PictureBox2)
        Me.PictureBox1.Controls.Add(Me.Label5)
        Me.PictureBox1.Controls.Add(Me.Label2)
        Me.PictureBox1.Controls.Add(Me.Label1)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1000, 630)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Visible = False
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 0)
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Visible = False
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Controls.Add(Me.Label6)
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "关闭"
        Me.Label6.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"宋体", "黑体"})
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.Items.AddRange(New Object() {"12", "16", "20", "24", "36"})
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Visible = False
        '
        'ComboBox7
        '
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"水平百叶窗", "垂直百叶窗", "盒状收缩", "随机"})
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Visible = False
        '
        'ComboBox9
        '
        Me.ComboBox9.Items.AddRange(New Object() {"慢速", "中速", "快速"})
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Visible = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = -100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Visible = False
        '
        'tiao1
        '
        Me.tiao1.Maximum = 100
        Me.tiao1.Minimum = -100
        Me.tiao1.Name = "tiao1"
        Me.tiao1.Visible = False
        '
        'tiao2
        '
        Me.tiao2.Maximum = 100
        Me.tiao2.Minimum = -100
        Me.tiao2.Name = "tiao2"
        Me.tiao2.Visible = False
        '
        'tiao3
        '
        Me.tiao3.Maximum = 100
        Me.tiao3.Minimum = -100
        Me.tiao3.Name = "tiao3"
        Me.tiao3.Visible = False
        '
        'liangdu1
        '
        Me.liangdu1.Maximum = 100
        Me.liangdu1.Minimum = -100
        Me.liangdu1.Name = "liangdu1"
        Me.liangdu1.Visible = False
        '
        'liangdu2
        '
        Me.liangdu2.Maximum = 100
        Me.liangdu2.Minimum = -100
        Me.liangdu2.Name = "liangdu2"
        Me.liangdu2.Visible = False
        '
        'Tex1
        '
        Me.Tex1.Name = "Tex1"
        Me.Tex1.Visible = False
        '
        'Tex2
        '
        Me.Tex2.Name = "Tex2"
        Me.Tex2.Visible = False
        '
        'Tex3
        '
        Me.Tex3.Name = "Tex3"
        Me.Tex3.Visible = False
        '
        'Texld1
        '
        Me.Texld1.Name = "Texld1"
        Me.Texld1.Visible = False
        '
        'Texld2
        '
        Me.Texld2.Name = "Texld2"
        Me.Texld2.Visible = False
        '
        'duoxuan1
        '
        Me.duoxuan1.Name = "duoxuan1"
        Me.duoxuan1.Visible = False
        '
        'duoxuan2
        '
        Me.duoxuan2.Name = "duoxuan2"
        Me.duoxuan2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.InitialDirectory = "c:\ks"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.InitialDirectory = "c:\ks"
        '
        'falsh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 655)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.tiao1)
        Me.Controls.Add(Me.tiao2)
        Me.Controls.Add(Me.tiao3)
        Me.Controls.Add(Me.liangdu1)
        Me.Controls.Add(Me.liangdu2)
        Me.Controls.Add(Me.Tex1)
        Me.Controls.Add(Me.Tex2)
        Me.Controls.Add(Me.Tex3)
        Me.Controls.Add(Me.Texld1)
        Me.Controls.Add(Me.Texld2)
        Me.Controls.Add(Me.duoxuan1)
        Me.Controls.Add(Me.duoxuan2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.MenuStrip3)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "falsh"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiao2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiao3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.liangdu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.liangdu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuStrip2.PerformLayout()
        Me.MenuStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
