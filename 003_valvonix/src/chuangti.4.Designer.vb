Partial Class chuangti
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。


#Region "不注意，一部分代码生成"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.ToolStripMenuItem132.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem133, Me.ToolStripMenuItem134, Me.ToolStripMenuItem135, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138, Me.ToolStripSeparator71, Me.ToolStripMenuItem139, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.ToolStripMenuItem143, Me.ToolStripMenuItem144, Me.ToolStripSeparator72, Me.ToolStripMenuItem145, Me.ToolStripMenuItem150, Me.ToolStripSeparator73, Me.ToolStripMenuItem151, Me.ToolStripMenuItem152, Me.ToolStripMenuItem153, Me.ToolStripSeparator74, Me.ToolStripMenuItem154, Me.ToolStripSeparator75, Me.ToolStripMenuItem155, Me.ToolStripMenuItem156, Me.ToolStripSeparator76, Me.ToolStripMenuItem157, Me.ToolStripSeparator77, Me.ToolStripMenuItem158, Me.ToolStripSeparator78, Me.ToolStripMenuItem159})
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem132.Text = "文件(&F)"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.ShortcutKeyDisplayString = "Ctrl+N"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem133.Text = "新建(&N)"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem134.Text = "打开(&O)"
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem135.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.ShowShortcutKeys = False
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem136.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem137.Text = "关闭(&C)"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem138.Text = "全部关闭"
        '
        'ToolStripSeparator71
        '
        Me.ToolStripSeparator71.Name = "ToolStripSeparator71"
        Me.ToolStripSeparator71.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem139.Text = "保存(&S)"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem140.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem141.Text = "另存为(&A)"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem142.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem143.Text = "全部保存"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem144.Text = "还原(&T)"
        '
        'ToolStripSeparator72
        '
        Me.ToolStripSeparator72.Name = "ToolStripSeparator72"
        Me.ToolStripSeparator72.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.ToolStripMenuItem149})
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem145.Text = "导入(&I)"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem146.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem147.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem148.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem149.Text = "导入视频"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem150.Text = "导出(&E)"
        '
        'ToolStripSeparator73
        '
        Me.ToolStripSeparator73.Name = "ToolStripSeparator73"
        Me.ToolStripSeparator73.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem151.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem152.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem153.Text = "发布(&B)"
        '
        'ToolStripSeparator74
        '
        Me.ToolStripSeparator74.Name = "ToolStripSeparator74"
        Me.ToolStripSeparator74.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem154.Text = "设备设置(&U)"
        '
        'ToolStripSeparator75
        '
        Me.ToolStripSeparator75.Name = "ToolStripSeparator75"
        Me.ToolStripSeparator75.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem155.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem156.Text = "打印(&P)"
        '
        'ToolStripSeparator76
        '
        Me.ToolStripSeparator76.Name = "ToolStripSeparator76"
        Me.ToolStripSeparator76.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem157.Text = "发送(&D)"
        '
        'ToolStripSeparator77
        '
        Me.ToolStripSeparator77.Name = "ToolStripSeparator77"
        Me.ToolStripSeparator77.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem158.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator78
        '
        Me.ToolStripSeparator78.Name = "ToolStripSeparator78"
        Me.ToolStripSeparator78.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(225, 22)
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
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem161.Text = "撤销(&U)"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem162.Text = "重复(R)"
        '
        'ToolStripSeparator79
        '
        Me.ToolStripSeparator79.Name = "ToolStripSeparator79"
        Me.ToolStripSeparator79.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem163.Text = "剪切(&T)"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.Name = "ToolStripMenuItem164"
        Me.ToolStripMenuItem164.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem164.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem164.Text = "复制(&C)"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem165.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem166.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem167.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem168.Text = "清除(&A)"
        '
        'ToolStripSeparator80
        '
        Me.ToolStripSeparator80.Name = "ToolStripSeparator80"
        Me.ToolStripSeparator80.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.Name = "ToolStripMenuItem169"
        Me.ToolStripMenuItem169.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem169.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem169.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem170
        '
        Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
        Me.ToolStripMenuItem170.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem170.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem170.Text = "全选(&L)"
        '
        'ToolStripMenuItem171
        '
        Me.ToolStripMenuItem171.Name = "ToolStripMenuItem171"
        Me.ToolStripMenuItem171.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem171.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem171.Text = "取消全选(&E)"
        '
        'ToolStripSeparator81
        '
        Me.ToolStripSeparator81.Name = "ToolStripSeparator81"
        Me.ToolStripSeparator81.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem172
        '
        Me.ToolStripMenuItem172.Name = "ToolStripMenuItem172"
        Me.ToolStripMenuItem172.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem172.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem172.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem173
        '
        Me.ToolStripMenuItem173.Name = "ToolStripMenuItem173"
        Me.ToolStripMenuItem173.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem173.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem173.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator82
        '
        Me.ToolStripSeparator82.Name = "ToolStripSeparator82"
        Me.ToolStripSeparator82.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem174
        '
        Me.ToolStripMenuItem174.Name = "ToolStripMenuItem174"
        Me.ToolStripMenuItem174.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem174.Text = "时间轴(&M)"
        '
        'ToolStripSeparator83
        '
        Me.ToolStripSeparator83.Name = "ToolStripSeparator83"
        Me.ToolStripSeparator83.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem175
        '
        Me.ToolStripMenuItem175.Name = "ToolStripMenuItem175"
        Me.ToolStripMenuItem175.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem175.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem175.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem176
        '
        Me.ToolStripMenuItem176.Name = "ToolStripMenuItem176"
        Me.ToolStripMenuItem176.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem176.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem177
        '
        Me.ToolStripMenuItem177.Name = "ToolStripMenuItem177"
        Me.ToolStripMenuItem177.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem177.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem178
        '
        Me.ToolStripMenuItem178.Name = "ToolStripMenuItem178"
        Me.ToolStripMenuItem178.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem178.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator84
        '
        Me.ToolStripSeparator84.Name = "ToolStripSeparator84"
        Me.ToolStripSeparator84.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem179
        '
        Me.ToolStripMenuItem179.Name = "ToolStripMenuItem179"
        Me.ToolStripMenuItem179.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem179.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem179.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem180
        '
        Me.ToolStripMenuItem180.Name = "ToolStripMenuItem180"
        Me.ToolStripMenuItem180.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem180.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem181
        '
        Me.ToolStripMenuItem181.Name = "ToolStripMenuItem181"
        Me.ToolStripMenuItem181.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem181.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem182
        '
        Me.ToolStripMenuItem182.Name = "ToolStripMenuItem182"
        Me.ToolStripMenuItem182.Size = New System.Drawing.Size(249, 22)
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
        Me.ToolStripMenuItem184.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem184.Text = "转到(&G)"
        '
        'ToolStripSeparator85
        '
        Me.ToolStripSeparator85.Name = "ToolStripSeparator85"
        Me.ToolStripSeparator85.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem185
        '
        Me.ToolStripMenuItem185.Name = "ToolStripMenuItem185"
        Me.ToolStripMenuItem185.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem185.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem185.Text = "放大(&I)"
        '
        'ToolStripMenuItem186
        '
        Me.ToolStripMenuItem186.Name = "ToolStripMenuItem186"
        Me.ToolStripMenuItem186.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem186.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem186.Text = "缩小(&O)"
        '
        'ToolStripMenuItem187
        '
        Me.ToolStripMenuItem187.Name = "ToolStripMenuItem187"
        Me.ToolStripMenuItem187.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem187.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator86
        '
        Me.ToolStripSeparator86.Name = "ToolStripSeparator86"
        Me.ToolStripSeparator86.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem188
        '
        Me.ToolStripMenuItem188.Name = "ToolStripMenuItem188"
        Me.ToolStripMenuItem188.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem188.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem189
        '
        Me.ToolStripMenuItem189.Name = "ToolStripMenuItem189"
        Me.ToolStripMenuItem189.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem189.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem189.Text = "工作区(&W)"
        '
        'ToolStripSeparator87
        '
        Me.ToolStripSeparator87.Name = "ToolStripSeparator87"
        Me.ToolStripSeparator87.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem190
        '
        Me.ToolStripMenuItem190.Name = "ToolStripMenuItem190"
        Me.ToolStripMenuItem190.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem190.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem190.Text = "标尺(&R)"
        '
        'ToolStripMenuItem191
        '
        Me.ToolStripMenuItem191.Name = "ToolStripMenuItem191"
        Me.ToolStripMenuItem191.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem191.Text = "网格(&D)"
        '
        'ToolStripMenuItem192
        '
        Me.ToolStripMenuItem192.Name = "ToolStripMenuItem192"
        Me.ToolStripMenuItem192.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem192.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem193
        '
        Me.ToolStripMenuItem193.Name = "ToolStripMenuItem193"
        Me.ToolStripMenuItem193.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem193.Text = "贴紧(&S)"
        '
        'ToolStripSeparator88
        '
        Me.ToolStripSeparator88.Name = "ToolStripSeparator88"
        Me.ToolStripSeparator88.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem194
        '
        Me.ToolStripMenuItem194.Name = "ToolStripMenuItem194"
        Me.ToolStripMenuItem194.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem194.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem194.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem195
        '
        Me.ToolStripMenuItem195.Name = "ToolStripMenuItem195"
        Me.ToolStripMenuItem195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem195.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem195.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem195.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem196
        '
        Me.ToolStripMenuItem196.Name = "ToolStripMenuItem196"
        Me.ToolStripMenuItem196.Size = New System.Drawing.Size(225, 22)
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
        Me.ToolStripMenuItem198.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem198.Text = "新建元件(&N)"
        '
        'ToolStripSeparator89
        '
        Me.ToolStripSeparator89.Name = "ToolStripSeparator89"
        Me.ToolStripSeparator89.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem199
        '
        Me.ToolStripMenuItem199.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem200, Me.ToolStripMenuItem201, Me.ToolStripMenuItem202, Me.ToolStripSeparator90, Me.ToolStripMenuItem203, Me.ToolStripMenuItem204, Me.ToolStripMenuItem205, Me.ToolStripSeparator91, Me.ToolStripMenuItem206})
        Me.ToolStripMenuItem199.Name = "ToolStripMenuItem199"
        Me.ToolStripMenuItem199.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem199.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem200
        '
        Me.ToolStripMenuItem200.Name = "ToolStripMenuItem200"
        Me.ToolStripMenuItem200.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem200.Text = "图层(&L)"
        '
        'ToolStripMenuItem201
        '
        Me.ToolStripMenuItem201.Name = "ToolStripMenuItem201"
        Me.ToolStripMenuItem201.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem201.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem202
        '
        Me.ToolStripMenuItem202.Name = "ToolStripMenuItem202"
        Me.ToolStripMenuItem202.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem202.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator90
        '
        Me.ToolStripSeparator90.Name = "ToolStripSeparator90"
        Me.ToolStripSeparator90.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem203
        '
        Me.ToolStripMenuItem203.Name = "ToolStripMenuItem203"
        Me.ToolStripMenuItem203.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem203.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem203.Text = "帧(&F)"
        '
        'ToolStripMenuItem204
        '
        Me.ToolStripMenuItem204.Name = "ToolStripMenuItem204"
        Me.ToolStripMenuItem204.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem204.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem205
        '
        Me.ToolStripMenuItem205.Name = "ToolStripMenuItem205"
        Me.ToolStripMenuItem205.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem205.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator91
        '
        Me.ToolStripSeparator91.Name = "ToolStripSeparator91"
        Me.ToolStripSeparator91.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem206
        '
        Me.ToolStripMenuItem206.Name = "ToolStripMenuItem206"
        Me.ToolStripMenuItem206.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem206.Text = "创建补间动画"
        '
        'ToolStripMenuItem207
        '
        Me.ToolStripMenuItem207.Name = "ToolStripMenuItem207"
        Me.ToolStripMenuItem207.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem207.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator92
        '
        Me.ToolStripSeparator92.Name = "ToolStripSeparator92"
        Me.ToolStripSeparator92.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem208
        '
        Me.ToolStripMenuItem208.Name = "ToolStripMenuItem208"
        Me.ToolStripMenuItem208.Size = New System.Drawing.Size(183, 22)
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
        Me.ToolStripMenuItem210.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem210.Text = "文档(&D)..."
        '
        'ToolStripMenuItem211
        '
        Me.ToolStripMenuItem211.Name = "ToolStripMenuItem211"
        Me.ToolStripMenuItem211.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem211.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem211.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem212
        '
        Me.ToolStripMenuItem212.Name = "ToolStripMenuItem212"
        Me.ToolStripMenuItem212.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem212.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem212.Text = "分离(&K)"
        '
        'ToolStripSeparator93
        '
        Me.ToolStripSeparator93.Name = "ToolStripSeparator93"
        Me.ToolStripSeparator93.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem213
        '
        Me.ToolStripMenuItem213.Name = "ToolStripMenuItem213"
        Me.ToolStripMenuItem213.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem213.Text = "位图(&B)"
        '
        'ToolStripMenuItem214
        '
        Me.ToolStripMenuItem214.Name = "ToolStripMenuItem214"
        Me.ToolStripMenuItem214.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem214.Text = "元件(&S)"
        '
        'ToolStripMenuItem215
        '
        Me.ToolStripMenuItem215.Name = "ToolStripMenuItem215"
        Me.ToolStripMenuItem215.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem215.Text = "形状(&P)"
        '
        'ToolStripMenuItem216
        '
        Me.ToolStripMenuItem216.Name = "ToolStripMenuItem216"
        Me.ToolStripMenuItem216.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem216.Text = "合并对象"
        '
        'ToolStripSeparator94
        '
        Me.ToolStripSeparator94.Name = "ToolStripSeparator94"
        Me.ToolStripSeparator94.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem217
        '
        Me.ToolStripMenuItem217.Name = "ToolStripMenuItem217"
        Me.ToolStripMenuItem217.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem217.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem218
        '
        Me.ToolStripMenuItem218.Name = "ToolStripMenuItem218"
        Me.ToolStripMenuItem218.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem218.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator95
        '
        Me.ToolStripSeparator95.Name = "ToolStripSeparator95"
        Me.ToolStripSeparator95.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem219
        '
        Me.ToolStripMenuItem219.Name = "ToolStripMenuItem219"
        Me.ToolStripMenuItem219.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem219.Text = "变形(&T)"
        '
        'ToolStripMenuItem220
        '
        Me.ToolStripMenuItem220.Name = "ToolStripMenuItem220"
        Me.ToolStripMenuItem220.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem220.Text = "排列(&A)"
        '
        'ToolStripMenuItem221
        '
        Me.ToolStripMenuItem221.Name = "ToolStripMenuItem221"
        Me.ToolStripMenuItem221.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem221.Text = "对齐(&N)"
        '
        'ToolStripSeparator96
        '
        Me.ToolStripSeparator96.Name = "ToolStripSeparator96"
        Me.ToolStripSeparator96.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem222
        '
        Me.ToolStripMenuItem222.Name = "ToolStripMenuItem222"
        Me.ToolStripMenuItem222.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem222.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem222.Text = "组合(&G)"
        '
        'ToolStripMenuItem223
        '
        Me.ToolStripMenuItem223.Name = "ToolStripMenuItem223"
        Me.ToolStripMenuItem223.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem223.Size = New System.Drawing.Size(213, 22)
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
        Me.ToolStripMenuItem225.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem225.Text = "字体(&F)"
        '
        'ToolStripMenuItem226
        '
        Me.ToolStripMenuItem226.Name = "ToolStripMenuItem226"
        Me.ToolStripMenuItem226.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem226.Text = "大小(&S)"
        '
        'ToolStripMenuItem227
        '
        Me.ToolStripMenuItem227.Name = "ToolStripMenuItem227"
        Me.ToolStripMenuItem227.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem227.Text = "样式(&Y)"
        '
        'ToolStripSeparator97
        '
        Me.ToolStripSeparator97.Name = "ToolStripSeparator97"
        Me.ToolStripSeparator97.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem228
        '
        Me.ToolStripMenuItem228.Name = "ToolStripMenuItem228"
        Me.ToolStripMenuItem228.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem228.Text = "对齐(&A)"
        '
        'ToolStripMenuItem229
        '
        Me.ToolStripMenuItem229.Name = "ToolStripMenuItem229"
        Me.ToolStripMenuItem229.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem229.Text = "字母间距(&L)"
        '
        'ToolStripSeparator98
        '
        Me.ToolStripSeparator98.Name = "ToolStripSeparator98"
        Me.ToolStripSeparator98.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem230
        '
        Me.ToolStripMenuItem230.Name = "ToolStripMenuItem230"
        Me.ToolStripMenuItem230.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem230.Text = "可滚动(&R)"
        '
        'ToolStripSeparator99
        '
        Me.ToolStripSeparator99.Name = "ToolStripSeparator99"
        Me.ToolStripSeparator99.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem231
        '
        Me.ToolStripMenuItem231.Name = "ToolStripMenuItem231"
        Me.ToolStripMenuItem231.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem231.Text = "检查拼写(&C)"
        '
        'ToolStripMenuItem232
        '
        Me.ToolStripMenuItem232.Name = "ToolStripMenuItem232"
        Me.ToolStripMenuItem232.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem232.Text = "拼写设置(&P)"
        '
        'ToolStripMenuItem233
        '
        Me.ToolStripMenuItem233.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem234, Me.ToolStripMenuItem235, Me.ToolStripMenuItem236, Me.ToolStripSeparator100, Me.ToolStripMenuItem237})
        Me.ToolStripMenuItem233.Name = "ToolStripMenuItem233"
        Me.ToolStripMenuItem233.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem233.Text = "命令(&C)"
        '
        'ToolStripMenuItem234
        '
        Me.ToolStripMenuItem234.Name = "ToolStripMenuItem234"
        Me.ToolStripMenuItem234.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem234.Text = "管理保存的命令(&M)"
        '
        'ToolStripMenuItem235
        '
        Me.ToolStripMenuItem235.Name = "ToolStripMenuItem235"
        Me.ToolStripMenuItem235.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem235.Text = "获取更多命令(&G)"
        '
        'ToolStripMenuItem236
        '
        Me.ToolStripMenuItem236.Name = "ToolStripMenuItem236"
        Me.ToolStripMenuItem236.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem236.Text = "运行命令(&R)"
        '
        'ToolStripSeparator100
        '
        Me.ToolStripSeparator100.Name = "ToolStripSeparator100"
        Me.ToolStripSeparator100.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem237
        '
        Me.ToolStripMenuItem237.Name = "ToolStripMenuItem237"
        Me.ToolStripMenuItem237.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem237.Text = "未找到任何命令"
        '
        'ToolStripMenuItem238
        '
        Me.ToolStripMenuItem238.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem239, Me.ToolStripMenuItem240, Me.ToolStripMenuItem241, Me.ToolStripSeparator101, Me.ToolStripMenuItem242, Me.ToolStripMenuItem243, Me.ToolStripSeparator102, Me.ToolStripMenuItem244, Me.ToolStripMenuItem245, Me.ToolStripMenuItem246, Me.ToolStripMenuItem247, Me.ToolStripSeparator103, Me.ToolStripMenuItem248, Me.ToolStripMenuItem249, Me.ToolStripSeparator104, Me.ToolStripMenuItem250, Me.ToolStripMenuItem251, Me.ToolStripSeparator105, Me.ToolStripMenuItem252, Me.ToolStripMenuItem253, Me.ToolStripMenuItem254, Me.ToolStripMenuItem255})
        Me.ToolStripMenuItem238.Name = "ToolStripMenuItem238"
        Me.ToolStripMenuItem238.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem238.Text = "控制(&O)"
        '
        'ToolStripMenuItem239
        '
        Me.ToolStripMenuItem239.Name = "ToolStripMenuItem239"
        Me.ToolStripMenuItem239.ShortcutKeyDisplayString = "Enter"
        Me.ToolStripMenuItem239.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem239.Text = "播放(&P)"
        '
        'ToolStripMenuItem240
        '
        Me.ToolStripMenuItem240.Name = "ToolStripMenuItem240"
        Me.ToolStripMenuItem240.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem240.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem240.Text = "后退(&R)"
        '
        'ToolStripMenuItem241
        '
        Me.ToolStripMenuItem241.Name = "ToolStripMenuItem241"
        Me.ToolStripMenuItem241.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem241.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator101
        '
        Me.ToolStripSeparator101.Name = "ToolStripSeparator101"
        Me.ToolStripSeparator101.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem242
        '
        Me.ToolStripMenuItem242.Name = "ToolStripMenuItem242"
        Me.ToolStripMenuItem242.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem242.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem243
        '
        Me.ToolStripMenuItem243.Name = "ToolStripMenuItem243"
        Me.ToolStripMenuItem243.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem243.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator102
        '
        Me.ToolStripSeparator102.Name = "ToolStripSeparator102"
        Me.ToolStripSeparator102.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem244
        '
        Me.ToolStripMenuItem244.Name = "ToolStripMenuItem244"
        Me.ToolStripMenuItem244.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem244.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem244.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem245
        '
        Me.ToolStripMenuItem245.Name = "ToolStripMenuItem245"
        Me.ToolStripMenuItem245.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem245.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem245.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem246
        '
        Me.ToolStripMenuItem246.Name = "ToolStripMenuItem246"
        Me.ToolStripMenuItem246.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem246.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem246.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem247
        '
        Me.ToolStripMenuItem247.Name = "ToolStripMenuItem247"
        Me.ToolStripMenuItem247.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem247.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem247.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem247.Text = "测试项目(&J)"
        '
        'ToolStripSeparator103
        '
        Me.ToolStripSeparator103.Name = "ToolStripSeparator103"
        Me.ToolStripSeparator103.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem248
        '
        Me.ToolStripMenuItem248.Name = "ToolStripMenuItem248"
        Me.ToolStripMenuItem248.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem248.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem249
        '
        Me.ToolStripMenuItem249.Name = "ToolStripMenuItem249"
        Me.ToolStripMenuItem249.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem249.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator104
        '
        Me.ToolStripSeparator104.Name = "ToolStripSeparator104"
        Me.ToolStripSeparator104.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem250
        '
        Me.ToolStripMenuItem250.Name = "ToolStripMenuItem250"
        Me.ToolStripMenuItem250.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem250.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem251
        '
        Me.ToolStripMenuItem251.Name = "ToolStripMenuItem251"
        Me.ToolStripMenuItem251.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem251.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator105
        '
        Me.ToolStripSeparator105.Name = "ToolStripSeparator105"
        Me.ToolStripSeparator105.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem252
        '
        Me.ToolStripMenuItem252.Name = "ToolStripMenuItem252"
        Me.ToolStripMenuItem252.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem252.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem252.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem253
        '
        Me.ToolStripMenuItem253.Name = "ToolStripMenuItem253"
        Me.ToolStripMenuItem253.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem253.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem253.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem254
        '
        Me.ToolStripMenuItem254.Name = "ToolStripMenuItem254"
        Me.ToolStripMenuItem254.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem254.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem254.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem255
        '
        Me.ToolStripMenuItem255.Name = "ToolStripMenuItem255"
        Me.ToolStripMenuItem255.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem255.Text = "静音(&N)"
        '
        'ToolStripMenuItem256
        '
        Me.ToolStripMenuItem256.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem257, Me.ToolStripMenuItem258, Me.ToolStripMenuItem259, Me.ToolStripMenuItem260, Me.ToolStripMenuItem261})
        Me.ToolStripMenuItem256.Name = "ToolStripMenuItem256"
        Me.ToolStripMenuItem256.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem256.Text = "测试"
        Me.ToolStripMenuItem256.Visible = False
        '
        'ToolStripMenuItem257
        '
        Me.ToolStripMenuItem257.Name = "ToolStripMenuItem257"
        Me.ToolStripMenuItem257.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem257.Text = "测试窗口"
        '
        'ToolStripMenuItem258
        '
        Me.ToolStripMenuItem258.Name = "ToolStripMenuItem258"
        Me.ToolStripMenuItem258.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem258.Text = "重新加载"
        '
        'ToolStripMenuItem259
        '
        Me.ToolStripMenuItem259.Name = "ToolStripMenuItem259"
        Me.ToolStripMenuItem259.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem259.Text = "下一题"
        '
        'ToolStripMenuItem260
        '
        Me.ToolStripMenuItem260.Name = "ToolStripMenuItem260"
        Me.ToolStripMenuItem260.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem260.Text = "上一题"
        '
        'ToolStripMenuItem261
        '
        Me.ToolStripMenuItem261.Name = "ToolStripMenuItem261"
        Me.ToolStripMenuItem261.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem261.Text = "临时测试"
        '
        'ToolStripMenuItem262
        '
        Me.ToolStripMenuItem262.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem263, Me.ToolStripMenuItem264, Me.ToolStripMenuItem265, Me.ToolStripMenuItem266, Me.ToolStripMenuItem267, Me.ToolStripMenuItem268, Me.ToolStripSeparator106, Me.ToolStripMenuItem269, Me.ToolStripMenuItem270, Me.ToolStripMenuItem271, Me.ToolStripMenuItem272, Me.ToolStripMenuItem273, Me.ToolStripMenuItem274, Me.ToolStripSeparator107, Me.ToolStripMenuItem275, Me.ToolStripMenuItem280, Me.ToolStripSeparator108, Me.ToolStripMenuItem281, Me.ToolStripMenuItem282, Me.ToolStripMenuItem283, Me.ToolStripSeparator109, Me.ToolStripMenuItem284, Me.ToolStripSeparator110, Me.ToolStripMenuItem285, Me.ToolStripMenuItem286, Me.ToolStripSeparator111, Me.ToolStripMenuItem287, Me.ToolStripSeparator112, Me.ToolStripMenuItem288, Me.ToolStripSeparator113, Me.ToolStripMenuItem289})
        Me.ToolStripMenuItem262.Name = "ToolStripMenuItem262"
        Me.ToolStripMenuItem262.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem262.Text = "文件(&F)"
        '
        'ToolStripMenuItem263
        '
        Me.ToolStripMenuItem263.Name = "ToolStripMenuItem263"
        Me.ToolStripMenuItem263.ShortcutKeyDisplayString = "Ctrl+N"
        Me.ToolStripMenuItem263.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem263.Text = "新建(&N)"
        '
        'ToolStripMenuItem264
        '
        Me.ToolStripMenuItem264.Name = "ToolStripMenuItem264"
        Me.ToolStripMenuItem264.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem264.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem264.Text = "打开(&O)"
        '
        'ToolStripMenuItem265
        '
        Me.ToolStripMenuItem265.Name = "ToolStripMenuItem265"
        Me.ToolStripMenuItem265.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem265.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem266
        '
        Me.ToolStripMenuItem266.Name = "ToolStripMenuItem266"
        Me.ToolStripMenuItem266.ShowShortcutKeys = False
        Me.ToolStripMenuItem266.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem266.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem267
        '
        Me.ToolStripMenuItem267.Name = "ToolStripMenuItem267"
        Me.ToolStripMenuItem267.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem267.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem267.Text = "关闭(&C)"
        '
        'ToolStripMenuItem268
        '
        Me.ToolStripMenuItem268.Name = "ToolStripMenuItem268"
        Me.ToolStripMenuItem268.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem268.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem268.Text = "全部关闭"
        '
        'ToolStripSeparator106
        '
        Me.ToolStripSeparator106.Name = "ToolStripSeparator106"
        Me.ToolStripSeparator106.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem269
        '
        Me.ToolStripMenuItem269.Name = "ToolStripMenuItem269"
        Me.ToolStripMenuItem269.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem269.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem269.Text = "保存(&S)"
        '
        'ToolStripMenuItem270
        '
        Me.ToolStripMenuItem270.Name = "ToolStripMenuItem270"
        Me.ToolStripMenuItem270.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem270.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem271
        '
        Me.ToolStripMenuItem271.Name = "ToolStripMenuItem271"
        Me.ToolStripMenuItem271.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem271.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem271.Text = "另存为(&A)"
        '
        'ToolStripMenuItem272
        '
        Me.ToolStripMenuItem272.Name = "ToolStripMenuItem272"
        Me.ToolStripMenuItem272.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem272.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem273
        '
        Me.ToolStripMenuItem273.Name = "ToolStripMenuItem273"
        Me.ToolStripMenuItem273.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem273.Text = "全部保存"
        '
        'ToolStripMenuItem274
        '
        Me.ToolStripMenuItem274.Name = "ToolStripMenuItem274"
        Me.ToolStripMenuItem274.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem274.Text = "还原(&T)"

    End Sub
#End Region

End Class
