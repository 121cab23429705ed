Partial Class chuangti
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.前进一步WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.后退一步KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator192 = New System.Windows.Forms.ToolStripSeparator()
        Me.减隐DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator193 = New System.Windows.Forms.ToolStripSeparator()
        Me.剪切ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.拷贝CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合并拷贝YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.贴入PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.清除EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator194 = New System.Windows.Forms.ToolStripSeparator()
        Me.拼写检查HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找和替换文本XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator195 = New System.Windows.Forms.ToolStripSeparator()
        Me.填充LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.描边SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator196 = New System.Windows.Forms.ToolStripSeparator()
        Me.自由变换FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.变换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator197 = New System.Windows.Forms.ToolStripSeparator()
        Me.定义画笔预设BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.定义图案QToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.定义自定形状JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator198 = New System.Windows.Forms.ToolStripSeparator()
        Me.清理RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator199 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdobePDF预设AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预设管理器MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator200 = New System.Windows.Forms.ToolStripSeparator()
        Me.颜色设置GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.指定配置文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.转换为指定配置文件VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator201 = New System.Windows.Forms.ToolStripSeparator()
        Me.键盘快捷键ZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图像IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.模式MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.位图BToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.灰度GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.双色调DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.索引颜色IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RGB颜色IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMYK颜色CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lab颜色LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.多通道MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator202 = New System.Windows.Forms.ToolStripSeparator()
        Me.位通道AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.位通道NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.位通道EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator203 = New System.Windows.Forms.ToolStripSeparator()
        Me.颜色表TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator204 = New System.Windows.Forms.ToolStripSeparator()
        Me.调整AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.色阶LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自动色阶AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自动对比度UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自动颜色OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.曲线VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.色彩平衡BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.亮度对比度CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator205 = New System.Windows.Forms.ToolStripSeparator()
        Me.色相饱和度HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去色DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.匹配颜色MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.替换颜色RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.可选颜色SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.通道混合器XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.渐变映射GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.照片滤镜FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.阴影高光WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.曝光度EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator206 = New System.Windows.Forms.ToolStripSeparator()
        Me.反相IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.色调均化QToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.阈值TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.色调分离PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator207 = New System.Windows.Forms.ToolStripSeparator()
        Me.变化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator208 = New System.Windows.Forms.ToolStripSeparator()
        Me.复制DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.应用图像YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.计算CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator209 = New System.Windows.Forms.ToolStripSeparator()
        Me.图像大小IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画布大小SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.像素长宽比XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.旋转画布EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.度1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.度顺时针9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.度逆时针0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.任意角度AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水平翻转画布HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.竖直翻转画布VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.裁剪PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.裁切RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示全部VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator210 = New System.Windows.Forms.ToolStripSeparator()
        Me.变量BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.应用数据组LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator211 = New System.Windows.Forms.ToolStripSeparator()
        Me.陷印TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图层LToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制图层DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator212 = New System.Windows.Forms.ToolStripSeparator()
        Me.图层属性PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图层样式YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.混合选项ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator141 = New System.Windows.Forms.ToolStripSeparator()
        Me.投影ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内阴影ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.外发光ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内发光ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.斜面与斜雕ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.光泽ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator213 = New System.Windows.Forms.ToolStripSeparator()
        Me.新建填充图层WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建调整图层AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更改图层内容HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图层内容选项OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator214 = New System.Windows.Forms.ToolStripSeparator()
        Me.图层蒙版MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矢量蒙版VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.创建剪贴蒙版CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator215 = New System.Windows.Forms.ToolStripSeparator()
        Me.智能对象ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.文字TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.栅格化ZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator216 = New System.Windows.Forms.ToolStripSeparator()
        Me.新建基于图层的切片BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator217 = New System.Windows.Forms.ToolStripSeparator()
        Me.图层编组GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消图层编组UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.隐藏图层RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator218 = New System.Windows.Forms.ToolStripSeparator()
        Me.排列JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.对齐IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分布QToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator219 = New System.Windows.Forms.ToolStripSeparator()
        Me.锁定图层XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合并图层EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.合并可见图层ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.选择SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全部AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消选择DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重新选择EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.反向IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator220 = New System.Windows.Forms.ToolStripSeparator()
        Me.所有图层YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消选择图层SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.相似图层ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator221 = New System.Windows.Forms.ToolStripSeparator()
        Me.色彩范围CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator222 = New System.Windows.Forms.ToolStripSeparator()
        Me.羽化FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.修改MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator223 = New System.Windows.Forms.ToolStripSeparator()
        Me.扩大选取GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.选取相似RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator224 = New System.Windows.Forms.ToolStripSeparator()
        Me.变换选区TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator225 = New System.Windows.Forms.ToolStripSeparator()
        Me.载入选取LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.存储选区VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.滤镜TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上次滤镜操作FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator226 = New System.Windows.Forms.ToolStripSeparator()
        Me.抽出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.液化LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图案生成器PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.消失点VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator227 = New System.Windows.Forms.ToolStripSeparator()
        Me.像素化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.彩块化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.彩色半调ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.晶格化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.点状化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.碎片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.铜板雕刻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.马赛克ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.扭曲ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.切变ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.扩散亮光ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.挤压ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.旋转扭曲ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.极坐标ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水波ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.波浪ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.波纹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海洋波纹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.玻璃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.球面化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.置换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.镜头校正ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.杂色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中间值ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.减少杂色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.去斑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.添加杂色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.蒙尘与划痕ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.动感模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.平均ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.形状模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.径向模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.方框模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.模糊ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.特殊模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表面模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.进一步模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.镜头模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高斯模糊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.渲染ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.云彩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.光照效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分层云彩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.纤维ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.镜头光晕ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画笔描边ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.喷溅ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.喷色描边ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.墨水轮廓ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.强化的边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成角的线条ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.深色线条ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.烟灰墨ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.阴影线ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.素描ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.便条纸ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.半调图案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图章ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基地凸显ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.塑料效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.影印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.撕边ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水彩画纸ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.炭笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.炭精笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粉笔和炭笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.绘图笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网状ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.铭黄ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.纹理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.拼缀图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.染色玻璃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.纹理化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.颗粒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.马赛克拼贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.龟裂缝ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.艺术效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.塑料包装ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.壁画ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.千画笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.底纹效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.彩色铅笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.木刻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水彩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海报边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海绵ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.涂抹棒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粗糙蜡笔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.视频ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NTSC颜色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.逐行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.锐化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USM锐化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.智能锐化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.进一步锐化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.锐化ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.锐化边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.风格化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.凸出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.扩散ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.拼贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.曝光过度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.浮雕效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.着凉边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.等高线ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.风ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.其他ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.位移ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最大值ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最小值ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高反差保留ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator228 = New System.Windows.Forms.ToolStripSeparator()
        Me.DigimarcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.嵌入水印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读取水印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.视图VToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.窗口WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.测试ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.上一题ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.下一题ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dianji = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.从站点打开FToolStripMenuItem, Me.打开最近的文件TToolStripMenuItem, Me.关闭CToolStripMenuItem, Me.全部关闭ToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.保存并压缩MToolStripMenuItem, Me.另存为AToolStripMenuItem, Me.另存为模板TToolStripMenuItem, Me.全部保存ToolStripMenuItem, Me.还原TToolStripMenuItem, Me.ToolStripSeparator2, Me.导入IToolStripMenuItem, Me.导出EToolStripMenuItem, Me.ToolStripSeparator3, Me.发布设置EToolStripMenuItem, Me.发布预览RToolStripMenuItem, Me.发布BToolStripMenuItem, Me.ToolStripSeparator4, Me.设备设置ToolStripMenuItem, Me.ToolStripSeparator8, Me.页面设置UToolStripMenuItem, Me.打印PToolStripMenuItem, Me.ToolStripSeparator7, Me.发送DToolStripMenuItem, Me.ToolStripSeparator6, Me.编辑站点EToolStripMenuItem, Me.ToolStripSeparator5, Me.退出XToolStripMenuItem})
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.文件ToolStripMenuItem.Text = "文件(&F)"
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        Me.新建NToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+N"
        Me.新建NToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.新建NToolStripMenuItem.Text = "新建(&N)"
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+O"
        Me.打开OToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.打开OToolStripMenuItem.Text = "打开(&O)"
        '
        '从站点打开FToolStripMenuItem
        '
        Me.从站点打开FToolStripMenuItem.Name = "从站点打开FToolStripMenuItem"
        Me.从站点打开FToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.从站点打开FToolStripMenuItem.Text = "从站点打开(&F)"
        '
        '打开最近的文件TToolStripMenuItem
        '
        Me.打开最近的文件TToolStripMenuItem.Name = "打开最近的文件TToolStripMenuItem"
        Me.打开最近的文件TToolStripMenuItem.ShowShortcutKeys = False
        Me.打开最近的文件TToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.打开最近的文件TToolStripMenuItem.Text = "打开最近的文件(T)"
        '
        '关闭CToolStripMenuItem
        '
        Me.关闭CToolStripMenuItem.Name = "关闭CToolStripMenuItem"
        Me.关闭CToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl +W"
        Me.关闭CToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.关闭CToolStripMenuItem.Text = "关闭(&C)"
        '
        '全部关闭ToolStripMenuItem
        '
        Me.全部关闭ToolStripMenuItem.Name = "全部关闭ToolStripMenuItem"
        Me.全部关闭ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+W"
        Me.全部关闭ToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.全部关闭ToolStripMenuItem.Text = "全部关闭"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeyDisplayString = "Ctrl+S"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem2.Text = "保存(&S)"
        '
        '保存并压缩MToolStripMenuItem
        '
        Me.保存并压缩MToolStripMenuItem.Name = "保存并压缩MToolStripMenuItem"
        Me.保存并压缩MToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.保存并压缩MToolStripMenuItem.Text = "保存并压缩(&M)"
        '
        '另存为AToolStripMenuItem
        '
        Me.另存为AToolStripMenuItem.Name = "另存为AToolStripMenuItem"
        Me.另存为AToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.另存为AToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.另存为AToolStripMenuItem.Text = "另存为(&A)"
        '
        '另存为模板TToolStripMenuItem
        '
        Me.另存为模板TToolStripMenuItem.Name = "另存为模板TToolStripMenuItem"
        Me.另存为模板TToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.另存为模板TToolStripMenuItem.Text = "另存为模板(&T)"
        '
        '全部保存ToolStripMenuItem
        '
        Me.全部保存ToolStripMenuItem.Name = "全部保存ToolStripMenuItem"
        Me.全部保存ToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.全部保存ToolStripMenuItem.Text = "全部保存"
        '
        '还原TToolStripMenuItem
        '
        Me.还原TToolStripMenuItem.Name = "还原TToolStripMenuItem"
        Me.还原TToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.还原TToolStripMenuItem.Text = "还原(&T)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(269, 6)
        '
        '导入IToolStripMenuItem
        '
        Me.导入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导入到舞台ToolStripMenuItem, Me.导入到库ToolStripMenuItem, Me.打开外部库ToolStripMenuItem, Me.导入视频ToolStripMenuItem})
        Me.导入IToolStripMenuItem.Name = "导入IToolStripMenuItem"
        Me.导入IToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.导入IToolStripMenuItem.Text = "导入(&I)"
        '
        '导入到舞台ToolStripMenuItem
        '
        Me.导入到舞台ToolStripMenuItem.Name = "导入到舞台ToolStripMenuItem"
        Me.导入到舞台ToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.导入到舞台ToolStripMenuItem.Text = "导入到舞台(&R)"
        '
        '导入到库ToolStripMenuItem
        '
        Me.导入到库ToolStripMenuItem.Name = "导入到库ToolStripMenuItem"
        Me.导入到库ToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.导入到库ToolStripMenuItem.Text = "导入到库(&L)"
        '
        '打开外部库ToolStripMenuItem
        '
        Me.打开外部库ToolStripMenuItem.Name = "打开外部库ToolStripMenuItem"
        Me.打开外部库ToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.打开外部库ToolStripMenuItem.Text = "打开外部库(&O)"
        '
        '导入视频ToolStripMenuItem
        '
        Me.导入视频ToolStripMenuItem.Name = "导入视频ToolStripMenuItem"
        Me.导入视频ToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.导入视频ToolStripMenuItem.Text = "导入视频"
        '
        '导出EToolStripMenuItem
        '
        Me.导出EToolStripMenuItem.Name = "导出EToolStripMenuItem"
        Me.导出EToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.导出EToolStripMenuItem.Text = "导出(&E)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(269, 6)
        '
        '发布设置EToolStripMenuItem
        '
        Me.发布设置EToolStripMenuItem.Name = "发布设置EToolStripMenuItem"
        Me.发布设置EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+F12"
        Me.发布设置EToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.发布设置EToolStripMenuItem.Text = "发布设置(&E)"
        '
        '发布预览RToolStripMenuItem
        '
        Me.发布预览RToolStripMenuItem.Name = "发布预览RToolStripMenuItem"
        Me.发布预览RToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.发布预览RToolStripMenuItem.Text = "发布预览(&R)"
        '
        '发布BToolStripMenuItem
        '
        Me.发布BToolStripMenuItem.Name = "发布BToolStripMenuItem"
        Me.发布BToolStripMenuItem.ShortcutKeyDisplayString = "Shift+F12"
        Me.发布BToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.发布BToolStripMenuItem.Text = "发布(&B)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(269, 6)
        '
        '设备设置ToolStripMenuItem
        '
        Me.设备设置ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.设备设置ToolStripMenuItem.Name = "设备设置ToolStripMenuItem"
        Me.设备设置ToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.设备设置ToolStripMenuItem.Text = "设备设置(&U)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(269, 6)
        '
        '页面设置UToolStripMenuItem
        '
        Me.页面设置UToolStripMenuItem.Name = "页面设置UToolStripMenuItem"
        Me.页面设置UToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.页面设置UToolStripMenuItem.Text = "页面设置(&U)"
        '
        '打印PToolStripMenuItem
        '
        Me.打印PToolStripMenuItem.Name = "打印PToolStripMenuItem"
        Me.打印PToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+P"
        Me.打印PToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.打印PToolStripMenuItem.Text = "打印(&P)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(269, 6)
        '
        '发送DToolStripMenuItem
        '
        Me.发送DToolStripMenuItem.Name = "发送DToolStripMenuItem"
        Me.发送DToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.发送DToolStripMenuItem.Text = "发送(&D)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(269, 6)
        '
        '编辑站点EToolStripMenuItem
        '
        Me.编辑站点EToolStripMenuItem.Name = "编辑站点EToolStripMenuItem"
        Me.编辑站点EToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.编辑站点EToolStripMenuItem.Text = "编辑站点(&E)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(269, 6)
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        Me.退出XToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.退出XToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.退出XToolStripMenuItem.Text = "退出(&X)"
        '
        '编辑EToolStripMenuItem
        '
        Me.编辑EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.撤销UToolStripMenuItem, Me.重复RToolStripMenuItem, Me.ToolStripSeparator9, Me.剪切TToolStripMenuItem, Me.复制CToolStripMenuItem, Me.粘贴到中心位置ToolStripMenuItem, Me.粘贴到当前位置ToolStripMenuItem, Me.选择性粘贴SToolStripMenuItem, Me.清除AToolStripMenuItem, Me.ToolStripSeparator10, Me.直接复制DToolStripMenuItem, Me.全选LToolStripMenuItem, Me.取消全选EToolStripMenuItem, Me.ToolStripSeparator11, Me.查找和替换FToolStripMenuItem, Me.查找下一个NToolStripMenuItem, Me.ToolStripSeparator12, Me.时间轴MToolStripMenuItem, Me.ToolStripSeparator13, Me.编辑元件EToolStripMenuItem, Me.编辑所选项目IToolStripMenuItem, Me.在当前位置编辑EToolStripMenuItem, Me.全部编辑AToolStripMenuItem, Me.ToolStripSeparator14, Me.首选参数SToolStripMenuItem, Me.自定义工具面板ZToolStripMenuItem, Me.字体映射GToolStripMenuItem, Me.快捷键KToolStripMenuItem})
        Me.编辑EToolStripMenuItem.Name = "编辑EToolStripMenuItem"
        Me.编辑EToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.编辑EToolStripMenuItem.Text = "编辑(&E)"
        '
        '撤销UToolStripMenuItem
        '
        Me.撤销UToolStripMenuItem.Name = "撤销UToolStripMenuItem"
        Me.撤销UToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Z"
        Me.撤销UToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.撤销UToolStripMenuItem.Text = "撤销(&U)"
        '
        '重复RToolStripMenuItem
        '
        Me.重复RToolStripMenuItem.Name = "重复RToolStripMenuItem"
        Me.重复RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Y"
        Me.重复RToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.重复RToolStripMenuItem.Text = "重复(R)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(299, 6)
        '
        '剪切TToolStripMenuItem
        '
        Me.剪切TToolStripMenuItem.Name = "剪切TToolStripMenuItem"
        Me.剪切TToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+X"
        Me.剪切TToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.剪切TToolStripMenuItem.Text = "剪切(&T)"
        '
        '复制CToolStripMenuItem
        '
        Me.复制CToolStripMenuItem.Name = "复制CToolStripMenuItem"
        Me.复制CToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+C"
        Me.复制CToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.复制CToolStripMenuItem.Text = "复制(&C)"
        '
        '粘贴到中心位置ToolStripMenuItem
        '
        Me.粘贴到中心位置ToolStripMenuItem.Name = "粘贴到中心位置ToolStripMenuItem"
        Me.粘贴到中心位置ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+V"
        Me.粘贴到中心位置ToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.粘贴到中心位置ToolStripMenuItem.Text = "粘贴到中心位置"
        '
        '粘贴到当前位置ToolStripMenuItem
        '
        Me.粘贴到当前位置ToolStripMenuItem.Name = "粘贴到当前位置ToolStripMenuItem"
        Me.粘贴到当前位置ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+V"
        Me.粘贴到当前位置ToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.粘贴到当前位置ToolStripMenuItem.Text = "粘贴到当前位置(&P)"
        '
        '选择性粘贴SToolStripMenuItem
        '
        Me.选择性粘贴SToolStripMenuItem.Name = "选择性粘贴SToolStripMenuItem"
        Me.选择性粘贴SToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.选择性粘贴SToolStripMenuItem.Text = "选择性粘贴(&S)"
        '
        '清除AToolStripMenuItem
        '
        Me.清除AToolStripMenuItem.Name = "清除AToolStripMenuItem"
        Me.清除AToolStripMenuItem.ShortcutKeyDisplayString = "Backspace"
        Me.清除AToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.清除AToolStripMenuItem.Text = "清除(&A)"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(299, 6)
        '
        '直接复制DToolStripMenuItem
        '
        Me.直接复制DToolStripMenuItem.Name = "直接复制DToolStripMenuItem"
        Me.直接复制DToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+D"
        Me.直接复制DToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.直接复制DToolStripMenuItem.Text = "直接复制(&D)"
        '
        '全选LToolStripMenuItem
        '
        Me.全选LToolStripMenuItem.Name = "全选LToolStripMenuItem"
        Me.全选LToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+A"
        Me.全选LToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.全选LToolStripMenuItem.Text = "全选(&L)"
        '
        '取消全选EToolStripMenuItem
        '
        Me.取消全选EToolStripMenuItem.Name = "取消全选EToolStripMenuItem"
        Me.取消全选EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+A"
        Me.取消全选EToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.取消全选EToolStripMenuItem.Text = "取消全选(&E)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(299, 6)
        '
        '查找和替换FToolStripMenuItem
        '
        Me.查找和替换FToolStripMenuItem.Name = "查找和替换FToolStripMenuItem"
        Me.查找和替换FToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+F"
        Me.查找和替换FToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.查找和替换FToolStripMenuItem.Text = "查找和替换(&F)"
        '
        '查找下一个NToolStripMenuItem
        '
        Me.查找下一个NToolStripMenuItem.Name = "查找下一个NToolStripMenuItem"
        Me.查找下一个NToolStripMenuItem.ShortcutKeyDisplayString = "F3"
        Me.查找下一个NToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.查找下一个NToolStripMenuItem.Text = "查找下一个(&N)"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(299, 6)
        '
        '时间轴MToolStripMenuItem
        '
        Me.时间轴MToolStripMenuItem.Name = "时间轴MToolStripMenuItem"
        Me.时间轴MToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.时间轴MToolStripMenuItem.Text = "时间轴(&M)"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(299, 6)
        '
        '编辑元件EToolStripMenuItem
        '
        Me.编辑元件EToolStripMenuItem.Name = "编辑元件EToolStripMenuItem"
        Me.编辑元件EToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+E"
        Me.编辑元件EToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.编辑元件EToolStripMenuItem.Text = "编辑元件(&E)"
        '
        '编辑所选项目IToolStripMenuItem
        '
        Me.编辑所选项目IToolStripMenuItem.Name = "编辑所选项目IToolStripMenuItem"
        Me.编辑所选项目IToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.编辑所选项目IToolStripMenuItem.Text = "编辑所选项目(&I)"
        '
        '在当前位置编辑EToolStripMenuItem
        '
        Me.在当前位置编辑EToolStripMenuItem.Name = "在当前位置编辑EToolStripMenuItem"
        Me.在当前位置编辑EToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.在当前位置编辑EToolStripMenuItem.Text = "在当前位置编辑(&E)"
        '
        '全部编辑AToolStripMenuItem
        '
        Me.全部编辑AToolStripMenuItem.Name = "全部编辑AToolStripMenuItem"
        Me.全部编辑AToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.全部编辑AToolStripMenuItem.Text = "全部编辑(&A)"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(299, 6)
        '
        '首选参数SToolStripMenuItem
        '
        Me.首选参数SToolStripMenuItem.Name = "首选参数SToolStripMenuItem"
        Me.首选参数SToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+U"
        Me.首选参数SToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.首选参数SToolStripMenuItem.Text = "首选参数(&S)"
        '
        '自定义工具面板ZToolStripMenuItem
        '
        Me.自定义工具面板ZToolStripMenuItem.Name = "自定义工具面板ZToolStripMenuItem"
        Me.自定义工具面板ZToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.自定义工具面板ZToolStripMenuItem.Text = "自定义工具面板(&Z)"
        '
        '字体映射GToolStripMenuItem
        '
        Me.字体映射GToolStripMenuItem.Name = "字体映射GToolStripMenuItem"
        Me.字体映射GToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.字体映射GToolStripMenuItem.Text = "字体映射(&G)"
        '
        '快捷键KToolStripMenuItem
        '
        Me.快捷键KToolStripMenuItem.Name = "快捷键KToolStripMenuItem"
        Me.快捷键KToolStripMenuItem.Size = New System.Drawing.Size(302, 24)
        Me.快捷键KToolStripMenuItem.Text = "快捷键(&K)"
        '
        '视图VToolStripMenuItem
        '
        Me.视图VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.转到GToolStripMenuItem, Me.ToolStripSeparator15, Me.放大IToolStripMenuItem, Me.缩小OToolStripMenuItem, Me.缩放比率MToolStripMenuItem, Me.ToolStripSeparator16, Me.预览模式PToolStripMenuItem, Me.工作区WToolStripMenuItem, Me.ToolStripSeparator17, Me.标尺RToolStripMenuItem, Me.网格DToolStripMenuItem, Me.辅助线EToolStripMenuItem, Me.贴紧SToolStripMenuItem, Me.ToolStripSeparator18, Me.隐藏边缘ToolStripMenuItem, Me.显示形状提示AToolStripMenuItem, Me.显示TAB键顺序EToolStripMenuItem})
        Me.视图VToolStripMenuItem.Name = "视图VToolStripMenuItem"
        Me.视图VToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.视图VToolStripMenuItem.Text = "视图(&V)"
        '
        '转到GToolStripMenuItem
        '
        Me.转到GToolStripMenuItem.Name = "转到GToolStripMenuItem"
        Me.转到GToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.转到GToolStripMenuItem.Text = "转到(&G)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(276, 6)
        '
        '放大IToolStripMenuItem
        '
        Me.放大IToolStripMenuItem.Name = "放大IToolStripMenuItem"
        Me.放大IToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+="
        Me.放大IToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.放大IToolStripMenuItem.Text = "放大(&I)"
        '
        '缩小OToolStripMenuItem
        '
        Me.缩小OToolStripMenuItem.Name = "缩小OToolStripMenuItem"
        Me.缩小OToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+-"
        Me.缩小OToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.缩小OToolStripMenuItem.Text = "缩小(&O)"
        '
        '缩放比率MToolStripMenuItem
        '
        Me.缩放比率MToolStripMenuItem.Name = "缩放比率MToolStripMenuItem"
        Me.缩放比率MToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.缩放比率MToolStripMenuItem.Text = "缩放比率(&M)"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(276, 6)
        '
        '预览模式PToolStripMenuItem
        '
        Me.预览模式PToolStripMenuItem.Name = "预览模式PToolStripMenuItem"
        Me.预览模式PToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.预览模式PToolStripMenuItem.Text = "预览模式(&P)"
        '
        '工作区WToolStripMenuItem
        '
        Me.工作区WToolStripMenuItem.Name = "工作区WToolStripMenuItem"
        Me.工作区WToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+W"
        Me.工作区WToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.工作区WToolStripMenuItem.Text = "工作区(&W)"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(276, 6)
        '
        '标尺RToolStripMenuItem
        '
        Me.标尺RToolStripMenuItem.Name = "标尺RToolStripMenuItem"
        Me.标尺RToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+Shift+R"
        Me.标尺RToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.标尺RToolStripMenuItem.Text = "标尺(&R)"
        '
        '网格DToolStripMenuItem
        '
        Me.网格DToolStripMenuItem.Name = "网格DToolStripMenuItem"
        Me.网格DToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.网格DToolStripMenuItem.Text = "网格(&D)"
        '
        '辅助线EToolStripMenuItem
        '
        Me.辅助线EToolStripMenuItem.Name = "辅助线EToolStripMenuItem"
        Me.辅助线EToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.辅助线EToolStripMenuItem.Text = "辅助线(&E)"
        '
        '贴紧SToolStripMenuItem
        '
        Me.贴紧SToolStripMenuItem.Name = "贴紧SToolStripMenuItem"
        Me.贴紧SToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.贴紧SToolStripMenuItem.Text = "贴紧(&S)"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(276, 6)
        '
        '隐藏边缘ToolStripMenuItem
        '
        Me.隐藏边缘ToolStripMenuItem.Name = "隐藏边缘ToolStripMenuItem"
        Me.隐藏边缘ToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+H"
        Me.隐藏边缘ToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.隐藏边缘ToolStripMenuItem.Text = "隐藏边缘(&H)"
        '
        '显示形状提示AToolStripMenuItem
        '
        Me.显示形状提示AToolStripMenuItem.Name = "显示形状提示AToolStripMenuItem"
        Me.显示形状提示AToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.显示形状提示AToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+H"
        Me.显示形状提示AToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.显示形状提示AToolStripMenuItem.Text = "显示形状提示(&A)"
        '
        '显示TAB键顺序EToolStripMenuItem
        '
        Me.显示TAB键顺序EToolStripMenuItem.Name = "显示TAB键顺序EToolStripMenuItem"
        Me.显示TAB键顺序EToolStripMenuItem.Size = New System.Drawing.Size(279, 24)
        Me.显示TAB键顺序EToolStripMenuItem.Text = "显示TAB键顺序(&T)"
        '
        '插入IToolStripMenuItem
        '
        Me.插入IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建元件NToolStripMenuItem, Me.ToolStripSeparator19, Me.时间轴TToolStripMenuItem, Me.时间轴EToolStripMenuItem, Me.ToolStripSeparator20, Me.场景ToolStripMenuItem})
        Me.插入IToolStripMenuItem.Name = "插入IToolStripMenuItem"
        Me.插入IToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.插入IToolStripMenuItem.Text = "插入(&I)"
        '
        '新建元件NToolStripMenuItem
        '
        Me.新建元件NToolStripMenuItem.Name = "新建元件NToolStripMenuItem"
        Me.新建元件NToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+F8"
        Me.新建元件NToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.新建元件NToolStripMenuItem.Text = "新建元件(&N)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(220, 6)
        '
        '时间轴TToolStripMenuItem
        '
        Me.时间轴TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图层LToolStripMenuItem, Me.图层文件夹AToolStripMenuItem, Me.运动引导层MToolStripMenuItem, Me.ToolStripSeparator21, Me.帧FToolStripMenuItem, Me.关键帧KToolStripMenuItem, Me.空白关键帧ToolStripMenuItem, Me.ToolStripSeparator22, Me.创建补间动画ToolStripMenuItem})
        Me.时间轴TToolStripMenuItem.Name = "时间轴TToolStripMenuItem"
        Me.时间轴TToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.时间轴TToolStripMenuItem.Text = "时间轴(&T)"
        '
        '图层LToolStripMenuItem
        '
        Me.图层LToolStripMenuItem.Name = "图层LToolStripMenuItem"
        Me.图层LToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.图层LToolStripMenuItem.Text = "图层(&L)"
        '
        '图层文件夹AToolStripMenuItem
        '
        Me.图层文件夹AToolStripMenuItem.Name = "图层文件夹AToolStripMenuItem"
        Me.图层文件夹AToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.图层文件夹AToolStripMenuItem.Text = "图层文件夹(&O)"
        '
        '运动引导层MToolStripMenuItem
        '
        Me.运动引导层MToolStripMenuItem.Name = "运动引导层MToolStripMenuItem"
        Me.运动引导层MToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.运动引导层MToolStripMenuItem.Text = "运动引导层(&M)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(175, 6)
        '
        '帧FToolStripMenuItem
        '
        Me.帧FToolStripMenuItem.Name = "帧FToolStripMenuItem"
        Me.帧FToolStripMenuItem.ShortcutKeyDisplayString = "F5"
        Me.帧FToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.帧FToolStripMenuItem.Text = "帧(&F)"
        '
        '关键帧KToolStripMenuItem
        '
        Me.关键帧KToolStripMenuItem.Name = "关键帧KToolStripMenuItem"
        Me.关键帧KToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.关键帧KToolStripMenuItem.Text = "关键帧(&K)"
        '
        '空白关键帧ToolStripMenuItem
        '
        Me.空白关键帧ToolStripMenuItem.Name = "空白关键帧ToolStripMenuItem"
        Me.空白关键帧ToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.空白关键帧ToolStripMenuItem.Text = "空白关键帧(&B)"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(175, 6)
        '
        '创建补间动画ToolStripMenuItem
        '
        Me.创建补间动画ToolStripMenuItem.Name = "创建补间动画ToolStripMenuItem"
        Me.创建补间动画ToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.创建补间动画ToolStripMenuItem.Text = "创建补间动画"
        '
        '时间轴EToolStripMenuItem
        '
        Me.时间轴EToolStripMenuItem.Name = "时间轴EToolStripMenuItem"
        Me.时间轴EToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.时间轴EToolStripMenuItem.Text = "时间轴特效(&E)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(220, 6)
        '
        '场景ToolStripMenuItem
        '
        Me.场景ToolStripMenuItem.Name = "场景ToolStripMenuItem"
        Me.场景ToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.场景ToolStripMenuItem.Text = "场景(&S)"
    End Sub

End Class
