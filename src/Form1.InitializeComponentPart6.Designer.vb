Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Panel1.Controls.Add(Me.glH19)
        Me.Panel1.Controls.Add(Me.glH18)
        Me.Panel1.Controls.Add(Me.glH17)
        Me.Panel1.Controls.Add(Me.glH16)
        Me.Panel1.Controls.Add(Me.glH15)
        Me.Panel1.Controls.Add(Me.glH14)
        Me.Panel1.Controls.Add(Me.glH13)
        Me.Panel1.Controls.Add(Me.glH12)
        Me.Panel1.Controls.Add(Me.lTitle_P1)
        Me.Panel1.Controls.Add(Me.glY11)
        Me.Panel1.Controls.Add(Me.glY10)
        Me.Panel1.Controls.Add(Me.glY9)
        Me.Panel1.Controls.Add(Me.glY8)
        Me.Panel1.Controls.Add(Me.glY7)
        Me.Panel1.Controls.Add(Me.glY6)
        Me.Panel1.Controls.Add(Me.glY5)
        Me.Panel1.Controls.Add(Me.glY4)
        Me.Panel1.Controls.Add(Me.glY3)
        Me.Panel1.Controls.Add(Me.glY2)
        Me.Panel1.Controls.Add(Me.glY1)
        Me.Panel1.Controls.Add(Me.glH11)
        Me.Panel1.Controls.Add(Me.glH10)
        Me.Panel1.Controls.Add(Me.glH9)
        Me.Panel1.Controls.Add(Me.glH8)
        Me.Panel1.Controls.Add(Me.glH7)
        Me.Panel1.Controls.Add(Me.glH6)
        Me.Panel1.Controls.Add(Me.glH5)
        Me.Panel1.Controls.Add(Me.glH4)
        Me.Panel1.Controls.Add(Me.glH3)
        Me.Panel1.Controls.Add(Me.glH2)
        Me.Panel1.Controls.Add(Me.glH1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.XB10)
        Me.Panel1.Controls.Add(Me.XB9)
        Me.Panel1.Controls.Add(Me.YR6)
        Me.Panel1.Controls.Add(Me.XT10)
        Me.Panel1.Controls.Add(Me.YL11)
        Me.Panel1.Controls.Add(Me.XT9)
        Me.Panel1.Controls.Add(Me.YR11)
        Me.Panel1.Controls.Add(Me.YR10)
        Me.Panel1.Controls.Add(Me.YR9)
        Me.Panel1.Controls.Add(Me.YR8)
        Me.Panel1.Controls.Add(Me.YR7)
        Me.Panel1.Controls.Add(Me.YR5)
        Me.Panel1.Controls.Add(Me.YR4)
        Me.Panel1.Controls.Add(Me.YR3)
        Me.Panel1.Controls.Add(Me.YR2)
        Me.Panel1.Controls.Add(Me.YL10)
        Me.Panel1.Controls.Add(Me.YL9)
        Me.Panel1.Controls.Add(Me.YL8)
        Me.Panel1.Controls.Add(Me.YL7)
        Me.Panel1.Controls.Add(Me.YL6)
        Me.Panel1.Controls.Add(Me.YL5)
        Me.Panel1.Controls.Add(Me.YL4)
        Me.Panel1.Controls.Add(Me.YL3)
        Me.Panel1.Controls.Add(Me.YL2)
        Me.Panel1.Controls.Add(Me.XB11)
        Me.Panel1.Controls.Add(Me.XB8)
        Me.Panel1.Controls.Add(Me.XB7)
        Me.Panel1.Controls.Add(Me.XB6)
        Me.Panel1.Controls.Add(Me.XB5)
        Me.Panel1.Controls.Add(Me.XB4)
        Me.Panel1.Controls.Add(Me.XB3)
        Me.Panel1.Controls.Add(Me.XB2)
        Me.Panel1.Controls.Add(Me.XB1)
        Me.Panel1.Controls.Add(Me.XT8)
        Me.Panel1.Controls.Add(Me.XT7)
        Me.Panel1.Controls.Add(Me.XT6)
        Me.Panel1.Controls.Add(Me.XT5)
        Me.Panel1.Controls.Add(Me.XT4)
        Me.Panel1.Controls.Add(Me.XT3)
        Me.Panel1.Controls.Add(Me.XT2)
        Me.Panel1.Controls.Add(Me.xyTitle_P1)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(504, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(742, 447)
        Me.Panel1.TabIndex = 724
        '
        'YL1
        '
        Me.YL1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL1.Location = New System.Drawing.Point(-1, 394)
        Me.YL1.Name = "YL1"
        Me.YL1.Size = New System.Drawing.Size(50, 13)
        Me.YL1.TabIndex = 601
        Me.YL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'XT1
        '
        Me.XT1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT1.Location = New System.Drawing.Point(23, 29)
        Me.XT1.Name = "XT1"
        Me.XT1.Size = New System.Drawing.Size(50, 13)
        Me.XT1.TabIndex = 598
        Me.XT1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'glH21
        '
        Me.glH21.BackColor = System.Drawing.Color.Lavender
        Me.glH21.Location = New System.Drawing.Point(51, 385)
        Me.glH21.Name = "glH21"
        Me.glH21.Size = New System.Drawing.Size(639, 1)
        Me.glH21.TabIndex = 675
        Me.glH21.Visible = False
        '
        'glH20
        '
        Me.glH20.BackColor = System.Drawing.Color.Lavender
        Me.glH20.Location = New System.Drawing.Point(51, 349)
        Me.glH20.Name = "glH20"
        Me.glH20.Size = New System.Drawing.Size(639, 1)
        Me.glH20.TabIndex = 674
        Me.glH20.Visible = False
        '
        'glH19
        '
        Me.glH19.BackColor = System.Drawing.Color.Lavender
        Me.glH19.Location = New System.Drawing.Point(51, 313)
        Me.glH19.Name = "glH19"
        Me.glH19.Size = New System.Drawing.Size(639, 1)
        Me.glH19.TabIndex = 673
        Me.glH19.Visible = False
        '
        'glH18
        '
        Me.glH18.BackColor = System.Drawing.Color.Lavender
        Me.glH18.Location = New System.Drawing.Point(51, 277)
        Me.glH18.Name = "glH18"
        Me.glH18.Size = New System.Drawing.Size(639, 1)
        Me.glH18.TabIndex = 672
        Me.glH18.Visible = False
        '
        'glH17
        '
        Me.glH17.BackColor = System.Drawing.Color.Lavender
        Me.glH17.Location = New System.Drawing.Point(51, 241)
        Me.glH17.Name = "glH17"
        Me.glH17.Size = New System.Drawing.Size(639, 1)
        Me.glH17.TabIndex = 671
        Me.glH17.Visible = False
        '
        'glH16
        '
        Me.glH16.BackColor = System.Drawing.Color.Lavender
        Me.glH16.Location = New System.Drawing.Point(51, 205)
        Me.glH16.Name = "glH16"
        Me.glH16.Size = New System.Drawing.Size(639, 1)
        Me.glH16.TabIndex = 670
        Me.glH16.Visible = False
        '
        'glH15
        '
        Me.glH15.BackColor = System.Drawing.Color.Lavender
        Me.glH15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.glH15.Location = New System.Drawing.Point(51, 169)
        Me.glH15.Name = "glH15"
        Me.glH15.Size = New System.Drawing.Size(639, 1)
        Me.glH15.TabIndex = 669
        Me.glH15.Visible = False
        '
        'glH14
        '
        Me.glH14.BackColor = System.Drawing.Color.Lavender
        Me.glH14.Location = New System.Drawing.Point(51, 133)
        Me.glH14.Name = "glH14"
        Me.glH14.Size = New System.Drawing.Size(639, 1)
        Me.glH14.TabIndex = 668
        Me.glH14.Visible = False
        '
        'glH13
        '
        Me.glH13.BackColor = System.Drawing.Color.Lavender
        Me.glH13.Location = New System.Drawing.Point(51, 97)
        Me.glH13.Name = "glH13"
        Me.glH13.Size = New System.Drawing.Size(639, 1)
        Me.glH13.TabIndex = 667
        Me.glH13.Visible = False
        '
        'glH12
        '
        Me.glH12.BackColor = System.Drawing.Color.Lavender
        Me.glH12.Location = New System.Drawing.Point(51, 61)
        Me.glH12.Name = "glH12"
        Me.glH12.Size = New System.Drawing.Size(639, 1)
        Me.glH12.TabIndex = 666
        Me.glH12.Visible = False
        '
        'lTitle_P1
        '
        Me.lTitle_P1.BackColor = System.Drawing.Color.Bisque
        Me.lTitle_P1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle_P1.ForeColor = System.Drawing.Color.Black
        Me.lTitle_P1.Location = New System.Drawing.Point(50, 3)
        Me.lTitle_P1.Name = "lTitle_P1"
        Me.lTitle_P1.Size = New System.Drawing.Size(642, 13)
        Me.lTitle_P1.TabIndex = 665
        Me.lTitle_P1.Text = "XPLOT"
        Me.lTitle_P1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'glY11
        '
        Me.glY11.BackColor = System.Drawing.Color.DarkGray
        Me.glY11.Location = New System.Drawing.Point(691, 43)
        Me.glY11.Name = "glY11"
        Me.glY11.Size = New System.Drawing.Size(1, 361)
        Me.glY11.TabIndex = 653
        '
        'glY1
        '
        Me.glY1.BackColor = System.Drawing.Color.DarkGray
        Me.glY1.Location = New System.Drawing.Point(50, 43)
        Me.glY1.Name = "glY1"
        Me.glY1.Size = New System.Drawing.Size(1, 361)
        Me.glY1.TabIndex = 643
        '
        'glH11
        '
        Me.glH11.BackColor = System.Drawing.Color.DarkGray
        Me.glH11.Location = New System.Drawing.Point(50, 403)
        Me.glH11.Name = "glH11"
        Me.glH11.Size = New System.Drawing.Size(642, 1)
        Me.glH11.TabIndex = 642
        '
        'glH1
        '
        Me.glH1.BackColor = System.Drawing.Color.DarkGray
        Me.glH1.Location = New System.Drawing.Point(50, 43)
        Me.glH1.Name = "glH1"
        Me.glH1.Size = New System.Drawing.Size(642, 1)
        Me.glH1.TabIndex = 627
        '
        'YL3
        '
        Me.YL3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL3.Location = New System.Drawing.Point(-1, 324)
        Me.YL3.Name = "YL3"
        Me.YL3.Size = New System.Drawing.Size(50, 13)
        Me.YL3.TabIndex = 602
        Me.YL3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL2
        '
        Me.YL2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL2.Location = New System.Drawing.Point(-1, 360)
        Me.YL2.Name = "YL2"
        Me.YL2.Size = New System.Drawing.Size(50, 13)
        Me.YL2.TabIndex = 602
        Me.YL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'XT4
        '
        Me.XT4.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT4.Location = New System.Drawing.Point(216, 29)
        Me.XT4.Name = "XT4"
        Me.XT4.Size = New System.Drawing.Size(50, 13)
        Me.XT4.TabIndex = 599
        Me.XT4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT3
        '
        Me.XT3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT3.Location = New System.Drawing.Point(152, 29)
        Me.XT3.Name = "XT3"
        Me.XT3.Size = New System.Drawing.Size(50, 13)
        Me.XT3.TabIndex = 599
        Me.XT3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT2
        '
        Me.XT2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XT2.Location = New System.Drawing.Point(87, 29)
        Me.XT2.Name = "XT2"
        Me.XT2.Size = New System.Drawing.Size(50, 13)
        Me.XT2.TabIndex = 599
        Me.XT2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'xyTitle_P1
        '
        Me.xyTitle_P1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyTitle_P1.ForeColor = System.Drawing.Color.Black
        Me.xyTitle_P1.Location = New System.Drawing.Point(50, 427)
        Me.xyTitle_P1.Name = "xyTitle_P1"
        Me.xyTitle_P1.Size = New System.Drawing.Size(642, 19)
        Me.xyTitle_P1.TabIndex = 597
        Me.xyTitle_P1.Text = "2Theta vs Counts/Second"
        Me.xyTitle_P1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lInCharge
        '
        Me.lInCharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lInCharge.ForeColor = System.Drawing.Color.Black
        Me.lInCharge.Location = New System.Drawing.Point(75, 389)
        Me.lInCharge.Name = "lInCharge"
        Me.lInCharge.Size = New System.Drawing.Size(125, 16)
        Me.lInCharge.TabIndex = 813
        Me.lInCharge.Text = "In Charge"
        Me.lInCharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lRemarks
        '
        Me.lRemarks.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lRemarks.ForeColor = System.Drawing.Color.Black
        Me.lRemarks.Location = New System.Drawing.Point(75, 409)
        Me.lRemarks.Name = "lRemarks"
        Me.lRemarks.Size = New System.Drawing.Size(125, 16)
        Me.lRemarks.TabIndex = 811
        Me.lRemarks.Text = "Remarks"
        Me.lRemarks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lOperator
        '
        Me.lOperator.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOperator.ForeColor = System.Drawing.Color.Black
        Me.lOperator.Location = New System.Drawing.Point(75, 369)
        Me.lOperator.Name = "lOperator"
        Me.lOperator.Size = New System.Drawing.Size(125, 16)
        Me.lOperator.TabIndex = 810
        Me.lOperator.Text = "Operator"
        Me.lOperator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTotalSteps
        '
        Me.lTotalSteps.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotalSteps.ForeColor = System.Drawing.Color.Black
        Me.lTotalSteps.Location = New System.Drawing.Point(75, 349)
        Me.lTotalSteps.Name = "lTotalSteps"
        Me.lTotalSteps.Size = New System.Drawing.Size(125, 16)
        Me.lTotalSteps.TabIndex = 809
        Me.lTotalSteps.Text = "Total Steps"
        Me.lTotalSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lScanRange
        '
        Me.lScanRange.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lScanRange.ForeColor = System.Drawing.Color.Black
        Me.lScanRange.Location = New System.Drawing.Point(75, 329)
        Me.lScanRange.Name = "lScanRange"
        Me.lScanRange.Size = New System.Drawing.Size(125, 16)
        Me.lScanRange.TabIndex = 808
        Me.lScanRange.Text = "Scan Range"
        Me.lScanRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lHVmA
        '
        Me.lHVmA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHVmA.ForeColor = System.Drawing.Color.Black
        Me.lHVmA.Location = New System.Drawing.Point(75, 309)
        Me.lHVmA.Name = "lHVmA"
        Me.lHVmA.Size = New System.Drawing.Size(125, 16)
        Me.lHVmA.TabIndex = 807
        Me.lHVmA.Text = "KV / mA"
        Me.lHVmA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSource
        '
        Me.lSource.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSource.ForeColor = System.Drawing.Color.Black
        Me.lSource.Location = New System.Drawing.Point(76, 289)
        Me.lSource.Name = "lSource"
        Me.lSource.Size = New System.Drawing.Size(125, 16)
        Me.lSource.TabIndex = 806
        Me.lSource.Text = "Source"
        Me.lSource.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tTotalSteps
        '
        Me.tTotalSteps.BackColor = System.Drawing.Color.Moccasin
        Me.tTotalSteps.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tTotalSteps.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTotalSteps.ForeColor = System.Drawing.Color.Black
        Me.tTotalSteps.Location = New System.Drawing.Point(201, 349)
        Me.tTotalSteps.Multiline = True
        Me.tTotalSteps.Name = "tTotalSteps"
        Me.tTotalSteps.ReadOnly = True
        Me.tTotalSteps.Size = New System.Drawing.Size(253, 18)
        Me.tTotalSteps.TabIndex = 803
        Me.tTotalSteps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tScanRange
        '
        Me.tScanRange.BackColor = System.Drawing.Color.Moccasin
        Me.tScanRange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tScanRange.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tScanRange.ForeColor = System.Drawing.Color.Black
        Me.tScanRange.Location = New System.Drawing.Point(201, 329)
        Me.tScanRange.Multiline = True
        Me.tScanRange.Name = "tScanRange"
        Me.tScanRange.ReadOnly = True
        Me.tScanRange.Size = New System.Drawing.Size(253, 18)
        Me.tScanRange.TabIndex = 802
        Me.tScanRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wBeta
        '
        Me.wBeta.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wBeta.ForeColor = System.Drawing.Color.Black
        Me.wBeta.Location = New System.Drawing.Point(390, 64)
        Me.wBeta.Name = "wBeta"
        Me.wBeta.Size = New System.Drawing.Size(69, 15)
        Me.wBeta.TabIndex = 825
        Me.wBeta.Text = "(1.39222)"
        Me.wBeta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'wAlpha2
        '
        Me.wAlpha2.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wAlpha2.ForeColor = System.Drawing.Color.Black
        Me.wAlpha2.Location = New System.Drawing.Point(303, 64)
        Me.wAlpha2.Name = "wAlpha2"
        Me.wAlpha2.Size = New System.Drawing.Size(69, 15)
        Me.wAlpha2.TabIndex = 824
        Me.wAlpha2.Text = "(1.54439)"
        Me.wAlpha2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'wAlpha1
        '
        Me.wAlpha1.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wAlpha1.ForeColor = System.Drawing.Color.Black
        Me.wAlpha1.Location = New System.Drawing.Point(217, 64)
        Me.wAlpha1.Name = "wAlpha1"
        Me.wAlpha1.Size = New System.Drawing.Size(69, 15)
        Me.wAlpha1.TabIndex = 823
        Me.wAlpha1.Text = "(1.54060)"
        Me.wAlpha1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(315, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 14)
        Me.Label21.TabIndex = 821
        Me.Label21.Text = "K"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(401, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 14)
        Me.Label10.TabIndex = 819
        Me.Label10.Text = "K"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(230, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 14)
        Me.Label2.TabIndex = 814
        Me.Label2.Text = "K"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(239, 47)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 818
        Me.Label8.Text = "a1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(324, 47)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 822
        Me.Label19.Text = "a2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(411, 49)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 820
        Me.Label6.Text = "b"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Ka1_tt
        '
        Me.lbl_Ka1_tt.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka1_tt.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka1_tt.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka1_tt.Location = New System.Drawing.Point(201, 84)
        Me.lbl_Ka1_tt.Name = "lbl_Ka1_tt"
        Me.lbl_Ka1_tt.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka1_tt.TabIndex = 826
        '
        'lbl_Ka1_d
        '
        Me.lbl_Ka1_d.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka1_d.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka1_d.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka1_d.Location = New System.Drawing.Point(201, 104)
        Me.lbl_Ka1_d.Name = "lbl_Ka1_d"
        Me.lbl_Ka1_d.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka1_d.TabIndex = 827
        '
        'lbl_Ka1_cps
        '
        Me.lbl_Ka1_cps.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka1_cps.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka1_cps.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka1_cps.Location = New System.Drawing.Point(201, 124)
        Me.lbl_Ka1_cps.Name = "lbl_Ka1_cps"
        Me.lbl_Ka1_cps.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka1_cps.TabIndex = 828
        '
        'lbl_Ka2_tt
        '
        Me.lbl_Ka2_tt.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka2_tt.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka2_tt.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka2_tt.Location = New System.Drawing.Point(286, 84)
        Me.lbl_Ka2_tt.Name = "lbl_Ka2_tt"
        Me.lbl_Ka2_tt.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka2_tt.TabIndex = 829
        '
        'lbl_Ka2_d
        '
        Me.lbl_Ka2_d.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka2_d.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka2_d.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka2_d.Location = New System.Drawing.Point(286, 104)
        Me.lbl_Ka2_d.Name = "lbl_Ka2_d"
        Me.lbl_Ka2_d.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka2_d.TabIndex = 830
        '
        'lbl_Ka2_cps
        '
        Me.lbl_Ka2_cps.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Ka2_cps.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ka2_cps.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ka2_cps.Location = New System.Drawing.Point(286, 124)
        Me.lbl_Ka2_cps.Name = "lbl_Ka2_cps"
        Me.lbl_Ka2_cps.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Ka2_cps.TabIndex = 831
        '
        'lbl_Kb_tt
        '
        Me.lbl_Kb_tt.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Kb_tt.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Kb_tt.ForeColor = System.Drawing.Color.Black
        Me.lbl_Kb_tt.Location = New System.Drawing.Point(371, 84)
        Me.lbl_Kb_tt.Name = "lbl_Kb_tt"
        Me.lbl_Kb_tt.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Kb_tt.TabIndex = 832
        '
        'lbl_Kb_d
        '
        Me.lbl_Kb_d.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Kb_d.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Kb_d.ForeColor = System.Drawing.Color.Black
        Me.lbl_Kb_d.Location = New System.Drawing.Point(371, 104)
        Me.lbl_Kb_d.Name = "lbl_Kb_d"
        Me.lbl_Kb_d.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Kb_d.TabIndex = 833
        '
        'lbl_Kb_cps
        '
        Me.lbl_Kb_cps.BackColor = System.Drawing.Color.Moccasin
        Me.lbl_Kb_cps.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Kb_cps.ForeColor = System.Drawing.Color.Black
        Me.lbl_Kb_cps.Location = New System.Drawing.Point(371, 124)
        Me.lbl_Kb_cps.Name = "lbl_Kb_cps"
        Me.lbl_Kb_cps.Size = New System.Drawing.Size(83, 18)
        Me.lbl_Kb_cps.TabIndex = 834
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(75, 83)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(125, 16)
        Me.Label24.TabIndex = 835
        Me.Label24.Text = "2 Theta"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(75, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 16)
        Me.Label5.TabIndex = 836
        Me.Label5.Text = "d-Spacing"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(75, 123)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(125, 16)
        Me.Label25.TabIndex = 837
        Me.Label25.Text = "CPS"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXT10
        '
        Me.TXT10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT10.ForeColor = System.Drawing.Color.SeaShell
        Me.TXT10.Location = New System.Drawing.Point(35, 730)
        Me.TXT10.Name = "TXT10"
        Me.TXT10.Size = New System.Drawing.Size(54, 15)
        Me.TXT10.TabIndex = 600
        Me.TXT10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Controls.Add(Me.GroupBox7)
        Me.TabPage8.Controls.Add(Me.GroupBox6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 57)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(734, 159)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Color Settings (Graphs)"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ccResetR)
        Me.GroupBox7.Controls.Add(Me.ccTextR)
        Me.GroupBox7.Controls.Add(Me.ccXYScalesR)
        Me.GroupBox7.Controls.Add(Me.ccGridR)
        Me.GroupBox7.Controls.Add(Me.ccBackgroundR)
        Me.GroupBox7.Controls.Add(Me.ccGraphR)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(383, 17)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(322, 115)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Preview Panel"
        '
        'ccResetR
        '
        Me.ccResetR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccResetR.Location = New System.Drawing.Point(164, 77)
        Me.ccResetR.Name = "ccResetR"
        Me.ccResetR.Size = New System.Drawing.Size(114, 27)
        Me.ccResetR.TabIndex = 18
        Me.ccResetR.Text = "Reset"
        Me.ccResetR.UseVisualStyleBackColor = True
        '
        'ccTextR
        '
        Me.ccTextR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccTextR.Location = New System.Drawing.Point(44, 77)
        Me.ccTextR.Name = "ccTextR"
        Me.ccTextR.Size = New System.Drawing.Size(114, 27)
        Me.ccTextR.TabIndex = 17
        Me.ccTextR.Text = "Text"
        Me.ccTextR.UseVisualStyleBackColor = True
        '
        'ccXYScalesR
        '
        Me.ccXYScalesR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccXYScalesR.Location = New System.Drawing.Point(164, 47)
        Me.ccXYScalesR.Name = "ccXYScalesR"
        Me.ccXYScalesR.Size = New System.Drawing.Size(114, 27)
        Me.ccXYScalesR.TabIndex = 16
        Me.ccXYScalesR.Text = "XY Scales"
        Me.ccXYScalesR.UseVisualStyleBackColor = True
        '
        'ccGridR
        '
        Me.ccGridR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccGridR.Location = New System.Drawing.Point(43, 47)
        Me.ccGridR.Name = "ccGridR"
        Me.ccGridR.Size = New System.Drawing.Size(114, 27)
        Me.ccGridR.TabIndex = 15
        Me.ccGridR.Text = "Grid"
        Me.ccGridR.UseVisualStyleBackColor = True
        '
        'ccBackgroundR
        '
        Me.ccBackgroundR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccBackgroundR.Location = New System.Drawing.Point(164, 18)
        Me.ccBackgroundR.Name = "ccBackgroundR"
        Me.ccBackgroundR.Size = New System.Drawing.Size(114, 27)
        Me.ccBackgroundR.TabIndex = 14
        Me.ccBackgroundR.Text = "Background"
        Me.ccBackgroundR.UseVisualStyleBackColor = True
        '
        'ccGraphR
        '
        Me.ccGraphR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccGraphR.Location = New System.Drawing.Point(43, 18)
        Me.ccGraphR.Name = "ccGraphR"
        Me.ccGraphR.Size = New System.Drawing.Size(114, 27)
        Me.ccGraphR.TabIndex = 13
        Me.ccGraphR.Text = "Graph"
        Me.ccGraphR.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ccResetL)
        Me.GroupBox6.Controls.Add(Me.ccTextL)
        Me.GroupBox6.Controls.Add(Me.ccXYScalesL)
        Me.GroupBox6.Controls.Add(Me.ccGridL)
        Me.GroupBox6.Controls.Add(Me.ccBackgroundL)
        Me.GroupBox6.Controls.Add(Me.ccGraphL)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(31, 17)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(322, 114)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Main Panel"
        '
        'ccResetL
        '
        Me.ccResetL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccResetL.Location = New System.Drawing.Point(164, 77)
        Me.ccResetL.Name = "ccResetL"
        Me.ccResetL.Size = New System.Drawing.Size(114, 27)
        Me.ccResetL.TabIndex = 12
        Me.ccResetL.Text = "Reset"
        Me.ccResetL.UseVisualStyleBackColor = True
        '
        'ccTextL
        '
        Me.ccTextL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccTextL.Location = New System.Drawing.Point(43, 76)
        Me.ccTextL.Name = "ccTextL"
        Me.ccTextL.Size = New System.Drawing.Size(114, 27)
        Me.ccTextL.TabIndex = 11
        Me.ccTextL.Text = "Text"
        Me.ccTextL.UseVisualStyleBackColor = True
        '
        'ccXYScalesL
        '
        Me.ccXYScalesL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccXYScalesL.Location = New System.Drawing.Point(164, 47)
        Me.ccXYScalesL.Name = "ccXYScalesL"
        Me.ccXYScalesL.Size = New System.Drawing.Size(114, 27)
        Me.ccXYScalesL.TabIndex = 10
        Me.ccXYScalesL.Text = "XY Scales"
        Me.ccXYScalesL.UseVisualStyleBackColor = True
        '
        'ccGridL
        '
        Me.ccGridL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccGridL.Location = New System.Drawing.Point(43, 47)
        Me.ccGridL.Name = "ccGridL"
        Me.ccGridL.Size = New System.Drawing.Size(114, 27)
        Me.ccGridL.TabIndex = 9
        Me.ccGridL.Text = "Grid"
        Me.ccGridL.UseVisualStyleBackColor = True
        '
        'ccBackgroundL
        '
        Me.ccBackgroundL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccBackgroundL.Location = New System.Drawing.Point(164, 18)
        Me.ccBackgroundL.Name = "ccBackgroundL"
        Me.ccBackgroundL.Size = New System.Drawing.Size(114, 27)
        Me.ccBackgroundL.TabIndex = 8
        Me.ccBackgroundL.Text = "Background"
        Me.ccBackgroundL.UseVisualStyleBackColor = True
        '
        'ccGraphL
        '
        Me.ccGraphL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccGraphL.Location = New System.Drawing.Point(43, 18)
        Me.ccGraphL.Name = "ccGraphL"
        Me.ccGraphL.Size = New System.Drawing.Size(114, 27)
        Me.ccGraphL.TabIndex = 7
        Me.ccGraphL.Text = "Graph"
        Me.ccGraphL.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 57)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(734, 159)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Font / Color (Peak Labels)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.bpanel3OK)
        Me.GroupBox9.Controls.Add(Me.ComboBox4)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.ComboBox2)
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(110, 23)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(525, 110)
        Me.GroupBox9.TabIndex = 29
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Peak Labels"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(120, 79)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(38, 13)
        Me.Label68.TabIndex = 36
        Me.Label68.Text = "Color"
        '
        'bpanel3OK
        '
        Me.bpanel3OK.BackColor = System.Drawing.Color.DimGray
        Me.bpanel3OK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bpanel3OK.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bpanel3OK.ForeColor = System.Drawing.Color.White
        Me.bpanel3OK.Location = New System.Drawing.Point(448, 65)
        Me.bpanel3OK.Name = "bpanel3OK"
        Me.bpanel3OK.Size = New System.Drawing.Size(58, 27)
        Me.bpanel3OK.TabIndex = 20
        Me.bpanel3OK.Text = "OK"
        Me.bpanel3OK.UseVisualStyleBackColor = False
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.White
        Me.ComboBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Beige", "Black", "Blue", "Brown", "DarkBlue", "DarkOrange", "DarkRed", "Gold", "Goldenrod", "Green", "GreenYellow", "Khaki", "LawnGreen", "Lime", "Maroon", "MediumBlue", "MidnightBlue", "Navy", "RoyleBlue", "OrangeRed", "Red", "Yellow", "YellowGreen", "White"})
        Me.ComboBox4.Location = New System.Drawing.Point(169, 75)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox4.TabIndex = 35
        Me.ComboBox4.Text = "Black"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(122, 59)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(36, 13)
        Me.Label69.TabIndex = 34
        Me.Label69.Text = "Style"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Regular", "Italic", "Bold"})
        Me.ComboBox3.Location = New System.Drawing.Point(169, 55)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox3.TabIndex = 33
        Me.ComboBox3.Text = "Regular"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(128, 38)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 13)
        Me.Label70.TabIndex = 32
        Me.Label70.Text = "Font"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(128, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(31, 13)
        Me.Label71.TabIndex = 31
        Me.Label71.Text = "Size"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.White
        Me.ComboBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8"})
        Me.ComboBox2.Location = New System.Drawing.Point(169, 15)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox2.TabIndex = 30
        Me.ComboBox2.Text = "5"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Arial", "Arial Narrow", "Comic Sans MS", "Courier New", "Palace Script MT Semi Bold", "Lucida Console", "Lucida Sans Unicode", "Microsoft Sans Serif", "Orbus Multiserif", "Tahoma", "Times New Roman"})
        Me.ComboBox1.Location = New System.Drawing.Point(169, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox1.TabIndex = 29
        Me.ComboBox1.Text = "Microsoft Sans Serif"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.CheckBox5)
        Me.TabPage3.Controls.Add(Me.bUncheck)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 57)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(734, 159)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pointers & Crosshairs"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Location = New System.Drawing.Point(282, 63)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "K-Alpha-2 Pointer"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Location = New System.Drawing.Point(282, 99)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox5.TabIndex = 6
        Me.CheckBox5.Text = "Crosshairs"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'bUncheck
        '
        Me.bUncheck.BackColor = System.Drawing.Color.DimGray
        Me.bUncheck.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bUncheck.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bUncheck.ForeColor = System.Drawing.Color.White
        Me.bUncheck.Location = New System.Drawing.Point(590, 97)
        Me.bUncheck.Name = "bUncheck"
        Me.bUncheck.Size = New System.Drawing.Size(98, 33)
        Me.bUncheck.TabIndex = 8
        Me.bUncheck.Text = "Uncheck All"
        Me.bUncheck.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(282, 81)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "K-Beta Pointer"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(282, 46)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "K-Alpha-1 Pointer"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.PlotCustom)
        Me.TabPage2.Controls.Add(Me.PlotAuto)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
