Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Math
Partial Public Class chuangti
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ToolStripSeparator107
        '
        Me.ToolStripSeparator107.Name = "ToolStripSeparator107"
        Me.ToolStripSeparator107.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem275
        '
        Me.ToolStripMenuItem275.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem276, Me.ToolStripMenuItem277, Me.ToolStripMenuItem278, Me.ToolStripMenuItem279})
        Me.ToolStripMenuItem275.Name = "ToolStripMenuItem275"
        Me.ToolStripMenuItem275.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem275.Text = "导入(&I)"
        '
        'ToolStripMenuItem276
        '
        Me.ToolStripMenuItem276.Name = "ToolStripMenuItem276"
        Me.ToolStripMenuItem276.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem276.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem277
        '
        Me.ToolStripMenuItem277.Name = "ToolStripMenuItem277"
        Me.ToolStripMenuItem277.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem277.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem278
        '
        Me.ToolStripMenuItem278.Name = "ToolStripMenuItem278"
        Me.ToolStripMenuItem278.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem278.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem279
        '
        Me.ToolStripMenuItem279.Name = "ToolStripMenuItem279"
        Me.ToolStripMenuItem279.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem279.Text = "导入视频"
        '
        'ToolStripMenuItem280
        '
        Me.ToolStripMenuItem280.Name = "ToolStripMenuItem280"
        Me.ToolStripMenuItem280.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem280.Text = "导出(&E)"
        '
        'ToolStripSeparator108
        '
        Me.ToolStripSeparator108.Name = "ToolStripSeparator108"
        Me.ToolStripSeparator108.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem281
        '
        Me.ToolStripMenuItem281.Name = "ToolStripMenuItem281"
        Me.ToolStripMenuItem281.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem281.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem281.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem282
        '
        Me.ToolStripMenuItem282.Name = "ToolStripMenuItem282"
        Me.ToolStripMenuItem282.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem282.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem283
        '
        Me.ToolStripMenuItem283.Name = "ToolStripMenuItem283"
        Me.ToolStripMenuItem283.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem283.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem283.Text = "发布(&B)"
        '
        'ToolStripSeparator109
        '
        Me.ToolStripSeparator109.Name = "ToolStripSeparator109"
        Me.ToolStripSeparator109.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem284
        '
        Me.ToolStripMenuItem284.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem284.Name = "ToolStripMenuItem284"
        Me.ToolStripMenuItem284.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem284.Text = "设备设置(&U)"
        '
        'ToolStripSeparator110
        '
        Me.ToolStripSeparator110.Name = "ToolStripSeparator110"
        Me.ToolStripSeparator110.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem285
        '
        Me.ToolStripMenuItem285.Name = "ToolStripMenuItem285"
        Me.ToolStripMenuItem285.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem285.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem286
        '
        Me.ToolStripMenuItem286.Name = "ToolStripMenuItem286"
        Me.ToolStripMenuItem286.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem286.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem286.Text = "打印(&P)"
        '
        'ToolStripSeparator111
        '
        Me.ToolStripSeparator111.Name = "ToolStripSeparator111"
        Me.ToolStripSeparator111.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem287
        '
        Me.ToolStripMenuItem287.Name = "ToolStripMenuItem287"
        Me.ToolStripMenuItem287.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem287.Text = "发送(&D)"
        '
        'ToolStripSeparator112
        '
        Me.ToolStripSeparator112.Name = "ToolStripSeparator112"
        Me.ToolStripSeparator112.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem288
        '
        Me.ToolStripMenuItem288.Name = "ToolStripMenuItem288"
        Me.ToolStripMenuItem288.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem288.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator113
        '
        Me.ToolStripSeparator113.Name = "ToolStripSeparator113"
        Me.ToolStripSeparator113.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem289
        '
        Me.ToolStripMenuItem289.Name = "ToolStripMenuItem289"
        Me.ToolStripMenuItem289.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem289.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem289.Text = "退出(&X)"
        '
        'ToolStripMenuItem290
        '
        Me.ToolStripMenuItem290.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem291, Me.ToolStripMenuItem292, Me.ToolStripSeparator114, Me.ToolStripMenuItem293, Me.ToolStripMenuItem294, Me.ToolStripMenuItem295, Me.ToolStripMenuItem296, Me.ToolStripMenuItem297, Me.ToolStripMenuItem298, Me.ToolStripSeparator115, Me.ToolStripMenuItem299, Me.ToolStripMenuItem300, Me.ToolStripMenuItem301, Me.ToolStripSeparator116, Me.ToolStripMenuItem302, Me.ToolStripMenuItem303, Me.ToolStripSeparator117, Me.ToolStripMenuItem304, Me.ToolStripSeparator118, Me.ToolStripMenuItem305, Me.ToolStripMenuItem306, Me.ToolStripMenuItem307, Me.ToolStripMenuItem308, Me.ToolStripSeparator119, Me.ToolStripMenuItem309, Me.ToolStripMenuItem310, Me.ToolStripMenuItem311, Me.ToolStripMenuItem312})
        Me.ToolStripMenuItem290.Name = "ToolStripMenuItem290"
        Me.ToolStripMenuItem290.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem290.Text = "编辑(&E)"
        '
        'ToolStripMenuItem291
        '
        Me.ToolStripMenuItem291.Name = "ToolStripMenuItem291"
        Me.ToolStripMenuItem291.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.ToolStripMenuItem291.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem291.Text = "撤销(&U)"
        '
        'ToolStripMenuItem292
        '
        Me.ToolStripMenuItem292.Name = "ToolStripMenuItem292"
        Me.ToolStripMenuItem292.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem292.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem292.Text = "重复(R)"
        '
        'ToolStripSeparator114
        '
        Me.ToolStripSeparator114.Name = "ToolStripSeparator114"
        Me.ToolStripSeparator114.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem293
        '
        Me.ToolStripMenuItem293.Name = "ToolStripMenuItem293"
        Me.ToolStripMenuItem293.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem293.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem293.Text = "剪切(&T)"
        '
        'ToolStripMenuItem294
        '
        Me.ToolStripMenuItem294.Name = "ToolStripMenuItem294"
        Me.ToolStripMenuItem294.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem294.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem294.Text = "复制(&C)"
        '
        'ToolStripMenuItem295
        '
        Me.ToolStripMenuItem295.Name = "ToolStripMenuItem295"
        Me.ToolStripMenuItem295.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem295.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem295.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem296
        '
        Me.ToolStripMenuItem296.Name = "ToolStripMenuItem296"
        Me.ToolStripMenuItem296.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem296.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem296.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem297
        '
        Me.ToolStripMenuItem297.Name = "ToolStripMenuItem297"
        Me.ToolStripMenuItem297.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem297.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem298
        '
        Me.ToolStripMenuItem298.Name = "ToolStripMenuItem298"
        Me.ToolStripMenuItem298.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem298.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem298.Text = "清除(&A)"
        '
        'ToolStripSeparator115
        '
        Me.ToolStripSeparator115.Name = "ToolStripSeparator115"
        Me.ToolStripSeparator115.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem299
        '
        Me.ToolStripMenuItem299.Name = "ToolStripMenuItem299"
        Me.ToolStripMenuItem299.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem299.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem299.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem300
        '
        Me.ToolStripMenuItem300.Name = "ToolStripMenuItem300"
        Me.ToolStripMenuItem300.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem300.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem300.Text = "全选(&L)"
        '
        'ToolStripMenuItem301
        '
        Me.ToolStripMenuItem301.Name = "ToolStripMenuItem301"
        Me.ToolStripMenuItem301.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem301.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem301.Text = "取消全选(&E)"
        '
        'ToolStripSeparator116
        '
        Me.ToolStripSeparator116.Name = "ToolStripSeparator116"
        Me.ToolStripSeparator116.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem302
        '
        Me.ToolStripMenuItem302.Name = "ToolStripMenuItem302"
        Me.ToolStripMenuItem302.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem302.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem302.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem303
        '
        Me.ToolStripMenuItem303.Name = "ToolStripMenuItem303"
        Me.ToolStripMenuItem303.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem303.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem303.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator117
        '
        Me.ToolStripSeparator117.Name = "ToolStripSeparator117"
        Me.ToolStripSeparator117.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem304
        '
        Me.ToolStripMenuItem304.Name = "ToolStripMenuItem304"
        Me.ToolStripMenuItem304.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem304.Text = "时间轴(&M)"
        '
        'ToolStripSeparator118
        '
        Me.ToolStripSeparator118.Name = "ToolStripSeparator118"
        Me.ToolStripSeparator118.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem305
        '
        Me.ToolStripMenuItem305.Name = "ToolStripMenuItem305"
        Me.ToolStripMenuItem305.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem305.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem305.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem306
        '
        Me.ToolStripMenuItem306.Name = "ToolStripMenuItem306"
        Me.ToolStripMenuItem306.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem306.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem307
        '
        Me.ToolStripMenuItem307.Name = "ToolStripMenuItem307"
        Me.ToolStripMenuItem307.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem307.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem308
        '
        Me.ToolStripMenuItem308.Name = "ToolStripMenuItem308"
        Me.ToolStripMenuItem308.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem308.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator119
        '
        Me.ToolStripSeparator119.Name = "ToolStripSeparator119"
        Me.ToolStripSeparator119.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem309
        '
        Me.ToolStripMenuItem309.Name = "ToolStripMenuItem309"
        Me.ToolStripMenuItem309.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem309.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem309.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem310
        '
        Me.ToolStripMenuItem310.Name = "ToolStripMenuItem310"
        Me.ToolStripMenuItem310.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem310.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem311
        '
        Me.ToolStripMenuItem311.Name = "ToolStripMenuItem311"
        Me.ToolStripMenuItem311.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem311.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem312
        '
        Me.ToolStripMenuItem312.Name = "ToolStripMenuItem312"
        Me.ToolStripMenuItem312.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem312.Text = "快捷键(&K)"
        '
        'ToolStripMenuItem313
        '
        Me.ToolStripMenuItem313.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem314, Me.ToolStripSeparator120, Me.ToolStripMenuItem315, Me.ToolStripMenuItem316, Me.ToolStripMenuItem317, Me.ToolStripSeparator121, Me.ToolStripMenuItem318, Me.ToolStripMenuItem319, Me.ToolStripSeparator122, Me.ToolStripMenuItem320, Me.ToolStripMenuItem321, Me.ToolStripMenuItem322, Me.ToolStripMenuItem323, Me.ToolStripSeparator123, Me.ToolStripMenuItem324, Me.ToolStripMenuItem325, Me.ToolStripMenuItem326})
        Me.ToolStripMenuItem313.Name = "ToolStripMenuItem313"
        Me.ToolStripMenuItem313.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem313.Text = "视图(&V)"
        '
        'ToolStripMenuItem314
        '
        Me.ToolStripMenuItem314.Name = "ToolStripMenuItem314"
        Me.ToolStripMenuItem314.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem314.Text = "转到(&G)"
        '
        'ToolStripSeparator120
        '
        Me.ToolStripSeparator120.Name = "ToolStripSeparator120"
        Me.ToolStripSeparator120.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem315
        '
        Me.ToolStripMenuItem315.Name = "ToolStripMenuItem315"
        Me.ToolStripMenuItem315.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem315.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem315.Text = "放大(&I)"
        '
        'ToolStripMenuItem316
        '
        Me.ToolStripMenuItem316.Name = "ToolStripMenuItem316"
        Me.ToolStripMenuItem316.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem316.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem316.Text = "缩小(&O)"
        '
        'ToolStripMenuItem317
        '
        Me.ToolStripMenuItem317.Name = "ToolStripMenuItem317"
        Me.ToolStripMenuItem317.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem317.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator121
        '
        Me.ToolStripSeparator121.Name = "ToolStripSeparator121"
        Me.ToolStripSeparator121.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem318
        '
        Me.ToolStripMenuItem318.Name = "ToolStripMenuItem318"
        Me.ToolStripMenuItem318.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem318.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem319
        '
        Me.ToolStripMenuItem319.Name = "ToolStripMenuItem319"
        Me.ToolStripMenuItem319.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem319.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem319.Text = "工作区(&W)"
        '
        'ToolStripSeparator122
        '
        Me.ToolStripSeparator122.Name = "ToolStripSeparator122"
        Me.ToolStripSeparator122.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem320
        '
        Me.ToolStripMenuItem320.Name = "ToolStripMenuItem320"
        Me.ToolStripMenuItem320.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem320.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem320.Text = "标尺(&R)"
        '
        'ToolStripMenuItem321
        '
        Me.ToolStripMenuItem321.Name = "ToolStripMenuItem321"
        Me.ToolStripMenuItem321.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem321.Text = "网格(&D)"
        '
        'ToolStripMenuItem322
        '
        Me.ToolStripMenuItem322.Name = "ToolStripMenuItem322"
        Me.ToolStripMenuItem322.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem322.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem323
        '
        Me.ToolStripMenuItem323.Name = "ToolStripMenuItem323"
        Me.ToolStripMenuItem323.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem323.Text = "贴紧(&S)"
        '
        'ToolStripSeparator123
        '
        Me.ToolStripSeparator123.Name = "ToolStripSeparator123"
        Me.ToolStripSeparator123.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem324
        '
        Me.ToolStripMenuItem324.Name = "ToolStripMenuItem324"
        Me.ToolStripMenuItem324.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem324.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem324.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem325
        '
        Me.ToolStripMenuItem325.Name = "ToolStripMenuItem325"
        Me.ToolStripMenuItem325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem325.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem325.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem325.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem326
        '
        Me.ToolStripMenuItem326.Name = "ToolStripMenuItem326"
        Me.ToolStripMenuItem326.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem326.Text = "显示TAB键顺序(&T)"
        '
        'ToolStripMenuItem327
        '
        Me.ToolStripMenuItem327.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem328, Me.ToolStripSeparator124, Me.ToolStripMenuItem329, Me.ToolStripMenuItem337, Me.ToolStripSeparator127, Me.ToolStripMenuItem338})
        Me.ToolStripMenuItem327.Name = "ToolStripMenuItem327"
        Me.ToolStripMenuItem327.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem327.Text = "插入(&I)"
        '
        'ToolStripMenuItem328
        '
        Me.ToolStripMenuItem328.Name = "ToolStripMenuItem328"
        Me.ToolStripMenuItem328.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.ToolStripMenuItem328.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem328.Text = "新建元件(&N)"
        '
        'ToolStripSeparator124
        '
        Me.ToolStripSeparator124.Name = "ToolStripSeparator124"
        Me.ToolStripSeparator124.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem329
        '
        Me.ToolStripMenuItem329.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem330, Me.ToolStripMenuItem331, Me.ToolStripMenuItem332, Me.ToolStripSeparator125, Me.ToolStripMenuItem333, Me.ToolStripMenuItem334, Me.ToolStripMenuItem335, Me.ToolStripSeparator126, Me.ToolStripMenuItem336})
        Me.ToolStripMenuItem329.Name = "ToolStripMenuItem329"
        Me.ToolStripMenuItem329.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem329.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem330
        '
        Me.ToolStripMenuItem330.Name = "ToolStripMenuItem330"
        Me.ToolStripMenuItem330.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem330.Text = "图层(&L)"
        '
        'ToolStripMenuItem331
        '
        Me.ToolStripMenuItem331.Name = "ToolStripMenuItem331"
        Me.ToolStripMenuItem331.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem331.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem332
        '
        Me.ToolStripMenuItem332.Name = "ToolStripMenuItem332"
        Me.ToolStripMenuItem332.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem332.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator125
        '
        Me.ToolStripSeparator125.Name = "ToolStripSeparator125"
        Me.ToolStripSeparator125.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem333
        '
        Me.ToolStripMenuItem333.Name = "ToolStripMenuItem333"
        Me.ToolStripMenuItem333.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem333.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem333.Text = "帧(&F)"
        '
        'ToolStripMenuItem334
        '
        Me.ToolStripMenuItem334.Name = "ToolStripMenuItem334"
        Me.ToolStripMenuItem334.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem334.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem335
        '
        Me.ToolStripMenuItem335.Name = "ToolStripMenuItem335"
        Me.ToolStripMenuItem335.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem335.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator126
        '
        Me.ToolStripSeparator126.Name = "ToolStripSeparator126"
        Me.ToolStripSeparator126.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem336
        '
        Me.ToolStripMenuItem336.Name = "ToolStripMenuItem336"
        Me.ToolStripMenuItem336.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem336.Text = "创建补间动画"
        '
        'ToolStripMenuItem337
        '
        Me.ToolStripMenuItem337.Name = "ToolStripMenuItem337"
        Me.ToolStripMenuItem337.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem337.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator127
        '
        Me.ToolStripSeparator127.Name = "ToolStripSeparator127"
        Me.ToolStripSeparator127.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem338
        '
        Me.ToolStripMenuItem338.Name = "ToolStripMenuItem338"
        Me.ToolStripMenuItem338.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem338.Text = "场景(&S)"
        '
        'ToolStripMenuItem339
        '
        Me.ToolStripMenuItem339.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem340, Me.ToolStripMenuItem341, Me.ToolStripMenuItem342, Me.ToolStripSeparator128, Me.ToolStripMenuItem343, Me.ToolStripMenuItem344, Me.ToolStripMenuItem345, Me.ToolStripMenuItem346, Me.ToolStripSeparator129, Me.ToolStripMenuItem347, Me.ToolStripMenuItem348, Me.ToolStripSeparator130, Me.ToolStripMenuItem349, Me.ToolStripMenuItem350, Me.ToolStripMenuItem351, Me.ToolStripSeparator131, Me.ToolStripMenuItem352, Me.ToolStripMenuItem353})
        Me.ToolStripMenuItem339.Name = "ToolStripMenuItem339"
        Me.ToolStripMenuItem339.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem339.Text = "修改(&M)"
        '
        'ToolStripMenuItem340
        '
        Me.ToolStripMenuItem340.Name = "ToolStripMenuItem340"
        Me.ToolStripMenuItem340.ShortcutKeyDisplayString = "Ctrl+J"
        Me.ToolStripMenuItem340.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem340.Text = "文档(&D)..."
        '
        'ToolStripMenuItem341
        '
        Me.ToolStripMenuItem341.Name = "ToolStripMenuItem341"
        Me.ToolStripMenuItem341.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem341.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem341.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem342
        '
        Me.ToolStripMenuItem342.Name = "ToolStripMenuItem342"
        Me.ToolStripMenuItem342.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem342.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem342.Text = "分离(&K)"
        '
        'ToolStripSeparator128
        '
        Me.ToolStripSeparator128.Name = "ToolStripSeparator128"
        Me.ToolStripSeparator128.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem343
        '
        Me.ToolStripMenuItem343.Name = "ToolStripMenuItem343"
        Me.ToolStripMenuItem343.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem343.Text = "位图(&B)"
        '
        'ToolStripMenuItem344
        '
        Me.ToolStripMenuItem344.Name = "ToolStripMenuItem344"
        Me.ToolStripMenuItem344.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem344.Text = "元件(&S)"
        '
        'ToolStripMenuItem345
        '
        Me.ToolStripMenuItem345.Name = "ToolStripMenuItem345"
        Me.ToolStripMenuItem345.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem345.Text = "形状(&P)"
        '
        'ToolStripMenuItem346
        '
        Me.ToolStripMenuItem346.Name = "ToolStripMenuItem346"
        Me.ToolStripMenuItem346.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem346.Text = "合并对象"
        '
        'ToolStripSeparator129
        '
        Me.ToolStripSeparator129.Name = "ToolStripSeparator129"
        Me.ToolStripSeparator129.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem347
        '
        Me.ToolStripMenuItem347.Name = "ToolStripMenuItem347"
        Me.ToolStripMenuItem347.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem347.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem348
        '
        Me.ToolStripMenuItem348.Name = "ToolStripMenuItem348"
        Me.ToolStripMenuItem348.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem348.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator130
        '
        Me.ToolStripSeparator130.Name = "ToolStripSeparator130"
        Me.ToolStripSeparator130.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem349
        '
        Me.ToolStripMenuItem349.Name = "ToolStripMenuItem349"
        Me.ToolStripMenuItem349.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem349.Text = "变形(&T)"
        '
        'ToolStripMenuItem350
        '
        Me.ToolStripMenuItem350.Name = "ToolStripMenuItem350"
        Me.ToolStripMenuItem350.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem350.Text = "排列(&A)"
        '
        'ToolStripMenuItem351
        '
        Me.ToolStripMenuItem351.Name = "ToolStripMenuItem351"
        Me.ToolStripMenuItem351.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem351.Text = "对齐(&N)"
        '
        'ToolStripSeparator131
        '
        Me.ToolStripSeparator131.Name = "ToolStripSeparator131"
        Me.ToolStripSeparator131.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem352
        '
        Me.ToolStripMenuItem352.Name = "ToolStripMenuItem352"
        Me.ToolStripMenuItem352.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem352.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem352.Text = "组合(&G)"
        '
        'ToolStripMenuItem353
        '
        Me.ToolStripMenuItem353.Name = "ToolStripMenuItem353"
        Me.ToolStripMenuItem353.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem353.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem353.Text = "取消组合(&U)"
        '
        'ToolStripMenuItem354
        '
        Me.ToolStripMenuItem354.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem355, Me.ToolStripMenuItem356, Me.ToolStripMenuItem357, Me.ToolStripSeparator132, Me.ToolStripMenuItem358, Me.ToolStripMenuItem359, Me.ToolStripSeparator133, Me.ToolStripMenuItem360, Me.ToolStripSeparator134, Me.ToolStripMenuItem361, Me.ToolStripMenuItem362})
        Me.ToolStripMenuItem354.Name = "ToolStripMenuItem354"
        Me.ToolStripMenuItem354.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem354.Text = "文本(&T)"
        '
        'ToolStripMenuItem355
        '
        Me.ToolStripMenuItem355.Name = "ToolStripMenuItem355"
        Me.ToolStripMenuItem355.ShortcutKeyDisplayString = "▶"
        Me.ToolStripMenuItem355.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem355.Text = "字体(&F)"
        '
        'ToolStripMenuItem356
        '
        Me.ToolStripMenuItem356.Name = "ToolStripMenuItem356"
        Me.ToolStripMenuItem356.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem356.Text = "大小(&S)"
        '
        'ToolStripMenuItem357
        '
        Me.ToolStripMenuItem357.Name = "ToolStripMenuItem357"
        Me.ToolStripMenuItem357.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem357.Text = "样式(&Y)"
        '
        'ToolStripSeparator132
        '
        Me.ToolStripSeparator132.Name = "ToolStripSeparator132"
        Me.ToolStripSeparator132.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem358
        '
        Me.ToolStripMenuItem358.Name = "ToolStripMenuItem358"
        Me.ToolStripMenuItem358.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem358.Text = "对齐(&A)"
        '
        'ToolStripMenuItem359
        '
        Me.ToolStripMenuItem359.Name = "ToolStripMenuItem359"
        Me.ToolStripMenuItem359.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem359.Text = "字母间距(&L)"
        '
        'ToolStripSeparator133
        '
        Me.ToolStripSeparator133.Name = "ToolStripSeparator133"
        Me.ToolStripSeparator133.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem360
        '
        Me.ToolStripMenuItem360.Name = "ToolStripMenuItem360"
        Me.ToolStripMenuItem360.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem360.Text = "可滚动(&R)"
        '
        'ToolStripSeparator134
        '
        Me.ToolStripSeparator134.Name = "ToolStripSeparator134"
        Me.ToolStripSeparator134.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem361
        '
        Me.ToolStripMenuItem361.Name = "ToolStripMenuItem361"
        Me.ToolStripMenuItem361.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem361.Text = "检查拼写(&C)"
        '
        'ToolStripMenuItem362
        '
        Me.ToolStripMenuItem362.Name = "ToolStripMenuItem362"
        Me.ToolStripMenuItem362.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem362.Text = "拼写设置(&P)"
        '
        'ToolStripMenuItem363
        '
        Me.ToolStripMenuItem363.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem364, Me.ToolStripMenuItem365, Me.ToolStripMenuItem366, Me.ToolStripSeparator135, Me.ToolStripMenuItem367})
        Me.ToolStripMenuItem363.Name = "ToolStripMenuItem363"
        Me.ToolStripMenuItem363.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem363.Text = "命令(&C)"
        '
        'ToolStripMenuItem364
        '
        Me.ToolStripMenuItem364.Name = "ToolStripMenuItem364"
        Me.ToolStripMenuItem364.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem364.Text = "管理保存的命令(&M)"
        '
        'ToolStripMenuItem365
        '
        Me.ToolStripMenuItem365.Name = "ToolStripMenuItem365"
        Me.ToolStripMenuItem365.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem365.Text = "获取更多命令(&G)"
        '
        'ToolStripMenuItem366
        '
        Me.ToolStripMenuItem366.Name = "ToolStripMenuItem366"
        Me.ToolStripMenuItem366.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem366.Text = "运行命令(&R)"
        '
        'ToolStripSeparator135
        '
        Me.ToolStripSeparator135.Name = "ToolStripSeparator135"
        Me.ToolStripSeparator135.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem367
        '
        Me.ToolStripMenuItem367.Name = "ToolStripMenuItem367"
        Me.ToolStripMenuItem367.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem367.Text = "未找到任何命令"
        '
        'ToolStripMenuItem368
        '
        Me.ToolStripMenuItem368.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem369, Me.ToolStripMenuItem370, Me.ToolStripMenuItem371, Me.ToolStripSeparator136, Me.ToolStripMenuItem372, Me.ToolStripMenuItem373, Me.ToolStripSeparator137, Me.ToolStripMenuItem374, Me.ToolStripMenuItem375, Me.ToolStripMenuItem376, Me.ToolStripMenuItem377, Me.ToolStripSeparator138, Me.ToolStripMenuItem378, Me.ToolStripMenuItem379, Me.ToolStripSeparator139, Me.ToolStripMenuItem380, Me.ToolStripMenuItem381, Me.ToolStripSeparator140, Me.ToolStripMenuItem382, Me.ToolStripMenuItem383, Me.ToolStripMenuItem384, Me.ToolStripMenuItem385})
        Me.ToolStripMenuItem368.Name = "ToolStripMenuItem368"
        Me.ToolStripMenuItem368.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem368.Text = "控制(&O)"
        '
        'ToolStripMenuItem369
        '
        Me.ToolStripMenuItem369.Name = "ToolStripMenuItem369"
        Me.ToolStripMenuItem369.ShortcutKeyDisplayString = "Enter"
        Me.ToolStripMenuItem369.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem369.Text = "播放(&P)"
        '
        'ToolStripMenuItem370
        '
        Me.ToolStripMenuItem370.Name = "ToolStripMenuItem370"
        Me.ToolStripMenuItem370.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem370.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem370.Text = "后退(&R)"
        '
        'ToolStripMenuItem371
        '
        Me.ToolStripMenuItem371.Name = "ToolStripMenuItem371"
        Me.ToolStripMenuItem371.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem371.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator136
        '
        Me.ToolStripSeparator136.Name = "ToolStripSeparator136"
        Me.ToolStripSeparator136.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem372
        '
        Me.ToolStripMenuItem372.Name = "ToolStripMenuItem372"
        Me.ToolStripMenuItem372.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem372.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem373
        '
        Me.ToolStripMenuItem373.Name = "ToolStripMenuItem373"
        Me.ToolStripMenuItem373.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem373.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator137
        '
        Me.ToolStripSeparator137.Name = "ToolStripSeparator137"
        Me.ToolStripSeparator137.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem374
        '
        Me.ToolStripMenuItem374.Name = "ToolStripMenuItem374"
        Me.ToolStripMenuItem374.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem374.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem374.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem375
        '
        Me.ToolStripMenuItem375.Name = "ToolStripMenuItem375"
        Me.ToolStripMenuItem375.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem375.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem375.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem376
        '
        Me.ToolStripMenuItem376.Name = "ToolStripMenuItem376"
        Me.ToolStripMenuItem376.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem376.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem376.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem377
        '
        Me.ToolStripMenuItem377.Name = "ToolStripMenuItem377"
        Me.ToolStripMenuItem377.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem377.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem377.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem377.Text = "测试项目(&J)"
        '
        'ToolStripSeparator138
        '
        Me.ToolStripSeparator138.Name = "ToolStripSeparator138"
        Me.ToolStripSeparator138.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem378
        '
        Me.ToolStripMenuItem378.Name = "ToolStripMenuItem378"
        Me.ToolStripMenuItem378.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem378.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem379
        '
        Me.ToolStripMenuItem379.Name = "ToolStripMenuItem379"
        Me.ToolStripMenuItem379.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem379.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator139
        '
        Me.ToolStripSeparator139.Name = "ToolStripSeparator139"
        Me.ToolStripSeparator139.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem380
        '
        Me.ToolStripMenuItem380.Name = "ToolStripMenuItem380"
        Me.ToolStripMenuItem380.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem380.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem381
        '
        Me.ToolStripMenuItem381.Name = "ToolStripMenuItem381"
        Me.ToolStripMenuItem381.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem381.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator140
        '
        Me.ToolStripSeparator140.Name = "ToolStripSeparator140"
        Me.ToolStripSeparator140.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem382
        '
        Me.ToolStripMenuItem382.Name = "ToolStripMenuItem382"
        Me.ToolStripMenuItem382.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem382.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem382.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem383
        '
        Me.ToolStripMenuItem383.Name = "ToolStripMenuItem383"
        Me.ToolStripMenuItem383.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem383.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem383.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem384
        '
        Me.ToolStripMenuItem384.Name = "ToolStripMenuItem384"
        Me.ToolStripMenuItem384.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem384.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem384.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem385
        '
        Me.ToolStripMenuItem385.Name = "ToolStripMenuItem385"
        Me.ToolStripMenuItem385.Size = New System.Drawing.Size(237, 22)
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
        Me.ToolStripMenuItem387.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem387.Text = "测试窗口"
        '
        'ToolStripMenuItem388
        '
        Me.ToolStripMenuItem388.Name = "ToolStripMenuItem388"
        Me.ToolStripMenuItem388.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem388.Text = "重新加载"
        '
        'ToolStripMenuItem389
        '
        Me.ToolStripMenuItem389.Name = "ToolStripMenuItem389"
        Me.ToolStripMenuItem389.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem389.Text = "下一题"
        '
        'ToolStripMenuItem390
        '
        Me.ToolStripMenuItem390.Name = "ToolStripMenuItem390"
        Me.ToolStripMenuItem390.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem390.Text = "上一题"
        '
        'ToolStripMenuItem391
        '
        Me.ToolStripMenuItem391.Name = "ToolStripMenuItem391"
        Me.ToolStripMenuItem391.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem391.Text = "临时测试"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowItemReorder = True
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem392, Me.ToolStripMenuItem420, Me.ToolStripMenuItem443, Me.ToolStripMenuItem457, Me.ToolStripMenuItem469, Me.ToolStripMenuItem484, Me.ToolStripMenuItem493, Me.ToolStripMenuItem498, Me.ToolStripMenuItem516})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(750, 24)
        Me.MenuStrip1.Stretch = False
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem392
        '
        Me.ToolStripMenuItem392.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem393, Me.ToolStripMenuItem394, Me.ToolStripMenuItem395, Me.ToolStripMenuItem396, Me.ToolStripMenuItem397, Me.ToolStripMenuItem398, Me.ToolStripSeparator141, Me.ToolStripMenuItem399, Me.ToolStripMenuItem400, Me.ToolStripMenuItem401, Me.ToolStripMenuItem402, Me.ToolStripMenuItem403, Me.ToolStripMenuItem404, Me.ToolStripSeparator142, Me.ToolStripMenuItem405, Me.ToolStripMenuItem410, Me.ToolStripSeparator143, Me.ToolStripMenuItem411, Me.ToolStripMenuItem412, Me.ToolStripMenuItem413, Me.ToolStripSeparator144, Me.ToolStripMenuItem414, Me.ToolStripSeparator145, Me.ToolStripMenuItem415, Me.ToolStripMenuItem416, Me.ToolStripSeparator146, Me.ToolStripMenuItem417, Me.ToolStripSeparator147, Me.ToolStripMenuItem418, Me.ToolStripSeparator148, Me.ToolStripMenuItem419})
        Me.ToolStripMenuItem392.Name = "ToolStripMenuItem392"
        Me.ToolStripMenuItem392.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem392.Text = "文件(&F)"
        '
        'ToolStripMenuItem393
        '
        Me.ToolStripMenuItem393.Name = "ToolStripMenuItem393"
        Me.ToolStripMenuItem393.ShortcutKeyDisplayString = "Ctrl+N"
        Me.ToolStripMenuItem393.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem393.Text = "新建(&N)"
        '
        'ToolStripMenuItem394
        '
        Me.ToolStripMenuItem394.Name = "ToolStripMenuItem394"
        Me.ToolStripMenuItem394.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem394.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem394.Text = "打开(&O)"
        '
        'ToolStripMenuItem395
        '
        Me.ToolStripMenuItem395.Name = "ToolStripMenuItem395"
        Me.ToolStripMenuItem395.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem395.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem396
        '
        Me.ToolStripMenuItem396.Name = "ToolStripMenuItem396"
        Me.ToolStripMenuItem396.ShowShortcutKeys = False
        Me.ToolStripMenuItem396.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem396.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem397
        '
        Me.ToolStripMenuItem397.Name = "ToolStripMenuItem397"
        Me.ToolStripMenuItem397.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem397.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem397.Text = "关闭(&C)"
        '
        'ToolStripMenuItem398
        '
        Me.ToolStripMenuItem398.Name = "ToolStripMenuItem398"
        Me.ToolStripMenuItem398.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem398.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem398.Text = "全部关闭"
        '
        'ToolStripSeparator141
        '
        Me.ToolStripSeparator141.Name = "ToolStripSeparator141"
        Me.ToolStripSeparator141.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem399
        '
        Me.ToolStripMenuItem399.Name = "ToolStripMenuItem399"
        Me.ToolStripMenuItem399.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem399.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem399.Text = "保存(&S)"
        '
        'ToolStripMenuItem400
        '
        Me.ToolStripMenuItem400.Name = "ToolStripMenuItem400"
        Me.ToolStripMenuItem400.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem400.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem401
        '
        Me.ToolStripMenuItem401.Name = "ToolStripMenuItem401"
        Me.ToolStripMenuItem401.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem401.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem401.Text = "另存为(&A)"
        '
        'ToolStripMenuItem402
        '
        Me.ToolStripMenuItem402.Name = "ToolStripMenuItem402"
        Me.ToolStripMenuItem402.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem402.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem403
        '
        Me.ToolStripMenuItem403.Name = "ToolStripMenuItem403"
        Me.ToolStripMenuItem403.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem403.Text = "全部保存"
        '
        'ToolStripMenuItem404
        '
        Me.ToolStripMenuItem404.Name = "ToolStripMenuItem404"
        Me.ToolStripMenuItem404.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem404.Text = "还原(&T)"
        '
        'ToolStripSeparator142
        '
        Me.ToolStripSeparator142.Name = "ToolStripSeparator142"
        Me.ToolStripSeparator142.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem405
        '
        Me.ToolStripMenuItem405.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem406, Me.ToolStripMenuItem407, Me.ToolStripMenuItem408, Me.ToolStripMenuItem409})
        Me.ToolStripMenuItem405.Name = "ToolStripMenuItem405"
        Me.ToolStripMenuItem405.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem405.Text = "导入(&I)"
        '
        'ToolStripMenuItem406
        '
        Me.ToolStripMenuItem406.Name = "ToolStripMenuItem406"
        Me.ToolStripMenuItem406.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem406.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem407
        '
        Me.ToolStripMenuItem407.Name = "ToolStripMenuItem407"
        Me.ToolStripMenuItem407.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem407.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem408
        '
        Me.ToolStripMenuItem408.Name = "ToolStripMenuItem408"
        Me.ToolStripMenuItem408.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem408.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem409
        '
        Me.ToolStripMenuItem409.Name = "ToolStripMenuItem409"
        Me.ToolStripMenuItem409.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem409.Text = "导入视频"
        '
        'ToolStripMenuItem410
        '
        Me.ToolStripMenuItem410.Name = "ToolStripMenuItem410"
        Me.ToolStripMenuItem410.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem410.Text = "导出(&E)"
        '
        'ToolStripSeparator143
        '
        Me.ToolStripSeparator143.Name = "ToolStripSeparator143"
        Me.ToolStripSeparator143.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem411
        '
        Me.ToolStripMenuItem411.Name = "ToolStripMenuItem411"
        Me.ToolStripMenuItem411.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem411.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem411.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem412
        '
        Me.ToolStripMenuItem412.Name = "ToolStripMenuItem412"
        Me.ToolStripMenuItem412.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem412.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem413
        '
        Me.ToolStripMenuItem413.Name = "ToolStripMenuItem413"
        Me.ToolStripMenuItem413.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem413.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem413.Text = "发布(&B)"
        '
        'ToolStripSeparator144
        '
        Me.ToolStripSeparator144.Name = "ToolStripSeparator144"
        Me.ToolStripSeparator144.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem414
        '
        Me.ToolStripMenuItem414.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem414.Name = "ToolStripMenuItem414"
        Me.ToolStripMenuItem414.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem414.Text = "设备设置(&U)"
        '
        'ToolStripSeparator145
        '
        Me.ToolStripSeparator145.Name = "ToolStripSeparator145"
    End Sub

End Class
