Partial Class chuangti
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chuangti))
        '
        'ToolStripSeparator145
        '
        Me.ToolStripSeparator145.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem415
        '
        Me.ToolStripMenuItem415.Name = "ToolStripMenuItem415"
        Me.ToolStripMenuItem415.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem415.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem416
        '
        Me.ToolStripMenuItem416.Name = "ToolStripMenuItem416"
        Me.ToolStripMenuItem416.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem416.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem416.Text = "打印(&P)"
        '
        'ToolStripSeparator146
        '
        Me.ToolStripSeparator146.Name = "ToolStripSeparator146"
        Me.ToolStripSeparator146.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem417
        '
        Me.ToolStripMenuItem417.Name = "ToolStripMenuItem417"
        Me.ToolStripMenuItem417.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem417.Text = "发送(&D)"
        '
        'ToolStripSeparator147
        '
        Me.ToolStripSeparator147.Name = "ToolStripSeparator147"
        Me.ToolStripSeparator147.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem418
        '
        Me.ToolStripMenuItem418.Name = "ToolStripMenuItem418"
        Me.ToolStripMenuItem418.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem418.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator148
        '
        Me.ToolStripSeparator148.Name = "ToolStripSeparator148"
        Me.ToolStripSeparator148.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem419
        '
        Me.ToolStripMenuItem419.Name = "ToolStripMenuItem419"
        Me.ToolStripMenuItem419.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem419.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem419.Text = "退出(&X)"
        '
        'ToolStripMenuItem420
        '
        Me.ToolStripMenuItem420.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem421, Me.ToolStripMenuItem422, Me.ToolStripSeparator149, Me.ToolStripMenuItem423, Me.ToolStripMenuItem424, Me.ToolStripMenuItem425, Me.ToolStripMenuItem426, Me.ToolStripMenuItem427, Me.ToolStripMenuItem428, Me.ToolStripSeparator150, Me.ToolStripMenuItem429, Me.ToolStripMenuItem430, Me.ToolStripMenuItem431, Me.ToolStripSeparator151, Me.ToolStripMenuItem432, Me.ToolStripMenuItem433, Me.ToolStripSeparator152, Me.ToolStripMenuItem434, Me.ToolStripSeparator153, Me.ToolStripMenuItem435, Me.ToolStripMenuItem436, Me.ToolStripMenuItem437, Me.ToolStripMenuItem438, Me.ToolStripSeparator154, Me.ToolStripMenuItem439, Me.ToolStripMenuItem440, Me.ToolStripMenuItem441, Me.ToolStripMenuItem442})
        Me.ToolStripMenuItem420.Name = "ToolStripMenuItem420"
        Me.ToolStripMenuItem420.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem420.Text = "编辑(&E)"
        '
        'ToolStripMenuItem421
        '
        Me.ToolStripMenuItem421.Name = "ToolStripMenuItem421"
        Me.ToolStripMenuItem421.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.ToolStripMenuItem421.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem421.Text = "撤销(&U)"
        '
        'ToolStripMenuItem422
        '
        Me.ToolStripMenuItem422.Name = "ToolStripMenuItem422"
        Me.ToolStripMenuItem422.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem422.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem422.Text = "重复(R)"
        '
        'ToolStripSeparator149
        '
        Me.ToolStripSeparator149.Name = "ToolStripSeparator149"
        Me.ToolStripSeparator149.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem423
        '
        Me.ToolStripMenuItem423.Name = "ToolStripMenuItem423"
        Me.ToolStripMenuItem423.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem423.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem423.Text = "剪切(&T)"
        '
        'ToolStripMenuItem424
        '
        Me.ToolStripMenuItem424.Name = "ToolStripMenuItem424"
        Me.ToolStripMenuItem424.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem424.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem424.Text = "复制(&C)"
        '
        'ToolStripMenuItem425
        '
        Me.ToolStripMenuItem425.Name = "ToolStripMenuItem425"
        Me.ToolStripMenuItem425.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem425.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem425.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem426
        '
        Me.ToolStripMenuItem426.Name = "ToolStripMenuItem426"
        Me.ToolStripMenuItem426.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem426.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem426.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem427
        '
        Me.ToolStripMenuItem427.Name = "ToolStripMenuItem427"
        Me.ToolStripMenuItem427.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem427.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem428
        '
        Me.ToolStripMenuItem428.Name = "ToolStripMenuItem428"
        Me.ToolStripMenuItem428.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem428.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem428.Text = "清除(&A)"
        '
        'ToolStripSeparator150
        '
        Me.ToolStripSeparator150.Name = "ToolStripSeparator150"
        Me.ToolStripSeparator150.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem429
        '
        Me.ToolStripMenuItem429.Name = "ToolStripMenuItem429"
        Me.ToolStripMenuItem429.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem429.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem429.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem430
        '
        Me.ToolStripMenuItem430.Name = "ToolStripMenuItem430"
        Me.ToolStripMenuItem430.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem430.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem430.Text = "全选(&L)"
        '
        'ToolStripMenuItem431
        '
        Me.ToolStripMenuItem431.Name = "ToolStripMenuItem431"
        Me.ToolStripMenuItem431.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem431.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem431.Text = "取消全选(&E)"
        '
        'ToolStripSeparator151
        '
        Me.ToolStripSeparator151.Name = "ToolStripSeparator151"
        Me.ToolStripSeparator151.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem432
        '
        Me.ToolStripMenuItem432.Name = "ToolStripMenuItem432"
        Me.ToolStripMenuItem432.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem432.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem432.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem433
        '
        Me.ToolStripMenuItem433.Name = "ToolStripMenuItem433"
        Me.ToolStripMenuItem433.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem433.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem433.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator152
        '
        Me.ToolStripSeparator152.Name = "ToolStripSeparator152"
        Me.ToolStripSeparator152.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem434
        '
        Me.ToolStripMenuItem434.Name = "ToolStripMenuItem434"
        Me.ToolStripMenuItem434.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem434.Text = "时间轴(&M)"
        '
        'ToolStripSeparator153
        '
        Me.ToolStripSeparator153.Name = "ToolStripSeparator153"
        Me.ToolStripSeparator153.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem435
        '
        Me.ToolStripMenuItem435.Name = "ToolStripMenuItem435"
        Me.ToolStripMenuItem435.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem435.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem435.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem436
        '
        Me.ToolStripMenuItem436.Name = "ToolStripMenuItem436"
        Me.ToolStripMenuItem436.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem436.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem437
        '
        Me.ToolStripMenuItem437.Name = "ToolStripMenuItem437"
        Me.ToolStripMenuItem437.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem437.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem438
        '
        Me.ToolStripMenuItem438.Name = "ToolStripMenuItem438"
        Me.ToolStripMenuItem438.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem438.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator154
        '
        Me.ToolStripSeparator154.Name = "ToolStripSeparator154"
        Me.ToolStripSeparator154.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem439
        '
        Me.ToolStripMenuItem439.Name = "ToolStripMenuItem439"
        Me.ToolStripMenuItem439.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem439.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem439.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem440
        '
        Me.ToolStripMenuItem440.Name = "ToolStripMenuItem440"
        Me.ToolStripMenuItem440.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem440.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem441
        '
        Me.ToolStripMenuItem441.Name = "ToolStripMenuItem441"
        Me.ToolStripMenuItem441.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem441.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem442
        '
        Me.ToolStripMenuItem442.Name = "ToolStripMenuItem442"
        Me.ToolStripMenuItem442.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem442.Text = "快捷键(&K)"
        '
        'ToolStripMenuItem443
        '
        Me.ToolStripMenuItem443.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem444, Me.ToolStripSeparator155, Me.ToolStripMenuItem445, Me.ToolStripMenuItem446, Me.ToolStripMenuItem447, Me.ToolStripSeparator156, Me.ToolStripMenuItem448, Me.ToolStripMenuItem449, Me.ToolStripSeparator157, Me.ToolStripMenuItem450, Me.ToolStripMenuItem451, Me.ToolStripMenuItem452, Me.ToolStripMenuItem453, Me.ToolStripSeparator158, Me.ToolStripMenuItem454, Me.ToolStripMenuItem455, Me.ToolStripMenuItem456})
        Me.ToolStripMenuItem443.Name = "ToolStripMenuItem443"
        Me.ToolStripMenuItem443.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem443.Text = "视图(&V)"
        '
        'ToolStripMenuItem444
        '
        Me.ToolStripMenuItem444.Name = "ToolStripMenuItem444"
        Me.ToolStripMenuItem444.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem444.Text = "转到(&G)"
        '
        'ToolStripSeparator155
        '
        Me.ToolStripSeparator155.Name = "ToolStripSeparator155"
        Me.ToolStripSeparator155.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem445
        '
        Me.ToolStripMenuItem445.Name = "ToolStripMenuItem445"
        Me.ToolStripMenuItem445.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem445.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem445.Text = "放大(&I)"
        '
        'ToolStripMenuItem446
        '
        Me.ToolStripMenuItem446.Name = "ToolStripMenuItem446"
        Me.ToolStripMenuItem446.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem446.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem446.Text = "缩小(&O)"
        '
        'ToolStripMenuItem447
        '
        Me.ToolStripMenuItem447.Name = "ToolStripMenuItem447"
        Me.ToolStripMenuItem447.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem447.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator156
        '
        Me.ToolStripSeparator156.Name = "ToolStripSeparator156"
        Me.ToolStripSeparator156.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem448
        '
        Me.ToolStripMenuItem448.Name = "ToolStripMenuItem448"
        Me.ToolStripMenuItem448.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem448.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem449
        '
        Me.ToolStripMenuItem449.Name = "ToolStripMenuItem449"
        Me.ToolStripMenuItem449.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem449.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem449.Text = "工作区(&W)"
        '
        'ToolStripSeparator157
        '
        Me.ToolStripSeparator157.Name = "ToolStripSeparator157"
        Me.ToolStripSeparator157.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem450
        '
        Me.ToolStripMenuItem450.Name = "ToolStripMenuItem450"
        Me.ToolStripMenuItem450.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem450.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem450.Text = "标尺(&R)"
        '
        'ToolStripMenuItem451
        '
        Me.ToolStripMenuItem451.Name = "ToolStripMenuItem451"
        Me.ToolStripMenuItem451.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem451.Text = "网格(&D)"
        '
        'ToolStripMenuItem452
        '
        Me.ToolStripMenuItem452.Name = "ToolStripMenuItem452"
        Me.ToolStripMenuItem452.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem452.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem453
        '
        Me.ToolStripMenuItem453.Name = "ToolStripMenuItem453"
        Me.ToolStripMenuItem453.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem453.Text = "贴紧(&S)"
        '
        'ToolStripSeparator158
        '
        Me.ToolStripSeparator158.Name = "ToolStripSeparator158"
        Me.ToolStripSeparator158.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem454
        '
        Me.ToolStripMenuItem454.Name = "ToolStripMenuItem454"
        Me.ToolStripMenuItem454.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem454.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem454.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem455
        '
        Me.ToolStripMenuItem455.Name = "ToolStripMenuItem455"
        Me.ToolStripMenuItem455.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem455.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem455.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem455.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem456
        '
        Me.ToolStripMenuItem456.Name = "ToolStripMenuItem456"
        Me.ToolStripMenuItem456.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem456.Text = "显示TAB键顺序(&T)"
        '
        'ToolStripMenuItem457
        '
        Me.ToolStripMenuItem457.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem458, Me.ToolStripSeparator159, Me.ToolStripMenuItem459, Me.ToolStripMenuItem467, Me.ToolStripSeparator162, Me.ToolStripMenuItem468})
        Me.ToolStripMenuItem457.Name = "ToolStripMenuItem457"
        Me.ToolStripMenuItem457.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem457.Text = "插入(&I)"
        '
        'ToolStripMenuItem458
        '
        Me.ToolStripMenuItem458.Name = "ToolStripMenuItem458"
        Me.ToolStripMenuItem458.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.ToolStripMenuItem458.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem458.Text = "新建元件(&N)"
        '
        'ToolStripSeparator159
        '
        Me.ToolStripSeparator159.Name = "ToolStripSeparator159"
        Me.ToolStripSeparator159.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem459
        '
        Me.ToolStripMenuItem459.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem460, Me.ToolStripMenuItem461, Me.ToolStripMenuItem462, Me.ToolStripSeparator160, Me.ToolStripMenuItem463, Me.ToolStripMenuItem464, Me.ToolStripMenuItem465, Me.ToolStripSeparator161, Me.ToolStripMenuItem466})
        Me.ToolStripMenuItem459.Name = "ToolStripMenuItem459"
        Me.ToolStripMenuItem459.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem459.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem460
        '
        Me.ToolStripMenuItem460.Name = "ToolStripMenuItem460"
        Me.ToolStripMenuItem460.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem460.Text = "图层(&L)"
        '
        'ToolStripMenuItem461
        '
        Me.ToolStripMenuItem461.Name = "ToolStripMenuItem461"
        Me.ToolStripMenuItem461.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem461.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem462
        '
        Me.ToolStripMenuItem462.Name = "ToolStripMenuItem462"
        Me.ToolStripMenuItem462.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem462.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator160
        '
        Me.ToolStripSeparator160.Name = "ToolStripSeparator160"
        Me.ToolStripSeparator160.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem463
        '
        Me.ToolStripMenuItem463.Name = "ToolStripMenuItem463"
        Me.ToolStripMenuItem463.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem463.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem463.Text = "帧(&F)"
        '
        'ToolStripMenuItem464
        '
        Me.ToolStripMenuItem464.Name = "ToolStripMenuItem464"
        Me.ToolStripMenuItem464.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem464.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem465
        '
        Me.ToolStripMenuItem465.Name = "ToolStripMenuItem465"
        Me.ToolStripMenuItem465.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem465.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator161
        '
        Me.ToolStripSeparator161.Name = "ToolStripSeparator161"
        Me.ToolStripSeparator161.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem466
        '
        Me.ToolStripMenuItem466.Name = "ToolStripMenuItem466"
        Me.ToolStripMenuItem466.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem466.Text = "创建补间动画"
        '
        'ToolStripMenuItem467
        '
        Me.ToolStripMenuItem467.Name = "ToolStripMenuItem467"
        Me.ToolStripMenuItem467.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem467.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator162
        '
        Me.ToolStripSeparator162.Name = "ToolStripSeparator162"
        Me.ToolStripSeparator162.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem468
        '
        Me.ToolStripMenuItem468.Name = "ToolStripMenuItem468"
        Me.ToolStripMenuItem468.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem468.Text = "场景(&S)"
        '
        'ToolStripMenuItem469
        '
        Me.ToolStripMenuItem469.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem470, Me.ToolStripMenuItem471, Me.ToolStripMenuItem472, Me.ToolStripSeparator163, Me.ToolStripMenuItem473, Me.ToolStripMenuItem474, Me.ToolStripMenuItem475, Me.ToolStripMenuItem476, Me.ToolStripSeparator164, Me.ToolStripMenuItem477, Me.ToolStripMenuItem478, Me.ToolStripSeparator165, Me.ToolStripMenuItem479, Me.ToolStripMenuItem480, Me.ToolStripMenuItem481, Me.ToolStripSeparator166, Me.ToolStripMenuItem482, Me.ToolStripMenuItem483})
        Me.ToolStripMenuItem469.Name = "ToolStripMenuItem469"
        Me.ToolStripMenuItem469.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem469.Text = "修改(&M)"
        '
        'ToolStripMenuItem470
        '
        Me.ToolStripMenuItem470.Name = "ToolStripMenuItem470"
        Me.ToolStripMenuItem470.ShortcutKeyDisplayString = "Ctrl+J"
        Me.ToolStripMenuItem470.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem470.Text = "文档(&D)..."
        '
        'ToolStripMenuItem471
        '
        Me.ToolStripMenuItem471.Name = "ToolStripMenuItem471"
        Me.ToolStripMenuItem471.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem471.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem471.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem472
        '
        Me.ToolStripMenuItem472.Name = "ToolStripMenuItem472"
        Me.ToolStripMenuItem472.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem472.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem472.Text = "分离(&K)"
        '
        'ToolStripSeparator163
        '
        Me.ToolStripSeparator163.Name = "ToolStripSeparator163"
        Me.ToolStripSeparator163.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem473
        '
        Me.ToolStripMenuItem473.Name = "ToolStripMenuItem473"
        Me.ToolStripMenuItem473.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem473.Text = "位图(&B)"
        '
        'ToolStripMenuItem474
        '
        Me.ToolStripMenuItem474.Name = "ToolStripMenuItem474"
        Me.ToolStripMenuItem474.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem474.Text = "元件(&S)"
        '
        'ToolStripMenuItem475
        '
        Me.ToolStripMenuItem475.Name = "ToolStripMenuItem475"
        Me.ToolStripMenuItem475.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem475.Text = "形状(&P)"
        '
        'ToolStripMenuItem476
        '
        Me.ToolStripMenuItem476.Name = "ToolStripMenuItem476"
        Me.ToolStripMenuItem476.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem476.Text = "合并对象"
        '
        'ToolStripSeparator164
        '
        Me.ToolStripSeparator164.Name = "ToolStripSeparator164"
        Me.ToolStripSeparator164.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem477
        '
        Me.ToolStripMenuItem477.Name = "ToolStripMenuItem477"
        Me.ToolStripMenuItem477.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem477.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem478
        '
        Me.ToolStripMenuItem478.Name = "ToolStripMenuItem478"
        Me.ToolStripMenuItem478.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem478.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator165
        '
        Me.ToolStripSeparator165.Name = "ToolStripSeparator165"
        Me.ToolStripSeparator165.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem479
        '
        Me.ToolStripMenuItem479.Name = "ToolStripMenuItem479"
        Me.ToolStripMenuItem479.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem479.Text = "变形(&T)"
        '
        'ToolStripMenuItem480
        '
        Me.ToolStripMenuItem480.Name = "ToolStripMenuItem480"
        Me.ToolStripMenuItem480.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem480.Text = "排列(&A)"
        '
        'ToolStripMenuItem481
        '
        Me.ToolStripMenuItem481.Name = "ToolStripMenuItem481"
        Me.ToolStripMenuItem481.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem481.Text = "对齐(&N)"
        '
        'ToolStripSeparator166
        '
        Me.ToolStripSeparator166.Name = "ToolStripSeparator166"
        Me.ToolStripSeparator166.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem482
        '
        Me.ToolStripMenuItem482.Name = "ToolStripMenuItem482"
        Me.ToolStripMenuItem482.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem482.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem482.Text = "组合(&G)"
        '
        'ToolStripMenuItem483
        '
        Me.ToolStripMenuItem483.Name = "ToolStripMenuItem483"
        Me.ToolStripMenuItem483.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem483.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem483.Text = "取消组合(&U)"
        '
        'ToolStripMenuItem484
        '
        Me.ToolStripMenuItem484.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem485, Me.ToolStripMenuItem486, Me.ToolStripMenuItem487, Me.ToolStripSeparator167, Me.ToolStripMenuItem488, Me.ToolStripMenuItem489, Me.ToolStripSeparator168, Me.ToolStripMenuItem490, Me.ToolStripSeparator169, Me.ToolStripMenuItem491, Me.ToolStripMenuItem492})
        Me.ToolStripMenuItem484.Name = "ToolStripMenuItem484"
        Me.ToolStripMenuItem484.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem484.Text = "文本(&T)"
        '
        'ToolStripMenuItem485
        '
        Me.ToolStripMenuItem485.Name = "ToolStripMenuItem485"
        Me.ToolStripMenuItem485.ShortcutKeyDisplayString = "▶"
        Me.ToolStripMenuItem485.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem485.Text = "字体(&F)"
        '
        'ToolStripMenuItem486
        '
        Me.ToolStripMenuItem486.Name = "ToolStripMenuItem486"
        Me.ToolStripMenuItem486.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem486.Text = "大小(&S)"
        '
        'ToolStripMenuItem487
        '
        Me.ToolStripMenuItem487.Name = "ToolStripMenuItem487"
        Me.ToolStripMenuItem487.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem487.Text = "样式(&Y)"
        '
        'ToolStripSeparator167
        '
        Me.ToolStripSeparator167.Name = "ToolStripSeparator167"
        Me.ToolStripSeparator167.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem488
        '
        Me.ToolStripMenuItem488.Name = "ToolStripMenuItem488"
        Me.ToolStripMenuItem488.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem488.Text = "对齐(&A)"
        '
        'ToolStripMenuItem489
        '
        Me.ToolStripMenuItem489.Name = "ToolStripMenuItem489"
        Me.ToolStripMenuItem489.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem489.Text = "字母间距(&L)"
        '
        'ToolStripSeparator168
        '
        Me.ToolStripSeparator168.Name = "ToolStripSeparator168"
        Me.ToolStripSeparator168.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem490
        '
        Me.ToolStripMenuItem490.Name = "ToolStripMenuItem490"
        Me.ToolStripMenuItem490.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem490.Text = "可滚动(&R)"
        '
        'ToolStripSeparator169
        '
        Me.ToolStripSeparator169.Name = "ToolStripSeparator169"
        Me.ToolStripSeparator169.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem491
        '
        Me.ToolStripMenuItem491.Name = "ToolStripMenuItem491"
        Me.ToolStripMenuItem491.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem491.Text = "检查拼写(&C)"
        '
        'ToolStripMenuItem492
        '
        Me.ToolStripMenuItem492.Name = "ToolStripMenuItem492"
        Me.ToolStripMenuItem492.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem492.Text = "拼写设置(&P)"
        '
        'ToolStripMenuItem493
        '
        Me.ToolStripMenuItem493.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem494, Me.ToolStripMenuItem495, Me.ToolStripMenuItem496, Me.ToolStripSeparator170, Me.ToolStripMenuItem497})
        Me.ToolStripMenuItem493.Name = "ToolStripMenuItem493"
        Me.ToolStripMenuItem493.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem493.Text = "命令(&C)"
        '
        'ToolStripMenuItem494
        '
        Me.ToolStripMenuItem494.Name = "ToolStripMenuItem494"
        Me.ToolStripMenuItem494.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem494.Text = "管理保存的命令(&M)"
        '
        'ToolStripMenuItem495
        '
        Me.ToolStripMenuItem495.Name = "ToolStripMenuItem495"
        Me.ToolStripMenuItem495.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem495.Text = "获取更多命令(&G)"
        '
        'ToolStripMenuItem496
        '
        Me.ToolStripMenuItem496.Name = "ToolStripMenuItem496"
        Me.ToolStripMenuItem496.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem496.Text = "运行命令(&R)"
        '
        'ToolStripSeparator170
        '
        Me.ToolStripSeparator170.Name = "ToolStripSeparator170"
        Me.ToolStripSeparator170.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem497
        '
        Me.ToolStripMenuItem497.Name = "ToolStripMenuItem497"
        Me.ToolStripMenuItem497.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem497.Text = "未找到任何命令"
        '
        'ToolStripMenuItem498
        '
        Me.ToolStripMenuItem498.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem499, Me.ToolStripMenuItem500, Me.ToolStripMenuItem501, Me.ToolStripSeparator171, Me.ToolStripMenuItem502, Me.ToolStripMenuItem503, Me.ToolStripSeparator172, Me.ToolStripMenuItem504, Me.ToolStripMenuItem505, Me.ToolStripMenuItem506, Me.ToolStripMenuItem507, Me.ToolStripSeparator173, Me.ToolStripMenuItem508, Me.ToolStripMenuItem509, Me.ToolStripSeparator174, Me.ToolStripMenuItem510, Me.ToolStripMenuItem511, Me.ToolStripSeparator175, Me.ToolStripMenuItem512, Me.ToolStripMenuItem513, Me.ToolStripMenuItem514, Me.ToolStripMenuItem515})
        Me.ToolStripMenuItem498.Name = "ToolStripMenuItem498"
        Me.ToolStripMenuItem498.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem498.Text = "控制(&O)"
        '
        'ToolStripMenuItem499
        '
        Me.ToolStripMenuItem499.Name = "ToolStripMenuItem499"
        Me.ToolStripMenuItem499.ShortcutKeyDisplayString = "Enter"
        Me.ToolStripMenuItem499.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem499.Text = "播放(&P)"
        '
        'ToolStripMenuItem500
        '
        Me.ToolStripMenuItem500.Name = "ToolStripMenuItem500"
        Me.ToolStripMenuItem500.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem500.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem500.Text = "后退(&R)"
        '
        'ToolStripMenuItem501
        '
        Me.ToolStripMenuItem501.Name = "ToolStripMenuItem501"
        Me.ToolStripMenuItem501.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem501.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator171
        '
        Me.ToolStripSeparator171.Name = "ToolStripSeparator171"
        Me.ToolStripSeparator171.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem502
        '
        Me.ToolStripMenuItem502.Name = "ToolStripMenuItem502"
        Me.ToolStripMenuItem502.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem502.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem503
        '
        Me.ToolStripMenuItem503.Name = "ToolStripMenuItem503"
        Me.ToolStripMenuItem503.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem503.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator172
        '
        Me.ToolStripSeparator172.Name = "ToolStripSeparator172"
        Me.ToolStripSeparator172.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem504
        '
        Me.ToolStripMenuItem504.Name = "ToolStripMenuItem504"
        Me.ToolStripMenuItem504.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem504.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem504.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem505
        '
        Me.ToolStripMenuItem505.Name = "ToolStripMenuItem505"
        Me.ToolStripMenuItem505.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem505.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem505.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem506
        '
        Me.ToolStripMenuItem506.Name = "ToolStripMenuItem506"
        Me.ToolStripMenuItem506.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem506.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem506.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem507
        '
        Me.ToolStripMenuItem507.Name = "ToolStripMenuItem507"
        Me.ToolStripMenuItem507.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem507.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem507.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem507.Text = "测试项目(&J)"
        '
        'ToolStripSeparator173
        '
        Me.ToolStripSeparator173.Name = "ToolStripSeparator173"
        Me.ToolStripSeparator173.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem508
        '
        Me.ToolStripMenuItem508.Name = "ToolStripMenuItem508"
        Me.ToolStripMenuItem508.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem508.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem509
        '
        Me.ToolStripMenuItem509.Name = "ToolStripMenuItem509"
        Me.ToolStripMenuItem509.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem509.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator174
        '
        Me.ToolStripSeparator174.Name = "ToolStripSeparator174"
        Me.ToolStripSeparator174.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem510
        '
        Me.ToolStripMenuItem510.Name = "ToolStripMenuItem510"
        Me.ToolStripMenuItem510.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem510.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem511
        '
        Me.ToolStripMenuItem511.Name = "ToolStripMenuItem511"
        Me.ToolStripMenuItem511.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem511.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator175
        '
        Me.ToolStripSeparator175.Name = "ToolStripSeparator175"
        Me.ToolStripSeparator175.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem512
        '
        Me.ToolStripMenuItem512.Name = "ToolStripMenuItem512"
        Me.ToolStripMenuItem512.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem512.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem512.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem513
        '
        Me.ToolStripMenuItem513.Name = "ToolStripMenuItem513"
        Me.ToolStripMenuItem513.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem513.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem513.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem514
        '
        Me.ToolStripMenuItem514.Name = "ToolStripMenuItem514"
        Me.ToolStripMenuItem514.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem514.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem514.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem515
        '
        Me.ToolStripMenuItem515.Name = "ToolStripMenuItem515"
        Me.ToolStripMenuItem515.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem515.Text = "静音(&N)"
        '
        'ToolStripMenuItem516
        '
        Me.ToolStripMenuItem516.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem517, Me.ToolStripMenuItem518, Me.ToolStripMenuItem519, Me.ToolStripMenuItem520, Me.ToolStripMenuItem521})
        Me.ToolStripMenuItem516.Name = "ToolStripMenuItem516"
        Me.ToolStripMenuItem516.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem516.Text = "测试"
        Me.ToolStripMenuItem516.Visible = False
        '
        'ToolStripMenuItem517
        '
        Me.ToolStripMenuItem517.Name = "ToolStripMenuItem517"
        Me.ToolStripMenuItem517.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem517.Text = "测试窗口"
        '
        'ToolStripMenuItem518
        '
        Me.ToolStripMenuItem518.Name = "ToolStripMenuItem518"
        Me.ToolStripMenuItem518.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem518.Text = "重新加载"
        '
        'ToolStripMenuItem519
        '
        Me.ToolStripMenuItem519.Name = "ToolStripMenuItem519"
        Me.ToolStripMenuItem519.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem519.Text = "下一题"
        '
        'ToolStripMenuItem520
        '
        Me.ToolStripMenuItem520.Name = "ToolStripMenuItem520"
        Me.ToolStripMenuItem520.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem520.Text = "上一题"
        '
        'ToolStripMenuItem521
        '
        Me.ToolStripMenuItem521.Name = "ToolStripMenuItem521"
        Me.ToolStripMenuItem521.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem521.Text = "临时测试"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.创建补间动画ToolStripMenuItem1, Me.ToolStripSeparator176, Me.插入帧ToolStripMenuItem, Me.删除帧ToolStripMenuItem, Me.ToolStripSeparator177, Me.插入关键帧ToolStripMenuItem, Me.插入空白关键帧ToolStripMenuItem, Me.清除关键帧ToolStripMenuItem, Me.插入空白关键帧ToolStripMenuItem1, Me.转换为关键帧ToolStripMenuItem, Me.转换为空白关键帧ToolStripMenuItem, Me.ToolStripSeparator178, Me.剪切帧ToolStripMenuItem, Me.复制帧ToolStripMenuItem, Me.粘贴帧ToolStripMenuItem, Me.清除帧ToolStripMenuItem, Me.选择所有帧ToolStripMenuItem, Me.ToolStripSeparator179, Me.翻转帧ToolStripMenuItem, Me.同步符号ToolStripMenuItem, Me.ToolStripSeparator180, Me.动作ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(167, 408)
        '
        '创建补间动画ToolStripMenuItem1
        '
        Me.创建补间动画ToolStripMenuItem1.Name = "创建补间动画ToolStripMenuItem1"
        Me.创建补间动画ToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.创建补间动画ToolStripMenuItem1.Text = "创建补间动画"
        '
        'ToolStripSeparator176
        '
        Me.ToolStripSeparator176.Name = "ToolStripSeparator176"
        Me.ToolStripSeparator176.Size = New System.Drawing.Size(163, 6)
        '
        '插入帧ToolStripMenuItem
        '
        Me.插入帧ToolStripMenuItem.Name = "插入帧ToolStripMenuItem"
        Me.插入帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.插入帧ToolStripMenuItem.Text = "插入帧"
        '
        '删除帧ToolStripMenuItem
        '
        Me.删除帧ToolStripMenuItem.Name = "删除帧ToolStripMenuItem"
        Me.删除帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.删除帧ToolStripMenuItem.Text = "删除帧"
        '
        'ToolStripSeparator177
        '
        Me.ToolStripSeparator177.Name = "ToolStripSeparator177"
        Me.ToolStripSeparator177.Size = New System.Drawing.Size(163, 6)
        '
        '插入关键帧ToolStripMenuItem
        '
        Me.插入关键帧ToolStripMenuItem.Name = "插入关键帧ToolStripMenuItem"
        Me.插入关键帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.插入关键帧ToolStripMenuItem.Text = "插入关键帧"
        '
        '插入空白关键帧ToolStripMenuItem
        '
        Me.插入空白关键帧ToolStripMenuItem.Name = "插入空白关键帧ToolStripMenuItem"
        Me.插入空白关键帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.插入空白关键帧ToolStripMenuItem.Text = "插入空白关键帧"
        '
        '清除关键帧ToolStripMenuItem
        '
        Me.清除关键帧ToolStripMenuItem.Name = "清除关键帧ToolStripMenuItem"
        Me.清除关键帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.清除关键帧ToolStripMenuItem.Text = "清除关键帧"
        '
        '插入空白关键帧ToolStripMenuItem1
        '
        Me.插入空白关键帧ToolStripMenuItem1.Name = "插入空白关键帧ToolStripMenuItem1"
        Me.插入空白关键帧ToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.插入空白关键帧ToolStripMenuItem1.Text = "插入空白关键帧"
        '
        '转换为关键帧ToolStripMenuItem
        '
        Me.转换为关键帧ToolStripMenuItem.Name = "转换为关键帧ToolStripMenuItem"
        Me.转换为关键帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.转换为关键帧ToolStripMenuItem.Text = "转换为关键帧"
        '
        '转换为空白关键帧ToolStripMenuItem
        '
        Me.转换为空白关键帧ToolStripMenuItem.Name = "转换为空白关键帧ToolStripMenuItem"
        Me.转换为空白关键帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.转换为空白关键帧ToolStripMenuItem.Text = "转换为空白关键帧"
        '
        'ToolStripSeparator178
        '
        Me.ToolStripSeparator178.Name = "ToolStripSeparator178"
        Me.ToolStripSeparator178.Size = New System.Drawing.Size(163, 6)
        '
        '剪切帧ToolStripMenuItem
        '
        Me.剪切帧ToolStripMenuItem.Name = "剪切帧ToolStripMenuItem"
        Me.剪切帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.剪切帧ToolStripMenuItem.Text = "剪切帧"
        '
        '复制帧ToolStripMenuItem
        '
        Me.复制帧ToolStripMenuItem.Name = "复制帧ToolStripMenuItem"
        Me.复制帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.复制帧ToolStripMenuItem.Text = "复制帧"
        '
        '粘贴帧ToolStripMenuItem
        '
        Me.粘贴帧ToolStripMenuItem.Name = "粘贴帧ToolStripMenuItem"
        Me.粘贴帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.粘贴帧ToolStripMenuItem.Text = "粘贴帧"
        '
        '清除帧ToolStripMenuItem
        '
        Me.清除帧ToolStripMenuItem.Name = "清除帧ToolStripMenuItem"
        Me.清除帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.清除帧ToolStripMenuItem.Text = "清除帧"
        '
        '选择所有帧ToolStripMenuItem
        '
        Me.选择所有帧ToolStripMenuItem.Name = "选择所有帧ToolStripMenuItem"
        Me.选择所有帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.选择所有帧ToolStripMenuItem.Text = "选择所有帧"
        '
        'ToolStripSeparator179
        '
        Me.ToolStripSeparator179.Name = "ToolStripSeparator179"
        Me.ToolStripSeparator179.Size = New System.Drawing.Size(163, 6)
        '
        '翻转帧ToolStripMenuItem
        '
        Me.翻转帧ToolStripMenuItem.Name = "翻转帧ToolStripMenuItem"
        Me.翻转帧ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.翻转帧ToolStripMenuItem.Text = "翻转帧"
        '
        '同步符号ToolStripMenuItem
        '
        Me.同步符号ToolStripMenuItem.Name = "同步符号ToolStripMenuItem"
        Me.同步符号ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.同步符号ToolStripMenuItem.Text = "同步符号"
        '
        'ToolStripSeparator180
        '
        Me.ToolStripSeparator180.Name = "ToolStripSeparator180"
        Me.ToolStripSeparator180.Size = New System.Drawing.Size(163, 6)
        '
        '动作ToolStripMenuItem
        '
        Me.动作ToolStripMenuItem.Name = "动作ToolStripMenuItem"
        Me.动作ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.动作ToolStripMenuItem.Text = "动作"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources._1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.AxShockwaveFlash1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dianji)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 500)
        Me.Panel1.TabIndex = 4
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(213, 112)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(326, 276)
        Me.AxShockwaveFlash1.TabIndex = 3
        Me.AxShockwaveFlash1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Location = New System.Drawing.Point(250, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 35)
        Me.Label2.TabIndex = 2
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(435, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 52)
        Me.Label1.TabIndex = 1
        '
        'dianji
        '
        Me.dianji.BackColor = System.Drawing.Color.Transparent
        Me.dianji.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dianji.Location = New System.Drawing.Point(283, 62)
        Me.dianji.Name = "dianji"
        Me.dianji.Size = New System.Drawing.Size(11, 18)
        Me.dianji.TabIndex = 0
        '
        'chuangti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(750, 524)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "chuangti"
        Me.Text = "Macromedia Flash 8.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
