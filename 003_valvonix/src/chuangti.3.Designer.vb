Partial Class chuangti
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '删除ASO文件和测试影片TToolStripMenuItem
        '
        Me.删除ASO文件和测试影片TToolStripMenuItem.Name = "删除ASO文件和测试影片TToolStripMenuItem"
        Me.删除ASO文件和测试影片TToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.删除ASO文件和测试影片TToolStripMenuItem.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(234, 6)
        '
        '循环播放LToolStripMenuItem
        '
        Me.循环播放LToolStripMenuItem.Name = "循环播放LToolStripMenuItem"
        Me.循环播放LToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.循环播放LToolStripMenuItem.Text = "循环播放(&L)"
        '
        '播放所有场景AToolStripMenuItem
        '
        Me.播放所有场景AToolStripMenuItem.Name = "播放所有场景AToolStripMenuItem"
        Me.播放所有场景AToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.播放所有场景AToolStripMenuItem.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(234, 6)
        '
        '启动简单帧动作IToolStripMenuItem
        '
        Me.启动简单帧动作IToolStripMenuItem.Name = "启动简单帧动作IToolStripMenuItem"
        Me.启动简单帧动作IToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.启动简单帧动作IToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.启动简单帧动作IToolStripMenuItem.Text = "启动简单帧动作(&I)"
        '
        '启动简单按钮TToolStripMenuItem
        '
        Me.启动简单按钮TToolStripMenuItem.Name = "启动简单按钮TToolStripMenuItem"
        Me.启动简单按钮TToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.启动简单按钮TToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.启动简单按钮TToolStripMenuItem.Text = "启动简单按钮(&T)"
        '
        '启动动态预览WToolStripMenuItem
        '
        Me.启动动态预览WToolStripMenuItem.Name = "启动动态预览WToolStripMenuItem"
        Me.启动动态预览WToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.启动动态预览WToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.启动动态预览WToolStripMenuItem.Text = "启动动态预览(&W)"
        '
        '静音NToolStripMenuItem
        '
        Me.静音NToolStripMenuItem.Name = "静音NToolStripMenuItem"
        Me.静音NToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.静音NToolStripMenuItem.Text = "静音(&N)"
        '
        '测试ToolStripMenuItem
        '
        Me.测试ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.测试窗口ToolStripMenuItem, Me.重新加载ToolStripMenuItem, Me.下一题ToolStripMenuItem, Me.上一题ToolStripMenuItem, Me.临时测试ToolStripMenuItem})
        Me.测试ToolStripMenuItem.Name = "测试ToolStripMenuItem"
        Me.测试ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.测试ToolStripMenuItem.Text = "测试"
        Me.测试ToolStripMenuItem.Visible = False
        '
        '测试窗口ToolStripMenuItem
        '
        Me.测试窗口ToolStripMenuItem.Name = "测试窗口ToolStripMenuItem"
        Me.测试窗口ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.测试窗口ToolStripMenuItem.Text = "测试窗口"
        '
        '重新加载ToolStripMenuItem
        '
        Me.重新加载ToolStripMenuItem.Name = "重新加载ToolStripMenuItem"
        Me.重新加载ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.重新加载ToolStripMenuItem.Text = "重新加载"
        '
        '下一题ToolStripMenuItem
        '
        Me.下一题ToolStripMenuItem.Name = "下一题ToolStripMenuItem"
        Me.下一题ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.下一题ToolStripMenuItem.Text = "下一题"
        '
        '上一题ToolStripMenuItem
        '
        Me.上一题ToolStripMenuItem.Name = "上一题ToolStripMenuItem"
        Me.上一题ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.上一题ToolStripMenuItem.Text = "上一题"
        '
        '临时测试ToolStripMenuItem
        '
        Me.临时测试ToolStripMenuItem.Name = "临时测试ToolStripMenuItem"
        Me.临时测试ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.临时测试ToolStripMenuItem.Text = "临时测试"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(23, 20)
        Me.SToolStripMenuItem.Text = "s"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator36, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripSeparator37, Me.ToolStripMenuItem15, Me.ToolStripMenuItem20, Me.ToolStripSeparator38, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripSeparator39, Me.ToolStripMenuItem24, Me.ToolStripSeparator40, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripSeparator41, Me.ToolStripMenuItem27, Me.ToolStripSeparator42, Me.ToolStripMenuItem28, Me.ToolStripSeparator43, Me.ToolStripMenuItem29})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem1.Text = "文件(&F)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeyDisplayString = "Ctrl+N"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem3.Text = "新建(&N)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem4.Text = "打开(&O)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem5.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShowShortcutKeys = False
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem6.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem7.Text = "关闭(&C)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem8.Text = "全部关闭"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem9.Text = "保存(&S)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem10.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem11.Text = "另存为(&A)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem12.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem13.Text = "全部保存"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem14.Text = "还原(&T)"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem15.Text = "导入(&I)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem16.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem17.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem18.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem19.Text = "导入视频"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem20.Text = "导出(&E)"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem21.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem22.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem23.Text = "发布(&B)"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem24.Text = "设备设置(&U)"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem25.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem26.Text = "打印(&P)"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem27.Text = "发送(&D)"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem28.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem29.Text = "退出(&X)"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripSeparator44, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripSeparator45, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripSeparator46, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripSeparator47, Me.ToolStripMenuItem44, Me.ToolStripSeparator48, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripSeparator49, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52})
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem30.Text = "编辑(&E)"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem31.Text = "撤销(&U)"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem32.Text = "重复(R)"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem33.Text = "剪切(&T)"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem34.Text = "复制(&C)"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem35.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem36.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem37.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem38.Text = "清除(&A)"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem39.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem40.Text = "全选(&L)"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem41.Text = "取消全选(&E)"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem42.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem43.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem44.Text = "时间轴(&M)"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem45.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem46.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem47.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem48.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem49.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem50.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem51.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem52.Text = "快捷键(&K)"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem54, Me.ToolStripSeparator50, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripSeparator51, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripSeparator52, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripSeparator53, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66})
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem53.Text = "视图(&V)"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem54.Text = "转到(&G)"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem55.Text = "放大(&I)"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem56.Text = "缩小(&O)"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem57.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem58.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem59.Text = "工作区(&W)"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem60.Text = "标尺(&R)"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem61.Text = "网格(&D)"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem62.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem63.Text = "贴紧(&S)"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem64.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem65.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem65.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem66.Text = "显示TAB键顺序(&T)"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem68, Me.ToolStripSeparator54, Me.ToolStripMenuItem69, Me.ToolStripMenuItem77, Me.ToolStripSeparator57, Me.ToolStripMenuItem78})
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem67.Text = "插入(&I)"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem68.Text = "新建元件(&N)"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripSeparator55, Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripSeparator56, Me.ToolStripMenuItem76})
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem69.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem70.Text = "图层(&L)"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem71.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem72.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem73.Text = "帧(&F)"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem74.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem75.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem76.Text = "创建补间动画"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem77.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem78.Text = "场景(&S)"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripSeparator58, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripSeparator59, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88, Me.ToolStripSeparator60, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripSeparator61, Me.ToolStripMenuItem92, Me.ToolStripMenuItem93})
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem79.Text = "修改(&M)"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.ShortcutKeyDisplayString = "Ctrl+J"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem80.Text = "文档(&D)..."
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem81.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem82.Text = "分离(&K)"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem83.Text = "位图(&B)"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem84.Text = "元件(&S)"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem85.Text = "形状(&P)"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem86.Text = "合并对象"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem87.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem88.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem89.Text = "变形(&T)"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem90.Text = "排列(&A)"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem91.Text = "对齐(&N)"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.ShortcutKeyDisplayString = "Ctrl+G"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem92.Text = "组合(&G)"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(213, 22)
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
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem95.Text = "字体(&F)"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem96.Text = "大小(&S)"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem97.Text = "样式(&Y)"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem98.Text = "对齐(&A)"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem99.Text = "字母间距(&L)"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem100.Text = "可滚动(&R)"
        '
        'ToolStripSeparator64
        '
        Me.ToolStripSeparator64.Name = "ToolStripSeparator64"
        Me.ToolStripSeparator64.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem101.Text = "检查拼写(&C)"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(136, 22)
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
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem104.Text = "管理保存的命令(&M)"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem105.Text = "获取更多命令(&G)"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem106.Text = "运行命令(&R)"
        '
        'ToolStripSeparator65
        '
        Me.ToolStripSeparator65.Name = "ToolStripSeparator65"
        Me.ToolStripSeparator65.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(172, 22)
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
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem109.Text = "播放(&P)"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem110.Text = "后退(&R)"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem111.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator66
        '
        Me.ToolStripSeparator66.Name = "ToolStripSeparator66"
        Me.ToolStripSeparator66.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem112.Text = "前进一帧(&F)"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem113.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator67
        '
        Me.ToolStripSeparator67.Name = "ToolStripSeparator67"
        Me.ToolStripSeparator67.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem114.Text = "测试影片(&M)"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem115.Text = "调试影片(&D)"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem116.Text = "测试场景(&S)"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.RightToLeftAutoMirrorImage = True
        Me.ToolStripMenuItem117.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem117.Text = "测试项目(&J)"
        '
        'ToolStripSeparator68
        '
        Me.ToolStripSeparator68.Name = "ToolStripSeparator68"
        Me.ToolStripSeparator68.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem118.Text = "删除ASO文件(&A)"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem119.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator69
        '
        Me.ToolStripSeparator69.Name = "ToolStripSeparator69"
        Me.ToolStripSeparator69.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem120.Text = "循环播放(&L)"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem121.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator70
        '
        Me.ToolStripSeparator70.Name = "ToolStripSeparator70"
        Me.ToolStripSeparator70.Size = New System.Drawing.Size(234, 6)
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem122.Text = "启动简单帧动作(&I)"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem123.Text = "启动简单按钮(&T)"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem124.Text = "启动动态预览(&W)"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(237, 22)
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
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem127.Text = "测试窗口"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem128.Text = "重新加载"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem129.Text = "下一题"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem130.Text = "上一题"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem131.Text = "临时测试"
    End Sub

End Class
