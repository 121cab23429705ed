Partial Class chuangti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.ToolStripMenuItem369.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem369.Text = "播放(&P)"
        '
        'ToolStripMenuItem370
        '
        Me.ToolStripMenuItem370.Name = "ToolStripMenuItem370"
        Me.ToolStripMenuItem370.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem370.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem370.Text = "后退(&R)"
        '
        'ToolStripMenuItem371
        '
        Me.ToolStripMenuItem371.Name = "ToolStripMenuItem371"
        Me.ToolStripMenuItem371.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem371.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator136
        '
        Me.ToolStripSeparator136.Name = "ToolStripSeparator136"
        Me.ToolStripSeparator136.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem372
        '
        Me.ToolStripMenuItem372.Name = "ToolStripMenuItem372"
        Me.ToolStripMenuItem372.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem372.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem373
        '
        Me.ToolStripMenuItem373.Name = "ToolStripMenuItem373"
        Me.ToolStripMenuItem373.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem373.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator137
        '
        Me.ToolStripSeparator137.Name = "ToolStripSeparator137"
        Me.ToolStripSeparator137.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem374
        '
        Me.ToolStripMenuItem374.Name = "ToolStripMenuItem374"
        Me.ToolStripMenuItem374.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem374.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem374.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem375
        '
        Me.ToolStripMenuItem375.Name = "ToolStripMenuItem375"
        Me.ToolStripMenuItem375.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem375.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem375.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem376
        '
        Me.ToolStripMenuItem376.Name = "ToolStripMenuItem376"
        Me.ToolStripMenuItem376.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem376.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem376.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem377
        '
        Me.ToolStripMenuItem377.Name = "ToolStripMenuItem377"
        Me.ToolStripMenuItem377.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem377.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem377.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem377.Text = "测试项目(&J)"
        '
        'ToolStripSeparator138
        '
        Me.ToolStripSeparator138.Name = "ToolStripSeparator138"
        Me.ToolStripSeparator138.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem378
        '
        Me.ToolStripMenuItem378.Name = "ToolStripMenuItem378"
        Me.ToolStripMenuItem378.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem378.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem379
        '
        Me.ToolStripMenuItem379.Name = "ToolStripMenuItem379"
        Me.ToolStripMenuItem379.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem379.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator139
        '
        Me.ToolStripSeparator139.Name = "ToolStripSeparator139"
        Me.ToolStripSeparator139.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem380
        '
        Me.ToolStripMenuItem380.Name = "ToolStripMenuItem380"
        Me.ToolStripMenuItem380.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem380.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem381
        '
        Me.ToolStripMenuItem381.Name = "ToolStripMenuItem381"
        Me.ToolStripMenuItem381.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem381.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator140
        '
        Me.ToolStripSeparator140.Name = "ToolStripSeparator140"
        Me.ToolStripSeparator140.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem382
        '
        Me.ToolStripMenuItem382.Name = "ToolStripMenuItem382"
        Me.ToolStripMenuItem382.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem382.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem382.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem383
        '
        Me.ToolStripMenuItem383.Name = "ToolStripMenuItem383"
        Me.ToolStripMenuItem383.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem383.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem383.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem384
        '
        Me.ToolStripMenuItem384.Name = "ToolStripMenuItem384"
        Me.ToolStripMenuItem384.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem384.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem384.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem385
        '
        Me.ToolStripMenuItem385.Name = "ToolStripMenuItem385"
        Me.ToolStripMenuItem385.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem385.Text = "静音(&N)"
        '
        'ToolStripMenuItem386
        '
        Me.ToolStripMenuItem386.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem387, Me.ToolStripMenuItem388, Me.ToolStripMenuItem389, Me.ToolStripMenuItem390, Me.ToolStripMenuItem391})
        Me.ToolStripMenuItem386.Name = "ToolStripMenuItem386"
        Me.ToolStripMenuItem386.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem386.Text = "测试"
        Me.ToolStripMenuItem386.Visible = False
        '
        'ToolStripMenuItem387
        '
        Me.ToolStripMenuItem387.Name = "ToolStripMenuItem387"
        Me.ToolStripMenuItem387.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem387.Text = "测试窗口"
        '
        'ToolStripMenuItem388
        '
        Me.ToolStripMenuItem388.Name = "ToolStripMenuItem388"
        Me.ToolStripMenuItem388.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem388.Text = "重新加载"
        '
        'ToolStripMenuItem389
        '
        Me.ToolStripMenuItem389.Name = "ToolStripMenuItem389"
        Me.ToolStripMenuItem389.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem389.Text = "下一题"
        '
        'ToolStripMenuItem390
        '
        Me.ToolStripMenuItem390.Name = "ToolStripMenuItem390"
        Me.ToolStripMenuItem390.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem390.Text = "上一题"
        '
        'ToolStripMenuItem391
        '
        Me.ToolStripMenuItem391.Name = "ToolStripMenuItem391"
        Me.ToolStripMenuItem391.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem391.Text = "临时测试"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem522, Me.ToolStripMenuItem523, Me.ToolStripSeparator176, Me.ToolStripMenuItem524, Me.ToolStripMenuItem525, Me.ToolStripSeparator177, Me.ToolStripMenuItem526, Me.ToolStripSeparator178, Me.ToolStripMenuItem527, Me.ToolStripMenuItem528, Me.ToolStripSeparator179, Me.ToolStripMenuItem529, Me.ToolStripSeparator180, Me.ToolStripMenuItem530, Me.ToolStripMenuItem531, Me.ToolStripMenuItem532, Me.ToolStripSeparator181, Me.ToolStripMenuItem533, Me.ToolStripMenuItem534, Me.ToolStripSeparator182, Me.ToolStripMenuItem535, Me.ToolStripMenuItem536, Me.ToolStripSeparator183, Me.ToolStripMenuItem537, Me.ToolStripSeparator184, Me.ToolStripMenuItem538, Me.ToolStripSeparator185, Me.拷贝图层样式ToolStripMenuItem, Me.粘贴图层样式ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(259, 520)
        '
        'ToolStripMenuItem522
        '
        Me.ToolStripMenuItem522.Name = "ToolStripMenuItem522"
        Me.ToolStripMenuItem522.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem522.Text = "图层属性"
        '
        'ToolStripMenuItem523
        '
        Me.ToolStripMenuItem523.Name = "ToolStripMenuItem523"
        Me.ToolStripMenuItem523.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem523.Text = "混合选项"
        '
        'ToolStripSeparator176
        '
        Me.ToolStripSeparator176.Name = "ToolStripSeparator176"
        Me.ToolStripSeparator176.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem524
        '
        Me.ToolStripMenuItem524.Name = "ToolStripMenuItem524"
        Me.ToolStripMenuItem524.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem524.Text = "复制图层"
        '
        'ToolStripMenuItem525
        '
        Me.ToolStripMenuItem525.Name = "ToolStripMenuItem525"
        Me.ToolStripMenuItem525.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem525.Text = "删除图层"
        '
        'ToolStripSeparator177
        '
        Me.ToolStripSeparator177.Name = "ToolStripSeparator177"
        Me.ToolStripSeparator177.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem526
        '
        Me.ToolStripMenuItem526.Name = "ToolStripMenuItem526"
        Me.ToolStripMenuItem526.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem526.Text = "编组到新建智能对象图层中"
        '
        'ToolStripSeparator178
        '
        Me.ToolStripSeparator178.Name = "ToolStripSeparator178"
        Me.ToolStripSeparator178.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem527
        '
        Me.ToolStripMenuItem527.Name = "ToolStripMenuItem527"
        Me.ToolStripMenuItem527.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem527.Text = "链接图层"
        '
        'ToolStripMenuItem528
        '
        Me.ToolStripMenuItem528.Name = "ToolStripMenuItem528"
        Me.ToolStripMenuItem528.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem528.Text = "选择链接图层"
        '
        'ToolStripSeparator179
        '
        Me.ToolStripSeparator179.Name = "ToolStripSeparator179"
        Me.ToolStripSeparator179.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem529
        '
        Me.ToolStripMenuItem529.Name = "ToolStripMenuItem529"
        Me.ToolStripMenuItem529.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem529.Text = "选择相似图层"
        '
        'ToolStripSeparator180
        '
        Me.ToolStripSeparator180.Name = "ToolStripSeparator180"
        Me.ToolStripSeparator180.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem530
        '
        Me.ToolStripMenuItem530.Name = "ToolStripMenuItem530"
        Me.ToolStripMenuItem530.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem530.Text = "栅格化文字"
        '
        'ToolStripMenuItem531
        '
        Me.ToolStripMenuItem531.Name = "ToolStripMenuItem531"
        Me.ToolStripMenuItem531.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem531.Text = "构建工作路径"
        '
        'ToolStripMenuItem532
        '
        Me.ToolStripMenuItem532.Name = "ToolStripMenuItem532"
        Me.ToolStripMenuItem532.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem532.Text = "转换为形状"
        '
        'ToolStripSeparator181
        '
        Me.ToolStripSeparator181.Name = "ToolStripSeparator181"
        Me.ToolStripSeparator181.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem533
        '
        Me.ToolStripMenuItem533.Name = "ToolStripMenuItem533"
        Me.ToolStripMenuItem533.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem533.Text = "水平"
        '
        'ToolStripMenuItem534
        '
        Me.ToolStripMenuItem534.Name = "ToolStripMenuItem534"
        Me.ToolStripMenuItem534.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem534.Text = "竖直"
        '
        'ToolStripSeparator182
        '
        Me.ToolStripSeparator182.Name = "ToolStripSeparator182"
        Me.ToolStripSeparator182.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem535
        '
        Me.ToolStripMenuItem535.Name = "ToolStripMenuItem535"
        Me.ToolStripMenuItem535.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem535.Text = "消除锯齿方式为无"
        '
        'ToolStripMenuItem536
        '
        Me.ToolStripMenuItem536.Name = "ToolStripMenuItem536"
        Me.ToolStripMenuItem536.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem536.Text = "消除锯齿方式为锐利"
        '
        'ToolStripSeparator183
        '
        Me.ToolStripSeparator183.Name = "ToolStripSeparator183"
        Me.ToolStripSeparator183.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem537
        '
        Me.ToolStripMenuItem537.Name = "ToolStripMenuItem537"
        Me.ToolStripMenuItem537.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem537.Text = "转换为段落文本"
        '
        'ToolStripSeparator184
        '
        Me.ToolStripSeparator184.Name = "ToolStripSeparator184"
        Me.ToolStripSeparator184.Size = New System.Drawing.Size(255, 6)
        '
        'ToolStripMenuItem538
        '
        Me.ToolStripMenuItem538.Name = "ToolStripMenuItem538"
        Me.ToolStripMenuItem538.Size = New System.Drawing.Size(258, 24)
        Me.ToolStripMenuItem538.Text = "文字变形"
        '
        'ToolStripSeparator185
        '
        Me.ToolStripSeparator185.Name = "ToolStripSeparator185"
        Me.ToolStripSeparator185.Size = New System.Drawing.Size(255, 6)
        '
        '拷贝图层样式ToolStripMenuItem
        '
        Me.拷贝图层样式ToolStripMenuItem.Name = "拷贝图层样式ToolStripMenuItem"
        Me.拷贝图层样式ToolStripMenuItem.Size = New System.Drawing.Size(258, 24)
        Me.拷贝图层样式ToolStripMenuItem.Text = "拷贝图层样式"
        '
        '粘贴图层样式ToolStripMenuItem
        '
        Me.粘贴图层样式ToolStripMenuItem.Name = "粘贴图层样式ToolStripMenuItem"
        Me.粘贴图层样式ToolStripMenuItem.Size = New System.Drawing.Size(258, 24)
        Me.粘贴图层样式ToolStripMenuItem.Text = "粘贴图层样式"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.photoshop, Me.编辑EToolStripMenuItem1, Me.图像IToolStripMenuItem, Me.图层LToolStripMenuItem1, Me.选择SToolStripMenuItem, Me.滤镜TToolStripMenuItem, Me.视图VToolStripMenuItem1, Me.窗口WToolStripMenuItem, Me.测试ToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip2.Size = New System.Drawing.Size(1000, 28)
        Me.MenuStrip2.TabIndex = 11
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'photoshop
        '
        Me.photoshop.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem1, Me.打开OToolStripMenuItem1, Me.浏览BToolStripMenuItem, Me.打开位AToolStripMenuItem, Me.最近打开文件RToolStripMenuItem, Me.ToolStripSeparator186, Me.在ImageReady中编辑DToolStripMenuItem, Me.ToolStripSeparator187, Me.关闭CToolStripMenuItem1, Me.关闭全部ToolStripMenuItem, Me.关闭并转到bridgtToolStripMenuItem, Me.存储SToolStripMenuItem, Me.存储为VToolStripMenuItem, Me.存储版本IToolStripMenuItem, Me.存储为Web所用格式WToolStripMenuItem, Me.恢复TToolStripMenuItem, Me.ToolStripSeparator188, Me.置入LToolStripMenuItem, Me.ToolStripSeparator189, Me.导入MToolStripMenuItem, Me.导出EToolStripMenuItem1, Me.自动UToolStripMenuItem, Me.脚本KToolStripMenuItem, Me.ToolStripSeparator190, Me.文件简介FToolStripMenuItem, Me.ToolStripSeparator191, Me.页面设置GToolStripMenuItem, Me.打印预览HToolStripMenuItem, Me.打印PToolStripMenuItem1, Me.打印一份ToolStripMenuItem, Me.联机打印IToolStripMenuItem})
        Me.photoshop.Name = "photoshop"
        Me.photoshop.Size = New System.Drawing.Size(69, 24)
        Me.photoshop.Text = "文件(&F)"
        '
        '新建NToolStripMenuItem1
        '
        Me.新建NToolStripMenuItem1.Name = "新建NToolStripMenuItem1"
        Me.新建NToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.新建NToolStripMenuItem1.Text = "新建(&N)"
        '
        '打开OToolStripMenuItem1
        '
        Me.打开OToolStripMenuItem1.Name = "打开OToolStripMenuItem1"
        Me.打开OToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.打开OToolStripMenuItem1.Text = "打开(&O)"
        '
        '浏览BToolStripMenuItem
        '
        Me.浏览BToolStripMenuItem.Name = "浏览BToolStripMenuItem"
        Me.浏览BToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.浏览BToolStripMenuItem.Text = "浏览(&B)"
        '
        '打开位AToolStripMenuItem
        '
        Me.打开位AToolStripMenuItem.Name = "打开位AToolStripMenuItem"
        Me.打开位AToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.打开位AToolStripMenuItem.Text = "打开为(&A)"
        '
        '最近打开文件RToolStripMenuItem
        '
        Me.最近打开文件RToolStripMenuItem.Name = "最近打开文件RToolStripMenuItem"
        Me.最近打开文件RToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.最近打开文件RToolStripMenuItem.Text = "最近打开文件(&R)"
        '
        'ToolStripSeparator186
        '
        Me.ToolStripSeparator186.Name = "ToolStripSeparator186"
        Me.ToolStripSeparator186.Size = New System.Drawing.Size(246, 6)
        '
        '在ImageReady中编辑DToolStripMenuItem
        '
        Me.在ImageReady中编辑DToolStripMenuItem.Name = "在ImageReady中编辑DToolStripMenuItem"
        Me.在ImageReady中编辑DToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.在ImageReady中编辑DToolStripMenuItem.Text = "在ImageReady中编辑(D)"
        '
        'ToolStripSeparator187
        '
        Me.ToolStripSeparator187.Name = "ToolStripSeparator187"
        Me.ToolStripSeparator187.Size = New System.Drawing.Size(246, 6)
        '
        '关闭CToolStripMenuItem1
        '
        Me.关闭CToolStripMenuItem1.Name = "关闭CToolStripMenuItem1"
        Me.关闭CToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.关闭CToolStripMenuItem1.Text = "关闭(&C)"
        '
        '关闭全部ToolStripMenuItem
        '
        Me.关闭全部ToolStripMenuItem.Name = "关闭全部ToolStripMenuItem"
        Me.关闭全部ToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.关闭全部ToolStripMenuItem.Text = "关闭全部"
        '
        '关闭并转到bridgtToolStripMenuItem
        '
        Me.关闭并转到bridgtToolStripMenuItem.Name = "关闭并转到bridgtToolStripMenuItem"
        Me.关闭并转到bridgtToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.关闭并转到bridgtToolStripMenuItem.Text = "关闭并转到bridgt"
        '
        '存储SToolStripMenuItem
        '
        Me.存储SToolStripMenuItem.Name = "存储SToolStripMenuItem"
        Me.存储SToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.存储SToolStripMenuItem.Text = "存储(&S)"
        '
        '存储为VToolStripMenuItem
        '
        Me.存储为VToolStripMenuItem.Name = "存储为VToolStripMenuItem"
        Me.存储为VToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.存储为VToolStripMenuItem.Text = "存储为(&V)"
        '
        '存储版本IToolStripMenuItem
        '
        Me.存储版本IToolStripMenuItem.Name = "存储版本IToolStripMenuItem"
        Me.存储版本IToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.存储版本IToolStripMenuItem.Text = "存储版本(&I)"
        '
        '存储为Web所用格式WToolStripMenuItem
        '
        Me.存储为Web所用格式WToolStripMenuItem.Name = "存储为Web所用格式WToolStripMenuItem"
        Me.存储为Web所用格式WToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.存储为Web所用格式WToolStripMenuItem.Text = "存储为Web所用格式(&W)"
        '
        '恢复TToolStripMenuItem
        '
        Me.恢复TToolStripMenuItem.Name = "恢复TToolStripMenuItem"
        Me.恢复TToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.恢复TToolStripMenuItem.Text = "恢复(&T)"
        '
        'ToolStripSeparator188
        '
        Me.ToolStripSeparator188.Name = "ToolStripSeparator188"
        Me.ToolStripSeparator188.Size = New System.Drawing.Size(246, 6)
        '
        '置入LToolStripMenuItem
        '
        Me.置入LToolStripMenuItem.Name = "置入LToolStripMenuItem"
        Me.置入LToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.置入LToolStripMenuItem.Text = "置入(&L)"
        '
        'ToolStripSeparator189
        '
        Me.ToolStripSeparator189.Name = "ToolStripSeparator189"
        Me.ToolStripSeparator189.Size = New System.Drawing.Size(246, 6)
        '
        '导入MToolStripMenuItem
        '
        Me.导入MToolStripMenuItem.Name = "导入MToolStripMenuItem"
        Me.导入MToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.导入MToolStripMenuItem.Text = "导入(&M)"
        '
        '导出EToolStripMenuItem1
        '
        Me.导出EToolStripMenuItem1.Name = "导出EToolStripMenuItem1"
        Me.导出EToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.导出EToolStripMenuItem1.Text = "导出(&E)"
        '
        '自动UToolStripMenuItem
        '
        Me.自动UToolStripMenuItem.Name = "自动UToolStripMenuItem"
        Me.自动UToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.自动UToolStripMenuItem.Text = "自动(&U)"
        '
        '脚本KToolStripMenuItem
        '
        Me.脚本KToolStripMenuItem.Name = "脚本KToolStripMenuItem"
        Me.脚本KToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.脚本KToolStripMenuItem.Text = "脚本(&K)"
        '
        'ToolStripSeparator190
        '
        Me.ToolStripSeparator190.Name = "ToolStripSeparator190"
        Me.ToolStripSeparator190.Size = New System.Drawing.Size(246, 6)
        '
        '文件简介FToolStripMenuItem
        '
        Me.文件简介FToolStripMenuItem.Name = "文件简介FToolStripMenuItem"
        Me.文件简介FToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.文件简介FToolStripMenuItem.Text = "文件简介(&F)"
        '
        'ToolStripSeparator191
        '
        Me.ToolStripSeparator191.Name = "ToolStripSeparator191"
        Me.ToolStripSeparator191.Size = New System.Drawing.Size(246, 6)
        '
        '页面设置GToolStripMenuItem
        '
        Me.页面设置GToolStripMenuItem.Name = "页面设置GToolStripMenuItem"
        Me.页面设置GToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.页面设置GToolStripMenuItem.Text = "页面设置(&G)"
        '
        '打印预览HToolStripMenuItem
        '
        Me.打印预览HToolStripMenuItem.Name = "打印预览HToolStripMenuItem"
        Me.打印预览HToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.打印预览HToolStripMenuItem.Text = "打印预览(&H)"
        '
        '打印PToolStripMenuItem1
        '
        Me.打印PToolStripMenuItem1.Name = "打印PToolStripMenuItem1"
        Me.打印PToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.打印PToolStripMenuItem1.Text = "打印(&P)"
        '
        '打印一份ToolStripMenuItem
        '
        Me.打印一份ToolStripMenuItem.Name = "打印一份ToolStripMenuItem"
        Me.打印一份ToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.打印一份ToolStripMenuItem.Text = "打印一份(&Y)"
        '
        '联机打印IToolStripMenuItem
        '
        Me.联机打印IToolStripMenuItem.Name = "联机打印IToolStripMenuItem"
        Me.联机打印IToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.联机打印IToolStripMenuItem.Text = "联机打印(&I)"
        '
        '编辑EToolStripMenuItem1
        '
        Me.编辑EToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.还原OToolStripMenuItem, Me.前进一步WToolStripMenuItem, Me.后退一步KToolStripMenuItem, Me.ToolStripSeparator192, Me.减隐DToolStripMenuItem, Me.ToolStripSeparator193, Me.剪切ToolStripMenuItem, Me.拷贝CToolStripMenuItem, Me.合并拷贝YToolStripMenuItem, Me.粘贴PToolStripMenuItem, Me.贴入PToolStripMenuItem, Me.清除EToolStripMenuItem, Me.ToolStripSeparator194, Me.拼写检查HToolStripMenuItem, Me.查找和替换文本XToolStripMenuItem, Me.ToolStripSeparator195, Me.填充LToolStripMenuItem, Me.描边SToolStripMenuItem, Me.ToolStripSeparator196, Me.自由变换FToolStripMenuItem, Me.变换ToolStripMenuItem, Me.ToolStripSeparator197, Me.定义画笔预设BToolStripMenuItem, Me.定义图案QToolStripMenuItem, Me.定义自定形状JToolStripMenuItem, Me.ToolStripSeparator198, Me.清理RToolStripMenuItem, Me.ToolStripSeparator199, Me.AdobePDF预设AToolStripMenuItem, Me.预设管理器MToolStripMenuItem, Me.ToolStripSeparator200, Me.颜色设置GToolStripMenuItem, Me.指定配置文件ToolStripMenuItem, Me.转换为指定配置文件VToolStripMenuItem, Me.ToolStripSeparator201, Me.键盘快捷键ZToolStripMenuItem})
        Me.编辑EToolStripMenuItem1.Name = "编辑EToolStripMenuItem1"
        Me.编辑EToolStripMenuItem1.Size = New System.Drawing.Size(69, 24)
        Me.编辑EToolStripMenuItem1.Text = "编辑(&E)"
        '
        '还原OToolStripMenuItem
        '
        Me.还原OToolStripMenuItem.Name = "还原OToolStripMenuItem"
        Me.还原OToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.还原OToolStripMenuItem.Text = "还原(&O)"
        '
        '前进一步WToolStripMenuItem
        '
        Me.前进一步WToolStripMenuItem.Name = "前进一步WToolStripMenuItem"
        Me.前进一步WToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.前进一步WToolStripMenuItem.Text = "前进一步(&W)"
        '
        '后退一步KToolStripMenuItem
        '
        Me.后退一步KToolStripMenuItem.Name = "后退一步KToolStripMenuItem"
        Me.后退一步KToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.后退一步KToolStripMenuItem.Text = "后退一步(&K)"
        '
        'ToolStripSeparator192
        '
        Me.ToolStripSeparator192.Name = "ToolStripSeparator192"
        Me.ToolStripSeparator192.Size = New System.Drawing.Size(230, 6)
        '
        '减隐DToolStripMenuItem
        '
        Me.减隐DToolStripMenuItem.Name = "减隐DToolStripMenuItem"
        Me.减隐DToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.减隐DToolStripMenuItem.Text = "减隐(&D)"
        '
        'ToolStripSeparator193
        '
        Me.ToolStripSeparator193.Name = "ToolStripSeparator193"
        Me.ToolStripSeparator193.Size = New System.Drawing.Size(230, 6)
        '
        '剪切ToolStripMenuItem
        '
        Me.剪切ToolStripMenuItem.Name = "剪切ToolStripMenuItem"
        Me.剪切ToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.剪切ToolStripMenuItem.Text = "剪切"
        '
        '拷贝CToolStripMenuItem
        '
        Me.拷贝CToolStripMenuItem.Name = "拷贝CToolStripMenuItem"
        Me.拷贝CToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.拷贝CToolStripMenuItem.Text = "拷贝(&C)"
        '
        '合并拷贝YToolStripMenuItem
        '
        Me.合并拷贝YToolStripMenuItem.Name = "合并拷贝YToolStripMenuItem"
        Me.合并拷贝YToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.合并拷贝YToolStripMenuItem.Text = "合并拷贝(&Y)"
        '
        '粘贴PToolStripMenuItem
        '
        Me.粘贴PToolStripMenuItem.Name = "粘贴PToolStripMenuItem"
        Me.粘贴PToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.粘贴PToolStripMenuItem.Text = "粘贴(&P)"
        '
        '贴入PToolStripMenuItem
        '
        Me.贴入PToolStripMenuItem.Name = "贴入PToolStripMenuItem"
        Me.贴入PToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.贴入PToolStripMenuItem.Text = "贴入(&P)"
        '
        '清除EToolStripMenuItem
        '
        Me.清除EToolStripMenuItem.Name = "清除EToolStripMenuItem"
        Me.清除EToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.清除EToolStripMenuItem.Text = "清除(&E)"
        '
        'ToolStripSeparator194
        '
        Me.ToolStripSeparator194.Name = "ToolStripSeparator194"
        Me.ToolStripSeparator194.Size = New System.Drawing.Size(230, 6)
        '
        '拼写检查HToolStripMenuItem
        '
        Me.拼写检查HToolStripMenuItem.Name = "拼写检查HToolStripMenuItem"
        Me.拼写检查HToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.拼写检查HToolStripMenuItem.Text = "拼写检查(&H)"
        '
        '查找和替换文本XToolStripMenuItem
        '
        Me.查找和替换文本XToolStripMenuItem.Name = "查找和替换文本XToolStripMenuItem"
        Me.查找和替换文本XToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.查找和替换文本XToolStripMenuItem.Text = "查找和替换文本(&X)"
        '
        'ToolStripSeparator195
        '
        Me.ToolStripSeparator195.Name = "ToolStripSeparator195"
        Me.ToolStripSeparator195.Size = New System.Drawing.Size(230, 6)
        '
        '填充LToolStripMenuItem
        '
        Me.填充LToolStripMenuItem.Name = "填充LToolStripMenuItem"
        Me.填充LToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.填充LToolStripMenuItem.Text = "填充(&L)"
        '
        '描边SToolStripMenuItem
        '
        Me.描边SToolStripMenuItem.Name = "描边SToolStripMenuItem"
        Me.描边SToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.描边SToolStripMenuItem.Text = "描边(&S)"
        '
        'ToolStripSeparator196
        '
        Me.ToolStripSeparator196.Name = "ToolStripSeparator196"
        Me.ToolStripSeparator196.Size = New System.Drawing.Size(230, 6)
        '
        '自由变换FToolStripMenuItem
        '
        Me.自由变换FToolStripMenuItem.Name = "自由变换FToolStripMenuItem"
        Me.自由变换FToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.自由变换FToolStripMenuItem.Text = "自由变换(&F)"
        '
        '变换ToolStripMenuItem
        '
        Me.变换ToolStripMenuItem.Name = "变换ToolStripMenuItem"
        Me.变换ToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.变换ToolStripMenuItem.Text = "变换"
        '
        'ToolStripSeparator197
        '
        Me.ToolStripSeparator197.Name = "ToolStripSeparator197"
        Me.ToolStripSeparator197.Size = New System.Drawing.Size(230, 6)
        '
        '定义画笔预设BToolStripMenuItem
        '
        Me.定义画笔预设BToolStripMenuItem.Enabled = False
        Me.定义画笔预设BToolStripMenuItem.Name = "定义画笔预设BToolStripMenuItem"
        Me.定义画笔预设BToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.定义画笔预设BToolStripMenuItem.Text = "定义画笔预设(&B)"
        '
        '定义图案QToolStripMenuItem
        '
        Me.定义图案QToolStripMenuItem.Name = "定义图案QToolStripMenuItem"
        Me.定义图案QToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.定义图案QToolStripMenuItem.Text = "定义图案(&Q)"
        '
        '定义自定形状JToolStripMenuItem
        '
        Me.定义自定形状JToolStripMenuItem.Name = "定义自定形状JToolStripMenuItem"
        Me.定义自定形状JToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.定义自定形状JToolStripMenuItem.Text = "定义自定形状(&J)"
        '
        'ToolStripSeparator198
        '
        Me.ToolStripSeparator198.Name = "ToolStripSeparator198"
        Me.ToolStripSeparator198.Size = New System.Drawing.Size(230, 6)
        '
        '清理RToolStripMenuItem
        '
        Me.清理RToolStripMenuItem.Name = "清理RToolStripMenuItem"
        Me.清理RToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.清理RToolStripMenuItem.Text = "清理(&R)"
        '
        'ToolStripSeparator199
        '
        Me.ToolStripSeparator199.Name = "ToolStripSeparator199"
        Me.ToolStripSeparator199.Size = New System.Drawing.Size(230, 6)
        '
        'AdobePDF预设AToolStripMenuItem
        '
        Me.AdobePDF预设AToolStripMenuItem.Name = "AdobePDF预设AToolStripMenuItem"
        Me.AdobePDF预设AToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.AdobePDF预设AToolStripMenuItem.Text = "Adobe PDF 预设(&A)"
        '
        '预设管理器MToolStripMenuItem
        '
        Me.预设管理器MToolStripMenuItem.Name = "预设管理器MToolStripMenuItem"
        Me.预设管理器MToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.预设管理器MToolStripMenuItem.Text = "预设管理器(&M)"
        '
        'ToolStripSeparator200
        '
        Me.ToolStripSeparator200.Name = "ToolStripSeparator200"
        Me.ToolStripSeparator200.Size = New System.Drawing.Size(230, 6)
        '
        '颜色设置GToolStripMenuItem
        '
        Me.颜色设置GToolStripMenuItem.Name = "颜色设置GToolStripMenuItem"
        Me.颜色设置GToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.颜色设置GToolStripMenuItem.Text = "颜色设置(&G)"
        '
        '指定配置文件ToolStripMenuItem
        '
        Me.指定配置文件ToolStripMenuItem.Name = "指定配置文件ToolStripMenuItem"
        Me.指定配置文件ToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.指定配置文件ToolStripMenuItem.Text = "指定配置文件"
        '
        '转换为指定配置文件VToolStripMenuItem
        '
        Me.转换为指定配置文件VToolStripMenuItem.Name = "转换为指定配置文件VToolStripMenuItem"
        Me.转换为指定配置文件VToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.转换为指定配置文件VToolStripMenuItem.Text = "转换为指定配置文件(&V)"
        '
        'ToolStripSeparator201
        '
        Me.ToolStripSeparator201.Name = "ToolStripSeparator201"
        Me.ToolStripSeparator201.Size = New System.Drawing.Size(230, 6)
        '
        '键盘快捷键ZToolStripMenuItem
        '
        Me.键盘快捷键ZToolStripMenuItem.Name = "键盘快捷键ZToolStripMenuItem"
        Me.键盘快捷键ZToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.键盘快捷键ZToolStripMenuItem.Text = "键盘快捷键(&Z)"
        '
        '图像IToolStripMenuItem
        '
        Me.图像IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.模式MToolStripMenuItem, Me.ToolStripSeparator204, Me.调整AToolStripMenuItem, Me.ToolStripSeparator208, Me.复制DToolStripMenuItem, Me.应用图像YToolStripMenuItem, Me.计算CToolStripMenuItem, Me.ToolStripSeparator209, Me.图像大小IToolStripMenuItem, Me.画布大小SToolStripMenuItem, Me.像素长宽比XToolStripMenuItem, Me.旋转画布EToolStripMenuItem, Me.裁剪PToolStripMenuItem, Me.裁切RToolStripMenuItem, Me.显示全部VToolStripMenuItem, Me.ToolStripSeparator210, Me.变量BToolStripMenuItem, Me.应用数据组LToolStripMenuItem, Me.ToolStripSeparator211, Me.陷印TToolStripMenuItem})
        Me.图像IToolStripMenuItem.Name = "图像IToolStripMenuItem"
        Me.图像IToolStripMenuItem.Size = New System.Drawing.Size(65, 24)
        Me.图像IToolStripMenuItem.Text = "图像(&I)"
        '
        '模式MToolStripMenuItem
        '
        Me.模式MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.位图BToolStripMenuItem1, Me.灰度GToolStripMenuItem, Me.双色调DToolStripMenuItem, Me.索引颜色IToolStripMenuItem, Me.RGB颜色IToolStripMenuItem, Me.CMYK颜色CToolStripMenuItem, Me.Lab颜色LToolStripMenuItem, Me.多通道MToolStripMenuItem, Me.ToolStripSeparator202, Me.位通道AToolStripMenuItem, Me.位通道NToolStripMenuItem, Me.位通道EToolStripMenuItem, Me.ToolStripSeparator203, Me.颜色表TToolStripMenuItem})
        Me.模式MToolStripMenuItem.Name = "模式MToolStripMenuItem"
        Me.模式MToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.模式MToolStripMenuItem.Text = "模式(&M)"
        '
        '位图BToolStripMenuItem1
        '
        Me.位图BToolStripMenuItem1.Name = "位图BToolStripMenuItem1"
        Me.位图BToolStripMenuItem1.Size = New System.Drawing.Size(172, 24)
        Me.位图BToolStripMenuItem1.Text = "位图(B)"
        '
        '灰度GToolStripMenuItem
        '
        Me.灰度GToolStripMenuItem.Name = "灰度GToolStripMenuItem"
        Me.灰度GToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.灰度GToolStripMenuItem.Text = "灰度(G)"
        '
        '双色调DToolStripMenuItem
        '
        Me.双色调DToolStripMenuItem.Name = "双色调DToolStripMenuItem"
        Me.双色调DToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.双色调DToolStripMenuItem.Text = "双色调(D)"
        '
        '索引颜色IToolStripMenuItem
        '
        Me.索引颜色IToolStripMenuItem.Name = "索引颜色IToolStripMenuItem"
        Me.索引颜色IToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.索引颜色IToolStripMenuItem.Text = "索引颜色(I)"
        '
        'RGB颜色IToolStripMenuItem
        '
        Me.RGB颜色IToolStripMenuItem.Name = "RGB颜色IToolStripMenuItem"
        Me.RGB颜色IToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.RGB颜色IToolStripMenuItem.Text = "RGB颜色(I)"
        '
        'CMYK颜色CToolStripMenuItem
        '
        Me.CMYK颜色CToolStripMenuItem.Name = "CMYK颜色CToolStripMenuItem"
        Me.CMYK颜色CToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.CMYK颜色CToolStripMenuItem.Text = "CMYK颜色(C)"
        '
        'Lab颜色LToolStripMenuItem
        '
        Me.Lab颜色LToolStripMenuItem.Name = "Lab颜色LToolStripMenuItem"
        Me.Lab颜色LToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.Lab颜色LToolStripMenuItem.Text = "Lab颜色(L)"
        '
        '多通道MToolStripMenuItem
        '
        Me.多通道MToolStripMenuItem.Name = "多通道MToolStripMenuItem"
        Me.多通道MToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.多通道MToolStripMenuItem.Text = "多通道(&M)"
        '
        'ToolStripSeparator202
        '
        Me.ToolStripSeparator202.Name = "ToolStripSeparator202"
        Me.ToolStripSeparator202.Size = New System.Drawing.Size(169, 6)
        '
        '位通道AToolStripMenuItem
        '
        Me.位通道AToolStripMenuItem.Name = "位通道AToolStripMenuItem"
        Me.位通道AToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.位通道AToolStripMenuItem.Text = "8位/通道(A)"
        '
        '位通道NToolStripMenuItem
        '
        Me.位通道NToolStripMenuItem.Name = "位通道NToolStripMenuItem"
        Me.位通道NToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.位通道NToolStripMenuItem.Text = "16位/通道(N)"
        '
        '位通道EToolStripMenuItem
        '
        Me.位通道EToolStripMenuItem.Name = "位通道EToolStripMenuItem"
        Me.位通道EToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.位通道EToolStripMenuItem.Text = "32位/通道(E)"
        '
        'ToolStripSeparator203
        '
        Me.ToolStripSeparator203.Name = "ToolStripSeparator203"
        Me.ToolStripSeparator203.Size = New System.Drawing.Size(169, 6)
        '
        '颜色表TToolStripMenuItem
        '
        Me.颜色表TToolStripMenuItem.Name = "颜色表TToolStripMenuItem"
        Me.颜色表TToolStripMenuItem.Size = New System.Drawing.Size(172, 24)
        Me.颜色表TToolStripMenuItem.Text = "颜色表(T)"
        '
        'ToolStripSeparator204
        '
        Me.ToolStripSeparator204.Name = "ToolStripSeparator204"
        Me.ToolStripSeparator204.Size = New System.Drawing.Size(170, 6)
        '
        '调整AToolStripMenuItem
        '
        Me.调整AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.色阶LToolStripMenuItem, Me.自动色阶AToolStripMenuItem, Me.自动对比度UToolStripMenuItem, Me.自动颜色OToolStripMenuItem, Me.曲线VToolStripMenuItem, Me.色彩平衡BToolStripMenuItem, Me.亮度对比度CToolStripMenuItem, Me.ToolStripSeparator205, Me.色相饱和度HToolStripMenuItem, Me.去色DToolStripMenuItem, Me.匹配颜色MToolStripMenuItem, Me.替换颜色RToolStripMenuItem, Me.可选颜色SToolStripMenuItem, Me.通道混合器XToolStripMenuItem, Me.渐变映射GToolStripMenuItem, Me.照片滤镜FToolStripMenuItem, Me.阴影高光WToolStripMenuItem, Me.曝光度EToolStripMenuItem, Me.ToolStripSeparator206, Me.反相IToolStripMenuItem, Me.色调均化QToolStripMenuItem, Me.阈值TToolStripMenuItem, Me.色调分离PToolStripMenuItem, Me.ToolStripSeparator207, Me.变化ToolStripMenuItem})
        Me.调整AToolStripMenuItem.Name = "调整AToolStripMenuItem"
        Me.调整AToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.调整AToolStripMenuItem.Text = "调整(&A)"
        '
        '色阶LToolStripMenuItem
        '
        Me.色阶LToolStripMenuItem.Name = "色阶LToolStripMenuItem"
        Me.色阶LToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.色阶LToolStripMenuItem.Text = "色阶(L)"
        '
        '自动色阶AToolStripMenuItem
        '
        Me.自动色阶AToolStripMenuItem.Name = "自动色阶AToolStripMenuItem"
        Me.自动色阶AToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.自动色阶AToolStripMenuItem.Text = "自动色阶(A)"
        '
        '自动对比度UToolStripMenuItem
        '
        Me.自动对比度UToolStripMenuItem.Name = "自动对比度UToolStripMenuItem"
        Me.自动对比度UToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.自动对比度UToolStripMenuItem.Text = "自动对比度(U)"
        '
        '自动颜色OToolStripMenuItem
        '
        Me.自动颜色OToolStripMenuItem.Name = "自动颜色OToolStripMenuItem"
        Me.自动颜色OToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.自动颜色OToolStripMenuItem.Text = "自动颜色(O)"
        '
        '曲线VToolStripMenuItem
        '
        Me.曲线VToolStripMenuItem.Name = "曲线VToolStripMenuItem"
        Me.曲线VToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.曲线VToolStripMenuItem.Text = "曲线(V)"
        '
        '色彩平衡BToolStripMenuItem
        '
        Me.色彩平衡BToolStripMenuItem.Name = "色彩平衡BToolStripMenuItem"
        Me.色彩平衡BToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.色彩平衡BToolStripMenuItem.Text = "色彩平衡(B)"
        '
        '亮度对比度CToolStripMenuItem
        '
        Me.亮度对比度CToolStripMenuItem.Name = "亮度对比度CToolStripMenuItem"
        Me.亮度对比度CToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.亮度对比度CToolStripMenuItem.Text = "亮度/对比度(C)"
        '
        'ToolStripSeparator205
        '
        Me.ToolStripSeparator205.Name = "ToolStripSeparator205"
        Me.ToolStripSeparator205.Size = New System.Drawing.Size(178, 6)
        '
        '色相饱和度HToolStripMenuItem
        '
        Me.色相饱和度HToolStripMenuItem.Name = "色相饱和度HToolStripMenuItem"
        Me.色相饱和度HToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.色相饱和度HToolStripMenuItem.Text = "色相/饱和度(H)"
        '
        '去色DToolStripMenuItem
        '
        Me.去色DToolStripMenuItem.Name = "去色DToolStripMenuItem"
        Me.去色DToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.去色DToolStripMenuItem.Text = "去色(D)"
        '
        '匹配颜色MToolStripMenuItem
        '
        Me.匹配颜色MToolStripMenuItem.Name = "匹配颜色MToolStripMenuItem"
        Me.匹配颜色MToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.匹配颜色MToolStripMenuItem.Text = "匹配颜色(M)"
        '
        '替换颜色RToolStripMenuItem
        '
        Me.替换颜色RToolStripMenuItem.Name = "替换颜色RToolStripMenuItem"
        Me.替换颜色RToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.替换颜色RToolStripMenuItem.Text = "替换颜色(R)"
        '
        '可选颜色SToolStripMenuItem
        '
        Me.可选颜色SToolStripMenuItem.Name = "可选颜色SToolStripMenuItem"
        Me.可选颜色SToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.可选颜色SToolStripMenuItem.Text = "可选颜色(S)"
        '
        '通道混合器XToolStripMenuItem
        '
        Me.通道混合器XToolStripMenuItem.Name = "通道混合器XToolStripMenuItem"
        Me.通道混合器XToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.通道混合器XToolStripMenuItem.Text = "通道混合器(X)"
        '
        '渐变映射GToolStripMenuItem
        '
        Me.渐变映射GToolStripMenuItem.Name = "渐变映射GToolStripMenuItem"
        Me.渐变映射GToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.渐变映射GToolStripMenuItem.Text = "渐变映射(G)"
        '
        '照片滤镜FToolStripMenuItem
        '
        Me.照片滤镜FToolStripMenuItem.Name = "照片滤镜FToolStripMenuItem"
        Me.照片滤镜FToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.照片滤镜FToolStripMenuItem.Text = "照片滤镜(F)"
        '
        '阴影高光WToolStripMenuItem
        '
        Me.阴影高光WToolStripMenuItem.Name = "阴影高光WToolStripMenuItem"
        Me.阴影高光WToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.阴影高光WToolStripMenuItem.Text = "阴影/高光(W)"
        '
        '曝光度EToolStripMenuItem
        '
        Me.曝光度EToolStripMenuItem.Name = "曝光度EToolStripMenuItem"
        Me.曝光度EToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.曝光度EToolStripMenuItem.Text = "曝光度(E)"
        '
        'ToolStripSeparator206
        '
        Me.ToolStripSeparator206.Name = "ToolStripSeparator206"
        Me.ToolStripSeparator206.Size = New System.Drawing.Size(178, 6)
        '
        '反相IToolStripMenuItem
        '
        Me.反相IToolStripMenuItem.Name = "反相IToolStripMenuItem"
        Me.反相IToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.反相IToolStripMenuItem.Text = "反相(I)"
        '
        '色调均化QToolStripMenuItem
        '
        Me.色调均化QToolStripMenuItem.Name = "色调均化QToolStripMenuItem"
        Me.色调均化QToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.色调均化QToolStripMenuItem.Text = "色调均化(Q)"
        '
        '阈值TToolStripMenuItem
        '
        Me.阈值TToolStripMenuItem.Name = "阈值TToolStripMenuItem"
        Me.阈值TToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.阈值TToolStripMenuItem.Text = "阈值(T)"
        '
        '色调分离PToolStripMenuItem
        '
        Me.色调分离PToolStripMenuItem.Name = "色调分离PToolStripMenuItem"
        Me.色调分离PToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.色调分离PToolStripMenuItem.Text = "色调分离(P)"
        '
        'ToolStripSeparator207
        '
        Me.ToolStripSeparator207.Name = "ToolStripSeparator207"
        Me.ToolStripSeparator207.Size = New System.Drawing.Size(178, 6)
        '
        '变化ToolStripMenuItem
        '
        Me.变化ToolStripMenuItem.Name = "变化ToolStripMenuItem"
        Me.变化ToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.变化ToolStripMenuItem.Text = "变化..."
        '
        'ToolStripSeparator208
        '
        Me.ToolStripSeparator208.Name = "ToolStripSeparator208"
        Me.ToolStripSeparator208.Size = New System.Drawing.Size(170, 6)
        '
        '复制DToolStripMenuItem
        '
        Me.复制DToolStripMenuItem.Name = "复制DToolStripMenuItem"
        Me.复制DToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.复制DToolStripMenuItem.Text = "复制(D)"
        '
        '应用图像YToolStripMenuItem
        '
        Me.应用图像YToolStripMenuItem.Name = "应用图像YToolStripMenuItem"
        Me.应用图像YToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.应用图像YToolStripMenuItem.Text = "应用图像(Y)"
        '
        '计算CToolStripMenuItem
        '
        Me.计算CToolStripMenuItem.Name = "计算CToolStripMenuItem"
        Me.计算CToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.计算CToolStripMenuItem.Text = "计算(C)"
        '
        'ToolStripSeparator209
        '
        Me.ToolStripSeparator209.Name = "ToolStripSeparator209"
        Me.ToolStripSeparator209.Size = New System.Drawing.Size(170, 6)
        '
        '图像大小IToolStripMenuItem
        '
        Me.图像大小IToolStripMenuItem.Name = "图像大小IToolStripMenuItem"
        Me.图像大小IToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.图像大小IToolStripMenuItem.Text = "图像大小(I)"
        '
        '画布大小SToolStripMenuItem
        '
        Me.画布大小SToolStripMenuItem.Name = "画布大小SToolStripMenuItem"
        Me.画布大小SToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.画布大小SToolStripMenuItem.Text = "画布大小(S)"
        '
        '像素长宽比XToolStripMenuItem
        '
        Me.像素长宽比XToolStripMenuItem.Name = "像素长宽比XToolStripMenuItem"
        Me.像素长宽比XToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.像素长宽比XToolStripMenuItem.Text = "像素长宽比(X)"
        '
        '旋转画布EToolStripMenuItem
        '
        Me.旋转画布EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.度1ToolStripMenuItem, Me.度顺时针9ToolStripMenuItem, Me.度逆时针0ToolStripMenuItem, Me.任意角度AToolStripMenuItem, Me.水平翻转画布HToolStripMenuItem, Me.竖直翻转画布VToolStripMenuItem})
        Me.旋转画布EToolStripMenuItem.Name = "旋转画布EToolStripMenuItem"
        Me.旋转画布EToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.旋转画布EToolStripMenuItem.Text = "旋转画布(E)"
        '
        '度1ToolStripMenuItem
        '
        Me.度1ToolStripMenuItem.Name = "度1ToolStripMenuItem"
        Me.度1ToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
        Me.度1ToolStripMenuItem.Text = "180度(1)"
        '
        '度顺时针9ToolStripMenuItem
        '
        Me.度顺时针9ToolStripMenuItem.Name = "度顺时针9ToolStripMenuItem"
        Me.度顺时针9ToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
        Me.度顺时针9ToolStripMenuItem.Text = "90度(顺时针)(9)"
        '
        '度逆时针0ToolStripMenuItem
        '
        Me.度逆时针0ToolStripMenuItem.Name = "度逆时针0ToolStripMenuItem"
        Me.度逆时针0ToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
        Me.度逆时针0ToolStripMenuItem.Text = "90度(逆时针)(0)"
        '
        '任意角度AToolStripMenuItem
        '
        Me.任意角度AToolStripMenuItem.Name = "任意角度AToolStripMenuItem"
        Me.任意角度AToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
        Me.任意角度AToolStripMenuItem.Text = "任意角度(A)"
        '
        '水平翻转画布HToolStripMenuItem
        '
        Me.水平翻转画布HToolStripMenuItem.Name = "水平翻转画布HToolStripMenuItem"
        Me.水平翻转画布HToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
        Me.水平翻转画布HToolStripMenuItem.Text = "水平翻转画布(H)"
        '
        '竖直翻转画布VToolStripMenuItem
        '
        Me.竖直翻转画布VToolStripMenuItem.Name = "竖直翻转画布VToolStripMenuItem"
        Me.竖直翻转画布VToolStripMenuItem.Size = New System.Drawing.Size(190, 24)
    End Sub

End Class
