Partial Class chuangti
    Inherits System.Windows.Forms.Form


    '注意: 以下为必需的 Windows 窗体设计器过程
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        '竖直翻转画布VToolStripMenuItem
        '
        Me.竖直翻转画布VToolStripMenuItem.Text = "竖直翻转画布(V)"
        '
        '裁剪PToolStripMenuItem
        '
        Me.裁剪PToolStripMenuItem.Name = "裁剪PToolStripMenuItem"
        Me.裁剪PToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.裁剪PToolStripMenuItem.Text = "裁剪(P)"
        '
        '裁切RToolStripMenuItem
        '
        Me.裁切RToolStripMenuItem.Name = "裁切RToolStripMenuItem"
        Me.裁切RToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.裁切RToolStripMenuItem.Text = "裁切(R)"
        '
        '显示全部VToolStripMenuItem
        '
        Me.显示全部VToolStripMenuItem.Name = "显示全部VToolStripMenuItem"
        Me.显示全部VToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.显示全部VToolStripMenuItem.Text = "显示全部(V)"
        '
        'ToolStripSeparator210
        '
        Me.ToolStripSeparator210.Name = "ToolStripSeparator210"
        Me.ToolStripSeparator210.Size = New System.Drawing.Size(170, 6)
        '
        '变量BToolStripMenuItem
        '
        Me.变量BToolStripMenuItem.Name = "变量BToolStripMenuItem"
        Me.变量BToolStripMenuItem.ShowShortcutKeys = False
        Me.变量BToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.变量BToolStripMenuItem.Text = "变量(B)"
        '
        '应用数据组LToolStripMenuItem
        '
        Me.应用数据组LToolStripMenuItem.Name = "应用数据组LToolStripMenuItem"
        Me.应用数据组LToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.应用数据组LToolStripMenuItem.Text = "应用数据组(L)"
        '
        'ToolStripSeparator211
        '
        Me.ToolStripSeparator211.Name = "ToolStripSeparator211"
        Me.ToolStripSeparator211.Size = New System.Drawing.Size(170, 6)
        '
        '陷印TToolStripMenuItem
        '
        Me.陷印TToolStripMenuItem.Name = "陷印TToolStripMenuItem"
        Me.陷印TToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.陷印TToolStripMenuItem.Text = "陷印(&T)"
        '
        '图层LToolStripMenuItem1
        '
        Me.图层LToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem2, Me.复制图层DToolStripMenuItem, Me.删除LToolStripMenuItem, Me.ToolStripSeparator212, Me.图层属性PToolStripMenuItem, Me.图层样式YToolStripMenuItem, Me.ToolStripSeparator213, Me.新建填充图层WToolStripMenuItem, Me.新建调整图层AToolStripMenuItem, Me.更改图层内容HToolStripMenuItem, Me.图层内容选项OToolStripMenuItem, Me.ToolStripSeparator214, Me.图层蒙版MToolStripMenuItem, Me.矢量蒙版VToolStripMenuItem, Me.创建剪贴蒙版CToolStripMenuItem, Me.ToolStripSeparator215, Me.智能对象ToolStripMenuItem, Me.文字TToolStripMenuItem, Me.栅格化ZToolStripMenuItem, Me.ToolStripSeparator216, Me.新建基于图层的切片BToolStripMenuItem, Me.ToolStripSeparator217, Me.图层编组GToolStripMenuItem, Me.取消图层编组UToolStripMenuItem, Me.隐藏图层RToolStripMenuItem, Me.ToolStripSeparator218, Me.排列JToolStripMenuItem, Me.对齐IToolStripMenuItem, Me.分布QToolStripMenuItem, Me.ToolStripSeparator219, Me.锁定图层XToolStripMenuItem, Me.合并图层EToolStripMenuItem, Me.合并可见图层ToolStripMenuItem})
        Me.图层LToolStripMenuItem1.Name = "图层LToolStripMenuItem1"
        Me.图层LToolStripMenuItem1.Size = New System.Drawing.Size(69, 24)
        Me.图层LToolStripMenuItem1.Text = "图层(&L)"
        '
        '新建NToolStripMenuItem2
        '
        Me.新建NToolStripMenuItem2.Name = "新建NToolStripMenuItem2"
        Me.新建NToolStripMenuItem2.Size = New System.Drawing.Size(232, 24)
        Me.新建NToolStripMenuItem2.Text = "新建(N)"
        '
        '复制图层DToolStripMenuItem
        '
        Me.复制图层DToolStripMenuItem.Name = "复制图层DToolStripMenuItem"
        Me.复制图层DToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.复制图层DToolStripMenuItem.Text = "复制图层(D)"
        '
        '删除LToolStripMenuItem
        '
        Me.删除LToolStripMenuItem.Name = "删除LToolStripMenuItem"
        Me.删除LToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.删除LToolStripMenuItem.Text = "删除(L)"
        '
        'ToolStripSeparator212
        '
        Me.ToolStripSeparator212.Name = "ToolStripSeparator212"
        Me.ToolStripSeparator212.Size = New System.Drawing.Size(229, 6)
        '
        '图层属性PToolStripMenuItem
        '
        Me.图层属性PToolStripMenuItem.Name = "图层属性PToolStripMenuItem"
        Me.图层属性PToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.图层属性PToolStripMenuItem.Text = "图层属性(P)"
        '
        '图层样式YToolStripMenuItem
        '
        Me.图层样式YToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.混合选项ToolStripMenuItem, Me.ToolStripSeparator141, Me.投影ToolStripMenuItem, Me.内阴影ToolStripMenuItem, Me.外发光ToolStripMenuItem, Me.内发光ToolStripMenuItem, Me.斜面与斜雕ToolStripMenuItem, Me.光泽ToolStripMenuItem})
        Me.图层样式YToolStripMenuItem.Name = "图层样式YToolStripMenuItem"
        Me.图层样式YToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.图层样式YToolStripMenuItem.Text = "图层样式(Y)"
        '
        '混合选项ToolStripMenuItem
        '
        Me.混合选项ToolStripMenuItem.Name = "混合选项ToolStripMenuItem"
        Me.混合选项ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.混合选项ToolStripMenuItem.Text = "混合选项"
        '
        'ToolStripSeparator141
        '
        Me.ToolStripSeparator141.Name = "ToolStripSeparator141"
        Me.ToolStripSeparator141.Size = New System.Drawing.Size(150, 6)
        '
        '投影ToolStripMenuItem
        '
        Me.投影ToolStripMenuItem.Name = "投影ToolStripMenuItem"
        Me.投影ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.投影ToolStripMenuItem.Text = "投影"
        '
        '内阴影ToolStripMenuItem
        '
        Me.内阴影ToolStripMenuItem.Name = "内阴影ToolStripMenuItem"
        Me.内阴影ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.内阴影ToolStripMenuItem.Text = "内阴影"
        '
        '外发光ToolStripMenuItem
        '
        Me.外发光ToolStripMenuItem.Name = "外发光ToolStripMenuItem"
        Me.外发光ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.外发光ToolStripMenuItem.Text = "外发光"
        '
        '内发光ToolStripMenuItem
        '
        Me.内发光ToolStripMenuItem.Name = "内发光ToolStripMenuItem"
        Me.内发光ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.内发光ToolStripMenuItem.Text = "内发光"
        '
        '斜面与斜雕ToolStripMenuItem
        '
        Me.斜面与斜雕ToolStripMenuItem.Name = "斜面与斜雕ToolStripMenuItem"
        Me.斜面与斜雕ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.斜面与斜雕ToolStripMenuItem.Text = "斜面与斜雕"
        '
        '光泽ToolStripMenuItem
        '
        Me.光泽ToolStripMenuItem.Name = "光泽ToolStripMenuItem"
        Me.光泽ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.光泽ToolStripMenuItem.Text = "光泽"
        '
        'ToolStripSeparator213
        '
        Me.ToolStripSeparator213.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolStripSeparator213.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripSeparator213.Name = "ToolStripSeparator213"
        Me.ToolStripSeparator213.Size = New System.Drawing.Size(229, 6)
        '
        '新建填充图层WToolStripMenuItem
        '
        Me.新建填充图层WToolStripMenuItem.Name = "新建填充图层WToolStripMenuItem"
        Me.新建填充图层WToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.新建填充图层WToolStripMenuItem.Text = "新建填充图层(W)"
        '
        '新建调整图层AToolStripMenuItem
        '
        Me.新建调整图层AToolStripMenuItem.Name = "新建调整图层AToolStripMenuItem"
        Me.新建调整图层AToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.新建调整图层AToolStripMenuItem.Text = "新建调整图层(A)"
        '
        '更改图层内容HToolStripMenuItem
        '
        Me.更改图层内容HToolStripMenuItem.Name = "更改图层内容HToolStripMenuItem"
        Me.更改图层内容HToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.更改图层内容HToolStripMenuItem.Text = "更改图层内容(H)"
        '
        '图层内容选项OToolStripMenuItem
        '
        Me.图层内容选项OToolStripMenuItem.Name = "图层内容选项OToolStripMenuItem"
        Me.图层内容选项OToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.图层内容选项OToolStripMenuItem.Text = "图层内容选项(O)"
        '
        'ToolStripSeparator214
        '
        Me.ToolStripSeparator214.Name = "ToolStripSeparator214"
        Me.ToolStripSeparator214.Size = New System.Drawing.Size(229, 6)
        '
        '图层蒙版MToolStripMenuItem
        '
        Me.图层蒙版MToolStripMenuItem.Name = "图层蒙版MToolStripMenuItem"
        Me.图层蒙版MToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.图层蒙版MToolStripMenuItem.Text = "图层蒙版(M)"
        '
        '矢量蒙版VToolStripMenuItem
        '
        Me.矢量蒙版VToolStripMenuItem.Name = "矢量蒙版VToolStripMenuItem"
        Me.矢量蒙版VToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.矢量蒙版VToolStripMenuItem.Text = "矢量蒙版(V)"
        '
        '创建剪贴蒙版CToolStripMenuItem
        '
        Me.创建剪贴蒙版CToolStripMenuItem.Name = "创建剪贴蒙版CToolStripMenuItem"
        Me.创建剪贴蒙版CToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.创建剪贴蒙版CToolStripMenuItem.Text = "创建剪贴蒙版(C)"
        '
        'ToolStripSeparator215
        '
        Me.ToolStripSeparator215.Name = "ToolStripSeparator215"
        Me.ToolStripSeparator215.Size = New System.Drawing.Size(229, 6)
        '
        '智能对象ToolStripMenuItem
        '
        Me.智能对象ToolStripMenuItem.Name = "智能对象ToolStripMenuItem"
        Me.智能对象ToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.智能对象ToolStripMenuItem.Text = "智能对象"
        '
        '文字TToolStripMenuItem
        '
        Me.文字TToolStripMenuItem.Name = "文字TToolStripMenuItem"
        Me.文字TToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.文字TToolStripMenuItem.Text = "文字(T)"
        '
        '栅格化ZToolStripMenuItem
        '
        Me.栅格化ZToolStripMenuItem.Name = "栅格化ZToolStripMenuItem"
        Me.栅格化ZToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.栅格化ZToolStripMenuItem.Text = "栅格化(Z)"
        '
        'ToolStripSeparator216
        '
        Me.ToolStripSeparator216.Name = "ToolStripSeparator216"
        Me.ToolStripSeparator216.Size = New System.Drawing.Size(229, 6)
        '
        '新建基于图层的切片BToolStripMenuItem
        '
        Me.新建基于图层的切片BToolStripMenuItem.Name = "新建基于图层的切片BToolStripMenuItem"
        Me.新建基于图层的切片BToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.新建基于图层的切片BToolStripMenuItem.Text = "新建基于图层的切片(B)"
        '
        'ToolStripSeparator217
        '
        Me.ToolStripSeparator217.Name = "ToolStripSeparator217"
        Me.ToolStripSeparator217.Size = New System.Drawing.Size(229, 6)
        '
        '图层编组GToolStripMenuItem
        '
        Me.图层编组GToolStripMenuItem.Name = "图层编组GToolStripMenuItem"
        Me.图层编组GToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.图层编组GToolStripMenuItem.Text = "图层编组(G)"
        '
        '取消图层编组UToolStripMenuItem
        '
        Me.取消图层编组UToolStripMenuItem.Name = "取消图层编组UToolStripMenuItem"
        Me.取消图层编组UToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.取消图层编组UToolStripMenuItem.Text = "取消图层编组(U)"
        '
        '隐藏图层RToolStripMenuItem
        '
        Me.隐藏图层RToolStripMenuItem.Name = "隐藏图层RToolStripMenuItem"
        Me.隐藏图层RToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.隐藏图层RToolStripMenuItem.Text = "隐藏图层(R)"
        '
        'ToolStripSeparator218
        '
        Me.ToolStripSeparator218.Name = "ToolStripSeparator218"
        Me.ToolStripSeparator218.Size = New System.Drawing.Size(229, 6)
        '
        '排列JToolStripMenuItem
        '
        Me.排列JToolStripMenuItem.Name = "排列JToolStripMenuItem"
        Me.排列JToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.排列JToolStripMenuItem.Text = "排列(J)"
        '
        '对齐IToolStripMenuItem
        '
        Me.对齐IToolStripMenuItem.Name = "对齐IToolStripMenuItem"
        Me.对齐IToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.对齐IToolStripMenuItem.Text = "对齐(I)"
        '
        '分布QToolStripMenuItem
        '
        Me.分布QToolStripMenuItem.Name = "分布QToolStripMenuItem"
        Me.分布QToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.分布QToolStripMenuItem.Text = "分布(Q)"
        '
        'ToolStripSeparator219
        '
        Me.ToolStripSeparator219.Name = "ToolStripSeparator219"
        Me.ToolStripSeparator219.Size = New System.Drawing.Size(229, 6)
        '
        '锁定图层XToolStripMenuItem
        '
        Me.锁定图层XToolStripMenuItem.Name = "锁定图层XToolStripMenuItem"
        Me.锁定图层XToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.锁定图层XToolStripMenuItem.Text = "锁定图层(X)"
        '
        '合并图层EToolStripMenuItem
        '
        Me.合并图层EToolStripMenuItem.Name = "合并图层EToolStripMenuItem"
        Me.合并图层EToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.合并图层EToolStripMenuItem.Text = "合并图层(E)"
        '
        '合并可见图层ToolStripMenuItem
        '
        Me.合并可见图层ToolStripMenuItem.Name = "合并可见图层ToolStripMenuItem"
        Me.合并可见图层ToolStripMenuItem.Size = New System.Drawing.Size(232, 24)
        Me.合并可见图层ToolStripMenuItem.Text = "合并可见图层([)"
        '
        '选择SToolStripMenuItem
        '
        Me.选择SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全部AToolStripMenuItem, Me.取消选择DToolStripMenuItem, Me.重新选择EToolStripMenuItem, Me.反向IToolStripMenuItem, Me.ToolStripSeparator220, Me.所有图层YToolStripMenuItem, Me.取消选择图层SToolStripMenuItem, Me.相似图层ToolStripMenuItem, Me.ToolStripSeparator221, Me.色彩范围CToolStripMenuItem, Me.ToolStripSeparator222, Me.羽化FToolStripMenuItem, Me.修改MToolStripMenuItem1, Me.ToolStripSeparator223, Me.扩大选取GToolStripMenuItem, Me.选取相似RToolStripMenuItem, Me.ToolStripSeparator224, Me.变换选区TToolStripMenuItem, Me.ToolStripSeparator225, Me.载入选取LToolStripMenuItem, Me.存储选区VToolStripMenuItem})
        Me.选择SToolStripMenuItem.Name = "选择SToolStripMenuItem"
        Me.选择SToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.选择SToolStripMenuItem.Text = "选择(&S)"
        '
        '全部AToolStripMenuItem
        '
        Me.全部AToolStripMenuItem.Name = "全部AToolStripMenuItem"
        Me.全部AToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.全部AToolStripMenuItem.Text = "全部(A)"
        '
        '取消选择DToolStripMenuItem
        '
        Me.取消选择DToolStripMenuItem.Name = "取消选择DToolStripMenuItem"
        Me.取消选择DToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.取消选择DToolStripMenuItem.Text = "取消选择(D)"
        '
        '重新选择EToolStripMenuItem
        '
        Me.重新选择EToolStripMenuItem.Name = "重新选择EToolStripMenuItem"
        Me.重新选择EToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.重新选择EToolStripMenuItem.Text = "重新选择(E)"
        '
        '反向IToolStripMenuItem
        '
        Me.反向IToolStripMenuItem.Name = "反向IToolStripMenuItem"
        Me.反向IToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.反向IToolStripMenuItem.Text = "反向(I)"
        '
        'ToolStripSeparator220
        '
        Me.ToolStripSeparator220.Name = "ToolStripSeparator220"
        Me.ToolStripSeparator220.Size = New System.Drawing.Size(184, 6)
        '
        '所有图层YToolStripMenuItem
        '
        Me.所有图层YToolStripMenuItem.Name = "所有图层YToolStripMenuItem"
        Me.所有图层YToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.所有图层YToolStripMenuItem.Text = "所有图层(Y)"
        '
        '取消选择图层SToolStripMenuItem
        '
        Me.取消选择图层SToolStripMenuItem.Name = "取消选择图层SToolStripMenuItem"
        Me.取消选择图层SToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.取消选择图层SToolStripMenuItem.Text = "取消选择图层(S)"
        '
        '相似图层ToolStripMenuItem
        '
        Me.相似图层ToolStripMenuItem.Name = "相似图层ToolStripMenuItem"
        Me.相似图层ToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.相似图层ToolStripMenuItem.Text = "相似图层"
        '
        'ToolStripSeparator221
        '
        Me.ToolStripSeparator221.Name = "ToolStripSeparator221"
        Me.ToolStripSeparator221.Size = New System.Drawing.Size(184, 6)
        '
        '色彩范围CToolStripMenuItem
        '
        Me.色彩范围CToolStripMenuItem.Name = "色彩范围CToolStripMenuItem"
        Me.色彩范围CToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.色彩范围CToolStripMenuItem.Text = "色彩范围(C)"
        '
        'ToolStripSeparator222
        '
        Me.ToolStripSeparator222.Name = "ToolStripSeparator222"
        Me.ToolStripSeparator222.Size = New System.Drawing.Size(184, 6)
        '
        '羽化FToolStripMenuItem
        '
        Me.羽化FToolStripMenuItem.Name = "羽化FToolStripMenuItem"
        Me.羽化FToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.羽化FToolStripMenuItem.Text = "羽化(F)"
        '
        '修改MToolStripMenuItem1
        '
        Me.修改MToolStripMenuItem1.Name = "修改MToolStripMenuItem1"
        Me.修改MToolStripMenuItem1.Size = New System.Drawing.Size(187, 24)
        Me.修改MToolStripMenuItem1.Text = "修改(M)"
        '
        'ToolStripSeparator223
        '
        Me.ToolStripSeparator223.Name = "ToolStripSeparator223"
        Me.ToolStripSeparator223.Size = New System.Drawing.Size(184, 6)
        '
        '扩大选取GToolStripMenuItem
        '
        Me.扩大选取GToolStripMenuItem.Name = "扩大选取GToolStripMenuItem"
        Me.扩大选取GToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.扩大选取GToolStripMenuItem.Text = "扩大选取(G)"
        '
        '选取相似RToolStripMenuItem
        '
        Me.选取相似RToolStripMenuItem.Name = "选取相似RToolStripMenuItem"
        Me.选取相似RToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.选取相似RToolStripMenuItem.Text = "选取相似(R)"
        '
        'ToolStripSeparator224
        '
        Me.ToolStripSeparator224.Name = "ToolStripSeparator224"
        Me.ToolStripSeparator224.Size = New System.Drawing.Size(184, 6)
        '
        '变换选区TToolStripMenuItem
        '
        Me.变换选区TToolStripMenuItem.Name = "变换选区TToolStripMenuItem"
        Me.变换选区TToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.变换选区TToolStripMenuItem.Text = "变换选区(T)"
        '
        'ToolStripSeparator225
        '
        Me.ToolStripSeparator225.Name = "ToolStripSeparator225"
        Me.ToolStripSeparator225.Size = New System.Drawing.Size(184, 6)
        '
        '载入选取LToolStripMenuItem
        '
        Me.载入选取LToolStripMenuItem.Name = "载入选取LToolStripMenuItem"
        Me.载入选取LToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.载入选取LToolStripMenuItem.Text = "载入选取(L)"
        '
        '存储选区VToolStripMenuItem
        '
        Me.存储选区VToolStripMenuItem.Name = "存储选区VToolStripMenuItem"
        Me.存储选区VToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.存储选区VToolStripMenuItem.Text = "存储选区(V)"
        '
        '滤镜TToolStripMenuItem
        '
        Me.滤镜TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.上次滤镜操作FToolStripMenuItem, Me.ToolStripSeparator226, Me.抽出XToolStripMenuItem, Me.液化LToolStripMenuItem, Me.图案生成器PToolStripMenuItem, Me.消失点VToolStripMenuItem, Me.ToolStripSeparator227, Me.像素化ToolStripMenuItem, Me.扭曲ToolStripMenuItem, Me.杂色ToolStripMenuItem, Me.模糊ToolStripMenuItem, Me.渲染ToolStripMenuItem, Me.画笔描边ToolStripMenuItem, Me.素描ToolStripMenuItem, Me.纹理ToolStripMenuItem, Me.艺术效果ToolStripMenuItem, Me.视频ToolStripMenuItem, Me.锐化ToolStripMenuItem, Me.风格化ToolStripMenuItem, Me.其他ToolStripMenuItem, Me.ToolStripSeparator228, Me.DigimarcToolStripMenuItem})
        Me.滤镜TToolStripMenuItem.Name = "滤镜TToolStripMenuItem"
        Me.滤镜TToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.滤镜TToolStripMenuItem.Text = "滤镜(&T)"
        '
        '上次滤镜操作FToolStripMenuItem
        '
        Me.上次滤镜操作FToolStripMenuItem.Name = "上次滤镜操作FToolStripMenuItem"
        Me.上次滤镜操作FToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.上次滤镜操作FToolStripMenuItem.Text = "上次滤镜操作(F)"
        '
        'ToolStripSeparator226
        '
        Me.ToolStripSeparator226.Name = "ToolStripSeparator226"
        Me.ToolStripSeparator226.Size = New System.Drawing.Size(183, 6)
        '
        '抽出XToolStripMenuItem
        '
        Me.抽出XToolStripMenuItem.Name = "抽出XToolStripMenuItem"
        Me.抽出XToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.抽出XToolStripMenuItem.Text = "抽出(X)"
        '
        '液化LToolStripMenuItem
        '
        Me.液化LToolStripMenuItem.Name = "液化LToolStripMenuItem"
        Me.液化LToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.液化LToolStripMenuItem.Text = "液化(L)"
        '
        '图案生成器PToolStripMenuItem
        '
        Me.图案生成器PToolStripMenuItem.Name = "图案生成器PToolStripMenuItem"
        Me.图案生成器PToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.图案生成器PToolStripMenuItem.Text = "图案生成器(P)"
        '
        '消失点VToolStripMenuItem
        '
        Me.消失点VToolStripMenuItem.Name = "消失点VToolStripMenuItem"
        Me.消失点VToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.消失点VToolStripMenuItem.Text = "消失点(V)"
        '
        'ToolStripSeparator227
        '
        Me.ToolStripSeparator227.Name = "ToolStripSeparator227"
        Me.ToolStripSeparator227.Size = New System.Drawing.Size(183, 6)
        '
        '像素化ToolStripMenuItem
        '
        Me.像素化ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.彩块化ToolStripMenuItem, Me.彩色半调ToolStripMenuItem, Me.晶格化ToolStripMenuItem, Me.点状化ToolStripMenuItem, Me.碎片ToolStripMenuItem, Me.铜板雕刻ToolStripMenuItem, Me.马赛克ToolStripMenuItem})
        Me.像素化ToolStripMenuItem.Name = "像素化ToolStripMenuItem"
        Me.像素化ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.像素化ToolStripMenuItem.Text = "像素化"
        '
        '彩块化ToolStripMenuItem
        '
        Me.彩块化ToolStripMenuItem.Name = "彩块化ToolStripMenuItem"
        Me.彩块化ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.彩块化ToolStripMenuItem.Text = "彩块化"
        '
        '彩色半调ToolStripMenuItem
        '
        Me.彩色半调ToolStripMenuItem.Name = "彩色半调ToolStripMenuItem"
        Me.彩色半调ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.彩色半调ToolStripMenuItem.Text = "彩色半调"
        '
        '晶格化ToolStripMenuItem
        '
        Me.晶格化ToolStripMenuItem.Name = "晶格化ToolStripMenuItem"
        Me.晶格化ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.晶格化ToolStripMenuItem.Text = "晶格化"
        '
        '点状化ToolStripMenuItem
        '
        Me.点状化ToolStripMenuItem.Name = "点状化ToolStripMenuItem"
        Me.点状化ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.点状化ToolStripMenuItem.Text = "点状化"
        '
        '碎片ToolStripMenuItem
        '
        Me.碎片ToolStripMenuItem.Name = "碎片ToolStripMenuItem"
        Me.碎片ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.碎片ToolStripMenuItem.Text = "碎片"
        '
        '铜板雕刻ToolStripMenuItem
        '
        Me.铜板雕刻ToolStripMenuItem.Name = "铜板雕刻ToolStripMenuItem"
        Me.铜板雕刻ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.铜板雕刻ToolStripMenuItem.Text = "铜板雕刻"
        '
        '马赛克ToolStripMenuItem
        '
        Me.马赛克ToolStripMenuItem.Name = "马赛克ToolStripMenuItem"
        Me.马赛克ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.马赛克ToolStripMenuItem.Text = "马赛克"
        '
        '扭曲ToolStripMenuItem
        '
        Me.扭曲ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.切变ToolStripMenuItem, Me.扩散亮光ToolStripMenuItem, Me.挤压ToolStripMenuItem, Me.旋转扭曲ToolStripMenuItem, Me.极坐标ToolStripMenuItem, Me.水波ToolStripMenuItem, Me.波浪ToolStripMenuItem, Me.波纹ToolStripMenuItem, Me.海洋波纹ToolStripMenuItem, Me.玻璃ToolStripMenuItem, Me.球面化ToolStripMenuItem, Me.置换ToolStripMenuItem, Me.镜头校正ToolStripMenuItem})
        Me.扭曲ToolStripMenuItem.Name = "扭曲ToolStripMenuItem"
        Me.扭曲ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.扭曲ToolStripMenuItem.Text = "扭曲"
        '
        '切变ToolStripMenuItem
        '
        Me.切变ToolStripMenuItem.Name = "切变ToolStripMenuItem"
        Me.切变ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.切变ToolStripMenuItem.Text = "切变"
        '
        '扩散亮光ToolStripMenuItem
        '
        Me.扩散亮光ToolStripMenuItem.Name = "扩散亮光ToolStripMenuItem"
        Me.扩散亮光ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.扩散亮光ToolStripMenuItem.Text = "扩散亮光"
        '
        '挤压ToolStripMenuItem
        '
        Me.挤压ToolStripMenuItem.Name = "挤压ToolStripMenuItem"
        Me.挤压ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.挤压ToolStripMenuItem.Text = "挤压"
        '
        '旋转扭曲ToolStripMenuItem
        '
        Me.旋转扭曲ToolStripMenuItem.Name = "旋转扭曲ToolStripMenuItem"
        Me.旋转扭曲ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.旋转扭曲ToolStripMenuItem.Text = "旋转扭曲"
        '
        '极坐标ToolStripMenuItem
        '
        Me.极坐标ToolStripMenuItem.Name = "极坐标ToolStripMenuItem"
        Me.极坐标ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.极坐标ToolStripMenuItem.Text = "极坐标"
        '
        '水波ToolStripMenuItem
        '
        Me.水波ToolStripMenuItem.Name = "水波ToolStripMenuItem"
        Me.水波ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.水波ToolStripMenuItem.Text = "水波"
        '
        '波浪ToolStripMenuItem
        '
        Me.波浪ToolStripMenuItem.Name = "波浪ToolStripMenuItem"
        Me.波浪ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.波浪ToolStripMenuItem.Text = "波浪"
        '
        '波纹ToolStripMenuItem
        '
        Me.波纹ToolStripMenuItem.Name = "波纹ToolStripMenuItem"
        Me.波纹ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.波纹ToolStripMenuItem.Text = "波纹"
        '
        '海洋波纹ToolStripMenuItem
        '
        Me.海洋波纹ToolStripMenuItem.Name = "海洋波纹ToolStripMenuItem"
        Me.海洋波纹ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.海洋波纹ToolStripMenuItem.Text = "海洋波纹"
        '
        '玻璃ToolStripMenuItem
        '
        Me.玻璃ToolStripMenuItem.Name = "玻璃ToolStripMenuItem"
        Me.玻璃ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.玻璃ToolStripMenuItem.Text = "玻璃"
        '
        '球面化ToolStripMenuItem
        '
        Me.球面化ToolStripMenuItem.Name = "球面化ToolStripMenuItem"
        Me.球面化ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.球面化ToolStripMenuItem.Text = "球面化"
        '
        '置换ToolStripMenuItem
        '
        Me.置换ToolStripMenuItem.Name = "置换ToolStripMenuItem"
        Me.置换ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.置换ToolStripMenuItem.Text = "置换"
        '
        '镜头校正ToolStripMenuItem
        '
        Me.镜头校正ToolStripMenuItem.Name = "镜头校正ToolStripMenuItem"
        Me.镜头校正ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.镜头校正ToolStripMenuItem.Text = "镜头校正"
        '
        '杂色ToolStripMenuItem
        '
        Me.杂色ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中间值ToolStripMenuItem, Me.减少杂色ToolStripMenuItem, Me.去斑ToolStripMenuItem, Me.添加杂色ToolStripMenuItem, Me.蒙尘与划痕ToolStripMenuItem})
        Me.杂色ToolStripMenuItem.Name = "杂色ToolStripMenuItem"
        Me.杂色ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.杂色ToolStripMenuItem.Text = "杂色"
        '
        '中间值ToolStripMenuItem
        '
        Me.中间值ToolStripMenuItem.Name = "中间值ToolStripMenuItem"
        Me.中间值ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.中间值ToolStripMenuItem.Text = "中间值"
        '
        '减少杂色ToolStripMenuItem
        '
        Me.减少杂色ToolStripMenuItem.Name = "减少杂色ToolStripMenuItem"
        Me.减少杂色ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.减少杂色ToolStripMenuItem.Text = "减少杂色"
        '
        '去斑ToolStripMenuItem
        '
        Me.去斑ToolStripMenuItem.Name = "去斑ToolStripMenuItem"
        Me.去斑ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.去斑ToolStripMenuItem.Text = "去斑"
        '
        '添加杂色ToolStripMenuItem
        '
        Me.添加杂色ToolStripMenuItem.Name = "添加杂色ToolStripMenuItem"
        Me.添加杂色ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.添加杂色ToolStripMenuItem.Text = "添加杂色"
        '
        '蒙尘与划痕ToolStripMenuItem
        '
        Me.蒙尘与划痕ToolStripMenuItem.Name = "蒙尘与划痕ToolStripMenuItem"
        Me.蒙尘与划痕ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.蒙尘与划痕ToolStripMenuItem.Text = "蒙尘与划痕"
        '
        '模糊ToolStripMenuItem
        '
        Me.模糊ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.动感模糊ToolStripMenuItem, Me.平均ToolStripMenuItem, Me.形状模糊ToolStripMenuItem, Me.径向模糊ToolStripMenuItem, Me.方框模糊ToolStripMenuItem, Me.模糊ToolStripMenuItem1, Me.特殊模糊ToolStripMenuItem, Me.表面模糊ToolStripMenuItem, Me.进一步模糊ToolStripMenuItem, Me.镜头模糊ToolStripMenuItem, Me.高斯模糊ToolStripMenuItem})
        Me.模糊ToolStripMenuItem.Name = "模糊ToolStripMenuItem"
        Me.模糊ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.模糊ToolStripMenuItem.Text = "模糊"
        '
        '动感模糊ToolStripMenuItem
        '
        Me.动感模糊ToolStripMenuItem.Name = "动感模糊ToolStripMenuItem"
        Me.动感模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.动感模糊ToolStripMenuItem.Text = "动感模糊"
        '
        '平均ToolStripMenuItem
        '
        Me.平均ToolStripMenuItem.Name = "平均ToolStripMenuItem"
        Me.平均ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.平均ToolStripMenuItem.Text = "平均"
        '
        '形状模糊ToolStripMenuItem
        '
        Me.形状模糊ToolStripMenuItem.Name = "形状模糊ToolStripMenuItem"
        Me.形状模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.形状模糊ToolStripMenuItem.Text = "形状模糊"
        '
        '径向模糊ToolStripMenuItem
        '
        Me.径向模糊ToolStripMenuItem.Name = "径向模糊ToolStripMenuItem"
        Me.径向模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.径向模糊ToolStripMenuItem.Text = "径向模糊"
        '
        '方框模糊ToolStripMenuItem
        '
        Me.方框模糊ToolStripMenuItem.Name = "方框模糊ToolStripMenuItem"
        Me.方框模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.方框模糊ToolStripMenuItem.Text = "方框模糊"
        '
        '模糊ToolStripMenuItem1
        '
        Me.模糊ToolStripMenuItem1.Name = "模糊ToolStripMenuItem1"
        Me.模糊ToolStripMenuItem1.Size = New System.Drawing.Size(153, 24)
        Me.模糊ToolStripMenuItem1.Text = "模糊"
        '
        '特殊模糊ToolStripMenuItem
        '
        Me.特殊模糊ToolStripMenuItem.Name = "特殊模糊ToolStripMenuItem"
        Me.特殊模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.特殊模糊ToolStripMenuItem.Text = "特殊模糊"
        '
        '表面模糊ToolStripMenuItem
        '
        Me.表面模糊ToolStripMenuItem.Name = "表面模糊ToolStripMenuItem"
        Me.表面模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.表面模糊ToolStripMenuItem.Text = "表面模糊"
        '
        '进一步模糊ToolStripMenuItem
        '
        Me.进一步模糊ToolStripMenuItem.Name = "进一步模糊ToolStripMenuItem"
        Me.进一步模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.进一步模糊ToolStripMenuItem.Text = "进一步模糊"
        '
        '镜头模糊ToolStripMenuItem
        '
        Me.镜头模糊ToolStripMenuItem.Name = "镜头模糊ToolStripMenuItem"
        Me.镜头模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.镜头模糊ToolStripMenuItem.Text = "镜头模糊"
        '
        '高斯模糊ToolStripMenuItem
        '
        Me.高斯模糊ToolStripMenuItem.Name = "高斯模糊ToolStripMenuItem"
        Me.高斯模糊ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.高斯模糊ToolStripMenuItem.Text = "高斯模糊"
        '
        '渲染ToolStripMenuItem
        '
        Me.渲染ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.云彩ToolStripMenuItem, Me.光照效果ToolStripMenuItem, Me.分层云彩ToolStripMenuItem, Me.纤维ToolStripMenuItem, Me.镜头光晕ToolStripMenuItem})
        Me.渲染ToolStripMenuItem.Name = "渲染ToolStripMenuItem"
        Me.渲染ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.渲染ToolStripMenuItem.Text = "渲染"
        '
        '云彩ToolStripMenuItem
        '
        Me.云彩ToolStripMenuItem.Name = "云彩ToolStripMenuItem"
        Me.云彩ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.云彩ToolStripMenuItem.Text = "云彩"
        '
        '光照效果ToolStripMenuItem
        '
        Me.光照效果ToolStripMenuItem.Name = "光照效果ToolStripMenuItem"
        Me.光照效果ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.光照效果ToolStripMenuItem.Text = "光照效果"
        '
        '分层云彩ToolStripMenuItem
        '
        Me.分层云彩ToolStripMenuItem.Name = "分层云彩ToolStripMenuItem"
        Me.分层云彩ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.分层云彩ToolStripMenuItem.Text = "分层云彩"
        '
        '纤维ToolStripMenuItem
        '
        Me.纤维ToolStripMenuItem.Name = "纤维ToolStripMenuItem"
        Me.纤维ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.纤维ToolStripMenuItem.Text = "纤维"
        '
        '镜头光晕ToolStripMenuItem
        '
        Me.镜头光晕ToolStripMenuItem.Name = "镜头光晕ToolStripMenuItem"
        Me.镜头光晕ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.镜头光晕ToolStripMenuItem.Text = "镜头光晕"
        '
        '画笔描边ToolStripMenuItem
        '
        Me.画笔描边ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.喷溅ToolStripMenuItem, Me.喷色描边ToolStripMenuItem, Me.墨水轮廓ToolStripMenuItem, Me.强化的边缘ToolStripMenuItem, Me.成角的线条ToolStripMenuItem, Me.深色线条ToolStripMenuItem, Me.烟灰墨ToolStripMenuItem, Me.阴影线ToolStripMenuItem})
        Me.画笔描边ToolStripMenuItem.Name = "画笔描边ToolStripMenuItem"
        Me.画笔描边ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.画笔描边ToolStripMenuItem.Text = "画笔描边"
        '
        '喷溅ToolStripMenuItem
        '
        Me.喷溅ToolStripMenuItem.Name = "喷溅ToolStripMenuItem"
        Me.喷溅ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.喷溅ToolStripMenuItem.Text = "喷溅"
        '
        '喷色描边ToolStripMenuItem
        '
        Me.喷色描边ToolStripMenuItem.Name = "喷色描边ToolStripMenuItem"
        Me.喷色描边ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.喷色描边ToolStripMenuItem.Text = "喷色描边"
        '
        '墨水轮廓ToolStripMenuItem
        '
        Me.墨水轮廓ToolStripMenuItem.Name = "墨水轮廓ToolStripMenuItem"
        Me.墨水轮廓ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.墨水轮廓ToolStripMenuItem.Text = "墨水轮廓"
        '
        '强化的边缘ToolStripMenuItem
        '
        Me.强化的边缘ToolStripMenuItem.Name = "强化的边缘ToolStripMenuItem"
        Me.强化的边缘ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.强化的边缘ToolStripMenuItem.Text = "强化的边缘"
        '
        '成角的线条ToolStripMenuItem
        '
        Me.成角的线条ToolStripMenuItem.Name = "成角的线条ToolStripMenuItem"
        Me.成角的线条ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.成角的线条ToolStripMenuItem.Text = "成角的线条"
        '
        '深色线条ToolStripMenuItem
        '
        Me.深色线条ToolStripMenuItem.Name = "深色线条ToolStripMenuItem"
        Me.深色线条ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.深色线条ToolStripMenuItem.Text = "深色线条"
        '
        '烟灰墨ToolStripMenuItem
        '
        Me.烟灰墨ToolStripMenuItem.Name = "烟灰墨ToolStripMenuItem"
        Me.烟灰墨ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.烟灰墨ToolStripMenuItem.Text = "烟灰墨"
        '
        '阴影线ToolStripMenuItem
        '
        Me.阴影线ToolStripMenuItem.Name = "阴影线ToolStripMenuItem"
        Me.阴影线ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.阴影线ToolStripMenuItem.Text = "阴影线"
        '
        '素描ToolStripMenuItem
        '
        Me.素描ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.便条纸ToolStripMenuItem, Me.半调图案ToolStripMenuItem, Me.图章ToolStripMenuItem, Me.基地凸显ToolStripMenuItem, Me.塑料效果ToolStripMenuItem, Me.影印ToolStripMenuItem, Me.撕边ToolStripMenuItem, Me.水彩画纸ToolStripMenuItem, Me.炭笔ToolStripMenuItem, Me.炭精笔ToolStripMenuItem, Me.粉笔和炭笔ToolStripMenuItem, Me.绘图笔ToolStripMenuItem, Me.网状ToolStripMenuItem, Me.铭黄ToolStripMenuItem})
        Me.素描ToolStripMenuItem.Name = "素描ToolStripMenuItem"
        Me.素描ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.素描ToolStripMenuItem.Text = "素描"
        '
        '便条纸ToolStripMenuItem
        '
        Me.便条纸ToolStripMenuItem.Name = "便条纸ToolStripMenuItem"
        Me.便条纸ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.便条纸ToolStripMenuItem.Text = "便条纸"
        '
        '半调图案ToolStripMenuItem
        '
        Me.半调图案ToolStripMenuItem.Name = "半调图案ToolStripMenuItem"
        Me.半调图案ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.半调图案ToolStripMenuItem.Text = "半调图案"
        '
        '图章ToolStripMenuItem
        '
        Me.图章ToolStripMenuItem.Name = "图章ToolStripMenuItem"
        Me.图章ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.图章ToolStripMenuItem.Text = "图章"
        '
        '基地凸显ToolStripMenuItem
        '
        Me.基地凸显ToolStripMenuItem.Name = "基地凸显ToolStripMenuItem"
        Me.基地凸显ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.基地凸显ToolStripMenuItem.Text = "基地凸显"
        '
        '塑料效果ToolStripMenuItem
        '
        Me.塑料效果ToolStripMenuItem.Name = "塑料效果ToolStripMenuItem"
        Me.塑料效果ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.塑料效果ToolStripMenuItem.Text = "塑料效果"
        '
        '影印ToolStripMenuItem
        '
        Me.影印ToolStripMenuItem.Name = "影印ToolStripMenuItem"
        Me.影印ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.影印ToolStripMenuItem.Text = "影印"
        '
        '撕边ToolStripMenuItem
        '
        Me.撕边ToolStripMenuItem.Name = "撕边ToolStripMenuItem"
        Me.撕边ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.撕边ToolStripMenuItem.Text = "撕边"
        '
        '水彩画纸ToolStripMenuItem
        '
        Me.水彩画纸ToolStripMenuItem.Name = "水彩画纸ToolStripMenuItem"
        Me.水彩画纸ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.水彩画纸ToolStripMenuItem.Text = "水彩画纸"
        '
        '炭笔ToolStripMenuItem
        '
        Me.炭笔ToolStripMenuItem.Name = "炭笔ToolStripMenuItem"
        Me.炭笔ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.炭笔ToolStripMenuItem.Text = "炭笔"
        '
        '炭精笔ToolStripMenuItem
        '
        Me.炭精笔ToolStripMenuItem.Name = "炭精笔ToolStripMenuItem"
        Me.炭精笔ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.炭精笔ToolStripMenuItem.Text = "炭精笔"
        '
        '粉笔和炭笔ToolStripMenuItem
        '
        Me.粉笔和炭笔ToolStripMenuItem.Name = "粉笔和炭笔ToolStripMenuItem"
        Me.粉笔和炭笔ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.粉笔和炭笔ToolStripMenuItem.Text = "粉笔和炭笔"
        '
        '绘图笔ToolStripMenuItem
        '
        Me.绘图笔ToolStripMenuItem.Name = "绘图笔ToolStripMenuItem"
        Me.绘图笔ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.绘图笔ToolStripMenuItem.Text = "绘图笔"
        '
        '网状ToolStripMenuItem
        '
        Me.网状ToolStripMenuItem.Name = "网状ToolStripMenuItem"
        Me.网状ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.网状ToolStripMenuItem.Text = "网状"
        '
        '铭黄ToolStripMenuItem
        '
        Me.铭黄ToolStripMenuItem.Name = "铭黄ToolStripMenuItem"
        Me.铭黄ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.铭黄ToolStripMenuItem.Text = "铭黄"
        '
        '纹理ToolStripMenuItem
        '
        Me.纹理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.拼缀图ToolStripMenuItem, Me.染色玻璃ToolStripMenuItem, Me.纹理化ToolStripMenuItem, Me.颗粒ToolStripMenuItem, Me.马赛克拼贴ToolStripMenuItem, Me.龟裂缝ToolStripMenuItem})
        Me.纹理ToolStripMenuItem.Name = "纹理ToolStripMenuItem"
        Me.纹理ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.纹理ToolStripMenuItem.Text = "纹理"
        '
        '拼缀图ToolStripMenuItem
        '
        Me.拼缀图ToolStripMenuItem.Name = "拼缀图ToolStripMenuItem"
        Me.拼缀图ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.拼缀图ToolStripMenuItem.Text = "拼缀图"
        '
        '染色玻璃ToolStripMenuItem
        '
        Me.染色玻璃ToolStripMenuItem.Name = "染色玻璃ToolStripMenuItem"
        Me.染色玻璃ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.染色玻璃ToolStripMenuItem.Text = "染色玻璃"
        '
        '纹理化ToolStripMenuItem
        '
        Me.纹理化ToolStripMenuItem.Name = "纹理化ToolStripMenuItem"
        Me.纹理化ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.纹理化ToolStripMenuItem.Text = "纹理化"
        '
        '颗粒ToolStripMenuItem
        '
        Me.颗粒ToolStripMenuItem.Name = "颗粒ToolStripMenuItem"
        Me.颗粒ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.颗粒ToolStripMenuItem.Text = "颗粒"
        '
        '马赛克拼贴ToolStripMenuItem
        '
        Me.马赛克拼贴ToolStripMenuItem.Name = "马赛克拼贴ToolStripMenuItem"
        Me.马赛克拼贴ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.马赛克拼贴ToolStripMenuItem.Text = "马赛克拼贴"
        '
        '龟裂缝ToolStripMenuItem
        '
        Me.龟裂缝ToolStripMenuItem.Name = "龟裂缝ToolStripMenuItem"
        Me.龟裂缝ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.龟裂缝ToolStripMenuItem.Text = "龟裂缝"
        '
        '艺术效果ToolStripMenuItem
        '
        Me.艺术效果ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.塑料包装ToolStripMenuItem, Me.壁画ToolStripMenuItem, Me.千画笔ToolStripMenuItem, Me.底纹效果ToolStripMenuItem, Me.彩色铅笔ToolStripMenuItem, Me.木刻ToolStripMenuItem, Me.水彩ToolStripMenuItem, Me.海报边缘ToolStripMenuItem, Me.海绵ToolStripMenuItem, Me.涂抹棒ToolStripMenuItem, Me.粗糙蜡笔ToolStripMenuItem})
        Me.艺术效果ToolStripMenuItem.Name = "艺术效果ToolStripMenuItem"
        Me.艺术效果ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.艺术效果ToolStripMenuItem.Text = "艺术效果"
        '
        '塑料包装ToolStripMenuItem
        '
        Me.塑料包装ToolStripMenuItem.Name = "塑料包装ToolStripMenuItem"
        Me.塑料包装ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.塑料包装ToolStripMenuItem.Text = "塑料包装"
        '
        '壁画ToolStripMenuItem
        '
        Me.壁画ToolStripMenuItem.Name = "壁画ToolStripMenuItem"
        Me.壁画ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.壁画ToolStripMenuItem.Text = "壁画"
        '
        '千画笔ToolStripMenuItem
        '
        Me.千画笔ToolStripMenuItem.Name = "千画笔ToolStripMenuItem"
        Me.千画笔ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.千画笔ToolStripMenuItem.Text = "千画笔"
        '
        '底纹效果ToolStripMenuItem
        '
        Me.底纹效果ToolStripMenuItem.Name = "底纹效果ToolStripMenuItem"
        Me.底纹效果ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.底纹效果ToolStripMenuItem.Text = "底纹效果"
        '
        '彩色铅笔ToolStripMenuItem
        '
        Me.彩色铅笔ToolStripMenuItem.Name = "彩色铅笔ToolStripMenuItem"
        Me.彩色铅笔ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.彩色铅笔ToolStripMenuItem.Text = "彩色铅笔"
        '
        '木刻ToolStripMenuItem
        '
        Me.木刻ToolStripMenuItem.Name = "木刻ToolStripMenuItem"
        Me.木刻ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.木刻ToolStripMenuItem.Text = "木刻"
        '
        '水彩ToolStripMenuItem
        '
        Me.水彩ToolStripMenuItem.Name = "水彩ToolStripMenuItem"
        Me.水彩ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.水彩ToolStripMenuItem.Text = "水彩"
        '
        '海报边缘ToolStripMenuItem
        '
        Me.海报边缘ToolStripMenuItem.Name = "海报边缘ToolStripMenuItem"
        Me.海报边缘ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.海报边缘ToolStripMenuItem.Text = "海报边缘"
        '
        '海绵ToolStripMenuItem
        '
        Me.海绵ToolStripMenuItem.Name = "海绵ToolStripMenuItem"
        Me.海绵ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.海绵ToolStripMenuItem.Text = "海绵"
        '
        '涂抹棒ToolStripMenuItem
        '
        Me.涂抹棒ToolStripMenuItem.Name = "涂抹棒ToolStripMenuItem"
        Me.涂抹棒ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.涂抹棒ToolStripMenuItem.Text = "涂抹棒"
        '
        '粗糙蜡笔ToolStripMenuItem
        '
        Me.粗糙蜡笔ToolStripMenuItem.Name = "粗糙蜡笔ToolStripMenuItem"
        Me.粗糙蜡笔ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.粗糙蜡笔ToolStripMenuItem.Text = "粗糙蜡笔"
        '
        '视频ToolStripMenuItem
        '
        Me.视频ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NTSC颜色ToolStripMenuItem, Me.逐行ToolStripMenuItem})
        Me.视频ToolStripMenuItem.Name = "视频ToolStripMenuItem"
        Me.视频ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.视频ToolStripMenuItem.Text = "视频"
        '
        'NTSC颜色ToolStripMenuItem
        '
        Me.NTSC颜色ToolStripMenuItem.Name = "NTSC颜色ToolStripMenuItem"
        Me.NTSC颜色ToolStripMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.NTSC颜色ToolStripMenuItem.Text = "NTSC颜色"
        '
        '逐行ToolStripMenuItem
        '
        Me.逐行ToolStripMenuItem.Name = "逐行ToolStripMenuItem"
        Me.逐行ToolStripMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.逐行ToolStripMenuItem.Text = "逐行..."
        '
        '锐化ToolStripMenuItem
        '
        Me.锐化ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USM锐化ToolStripMenuItem, Me.智能锐化ToolStripMenuItem, Me.进一步锐化ToolStripMenuItem, Me.锐化ToolStripMenuItem1, Me.锐化边缘ToolStripMenuItem})
        Me.锐化ToolStripMenuItem.Name = "锐化ToolStripMenuItem"
        Me.锐化ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.锐化ToolStripMenuItem.Text = "锐化"
        '
        'USM锐化ToolStripMenuItem
        '
        Me.USM锐化ToolStripMenuItem.Name = "USM锐化ToolStripMenuItem"
        Me.USM锐化ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.USM锐化ToolStripMenuItem.Text = "USM锐化"
        '
        '智能锐化ToolStripMenuItem
        '
        Me.智能锐化ToolStripMenuItem.Name = "智能锐化ToolStripMenuItem"
        Me.智能锐化ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.智能锐化ToolStripMenuItem.Text = "智能锐化"
        '
        '进一步锐化ToolStripMenuItem
        '
        Me.进一步锐化ToolStripMenuItem.Name = "进一步锐化ToolStripMenuItem"
        Me.进一步锐化ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.进一步锐化ToolStripMenuItem.Text = "进一步锐化"
        '
        '锐化ToolStripMenuItem1
        '
        Me.锐化ToolStripMenuItem1.Name = "锐化ToolStripMenuItem1"
        Me.锐化ToolStripMenuItem1.Size = New System.Drawing.Size(153, 24)
        Me.锐化ToolStripMenuItem1.Text = "锐化"
        '
        '锐化边缘ToolStripMenuItem
        '
        Me.锐化边缘ToolStripMenuItem.Name = "锐化边缘ToolStripMenuItem"
        Me.锐化边缘ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.锐化边缘ToolStripMenuItem.Text = "锐化边缘"
        '
        '风格化ToolStripMenuItem
        '
        Me.风格化ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.凸出ToolStripMenuItem, Me.扩散ToolStripMenuItem, Me.拼贴ToolStripMenuItem, Me.曝光过度ToolStripMenuItem, Me.查找边缘ToolStripMenuItem, Me.浮雕效果ToolStripMenuItem, Me.着凉边缘ToolStripMenuItem, Me.等高线ToolStripMenuItem, Me.风ToolStripMenuItem})
        Me.风格化ToolStripMenuItem.Name = "风格化ToolStripMenuItem"
        Me.风格化ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.风格化ToolStripMenuItem.Text = "风格化"
        '
        '凸出ToolStripMenuItem
        '
        Me.凸出ToolStripMenuItem.Name = "凸出ToolStripMenuItem"
        Me.凸出ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.凸出ToolStripMenuItem.Text = "凸出"
        '
        '扩散ToolStripMenuItem
        '
        Me.扩散ToolStripMenuItem.Name = "扩散ToolStripMenuItem"
        Me.扩散ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.扩散ToolStripMenuItem.Text = "扩散"
        '
        '拼贴ToolStripMenuItem
        '
        Me.拼贴ToolStripMenuItem.Name = "拼贴ToolStripMenuItem"
        Me.拼贴ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.拼贴ToolStripMenuItem.Text = "拼贴"
        '
        '曝光过度ToolStripMenuItem
        '
        Me.曝光过度ToolStripMenuItem.Name = "曝光过度ToolStripMenuItem"
        Me.曝光过度ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.曝光过度ToolStripMenuItem.Text = "曝光过度"

    End Sub

End Class
