Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.pDataLeft.Controls.Add(Me.di60)
        Me.pDataLeft.Controls.Add(Me.di59)
        Me.pDataLeft.Controls.Add(Me.di58)
        Me.pDataLeft.Controls.Add(Me.di57)
        Me.pDataLeft.Controls.Add(Me.di54)
        Me.pDataLeft.Controls.Add(Me.di56)
        Me.pDataLeft.Controls.Add(Me.di55)
        Me.pDataLeft.Controls.Add(Me.di53)
        Me.pDataLeft.Controls.Add(Me.di52)
        Me.pDataLeft.Controls.Add(Me.di51)
        Me.pDataLeft.Controls.Add(Me.di50)
        Me.pDataLeft.Controls.Add(Me.dc70)
        Me.pDataLeft.Controls.Add(Me.dc71)
        Me.pDataLeft.Controls.Add(Me.dc72)
        Me.pDataLeft.Controls.Add(Me.dc59)
        Me.pDataLeft.Controls.Add(Me.dc60)
        Me.pDataLeft.Controls.Add(Me.dc61)
        Me.pDataLeft.Controls.Add(Me.dc57)
        Me.pDataLeft.Controls.Add(Me.dc53)
        Me.pDataLeft.Controls.Add(Me.dc54)
        Me.pDataLeft.Controls.Add(Me.dc55)
        Me.pDataLeft.Controls.Add(Me.dc51)
        Me.pDataLeft.Controls.Add(Me.dc52)
        Me.pDataLeft.Controls.Add(Me.dc50)
        Me.pDataLeft.Controls.Add(Me.dc62)
        Me.pDataLeft.Controls.Add(Me.dc63)
        Me.pDataLeft.Controls.Add(Me.dc64)
        Me.pDataLeft.Controls.Add(Me.dc65)
        Me.pDataLeft.Controls.Add(Me.dc66)
        Me.pDataLeft.Controls.Add(Me.dc67)
        Me.pDataLeft.Controls.Add(Me.dc68)
        Me.pDataLeft.Controls.Add(Me.dc69)
        Me.pDataLeft.Controls.Add(Me.dc56)
        Me.pDataLeft.Controls.Add(Me.dc58)
        Me.pDataLeft.Controls.Add(Me.ds70)
        Me.pDataLeft.Controls.Add(Me.ds71)
        Me.pDataLeft.Controls.Add(Me.ds72)
        Me.pDataLeft.Controls.Add(Me.da70)
        Me.pDataLeft.Controls.Add(Me.da71)
        Me.pDataLeft.Controls.Add(Me.da72)
        Me.pDataLeft.Controls.Add(Me.ds59)
        Me.pDataLeft.Controls.Add(Me.ds60)
        Me.pDataLeft.Controls.Add(Me.ds61)
        Me.pDataLeft.Controls.Add(Me.ds57)
        Me.pDataLeft.Controls.Add(Me.ds53)
        Me.pDataLeft.Controls.Add(Me.ds54)
        Me.pDataLeft.Controls.Add(Me.ds55)
        Me.pDataLeft.Controls.Add(Me.ds51)
        Me.pDataLeft.Controls.Add(Me.ds52)
        Me.pDataLeft.Controls.Add(Me.ds50)
        Me.pDataLeft.Controls.Add(Me.ds62)
        Me.pDataLeft.Controls.Add(Me.ds63)
        Me.pDataLeft.Controls.Add(Me.ds64)
        Me.pDataLeft.Controls.Add(Me.ds65)
        Me.pDataLeft.Controls.Add(Me.ds66)
        Me.pDataLeft.Controls.Add(Me.ds67)
        Me.pDataLeft.Controls.Add(Me.ds68)
        Me.pDataLeft.Controls.Add(Me.ds69)
        Me.pDataLeft.Controls.Add(Me.ds56)
        Me.pDataLeft.Controls.Add(Me.ds58)
        Me.pDataLeft.Controls.Add(Me.da59)
        Me.pDataLeft.Controls.Add(Me.da60)
        Me.pDataLeft.Controls.Add(Me.da61)
        Me.pDataLeft.Controls.Add(Me.da57)
        Me.pDataLeft.Controls.Add(Me.da53)
        Me.pDataLeft.Controls.Add(Me.da54)
        Me.pDataLeft.Controls.Add(Me.da55)
        Me.pDataLeft.Controls.Add(Me.da51)
        Me.pDataLeft.Controls.Add(Me.da52)
        Me.pDataLeft.Controls.Add(Me.da50)
        Me.pDataLeft.Controls.Add(Me.da62)
        Me.pDataLeft.Controls.Add(Me.da63)
        Me.pDataLeft.Controls.Add(Me.da64)
        Me.pDataLeft.Controls.Add(Me.da65)
        Me.pDataLeft.Controls.Add(Me.da66)
        Me.pDataLeft.Controls.Add(Me.da67)
        Me.pDataLeft.Controls.Add(Me.da68)
        Me.pDataLeft.Controls.Add(Me.da69)
        Me.pDataLeft.Controls.Add(Me.da56)
        Me.pDataLeft.Controls.Add(Me.da58)
        Me.pDataLeft.Controls.Add(Me.di49)
        Me.pDataLeft.Controls.Add(Me.dc49)
        Me.pDataLeft.Controls.Add(Me.ds49)
        Me.pDataLeft.Controls.Add(Me.da49)
        Me.pDataLeft.Controls.Add(Me.Label76)
        Me.pDataLeft.Controls.Add(Me.di48)
        Me.pDataLeft.Controls.Add(Me.di47)
        Me.pDataLeft.Controls.Add(Me.di46)
        Me.pDataLeft.Controls.Add(Me.di45)
        Me.pDataLeft.Controls.Add(Me.di44)
        Me.pDataLeft.Controls.Add(Me.di43)
        Me.pDataLeft.Controls.Add(Me.di41)
        Me.pDataLeft.Controls.Add(Me.di42)
        Me.pDataLeft.Controls.Add(Me.di40)
        Me.pDataLeft.Controls.Add(Me.di39)
        Me.pDataLeft.Controls.Add(Me.di38)
        Me.pDataLeft.Controls.Add(Me.di37)
        Me.pDataLeft.Controls.Add(Me.di36)
        Me.pDataLeft.Controls.Add(Me.di35)
        Me.pDataLeft.Controls.Add(Me.di34)
        Me.pDataLeft.Controls.Add(Me.di30)
        Me.pDataLeft.Controls.Add(Me.di33)
        Me.pDataLeft.Controls.Add(Me.di32)
        Me.pDataLeft.Controls.Add(Me.di31)
        Me.pDataLeft.Controls.Add(Me.di29)
        Me.pDataLeft.Controls.Add(Me.di28)
        Me.pDataLeft.Controls.Add(Me.di27)
        Me.pDataLeft.Controls.Add(Me.di26)
        Me.pDataLeft.Controls.Add(Me.dc46)
        Me.pDataLeft.Controls.Add(Me.dc47)
        Me.pDataLeft.Controls.Add(Me.dc48)
        Me.pDataLeft.Controls.Add(Me.dc35)
        Me.pDataLeft.Controls.Add(Me.dc36)
        Me.pDataLeft.Controls.Add(Me.Dc37)
        Me.pDataLeft.Controls.Add(Me.dc33)
        Me.pDataLeft.Controls.Add(Me.dc29)
        Me.pDataLeft.Controls.Add(Me.dc30)
        Me.pDataLeft.Controls.Add(Me.dc31)
        Me.pDataLeft.Controls.Add(Me.dc27)
        Me.pDataLeft.Controls.Add(Me.dc28)
        Me.pDataLeft.Controls.Add(Me.dc26)
        Me.pDataLeft.Controls.Add(Me.dc38)
        Me.pDataLeft.Controls.Add(Me.dc39)
        Me.pDataLeft.Controls.Add(Me.dc40)
        Me.pDataLeft.Controls.Add(Me.dc41)
        Me.pDataLeft.Controls.Add(Me.dc42)
        Me.pDataLeft.Controls.Add(Me.dc43)
        Me.pDataLeft.Controls.Add(Me.dc44)
        Me.pDataLeft.Controls.Add(Me.dc45)
        Me.pDataLeft.Controls.Add(Me.dc32)
        Me.pDataLeft.Controls.Add(Me.dc34)
        Me.pDataLeft.Controls.Add(Me.ds46)
        Me.pDataLeft.Controls.Add(Me.ds47)
        Me.pDataLeft.Controls.Add(Me.ds48)
        Me.pDataLeft.Controls.Add(Me.da46)
        Me.pDataLeft.Controls.Add(Me.da47)
        Me.pDataLeft.Controls.Add(Me.da48)
        Me.pDataLeft.Controls.Add(Me.ds35)
        Me.pDataLeft.Controls.Add(Me.ds36)
        Me.pDataLeft.Controls.Add(Me.ds37)
        Me.pDataLeft.Controls.Add(Me.ds33)
        Me.pDataLeft.Controls.Add(Me.ds29)
        Me.pDataLeft.Controls.Add(Me.ds30)
        Me.pDataLeft.Controls.Add(Me.ds31)
        Me.pDataLeft.Controls.Add(Me.ds27)
        Me.pDataLeft.Controls.Add(Me.ds28)
        Me.pDataLeft.Controls.Add(Me.ds26)
        Me.pDataLeft.Controls.Add(Me.ds38)
        Me.pDataLeft.Controls.Add(Me.ds39)
        Me.pDataLeft.Controls.Add(Me.ds40)
        Me.pDataLeft.Controls.Add(Me.ds41)
        Me.pDataLeft.Controls.Add(Me.ds42)
        Me.pDataLeft.Controls.Add(Me.ds43)
        Me.pDataLeft.Controls.Add(Me.ds44)
        Me.pDataLeft.Controls.Add(Me.ds45)
        Me.pDataLeft.Controls.Add(Me.ds32)
        Me.pDataLeft.Controls.Add(Me.ds34)
        Me.pDataLeft.Controls.Add(Me.da35)
        Me.pDataLeft.Controls.Add(Me.da36)
        Me.pDataLeft.Controls.Add(Me.da37)
        Me.pDataLeft.Controls.Add(Me.da33)
        Me.pDataLeft.Controls.Add(Me.da29)
        Me.pDataLeft.Controls.Add(Me.da30)
        Me.pDataLeft.Controls.Add(Me.da31)
        Me.pDataLeft.Controls.Add(Me.da27)
        Me.pDataLeft.Controls.Add(Me.da28)
        Me.pDataLeft.Controls.Add(Me.da26)
        Me.pDataLeft.Controls.Add(Me.da38)
        Me.pDataLeft.Controls.Add(Me.da39)
        Me.pDataLeft.Controls.Add(Me.da40)
        Me.pDataLeft.Controls.Add(Me.da41)
        Me.pDataLeft.Controls.Add(Me.da42)
        Me.pDataLeft.Controls.Add(Me.da43)
        Me.pDataLeft.Controls.Add(Me.da44)
        Me.pDataLeft.Controls.Add(Me.da45)
        Me.pDataLeft.Controls.Add(Me.da32)
        Me.pDataLeft.Controls.Add(Me.da34)
        Me.pDataLeft.Controls.Add(Me.di25)
        Me.pDataLeft.Controls.Add(Me.dc25)
        Me.pDataLeft.Controls.Add(Me.ds25)
        Me.pDataLeft.Controls.Add(Me.da25)
        Me.pDataLeft.Controls.Add(Me.di24)
        Me.pDataLeft.Controls.Add(Me.di23)
        Me.pDataLeft.Controls.Add(Me.di22)
        Me.pDataLeft.Controls.Add(Me.di21)
        Me.pDataLeft.Controls.Add(Me.di20)
        Me.pDataLeft.Controls.Add(Me.di19)
        Me.pDataLeft.Controls.Add(Me.di17)
        Me.pDataLeft.Controls.Add(Me.di16)
        Me.pDataLeft.Controls.Add(Me.di18)
        Me.pDataLeft.Controls.Add(Me.di15)
        Me.pDataLeft.Controls.Add(Me.di6)
        Me.pDataLeft.Controls.Add(Me.di14)
        Me.pDataLeft.Controls.Add(Me.di13)
        Me.pDataLeft.Controls.Add(Me.di12)
        Me.pDataLeft.Controls.Add(Me.di11)
        Me.pDataLeft.Controls.Add(Me.di10)
        Me.pDataLeft.Controls.Add(Me.di9)
        Me.pDataLeft.Controls.Add(Me.di8)
        Me.pDataLeft.Controls.Add(Me.di7)
        Me.pDataLeft.Controls.Add(Me.di5)
        Me.pDataLeft.Controls.Add(Me.di4)
        Me.pDataLeft.Controls.Add(Me.di3)
        Me.pDataLeft.Controls.Add(Me.di2)
        Me.pDataLeft.Controls.Add(Me.dc22)
        Me.pDataLeft.Controls.Add(Me.dc23)
        Me.pDataLeft.Controls.Add(Me.dc24)
        Me.pDataLeft.Controls.Add(Me.dc11)
        Me.pDataLeft.Controls.Add(Me.dc12)
        Me.pDataLeft.Controls.Add(Me.dc13)
        Me.pDataLeft.Controls.Add(Me.dc9)
        Me.pDataLeft.Controls.Add(Me.dc5)
        Me.pDataLeft.Controls.Add(Me.dc6)
        Me.pDataLeft.Controls.Add(Me.dc7)
        Me.pDataLeft.Controls.Add(Me.dc3)
        Me.pDataLeft.Controls.Add(Me.dc4)
        Me.pDataLeft.Controls.Add(Me.dc2)
        Me.pDataLeft.Controls.Add(Me.dc14)
        Me.pDataLeft.Controls.Add(Me.dc15)
        Me.pDataLeft.Controls.Add(Me.dc16)
        Me.pDataLeft.Controls.Add(Me.dc17)
        Me.pDataLeft.Controls.Add(Me.dc18)
        Me.pDataLeft.Controls.Add(Me.dc19)
        Me.pDataLeft.Controls.Add(Me.dc20)
        Me.pDataLeft.Controls.Add(Me.dc21)
        Me.pDataLeft.Controls.Add(Me.dc8)
        Me.pDataLeft.Controls.Add(Me.dc10)
        Me.pDataLeft.Controls.Add(Me.ds22)
        Me.pDataLeft.Controls.Add(Me.ds23)
        Me.pDataLeft.Controls.Add(Me.ds24)
        Me.pDataLeft.Controls.Add(Me.da22)
        Me.pDataLeft.Controls.Add(Me.da23)
        Me.pDataLeft.Controls.Add(Me.da24)
        Me.pDataLeft.Controls.Add(Me.ds11)
        Me.pDataLeft.Controls.Add(Me.ds12)
        Me.pDataLeft.Controls.Add(Me.ds13)
        Me.pDataLeft.Controls.Add(Me.ds9)
        Me.pDataLeft.Controls.Add(Me.ds5)
        Me.pDataLeft.Controls.Add(Me.ds6)
        Me.pDataLeft.Controls.Add(Me.ds7)
        Me.pDataLeft.Controls.Add(Me.ds3)
        Me.pDataLeft.Controls.Add(Me.ds4)
        Me.pDataLeft.Controls.Add(Me.ds2)
        Me.pDataLeft.Controls.Add(Me.ds14)
        Me.pDataLeft.Controls.Add(Me.ds15)
        Me.pDataLeft.Controls.Add(Me.ds16)
        Me.pDataLeft.Controls.Add(Me.ds17)
        Me.pDataLeft.Controls.Add(Me.ds18)
        Me.pDataLeft.Controls.Add(Me.ds19)
        Me.pDataLeft.Controls.Add(Me.ds20)
        Me.pDataLeft.Controls.Add(Me.ds21)
        Me.pDataLeft.Controls.Add(Me.ds8)
        Me.pDataLeft.Controls.Add(Me.ds10)
        Me.pDataLeft.Controls.Add(Me.da11)
        Me.pDataLeft.Controls.Add(Me.da12)
        Me.pDataLeft.Controls.Add(Me.da13)
        Me.pDataLeft.Controls.Add(Me.da9)
        Me.pDataLeft.Controls.Add(Me.da5)
        Me.pDataLeft.Controls.Add(Me.da6)
        Me.pDataLeft.Controls.Add(Me.da7)
        Me.pDataLeft.Controls.Add(Me.da3)
        Me.pDataLeft.Controls.Add(Me.da4)
        Me.pDataLeft.Controls.Add(Me.da2)
        Me.pDataLeft.Controls.Add(Me.da14)
        Me.pDataLeft.Controls.Add(Me.da15)
        Me.pDataLeft.Controls.Add(Me.da16)
        Me.pDataLeft.Controls.Add(Me.da17)
        Me.pDataLeft.Controls.Add(Me.da18)
        Me.pDataLeft.Controls.Add(Me.da19)
        Me.pDataLeft.Controls.Add(Me.da20)
        Me.pDataLeft.Controls.Add(Me.da21)
        Me.pDataLeft.Controls.Add(Me.da8)
        Me.pDataLeft.Controls.Add(Me.da10)
        Me.pDataLeft.Controls.Add(Me.di1)
        Me.pDataLeft.Controls.Add(Me.dc1)
        Me.pDataLeft.Controls.Add(Me.ds1)
        Me.pDataLeft.Controls.Add(Me.da1)
        Me.pDataLeft.Location = New System.Drawing.Point(12, 58)
        Me.pDataLeft.Name = "pDataLeft"
        Me.pDataLeft.Size = New System.Drawing.Size(267, 267)
        Me.pDataLeft.TabIndex = 679
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label76.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label76.Location = New System.Drawing.Point(0, 1211)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(247, 1)
        Me.Label76.TabIndex = 509
        Me.Label76.Text = "Label76"
        '
        'dc44
        '
        Me.dc44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc44.Location = New System.Drawing.Point(132, 566)
        Me.dc44.Name = "dc44"
        Me.dc44.Size = New System.Drawing.Size(52, 13)
        Me.dc44.TabIndex = 466
        '
        'dc45
        '
        Me.dc45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc45.Location = New System.Drawing.Point(132, 579)
        Me.dc45.Name = "dc45"
        Me.dc45.Size = New System.Drawing.Size(52, 13)
        Me.dc45.TabIndex = 465
        '
        'dc32
        '
        Me.dc32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc32.Location = New System.Drawing.Point(132, 410)
        Me.dc32.Name = "dc32"
        Me.dc32.Size = New System.Drawing.Size(52, 13)
        Me.dc32.TabIndex = 464
        '
        'dc34
        '
        Me.dc34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc34.Location = New System.Drawing.Point(132, 436)
        Me.dc34.Name = "dc34"
        Me.dc34.Size = New System.Drawing.Size(52, 13)
        Me.dc34.TabIndex = 463
        '
        'ds46
        '
        Me.ds46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds46.Location = New System.Drawing.Point(62, 592)
        Me.ds46.Name = "ds46"
        Me.ds46.Size = New System.Drawing.Size(52, 13)
        Me.ds46.TabIndex = 462
        '
        'ds47
        '
        Me.ds47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds47.Location = New System.Drawing.Point(62, 605)
        Me.ds47.Name = "ds47"
        Me.ds47.Size = New System.Drawing.Size(52, 13)
        Me.ds47.TabIndex = 461
        '
        'ds48
        '
        Me.ds48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds48.Location = New System.Drawing.Point(62, 618)
        Me.ds48.Name = "ds48"
        Me.ds48.Size = New System.Drawing.Size(52, 13)
        Me.ds48.TabIndex = 460
        '
        'da46
        '
        Me.da46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da46.Location = New System.Drawing.Point(3, 592)
        Me.da46.Name = "da46"
        Me.da46.Size = New System.Drawing.Size(52, 13)
        Me.da46.TabIndex = 459
        '
        'da47
        '
        Me.da47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da47.Location = New System.Drawing.Point(3, 605)
        Me.da47.Name = "da47"
        Me.da47.Size = New System.Drawing.Size(52, 13)
        Me.da47.TabIndex = 458
        '
        'da48
        '
        Me.da48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da48.Location = New System.Drawing.Point(3, 618)
        Me.da48.Name = "da48"
        Me.da48.Size = New System.Drawing.Size(52, 13)
        Me.da48.TabIndex = 457
        '
        'ds35
        '
        Me.ds35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds35.Location = New System.Drawing.Point(62, 449)
        Me.ds35.Name = "ds35"
        Me.ds35.Size = New System.Drawing.Size(52, 13)
        Me.ds35.TabIndex = 456
        '
        'ds36
        '
        Me.ds36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds36.Location = New System.Drawing.Point(62, 462)
        Me.ds36.Name = "ds36"
        Me.ds36.Size = New System.Drawing.Size(52, 13)
        Me.ds36.TabIndex = 455
        '
        'ds37
        '
        Me.ds37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds37.Location = New System.Drawing.Point(62, 475)
        Me.ds37.Name = "ds37"
        Me.ds37.Size = New System.Drawing.Size(52, 13)
        Me.ds37.TabIndex = 454
        '
        'ds33
        '
        Me.ds33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds33.Location = New System.Drawing.Point(62, 423)
        Me.ds33.Name = "ds33"
        Me.ds33.Size = New System.Drawing.Size(52, 13)
        Me.ds33.TabIndex = 453
        '
        'ds29
        '
        Me.ds29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds29.Location = New System.Drawing.Point(62, 371)
        Me.ds29.Name = "ds29"
        Me.ds29.Size = New System.Drawing.Size(52, 13)
        Me.ds29.TabIndex = 452
        '
        'ds30
        '
        Me.ds30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds30.Location = New System.Drawing.Point(62, 384)
        Me.ds30.Name = "ds30"
        Me.ds30.Size = New System.Drawing.Size(52, 13)
        Me.ds30.TabIndex = 451
        '
        'ds31
        '
        Me.ds31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds31.Location = New System.Drawing.Point(62, 397)
        Me.ds31.Name = "ds31"
        Me.ds31.Size = New System.Drawing.Size(52, 13)
        Me.ds31.TabIndex = 450
        '
        'ds27
        '
        Me.ds27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds27.Location = New System.Drawing.Point(62, 345)
        Me.ds27.Name = "ds27"
        Me.ds27.Size = New System.Drawing.Size(52, 13)
        Me.ds27.TabIndex = 449
        '
        'ds28
        '
        Me.ds28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds28.Location = New System.Drawing.Point(62, 358)
        Me.ds28.Name = "ds28"
        Me.ds28.Size = New System.Drawing.Size(52, 13)
        Me.ds28.TabIndex = 448
        '
        'ds26
        '
        Me.ds26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds26.Location = New System.Drawing.Point(62, 332)
        Me.ds26.Name = "ds26"
        Me.ds26.Size = New System.Drawing.Size(52, 13)
        Me.ds26.TabIndex = 447
        '
        'ds38
        '
        Me.ds38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds38.Location = New System.Drawing.Point(62, 488)
        Me.ds38.Name = "ds38"
        Me.ds38.Size = New System.Drawing.Size(52, 13)
        Me.ds38.TabIndex = 446
        '
        'ds39
        '
        Me.ds39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds39.Location = New System.Drawing.Point(62, 501)
        Me.ds39.Name = "ds39"
        Me.ds39.Size = New System.Drawing.Size(52, 13)
        Me.ds39.TabIndex = 445
        '
        'ds40
        '
        Me.ds40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds40.Location = New System.Drawing.Point(62, 514)
        Me.ds40.Name = "ds40"
        Me.ds40.Size = New System.Drawing.Size(52, 13)
        Me.ds40.TabIndex = 444
        '
        'ds41
        '
        Me.ds41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds41.Location = New System.Drawing.Point(62, 527)
        Me.ds41.Name = "ds41"
        Me.ds41.Size = New System.Drawing.Size(52, 13)
        Me.ds41.TabIndex = 443
        '
        'ds42
        '
        Me.ds42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds42.Location = New System.Drawing.Point(62, 540)
        Me.ds42.Name = "ds42"
        Me.ds42.Size = New System.Drawing.Size(52, 13)
        Me.ds42.TabIndex = 442
        '
        'ds43
        '
        Me.ds43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds43.Location = New System.Drawing.Point(62, 553)
        Me.ds43.Name = "ds43"
        Me.ds43.Size = New System.Drawing.Size(52, 13)
        Me.ds43.TabIndex = 441
        '
        'ds44
        '
        Me.ds44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds44.Location = New System.Drawing.Point(62, 566)
        Me.ds44.Name = "ds44"
        Me.ds44.Size = New System.Drawing.Size(52, 13)
        Me.ds44.TabIndex = 440
        '
        'ds45
        '
        Me.ds45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds45.Location = New System.Drawing.Point(62, 579)
        Me.ds45.Name = "ds45"
        Me.ds45.Size = New System.Drawing.Size(52, 13)
        Me.ds45.TabIndex = 439
        '
        'ds32
        '
        Me.ds32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds32.Location = New System.Drawing.Point(62, 410)
        Me.ds32.Name = "ds32"
        Me.ds32.Size = New System.Drawing.Size(52, 13)
        Me.ds32.TabIndex = 438
        '
        'ds34
        '
        Me.ds34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds34.Location = New System.Drawing.Point(62, 436)
        Me.ds34.Name = "ds34"
        Me.ds34.Size = New System.Drawing.Size(52, 13)
        Me.ds34.TabIndex = 437
        '
        'da35
        '
        Me.da35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da35.Location = New System.Drawing.Point(3, 449)
        Me.da35.Name = "da35"
        Me.da35.Size = New System.Drawing.Size(52, 13)
        Me.da35.TabIndex = 436
        '
        'da36
        '
        Me.da36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da36.Location = New System.Drawing.Point(3, 462)
        Me.da36.Name = "da36"
        Me.da36.Size = New System.Drawing.Size(52, 13)
        Me.da36.TabIndex = 435
        '
        'da37
        '
        Me.da37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da37.Location = New System.Drawing.Point(3, 475)
        Me.da37.Name = "da37"
        Me.da37.Size = New System.Drawing.Size(52, 13)
        Me.da37.TabIndex = 434
        '
        'da33
        '
        Me.da33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da33.Location = New System.Drawing.Point(3, 423)
        Me.da33.Name = "da33"
        Me.da33.Size = New System.Drawing.Size(52, 13)
        Me.da33.TabIndex = 433
        '
        'da29
        '
        Me.da29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da29.Location = New System.Drawing.Point(3, 371)
        Me.da29.Name = "da29"
        Me.da29.Size = New System.Drawing.Size(52, 13)
        Me.da29.TabIndex = 432
        '
        'da30
        '
        Me.da30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da30.Location = New System.Drawing.Point(3, 384)
        Me.da30.Name = "da30"
        Me.da30.Size = New System.Drawing.Size(52, 13)
        Me.da30.TabIndex = 431
        '
        'da31
        '
        Me.da31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da31.Location = New System.Drawing.Point(3, 397)
        Me.da31.Name = "da31"
        Me.da31.Size = New System.Drawing.Size(52, 13)
        Me.da31.TabIndex = 430
        '
        'da27
        '
        Me.da27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da27.Location = New System.Drawing.Point(3, 345)
        Me.da27.Name = "da27"
        Me.da27.Size = New System.Drawing.Size(52, 13)
        Me.da27.TabIndex = 429
        '
        'da28
        '
        Me.da28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da28.Location = New System.Drawing.Point(3, 358)
        Me.da28.Name = "da28"
        Me.da28.Size = New System.Drawing.Size(52, 13)
        Me.da28.TabIndex = 428
        '
        'da26
        '
        Me.da26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da26.Location = New System.Drawing.Point(3, 332)
        Me.da26.Name = "da26"
        Me.da26.Size = New System.Drawing.Size(52, 13)
        Me.da26.TabIndex = 427
        '
        'da38
        '
        Me.da38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da38.Location = New System.Drawing.Point(3, 488)
        Me.da38.Name = "da38"
        Me.da38.Size = New System.Drawing.Size(52, 13)
        Me.da38.TabIndex = 426
        '
        'da39
        '
        Me.da39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da39.Location = New System.Drawing.Point(3, 501)
        Me.da39.Name = "da39"
        Me.da39.Size = New System.Drawing.Size(52, 13)
        Me.da39.TabIndex = 425
        '
        'da40
        '
        Me.da40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da40.Location = New System.Drawing.Point(3, 514)
        Me.da40.Name = "da40"
        Me.da40.Size = New System.Drawing.Size(52, 13)
        Me.da40.TabIndex = 424
        '
        'da41
        '
        Me.da41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da41.Location = New System.Drawing.Point(3, 527)
        Me.da41.Name = "da41"
        Me.da41.Size = New System.Drawing.Size(52, 13)
        Me.da41.TabIndex = 423
        '
        'da42
        '
        Me.da42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da42.Location = New System.Drawing.Point(3, 540)
        Me.da42.Name = "da42"
        Me.da42.Size = New System.Drawing.Size(52, 13)
        Me.da42.TabIndex = 422
        '
        'da43
        '
        Me.da43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da43.Location = New System.Drawing.Point(3, 553)
        Me.da43.Name = "da43"
        Me.da43.Size = New System.Drawing.Size(52, 13)
        Me.da43.TabIndex = 421
        '
        'da44
        '
        Me.da44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da44.Location = New System.Drawing.Point(3, 566)
        Me.da44.Name = "da44"
        Me.da44.Size = New System.Drawing.Size(52, 13)
        Me.da44.TabIndex = 420
        '
        'da45
        '
        Me.da45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da45.Location = New System.Drawing.Point(3, 579)
        Me.da45.Name = "da45"
        Me.da45.Size = New System.Drawing.Size(52, 13)
        Me.da45.TabIndex = 419
        '
        'da32
        '
        Me.da32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da32.Location = New System.Drawing.Point(3, 410)
        Me.da32.Name = "da32"
        Me.da32.Size = New System.Drawing.Size(52, 13)
        Me.da32.TabIndex = 418
        '
        'da34
        '
        Me.da34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da34.Location = New System.Drawing.Point(3, 436)
        Me.da34.Name = "da34"
        Me.da34.Size = New System.Drawing.Size(52, 13)
        Me.da34.TabIndex = 417
        '
        'di25
        '
        Me.di25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di25.Location = New System.Drawing.Point(188, 319)
        Me.di25.Name = "di25"
        Me.di25.Size = New System.Drawing.Size(52, 13)
        Me.di25.TabIndex = 416
        '
        'dc25
        '
        Me.dc25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc25.Location = New System.Drawing.Point(132, 319)
        Me.dc25.Name = "dc25"
        Me.dc25.Size = New System.Drawing.Size(52, 13)
        Me.dc25.TabIndex = 415
        '
        'ds25
        '
        Me.ds25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds25.Location = New System.Drawing.Point(62, 319)
        Me.ds25.Name = "ds25"
        Me.ds25.Size = New System.Drawing.Size(52, 13)
        Me.ds25.TabIndex = 414
        '
        'da25
        '
        Me.da25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da25.Location = New System.Drawing.Point(3, 319)
        Me.da25.Name = "da25"
        Me.da25.Size = New System.Drawing.Size(52, 13)
        Me.da25.TabIndex = 413
        '
        'di24
        '
        Me.di24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di24.Location = New System.Drawing.Point(188, 304)
        Me.di24.Name = "di24"
        Me.di24.Size = New System.Drawing.Size(52, 13)
        Me.di24.TabIndex = 343
        '
        'di23
        '
        Me.di23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di23.Location = New System.Drawing.Point(188, 291)
        Me.di23.Name = "di23"
        Me.di23.Size = New System.Drawing.Size(52, 13)
        Me.di23.TabIndex = 342
        '
        'di22
        '
        Me.di22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di22.Location = New System.Drawing.Point(188, 278)
        Me.di22.Name = "di22"
        Me.di22.Size = New System.Drawing.Size(52, 13)
        Me.di22.TabIndex = 341
        '
        'di21
        '
        Me.di21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di21.Location = New System.Drawing.Point(188, 265)
        Me.di21.Name = "di21"
        Me.di21.Size = New System.Drawing.Size(52, 13)
        Me.di21.TabIndex = 340
        '
        'di20
        '
        Me.di20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di20.Location = New System.Drawing.Point(188, 252)
        Me.di20.Name = "di20"
        Me.di20.Size = New System.Drawing.Size(52, 13)
        Me.di20.TabIndex = 339
        '
        'di19
        '
        Me.di19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di19.Location = New System.Drawing.Point(188, 239)
        Me.di19.Name = "di19"
        Me.di19.Size = New System.Drawing.Size(52, 13)
        Me.di19.TabIndex = 338
        '
        'di17
        '
        Me.di17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di17.Location = New System.Drawing.Point(188, 213)
        Me.di17.Name = "di17"
        Me.di17.Size = New System.Drawing.Size(52, 13)
        Me.di17.TabIndex = 335
        '
        'di16
        '
        Me.di16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di16.Location = New System.Drawing.Point(188, 200)
        Me.di16.Name = "di16"
        Me.di16.Size = New System.Drawing.Size(52, 13)
        Me.di16.TabIndex = 334
        '
        'di18
        '
        Me.di18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di18.Location = New System.Drawing.Point(188, 226)
        Me.di18.Name = "di18"
        Me.di18.Size = New System.Drawing.Size(52, 13)
        Me.di18.TabIndex = 337
        '
        'di15
        '
        Me.di15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di15.Location = New System.Drawing.Point(188, 187)
        Me.di15.Name = "di15"
        Me.di15.Size = New System.Drawing.Size(52, 13)
        Me.di15.TabIndex = 333
        '
        'di6
        '
        Me.di6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di6.Location = New System.Drawing.Point(188, 70)
        Me.di6.Name = "di6"
        Me.di6.Size = New System.Drawing.Size(52, 13)
        Me.di6.TabIndex = 324
        '
        'di14
        '
        Me.di14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di14.Location = New System.Drawing.Point(188, 174)
        Me.di14.Name = "di14"
        Me.di14.Size = New System.Drawing.Size(52, 13)
        Me.di14.TabIndex = 332
        '
        'di13
        '
        Me.di13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di13.Location = New System.Drawing.Point(188, 161)
        Me.di13.Name = "di13"
        Me.di13.Size = New System.Drawing.Size(52, 13)
        Me.di13.TabIndex = 331
        '
        'di12
        '
        Me.di12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di12.Location = New System.Drawing.Point(188, 148)
        Me.di12.Name = "di12"
        Me.di12.Size = New System.Drawing.Size(52, 13)
        Me.di12.TabIndex = 330
        '
        'di11
        '
        Me.di11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di11.Location = New System.Drawing.Point(188, 135)
        Me.di11.Name = "di11"
        Me.di11.Size = New System.Drawing.Size(52, 13)
        Me.di11.TabIndex = 329
        '
        'di10
        '
        Me.di10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di10.Location = New System.Drawing.Point(188, 122)
        Me.di10.Name = "di10"
        Me.di10.Size = New System.Drawing.Size(52, 13)
        Me.di10.TabIndex = 328
        '
        'di9
        '
        Me.di9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di9.Location = New System.Drawing.Point(188, 109)
        Me.di9.Name = "di9"
        Me.di9.Size = New System.Drawing.Size(52, 13)
        Me.di9.TabIndex = 327
        '
        'di8
        '
        Me.di8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di8.Location = New System.Drawing.Point(188, 96)
        Me.di8.Name = "di8"
        Me.di8.Size = New System.Drawing.Size(52, 13)
        Me.di8.TabIndex = 326
        '
        'di7
        '
        Me.di7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di7.Location = New System.Drawing.Point(188, 83)
        Me.di7.Name = "di7"
        Me.di7.Size = New System.Drawing.Size(52, 13)
        Me.di7.TabIndex = 325
        '
        'di5
        '
        Me.di5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di5.Location = New System.Drawing.Point(188, 57)
        Me.di5.Name = "di5"
        Me.di5.Size = New System.Drawing.Size(52, 13)
        Me.di5.TabIndex = 322
        '
        'di4
        '
        Me.di4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di4.Location = New System.Drawing.Point(188, 44)
        Me.di4.Name = "di4"
        Me.di4.Size = New System.Drawing.Size(52, 13)
        Me.di4.TabIndex = 321
        '
        'di3
        '
        Me.di3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di3.Location = New System.Drawing.Point(188, 31)
        Me.di3.Name = "di3"
        Me.di3.Size = New System.Drawing.Size(52, 13)
        Me.di3.TabIndex = 320
        '
        'di2
        '
        Me.di2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di2.Location = New System.Drawing.Point(188, 18)
        Me.di2.Name = "di2"
        Me.di2.Size = New System.Drawing.Size(52, 13)
        Me.di2.TabIndex = 319
        '
        'dc22
        '
        Me.dc22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc22.Location = New System.Drawing.Point(132, 278)
        Me.dc22.Name = "dc22"
        Me.dc22.Size = New System.Drawing.Size(52, 13)
        Me.dc22.TabIndex = 318
        '
        'dc23
        '
        Me.dc23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc23.Location = New System.Drawing.Point(132, 291)
        Me.dc23.Name = "dc23"
        Me.dc23.Size = New System.Drawing.Size(52, 13)
        Me.dc23.TabIndex = 317
        '
        'dc24
        '
        Me.dc24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc24.Location = New System.Drawing.Point(132, 304)
        Me.dc24.Name = "dc24"
        Me.dc24.Size = New System.Drawing.Size(52, 13)
        Me.dc24.TabIndex = 316
        '
        'dc11
        '
        Me.dc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc11.Location = New System.Drawing.Point(132, 135)
        Me.dc11.Name = "dc11"
        Me.dc11.Size = New System.Drawing.Size(52, 13)
        Me.dc11.TabIndex = 315
        '
        'dc12
        '
        Me.dc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc12.Location = New System.Drawing.Point(132, 148)
        Me.dc12.Name = "dc12"
        Me.dc12.Size = New System.Drawing.Size(52, 13)
        Me.dc12.TabIndex = 314
        '
        'dc13
        '
        Me.dc13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc13.Location = New System.Drawing.Point(132, 161)
        Me.dc13.Name = "dc13"
        Me.dc13.Size = New System.Drawing.Size(52, 13)
        Me.dc13.TabIndex = 313
        '
        'dc9
        '
        Me.dc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc9.Location = New System.Drawing.Point(132, 109)
        Me.dc9.Name = "dc9"
        Me.dc9.Size = New System.Drawing.Size(52, 13)
        Me.dc9.TabIndex = 312
        '
        'dc5
        '
        Me.dc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc5.Location = New System.Drawing.Point(132, 57)
        Me.dc5.Name = "dc5"
        Me.dc5.Size = New System.Drawing.Size(52, 13)
        Me.dc5.TabIndex = 311
        '
        'dc6
        '
        Me.dc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc6.Location = New System.Drawing.Point(132, 70)
        Me.dc6.Name = "dc6"
        Me.dc6.Size = New System.Drawing.Size(52, 13)
        Me.dc6.TabIndex = 310
        '
        'dc7
        '
        Me.dc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc7.Location = New System.Drawing.Point(132, 83)
        Me.dc7.Name = "dc7"
        Me.dc7.Size = New System.Drawing.Size(52, 13)
        Me.dc7.TabIndex = 309
        '
        'dc3
        '
        Me.dc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc3.Location = New System.Drawing.Point(132, 31)
        Me.dc3.Name = "dc3"
        Me.dc3.Size = New System.Drawing.Size(52, 13)
        Me.dc3.TabIndex = 308
        '
        'dc4
        '
        Me.dc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc4.Location = New System.Drawing.Point(132, 44)
        Me.dc4.Name = "dc4"
        Me.dc4.Size = New System.Drawing.Size(52, 13)
        Me.dc4.TabIndex = 307
        '
        'dc2
        '
        Me.dc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc2.Location = New System.Drawing.Point(132, 18)
        Me.dc2.Name = "dc2"
        Me.dc2.Size = New System.Drawing.Size(52, 13)
        Me.dc2.TabIndex = 306
        '
        'dc14
        '
        Me.dc14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc14.Location = New System.Drawing.Point(132, 174)
        Me.dc14.Name = "dc14"
        Me.dc14.Size = New System.Drawing.Size(52, 13)
        Me.dc14.TabIndex = 305
        '
        'dc15
        '
        Me.dc15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc15.Location = New System.Drawing.Point(132, 187)
    End Sub

End Class
