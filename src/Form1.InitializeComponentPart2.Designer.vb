Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.da71.Size = New System.Drawing.Size(52, 13)
        Me.da71.TabIndex = 555
        'da72
        '
        Me.da72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da72.Location = New System.Drawing.Point(3, 932)
        Me.da72.Name = "da72"
        Me.da72.Size = New System.Drawing.Size(52, 13)
        Me.da72.TabIndex = 554
        'ds59
        '
        Me.ds59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds59.Location = New System.Drawing.Point(62, 763)
        Me.ds59.Name = "ds59"
        Me.ds59.Size = New System.Drawing.Size(52, 13)
        Me.ds59.TabIndex = 553
        'ds60
        '
        Me.ds60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds60.Location = New System.Drawing.Point(62, 776)
        Me.ds60.Name = "ds60"
        Me.ds60.Size = New System.Drawing.Size(52, 13)
        Me.ds60.TabIndex = 552
        'ds61
        '
        Me.ds61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds61.Location = New System.Drawing.Point(62, 789)
        Me.ds61.Name = "ds61"
        Me.ds61.Size = New System.Drawing.Size(52, 13)
        Me.ds61.TabIndex = 551
        'ds57
        '
        Me.ds57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds57.Location = New System.Drawing.Point(62, 737)
        Me.ds57.Name = "ds57"
        Me.ds57.Size = New System.Drawing.Size(52, 13)
        Me.ds57.TabIndex = 550
        'ds53
        '
        Me.ds53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds53.Location = New System.Drawing.Point(62, 685)
        Me.ds53.Name = "ds53"
        Me.ds53.Size = New System.Drawing.Size(52, 13)
        Me.ds53.TabIndex = 549
        'ds54
        '
        Me.ds54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds54.Location = New System.Drawing.Point(62, 698)
        Me.ds54.Name = "ds54"
        Me.ds54.Size = New System.Drawing.Size(52, 13)
        Me.ds54.TabIndex = 548
        'ds55
        '
        Me.ds55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds55.Location = New System.Drawing.Point(62, 711)
        Me.ds55.Name = "ds55"
        Me.ds55.Size = New System.Drawing.Size(52, 13)
        Me.ds55.TabIndex = 547
        'ds51
        '
        Me.ds51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds51.Location = New System.Drawing.Point(62, 659)
        Me.ds51.Name = "ds51"
        Me.ds51.Size = New System.Drawing.Size(52, 13)
        Me.ds51.TabIndex = 546
        'ds52
        '
        Me.ds52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds52.Location = New System.Drawing.Point(62, 672)
        Me.ds52.Name = "ds52"
        Me.ds52.Size = New System.Drawing.Size(52, 13)
        Me.ds52.TabIndex = 545
        'ds50
        '
        Me.ds50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds50.Location = New System.Drawing.Point(62, 646)
        Me.ds50.Name = "ds50"
        Me.ds50.Size = New System.Drawing.Size(52, 13)
        Me.ds50.TabIndex = 544
        'ds62
        '
        Me.ds62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds62.Location = New System.Drawing.Point(62, 802)
        Me.ds62.Name = "ds62"
        Me.ds62.Size = New System.Drawing.Size(52, 13)
        Me.ds62.TabIndex = 543
        'ds63
        '
        Me.ds63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds63.Location = New System.Drawing.Point(62, 815)
        Me.ds63.Name = "ds63"
        Me.ds63.Size = New System.Drawing.Size(52, 13)
        Me.ds63.TabIndex = 542
        'ds64
        '
        Me.ds64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds64.Location = New System.Drawing.Point(62, 828)
        Me.ds64.Name = "ds64"
        Me.ds64.Size = New System.Drawing.Size(52, 13)
        Me.ds64.TabIndex = 541
        'ds65
        '
        Me.ds65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds65.Location = New System.Drawing.Point(62, 841)
        Me.ds65.Name = "ds65"
        Me.ds65.Size = New System.Drawing.Size(52, 13)
        Me.ds65.TabIndex = 540
        'ds66
        '
        Me.ds66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds66.Location = New System.Drawing.Point(62, 854)
        Me.ds66.Name = "ds66"
        Me.ds66.Size = New System.Drawing.Size(52, 13)
        Me.ds66.TabIndex = 539
        'ds67
        '
        Me.ds67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds67.Location = New System.Drawing.Point(62, 867)
        Me.ds67.Name = "ds67"
        Me.ds67.Size = New System.Drawing.Size(52, 13)
        Me.ds67.TabIndex = 538
        'ds68
        '
        Me.ds68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds68.Location = New System.Drawing.Point(62, 880)
        Me.ds68.Name = "ds68"
        Me.ds68.Size = New System.Drawing.Size(52, 13)
        Me.ds68.TabIndex = 537
        'ds69
        '
        Me.ds69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds69.Location = New System.Drawing.Point(62, 893)
        Me.ds69.Name = "ds69"
        Me.ds69.Size = New System.Drawing.Size(52, 13)
        Me.ds69.TabIndex = 536
        'ds56
        '
        Me.ds56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds56.Location = New System.Drawing.Point(62, 724)
        Me.ds56.Name = "ds56"
        Me.ds56.Size = New System.Drawing.Size(52, 13)
        Me.ds56.TabIndex = 535
        'ds58
        '
        Me.ds58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds58.Location = New System.Drawing.Point(62, 750)
        Me.ds58.Name = "ds58"
        Me.ds58.Size = New System.Drawing.Size(52, 13)
        Me.ds58.TabIndex = 534
        'da59
        '
        Me.da59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da59.Location = New System.Drawing.Point(3, 763)
        Me.da59.Name = "da59"
        Me.da59.Size = New System.Drawing.Size(52, 13)
        Me.da59.TabIndex = 533
        'da60
        '
        Me.da60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da60.Location = New System.Drawing.Point(3, 776)
        Me.da60.Name = "da60"
        Me.da60.Size = New System.Drawing.Size(52, 13)
        Me.da60.TabIndex = 532
        'da61
        '
        Me.da61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da61.Location = New System.Drawing.Point(3, 789)
        Me.da61.Name = "da61"
        Me.da61.Size = New System.Drawing.Size(52, 13)
        Me.da61.TabIndex = 531
        'da57
        '
        Me.da57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da57.Location = New System.Drawing.Point(3, 737)
        Me.da57.Name = "da57"
        Me.da57.Size = New System.Drawing.Size(52, 13)
        Me.da57.TabIndex = 530
        'da53
        '
        Me.da53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da53.Location = New System.Drawing.Point(3, 685)
        Me.da53.Name = "da53"
        Me.da53.Size = New System.Drawing.Size(52, 13)
        Me.da53.TabIndex = 529
        'da54
        '
        Me.da54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da54.Location = New System.Drawing.Point(3, 698)
        Me.da54.Name = "da54"
        Me.da54.Size = New System.Drawing.Size(52, 13)
        Me.da54.TabIndex = 528
        'da55
        '
        Me.da55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da55.Location = New System.Drawing.Point(3, 711)
        Me.da55.Name = "da55"
        Me.da55.Size = New System.Drawing.Size(52, 13)
        Me.da55.TabIndex = 527
        'da51
        '
        Me.da51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da51.Location = New System.Drawing.Point(3, 659)
        Me.da51.Name = "da51"
        Me.da51.Size = New System.Drawing.Size(52, 13)
        Me.da51.TabIndex = 526
        'da52
        '
        Me.da52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da52.Location = New System.Drawing.Point(3, 672)
        Me.da52.Name = "da52"
        Me.da52.Size = New System.Drawing.Size(52, 13)
        Me.da52.TabIndex = 525
        'da50
        '
        Me.da50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da50.Location = New System.Drawing.Point(3, 646)
        Me.da50.Name = "da50"
        Me.da50.Size = New System.Drawing.Size(52, 13)
        Me.da50.TabIndex = 524
        'da62
        '
        Me.da62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da62.Location = New System.Drawing.Point(3, 802)
        Me.da62.Name = "da62"
        Me.da62.Size = New System.Drawing.Size(52, 13)
        Me.da62.TabIndex = 523
        'da63
        '
        Me.da63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da63.Location = New System.Drawing.Point(3, 815)
        Me.da63.Name = "da63"
        Me.da63.Size = New System.Drawing.Size(52, 13)
        Me.da63.TabIndex = 522
        'da64
        '
        Me.da64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da64.Location = New System.Drawing.Point(3, 828)
        Me.da64.Name = "da64"
        Me.da64.Size = New System.Drawing.Size(52, 13)
        Me.da64.TabIndex = 521
        'da65
        '
        Me.da65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da65.Location = New System.Drawing.Point(3, 841)
        Me.da65.Name = "da65"
        Me.da65.Size = New System.Drawing.Size(52, 13)
        Me.da65.TabIndex = 520
        'da66
        '
        Me.da66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da66.Location = New System.Drawing.Point(3, 854)
        Me.da66.Name = "da66"
        Me.da66.Size = New System.Drawing.Size(52, 13)
        Me.da66.TabIndex = 519
        'da67
        '
        Me.da67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da67.Location = New System.Drawing.Point(3, 867)
        Me.da67.Name = "da67"
        Me.da67.Size = New System.Drawing.Size(52, 13)
        Me.da67.TabIndex = 518
        'da68
        '
        Me.da68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da68.Location = New System.Drawing.Point(3, 880)
        Me.da68.Name = "da68"
        Me.da68.Size = New System.Drawing.Size(52, 13)
        Me.da68.TabIndex = 517
        'da69
        '
        Me.da69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da69.Location = New System.Drawing.Point(3, 893)
        Me.da69.Name = "da69"
        Me.da69.Size = New System.Drawing.Size(52, 13)
        Me.da69.TabIndex = 516
        'da56
        '
        Me.da56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da56.Location = New System.Drawing.Point(3, 724)
        Me.da56.Name = "da56"
        Me.da56.Size = New System.Drawing.Size(52, 13)
        Me.da56.TabIndex = 515
        'da58
        '
        Me.da58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da58.Location = New System.Drawing.Point(3, 750)
        Me.da58.Name = "da58"
        Me.da58.Size = New System.Drawing.Size(52, 13)
        Me.da58.TabIndex = 514
        'di49
        '
        Me.di49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di49.Location = New System.Drawing.Point(188, 633)
        Me.di49.Name = "di49"
        Me.di49.Size = New System.Drawing.Size(52, 13)
        Me.di49.TabIndex = 513
        'dc49
        '
        Me.dc49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc49.Location = New System.Drawing.Point(132, 633)
        Me.dc49.Name = "dc49"
        Me.dc49.Size = New System.Drawing.Size(52, 13)
        Me.dc49.TabIndex = 512
        'ds49
        '
        Me.ds49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds49.Location = New System.Drawing.Point(62, 633)
        Me.ds49.Name = "ds49"
        Me.ds49.Size = New System.Drawing.Size(52, 13)
        Me.ds49.TabIndex = 511
        'da49
        '
        Me.da49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da49.Location = New System.Drawing.Point(3, 633)
        Me.da49.Name = "da49"
        Me.da49.Size = New System.Drawing.Size(52, 13)
        Me.da49.TabIndex = 510
        'di48
        '
        Me.di48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di48.Location = New System.Drawing.Point(188, 618)
        Me.di48.Name = "di48"
        Me.di48.Size = New System.Drawing.Size(52, 13)
        Me.di48.TabIndex = 508
        'di47
        '
        Me.di47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di47.Location = New System.Drawing.Point(188, 605)
        Me.di47.Name = "di47"
        Me.di47.Size = New System.Drawing.Size(52, 13)
        Me.di47.TabIndex = 507
        'di46
        '
        Me.di46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di46.Location = New System.Drawing.Point(188, 592)
        Me.di46.Name = "di46"
        Me.di46.Size = New System.Drawing.Size(52, 13)
        Me.di46.TabIndex = 506
        'di45
        '
        Me.di45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di45.Location = New System.Drawing.Point(188, 579)
        Me.di45.Name = "di45"
        Me.di45.Size = New System.Drawing.Size(52, 13)
        Me.di45.TabIndex = 505
        'di44
        '
        Me.di44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di44.Location = New System.Drawing.Point(188, 566)
        Me.di44.Name = "di44"
        Me.di44.Size = New System.Drawing.Size(52, 13)
        Me.di44.TabIndex = 504
        'di43
        '
        Me.di43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di43.Location = New System.Drawing.Point(188, 553)
        Me.di43.Name = "di43"
        Me.di43.Size = New System.Drawing.Size(52, 13)
        Me.di43.TabIndex = 503
        'di41
        '
        Me.di41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di41.Location = New System.Drawing.Point(188, 527)
        Me.di41.Name = "di41"
        Me.di41.Size = New System.Drawing.Size(52, 13)
        Me.di41.TabIndex = 501
        'di42
        '
        Me.di42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di42.Location = New System.Drawing.Point(188, 540)
        Me.di42.Name = "di42"
        Me.di42.Size = New System.Drawing.Size(52, 13)
        Me.di42.TabIndex = 502
        'di40
        '
        Me.di40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di40.Location = New System.Drawing.Point(188, 514)
        Me.di40.Name = "di40"
        Me.di40.Size = New System.Drawing.Size(52, 13)
        Me.di40.TabIndex = 500
        'di39
        '
        Me.di39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di39.Location = New System.Drawing.Point(188, 501)
        Me.di39.Name = "di39"
        Me.di39.Size = New System.Drawing.Size(52, 13)
        Me.di39.TabIndex = 499
        'di38
        '
        Me.di38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di38.Location = New System.Drawing.Point(188, 488)
        Me.di38.Name = "di38"
        Me.di38.Size = New System.Drawing.Size(52, 13)
        Me.di38.TabIndex = 498
        'di37
        '
        Me.di37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di37.Location = New System.Drawing.Point(188, 475)
        Me.di37.Name = "di37"
        Me.di37.Size = New System.Drawing.Size(52, 13)
        Me.di37.TabIndex = 497
        'di36
        '
        Me.di36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di36.Location = New System.Drawing.Point(188, 462)
        Me.di36.Name = "di36"
        Me.di36.Size = New System.Drawing.Size(52, 13)
        Me.di36.TabIndex = 496
        'di35
        '
        Me.di35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di35.Location = New System.Drawing.Point(188, 449)
        Me.di35.Name = "di35"
        Me.di35.Size = New System.Drawing.Size(52, 13)
        Me.di35.TabIndex = 495
        'di34
        '
        Me.di34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di34.Location = New System.Drawing.Point(188, 436)
        Me.di34.Name = "di34"
        Me.di34.Size = New System.Drawing.Size(52, 13)
        Me.di34.TabIndex = 494
        'di30
        '
        Me.di30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di30.Location = New System.Drawing.Point(191, 384)
        Me.di30.Name = "di30"
        Me.di30.Size = New System.Drawing.Size(52, 13)
        Me.di30.TabIndex = 490
        'di33
        '
        Me.di33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di33.Location = New System.Drawing.Point(188, 423)
        Me.di33.Name = "di33"
        Me.di33.Size = New System.Drawing.Size(52, 13)
        Me.di33.TabIndex = 493
        'di32
        '
        Me.di32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di32.Location = New System.Drawing.Point(188, 410)
        Me.di32.Name = "di32"
        Me.di32.Size = New System.Drawing.Size(52, 13)
        Me.di32.TabIndex = 492
        'di31
        '
        Me.di31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di31.Location = New System.Drawing.Point(188, 397)
        Me.di31.Name = "di31"
        Me.di31.Size = New System.Drawing.Size(52, 13)
        Me.di31.TabIndex = 491
        'di29
        '
        Me.di29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di29.Location = New System.Drawing.Point(188, 371)
        Me.di29.Name = "di29"
        Me.di29.Size = New System.Drawing.Size(52, 13)
        Me.di29.TabIndex = 489
        'di28
        '
        Me.di28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di28.Location = New System.Drawing.Point(188, 358)
        Me.di28.Name = "di28"
        Me.di28.Size = New System.Drawing.Size(52, 13)
        Me.di28.TabIndex = 488
        'di27
        '
        Me.di27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di27.Location = New System.Drawing.Point(188, 345)
        Me.di27.Name = "di27"
        Me.di27.Size = New System.Drawing.Size(52, 13)
        Me.di27.TabIndex = 487
        'di26
        '
        Me.di26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di26.Location = New System.Drawing.Point(188, 332)
        Me.di26.Name = "di26"
        Me.di26.Size = New System.Drawing.Size(52, 13)
        Me.di26.TabIndex = 486
        'dc46
        '
        Me.dc46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc46.Location = New System.Drawing.Point(132, 592)
        Me.dc46.Name = "dc46"
        Me.dc46.Size = New System.Drawing.Size(52, 13)
        Me.dc46.TabIndex = 485
        'dc47
        '
        Me.dc47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc47.Location = New System.Drawing.Point(132, 605)
        Me.dc47.Name = "dc47"
        Me.dc47.Size = New System.Drawing.Size(52, 13)
        Me.dc47.TabIndex = 484
        'dc48
        '
        Me.dc48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc48.Location = New System.Drawing.Point(132, 618)
        Me.dc48.Name = "dc48"
        Me.dc48.Size = New System.Drawing.Size(52, 13)
        Me.dc48.TabIndex = 483
        'dc35
        '
        Me.dc35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc35.Location = New System.Drawing.Point(132, 449)
        Me.dc35.Name = "dc35"
        Me.dc35.Size = New System.Drawing.Size(52, 13)
        Me.dc35.TabIndex = 482
        'dc36
        '
        Me.dc36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc36.Location = New System.Drawing.Point(132, 462)
        Me.dc36.Name = "dc36"
        Me.dc36.Size = New System.Drawing.Size(52, 13)
        Me.dc36.TabIndex = 481
        'Dc37
        '
        Me.Dc37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dc37.Location = New System.Drawing.Point(132, 475)
        Me.Dc37.Name = "Dc37"
        Me.Dc37.Size = New System.Drawing.Size(52, 13)
        Me.Dc37.TabIndex = 480
        'dc33
        '
        Me.dc33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc33.Location = New System.Drawing.Point(132, 423)
        Me.dc33.Name = "dc33"
        Me.dc33.Size = New System.Drawing.Size(52, 13)
        Me.dc33.TabIndex = 479
        'dc29
        '
        Me.dc29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc29.Location = New System.Drawing.Point(132, 371)
        Me.dc29.Name = "dc29"
        Me.dc29.Size = New System.Drawing.Size(52, 13)
        Me.dc29.TabIndex = 478
        'dc30
        '
        Me.dc30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc30.Location = New System.Drawing.Point(132, 384)
        Me.dc30.Name = "dc30"
        Me.dc30.Size = New System.Drawing.Size(52, 13)
        Me.dc30.TabIndex = 477
        'dc31
        '
        Me.dc31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc31.Location = New System.Drawing.Point(132, 397)
        Me.dc31.Name = "dc31"
        Me.dc31.Size = New System.Drawing.Size(52, 13)
        Me.dc31.TabIndex = 476
        'dc27
        '
        Me.dc27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc27.Location = New System.Drawing.Point(132, 345)
        Me.dc27.Name = "dc27"
        Me.dc27.Size = New System.Drawing.Size(52, 13)
        Me.dc27.TabIndex = 475
        'dc28
        '
        Me.dc28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc28.Location = New System.Drawing.Point(132, 358)
        Me.dc28.Name = "dc28"
        Me.dc28.Size = New System.Drawing.Size(52, 13)
        Me.dc28.TabIndex = 474
        'dc26
        '
        Me.dc26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc26.Location = New System.Drawing.Point(132, 332)
        Me.dc26.Name = "dc26"
        Me.dc26.Size = New System.Drawing.Size(52, 13)
        Me.dc26.TabIndex = 473
        'dc38
        '
        Me.dc38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc38.Location = New System.Drawing.Point(132, 488)
        Me.dc38.Name = "dc38"
        Me.dc38.Size = New System.Drawing.Size(52, 13)
        Me.dc38.TabIndex = 472
        'tFileName
        '
        Me.tFileName.BackColor = System.Drawing.Color.Moccasin
        Me.tFileName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tFileName.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tFileName.ForeColor = System.Drawing.Color.Black
        Me.tFileName.Location = New System.Drawing.Point(201, 189)
        Me.tFileName.Margin = New System.Windows.Forms.Padding(0)
        Me.tFileName.Multiline = True
        Me.tFileName.Name = "tFileName"
        Me.tFileName.Size = New System.Drawing.Size(253, 18)
        Me.tFileName.TabIndex = 796
        Me.tFileName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tFileName, "Click to edit")
        '
        'tDateTime
        '
        Me.tDateTime.BackColor = System.Drawing.Color.Moccasin
        Me.tDateTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tDateTime.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDateTime.ForeColor = System.Drawing.Color.Black
        Me.tDateTime.Location = New System.Drawing.Point(201, 169)
        Me.tDateTime.Multiline = True
        Me.tDateTime.Name = "tDateTime"
        Me.tDateTime.Size = New System.Drawing.Size(253, 18)
        Me.tDateTime.TabIndex = 707
        Me.tDateTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tDateTime, "Click to edit")
        '
        'tSample
        '
        Me.tSample.BackColor = System.Drawing.Color.Moccasin
        Me.tSample.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tSample.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSample.ForeColor = System.Drawing.Color.Black
        Me.tSample.Location = New System.Drawing.Point(201, 149)
        Me.tSample.Margin = New System.Windows.Forms.Padding(0)
        Me.tSample.Multiline = True
        Me.tSample.Name = "tSample"
        Me.tSample.Size = New System.Drawing.Size(253, 18)
        Me.tSample.TabIndex = 706
        Me.tSample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tSample, "Click to edit")
        '
        'tInCharge
        '
        Me.tInCharge.BackColor = System.Drawing.Color.Moccasin
        Me.tInCharge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tInCharge.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tInCharge.ForeColor = System.Drawing.Color.Black
        Me.tInCharge.Location = New System.Drawing.Point(201, 389)
        Me.tInCharge.Margin = New System.Windows.Forms.Padding(0)
        Me.tInCharge.Multiline = True
        Me.tInCharge.Name = "tInCharge"
        Me.tInCharge.Size = New System.Drawing.Size(253, 18)
        Me.tInCharge.TabIndex = 812
        Me.tInCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tInCharge, "Click to edit")
        '
        'tRemarks
        '
        Me.tRemarks.BackColor = System.Drawing.Color.Moccasin
        Me.tRemarks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tRemarks.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tRemarks.ForeColor = System.Drawing.Color.Black
        Me.tRemarks.Location = New System.Drawing.Point(201, 409)
        Me.tRemarks.Multiline = True
        Me.tRemarks.Name = "tRemarks"
        Me.tRemarks.Size = New System.Drawing.Size(253, 18)
        Me.tRemarks.TabIndex = 805
        Me.tRemarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tRemarks, "Click to edit")
        '
        'tOperator
        '
        Me.tOperator.BackColor = System.Drawing.Color.Moccasin
        Me.tOperator.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tOperator.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tOperator.ForeColor = System.Drawing.Color.Black
        Me.tOperator.Location = New System.Drawing.Point(201, 369)
        Me.tOperator.Multiline = True
        Me.tOperator.Name = "tOperator"
        Me.tOperator.Size = New System.Drawing.Size(253, 18)
        Me.tOperator.TabIndex = 804
        Me.tOperator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tOperator, "Click to edit")
        '
        'tHVmA
        '
        Me.tHVmA.BackColor = System.Drawing.Color.Moccasin
        Me.tHVmA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tHVmA.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHVmA.ForeColor = System.Drawing.Color.Black
        Me.tHVmA.Location = New System.Drawing.Point(201, 309)
        Me.tHVmA.Multiline = True
        Me.tHVmA.Name = "tHVmA"
        Me.tHVmA.Size = New System.Drawing.Size(253, 18)
        Me.tHVmA.TabIndex = 801
        Me.tHVmA.Text = "40 / 35"
        Me.tHVmA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tHVmA, "Click to edit")
        '
        'tSource
        '
        Me.tSource.BackColor = System.Drawing.Color.Moccasin
        Me.tSource.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tSource.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSource.ForeColor = System.Drawing.Color.Black
        Me.tSource.Location = New System.Drawing.Point(201, 289)
        Me.tSource.Multiline = True
        Me.tSource.Name = "tSource"
        Me.tSource.Size = New System.Drawing.Size(253, 18)
        Me.tSource.TabIndex = 800
        Me.tSource.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tSource, "Click to edit")
        '
        'dc39
        '
        Me.dc39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc39.Location = New System.Drawing.Point(132, 501)
        Me.dc39.Name = "dc39"
        Me.dc39.Size = New System.Drawing.Size(52, 13)
        Me.dc39.TabIndex = 471
        'dc40
        '
        Me.dc40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc40.Location = New System.Drawing.Point(132, 514)
        Me.dc40.Name = "dc40"
        Me.dc40.Size = New System.Drawing.Size(52, 13)
        Me.dc40.TabIndex = 470
        'dc41
        '
        Me.dc41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc41.Location = New System.Drawing.Point(132, 527)
        Me.dc41.Name = "dc41"
        Me.dc41.Size = New System.Drawing.Size(52, 13)
        Me.dc41.TabIndex = 469
        'dc42
        '
        Me.dc42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc42.Location = New System.Drawing.Point(132, 540)
        Me.dc42.Name = "dc42"
        Me.dc42.Size = New System.Drawing.Size(52, 13)
        Me.dc42.TabIndex = 468
        'YL9
        '
        Me.YL9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL9.Location = New System.Drawing.Point(-1, 108)
        Me.YL9.Name = "YL9"
        Me.YL9.Size = New System.Drawing.Size(50, 13)
        Me.YL9.TabIndex = 602
        Me.YL9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'YL8
        '
        Me.YL8.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL8.Location = New System.Drawing.Point(-1, 144)
        Me.YL8.Name = "YL8"
        Me.YL8.Size = New System.Drawing.Size(50, 13)
        Me.YL8.TabIndex = 602
        Me.YL8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'YL7
        '
        Me.YL7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL7.Location = New System.Drawing.Point(-1, 180)
        Me.YL7.Name = "YL7"
        Me.YL7.Size = New System.Drawing.Size(50, 13)
        Me.YL7.TabIndex = 602
        Me.YL7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'YL6
        '
        Me.YL6.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL6.Location = New System.Drawing.Point(-1, 216)
        Me.YL6.Name = "YL6"
        Me.YL6.Size = New System.Drawing.Size(50, 13)
        Me.YL6.TabIndex = 602
        Me.YL6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'dc43
        '
        Me.dc43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc43.Location = New System.Drawing.Point(132, 553)
        Me.dc43.Name = "dc43"
        Me.dc43.Size = New System.Drawing.Size(52, 13)
        Me.dc43.TabIndex = 467
        'YR2
        '
        Me.YR2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR2.Location = New System.Drawing.Point(692, 360)
        Me.YR2.Name = "YR2"
        Me.YR2.Size = New System.Drawing.Size(50, 13)
        Me.YR2.TabIndex = 603
        Me.YR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'YR1
        '
        Me.YR1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR1.Location = New System.Drawing.Point(692, 394)
        Me.YR1.Name = "YR1"
        Me.YR1.Size = New System.Drawing.Size(50, 13)
        Me.YR1.TabIndex = 603
        Me.YR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'YL10
        '
        Me.YL10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL10.Location = New System.Drawing.Point(-1, 72)
        Me.YL10.Name = "YL10"
        Me.YL10.Size = New System.Drawing.Size(50, 13)
        Me.YL10.TabIndex = 603
        Me.YL10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'YL5
        '
        Me.YL5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL5.Location = New System.Drawing.Point(-1, 252)
        Me.YL5.Name = "YL5"
        Me.YL5.Size = New System.Drawing.Size(50, 13)
        Me.YL5.TabIndex = 602
        Me.YL5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'YL4
        '
        Me.YL4.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YL4.Location = New System.Drawing.Point(-1, 288)
        Me.YL4.Name = "YL4"
        Me.YL4.Size = New System.Drawing.Size(50, 13)
        Me.YL4.TabIndex = 602
        Me.YL4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lFileName
        '
        Me.lFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFileName.ForeColor = System.Drawing.Color.Black
        Me.lFileName.Location = New System.Drawing.Point(75, 189)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(125, 16)
        Me.lFileName.TabIndex = 797
        Me.lFileName.Text = "File Name"
        Me.lFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Raw Data Files|*.dat|Smoothing Data Files|*.smo|BaseLine Data Files|*.bas|XML Fi" & _
    "les|*.xml"
        '
        'lStepTime
        '
        Me.lStepTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStepTime.ForeColor = System.Drawing.Color.Black
        Me.lStepTime.Location = New System.Drawing.Point(38, 269)
        Me.lStepTime.Name = "lStepTime"
        Me.lStepTime.Size = New System.Drawing.Size(160, 16)
        Me.lStepTime.TabIndex = 777
        Me.lStepTime.Text = "Step Time"
        Me.lStepTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lStepSize
        '
        Me.lStepSize.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStepSize.ForeColor = System.Drawing.Color.Black
        Me.lStepSize.Location = New System.Drawing.Point(75, 249)
        Me.lStepSize.Name = "lStepSize"
        Me.lStepSize.Size = New System.Drawing.Size(125, 16)
        Me.lStepSize.TabIndex = 776
        Me.lStepSize.Text = "Step Size"
        Me.lStepSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lStopAngle
        '
        Me.lStopAngle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStopAngle.ForeColor = System.Drawing.Color.Black
        Me.lStopAngle.Location = New System.Drawing.Point(75, 229)
        Me.lStopAngle.Name = "lStopAngle"
        Me.lStopAngle.Size = New System.Drawing.Size(125, 16)
        Me.lStopAngle.TabIndex = 775
        Me.lStopAngle.Text = "Stop Angle"
        Me.lStopAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lStartAngle
        '
        Me.lStartAngle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStartAngle.ForeColor = System.Drawing.Color.Black
        Me.lStartAngle.Location = New System.Drawing.Point(75, 209)
        Me.lStartAngle.Name = "lStartAngle"
        Me.lStartAngle.Size = New System.Drawing.Size(125, 16)
        Me.lStartAngle.TabIndex = 774
        Me.lStartAngle.Text = "Start Angle"
        Me.lStartAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDateTime
        '
        Me.lDateTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDateTime.ForeColor = System.Drawing.Color.Black
        Me.lDateTime.Location = New System.Drawing.Point(75, 169)
        Me.lDateTime.Name = "lDateTime"
        Me.lDateTime.Size = New System.Drawing.Size(125, 16)
        Me.lDateTime.TabIndex = 773
        Me.lDateTime.Text = "Date / Time"
        Me.lDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSample
        '
        Me.lSample.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSample.ForeColor = System.Drawing.Color.Black
        Me.lSample.Location = New System.Drawing.Point(75, 149)
        Me.lSample.Name = "lSample"
        Me.lSample.Size = New System.Drawing.Size(125, 16)
        Me.lSample.TabIndex = 772
        Me.lSample.Text = "Sample"
        Me.lSample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tStepTime
        '
        Me.tStepTime.BackColor = System.Drawing.Color.Moccasin
        Me.tStepTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tStepTime.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStepTime.ForeColor = System.Drawing.Color.Black
        Me.tStepTime.Location = New System.Drawing.Point(201, 269)
        Me.tStepTime.Multiline = True
        Me.tStepTime.Name = "tStepTime"
        Me.tStepTime.Size = New System.Drawing.Size(253, 18)
        Me.tStepTime.TabIndex = 712
        Me.tStepTime.Text = "1 Second"
        Me.tStepTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tStepSize
        '
        Me.tStepSize.BackColor = System.Drawing.Color.Moccasin
        Me.tStepSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tStepSize.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStepSize.ForeColor = System.Drawing.Color.Black
        Me.tStepSize.Location = New System.Drawing.Point(201, 249)
        Me.tStepSize.Multiline = True
        Me.tStepSize.Name = "tStepSize"
        Me.tStepSize.ReadOnly = True
        Me.tStepSize.Size = New System.Drawing.Size(253, 18)
        Me.tStepSize.TabIndex = 711
        Me.tStepSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tStopAngle
        '
        Me.tStopAngle.BackColor = System.Drawing.Color.Moccasin
        Me.tStopAngle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tStopAngle.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStopAngle.ForeColor = System.Drawing.Color.Black
        Me.tStopAngle.Location = New System.Drawing.Point(201, 229)
        Me.tStopAngle.Multiline = True
        Me.tStopAngle.Name = "tStopAngle"
        Me.tStopAngle.ReadOnly = True
        Me.tStopAngle.Size = New System.Drawing.Size(253, 18)
        Me.tStopAngle.TabIndex = 710
        Me.tStopAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tStartAngle
        '
        Me.tStartAngle.BackColor = System.Drawing.Color.Moccasin
        Me.tStartAngle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tStartAngle.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tStartAngle.ForeColor = System.Drawing.Color.Black
        Me.tStartAngle.Location = New System.Drawing.Point(201, 209)
        Me.tStartAngle.Multiline = True
        Me.tStartAngle.Name = "tStartAngle"
        Me.tStartAngle.ReadOnly = True
        Me.tStartAngle.Size = New System.Drawing.Size(253, 18)
        Me.tStartAngle.TabIndex = 709
        Me.tStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pDataLeft
        '
        Me.pDataLeft.AutoScroll = True
        Me.pDataLeft.BackColor = System.Drawing.Color.White
        Me.pDataLeft.Controls.Add(Me.di72)
        Me.pDataLeft.Controls.Add(Me.di71)
        Me.pDataLeft.Controls.Add(Me.di70)
        Me.pDataLeft.Controls.Add(Me.di69)
        Me.pDataLeft.Controls.Add(Me.di68)
        Me.pDataLeft.Controls.Add(Me.di67)
        Me.pDataLeft.Controls.Add(Me.di66)
        Me.pDataLeft.Controls.Add(Me.di65)
        Me.pDataLeft.Controls.Add(Me.di64)
        Me.pDataLeft.Controls.Add(Me.di63)
        Me.pDataLeft.Controls.Add(Me.di62)
        Me.pDataLeft.Controls.Add(Me.di61)
    End Sub

End Class
