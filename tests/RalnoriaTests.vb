''' <summary>
''' Opens ralnoria.chuangti without ExamTest's shared client, then checks that its title is Adobe
''' Photoshop, that its single menu bar holds nine menus whose first one drops down, and that dianji
''' has a context menu of more than 20 items.
''' </summary>
Public Class RalnoriaTests

    <Fact>
    Public Sub PhotoshopWindowOpensWithItsMenusAndStageMenu()
        Dim w As New ralnoria.chuangti()
        w.Show()
        Application.DoEvents()
        Assert.Equal("Adobe Photoshop", w.Text)
        Dim bar = w.Controls.OfType(Of MenuStrip)().Single()
        Dim titles = bar.Items.OfType(Of ToolStripMenuItem)().Select(Function(i) i.Text).ToList()
        Assert.Equal({"文件(&F)", "编辑(&E)", "图像(&I)", "图层(&L)", "选择(&S)", "滤镜(&T)", "视图(&V)", "窗口(&W)", "测试"}, titles)
        Dim fileMenu = CType(bar.Items(0), ToolStripMenuItem)
        fileMenu.ShowDropDown()
        Application.DoEvents()
        Assert.True(fileMenu.DropDown.Visible)
        fileMenu.HideDropDown()
        Application.DoEvents()
        Assert.True(w.dianji.ContextMenuStrip.Items.Count > 20)
        w.Close()
    End Sub

End Class
