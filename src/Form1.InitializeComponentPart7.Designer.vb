Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 57)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(734, 159)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Custom Plotting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(19, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(363, 63)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mode"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.CheckBox1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(77, 14)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(261, 20)
        Me.CheckBox1.TabIndex = 34
        Me.CheckBox1.Text = "Raw Data / Reset"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(77, 33)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(217, 20)
        Me.CheckBox2.TabIndex = 35
        Me.CheckBox2.Text = "Plot with Selective Parameters"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'PlotCustom
        '
        Me.PlotCustom.BackColor = System.Drawing.Color.Gainsboro
        Me.PlotCustom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotCustom.ForeColor = System.Drawing.Color.DarkBlue
        Me.PlotCustom.Location = New System.Drawing.Point(96, 108)
        Me.PlotCustom.Name = "PlotCustom"
        Me.PlotCustom.Size = New System.Drawing.Size(103, 27)
        Me.PlotCustom.TabIndex = 35
        Me.PlotCustom.Text = "Plot"
        Me.PlotCustom.UseVisualStyleBackColor = False
        '
        'PlotAuto
        '
        Me.PlotAuto.BackColor = System.Drawing.Color.Gainsboro
        Me.PlotAuto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotAuto.ForeColor = System.Drawing.Color.DarkBlue
        Me.PlotAuto.Location = New System.Drawing.Point(221, 107)
        Me.PlotAuto.Name = "PlotAuto"
        Me.PlotAuto.Size = New System.Drawing.Size(103, 27)
        Me.PlotAuto.TabIndex = 38
        Me.PlotAuto.Text = "Reset"
        Me.PlotAuto.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(397, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(311, 116)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Angle and Intensity"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(29, 72)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(95, 13)
        Me.Label72.TabIndex = 32
        Me.Label72.Text = "Intensity (CPS)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(29, 50)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(123, 13)
        Me.Label73.TabIndex = 31
        Me.Label73.Text = "Final Angle (degree)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(28, 27)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(129, 13)
        Me.Label74.TabIndex = 30
        Me.Label74.Text = "Initial Angle (degree)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(199, 71)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDown3.TabIndex = 29
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(199, 48)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDown2.TabIndex = 28
        Me.NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(199, 25)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDown1.TabIndex = 27
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.Location = New System.Drawing.Point(4, 57)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(734, 159)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "X-ray Source"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.ComboBox5)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(85, 43)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(258, 76)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "X-ray Source"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(47, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Source"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Cu", "Cr", "Fe", "Co", "Mo", "W"})
        Me.ComboBox5.Location = New System.Drawing.Point(106, 32)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(97, 21)
        Me.ComboBox5.TabIndex = 2
        Me.ComboBox5.Text = "Cu"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.tBeta)
        Me.GroupBox12.Controls.Add(Me.tAlpha2)
        Me.GroupBox12.Controls.Add(Me.tAlpha1)
        Me.GroupBox12.Controls.Add(Me.Label16)
        Me.GroupBox12.Controls.Add(Me.Label15)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(406, 25)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(258, 113)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Wavelength"
        '
        'tBeta
        '
        Me.tBeta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBeta.Location = New System.Drawing.Point(122, 79)
        Me.tBeta.Name = "tBeta"
        Me.tBeta.Size = New System.Drawing.Size(97, 21)
        Me.tBeta.TabIndex = 13
        Me.tBeta.Text = "1.39222"
        '
        'tAlpha2
        '
        Me.tAlpha2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAlpha2.Location = New System.Drawing.Point(122, 52)
        Me.tAlpha2.Name = "tAlpha2"
        Me.tAlpha2.Size = New System.Drawing.Size(97, 21)
        Me.tAlpha2.TabIndex = 12
        Me.tAlpha2.Text = "1.54439"
        '
        'tAlpha1
        '
        Me.tAlpha1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tAlpha1.Location = New System.Drawing.Point(122, 24)
        Me.tAlpha1.Name = "tAlpha1"
        Me.tAlpha1.Size = New System.Drawing.Size(97, 21)
        Me.tAlpha1.TabIndex = 11
        Me.tAlpha1.Text = "1.54060"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(37, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "K-Beta"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(37, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "K-Alpha-2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(37, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "K-Alpha-1"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.Label85)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.PeakSearch)
        Me.TabPage5.Controls.Add(Me.tb_psHeight)
        Me.TabPage5.Controls.Add(Me.tb_psWidth)
        Me.TabPage5.Location = New System.Drawing.Point(4, 57)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(734, 159)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Peak Search"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(290, 88)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(48, 14)
        Me.Label85.TabIndex = 662
        Me.Label85.Text = "Height"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(290, 62)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(44, 14)
        Me.Label86.TabIndex = 661
        Me.Label86.Text = "Width"
        '
        'PeakSearch
        '
        Me.PeakSearch.BackColor = System.Drawing.Color.White
        Me.PeakSearch.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PeakSearch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakSearch.ForeColor = System.Drawing.Color.White
        Me.PeakSearch.Location = New System.Drawing.Point(561, 69)
        Me.PeakSearch.Name = "PeakSearch"
        Me.PeakSearch.Size = New System.Drawing.Size(113, 31)
        Me.PeakSearch.TabIndex = 652
        Me.PeakSearch.Text = "Search"
        Me.PeakSearch.UseVisualStyleBackColor = False
        '
        'tb_psHeight
        '
        Me.tb_psHeight.BackColor = System.Drawing.Color.White
        Me.tb_psHeight.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_psHeight.ForeColor = System.Drawing.Color.Black
        Me.tb_psHeight.Location = New System.Drawing.Point(342, 85)
        Me.tb_psHeight.Name = "tb_psHeight"
        Me.tb_psHeight.Size = New System.Drawing.Size(95, 22)
        Me.tb_psHeight.TabIndex = 660
        Me.tb_psHeight.Text = "5"
        Me.tb_psHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_psWidth
        '
        Me.tb_psWidth.BackColor = System.Drawing.Color.White
        Me.tb_psWidth.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_psWidth.ForeColor = System.Drawing.Color.Black
        Me.tb_psWidth.Location = New System.Drawing.Point(342, 60)
        Me.tb_psWidth.Name = "tb_psWidth"
        Me.tb_psWidth.Size = New System.Drawing.Size(95, 22)
        Me.tb_psWidth.TabIndex = 659
        Me.tb_psWidth.Text = "5"
        Me.tb_psWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.Label88)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.BackgroundLevel)
        Me.TabPage6.Controls.Add(Me.bBaseline)
        Me.TabPage6.Location = New System.Drawing.Point(4, 57)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(734, 159)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Baseline/Stripping"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(211, 64)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(118, 14)
        Me.Label90.TabIndex = 635
        Me.Label90.Text = "Background Level"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(80, 100)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(204, 14)
        Me.Label88.TabIndex = 636
        Me.Label88.Text = "Select any appropriate value ..."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(80, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 14)
        Me.Label17.TabIndex = 634
        Me.Label17.Text = "Activate the program from toolbar"
        '
        'BackgroundLevel
        '
        Me.BackgroundLevel.BackColor = System.Drawing.Color.White
        Me.BackgroundLevel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackgroundLevel.ForeColor = System.Drawing.Color.Black
        Me.BackgroundLevel.Location = New System.Drawing.Point(342, 61)
        Me.BackgroundLevel.Name = "BackgroundLevel"
        Me.BackgroundLevel.Size = New System.Drawing.Size(128, 22)
        Me.BackgroundLevel.TabIndex = 634
        Me.BackgroundLevel.Text = "10"
        Me.BackgroundLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bBaseline
        '
        Me.bBaseline.BackColor = System.Drawing.Color.DimGray
        Me.bBaseline.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bBaseline.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bBaseline.ForeColor = System.Drawing.Color.White
        Me.bBaseline.Location = New System.Drawing.Point(650, 85)
        Me.bBaseline.Name = "bBaseline"
        Me.bBaseline.Size = New System.Drawing.Size(50, 50)
        Me.bBaseline.TabIndex = 629
        Me.bBaseline.Text = "Start"
        Me.bBaseline.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.bSmoothing)
        Me.TabPage4.Controls.Add(Me.smoFactor)
        Me.TabPage4.Location = New System.Drawing.Point(4, 57)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(734, 159)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Smoothing"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(80, 100)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(134, 14)
        Me.Label79.TabIndex = 643
        Me.Label79.Text = "Select odd values ..."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(257, 72)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 14)
        Me.Label81.TabIndex = 642
        Me.Label81.Text = "Factor"
        '
        'bSmoothing
        '
        Me.bSmoothing.BackColor = System.Drawing.Color.DimGray
        Me.bSmoothing.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bSmoothing.FlatAppearance.BorderSize = 0
        Me.bSmoothing.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bSmoothing.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSmoothing.ForeColor = System.Drawing.Color.White
        Me.bSmoothing.Location = New System.Drawing.Point(650, 85)
        Me.bSmoothing.Name = "bSmoothing"
        Me.bSmoothing.Size = New System.Drawing.Size(50, 50)
        Me.bSmoothing.TabIndex = 636
        Me.bSmoothing.Text = "Start"
        Me.bSmoothing.UseVisualStyleBackColor = False
        '
        'smoFactor
        '
        Me.smoFactor.BackColor = System.Drawing.Color.White
        Me.smoFactor.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smoFactor.ForeColor = System.Drawing.Color.Black
        Me.smoFactor.Location = New System.Drawing.Point(326, 70)
        Me.smoFactor.Name = "smoFactor"
        Me.smoFactor.Size = New System.Drawing.Size(128, 22)
        Me.smoFactor.TabIndex = 641
        Me.smoFactor.Text = "5"
        Me.smoFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(505, 511)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(10, 5)
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(742, 220)
        Me.TabControl1.TabIndex = 20
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1615, 761)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.wBeta)
        Me.Controls.Add(Me.wAlpha2)
        Me.Controls.Add(Me.wAlpha1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Ka1_tt)
        Me.Controls.Add(Me.TXT10)
        Me.Controls.Add(Me.lbl_Ka1_d)
        Me.Controls.Add(Me.lbl_Ka1_cps)
        Me.Controls.Add(Me.lbl_Ka2_tt)
        Me.Controls.Add(Me.lbl_Ka2_d)
        Me.Controls.Add(Me.lbl_Ka2_cps)
        Me.Controls.Add(Me.lbl_Kb_tt)
        Me.Controls.Add(Me.lbl_Kb_d)
        Me.Controls.Add(Me.lbl_Kb_cps)
        Me.Controls.Add(Me.lInCharge)
        Me.Controls.Add(Me.tInCharge)
        Me.Controls.Add(Me.lRemarks)
        Me.Controls.Add(Me.lOperator)
        Me.Controls.Add(Me.lTotalSteps)
        Me.Controls.Add(Me.lScanRange)
        Me.Controls.Add(Me.lHVmA)
        Me.Controls.Add(Me.lSource)
        Me.Controls.Add(Me.TXT8)
        Me.Controls.Add(Me.tRemarks)
        Me.Controls.Add(Me.tOperator)
        Me.Controls.Add(Me.tTotalSteps)
        Me.Controls.Add(Me.tScanRange)
        Me.Controls.Add(Me.tHVmA)
        Me.Controls.Add(Me.tSource)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lFileName)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.tFileName)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lSample)
        Me.Controls.Add(Me.tSample)
        Me.Controls.Add(Me.lStepTime)
        Me.Controls.Add(Me.tDateTime)
        Me.Controls.Add(Me.tStartAngle)
        Me.Controls.Add(Me.tStopAngle)
        Me.Controls.Add(Me.tStepSize)
        Me.Controls.Add(Me.lDateTime)
        Me.Controls.Add(Me.lStepSize)
        Me.Controls.Add(Me.lStartAngle)
        Me.Controls.Add(Me.lStopAngle)
        Me.Controls.Add(Me.tStepTime)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XPLOT v8.21"
        Me.pDataLeft.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
