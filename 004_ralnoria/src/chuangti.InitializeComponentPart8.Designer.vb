Partial Class chuangti
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip

    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dianji As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chuangti))
        '
        '查找边缘ToolStripMenuItem
        '
        Me.查找边缘ToolStripMenuItem.Name = "查找边缘ToolStripMenuItem"
        Me.查找边缘ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.查找边缘ToolStripMenuItem.Text = "查找边缘"
        '
        '浮雕效果ToolStripMenuItem
        '
        Me.浮雕效果ToolStripMenuItem.Name = "浮雕效果ToolStripMenuItem"
        Me.浮雕效果ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.浮雕效果ToolStripMenuItem.Text = "浮雕效果"
        '
        '着凉边缘ToolStripMenuItem
        '
        Me.着凉边缘ToolStripMenuItem.Name = "着凉边缘ToolStripMenuItem"
        Me.着凉边缘ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.着凉边缘ToolStripMenuItem.Text = "着凉边缘"
        '
        '等高线ToolStripMenuItem
        '
        Me.等高线ToolStripMenuItem.Name = "等高线ToolStripMenuItem"
        Me.等高线ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.等高线ToolStripMenuItem.Text = "等高线"
        '
        '风ToolStripMenuItem
        '
        Me.风ToolStripMenuItem.Name = "风ToolStripMenuItem"
        Me.风ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.风ToolStripMenuItem.Text = "风"
        '
        '其他ToolStripMenuItem
        '
        Me.其他ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.位移ToolStripMenuItem, Me.最大值ToolStripMenuItem, Me.最小值ToolStripMenuItem, Me.自定ToolStripMenuItem, Me.高反差保留ToolStripMenuItem})
        Me.其他ToolStripMenuItem.Name = "其他ToolStripMenuItem"
        Me.其他ToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.其他ToolStripMenuItem.Text = "其他"
        '
        '位移ToolStripMenuItem
        '
        Me.位移ToolStripMenuItem.Name = "位移ToolStripMenuItem"
        Me.位移ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.位移ToolStripMenuItem.Text = "位移"
        '
        '最大值ToolStripMenuItem
        '
        Me.最大值ToolStripMenuItem.Name = "最大值ToolStripMenuItem"
        Me.最大值ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.最大值ToolStripMenuItem.Text = "最大值"
        '
        '最小值ToolStripMenuItem
        '
        Me.最小值ToolStripMenuItem.Name = "最小值ToolStripMenuItem"
        Me.最小值ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.最小值ToolStripMenuItem.Text = "最小值"
        '
        '自定ToolStripMenuItem
        '
        Me.自定ToolStripMenuItem.Name = "自定ToolStripMenuItem"
        Me.自定ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.自定ToolStripMenuItem.Text = "自定"
        '
        '高反差保留ToolStripMenuItem
        '
        Me.高反差保留ToolStripMenuItem.Name = "高反差保留ToolStripMenuItem"
        Me.高反差保留ToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.高反差保留ToolStripMenuItem.Text = "高反差保留"
        '
        'ToolStripSeparator228
        '
        Me.ToolStripSeparator228.Name = "ToolStripSeparator228"
        Me.ToolStripSeparator228.Size = New System.Drawing.Size(183, 6)
        '
        'DigimarcToolStripMenuItem
        '
        Me.DigimarcToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.嵌入水印ToolStripMenuItem, Me.读取水印ToolStripMenuItem})
        Me.DigimarcToolStripMenuItem.Name = "DigimarcToolStripMenuItem"
        Me.DigimarcToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.DigimarcToolStripMenuItem.Text = "Digimarc"
        '
        '嵌入水印ToolStripMenuItem
        '
        Me.嵌入水印ToolStripMenuItem.Name = "嵌入水印ToolStripMenuItem"
        Me.嵌入水印ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.嵌入水印ToolStripMenuItem.Text = "嵌入水印"
        '
        '读取水印ToolStripMenuItem
        '
        Me.读取水印ToolStripMenuItem.Name = "读取水印ToolStripMenuItem"
        Me.读取水印ToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.读取水印ToolStripMenuItem.Text = "读取水印"
        '
        '视图VToolStripMenuItem1
        '
        Me.视图VToolStripMenuItem1.Name = "视图VToolStripMenuItem1"
        Me.视图VToolStripMenuItem1.Size = New System.Drawing.Size(71, 24)
        Me.视图VToolStripMenuItem1.Text = "视图(&V)"
        '
        '窗口WToolStripMenuItem
        '
        Me.窗口WToolStripMenuItem.Name = "窗口WToolStripMenuItem"
        Me.窗口WToolStripMenuItem.Size = New System.Drawing.Size(76, 24)
        Me.窗口WToolStripMenuItem.Text = "窗口(&W)"
        '
        '测试ToolStripMenuItem1
        '
        Me.测试ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.上一题ToolStripMenuItem1, Me.下一题ToolStripMenuItem1})
        Me.测试ToolStripMenuItem1.Name = "测试ToolStripMenuItem1"
        Me.测试ToolStripMenuItem1.Size = New System.Drawing.Size(51, 24)
        Me.测试ToolStripMenuItem1.Text = "测试"
        Me.测试ToolStripMenuItem1.Visible = False
        '
        '上一题ToolStripMenuItem1
        '
        Me.上一题ToolStripMenuItem1.Name = "上一题ToolStripMenuItem1"
        Me.上一题ToolStripMenuItem1.Size = New System.Drawing.Size(123, 24)
        Me.上一题ToolStripMenuItem1.Text = "上一题"
        '
        '下一题ToolStripMenuItem1
        '
        Me.下一题ToolStripMenuItem1.Name = "下一题ToolStripMenuItem1"
        Me.下一题ToolStripMenuItem1.Size = New System.Drawing.Size(123, 24)
        Me.下一题ToolStripMenuItem1.Text = "下一题"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 28)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 627)
        Me.Panel2.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BackgroundImage = My.Resources._1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dianji)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 627)
        Me.Panel1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(314, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 104)
        Me.Label3.TabIndex = 8
        Me.Label3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.jietu
        Me.PictureBox1.Location = New System.Drawing.Point(84, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(401, 361)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(289, 180)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox2.TabIndex = 6
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(289, 159)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(257, 69)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 29)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"宋体", "隶书"})
        Me.ComboBox1.Location = New System.Drawing.Point(84, 9)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(101, 25)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "宋体"
        Me.ComboBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Location = New System.Drawing.Point(551, 191)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 43)
        Me.Label2.TabIndex = 2
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(268, 389)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 65)
        Me.Label1.TabIndex = 1
        '
        'dianji
        '
        Me.dianji.BackColor = System.Drawing.Color.Transparent
        Me.dianji.ContextMenuStrip = Me.ContextMenuStrip2
        Me.dianji.Location = New System.Drawing.Point(564, 9)
        Me.dianji.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.dianji.Name = "dianji"
        Me.dianji.Size = New System.Drawing.Size(84, 24)
        Me.dianji.TabIndex = 0
        '
        'chuangti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1000, 655)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "chuangti"
        Me.Text = "Adobe Photoshop"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
