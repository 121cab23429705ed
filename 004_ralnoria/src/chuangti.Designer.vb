Imports System.Windows
Partial Class chuangti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        从站点打开FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打开最近的文件TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        关闭CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        全部关闭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        保存并压缩MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        另存为AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        另存为模板TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        全部保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        还原TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        导入IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        导入到舞台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        导入到库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打开外部库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        导入视频ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        导出EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        发布设置EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        发布预览RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        发布BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        设备设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        页面设置UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打印PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        发送DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        编辑站点EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        编辑EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        撤销UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        重复RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        剪切TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        复制CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        粘贴到中心位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        粘贴到当前位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        选择性粘贴SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        清除AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        直接复制DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        全选LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        取消全选EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        查找和替换FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        查找下一个NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        时间轴MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        编辑元件EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        编辑所选项目IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        在当前位置编辑EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        全部编辑AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        首选参数SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        自定义工具面板ZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        字体映射GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        快捷键KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        视图VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        转到GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        放大IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        缩小OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        缩放比率MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        预览模式PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        工作区WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        标尺RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        网格DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        辅助线EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        贴紧SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        隐藏边缘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        显示形状提示AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        显示TAB键顺序EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        插入IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        新建元件NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        时间轴TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        图层LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        图层文件夹AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        运动引导层MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        帧FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        关键帧KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        空白关键帧ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        创建补间动画ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        时间轴EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        场景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        修改MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        文档DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        转化为元件CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        分离KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        位图BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        元件SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        形状PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        合并对象ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        时间轴MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        时间轴特效EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        变形TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        排列AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        对齐NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        组合GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        取消组合UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        文本TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        字体FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        大小SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        样式YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        对齐AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        字母间距LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        可滚动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        检查拼写CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        拼写设置PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        命令CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        管理保存的命令MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        获取更多命令GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        运行命令RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        未找到任何命令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        控制OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        播放PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        后退RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        转到结尾GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        前进一帧FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        后退一帧BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        测试影片MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        调试影片DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        测试场景SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        测试项目JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        删除ASO文件AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        删除ASO文件和测试影片TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        循环播放LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        播放所有场景AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        启动简单帧动作IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        启动简单按钮TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        启动动态预览WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        静音NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        测试窗口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        重新加载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        下一题ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        上一题ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        临时测试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator62 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator63 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator64 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator65 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem109 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator66 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem112 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem113 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator67 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem114 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem115 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem116 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem117 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator68 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem118 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem119 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator69 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem120 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem121 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator70 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem122 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem123 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem124 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem125 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem126 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem127 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem128 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem129 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem130 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem131 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem132 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem133 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem134 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem135 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem136 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem137 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem138 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator71 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem139 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem140 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem141 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem142 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem143 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator72 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem146 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem147 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem148 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem149 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem150 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator73 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem151 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem152 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem153 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator74 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem154 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator75 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem155 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem156 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator76 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem157 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator77 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem158 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator78 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem159 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem160 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem161 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem162 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator79 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem163 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem164 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem165 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem166 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem167 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem168 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator80 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem169 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem170 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem171 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator81 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem172 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem173 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator82 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem174 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator83 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem175 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem176 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem177 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem178 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator84 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem179 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem180 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem181 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem182 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem183 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem184 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator85 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem185 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem186 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem187 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator86 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem188 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem189 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator87 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem190 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem191 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem192 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem193 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator88 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem194 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem195 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem196 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem197 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem198 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator89 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem199 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem200 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem201 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem202 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator90 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem203 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem204 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem205 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator91 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem206 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem207 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator92 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem208 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem209 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem210 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem211 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem212 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator93 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem213 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem214 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem215 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem216 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator94 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem217 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem218 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator95 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem219 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem220 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem221 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator96 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem222 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem223 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem224 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem225 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem226 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem227 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator97 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem228 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem229 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator98 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem230 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator99 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem231 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem232 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem233 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem234 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem235 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem236 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator100 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem237 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem238 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem239 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem240 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem241 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator101 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem242 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem243 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator102 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem244 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem245 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem246 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem247 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator103 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem248 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem249 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator104 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem250 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem251 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator105 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem252 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem253 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem254 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem255 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem256 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem257 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem258 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem259 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem260 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem261 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem262 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem263 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem264 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem265 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem266 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem267 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem268 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator106 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem269 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem270 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem271 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem272 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem273 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem274 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator107 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem275 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem276 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem277 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem278 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem279 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem280 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator108 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem281 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem282 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem283 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator109 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem284 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator110 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem285 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem286 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator111 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem287 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator112 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem288 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator113 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem289 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem290 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem291 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem292 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator114 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem293 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem294 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem295 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem296 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem297 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem298 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator115 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem299 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem300 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem301 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator116 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem302 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem303 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator117 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem304 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator118 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem305 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem306 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem307 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem308 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator119 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem309 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem310 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem311 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem312 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem313 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem314 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator120 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem315 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem316 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem317 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator121 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem318 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem319 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator122 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem320 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem321 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem322 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem323 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator123 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem324 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem325 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem326 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem327 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem328 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator124 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem329 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem330 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem331 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem332 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator125 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem333 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem334 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem335 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator126 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem336 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem337 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator127 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem338 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem339 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem340 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem341 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem342 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator128 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem343 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem344 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem345 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem346 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator129 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem347 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem348 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator130 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem349 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem350 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem351 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator131 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem352 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem353 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem354 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem355 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem356 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem357 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator132 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem358 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem359 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator133 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem360 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator134 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem361 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem362 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem363 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem364 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem365 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem366 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator135 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem367 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem368 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem369 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem370 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem371 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator136 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem372 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem373 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator137 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem374 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem375 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem376 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem377 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator138 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem378 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem379 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator139 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem380 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem381 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator140 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem382 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem383 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem384 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem385 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem386 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem387 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem388 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem389 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem390 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem391 = New System.Windows.Forms.ToolStripMenuItem()
        ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(components)
        ToolStripMenuItem522 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem523 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator176 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem524 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem525 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator177 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem526 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator178 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem527 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem528 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator179 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem529 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator180 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem530 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem531 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem532 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator181 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem533 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem534 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator182 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem535 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem536 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator183 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem537 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator184 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripMenuItem538 = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator185 = New System.Windows.Forms.ToolStripSeparator()
        拷贝图层样式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        粘贴图层样式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        MenuStrip2 = New System.Windows.Forms.MenuStrip()
        photoshop = New System.Windows.Forms.ToolStripMenuItem()
        新建NToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        打开OToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        浏览BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打开位AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        最近打开文件RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator186 = New System.Windows.Forms.ToolStripSeparator()
        在ImageReady中编辑DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator187 = New System.Windows.Forms.ToolStripSeparator()
        关闭CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        关闭全部ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        关闭并转到bridgtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        存储SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        存储为VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        存储版本IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        存储为Web所用格式WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        恢复TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator188 = New System.Windows.Forms.ToolStripSeparator()
        置入LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator189 = New System.Windows.Forms.ToolStripSeparator()
        导入MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        导出EToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        自动UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        脚本KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator190 = New System.Windows.Forms.ToolStripSeparator()
        文件简介FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator191 = New System.Windows.Forms.ToolStripSeparator()
        页面设置GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打印预览HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        打印PToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        打印一份ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        联机打印IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        编辑EToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        还原OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()


    End Sub

    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator56 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator57 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator59 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem96 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator63 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator64 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem101 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem108 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem111 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator66 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem112 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem113 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator67 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem114 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem115 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem116 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem117 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem118 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem119 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator69 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem120 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem121 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator70 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem122 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem123 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem124 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem126 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem127 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem128 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem129 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem131 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem132 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem133 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem134 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem135 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem136 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem137 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem138 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator71 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem139 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem140 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem141 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem142 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem143 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem144 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator72 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem145 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem146 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem147 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem148 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem149 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator73 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem151 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem152 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem153 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 混合选项ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator141 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 投影ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内阴影ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 外发光ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内发光ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 斜面与斜雕ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 光泽ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator222 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 羽化FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 修改MToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator223 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 扩大选取GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选取相似RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator224 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 变换选区TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator225 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 载入选取LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 存储选区VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 滤镜TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上次滤镜操作FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator226 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 抽出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 液化LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图案生成器PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 消失点VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator227 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 像素化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 彩块化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 彩色半调ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 晶格化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 点状化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 碎片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 铜板雕刻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 马赛克ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 扭曲ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 切变ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 扩散亮光ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 挤压ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 旋转扭曲ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 极坐标ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水波ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 波浪ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 波纹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海洋波纹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 玻璃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 球面化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 镜头校正ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 杂色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中间值ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 减少杂色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 去斑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加杂色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 蒙尘与划痕ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 动感模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 平均ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 形状模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 径向模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 方框模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 模糊ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 特殊模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表面模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 进一步模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 镜头模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高斯模糊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 渲染ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 云彩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 光照效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 分层云彩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 纤维ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 镜头光晕ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 画笔描边ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 喷溅ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 喷色描边ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 墨水轮廓ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 强化的边缘ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 成角的线条ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 深色线条ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 烟灰墨ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 阴影线ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 素描ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 便条纸ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 半调图案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图章ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 基地凸显ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 塑料效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 影印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撕边ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水彩画纸ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 炭笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 炭精笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粉笔和炭笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 绘图笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 网状ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 铭黄ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 纹理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 拼缀图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 染色玻璃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 纹理化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 颗粒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 马赛克拼贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 龟裂缝ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 艺术效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 塑料包装ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 壁画ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 千画笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 底纹效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 彩色铅笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 木刻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水彩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海报边缘ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海绵ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 涂抹棒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粗糙蜡笔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 视频ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NTSC颜色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 逐行ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 锐化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USM锐化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 智能锐化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 进一步锐化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 锐化ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 锐化边缘ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 风格化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 凸出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 扩散ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 拼贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 曝光过度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找边缘ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 浮雕效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 着凉边缘ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 等高线ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 风ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其他ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 位移ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最大值ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最小值ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高反差保留ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator228 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DigimarcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 嵌入水印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读取水印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 视图VToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 窗口WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 测试ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上一题ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 下一题ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
