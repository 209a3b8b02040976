Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator22, Me.XraySouceToolStripMenuItem, Me.ToolStripSeparator23, Me.FontPeakLabels_BarToolStripMenuItem, Me.ToolStripSeparator31, Me.Color_BarToolStripMenuItem, Me.ToolStripSeparator53, Me.ModifyXYScalesToolStripMenuItem, Me.ToolStripSeparator54, Me.MultipleGraphsToolStripMenuItem, Me.ToolStripSeparator55})
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionsToolStripMenuItem.Image = CType(resources.GetObject("OptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(84, 25)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Image = CType(resources.GetObject("ToolsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(70, 25)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'Print_BarToolStripMenuItem
        '
        Me.Print_BarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator20, Me.PrintGraph_BarToolStripMenuItem, Me.ToolStripSeparator52, Me.PrintGraphWithData_BarToolStripMenuItem, Me.ToolStripSeparator56})
        Me.Print_BarToolStripMenuItem.Image = CType(resources.GetObject("Print_BarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Print_BarToolStripMenuItem.Name = "Print_BarToolStripMenuItem"
        Me.Print_BarToolStripMenuItem.Size = New System.Drawing.Size(66, 25)
        Me.Print_BarToolStripMenuItem.Text = "Print"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(175, 6)
        '
        'PrintGraph_BarToolStripMenuItem
        '
        Me.PrintGraph_BarToolStripMenuItem.Image = CType(resources.GetObject("PrintGraph_BarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintGraph_BarToolStripMenuItem.Name = "PrintGraph_BarToolStripMenuItem"
        Me.PrintGraph_BarToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrintGraph_BarToolStripMenuItem.Text = "Graph"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(175, 6)
        '
        'PrintGraphWithData_BarToolStripMenuItem
        '
        Me.PrintGraphWithData_BarToolStripMenuItem.Image = CType(resources.GetObject("PrintGraphWithData_BarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintGraphWithData_BarToolStripMenuItem.Name = "PrintGraphWithData_BarToolStripMenuItem"
        Me.PrintGraphWithData_BarToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrintGraphWithData_BarToolStripMenuItem.Text = "Graph with Data"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'glx5
        '
        Me.glx5.BackColor = System.Drawing.Color.Lavender
        Me.glx5.Location = New System.Drawing.Point(50, 184)
        Me.glx5.Name = "glx5"
        Me.glx5.Size = New System.Drawing.Size(320, 1)
        Me.glx5.TabIndex = 636
        Me.glx5.Visible = False
        '
        'glx4
        '
        Me.glx4.BackColor = System.Drawing.Color.Lavender
        Me.glx4.Location = New System.Drawing.Point(50, 148)
        Me.glx4.Name = "glx4"
        Me.glx4.Size = New System.Drawing.Size(320, 1)
        Me.glx4.TabIndex = 635
        Me.glx4.Visible = False
        '
        'glv5
        '
        Me.glv5.BackColor = System.Drawing.Color.Lavender
        Me.glv5.Location = New System.Drawing.Point(306, 41)
        Me.glv5.Name = "glv5"
        Me.glv5.Size = New System.Drawing.Size(1, 180)
        Me.glv5.TabIndex = 647
        Me.glv5.Visible = False
        '
        'glv4
        '
        Me.glv4.BackColor = System.Drawing.Color.Lavender
        Me.glv4.Location = New System.Drawing.Point(241, 41)
        Me.glv4.Name = "glv4"
        Me.glv4.Size = New System.Drawing.Size(1, 180)
        Me.glv4.TabIndex = 646
        Me.glv4.Visible = False
        '
        'glv3
        '
        Me.glv3.BackColor = System.Drawing.Color.Lavender
        Me.glv3.Location = New System.Drawing.Point(177, 41)
        Me.glv3.Name = "glv3"
        Me.glv3.Size = New System.Drawing.Size(1, 180)
        Me.glv3.TabIndex = 645
        Me.glv3.Visible = False
        '
        'glv2
        '
        Me.glv2.BackColor = System.Drawing.Color.Lavender
        Me.glv2.Location = New System.Drawing.Point(113, 41)
        Me.glv2.Name = "glv2"
        Me.glv2.Size = New System.Drawing.Size(1, 180)
        Me.glv2.TabIndex = 644
        Me.glv2.Visible = False
        '
        'glx3
        '
        Me.glx3.BackColor = System.Drawing.Color.Lavender
        Me.glx3.Location = New System.Drawing.Point(50, 112)
        Me.glx3.Name = "glx3"
        Me.glx3.Size = New System.Drawing.Size(320, 1)
        Me.glx3.TabIndex = 634
        Me.glx3.Visible = False
        '
        'glx2
        '
        Me.glx2.BackColor = System.Drawing.Color.Lavender
        Me.glx2.Location = New System.Drawing.Point(50, 76)
        Me.glx2.Name = "glx2"
        Me.glx2.Size = New System.Drawing.Size(320, 1)
        Me.glx2.TabIndex = 633
        Me.glx2.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(49, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 181)
        Me.PictureBox2.TabIndex = 331
        Me.PictureBox2.TabStop = False
        '
        'BXB10
        '
        Me.BXB10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB10.Location = New System.Drawing.Point(56, 76)
        Me.BXB10.Name = "BXB10"
        Me.BXB10.Size = New System.Drawing.Size(54, 15)
        Me.BXB10.TabIndex = 600
        Me.BXB10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BXB10.Visible = False
        '
        'BXB9
        '
        Me.BXB9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB9.Location = New System.Drawing.Point(279, 222)
        Me.BXB9.Name = "BXB9"
        Me.BXB9.Size = New System.Drawing.Size(50, 13)
        Me.BXB9.TabIndex = 600
        Me.BXB9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RYR6
        '
        Me.RYR6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR6.Location = New System.Drawing.Point(56, 76)
        Me.RYR6.Name = "RYR6"
        Me.RYR6.Size = New System.Drawing.Size(50, 15)
        Me.RYR6.TabIndex = 604
        Me.RYR6.Visible = False
        '
        'LYL11
        '
        Me.LYL11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL11.Location = New System.Drawing.Point(-1, 37)
        Me.LYL11.Name = "LYL11"
        Me.LYL11.Size = New System.Drawing.Size(50, 13)
        Me.LYL11.TabIndex = 603
        Me.LYL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXT9
        '
        Me.TXT9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT9.Location = New System.Drawing.Point(279, 26)
        Me.TXT9.Name = "TXT9"
        Me.TXT9.Size = New System.Drawing.Size(50, 13)
        Me.TXT9.TabIndex = 600
        Me.TXT9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RYR11
        '
        Me.RYR11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR11.Location = New System.Drawing.Point(371, 37)
        Me.RYR11.Name = "RYR11"
        Me.RYR11.Size = New System.Drawing.Size(50, 13)
        Me.RYR11.TabIndex = 603
        Me.RYR11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR10
        '
        Me.RYR10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR10.Location = New System.Drawing.Point(56, 77)
        Me.RYR10.Name = "RYR10"
        Me.RYR10.Size = New System.Drawing.Size(50, 15)
        Me.RYR10.TabIndex = 603
        '
        'RYR9
        '
        Me.RYR9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR9.Location = New System.Drawing.Point(371, 68)
        Me.RYR9.Name = "RYR9"
        Me.RYR9.Size = New System.Drawing.Size(50, 13)
        Me.RYR9.TabIndex = 603
        Me.RYR9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTitle_P2
        '
        Me.lTitle_P2.BackColor = System.Drawing.Color.Bisque
        Me.lTitle_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle_P2.ForeColor = System.Drawing.Color.Black
        Me.lTitle_P2.Location = New System.Drawing.Point(49, 2)
        Me.lTitle_P2.Name = "lTitle_P2"
        Me.lTitle_P2.Size = New System.Drawing.Size(321, 13)
        Me.lTitle_P2.TabIndex = 666
        Me.lTitle_P2.Text = "XPLOT"
        Me.lTitle_P2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'glH7
        '
        Me.glH7.BackColor = System.Drawing.Color.Lavender
        Me.glH7.Location = New System.Drawing.Point(51, 259)
        Me.glH7.Name = "glH7"
        Me.glH7.Size = New System.Drawing.Size(639, 1)
        Me.glH7.TabIndex = 638
        Me.glH7.Visible = False
        '
        'glH6
        '
        Me.glH6.BackColor = System.Drawing.Color.Lavender
        Me.glH6.Location = New System.Drawing.Point(51, 223)
        Me.glH6.Name = "glH6"
        Me.glH6.Size = New System.Drawing.Size(639, 1)
        Me.glH6.TabIndex = 637
        Me.glH6.Visible = False
        '
        'glH5
        '
        Me.glH5.BackColor = System.Drawing.Color.Lavender
        Me.glH5.Location = New System.Drawing.Point(51, 187)
        Me.glH5.Name = "glH5"
        Me.glH5.Size = New System.Drawing.Size(639, 1)
        Me.glH5.TabIndex = 636
        Me.glH5.Visible = False
        '
        'glH4
        '
        Me.glH4.BackColor = System.Drawing.Color.Lavender
        Me.glH4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.glH4.Location = New System.Drawing.Point(51, 151)
        Me.glH4.Name = "glH4"
        Me.glH4.Size = New System.Drawing.Size(639, 1)
        Me.glH4.TabIndex = 635
        Me.glH4.Visible = False
        '
        'glH3
        '
        Me.glH3.BackColor = System.Drawing.Color.Lavender
        Me.glH3.Location = New System.Drawing.Point(51, 115)
        Me.glH3.Name = "glH3"
        Me.glH3.Size = New System.Drawing.Size(639, 1)
        Me.glH3.TabIndex = 634
        Me.glH3.Visible = False
        '
        'glH2
        '
        Me.glH2.BackColor = System.Drawing.Color.Lavender
        Me.glH2.Location = New System.Drawing.Point(51, 79)
        Me.glH2.Name = "glH2"
        Me.glH2.Size = New System.Drawing.Size(639, 1)
        Me.glH2.TabIndex = 633
        Me.glH2.Visible = False
        '
        'XB9
        '
        Me.XB9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB9.Location = New System.Drawing.Point(537, 405)
        Me.XB9.Name = "XB9"
        Me.XB9.Size = New System.Drawing.Size(50, 13)
        Me.XB9.TabIndex = 600
        Me.XB9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'YR6
        '
        Me.YR6.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR6.Location = New System.Drawing.Point(692, 216)
        Me.YR6.Name = "YR6"
        Me.YR6.Size = New System.Drawing.Size(50, 13)
        Me.YR6.TabIndex = 604
        Me.YR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR8
        '
        Me.RYR8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR8.Location = New System.Drawing.Point(56, 77)
        Me.RYR8.Name = "RYR8"
        Me.RYR8.Size = New System.Drawing.Size(50, 15)
        Me.RYR8.TabIndex = 603
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(50, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(642, 361)
        Me.PictureBox1.TabIndex = 331
        Me.PictureBox1.TabStop = False
        '
        'XB10
        '
        Me.XB10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB10.Location = New System.Drawing.Point(601, 405)
        Me.XB10.Name = "XB10"
        Me.XB10.Size = New System.Drawing.Size(50, 13)
        Me.XB10.TabIndex = 600
        Me.XB10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XT10
        '
        Me.XT10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT10.Location = New System.Drawing.Point(601, 29)
        Me.XT10.Name = "XT10"
        Me.XT10.Size = New System.Drawing.Size(50, 13)
        Me.XT10.TabIndex = 600
        Me.XT10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'YL11
        '
        Me.YL11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL11.Location = New System.Drawing.Point(-1, 40)
        Me.YL11.Name = "YL11"
        Me.YL11.Size = New System.Drawing.Size(50, 13)
        Me.YL11.TabIndex = 603
        Me.YL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'XT9
        '
        Me.XT9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT9.Location = New System.Drawing.Point(537, 29)
        Me.XT9.Name = "XT9"
        Me.XT9.Size = New System.Drawing.Size(50, 13)
        Me.XT9.TabIndex = 600
        Me.XT9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'YR11
        '
        Me.YR11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR11.Location = New System.Drawing.Point(692, 40)
        Me.YR11.Name = "YR11"
        Me.YR11.Size = New System.Drawing.Size(50, 13)
        Me.YR11.TabIndex = 603
        Me.YR11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR10
        '
        Me.YR10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR10.Location = New System.Drawing.Point(692, 72)
        Me.YR10.Name = "YR10"
        Me.YR10.Size = New System.Drawing.Size(50, 13)
        Me.YR10.TabIndex = 603
        Me.YR10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR9
        '
        Me.YR9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR9.Location = New System.Drawing.Point(692, 108)
        Me.YR9.Name = "YR9"
        Me.YR9.Size = New System.Drawing.Size(50, 13)
        Me.YR9.TabIndex = 603
        Me.YR9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR8
        '
        Me.YR8.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR8.Location = New System.Drawing.Point(692, 144)
        Me.YR8.Name = "YR8"
        Me.YR8.Size = New System.Drawing.Size(50, 13)
        Me.YR8.TabIndex = 603
        Me.YR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR7
        '
        Me.RYR7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR7.Location = New System.Drawing.Point(371, 105)
        Me.RYR7.Name = "RYR7"
        Me.RYR7.Size = New System.Drawing.Size(50, 13)
        Me.RYR7.TabIndex = 603
        Me.RYR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR5
        '
        Me.RYR5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR5.Location = New System.Drawing.Point(371, 141)
        Me.RYR5.Name = "RYR5"
        Me.RYR5.Size = New System.Drawing.Size(50, 13)
        Me.RYR5.TabIndex = 603
        Me.RYR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR4
        '
        Me.RYR4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR4.Location = New System.Drawing.Point(59, 76)
        Me.RYR4.Name = "RYR4"
        Me.RYR4.Size = New System.Drawing.Size(50, 15)
        Me.RYR4.TabIndex = 603
        '
        'RYR3
        '
        Me.RYR3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR3.Location = New System.Drawing.Point(371, 177)
        Me.RYR3.Name = "RYR3"
        Me.RYR3.Size = New System.Drawing.Size(50, 13)
        Me.RYR3.TabIndex = 603
        Me.RYR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RYR2
        '
        Me.RYR2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR2.Location = New System.Drawing.Point(59, 79)
        Me.RYR2.Name = "RYR2"
        Me.RYR2.Size = New System.Drawing.Size(50, 15)
        Me.RYR2.TabIndex = 603
        '
        'RYR1
        '
        Me.RYR1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RYR1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RYR1.Location = New System.Drawing.Point(371, 210)
        Me.RYR1.Name = "RYR1"
        Me.RYR1.Size = New System.Drawing.Size(50, 13)
        Me.RYR1.TabIndex = 603
        Me.RYR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LYL10
        '
        Me.LYL10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL10.Location = New System.Drawing.Point(64, 79)
        Me.LYL10.Name = "LYL10"
        Me.LYL10.Size = New System.Drawing.Size(50, 15)
        Me.LYL10.TabIndex = 603
        Me.LYL10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LYL10.Visible = False
        '
        'LYL9
        '
        Me.LYL9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL9.Location = New System.Drawing.Point(-2, 68)
        Me.LYL9.Name = "LYL9"
        Me.LYL9.Size = New System.Drawing.Size(50, 13)
        Me.LYL9.TabIndex = 602
        Me.LYL9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LYL8
        '
        Me.LYL8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL8.Location = New System.Drawing.Point(64, 79)
        Me.LYL8.Name = "LYL8"
        Me.LYL8.Size = New System.Drawing.Size(50, 15)
        Me.LYL8.TabIndex = 602
        Me.LYL8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LYL7
        '
        Me.LYL7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL7.Location = New System.Drawing.Point(-2, 105)
        Me.LYL7.Name = "LYL7"
        Me.LYL7.Size = New System.Drawing.Size(50, 13)
        Me.LYL7.TabIndex = 602
        Me.LYL7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LYL6
        '
        Me.LYL6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL6.Location = New System.Drawing.Point(128, 171)
        Me.LYL6.Name = "LYL6"
        Me.LYL6.Size = New System.Drawing.Size(50, 15)
        Me.LYL6.TabIndex = 602
        Me.LYL6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LYL5
        '
        Me.LYL5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL5.Location = New System.Drawing.Point(-2, 140)
        Me.LYL5.Name = "LYL5"
        Me.LYL5.Size = New System.Drawing.Size(50, 13)
        Me.LYL5.TabIndex = 602
        Me.LYL5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LYL4
        '
        Me.LYL4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL4.Location = New System.Drawing.Point(128, 171)
        Me.LYL4.Name = "LYL4"
        Me.LYL4.Size = New System.Drawing.Size(50, 15)
        Me.LYL4.TabIndex = 602
        Me.LYL4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LYL3
        '
        Me.LYL3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL3.Location = New System.Drawing.Point(-2, 176)
        Me.LYL3.Name = "LYL3"
        Me.LYL3.Size = New System.Drawing.Size(50, 13)
        Me.LYL3.TabIndex = 602
        Me.LYL3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LYL2
        '
        Me.LYL2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL2.Location = New System.Drawing.Point(128, 171)
        Me.LYL2.Name = "LYL2"
        Me.LYL2.Size = New System.Drawing.Size(50, 15)
        Me.LYL2.TabIndex = 602
        Me.LYL2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LYL1
        '
        Me.LYL1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LYL1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LYL1.Location = New System.Drawing.Point(-2, 210)
        Me.LYL1.Name = "LYL1"
        Me.LYL1.Size = New System.Drawing.Size(50, 13)
        Me.LYL1.TabIndex = 601
        Me.LYL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BXB11
        '
        Me.BXB11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB11.Location = New System.Drawing.Point(342, 222)
        Me.BXB11.Name = "BXB11"
        Me.BXB11.Size = New System.Drawing.Size(50, 13)
        Me.BXB11.TabIndex = 600
        Me.BXB11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB8
        '
        Me.BXB8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB8.Location = New System.Drawing.Point(56, 77)
        Me.BXB8.Name = "BXB8"
        Me.BXB8.Size = New System.Drawing.Size(54, 15)
        Me.BXB8.TabIndex = 600
        Me.BXB8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB7
        '
        Me.BXB7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB7.Location = New System.Drawing.Point(215, 222)
        Me.BXB7.Name = "BXB7"
        Me.BXB7.Size = New System.Drawing.Size(50, 13)
        Me.BXB7.TabIndex = 600
        Me.BXB7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB6
        '
        Me.BXB6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB6.Location = New System.Drawing.Point(52, 79)
        Me.BXB6.Name = "BXB6"
        Me.BXB6.Size = New System.Drawing.Size(54, 15)
        Me.BXB6.TabIndex = 600
        Me.BXB6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB5
        '
        Me.BXB5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB5.Location = New System.Drawing.Point(150, 222)
        Me.BXB5.Name = "BXB5"
        Me.BXB5.Size = New System.Drawing.Size(50, 13)
        Me.BXB5.TabIndex = 600
        Me.BXB5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB4
        '
        Me.BXB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB4.Location = New System.Drawing.Point(52, 79)
        Me.BXB4.Name = "BXB4"
        Me.BXB4.Size = New System.Drawing.Size(54, 15)
        Me.BXB4.TabIndex = 600
        Me.BXB4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB3
        '
        Me.BXB3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB3.Location = New System.Drawing.Point(86, 222)
        Me.BXB3.Name = "BXB3"
        Me.BXB3.Size = New System.Drawing.Size(50, 13)
        Me.BXB3.TabIndex = 600
        Me.BXB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB2
        '
        Me.BXB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB2.Location = New System.Drawing.Point(56, 79)
        Me.BXB2.Name = "BXB2"
        Me.BXB2.Size = New System.Drawing.Size(54, 15)
        Me.BXB2.TabIndex = 600
        Me.BXB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BXB1
        '
        Me.BXB1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BXB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BXB1.Location = New System.Drawing.Point(22, 222)
        Me.BXB1.Name = "BXB1"
        Me.BXB1.Size = New System.Drawing.Size(50, 13)
        Me.BXB1.TabIndex = 600
        Me.BXB1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TXT11
        '
        Me.TXT11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT11.Location = New System.Drawing.Point(342, 26)
        Me.TXT11.Name = "TXT11"
        Me.TXT11.Size = New System.Drawing.Size(50, 13)
        Me.TXT11.TabIndex = 600
        Me.TXT11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TXT8
        '
        Me.TXT8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT8.ForeColor = System.Drawing.Color.SeaShell
        Me.TXT8.Location = New System.Drawing.Point(35, 730)
        Me.TXT8.Name = "TXT8"
        Me.TXT8.Size = New System.Drawing.Size(54, 15)
        Me.TXT8.TabIndex = 600
        Me.TXT8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TXT7
        '
        Me.TXT7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT7.Location = New System.Drawing.Point(215, 26)
        Me.TXT7.Name = "TXT7"
        Me.TXT7.Size = New System.Drawing.Size(50, 13)
        Me.TXT7.TabIndex = 600
        Me.TXT7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TXT6
        '
        Me.TXT6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT6.Location = New System.Drawing.Point(343, 24)
        Me.TXT6.Name = "TXT6"
        Me.TXT6.Size = New System.Drawing.Size(54, 13)
        Me.TXT6.TabIndex = 600
        Me.TXT6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'glH8
        '
        Me.glH8.BackColor = System.Drawing.Color.Lavender
        Me.glH8.Location = New System.Drawing.Point(51, 295)
        Me.glH8.Name = "glH8"
        Me.glH8.Size = New System.Drawing.Size(639, 1)
        Me.glH8.TabIndex = 639
        Me.glH8.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Moccasin
        Me.Panel2.Controls.Add(Me.RYR1)
        Me.Panel2.Controls.Add(Me.LYL1)
        Me.Panel2.Controls.Add(Me.TXT11)
        Me.Panel2.Controls.Add(Me.TXT1)
        Me.Panel2.Controls.Add(Me.glx12)
        Me.Panel2.Controls.Add(Me.glx16)
        Me.Panel2.Controls.Add(Me.glx15)
        Me.Panel2.Controls.Add(Me.glx14)
        Me.Panel2.Controls.Add(Me.glx13)
        Me.Panel2.Controls.Add(Me.lTitle_P2)
        Me.Panel2.Controls.Add(Me.glv5)
        Me.Panel2.Controls.Add(Me.glv4)
        Me.Panel2.Controls.Add(Me.glv3)
        Me.Panel2.Controls.Add(Me.glv2)
        Me.Panel2.Controls.Add(Me.glx5)
        Me.Panel2.Controls.Add(Me.glx4)
        Me.Panel2.Controls.Add(Me.glx3)
        Me.Panel2.Controls.Add(Me.glx2)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.BXB9)
        Me.Panel2.Controls.Add(Me.BXB10)
        Me.Panel2.Controls.Add(Me.RYR6)
        Me.Panel2.Controls.Add(Me.LYL11)
        Me.Panel2.Controls.Add(Me.TXT9)
        Me.Panel2.Controls.Add(Me.RYR11)
        Me.Panel2.Controls.Add(Me.RYR10)
        Me.Panel2.Controls.Add(Me.RYR9)
        Me.Panel2.Controls.Add(Me.RYR8)
        Me.Panel2.Controls.Add(Me.RYR7)
        Me.Panel2.Controls.Add(Me.RYR5)
        Me.Panel2.Controls.Add(Me.RYR4)
        Me.Panel2.Controls.Add(Me.RYR3)
        Me.Panel2.Controls.Add(Me.RYR2)
        Me.Panel2.Controls.Add(Me.LYL9)
        Me.Panel2.Controls.Add(Me.LYL7)
        Me.Panel2.Controls.Add(Me.LYL6)
        Me.Panel2.Controls.Add(Me.LYL5)
        Me.Panel2.Controls.Add(Me.LYL4)
        Me.Panel2.Controls.Add(Me.LYL3)
        Me.Panel2.Controls.Add(Me.LYL2)
        Me.Panel2.Controls.Add(Me.BXB11)
        Me.Panel2.Controls.Add(Me.BXB7)
        Me.Panel2.Controls.Add(Me.BXB5)
        Me.Panel2.Controls.Add(Me.BXB3)
        Me.Panel2.Controls.Add(Me.BXB1)
        Me.Panel2.Controls.Add(Me.BXB4)
        Me.Panel2.Controls.Add(Me.BXB2)
        Me.Panel2.Controls.Add(Me.TXT7)
        Me.Panel2.Controls.Add(Me.LYL10)
        Me.Panel2.Controls.Add(Me.TXT6)
        Me.Panel2.Controls.Add(Me.TXT5)
        Me.Panel2.Controls.Add(Me.LYL8)
        Me.Panel2.Controls.Add(Me.TXT4)
        Me.Panel2.Controls.Add(Me.BXB8)
        Me.Panel2.Controls.Add(Me.BXB6)
        Me.Panel2.Controls.Add(Me.TXT3)
        Me.Panel2.Controls.Add(Me.TXT2)
        Me.Panel2.Controls.Add(Me.xyTitle_P2)
        Me.Panel2.Location = New System.Drawing.Point(37, 463)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(422, 264)
        Me.Panel2.TabIndex = 725
        '
        'TXT1
        '
        Me.TXT1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT1.Location = New System.Drawing.Point(22, 26)
        Me.TXT1.Name = "TXT1"
        Me.TXT1.Size = New System.Drawing.Size(50, 13)
        Me.TXT1.TabIndex = 598
        Me.TXT1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'glx12
        '
        Me.glx12.BackColor = System.Drawing.Color.Lavender
        Me.glx12.Location = New System.Drawing.Point(50, 58)
        Me.glx12.Name = "glx12"
        Me.glx12.Size = New System.Drawing.Size(320, 1)
        Me.glx12.TabIndex = 676
        Me.glx12.Visible = False
        '
        'glx16
        '
        Me.glx16.BackColor = System.Drawing.Color.Lavender
        Me.glx16.Location = New System.Drawing.Point(50, 202)
        Me.glx16.Name = "glx16"
        Me.glx16.Size = New System.Drawing.Size(320, 1)
        Me.glx16.TabIndex = 670
        Me.glx16.Visible = False
        '
        'glx15
        '
        Me.glx15.BackColor = System.Drawing.Color.Lavender
        Me.glx15.Location = New System.Drawing.Point(50, 166)
        Me.glx15.Name = "glx15"
        Me.glx15.Size = New System.Drawing.Size(320, 1)
        Me.glx15.TabIndex = 669
        Me.glx15.Visible = False
        '
        'glx14
        '
        Me.glx14.BackColor = System.Drawing.Color.Lavender
        Me.glx14.Location = New System.Drawing.Point(50, 130)
        Me.glx14.Name = "glx14"
        Me.glx14.Size = New System.Drawing.Size(320, 1)
        Me.glx14.TabIndex = 668
        Me.glx14.Visible = False
        '
        'glx13
        '
        Me.glx13.BackColor = System.Drawing.Color.Lavender
        Me.glx13.Location = New System.Drawing.Point(50, 94)
        Me.glx13.Name = "glx13"
        Me.glx13.Size = New System.Drawing.Size(320, 1)
        Me.glx13.TabIndex = 667
        Me.glx13.Visible = False
        '
        'TXT5
        '
        Me.TXT5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT5.Location = New System.Drawing.Point(150, 26)
        Me.TXT5.Name = "TXT5"
        Me.TXT5.Size = New System.Drawing.Size(50, 13)
        Me.TXT5.TabIndex = 599
        Me.TXT5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TXT4
        '
        Me.TXT4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT4.Location = New System.Drawing.Point(215, 24)
        Me.TXT4.Name = "TXT4"
        Me.TXT4.Size = New System.Drawing.Size(54, 15)
        Me.TXT4.TabIndex = 599
        Me.TXT4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TXT3
        '
        Me.TXT3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT3.Location = New System.Drawing.Point(86, 26)
        Me.TXT3.Name = "TXT3"
        Me.TXT3.Size = New System.Drawing.Size(50, 13)
        Me.TXT3.TabIndex = 599
        Me.TXT3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TXT2
        '
        Me.TXT2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT2.Location = New System.Drawing.Point(86, 25)
        Me.TXT2.Name = "TXT2"
        Me.TXT2.Size = New System.Drawing.Size(54, 13)
        Me.TXT2.TabIndex = 599
        Me.TXT2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'xyTitle_P2
        '
        Me.xyTitle_P2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyTitle_P2.ForeColor = System.Drawing.Color.Black
        Me.xyTitle_P2.Location = New System.Drawing.Point(49, 246)
        Me.xyTitle_P2.Name = "xyTitle_P2"
        Me.xyTitle_P2.Size = New System.Drawing.Size(321, 16)
        Me.xyTitle_P2.TabIndex = 597
        Me.xyTitle_P2.Text = "2Theta vs Counts/Second"
        Me.xyTitle_P2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB11
        '
        Me.XB11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB11.Location = New System.Drawing.Point(665, 405)
        Me.XB11.Name = "XB11"
        Me.XB11.Size = New System.Drawing.Size(50, 13)
        Me.XB11.TabIndex = 600
        Me.XB11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB8
        '
        Me.XB8.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB8.Location = New System.Drawing.Point(472, 405)
        Me.XB8.Name = "XB8"
        Me.XB8.Size = New System.Drawing.Size(50, 13)
        Me.XB8.TabIndex = 600
        Me.XB8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB7
        '
        Me.XB7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB7.Location = New System.Drawing.Point(408, 405)
        Me.XB7.Name = "XB7"
        Me.XB7.Size = New System.Drawing.Size(50, 13)
        Me.XB7.TabIndex = 600
        Me.XB7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB5
        '
        Me.XB5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB5.Location = New System.Drawing.Point(280, 405)
        Me.XB5.Name = "XB5"
        Me.XB5.Size = New System.Drawing.Size(50, 13)
        Me.XB5.TabIndex = 600
        Me.XB5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB4
        '
        Me.XB4.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB4.Location = New System.Drawing.Point(216, 405)
        Me.XB4.Name = "XB4"
        Me.XB4.Size = New System.Drawing.Size(50, 13)
        Me.XB4.TabIndex = 600
        Me.XB4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB6
        '
        Me.XB6.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB6.Location = New System.Drawing.Point(344, 405)
        Me.XB6.Name = "XB6"
        Me.XB6.Size = New System.Drawing.Size(50, 13)
        Me.XB6.TabIndex = 600
        Me.XB6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB3
        '
        Me.XB3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB3.Location = New System.Drawing.Point(152, 405)
        Me.XB3.Name = "XB3"
        Me.XB3.Size = New System.Drawing.Size(50, 13)
        Me.XB3.TabIndex = 600
        Me.XB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB2
        '
        Me.XB2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB2.Location = New System.Drawing.Point(87, 405)
        Me.XB2.Name = "XB2"
        Me.XB2.Size = New System.Drawing.Size(50, 13)
        Me.XB2.TabIndex = 600
        Me.XB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB1
        '
        Me.XB1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XB1.Location = New System.Drawing.Point(23, 405)
        Me.XB1.Name = "XB1"
        Me.XB1.Size = New System.Drawing.Size(50, 13)
        Me.XB1.TabIndex = 600
        Me.XB1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XT11
        '
        Me.XT11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT11.Location = New System.Drawing.Point(665, 29)
        Me.XT11.Name = "XT11"
        Me.XT11.Size = New System.Drawing.Size(50, 13)
        Me.XT11.TabIndex = 600
        Me.XT11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT8
        '
        Me.XT8.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT8.Location = New System.Drawing.Point(472, 29)
        Me.XT8.Name = "XT8"
        Me.XT8.Size = New System.Drawing.Size(50, 13)
        Me.XT8.TabIndex = 600
        Me.XT8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT7
        '
        Me.XT7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT7.Location = New System.Drawing.Point(408, 29)
        Me.XT7.Name = "XT7"
        Me.XT7.Size = New System.Drawing.Size(50, 13)
        Me.XT7.TabIndex = 600
        Me.XT7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT6
        '
        Me.XT6.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT6.Location = New System.Drawing.Point(344, 29)
        Me.XT6.Name = "XT6"
        Me.XT6.Size = New System.Drawing.Size(50, 13)
        Me.XT6.TabIndex = 600
        Me.XT6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT5
        '
        Me.XT5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT5.Location = New System.Drawing.Point(280, 29)
        Me.XT5.Name = "XT5"
        Me.XT5.Size = New System.Drawing.Size(50, 13)
        Me.XT5.TabIndex = 599
        Me.XT5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'glY10
        '
        Me.glY10.BackColor = System.Drawing.Color.Lavender
        Me.glY10.Location = New System.Drawing.Point(628, 44)
        Me.glY10.Name = "glY10"
        Me.glY10.Size = New System.Drawing.Size(1, 359)
        Me.glY10.TabIndex = 652
        Me.glY10.Visible = False
        '
        'glY9
        '
        Me.glY9.BackColor = System.Drawing.Color.Lavender
        Me.glY9.Location = New System.Drawing.Point(563, 44)
        Me.glY9.Name = "glY9"
        Me.glY9.Size = New System.Drawing.Size(1, 359)
        Me.glY9.TabIndex = 651
        Me.glY9.Visible = False
        '
        'glY8
        '
        Me.glY8.BackColor = System.Drawing.Color.Lavender
        Me.glY8.Location = New System.Drawing.Point(499, 44)
        Me.glY8.Name = "glY8"
        Me.glY8.Size = New System.Drawing.Size(1, 359)
        Me.glY8.TabIndex = 650
        Me.glY8.Visible = False
        '
        'glY7
        '
        Me.glY7.BackColor = System.Drawing.Color.Lavender
        Me.glY7.Location = New System.Drawing.Point(435, 44)
        Me.glY7.Name = "glY7"
        Me.glY7.Size = New System.Drawing.Size(1, 359)
        Me.glY7.TabIndex = 649
        Me.glY7.Visible = False
        '
        'glY6
        '
        Me.glY6.BackColor = System.Drawing.Color.Lavender
        Me.glY6.Location = New System.Drawing.Point(371, 44)
        Me.glY6.Name = "glY6"
        Me.glY6.Size = New System.Drawing.Size(1, 359)
        Me.glY6.TabIndex = 648
        Me.glY6.Visible = False
        '
        'glY5
        '
        Me.glY5.BackColor = System.Drawing.Color.Lavender
        Me.glY5.Location = New System.Drawing.Point(307, 44)
        Me.glY5.Name = "glY5"
        Me.glY5.Size = New System.Drawing.Size(1, 359)
        Me.glY5.TabIndex = 647
        Me.glY5.Visible = False
        '
        'glY4
        '
        Me.glY4.BackColor = System.Drawing.Color.Lavender
        Me.glY4.Location = New System.Drawing.Point(243, 44)
        Me.glY4.Name = "glY4"
        Me.glY4.Size = New System.Drawing.Size(1, 359)
        Me.glY4.TabIndex = 646
        Me.glY4.Visible = False
        '
        'glY3
        '
        Me.glY3.BackColor = System.Drawing.Color.Lavender
        Me.glY3.Location = New System.Drawing.Point(178, 44)
        Me.glY3.Name = "glY3"
        Me.glY3.Size = New System.Drawing.Size(1, 359)
        Me.glY3.TabIndex = 645
        Me.glY3.Visible = False
        '
        'glY2
        '
        Me.glY2.BackColor = System.Drawing.Color.Lavender
        Me.glY2.Location = New System.Drawing.Point(114, 44)
        Me.glY2.Name = "glY2"
        Me.glY2.Size = New System.Drawing.Size(1, 359)
        Me.glY2.TabIndex = 644
        Me.glY2.Visible = False
        '
        'glH10
        '
        Me.glH10.BackColor = System.Drawing.Color.Lavender
        Me.glH10.Location = New System.Drawing.Point(51, 367)
        Me.glH10.Name = "glH10"
        Me.glH10.Size = New System.Drawing.Size(639, 1)
        Me.glH10.TabIndex = 641
        Me.glH10.Visible = False
        '
        'glH9
        '
        Me.glH9.BackColor = System.Drawing.Color.Lavender
        Me.glH9.Location = New System.Drawing.Point(51, 331)
        Me.glH9.Name = "glH9"
        Me.glH9.Size = New System.Drawing.Size(639, 1)
        Me.glH9.TabIndex = 640
        Me.glH9.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.YR1)
        Me.Panel1.Controls.Add(Me.YL1)
        Me.Panel1.Controls.Add(Me.XT11)
        Me.Panel1.Controls.Add(Me.XT1)
        Me.Panel1.Controls.Add(Me.glH21)
        Me.Panel1.Controls.Add(Me.glH20)
    End Sub

#End Region

  End Class
