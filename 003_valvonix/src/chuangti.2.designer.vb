Partial Class chuangti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.ToolStripSeparator158 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem454 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem455 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem456 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem457 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem458 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator159 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem459 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem460 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem461 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem462 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator160 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem463 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem464 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem465 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator161 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem466 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem467 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator162 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem468 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem469 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem470 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem471 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem472 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator163 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem473 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem474 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem475 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem476 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator164 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem477 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem478 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator165 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem479 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem480 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem481 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator166 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem482 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem483 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem484 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem485 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem486 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem487 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator167 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem488 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem489 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator168 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem490 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator169 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem491 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem492 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem493 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem494 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem495 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem496 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator170 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem497 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem498 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem499 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem500 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem501 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator171 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem502 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem503 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator172 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem504 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem505 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem506 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem507 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator173 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem508 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem509 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator174 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem510 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem511 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator175 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem512 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem513 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem514 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem515 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem516 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem517 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem518 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem519 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem520 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem521 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.创建补间动画ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator176 = New System.Windows.Forms.ToolStripSeparator
        Me.插入帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.删除帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator177 = New System.Windows.Forms.ToolStripSeparator
        Me.插入关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.插入空白关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.清除关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.插入空白关键帧ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.转换为关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转换为空白关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator178 = New System.Windows.Forms.ToolStripSeparator
        Me.剪切帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.复制帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.粘贴帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.清除帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.选择所有帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator179 = New System.Windows.Forms.ToolStripSeparator
        Me.翻转帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.同步符号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator180 = New System.Windows.Forms.ToolStripSeparator
        Me.动作ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dianji = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '文件ToolStripMenuItem
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.从站点打开FToolStripMenuItem, Me.打开最近的文件TToolStripMenuItem, Me.关闭CToolStripMenuItem, Me.全部关闭ToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.保存并压缩MToolStripMenuItem, Me.另存为AToolStripMenuItem, Me.另存为模板TToolStripMenuItem, Me.全部保存ToolStripMenuItem, Me.还原TToolStripMenuItem, Me.ToolStripSeparator2, Me.导入IToolStripMenuItem, Me.导出EToolStripMenuItem, Me.ToolStripSeparator3, Me.发布设置EToolStripMenuItem, Me.发布预览RToolStripMenuItem, Me.发布BToolStripMenuItem, Me.ToolStripSeparator4, Me.设备设置ToolStripMenuItem, Me.ToolStripSeparator8, Me.页面设置UToolStripMenuItem, Me.打印PToolStripMenuItem, Me.ToolStripSeparator7, Me.发送DToolStripMenuItem, Me.ToolStripSeparator6, Me.编辑站点EToolStripMenuItem, Me.ToolStripSeparator5, Me.退出XToolStripMenuItem})
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.文件ToolStripMenuItem.Text = "文件(&F)"
        '新建NToolStripMenuItem
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        Me.新建NToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+N"
        Me.新建NToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.新建NToolStripMenuItem.Text = "新建(&N)"
        '打开OToolStripMenuItem
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+O"
        Me.打开OToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.打开OToolStripMenuItem.Text = "打开(&O)"
        '从站点打开FToolStripMenuItem
        Me.从站点打开FToolStripMenuItem.Name = "从站点打开FToolStripMenuItem"
        Me.从站点打开FToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.从站点打开FToolStripMenuItem.Text = "从站点打开(&F)"
        '打开最近的文件TToolStripMenuItem
        Me.打开最近的文件TToolStripMenuItem.Name = "打开最近的文件TToolStripMenuItem"
        Me.打开最近的文件TToolStripMenuItem.ShowShortcutKeys = False
        Me.打开最近的文件TToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.打开最近的文件TToolStripMenuItem.Text = "打开最近的文件(T)"
        '关闭CToolStripMenuItem
        Me.关闭CToolStripMenuItem.Name = "关闭CToolStripMenuItem"
        Me.关闭CToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl +W"
        Me.关闭CToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.关闭CToolStripMenuItem.Text = "关闭(&C)"
        '全部关闭ToolStripMenuItem
        Me.全部关闭ToolStripMenuItem.Name = "全部关闭ToolStripMenuItem"
        Me.全部关闭ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.全部关闭ToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.全部关闭ToolStripMenuItem.Text = "全部关闭"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(222, 6)
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem2.Text = "保存(&S)"
        '保存并压缩MToolStripMenuItem
        Me.保存并压缩MToolStripMenuItem.Name = "保存并压缩MToolStripMenuItem"
        Me.保存并压缩MToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.保存并压缩MToolStripMenuItem.Text = "保存并压缩(&M)"
        '另存为AToolStripMenuItem
        Me.另存为AToolStripMenuItem.Name = "另存为AToolStripMenuItem"
        Me.另存为AToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.另存为AToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.另存为AToolStripMenuItem.Text = "另存为(&A)"
        '另存为模板TToolStripMenuItem
        Me.另存为模板TToolStripMenuItem.Name = "另存为模板TToolStripMenuItem"
        Me.另存为模板TToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.另存为模板TToolStripMenuItem.Text = "另存为模板(&T)"
        '全部保存ToolStripMenuItem
        Me.全部保存ToolStripMenuItem.Name = "全部保存ToolStripMenuItem"
        Me.全部保存ToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.全部保存ToolStripMenuItem.Text = "全部保存"
        '还原TToolStripMenuItem
        Me.还原TToolStripMenuItem.Name = "还原TToolStripMenuItem"
        Me.还原TToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.还原TToolStripMenuItem.Text = "还原(&T)"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(222, 6)
        '导入IToolStripMenuItem
        Me.导入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导入到舞台ToolStripMenuItem, Me.导入到库ToolStripMenuItem, Me.打开外部库ToolStripMenuItem, Me.导入视频ToolStripMenuItem})
        Me.导入IToolStripMenuItem.Name = "导入IToolStripMenuItem"
        Me.导入IToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.导入IToolStripMenuItem.Text = "导入(&I)"
        '导入到舞台ToolStripMenuItem
        Me.导入到舞台ToolStripMenuItem.Name = "导入到舞台ToolStripMenuItem"
        Me.导入到舞台ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.导入到舞台ToolStripMenuItem.Text = "导入到舞台(&R)"
        '导入到库ToolStripMenuItem
        Me.导入到库ToolStripMenuItem.Name = "导入到库ToolStripMenuItem"
        Me.导入到库ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.导入到库ToolStripMenuItem.Text = "导入到库(&L)"
        '打开外部库ToolStripMenuItem
        Me.打开外部库ToolStripMenuItem.Name = "打开外部库ToolStripMenuItem"
        Me.打开外部库ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.打开外部库ToolStripMenuItem.Text = "打开外部库(&O)"
        '导入视频ToolStripMenuItem
        Me.导入视频ToolStripMenuItem.Name = "导入视频ToolStripMenuItem"
        Me.导入视频ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.导入视频ToolStripMenuItem.Text = "导入视频"
        '导出EToolStripMenuItem
        Me.导出EToolStripMenuItem.Name = "导出EToolStripMenuItem"
        Me.导出EToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.导出EToolStripMenuItem.Text = "导出(&E)"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(222, 6)
        '发布设置EToolStripMenuItem
        Me.发布设置EToolStripMenuItem.Name = "发布设置EToolStripMenuItem"
        Me.发布设置EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.发布设置EToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.发布设置EToolStripMenuItem.Text = "发布设置(&E)"
        '发布预览RToolStripMenuItem
        Me.发布预览RToolStripMenuItem.Name = "发布预览RToolStripMenuItem"
        Me.发布预览RToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.发布预览RToolStripMenuItem.Text = "发布预览(&R)"
        '发布BToolStripMenuItem
        Me.发布BToolStripMenuItem.Name = "发布BToolStripMenuItem"
        Me.发布BToolStripMenuItem.ShortcutKeyDisplayString = "Shift+F12"
        Me.发布BToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.发布BToolStripMenuItem.Text = "发布(&B)"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(222, 6)
        '设备设置ToolStripMenuItem
        Me.设备设置ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.设备设置ToolStripMenuItem.Name = "设备设置ToolStripMenuItem"
        Me.设备设置ToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.设备设置ToolStripMenuItem.Text = "设备设置(&U)"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(222, 6)
        '页面设置UToolStripMenuItem
        Me.页面设置UToolStripMenuItem.Name = "页面设置UToolStripMenuItem"
        Me.页面设置UToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.页面设置UToolStripMenuItem.Text = "页面设置(&U)"
        '打印PToolStripMenuItem
        Me.打印PToolStripMenuItem.Name = "打印PToolStripMenuItem"
        Me.打印PToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+P"
        Me.打印PToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.打印PToolStripMenuItem.Text = "打印(&P)"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(222, 6)
        '发送DToolStripMenuItem
        Me.发送DToolStripMenuItem.Name = "发送DToolStripMenuItem"
        Me.发送DToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.发送DToolStripMenuItem.Text = "发送(&D)"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(222, 6)
        '编辑站点EToolStripMenuItem
        Me.编辑站点EToolStripMenuItem.Name = "编辑站点EToolStripMenuItem"
        Me.编辑站点EToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.编辑站点EToolStripMenuItem.Text = "编辑站点(&E)"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(222, 6)
        '退出XToolStripMenuItem
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        Me.退出XToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.退出XToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.退出XToolStripMenuItem.Text = "退出(&X)"
        '编辑EToolStripMenuItem
        Me.编辑EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.撤销UToolStripMenuItem, Me.重复RToolStripMenuItem, Me.ToolStripSeparator9, Me.剪切TToolStripMenuItem, Me.复制CToolStripMenuItem, Me.粘贴到中心位置ToolStripMenuItem, Me.粘贴到当前位置ToolStripMenuItem, Me.选择性粘贴SToolStripMenuItem, Me.清除AToolStripMenuItem, Me.ToolStripSeparator10, Me.直接复制DToolStripMenuItem, Me.全选LToolStripMenuItem, Me.取消全选EToolStripMenuItem, Me.ToolStripSeparator11, Me.查找和替换FToolStripMenuItem, Me.查找下一个NToolStripMenuItem, Me.ToolStripSeparator12, Me.时间轴MToolStripMenuItem, Me.ToolStripSeparator13, Me.编辑元件EToolStripMenuItem, Me.编辑所选项目IToolStripMenuItem, Me.在当前位置编辑EToolStripMenuItem, Me.全部编辑AToolStripMenuItem, Me.ToolStripSeparator14, Me.首选参数SToolStripMenuItem, Me.自定义工具面板ZToolStripMenuItem, Me.字体映射GToolStripMenuItem, Me.快捷键KToolStripMenuItem})
        Me.编辑EToolStripMenuItem.Name = "编辑EToolStripMenuItem"
        Me.编辑EToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.编辑EToolStripMenuItem.Text = "编辑(&E)"
        '撤销UToolStripMenuItem
        Me.撤销UToolStripMenuItem.Name = "撤销UToolStripMenuItem"
        Me.撤销UToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.撤销UToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.撤销UToolStripMenuItem.Text = "撤销(&U)"
        '重复RToolStripMenuItem
        Me.重复RToolStripMenuItem.Name = "重复RToolStripMenuItem"
        Me.重复RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.重复RToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.重复RToolStripMenuItem.Text = "重复(R)"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(246, 6)
        '剪切TToolStripMenuItem
        Me.剪切TToolStripMenuItem.Name = "剪切TToolStripMenuItem"
        Me.剪切TToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+X"
        Me.剪切TToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.剪切TToolStripMenuItem.Text = "剪切(&T)"
        '复制CToolStripMenuItem
        Me.复制CToolStripMenuItem.Name = "复制CToolStripMenuItem"
        Me.复制CToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+C"
        Me.复制CToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.复制CToolStripMenuItem.Text = "复制(&C)"
        '粘贴到中心位置ToolStripMenuItem
        Me.粘贴到中心位置ToolStripMenuItem.Name = "粘贴到中心位置ToolStripMenuItem"
        Me.粘贴到中心位置ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+V"
        Me.粘贴到中心位置ToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.粘贴到中心位置ToolStripMenuItem.Text = "粘贴到中心位置"
        '粘贴到当前位置ToolStripMenuItem
        Me.粘贴到当前位置ToolStripMenuItem.Name = "粘贴到当前位置ToolStripMenuItem"
        Me.粘贴到当前位置ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.粘贴到当前位置ToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.粘贴到当前位置ToolStripMenuItem.Text = "粘贴到当前位置(&P)"
        '选择性粘贴SToolStripMenuItem
        Me.选择性粘贴SToolStripMenuItem.Name = "选择性粘贴SToolStripMenuItem"
        Me.选择性粘贴SToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.选择性粘贴SToolStripMenuItem.Text = "选择性粘贴(&S)"
        '清除AToolStripMenuItem
        Me.清除AToolStripMenuItem.Name = "清除AToolStripMenuItem"
        Me.清除AToolStripMenuItem.ShortcutKeyDisplayString = "Backspace"
        Me.清除AToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.清除AToolStripMenuItem.Text = "清除(&A)"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(246, 6)
        '直接复制DToolStripMenuItem
        Me.直接复制DToolStripMenuItem.Name = "直接复制DToolStripMenuItem"
        Me.直接复制DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+D"
        Me.直接复制DToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.直接复制DToolStripMenuItem.Text = "直接复制(&D)"
        '全选LToolStripMenuItem
        Me.全选LToolStripMenuItem.Name = "全选LToolStripMenuItem"
        Me.全选LToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+A"
        Me.全选LToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.全选LToolStripMenuItem.Text = "全选(&L)"
        '取消全选EToolStripMenuItem
        Me.取消全选EToolStripMenuItem.Name = "取消全选EToolStripMenuItem"
        Me.取消全选EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.取消全选EToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.取消全选EToolStripMenuItem.Text = "取消全选(&E)"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(246, 6)
        '查找和替换FToolStripMenuItem
        Me.查找和替换FToolStripMenuItem.Name = "查找和替换FToolStripMenuItem"
        Me.查找和替换FToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+F"
        Me.查找和替换FToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.查找和替换FToolStripMenuItem.Text = "查找和替换(&F)"
        '查找下一个NToolStripMenuItem
        Me.查找下一个NToolStripMenuItem.Name = "查找下一个NToolStripMenuItem"
        Me.查找下一个NToolStripMenuItem.ShortcutKeyDisplayString = "F3"
        Me.查找下一个NToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.查找下一个NToolStripMenuItem.Text = "查找下一个(&N)"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(246, 6)
        '时间轴MToolStripMenuItem
        Me.时间轴MToolStripMenuItem.Name = "时间轴MToolStripMenuItem"
        Me.时间轴MToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.时间轴MToolStripMenuItem.Text = "时间轴(&M)"
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(246, 6)
        '编辑元件EToolStripMenuItem
        Me.编辑元件EToolStripMenuItem.Name = "编辑元件EToolStripMenuItem"
        Me.编辑元件EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+E"
        Me.编辑元件EToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.编辑元件EToolStripMenuItem.Text = "编辑元件(&E)"
        '编辑所选项目IToolStripMenuItem
        Me.编辑所选项目IToolStripMenuItem.Name = "编辑所选项目IToolStripMenuItem"
        Me.编辑所选项目IToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.编辑所选项目IToolStripMenuItem.Text = "编辑所选项目(&I)"
        '在当前位置编辑EToolStripMenuItem
        Me.在当前位置编辑EToolStripMenuItem.Name = "在当前位置编辑EToolStripMenuItem"
        Me.在当前位置编辑EToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.在当前位置编辑EToolStripMenuItem.Text = "在当前位置编辑(&E)"
        '全部编辑AToolStripMenuItem
        Me.全部编辑AToolStripMenuItem.Name = "全部编辑AToolStripMenuItem"
        Me.全部编辑AToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.全部编辑AToolStripMenuItem.Text = "全部编辑(&A)"
        'ToolStripSeparator14
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(246, 6)
        '首选参数SToolStripMenuItem
        Me.首选参数SToolStripMenuItem.Name = "首选参数SToolStripMenuItem"
        Me.首选参数SToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+U"
        Me.首选参数SToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.首选参数SToolStripMenuItem.Text = "首选参数(&S)"
        '自定义工具面板ZToolStripMenuItem
        Me.自定义工具面板ZToolStripMenuItem.Name = "自定义工具面板ZToolStripMenuItem"
        Me.自定义工具面板ZToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.自定义工具面板ZToolStripMenuItem.Text = "自定义工具面板(&Z)"
        '字体映射GToolStripMenuItem
        Me.字体映射GToolStripMenuItem.Name = "字体映射GToolStripMenuItem"
        Me.字体映射GToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.字体映射GToolStripMenuItem.Text = "字体映射(&G)"
        '快捷键KToolStripMenuItem
        Me.快捷键KToolStripMenuItem.Name = "快捷键KToolStripMenuItem"
        Me.快捷键KToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.快捷键KToolStripMenuItem.Text = "快捷键(&K)"
        '视图VToolStripMenuItem
        Me.视图VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.转到GToolStripMenuItem, Me.ToolStripSeparator15, Me.放大IToolStripMenuItem, Me.缩小OToolStripMenuItem, Me.缩放比率MToolStripMenuItem, Me.ToolStripSeparator16, Me.预览模式PToolStripMenuItem, Me.工作区WToolStripMenuItem, Me.ToolStripSeparator17, Me.标尺RToolStripMenuItem, Me.网格DToolStripMenuItem, Me.辅助线EToolStripMenuItem, Me.贴紧SToolStripMenuItem, Me.ToolStripSeparator18, Me.隐藏边缘ToolStripMenuItem, Me.显示形状提示AToolStripMenuItem, Me.显示TAB键顺序EToolStripMenuItem})
        Me.视图VToolStripMenuItem.Name = "视图VToolStripMenuItem"
        Me.视图VToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.视图VToolStripMenuItem.Text = "视图(&V)"
        '转到GToolStripMenuItem
        Me.转到GToolStripMenuItem.Name = "转到GToolStripMenuItem"
        Me.转到GToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.转到GToolStripMenuItem.Text = "转到(&G)"
        'ToolStripSeparator15
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(222, 6)
        '放大IToolStripMenuItem
        Me.放大IToolStripMenuItem.Name = "放大IToolStripMenuItem"
        Me.放大IToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+="
        Me.放大IToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.放大IToolStripMenuItem.Text = "放大(&I)"
        '缩小OToolStripMenuItem
        Me.缩小OToolStripMenuItem.Name = "缩小OToolStripMenuItem"
        Me.缩小OToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+-"
        Me.缩小OToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.缩小OToolStripMenuItem.Text = "缩小(&O)"
        '缩放比率MToolStripMenuItem
        Me.缩放比率MToolStripMenuItem.Name = "缩放比率MToolStripMenuItem"
        Me.缩放比率MToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.缩放比率MToolStripMenuItem.Text = "缩放比率(&M)"
        'ToolStripSeparator16
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(222, 6)
        '预览模式PToolStripMenuItem
        Me.预览模式PToolStripMenuItem.Name = "预览模式PToolStripMenuItem"
        Me.预览模式PToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.预览模式PToolStripMenuItem.Text = "预览模式(&P)"
        '工作区WToolStripMenuItem
        Me.工作区WToolStripMenuItem.Name = "工作区WToolStripMenuItem"
        Me.工作区WToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.工作区WToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.工作区WToolStripMenuItem.Text = "工作区(&W)"
        'ToolStripSeparator17
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(222, 6)
        '标尺RToolStripMenuItem
        Me.标尺RToolStripMenuItem.Name = "标尺RToolStripMenuItem"
        Me.标尺RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.标尺RToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.标尺RToolStripMenuItem.Text = "标尺(&R)"
        '网格DToolStripMenuItem
        Me.网格DToolStripMenuItem.Name = "网格DToolStripMenuItem"
        Me.网格DToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.网格DToolStripMenuItem.Text = "网格(&D)"
        '辅助线EToolStripMenuItem
        Me.辅助线EToolStripMenuItem.Name = "辅助线EToolStripMenuItem"
        Me.辅助线EToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.辅助线EToolStripMenuItem.Text = "辅助线(&E)"
        '贴紧SToolStripMenuItem
        Me.贴紧SToolStripMenuItem.Name = "贴紧SToolStripMenuItem"
        Me.贴紧SToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.贴紧SToolStripMenuItem.Text = "贴紧(&S)"
        'ToolStripSeparator18
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(222, 6)
        '隐藏边缘ToolStripMenuItem
        Me.隐藏边缘ToolStripMenuItem.Name = "隐藏边缘ToolStripMenuItem"
        Me.隐藏边缘ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+H"
        Me.隐藏边缘ToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.隐藏边缘ToolStripMenuItem.Text = "隐藏边缘(&H)"
        '显示形状提示AToolStripMenuItem
        Me.显示形状提示AToolStripMenuItem.Name = "显示形状提示AToolStripMenuItem"
        Me.显示形状提示AToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.显示形状提示AToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.显示形状提示AToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.显示形状提示AToolStripMenuItem.Text = "显示形状提示(&A)"
        '显示TAB键顺序EToolStripMenuItem
        Me.显示TAB键顺序EToolStripMenuItem.Name = "显示TAB键顺序EToolStripMenuItem"
        Me.显示TAB键顺序EToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.显示TAB键顺序EToolStripMenuItem.Text = "显示TAB键顺序(&T)"
        '插入IToolStripMenuItem
        Me.插入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建元件NToolStripMenuItem, Me.ToolStripSeparator19, Me.时间轴TToolStripMenuItem, Me.时间轴EToolStripMenuItem, Me.ToolStripSeparator20, Me.场景ToolStripMenuItem})
        Me.插入IToolStripMenuItem.Name = "插入IToolStripMenuItem"
        Me.插入IToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.插入IToolStripMenuItem.Text = "插入(&I)"
        '新建元件NToolStripMenuItem
        Me.新建元件NToolStripMenuItem.Name = "新建元件NToolStripMenuItem"
        Me.新建元件NToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.新建元件NToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.新建元件NToolStripMenuItem.Text = "新建元件(&N)"
        'ToolStripSeparator19
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(180, 6)
        '时间轴TToolStripMenuItem
        Me.时间轴TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图层LToolStripMenuItem, Me.图层文件夹AToolStripMenuItem, Me.运动引导层MToolStripMenuItem, Me.ToolStripSeparator21, Me.帧FToolStripMenuItem, Me.关键帧KToolStripMenuItem, Me.空白关键帧ToolStripMenuItem, Me.ToolStripSeparator22, Me.创建补间动画ToolStripMenuItem})
        Me.时间轴TToolStripMenuItem.Name = "时间轴TToolStripMenuItem"
        Me.时间轴TToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.时间轴TToolStripMenuItem.Text = "时间轴(&T)"
        '图层LToolStripMenuItem
        Me.图层LToolStripMenuItem.Name = "图层LToolStripMenuItem"
        Me.图层LToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图层LToolStripMenuItem.Text = "图层(&L)"
        '图层文件夹AToolStripMenuItem
        Me.图层文件夹AToolStripMenuItem.Name = "图层文件夹AToolStripMenuItem"
        Me.图层文件夹AToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.图层文件夹AToolStripMenuItem.Text = "图层文件夹(&O)"
        '运动引导层MToolStripMenuItem
        Me.运动引导层MToolStripMenuItem.Name = "运动引导层MToolStripMenuItem"
        Me.运动引导层MToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.运动引导层MToolStripMenuItem.Text = "运动引导层(&M)"
        'ToolStripSeparator21
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(145, 6)
        '帧FToolStripMenuItem
        Me.帧FToolStripMenuItem.Name = "帧FToolStripMenuItem"
        Me.帧FToolStripMenuItem.ShortcutKeyDisplayString = "F5"
        Me.帧FToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.帧FToolStripMenuItem.Text = "帧(&F)"
        '关键帧KToolStripMenuItem
        Me.关键帧KToolStripMenuItem.Name = "关键帧KToolStripMenuItem"
        Me.关键帧KToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.关键帧KToolStripMenuItem.Text = "关键帧(&K)"
        '空白关键帧ToolStripMenuItem
        Me.空白关键帧ToolStripMenuItem.Name = "空白关键帧ToolStripMenuItem"
        Me.空白关键帧ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.空白关键帧ToolStripMenuItem.Text = "空白关键帧(&B)"
        'ToolStripSeparator22
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(145, 6)
        '创建补间动画ToolStripMenuItem
        Me.创建补间动画ToolStripMenuItem.Name = "创建补间动画ToolStripMenuItem"
        Me.创建补间动画ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.创建补间动画ToolStripMenuItem.Text = "创建补间动画"
        '时间轴EToolStripMenuItem
        Me.时间轴EToolStripMenuItem.Name = "时间轴EToolStripMenuItem"
        Me.时间轴EToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.时间轴EToolStripMenuItem.Text = "时间轴特效(&E)"
        'ToolStripSeparator20
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(180, 6)
        '场景ToolStripMenuItem
        Me.场景ToolStripMenuItem.Name = "场景ToolStripMenuItem"
        Me.场景ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.场景ToolStripMenuItem.Text = "场景(&S)"
        '修改MToolStripMenuItem
        Me.修改MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文档DToolStripMenuItem, Me.转化为元件CToolStripMenuItem, Me.分离KToolStripMenuItem, Me.ToolStripSeparator23, Me.位图BToolStripMenuItem, Me.元件SToolStripMenuItem, Me.形状PToolStripMenuItem, Me.合并对象ToolStripMenuItem, Me.ToolStripSeparator24, Me.时间轴MToolStripMenuItem1, Me.时间轴特效EToolStripMenuItem, Me.ToolStripSeparator25, Me.变形TToolStripMenuItem, Me.排列AToolStripMenuItem, Me.对齐NToolStripMenuItem, Me.ToolStripSeparator26, Me.组合GToolStripMenuItem, Me.取消组合UToolStripMenuItem})
        Me.修改MToolStripMenuItem.Name = "修改MToolStripMenuItem"
        Me.修改MToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.修改MToolStripMenuItem.Text = "修改(&M)"
        '文档DToolStripMenuItem
        Me.文档DToolStripMenuItem.Name = "文档DToolStripMenuItem"
        Me.文档DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+J"
        Me.文档DToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.文档DToolStripMenuItem.Text = "文档(&D)..."
        '转化为元件CToolStripMenuItem
        Me.转化为元件CToolStripMenuItem.Name = "转化为元件CToolStripMenuItem"
        Me.转化为元件CToolStripMenuItem.ShortcutKeyDisplayString = "F8"
        Me.转化为元件CToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.转化为元件CToolStripMenuItem.Text = "转化为元件(&C)"
        '分离KToolStripMenuItem
        Me.分离KToolStripMenuItem.Name = "分离KToolStripMenuItem"
        Me.分离KToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+B"
        Me.分离KToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.分离KToolStripMenuItem.Text = "分离(&K)"
        'ToolStripSeparator23
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(210, 6)
        '位图BToolStripMenuItem
        Me.位图BToolStripMenuItem.Name = "位图BToolStripMenuItem"
        Me.位图BToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.位图BToolStripMenuItem.Text = "位图(&B)"
        '元件SToolStripMenuItem
        Me.元件SToolStripMenuItem.Name = "元件SToolStripMenuItem"
        Me.元件SToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.元件SToolStripMenuItem.Text = "元件(&S)"
        '形状PToolStripMenuItem
        Me.形状PToolStripMenuItem.Name = "形状PToolStripMenuItem"
        Me.形状PToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.形状PToolStripMenuItem.Text = "形状(&P)"
        '合并对象ToolStripMenuItem
        Me.合并对象ToolStripMenuItem.Name = "合并对象ToolStripMenuItem"
        Me.合并对象ToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.合并对象ToolStripMenuItem.Text = "合并对象"
        'ToolStripSeparator24
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(210, 6)
        '时间轴MToolStripMenuItem1
        Me.时间轴MToolStripMenuItem1.Name = "时间轴MToolStripMenuItem1"
        Me.时间轴MToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.时间轴MToolStripMenuItem1.Text = "时间轴(&M)"
        '时间轴特效EToolStripMenuItem
        Me.时间轴特效EToolStripMenuItem.Name = "时间轴特效EToolStripMenuItem"
        Me.时间轴特效EToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.时间轴特效EToolStripMenuItem.Text = "时间轴特效(&E)"
        'ToolStripSeparator25
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(210, 6)
        '变形TToolStripMenuItem
        Me.变形TToolStripMenuItem.Name = "变形TToolStripMenuItem"
        Me.变形TToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.变形TToolStripMenuItem.Text = "变形(&T)"
        '排列AToolStripMenuItem
        Me.排列AToolStripMenuItem.Name = "排列AToolStripMenuItem"
        Me.排列AToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.排列AToolStripMenuItem.Text = "排列(&A)"
        '对齐NToolStripMenuItem
        Me.对齐NToolStripMenuItem.Name = "对齐NToolStripMenuItem"
        Me.对齐NToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.对齐NToolStripMenuItem.Text = "对齐(&N)"
        'ToolStripSeparator26
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(210, 6)
        '组合GToolStripMenuItem
        Me.组合GToolStripMenuItem.Name = "组合GToolStripMenuItem"
        Me.组合GToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+G"
        Me.组合GToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.组合GToolStripMenuItem.Text = "组合(&G)"
        '取消组合UToolStripMenuItem
        Me.取消组合UToolStripMenuItem.Name = "取消组合UToolStripMenuItem"
        Me.取消组合UToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+G"
        Me.取消组合UToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.取消组合UToolStripMenuItem.Text = "取消组合(&U)"
        '文本TToolStripMenuItem
        Me.文本TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.字体FToolStripMenuItem, Me.大小SToolStripMenuItem, Me.样式YToolStripMenuItem, Me.ToolStripSeparator27, Me.对齐AToolStripMenuItem, Me.字母间距LToolStripMenuItem, Me.ToolStripSeparator28, Me.可滚动ToolStripMenuItem, Me.ToolStripSeparator29, Me.检查拼写CToolStripMenuItem, Me.拼写设置PToolStripMenuItem})
        Me.文本TToolStripMenuItem.Name = "文本TToolStripMenuItem"
        Me.文本TToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.文本TToolStripMenuItem.Text = "文本(&T)"
        '字体FToolStripMenuItem
        Me.字体FToolStripMenuItem.Name = "字体FToolStripMenuItem"
        Me.字体FToolStripMenuItem.ShortcutKeyDisplayString = "▶"
        Me.字体FToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.字体FToolStripMenuItem.Text = "字体(&F)"
        '大小SToolStripMenuItem
        Me.大小SToolStripMenuItem.Name = "大小SToolStripMenuItem"
        Me.大小SToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.大小SToolStripMenuItem.Text = "大小(&S)"
        '样式YToolStripMenuItem
        Me.样式YToolStripMenuItem.Name = "样式YToolStripMenuItem"
        Me.样式YToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.样式YToolStripMenuItem.Text = "样式(&Y)"
        'ToolStripSeparator27
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(133, 6)
        '对齐AToolStripMenuItem
        Me.对齐AToolStripMenuItem.Name = "对齐AToolStripMenuItem"
        Me.对齐AToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.对齐AToolStripMenuItem.Text = "对齐(&A)"
        '字母间距LToolStripMenuItem
        Me.字母间距LToolStripMenuItem.Name = "字母间距LToolStripMenuItem"
        Me.字母间距LToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.字母间距LToolStripMenuItem.Text = "字母间距(&L)"
        'ToolStripSeparator28
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(133, 6)
        '可滚动ToolStripMenuItem
        Me.可滚动ToolStripMenuItem.Name = "可滚动ToolStripMenuItem"
        Me.可滚动ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.可滚动ToolStripMenuItem.Text = "可滚动(&R)"
        'ToolStripSeparator29
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(133, 6)
        '检查拼写CToolStripMenuItem
        Me.检查拼写CToolStripMenuItem.Name = "检查拼写CToolStripMenuItem"
        Me.检查拼写CToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.检查拼写CToolStripMenuItem.Text = "检查拼写(&C)"
        '拼写设置PToolStripMenuItem
        Me.拼写设置PToolStripMenuItem.Name = "拼写设置PToolStripMenuItem"
        Me.拼写设置PToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.拼写设置PToolStripMenuItem.Text = "拼写设置(&P)"
        '命令CToolStripMenuItem
        Me.命令CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.管理保存的命令MToolStripMenuItem, Me.获取更多命令GToolStripMenuItem, Me.运行命令RToolStripMenuItem, Me.ToolStripSeparator30, Me.未找到任何命令ToolStripMenuItem})
        Me.命令CToolStripMenuItem.Name = "命令CToolStripMenuItem"
        Me.命令CToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.命令CToolStripMenuItem.Text = "命令(&C)"
        '管理保存的命令MToolStripMenuItem
        Me.管理保存的命令MToolStripMenuItem.Name = "管理保存的命令MToolStripMenuItem"
        Me.管理保存的命令MToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.管理保存的命令MToolStripMenuItem.Text = "管理保存的命令(&M)"
        '获取更多命令GToolStripMenuItem
        Me.获取更多命令GToolStripMenuItem.Name = "获取更多命令GToolStripMenuItem"
        Me.获取更多命令GToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.获取更多命令GToolStripMenuItem.Text = "获取更多命令(&G)"
        '运行命令RToolStripMenuItem
        Me.运行命令RToolStripMenuItem.Name = "运行命令RToolStripMenuItem"
        Me.运行命令RToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.运行命令RToolStripMenuItem.Text = "运行命令(&R)"
        'ToolStripSeparator30
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(169, 6)
        '未找到任何命令ToolStripMenuItem
        Me.未找到任何命令ToolStripMenuItem.Name = "未找到任何命令ToolStripMenuItem"
        Me.未找到任何命令ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.未找到任何命令ToolStripMenuItem.Text = "未找到任何命令"
        '控制OToolStripMenuItem
        Me.控制OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.播放PToolStripMenuItem, Me.后退RToolStripMenuItem, Me.转到结尾GToolStripMenuItem, Me.ToolStripSeparator31, Me.前进一帧FToolStripMenuItem, Me.后退一帧BToolStripMenuItem, Me.ToolStripSeparator32, Me.测试影片MToolStripMenuItem, Me.调试影片DToolStripMenuItem, Me.测试场景SToolStripMenuItem, Me.测试项目JToolStripMenuItem, Me.ToolStripSeparator33, Me.删除ASO文件AToolStripMenuItem, Me.删除ASO文件和测试影片TToolStripMenuItem, Me.ToolStripSeparator34, Me.循环播放LToolStripMenuItem, Me.播放所有场景AToolStripMenuItem, Me.ToolStripSeparator35, Me.启动简单帧动作IToolStripMenuItem, Me.启动简单按钮TToolStripMenuItem, Me.启动动态预览WToolStripMenuItem, Me.静音NToolStripMenuItem})
        Me.控制OToolStripMenuItem.Name = "控制OToolStripMenuItem"
        Me.控制OToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.控制OToolStripMenuItem.Text = "控制(&O)"
        '播放PToolStripMenuItem
        Me.播放PToolStripMenuItem.Name = "播放PToolStripMenuItem"
        Me.播放PToolStripMenuItem.ShortcutKeyDisplayString = "Enter"
        Me.播放PToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.播放PToolStripMenuItem.Text = "播放(&P)"
        '后退RToolStripMenuItem
        Me.后退RToolStripMenuItem.Name = "后退RToolStripMenuItem"
        Me.后退RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+R"
        Me.后退RToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.后退RToolStripMenuItem.Text = "后退(&R)"
        '转到结尾GToolStripMenuItem
        Me.转到结尾GToolStripMenuItem.Name = "转到结尾GToolStripMenuItem"
        Me.转到结尾GToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.转到结尾GToolStripMenuItem.Text = "转到结尾(&G)"
        'ToolStripSeparator31
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(234, 6)
        '前进一帧FToolStripMenuItem
        Me.前进一帧FToolStripMenuItem.Name = "前进一帧FToolStripMenuItem"
        Me.前进一帧FToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.前进一帧FToolStripMenuItem.Text = "前进一帧(&F)"
        '后退一帧BToolStripMenuItem
        Me.后退一帧BToolStripMenuItem.Name = "后退一帧BToolStripMenuItem"
        Me.后退一帧BToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.后退一帧BToolStripMenuItem.Text = "后退一帧(&B)"
        'ToolStripSeparator32
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(234, 6)
        '测试影片MToolStripMenuItem
        Me.测试影片MToolStripMenuItem.Name = "测试影片MToolStripMenuItem"
        Me.测试影片MToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Enter"
        Me.测试影片MToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.测试影片MToolStripMenuItem.Text = "测试影片(&M)"
        '调试影片DToolStripMenuItem
        Me.调试影片DToolStripMenuItem.Name = "调试影片DToolStripMenuItem"
        Me.调试影片DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+Enter"
        Me.调试影片DToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.调试影片DToolStripMenuItem.Text = "调试影片(&D)"
        '测试场景SToolStripMenuItem
        Me.测试场景SToolStripMenuItem.Name = "测试场景SToolStripMenuItem"
        Me.测试场景SToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+Enter"
        Me.测试场景SToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.测试场景SToolStripMenuItem.Text = "测试场景(&S)"
        '测试项目JToolStripMenuItem
        Me.测试项目JToolStripMenuItem.Name = "测试项目JToolStripMenuItem"
        Me.测试项目JToolStripMenuItem.RightToLeftAutoMirrorImage = True
        Me.测试项目JToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+P"
        Me.测试项目JToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.测试项目JToolStripMenuItem.Text = "测试项目(&J)"
        'ToolStripSeparator33
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(234, 6)
        '删除ASO文件AToolStripMenuItem
        Me.删除ASO文件AToolStripMenuItem.Name = "删除ASO文件AToolStripMenuItem"
        Me.删除ASO文件AToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.删除ASO文件AToolStripMenuItem.Text = "删除ASO文件(&A)"
    End Sub

End Class
