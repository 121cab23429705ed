Partial Class chuangti
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem89.Text = "变形(&T)"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem90.Text = "排列(&A)"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem91.Text = "对齐(&N)"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem92.Text = "组合(&G)"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem93.Text = "取消组合(&U)"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem95, Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripSeparator62, Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripSeparator63, Me.ToolStripMenuItem100, Me.ToolStripSeparator64, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102})
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem94.Text = "文本(&T)"
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.ShortcutKeyDisplayString = "▶"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem95.Text = "字体(&F)"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem96.Text = "大小(&S)"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem97.Text = "样式(&Y)"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem98.Text = "对齐(&A)"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem99.Text = "字母间距(&L)"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem100.Text = "可滚动(&R)"
        '
        'ToolStripSeparator64
        '
        Me.ToolStripSeparator64.Name = "ToolStripSeparator64"
        Me.ToolStripSeparator64.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem101.Text = "检查拼写(&C)"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem102.Text = "拼写设置(&P)"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.ToolStripSeparator65, Me.ToolStripMenuItem107})
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem103.Text = "命令(&C)"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(208, 24)
        Me.ToolStripMenuItem104.Text = "管理保存的命令(&M)"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(208, 24)
        Me.ToolStripMenuItem105.Text = "获取更多命令(&G)"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(208, 24)
        Me.ToolStripMenuItem106.Text = "运行命令(&R)"
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        Me.ToolStripSeparator65.Size = New System.Drawing.Size(205, 6)
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(208, 24)
        Me.ToolStripMenuItem107.Text = "未找到任何命令"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripSeparator66, Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripSeparator67, Me.ToolStripMenuItem114, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116, Me.ToolStripMenuItem117, Me.ToolStripSeparator68, Me.ToolStripMenuItem118, Me.ToolStripMenuItem119, Me.ToolStripSeparator69, Me.ToolStripMenuItem120, Me.ToolStripMenuItem121, Me.ToolStripSeparator70, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123, Me.ToolStripMenuItem124, Me.ToolStripMenuItem125})
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem108.Text = "控制(&O)"
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.ShortcutKeyDisplayString = "Enter"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem109.Text = "播放(&P)"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem110.Text = "后退(&R)"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem111.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        Me.ToolStripSeparator66.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem112.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem113.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator67
        '
        Me.ToolStripSeparator67.Name = "ToolStripSeparator67"
        Me.ToolStripSeparator67.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem114.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem115.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem116.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem117.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem117.Text = "测试项目(&J)"
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        Me.ToolStripSeparator68.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem118.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem119.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator69
        '
        Me.ToolStripSeparator69.Name = "ToolStripSeparator69"
        Me.ToolStripSeparator69.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem120.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem121.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        Me.ToolStripSeparator70.Size = New System.Drawing.Size(284, 6)
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem122.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem123.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem124.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(287, 24)
        Me.ToolStripMenuItem125.Text = "静音(&N)"
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem127, Me.ToolStripMenuItem128, Me.ToolStripMenuItem129, Me.ToolStripMenuItem130, Me.ToolStripMenuItem131})
        Me.ToolStripMenuItem126.Name = "ToolStripMenuItem126"
        Me.ToolStripMenuItem126.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem126.Text = "测试"
        Me.ToolStripMenuItem126.Visible = False
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem127.Text = "测试窗口"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem128.Text = "重新加载"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem129.Text = "下一题"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem130.Text = "上一题"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(138, 24)
        Me.ToolStripMenuItem131.Text = "临时测试"
        '
        'ToolStripMenuItem132
        '
        Me.ToolStripMenuItem132.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem133, Me.ToolStripMenuItem134, Me.ToolStripMenuItem135, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138, Me.ToolStripSeparator71, Me.ToolStripMenuItem139, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.ToolStripMenuItem143, Me.ToolStripMenuItem144, Me.ToolStripSeparator72, Me.ToolStripMenuItem145, Me.ToolStripMenuItem150, Me.ToolStripSeparator73, Me.ToolStripMenuItem151, Me.ToolStripMenuItem152, Me.ToolStripMenuItem153, Me.ToolStripSeparator74, Me.ToolStripMenuItem154, Me.ToolStripSeparator75, Me.ToolStripMenuItem155, Me.ToolStripMenuItem156, Me.ToolStripSeparator76, Me.ToolStripMenuItem157, Me.ToolStripSeparator77, Me.ToolStripMenuItem158, Me.ToolStripSeparator78, Me.ToolStripMenuItem159})
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem132.Text = "文件(&F)"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.ShortcutKeyDisplayString = "Ctrl+N"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem133.Text = "新建(&N)"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem134.Text = "打开(&O)"
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem135.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.ShowShortcutKeys = False
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem136.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem137.Text = "关闭(&C)"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem138.Text = "全部关闭"
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        Me.ToolStripSeparator71.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem139.Text = "保存(&S)"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem140.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem141.Text = "另存为(&A)"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem142.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem143.Text = "全部保存"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem144.Text = "还原(&T)"
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        Me.ToolStripSeparator72.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.ToolStripMenuItem149})
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem145.Text = "导入(&I)"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem146.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem147.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem148.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem149.Text = "导入视频"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem150.Text = "导出(&E)"
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        Me.ToolStripSeparator73.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem151.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem152.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem153.Text = "发布(&B)"
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        Me.ToolStripSeparator74.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem154.Text = "设备设置(&U)"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        Me.ToolStripSeparator75.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem155.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem156.Text = "打印(&P)"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        Me.ToolStripSeparator76.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem157.Text = "发送(&D)"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        Me.ToolStripSeparator77.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem158.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        Me.ToolStripSeparator78.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem159.Text = "退出(&X)"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem161, Me.ToolStripMenuItem162, Me.ToolStripSeparator79, Me.ToolStripMenuItem163, Me.ToolStripMenuItem164, Me.ToolStripMenuItem165, Me.ToolStripMenuItem166, Me.ToolStripMenuItem167, Me.ToolStripMenuItem168, Me.ToolStripSeparator80, Me.ToolStripMenuItem169, Me.ToolStripMenuItem170, Me.ToolStripMenuItem171, Me.ToolStripSeparator81, Me.ToolStripMenuItem172, Me.ToolStripMenuItem173, Me.ToolStripSeparator82, Me.ToolStripMenuItem174, Me.ToolStripSeparator83, Me.ToolStripMenuItem175, Me.ToolStripMenuItem176, Me.ToolStripMenuItem177, Me.ToolStripMenuItem178, Me.ToolStripSeparator84, Me.ToolStripMenuItem179, Me.ToolStripMenuItem180, Me.ToolStripMenuItem181, Me.ToolStripMenuItem182})
        Me.ToolStripMenuItem160.Name = "ToolStripMenuItem160"
        Me.ToolStripMenuItem160.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem160.Text = "编辑(&E)"
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.Name = "ToolStripMenuItem161"
        Me.ToolStripMenuItem161.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem161.Text = "撤销(&U)"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem162.Text = "重复(R)"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        Me.ToolStripSeparator79.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem163.Text = "剪切(&T)"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.Name = "ToolStripMenuItem164"
        Me.ToolStripMenuItem164.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem164.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem164.Text = "复制(&C)"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem165.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem166.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem167.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem168.Text = "清除(&A)"
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        Me.ToolStripSeparator80.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.Name = "ToolStripMenuItem169"
        Me.ToolStripMenuItem169.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem169.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem169.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem170
        '
        Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
        Me.ToolStripMenuItem170.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem170.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem170.Text = "全选(&L)"
        '
        'ToolStripMenuItem171
        '
        Me.ToolStripMenuItem171.Name = "ToolStripMenuItem171"
        Me.ToolStripMenuItem171.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem171.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem171.Text = "取消全选(&E)"
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        Me.ToolStripSeparator81.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem172
        '
        Me.ToolStripMenuItem172.Name = "ToolStripMenuItem172"
        Me.ToolStripMenuItem172.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem172.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem172.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem173
        '
        Me.ToolStripMenuItem173.Name = "ToolStripMenuItem173"
        Me.ToolStripMenuItem173.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem173.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem173.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator82
        '
        Me.ToolStripSeparator82.Name = "ToolStripSeparator82"
        Me.ToolStripSeparator82.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem174
        '
        Me.ToolStripMenuItem174.Name = "ToolStripMenuItem174"
        Me.ToolStripMenuItem174.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem174.Text = "时间轴(&M)"
        '
        'ToolStripSeparator83
        '
        Me.ToolStripSeparator83.Name = "ToolStripSeparator83"
        Me.ToolStripSeparator83.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem175
        '
        Me.ToolStripMenuItem175.Name = "ToolStripMenuItem175"
        Me.ToolStripMenuItem175.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem175.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem175.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem176
        '
        Me.ToolStripMenuItem176.Name = "ToolStripMenuItem176"
        Me.ToolStripMenuItem176.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem176.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem177
        '
        Me.ToolStripMenuItem177.Name = "ToolStripMenuItem177"
        Me.ToolStripMenuItem177.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem177.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem178
        '
        Me.ToolStripMenuItem178.Name = "ToolStripMenuItem178"
        Me.ToolStripMenuItem178.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem178.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator84
        '
        Me.ToolStripSeparator84.Name = "ToolStripSeparator84"
        Me.ToolStripSeparator84.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem179
        '
        Me.ToolStripMenuItem179.Name = "ToolStripMenuItem179"
        Me.ToolStripMenuItem179.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem179.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem179.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem180
        '
        Me.ToolStripMenuItem180.Name = "ToolStripMenuItem180"
        Me.ToolStripMenuItem180.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem180.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem181
        '
        Me.ToolStripMenuItem181.Name = "ToolStripMenuItem181"
        Me.ToolStripMenuItem181.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem181.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem182
        '
        Me.ToolStripMenuItem182.Name = "ToolStripMenuItem182"
        Me.ToolStripMenuItem182.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem182.Text = "快捷键(&K)"
        '
        'ToolStripMenuItem183
        '
        Me.ToolStripMenuItem183.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem184, Me.ToolStripSeparator85, Me.ToolStripMenuItem185, Me.ToolStripMenuItem186, Me.ToolStripMenuItem187, Me.ToolStripSeparator86, Me.ToolStripMenuItem188, Me.ToolStripMenuItem189, Me.ToolStripSeparator87, Me.ToolStripMenuItem190, Me.ToolStripMenuItem191, Me.ToolStripMenuItem192, Me.ToolStripMenuItem193, Me.ToolStripSeparator88, Me.ToolStripMenuItem194, Me.ToolStripMenuItem195, Me.ToolStripMenuItem196})
        Me.ToolStripMenuItem183.Name = "ToolStripMenuItem183"
        Me.ToolStripMenuItem183.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem183.Text = "视图(&V)"
        '
        'ToolStripMenuItem184
        '
        Me.ToolStripMenuItem184.Name = "ToolStripMenuItem184"
        Me.ToolStripMenuItem184.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem184.Text = "转到(&G)"
        '
        'ToolStripSeparator85
        '
        Me.ToolStripSeparator85.Name = "ToolStripSeparator85"
        Me.ToolStripSeparator85.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem185
        '
        Me.ToolStripMenuItem185.Name = "ToolStripMenuItem185"
        Me.ToolStripMenuItem185.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem185.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem185.Text = "放大(&I)"
        '
        'ToolStripMenuItem186
        '
        Me.ToolStripMenuItem186.Name = "ToolStripMenuItem186"
        Me.ToolStripMenuItem186.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem186.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem186.Text = "缩小(&O)"
        '
        'ToolStripMenuItem187
        '
        Me.ToolStripMenuItem187.Name = "ToolStripMenuItem187"
        Me.ToolStripMenuItem187.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem187.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator86
        '
        Me.ToolStripSeparator86.Name = "ToolStripSeparator86"
        Me.ToolStripSeparator86.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem188
        '
        Me.ToolStripMenuItem188.Name = "ToolStripMenuItem188"
        Me.ToolStripMenuItem188.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem188.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem189
        '
        Me.ToolStripMenuItem189.Name = "ToolStripMenuItem189"
        Me.ToolStripMenuItem189.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem189.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem189.Text = "工作区(&W)"
        '
        'ToolStripSeparator87
        '
        Me.ToolStripSeparator87.Name = "ToolStripSeparator87"
        Me.ToolStripSeparator87.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem190
        '
        Me.ToolStripMenuItem190.Name = "ToolStripMenuItem190"
        Me.ToolStripMenuItem190.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem190.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem190.Text = "标尺(&R)"
        '
        'ToolStripMenuItem191
        '
        Me.ToolStripMenuItem191.Name = "ToolStripMenuItem191"
        Me.ToolStripMenuItem191.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem191.Text = "网格(&D)"
        '
        'ToolStripMenuItem192
        '
        Me.ToolStripMenuItem192.Name = "ToolStripMenuItem192"
        Me.ToolStripMenuItem192.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem192.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem193
        '
        Me.ToolStripMenuItem193.Name = "ToolStripMenuItem193"
        Me.ToolStripMenuItem193.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem193.Text = "贴紧(&S)"
        '
        'ToolStripSeparator88
        '
        Me.ToolStripSeparator88.Name = "ToolStripSeparator88"
        Me.ToolStripSeparator88.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem194
        '
        Me.ToolStripMenuItem194.Name = "ToolStripMenuItem194"
        Me.ToolStripMenuItem194.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem194.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem194.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem195
        '
        Me.ToolStripMenuItem195.Name = "ToolStripMenuItem195"
        Me.ToolStripMenuItem195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem195.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem195.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem195.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem196
        '
        Me.ToolStripMenuItem196.Name = "ToolStripMenuItem196"
        Me.ToolStripMenuItem196.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem196.Text = "显示TAB键顺序(&T)"
        '
        'ToolStripMenuItem197
        '
        Me.ToolStripMenuItem197.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem198, Me.ToolStripSeparator89, Me.ToolStripMenuItem199, Me.ToolStripMenuItem207, Me.ToolStripSeparator92, Me.ToolStripMenuItem208})
        Me.ToolStripMenuItem197.Name = "ToolStripMenuItem197"
        Me.ToolStripMenuItem197.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem197.Text = "插入(&I)"
        '
        'ToolStripMenuItem198
        '
        Me.ToolStripMenuItem198.Name = "ToolStripMenuItem198"
        Me.ToolStripMenuItem198.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.ToolStripMenuItem198.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem198.Text = "新建元件(&N)"
        '
        'ToolStripSeparator89
        '
        Me.ToolStripSeparator89.Name = "ToolStripSeparator89"
        Me.ToolStripSeparator89.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripMenuItem199
        '
        Me.ToolStripMenuItem199.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem200, Me.ToolStripMenuItem201, Me.ToolStripMenuItem202, Me.ToolStripSeparator90, Me.ToolStripMenuItem203, Me.ToolStripMenuItem204, Me.ToolStripMenuItem205, Me.ToolStripSeparator91, Me.ToolStripMenuItem206})
        Me.ToolStripMenuItem199.Name = "ToolStripMenuItem199"
        Me.ToolStripMenuItem199.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem199.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem200
        '
        Me.ToolStripMenuItem200.Name = "ToolStripMenuItem200"
        Me.ToolStripMenuItem200.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem200.Text = "图层(&L)"
        '
        'ToolStripMenuItem201
        '
        Me.ToolStripMenuItem201.Name = "ToolStripMenuItem201"
        Me.ToolStripMenuItem201.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem201.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem202
        '
        Me.ToolStripMenuItem202.Name = "ToolStripMenuItem202"
        Me.ToolStripMenuItem202.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem202.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator90
        '
        Me.ToolStripSeparator90.Name = "ToolStripSeparator90"
        Me.ToolStripSeparator90.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem203
        '
        Me.ToolStripMenuItem203.Name = "ToolStripMenuItem203"
        Me.ToolStripMenuItem203.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem203.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem203.Text = "帧(&F)"
        '
        'ToolStripMenuItem204
        '
        Me.ToolStripMenuItem204.Name = "ToolStripMenuItem204"
        Me.ToolStripMenuItem204.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem204.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem205
        '
        Me.ToolStripMenuItem205.Name = "ToolStripMenuItem205"
        Me.ToolStripMenuItem205.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem205.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator91
        '
        Me.ToolStripSeparator91.Name = "ToolStripSeparator91"
        Me.ToolStripSeparator91.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem206
        '
        Me.ToolStripMenuItem206.Name = "ToolStripMenuItem206"
        Me.ToolStripMenuItem206.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem206.Text = "创建补间动画"
        '
        'ToolStripMenuItem207
        '
        Me.ToolStripMenuItem207.Name = "ToolStripMenuItem207"
        Me.ToolStripMenuItem207.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem207.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator92
        '
        Me.ToolStripSeparator92.Name = "ToolStripSeparator92"
        Me.ToolStripSeparator92.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripMenuItem208
        '
        Me.ToolStripMenuItem208.Name = "ToolStripMenuItem208"
        Me.ToolStripMenuItem208.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem208.Text = "场景(&S)"
        '
        'ToolStripMenuItem209
        '
        Me.ToolStripMenuItem209.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem210, Me.ToolStripMenuItem211, Me.ToolStripMenuItem212, Me.ToolStripSeparator93, Me.ToolStripMenuItem213, Me.ToolStripMenuItem214, Me.ToolStripMenuItem215, Me.ToolStripMenuItem216, Me.ToolStripSeparator94, Me.ToolStripMenuItem217, Me.ToolStripMenuItem218, Me.ToolStripSeparator95, Me.ToolStripMenuItem219, Me.ToolStripMenuItem220, Me.ToolStripMenuItem221, Me.ToolStripSeparator96, Me.ToolStripMenuItem222, Me.ToolStripMenuItem223})
        Me.ToolStripMenuItem209.Name = "ToolStripMenuItem209"
        Me.ToolStripMenuItem209.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem209.Text = "修改(&M)"
        '
        'ToolStripMenuItem210
        '
        Me.ToolStripMenuItem210.Name = "ToolStripMenuItem210"
        Me.ToolStripMenuItem210.ShortcutKeyDisplayString = "Ctrl+J"
        Me.ToolStripMenuItem210.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem210.Text = "文档(&D)..."
        '
        'ToolStripMenuItem211
        '
        Me.ToolStripMenuItem211.Name = "ToolStripMenuItem211"
        Me.ToolStripMenuItem211.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem211.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem211.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem212
        '
        Me.ToolStripMenuItem212.Name = "ToolStripMenuItem212"
        Me.ToolStripMenuItem212.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem212.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem212.Text = "分离(&K)"
        '
        'ToolStripSeparator93
        '
        Me.ToolStripSeparator93.Name = "ToolStripSeparator93"
        Me.ToolStripSeparator93.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem213
        '
        Me.ToolStripMenuItem213.Name = "ToolStripMenuItem213"
        Me.ToolStripMenuItem213.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem213.Text = "位图(&B)"
        '
        'ToolStripMenuItem214
        '
        Me.ToolStripMenuItem214.Name = "ToolStripMenuItem214"
        Me.ToolStripMenuItem214.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem214.Text = "元件(&S)"
        '
        'ToolStripMenuItem215
        '
        Me.ToolStripMenuItem215.Name = "ToolStripMenuItem215"
        Me.ToolStripMenuItem215.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem215.Text = "形状(&P)"
        '
        'ToolStripMenuItem216
        '
        Me.ToolStripMenuItem216.Name = "ToolStripMenuItem216"
        Me.ToolStripMenuItem216.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem216.Text = "合并对象"
        '
        'ToolStripSeparator94
        '
        Me.ToolStripSeparator94.Name = "ToolStripSeparator94"
        Me.ToolStripSeparator94.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem217
        '
        Me.ToolStripMenuItem217.Name = "ToolStripMenuItem217"
        Me.ToolStripMenuItem217.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem217.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem218
        '
        Me.ToolStripMenuItem218.Name = "ToolStripMenuItem218"
        Me.ToolStripMenuItem218.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem218.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator95
        '
        Me.ToolStripSeparator95.Name = "ToolStripSeparator95"
        Me.ToolStripSeparator95.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem219
        '
        Me.ToolStripMenuItem219.Name = "ToolStripMenuItem219"
        Me.ToolStripMenuItem219.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem219.Text = "变形(&T)"
        '
        'ToolStripMenuItem220
        '
        Me.ToolStripMenuItem220.Name = "ToolStripMenuItem220"
        Me.ToolStripMenuItem220.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem220.Text = "排列(&A)"
        '
        'ToolStripMenuItem221
        '
        Me.ToolStripMenuItem221.Name = "ToolStripMenuItem221"
        Me.ToolStripMenuItem221.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem221.Text = "对齐(&N)"
        '
        'ToolStripSeparator96
        '
        Me.ToolStripSeparator96.Name = "ToolStripSeparator96"
        Me.ToolStripSeparator96.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem222
        '
        Me.ToolStripMenuItem222.Name = "ToolStripMenuItem222"
        Me.ToolStripMenuItem222.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem222.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem222.Text = "组合(&G)"
        '
        'ToolStripMenuItem223
        '
        Me.ToolStripMenuItem223.Name = "ToolStripMenuItem223"
        Me.ToolStripMenuItem223.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem223.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem223.Text = "取消组合(&U)"
        '
        'ToolStripMenuItem224
        '
        Me.ToolStripMenuItem224.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem225, Me.ToolStripMenuItem226, Me.ToolStripMenuItem227, Me.ToolStripSeparator97, Me.ToolStripMenuItem228, Me.ToolStripMenuItem229, Me.ToolStripSeparator98, Me.ToolStripMenuItem230, Me.ToolStripSeparator99, Me.ToolStripMenuItem231, Me.ToolStripMenuItem232})
        Me.ToolStripMenuItem224.Name = "ToolStripMenuItem224"
        Me.ToolStripMenuItem224.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem224.Text = "文本(&T)"
        '
        'ToolStripMenuItem225
        '
        Me.ToolStripMenuItem225.Name = "ToolStripMenuItem225"
        Me.ToolStripMenuItem225.ShortcutKeyDisplayString = "▶"
        Me.ToolStripMenuItem225.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem225.Text = "字体(&F)"
        '
        'ToolStripMenuItem226
        '
        Me.ToolStripMenuItem226.Name = "ToolStripMenuItem226"
        Me.ToolStripMenuItem226.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem226.Text = "大小(&S)"
        '
        'ToolStripMenuItem227
        '
        Me.ToolStripMenuItem227.Name = "ToolStripMenuItem227"
        Me.ToolStripMenuItem227.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem227.Text = "样式(&Y)"
        '
        'ToolStripSeparator97
        '
        Me.ToolStripSeparator97.Name = "ToolStripSeparator97"
        Me.ToolStripSeparator97.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem228
        '
        Me.ToolStripMenuItem228.Name = "ToolStripMenuItem228"
        Me.ToolStripMenuItem228.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem228.Text = "对齐(&A)"
        '
        'ToolStripMenuItem229
        '
        Me.ToolStripMenuItem229.Name = "ToolStripMenuItem229"
        Me.ToolStripMenuItem229.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem229.Text = "字母间距(&L)"
        '
        'ToolStripSeparator98
        '
        Me.ToolStripSeparator98.Name = "ToolStripSeparator98"
        Me.ToolStripSeparator98.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem230
        '
        Me.ToolStripMenuItem230.Name = "ToolStripMenuItem230"
    End Sub
End Class
