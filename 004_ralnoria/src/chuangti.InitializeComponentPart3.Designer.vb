Partial Class chuangti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        修改MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {文档DToolStripMenuItem, 转化为元件CToolStripMenuItem, 分离KToolStripMenuItem, ToolStripSeparator23, 位图BToolStripMenuItem, 元件SToolStripMenuItem, 形状PToolStripMenuItem, 合并对象ToolStripMenuItem, ToolStripSeparator24, 时间轴MToolStripMenuItem1, 时间轴特效EToolStripMenuItem, ToolStripSeparator25, 变形TToolStripMenuItem, 排列AToolStripMenuItem, 对齐NToolStripMenuItem, ToolStripSeparator26, 组合GToolStripMenuItem, 取消组合UToolStripMenuItem})
        Me.修改MToolStripMenuItem.Name = "修改MToolStripMenuItem"
        Me.修改MToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.修改MToolStripMenuItem.Text = "修改(&M)"
        '
        '文档DToolStripMenuItem
        '
        Me.文档DToolStripMenuItem.Name = "文档DToolStripMenuItem"
        Me.文档DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+J"
        Me.文档DToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.文档DToolStripMenuItem.Text = "文档(&D)..."
        '
        '转化为元件CToolStripMenuItem
        '
        Me.转化为元件CToolStripMenuItem.Name = "转化为元件CToolStripMenuItem"
        Me.转化为元件CToolStripMenuItem.ShortcutKeyDisplayString = "F8"
        Me.转化为元件CToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.转化为元件CToolStripMenuItem.Text = "转化为元件(&C)"
        '
        '分离KToolStripMenuItem
        '
        Me.分离KToolStripMenuItem.Name = "分离KToolStripMenuItem"
        Me.分离KToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+B"
        Me.分离KToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.分离KToolStripMenuItem.Text = "分离(&K)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(257, 6)
        '
        '位图BToolStripMenuItem
        '
        Me.位图BToolStripMenuItem.Name = "位图BToolStripMenuItem"
        Me.位图BToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.位图BToolStripMenuItem.Text = "位图(&B)"
        '
        '元件SToolStripMenuItem
        '
        Me.元件SToolStripMenuItem.Name = "元件SToolStripMenuItem"
        Me.元件SToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.元件SToolStripMenuItem.Text = "元件(&S)"
        '
        '形状PToolStripMenuItem
        '
        Me.形状PToolStripMenuItem.Name = "形状PToolStripMenuItem"
        Me.形状PToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.形状PToolStripMenuItem.Text = "形状(&P)"
        '
        '合并对象ToolStripMenuItem
        '
        Me.合并对象ToolStripMenuItem.Name = "合并对象ToolStripMenuItem"
        Me.合并对象ToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.合并对象ToolStripMenuItem.Text = "合并对象"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(257, 6)
        '
        '时间轴MToolStripMenuItem1
        '
        Me.时间轴MToolStripMenuItem1.Name = "时间轴MToolStripMenuItem1"
        Me.时间轴MToolStripMenuItem1.Size = New System.Drawing.Size(260, 24)
        Me.时间轴MToolStripMenuItem1.Text = "时间轴(&M)"
        '
        '时间轴特效EToolStripMenuItem
        '
        Me.时间轴特效EToolStripMenuItem.Name = "时间轴特效EToolStripMenuItem"
        Me.时间轴特效EToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.时间轴特效EToolStripMenuItem.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(257, 6)
        '
        '变形TToolStripMenuItem
        '
        Me.变形TToolStripMenuItem.Name = "变形TToolStripMenuItem"
        Me.变形TToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.变形TToolStripMenuItem.Text = "变形(&T)"
        '
        '排列AToolStripMenuItem
        '
        Me.排列AToolStripMenuItem.Name = "排列AToolStripMenuItem"
        Me.排列AToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.排列AToolStripMenuItem.Text = "排列(&A)"
        '
        '对齐NToolStripMenuItem
        '
        Me.对齐NToolStripMenuItem.Name = "对齐NToolStripMenuItem"
        Me.对齐NToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.对齐NToolStripMenuItem.Text = "对齐(&N)"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(257, 6)
        '
        '组合GToolStripMenuItem
        '
        Me.组合GToolStripMenuItem.Name = "组合GToolStripMenuItem"
        Me.组合GToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+G"
        Me.组合GToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.组合GToolStripMenuItem.Text = "组合(&G)"
        '
        '取消组合UToolStripMenuItem
        '
        Me.取消组合UToolStripMenuItem.Name = "取消组合UToolStripMenuItem"
        Me.取消组合UToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.取消组合UToolStripMenuItem.Size = New System.Drawing.Size(260, 24)
        Me.取消组合UToolStripMenuItem.Text = "取消组合(&U)"
        '
        '文本TToolStripMenuItem
        '
        Me.文本TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.字体FToolStripMenuItem, Me.大小SToolStripMenuItem, Me.样式YToolStripMenuItem, Me.ToolStripSeparator27, Me.对齐AToolStripMenuItem, Me.字母间距LToolStripMenuItem, Me.ToolStripSeparator28, Me.可滚动ToolStripMenuItem, Me.ToolStripSeparator29, Me.检查拼写CToolStripMenuItem, Me.拼写设置PToolStripMenuItem})
        Me.文本TToolStripMenuItem.Name = "文本TToolStripMenuItem"
        Me.文本TToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.文本TToolStripMenuItem.Text = "文本(&T)"
        '
        '字体FToolStripMenuItem
        '
        Me.字体FToolStripMenuItem.Name = "字体FToolStripMenuItem"
        Me.字体FToolStripMenuItem.ShortcutKeyDisplayString = "▶"
        Me.字体FToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.字体FToolStripMenuItem.Text = "字体(&F)"
        '
        '大小SToolStripMenuItem
        '
        Me.大小SToolStripMenuItem.Name = "大小SToolStripMenuItem"
        Me.大小SToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.大小SToolStripMenuItem.Text = "大小(&S)"
        '
        '样式YToolStripMenuItem
        '
        Me.样式YToolStripMenuItem.Name = "样式YToolStripMenuItem"
        Me.样式YToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.样式YToolStripMenuItem.Text = "样式(&Y)"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(155, 6)
        '
        '对齐AToolStripMenuItem
        '
        Me.对齐AToolStripMenuItem.Name = "对齐AToolStripMenuItem"
        Me.对齐AToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.对齐AToolStripMenuItem.Text = "对齐(&A)"
        '
        '字母间距LToolStripMenuItem
        '
        Me.字母间距LToolStripMenuItem.Name = "字母间距LToolStripMenuItem"
        Me.字母间距LToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.字母间距LToolStripMenuItem.Text = "字母间距(&L)"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(155, 6)
        '
        '可滚动ToolStripMenuItem
        '
        Me.可滚动ToolStripMenuItem.Name = "可滚动ToolStripMenuItem"
        Me.可滚动ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.可滚动ToolStripMenuItem.Text = "可滚动(&R)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(155, 6)
        '
        '检查拼写CToolStripMenuItem
        '
        Me.检查拼写CToolStripMenuItem.Name = "检查拼写CToolStripMenuItem"
        Me.检查拼写CToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.检查拼写CToolStripMenuItem.Text = "检查拼写(&C)"
        '
        '拼写设置PToolStripMenuItem
        '
        Me.拼写设置PToolStripMenuItem.Name = "拼写设置PToolStripMenuItem"
        Me.拼写设置PToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.拼写设置PToolStripMenuItem.Text = "拼写设置(&P)"
        '
        '命令CToolStripMenuItem
        '
        Me.命令CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.管理保存的命令MToolStripMenuItem, Me.获取更多命令GToolStripMenuItem, Me.运行命令RToolStripMenuItem, Me.ToolStripSeparator30, Me.未找到任何命令ToolStripMenuItem})
        Me.命令CToolStripMenuItem.Name = "命令CToolStripMenuItem"
        Me.命令CToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.命令CToolStripMenuItem.Text = "命令(&C)"
        '
        '管理保存的命令MToolStripMenuItem
        '
        Me.管理保存的命令MToolStripMenuItem.Name = "管理保存的命令MToolStripMenuItem"
        Me.管理保存的命令MToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.管理保存的命令MToolStripMenuItem.Text = "管理保存的命令(&M)"
        '
        '获取更多命令GToolStripMenuItem
        '
        Me.获取更多命令GToolStripMenuItem.Name = "获取更多命令GToolStripMenuItem"
        Me.获取更多命令GToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.获取更多命令GToolStripMenuItem.Text = "获取更多命令(&G)"
        '
        '运行命令RToolStripMenuItem
        '
        Me.运行命令RToolStripMenuItem.Name = "运行命令RToolStripMenuItem"
        Me.运行命令RToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.运行命令RToolStripMenuItem.Text = "运行命令(&R)"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(205, 6)
        '
        '未找到任何命令ToolStripMenuItem
        '
        Me.未找到任何命令ToolStripMenuItem.Name = "未找到任何命令ToolStripMenuItem"
        Me.未找到任何命令ToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.未找到任何命令ToolStripMenuItem.Text = "未找到任何命令"
        '
        '控制OToolStripMenuItem
        '
        Me.控制OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.播放PToolStripMenuItem, Me.后退RToolStripMenuItem, Me.转到结尾GToolStripMenuItem, Me.ToolStripSeparator31, Me.前进一帧FToolStripMenuItem, Me.后退一帧BToolStripMenuItem, Me.ToolStripSeparator32, Me.测试影片MToolStripMenuItem, Me.调试影片DToolStripMenuItem, Me.测试场景SToolStripMenuItem, Me.测试项目JToolStripMenuItem, Me.ToolStripSeparator33, Me.删除ASO文件AToolStripMenuItem, Me.删除ASO文件和测试影片TToolStripMenuItem, Me.ToolStripSeparator34, Me.循环播放LToolStripMenuItem, Me.播放所有场景AToolStripMenuItem, Me.ToolStripSeparator35, Me.启动简单帧动作IToolStripMenuItem, Me.启动简单按钮TToolStripMenuItem, Me.启动动态预览WToolStripMenuItem, Me.静音NToolStripMenuItem})
        Me.控制OToolStripMenuItem.Name = "控制OToolStripMenuItem"
        Me.控制OToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.控制OToolStripMenuItem.Text = "控制(&O)"
        '
        '播放PToolStripMenuItem
        '
        Me.播放PToolStripMenuItem.Name = "播放PToolStripMenuItem"
        Me.播放PToolStripMenuItem.ShortcutKeyDisplayString = "Enter"
        Me.播放PToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.播放PToolStripMenuItem.Text = "播放(&P)"
        '
        '后退RToolStripMenuItem
        '
        Me.后退RToolStripMenuItem.Name = "后退RToolStripMenuItem"
        Me.后退RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.后退RToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.后退RToolStripMenuItem.Text = "后退(&R)"
        '
        '转到结尾GToolStripMenuItem
        '
        Me.转到结尾GToolStripMenuItem.Name = "转到结尾GToolStripMenuItem"
        Me.转到结尾GToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.转到结尾GToolStripMenuItem.Text = "转到结尾(&G)"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(284, 6)
        '
        '前进一帧FToolStripMenuItem
        '
        Me.前进一帧FToolStripMenuItem.Name = "前进一帧FToolStripMenuItem"
        Me.前进一帧FToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.前进一帧FToolStripMenuItem.Text = "前进一帧(&F)"
        '
        '后退一帧BToolStripMenuItem
        '
        Me.后退一帧BToolStripMenuItem.Name = "后退一帧BToolStripMenuItem"
        Me.后退一帧BToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.后退一帧BToolStripMenuItem.Text = "后退一帧(&B)"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(284, 6)
        '
        '测试影片MToolStripMenuItem
        '
        Me.测试影片MToolStripMenuItem.Name = "测试影片MToolStripMenuItem"
        Me.测试影片MToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.测试影片MToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.测试影片MToolStripMenuItem.Text = "测试影片(&M)"
        '
        '调试影片DToolStripMenuItem
        '
        Me.调试影片DToolStripMenuItem.Name = "调试影片DToolStripMenuItem"
        Me.调试影片DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.调试影片DToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.调试影片DToolStripMenuItem.Text = "调试影片(&D)"
        '
        '测试场景SToolStripMenuItem
        '
        Me.测试场景SToolStripMenuItem.Name = "测试场景SToolStripMenuItem"
        Me.测试场景SToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.测试场景SToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.测试场景SToolStripMenuItem.Text = "测试场景(&S)"
        '
        '测试项目JToolStripMenuItem
        '
        Me.测试项目JToolStripMenuItem.Name = "测试项目JToolStripMenuItem"
        Me.测试项目JToolStripMenuItem.RightToLeftAutoMirrorImage = True
        Me.测试项目JToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.测试项目JToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.测试项目JToolStripMenuItem.Text = "测试项目(&J)"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(284, 6)
        '
        '删除ASO文件AToolStripMenuItem
        '
        Me.删除ASO文件AToolStripMenuItem.Name = "删除ASO文件AToolStripMenuItem"
        Me.删除ASO文件AToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.删除ASO文件AToolStripMenuItem.Text = "删除ASO文件(&A)"
        '
        '删除ASO文件和测试影片TToolStripMenuItem
        '
        Me.删除ASO文件和测试影片TToolStripMenuItem.Name = "删除ASO文件和测试影片TToolStripMenuItem"
        Me.删除ASO文件和测试影片TToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.删除ASO文件和测试影片TToolStripMenuItem.Text = "删除ASO文件和测试影片(&T)"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(284, 6)
        '
        '循环播放LToolStripMenuItem
        '
        Me.循环播放LToolStripMenuItem.Name = "循环播放LToolStripMenuItem"
        Me.循环播放LToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.循环播放LToolStripMenuItem.Text = "循环播放(&L)"
        '
        '播放所有场景AToolStripMenuItem
        '
        Me.播放所有场景AToolStripMenuItem.Name = "播放所有场景AToolStripMenuItem"
        Me.播放所有场景AToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.播放所有场景AToolStripMenuItem.Text = "播放所有场景(&A)"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(284, 6)
        '
        '启动简单帧动作IToolStripMenuItem
        '
        Me.启动简单帧动作IToolStripMenuItem.Name = "启动简单帧动作IToolStripMenuItem"
        Me.启动简单帧动作IToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+F"
        Me.启动简单帧动作IToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.启动简单帧动作IToolStripMenuItem.Text = "启动简单帧动作(&I)"
        '
        '启动简单按钮TToolStripMenuItem
        '
        Me.启动简单按钮TToolStripMenuItem.Name = "启动简单按钮TToolStripMenuItem"
        Me.启动简单按钮TToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+B"
        Me.启动简单按钮TToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.启动简单按钮TToolStripMenuItem.Text = "启动简单按钮(&T)"
        '
        '启动动态预览WToolStripMenuItem
        '
        Me.启动动态预览WToolStripMenuItem.Name = "启动动态预览WToolStripMenuItem"
        Me.启动动态预览WToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+M"
        Me.启动动态预览WToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.启动动态预览WToolStripMenuItem.Text = "启动动态预览(&W)"
        '
        '静音NToolStripMenuItem
        '
        Me.静音NToolStripMenuItem.Name = "静音NToolStripMenuItem"
        Me.静音NToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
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
        Me.测试窗口ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.测试窗口ToolStripMenuItem.Text = "测试窗口"
        '
        '重新加载ToolStripMenuItem
        '
        Me.重新加载ToolStripMenuItem.Name = "重新加载ToolStripMenuItem"
        Me.重新加载ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.重新加载ToolStripMenuItem.Text = "重新加载"
        '
        '下一题ToolStripMenuItem
        '
        Me.下一题ToolStripMenuItem.Name = "下一题ToolStripMenuItem"
        Me.下一题ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.下一题ToolStripMenuItem.Text = "下一题"
        '
        '上一题ToolStripMenuItem
        '
        Me.上一题ToolStripMenuItem.Name = "上一题ToolStripMenuItem"
        Me.上一题ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.上一题ToolStripMenuItem.Text = "上一题"
        '
        '临时测试ToolStripMenuItem
        '
        Me.临时测试ToolStripMenuItem.Name = "临时测试ToolStripMenuItem"
        Me.临时测试ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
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
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem3.Text = "新建(&N)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeyDisplayString = "Ctrl+O"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem4.Text = "打开(&O)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem5.Text = "从站点打开(&F)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShowShortcutKeys = False
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem6.Text = "打开最近的文件(T)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeyDisplayString = "Ctrl +W"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem7.Text = "关闭(&C)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem8.Text = "全部关闭"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem9.Text = "保存(&S)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem10.Text = "保存并压缩(&M)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem11.Text = "另存为(&A)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem12.Text = "另存为模板(&T)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem13.Text = "全部保存"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem14.Text = "还原(&T)"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem15.Text = "导入(&I)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem16.Text = "导入到舞台(&R)"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem17.Text = "导入到库(&L)"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem18.Text = "打开外部库(&O)"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(175, 24)
        Me.ToolStripMenuItem19.Text = "导入视频"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem20.Text = "导出(&E)"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem21.Text = "发布设置(&E)"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem22.Text = "发布预览(&R)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.ShortcutKeyDisplayString = "Shift+F12"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem23.Text = "发布(&B)"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem24.Text = "设备设置(&U)"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem25.Text = "页面设置(&U)"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.ShortcutKeyDisplayString = "Ctrl+P"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem26.Text = "打印(&P)"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem27.Text = "发送(&D)"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem28.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(272, 24)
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
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem31.Text = "撤销(&U)"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem32.Text = "重复(R)"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.ShortcutKeyDisplayString = "Ctrl+X"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem33.Text = "剪切(&T)"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem34.Text = "复制(&C)"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.ShortcutKeyDisplayString = "Ctrl+V"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem35.Text = "粘贴到中心位置"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem36.Text = "粘贴到当前位置(&P)"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem37.Text = "选择性粘贴(&S)"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.ShortcutKeyDisplayString = "Backspace"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem38.Text = "清除(&A)"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.ShortcutKeyDisplayString = "Ctrl+D"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem39.Text = "直接复制(&D)"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.ShortcutKeyDisplayString = "Ctrl+A"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem40.Text = "全选(&L)"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem41.Text = "取消全选(&E)"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.ShortcutKeyDisplayString = "Ctrl+F"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem42.Text = "查找和替换(&F)"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.ShortcutKeyDisplayString = "F3"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem43.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem44.Text = "时间轴(&M)"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem45.Text = "编辑元件(&E)"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem46.Text = "编辑所选项目(&I)"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem47.Text = "在当前位置编辑(&E)"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem48.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(299, 6)
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.ShortcutKeyDisplayString = "Ctrl+U"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem49.Text = "首选参数(&S)"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem50.Text = "自定义工具面板(&Z)"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(302, 24)
        Me.ToolStripMenuItem51.Text = "字体映射(&G)"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(302, 24)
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
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem54.Text = "转到(&G)"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.ShortcutKeyDisplayString = "Ctrl+="
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem55.Text = "放大(&I)"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.ShortcutKeyDisplayString = "Ctrl+-"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem56.Text = "缩小(&O)"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem57.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem58.Text = "预览模式(&P)"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem59.Text = "工作区(&W)"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem60.Text = "标尺(&R)"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem61.Text = "网格(&D)"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem62.Text = "辅助线(&E)"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem63.Text = "贴紧(&S)"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.ShortcutKeyDisplayString = "Ctrl+H"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem64.Text = "隐藏边缘(&H)"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem65.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(279, 24)
        Me.ToolStripMenuItem65.Text = "显示形状提示(&A)"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(279, 24)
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
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem68.Text = "新建元件(&N)"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripSeparator55, Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripSeparator56, Me.ToolStripMenuItem76})
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem69.Text = "时间轴(&T)"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem70.Text = "图层(&L)"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem71.Text = "图层文件夹(&O)"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem72.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.ShortcutKeyDisplayString = "F5"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem73.Text = "帧(&F)"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem74.Text = "关键帧(&K)"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem75.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(178, 24)
        Me.ToolStripMenuItem76.Text = "创建补间动画"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(223, 24)
        Me.ToolStripMenuItem77.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(220, 6)
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(223, 24)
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
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem80.Text = "文档(&D)..."
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.ShortcutKeyDisplayString = "F8"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem81.Text = "转化为元件(&C)"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.ShortcutKeyDisplayString = "Ctrl+B"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem82.Text = "分离(&K)"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem83.Text = "位图(&B)"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem84.Text = "元件(&S)"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem85.Text = "形状(&P)"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem86.Text = "合并对象"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(257, 6)
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem87.Text = "时间轴(&M)"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(260, 24)
        Me.ToolStripMenuItem88.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
    End Sub

End Class
