Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.dc15.Name = "dc15"
        Me.dc15.Size = New System.Drawing.Size(52, 13)
        Me.dc15.TabIndex = 304
        '
        'dc16
        '
        Me.dc16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc16.Location = New System.Drawing.Point(132, 200)
        Me.dc16.Name = "dc16"
        Me.dc16.Size = New System.Drawing.Size(52, 13)
        Me.dc16.TabIndex = 303
        '
        'dc17
        '
        Me.dc17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc17.Location = New System.Drawing.Point(132, 213)
        Me.dc17.Name = "dc17"
        Me.dc17.Size = New System.Drawing.Size(52, 13)
        Me.dc17.TabIndex = 302
        '
        'dc18
        '
        Me.dc18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc18.Location = New System.Drawing.Point(132, 226)
        Me.dc18.Name = "dc18"
        Me.dc18.Size = New System.Drawing.Size(52, 13)
        Me.dc18.TabIndex = 301
        '
        'dc19
        '
        Me.dc19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc19.Location = New System.Drawing.Point(132, 239)
        Me.dc19.Name = "dc19"
        Me.dc19.Size = New System.Drawing.Size(52, 13)
        Me.dc19.TabIndex = 300
        '
        'dc20
        '
        Me.dc20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc20.Location = New System.Drawing.Point(132, 252)
        Me.dc20.Name = "dc20"
        Me.dc20.Size = New System.Drawing.Size(52, 13)
        Me.dc20.TabIndex = 299
        '
        'dc21
        '
        Me.dc21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc21.Location = New System.Drawing.Point(132, 265)
        Me.dc21.Name = "dc21"
        Me.dc21.Size = New System.Drawing.Size(52, 13)
        Me.dc21.TabIndex = 298
        '
        'dc8
        '
        Me.dc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc8.Location = New System.Drawing.Point(132, 96)
        Me.dc8.Name = "dc8"
        Me.dc8.Size = New System.Drawing.Size(52, 13)
        Me.dc8.TabIndex = 297
        '
        'dc10
        '
        Me.dc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc10.Location = New System.Drawing.Point(132, 122)
        Me.dc10.Name = "dc10"
        Me.dc10.Size = New System.Drawing.Size(52, 13)
        Me.dc10.TabIndex = 296
        '
        'ds22
        '
        Me.ds22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds22.Location = New System.Drawing.Point(62, 278)
        Me.ds22.Name = "ds22"
        Me.ds22.Size = New System.Drawing.Size(52, 13)
        Me.ds22.TabIndex = 295
        '
        'ds23
        '
        Me.ds23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds23.Location = New System.Drawing.Point(62, 291)
        Me.ds23.Name = "ds23"
        Me.ds23.Size = New System.Drawing.Size(52, 13)
        Me.ds23.TabIndex = 294
        '
        'ds24
        '
        Me.ds24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds24.Location = New System.Drawing.Point(62, 304)
        Me.ds24.Name = "ds24"
        Me.ds24.Size = New System.Drawing.Size(52, 13)
        Me.ds24.TabIndex = 293
        '
        'da22
        '
        Me.da22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da22.Location = New System.Drawing.Point(3, 278)
        Me.da22.Name = "da22"
        Me.da22.Size = New System.Drawing.Size(52, 13)
        Me.da22.TabIndex = 292
        '
        'da23
        '
        Me.da23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da23.Location = New System.Drawing.Point(3, 291)
        Me.da23.Name = "da23"
        Me.da23.Size = New System.Drawing.Size(52, 13)
        Me.da23.TabIndex = 291
        '
        'da24
        '
        Me.da24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da24.Location = New System.Drawing.Point(3, 304)
        Me.da24.Name = "da24"
        Me.da24.Size = New System.Drawing.Size(52, 13)
        Me.da24.TabIndex = 290
        '
        'ds11
        '
        Me.ds11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds11.Location = New System.Drawing.Point(62, 135)
        Me.ds11.Name = "ds11"
        Me.ds11.Size = New System.Drawing.Size(52, 13)
        Me.ds11.TabIndex = 289
        '
        'ds12
        '
        Me.ds12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds12.Location = New System.Drawing.Point(62, 148)
        Me.ds12.Name = "ds12"
        Me.ds12.Size = New System.Drawing.Size(52, 13)
        Me.ds12.TabIndex = 288
        '
        'ds13
        '
        Me.ds13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds13.Location = New System.Drawing.Point(62, 161)
        Me.ds13.Name = "ds13"
        Me.ds13.Size = New System.Drawing.Size(52, 13)
        Me.ds13.TabIndex = 287
        '
        'ds9
        '
        Me.ds9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds9.Location = New System.Drawing.Point(62, 109)
        Me.ds9.Name = "ds9"
        Me.ds9.Size = New System.Drawing.Size(52, 13)
        Me.ds9.TabIndex = 286
        '
        'ds5
        '
        Me.ds5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds5.Location = New System.Drawing.Point(62, 57)
        Me.ds5.Name = "ds5"
        Me.ds5.Size = New System.Drawing.Size(52, 13)
        Me.ds5.TabIndex = 285
        '
        'ds6
        '
        Me.ds6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds6.Location = New System.Drawing.Point(62, 70)
        Me.ds6.Name = "ds6"
        Me.ds6.Size = New System.Drawing.Size(52, 13)
        Me.ds6.TabIndex = 284
        '
        'ds7
        '
        Me.ds7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds7.Location = New System.Drawing.Point(62, 83)
        Me.ds7.Name = "ds7"
        Me.ds7.Size = New System.Drawing.Size(52, 13)
        Me.ds7.TabIndex = 283
        '
        'ds3
        '
        Me.ds3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds3.Location = New System.Drawing.Point(62, 31)
        Me.ds3.Name = "ds3"
        Me.ds3.Size = New System.Drawing.Size(52, 13)
        Me.ds3.TabIndex = 282
        '
        'ds4
        '
        Me.ds4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds4.Location = New System.Drawing.Point(62, 44)
        Me.ds4.Name = "ds4"
        Me.ds4.Size = New System.Drawing.Size(52, 13)
        Me.ds4.TabIndex = 281
        '
        'ds2
        '
        Me.ds2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds2.Location = New System.Drawing.Point(62, 18)
        Me.ds2.Name = "ds2"
        Me.ds2.Size = New System.Drawing.Size(52, 13)
        Me.ds2.TabIndex = 280
        '
        'ds14
        '
        Me.ds14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds14.Location = New System.Drawing.Point(62, 174)
        Me.ds14.Name = "ds14"
        Me.ds14.Size = New System.Drawing.Size(52, 13)
        Me.ds14.TabIndex = 279
        '
        'ds15
        '
        Me.ds15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds15.Location = New System.Drawing.Point(62, 187)
        Me.ds15.Name = "ds15"
        Me.ds15.Size = New System.Drawing.Size(52, 13)
        Me.ds15.TabIndex = 278
        '
        'ds16
        '
        Me.ds16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds16.Location = New System.Drawing.Point(62, 200)
        Me.ds16.Name = "ds16"
        Me.ds16.Size = New System.Drawing.Size(52, 13)
        Me.ds16.TabIndex = 277
        '
        'ds17
        '
        Me.ds17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds17.Location = New System.Drawing.Point(62, 213)
        Me.ds17.Name = "ds17"
        Me.ds17.Size = New System.Drawing.Size(52, 13)
        Me.ds17.TabIndex = 276
        '
        'ds18
        '
        Me.ds18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds18.Location = New System.Drawing.Point(62, 226)
        Me.ds18.Name = "ds18"
        Me.ds18.Size = New System.Drawing.Size(52, 13)
        Me.ds18.TabIndex = 275
        '
        'ds19
        '
        Me.ds19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds19.Location = New System.Drawing.Point(62, 239)
        Me.ds19.Name = "ds19"
        Me.ds19.Size = New System.Drawing.Size(52, 13)
        Me.ds19.TabIndex = 274
        '
        'ds20
        '
        Me.ds20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds20.Location = New System.Drawing.Point(62, 252)
        Me.ds20.Name = "ds20"
        Me.ds20.Size = New System.Drawing.Size(52, 13)
        Me.ds20.TabIndex = 273
        '
        'ds21
        '
        Me.ds21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds21.Location = New System.Drawing.Point(62, 265)
        Me.ds21.Name = "ds21"
        Me.ds21.Size = New System.Drawing.Size(52, 13)
        Me.ds21.TabIndex = 272
        '
        'ds8
        '
        Me.ds8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds8.Location = New System.Drawing.Point(62, 96)
        Me.ds8.Name = "ds8"
        Me.ds8.Size = New System.Drawing.Size(52, 13)
        Me.ds8.TabIndex = 271
        '
        'ds10
        '
        Me.ds10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds10.Location = New System.Drawing.Point(62, 122)
        Me.ds10.Name = "ds10"
        Me.ds10.Size = New System.Drawing.Size(52, 13)
        Me.ds10.TabIndex = 270
        '
        'da11
        '
        Me.da11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da11.Location = New System.Drawing.Point(3, 135)
        Me.da11.Name = "da11"
        Me.da11.Size = New System.Drawing.Size(52, 13)
        Me.da11.TabIndex = 269
        '
        'da12
        '
        Me.da12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da12.Location = New System.Drawing.Point(3, 148)
        Me.da12.Name = "da12"
        Me.da12.Size = New System.Drawing.Size(52, 13)
        Me.da12.TabIndex = 268
        '
        'da13
        '
        Me.da13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da13.Location = New System.Drawing.Point(3, 161)
        Me.da13.Name = "da13"
        Me.da13.Size = New System.Drawing.Size(52, 13)
        Me.da13.TabIndex = 267
        '
        'da9
        '
        Me.da9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da9.Location = New System.Drawing.Point(3, 109)
        Me.da9.Name = "da9"
        Me.da9.Size = New System.Drawing.Size(52, 13)
        Me.da9.TabIndex = 266
        '
        'da5
        '
        Me.da5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da5.Location = New System.Drawing.Point(3, 57)
        Me.da5.Name = "da5"
        Me.da5.Size = New System.Drawing.Size(52, 13)
        Me.da5.TabIndex = 265
        '
        'da6
        '
        Me.da6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da6.Location = New System.Drawing.Point(3, 70)
        Me.da6.Name = "da6"
        Me.da6.Size = New System.Drawing.Size(52, 13)
        Me.da6.TabIndex = 264
        '
        'da7
        '
        Me.da7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da7.Location = New System.Drawing.Point(3, 83)
        Me.da7.Name = "da7"
        Me.da7.Size = New System.Drawing.Size(52, 13)
        Me.da7.TabIndex = 263
        '
        'da3
        '
        Me.da3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da3.Location = New System.Drawing.Point(3, 31)
        Me.da3.Name = "da3"
        Me.da3.Size = New System.Drawing.Size(52, 13)
        Me.da3.TabIndex = 262
        '
        'da4
        '
        Me.da4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da4.Location = New System.Drawing.Point(3, 44)
        Me.da4.Name = "da4"
        Me.da4.Size = New System.Drawing.Size(52, 13)
        Me.da4.TabIndex = 261
        '
        'da2
        '
        Me.da2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da2.Location = New System.Drawing.Point(3, 18)
        Me.da2.Name = "da2"
        Me.da2.Size = New System.Drawing.Size(52, 13)
        Me.da2.TabIndex = 260
        '
        'da14
        '
        Me.da14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da14.Location = New System.Drawing.Point(3, 174)
        Me.da14.Name = "da14"
        Me.da14.Size = New System.Drawing.Size(52, 13)
        Me.da14.TabIndex = 259
        '
        'da15
        '
        Me.da15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da15.Location = New System.Drawing.Point(3, 187)
        Me.da15.Name = "da15"
        Me.da15.Size = New System.Drawing.Size(52, 13)
        Me.da15.TabIndex = 258
        '
        'da16
        '
        Me.da16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da16.Location = New System.Drawing.Point(3, 200)
        Me.da16.Name = "da16"
        Me.da16.Size = New System.Drawing.Size(52, 13)
        Me.da16.TabIndex = 257
        '
        'da17
        '
        Me.da17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da17.Location = New System.Drawing.Point(3, 213)
        Me.da17.Name = "da17"
        Me.da17.Size = New System.Drawing.Size(52, 13)
        Me.da17.TabIndex = 256
        '
        'da18
        '
        Me.da18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da18.Location = New System.Drawing.Point(3, 226)
        Me.da18.Name = "da18"
        Me.da18.Size = New System.Drawing.Size(52, 13)
        Me.da18.TabIndex = 255
        '
        'da19
        '
        Me.da19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da19.Location = New System.Drawing.Point(3, 239)
        Me.da19.Name = "da19"
        Me.da19.Size = New System.Drawing.Size(52, 13)
        Me.da19.TabIndex = 254
        '
        'da20
        '
        Me.da20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da20.Location = New System.Drawing.Point(3, 252)
        Me.da20.Name = "da20"
        Me.da20.Size = New System.Drawing.Size(52, 13)
        Me.da20.TabIndex = 253
        '
        'da21
        '
        Me.da21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da21.Location = New System.Drawing.Point(3, 265)
        Me.da21.Name = "da21"
        Me.da21.Size = New System.Drawing.Size(52, 13)
        Me.da21.TabIndex = 252
        '
        'da8
        '
        Me.da8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da8.Location = New System.Drawing.Point(3, 96)
        Me.da8.Name = "da8"
        Me.da8.Size = New System.Drawing.Size(52, 13)
        Me.da8.TabIndex = 251
        '
        'da10
        '
        Me.da10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da10.Location = New System.Drawing.Point(3, 122)
        Me.da10.Name = "da10"
        Me.da10.Size = New System.Drawing.Size(52, 13)
        Me.da10.TabIndex = 250
        '
        'di1
        '
        Me.di1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di1.Location = New System.Drawing.Point(188, 5)
        Me.di1.Name = "di1"
        Me.di1.Size = New System.Drawing.Size(52, 13)
        Me.di1.TabIndex = 249
        '
        'dc1
        '
        Me.dc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc1.Location = New System.Drawing.Point(132, 5)
        Me.dc1.Name = "dc1"
        Me.dc1.Size = New System.Drawing.Size(52, 13)
        Me.dc1.TabIndex = 248
        '
        'ds1
        '
        Me.ds1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds1.Location = New System.Drawing.Point(62, 5)
        Me.ds1.Name = "ds1"
        Me.ds1.Size = New System.Drawing.Size(52, 13)
        Me.ds1.TabIndex = 247
        '
        'da1
        '
        Me.da1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da1.Location = New System.Drawing.Point(3, 5)
        Me.da1.Name = "da1"
        Me.da1.Size = New System.Drawing.Size(52, 13)
        Me.da1.TabIndex = 246
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.SeaShell
        Me.ProgressBar1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(693, 12)
        Me.ProgressBar1.Maximum = 200
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(117, 3)
        Me.ProgressBar1.TabIndex = 728
        Me.ProgressBar1.Visible = False
        '
        'YR3
        '
        Me.YR3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR3.Location = New System.Drawing.Point(692, 324)
        Me.YR3.Name = "YR3"
        Me.YR3.Size = New System.Drawing.Size(50, 13)
        Me.YR3.TabIndex = 603
        Me.YR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputDataRichTextBox
        '
        Me.InputDataRichTextBox.BackColor = System.Drawing.Color.White
        Me.InputDataRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputDataRichTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputDataRichTextBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.InputDataRichTextBox.Location = New System.Drawing.Point(15, 60)
        Me.InputDataRichTextBox.Name = "InputDataRichTextBox"
        Me.InputDataRichTextBox.ReadOnly = True
        Me.InputDataRichTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.InputDataRichTextBox.Size = New System.Drawing.Size(261, 266)
        Me.InputDataRichTextBox.TabIndex = 0
        Me.InputDataRichTextBox.Text = ""
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Moccasin
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.InputDataRichTextBox)
        Me.Panel7.Location = New System.Drawing.Point(1287, 388)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(290, 339)
        Me.Panel7.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(72, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 25)
        Me.Label4.TabIndex = 837
        Me.Label4.Text = "Input Data File"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(9, 33)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(270, 18)
        Me.Label26.TabIndex = 1
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Moccasin
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.pDataLeft)
        Me.Panel8.Location = New System.Drawing.Point(1287, 42)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(290, 340)
        Me.Panel8.TabIndex = 731
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Azure
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(9, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(270, 18)
        Me.Label12.TabIndex = 838
        Me.Label12.Text = " Angle   d-Space      CPS        FWHM"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(68, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 836
        Me.Label3.Text = "Peak Search Data"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YR4
        '
        Me.YR4.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR4.Location = New System.Drawing.Point(692, 288)
        Me.YR4.Name = "YR4"
        Me.YR4.Size = New System.Drawing.Size(50, 13)
        Me.YR4.TabIndex = 603
        Me.YR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR5
        '
        Me.YR5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR5.Location = New System.Drawing.Point(692, 252)
        Me.YR5.Name = "YR5"
        Me.YR5.Size = New System.Drawing.Size(50, 13)
        Me.YR5.TabIndex = 603
        Me.YR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MultipleGraphsToolStripMenuItem
        '
        Me.MultipleGraphsToolStripMenuItem.Name = "MultipleGraphsToolStripMenuItem"
        Me.MultipleGraphsToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.MultipleGraphsToolStripMenuItem.Text = "Multiple Graphs"
        '
        'YR7
        '
        Me.YR7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YR7.Location = New System.Drawing.Point(692, 180)
        Me.YR7.Name = "YR7"
        Me.YR7.Size = New System.Drawing.Size(50, 13)
        Me.YR7.TabIndex = 603
        Me.YR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(244, 6)
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(244, 6)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(64, 25)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ModifyXYScalesToolStripMenuItem
        '
        Me.ModifyXYScalesToolStripMenuItem.Name = "ModifyXYScalesToolStripMenuItem"
        Me.ModifyXYScalesToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ModifyXYScalesToolStripMenuItem.Text = "Custom Plotting"
        '
        'FontPeakLabels_BarToolStripMenuItem
        '
        Me.FontPeakLabels_BarToolStripMenuItem.Name = "FontPeakLabels_BarToolStripMenuItem"
        Me.FontPeakLabels_BarToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.FontPeakLabels_BarToolStripMenuItem.Text = "Font / Color (Peak Labels)"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(244, 6)
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(244, 6)
        '
        'Color_BarToolStripMenuItem
        '
        Me.Color_BarToolStripMenuItem.Name = "Color_BarToolStripMenuItem"
        Me.Color_BarToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.Color_BarToolStripMenuItem.Text = "Color Settings (Graphs)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(244, 6)
        '
        'XraySouceToolStripMenuItem
        '
        Me.XraySouceToolStripMenuItem.Name = "XraySouceToolStripMenuItem"
        Me.XraySouceToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.XraySouceToolStripMenuItem.Text = "X-ray Source"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(244, 6)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Exit_BarToolStripMenuItem
        '
        Me.Exit_BarToolStripMenuItem.Image = CType(resources.GetObject("Exit_BarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Exit_BarToolStripMenuItem.Name = "Exit_BarToolStripMenuItem"
        Me.Exit_BarToolStripMenuItem.Size = New System.Drawing.Size(60, 25)
        Me.Exit_BarToolStripMenuItem.Text = "Exit"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Khaki
        Me.ToolStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.FileToolStripMenuItem, Me.ToolStripSeparator3, Me.ViewToolStripMenuItem, Me.ToolStripSeparator1, Me.EditToolStripMenuItem, Me.ToolStripSeparator4, Me.ProcessesToolStripMenuItem, Me.ToolStripSeparator5, Me.OptionsToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolsToolStripMenuItem, Me.ToolStripSeparator9, Me.Print_BarToolStripMenuItem, Me.ToolStripSeparator10, Me.HelpToolStripMenuItem, Me.ToolStripSeparator11, Me.Exit_BarToolStripMenuItem})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1615, 25)
        Me.ToolStrip1.TabIndex = 727
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator34, Me.ImportDataToolStripMenuItem, Me.ToolStripSeparator14, Me.ExportGraphToolStripMenuItem, Me.ToolStripSeparator25, Me.ExportASCIIDataToolStripMenuItem, Me.ToolStripSeparator24, Me.SavePeakSearchDataToolStripMenuItem, Me.ToolStripSeparator12, Me.PageSetupToolStripMenuItem, Me.ToolStripSeparator26, Me.Print_FileToolStripMenuItem, Me.ToolStripSeparator13, Me.Exit_FileToolStripMenuItem, Me.ToolStripSeparator35})
        Me.FileToolStripMenuItem.Image = CType(resources.GetObject("FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(59, 25)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(222, 6)
        '
        'ImportDataToolStripMenuItem
        '
        Me.ImportDataToolStripMenuItem.Image = CType(resources.GetObject("ImportDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportDataToolStripMenuItem.Name = "ImportDataToolStripMenuItem"
        Me.ImportDataToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ImportDataToolStripMenuItem.Text = "Import Data File"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(222, 6)
        '
        'ExportGraphToolStripMenuItem
        '
        Me.ExportGraphToolStripMenuItem.Image = CType(resources.GetObject("ExportGraphToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportGraphToolStripMenuItem.Name = "ExportGraphToolStripMenuItem"
        Me.ExportGraphToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ExportGraphToolStripMenuItem.Text = "Export Graph"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(222, 6)
        '
        'ExportASCIIDataToolStripMenuItem
        '
        Me.ExportASCIIDataToolStripMenuItem.Image = CType(resources.GetObject("ExportASCIIDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportASCIIDataToolStripMenuItem.Name = "ExportASCIIDataToolStripMenuItem"
        Me.ExportASCIIDataToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ExportASCIIDataToolStripMenuItem.Text = "Export ASCII Data"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(222, 6)
        '
        'SavePeakSearchDataToolStripMenuItem
        '
        Me.SavePeakSearchDataToolStripMenuItem.Image = CType(resources.GetObject("SavePeakSearchDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SavePeakSearchDataToolStripMenuItem.Name = "SavePeakSearchDataToolStripMenuItem"
        Me.SavePeakSearchDataToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.SavePeakSearchDataToolStripMenuItem.Text = "Save Peak Search Data"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(222, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator38, Me.PortraitToolStripMenuItem, Me.ToolStripSeparator27, Me.LandscapeToolStripMenuItem, Me.ToolStripSeparator39})
        Me.PageSetupToolStripMenuItem.Image = CType(resources.GetObject("PageSetupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(140, 6)
        '
        'PortraitToolStripMenuItem
        '
        Me.PortraitToolStripMenuItem.Image = CType(resources.GetObject("PortraitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PortraitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PortraitToolStripMenuItem.Name = "PortraitToolStripMenuItem"
        Me.PortraitToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PortraitToolStripMenuItem.Text = "Portrait"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(140, 6)
        '
        'LandscapeToolStripMenuItem
        '
        Me.LandscapeToolStripMenuItem.Image = CType(resources.GetObject("LandscapeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LandscapeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LandscapeToolStripMenuItem.Name = "LandscapeToolStripMenuItem"
        Me.LandscapeToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.LandscapeToolStripMenuItem.Text = "Landscape"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(140, 6)
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(222, 6)
        '
        'Print_FileToolStripMenuItem
        '
        Me.Print_FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator40, Me.PrintGraph_FileToolStripMenuItem, Me.ToolStripSeparator28, Me.PrintGraphWithData_FileToolStripMenuItem, Me.ToolStripSeparator41})
        Me.Print_FileToolStripMenuItem.Image = CType(resources.GetObject("Print_FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Print_FileToolStripMenuItem.Name = "Print_FileToolStripMenuItem"
        Me.Print_FileToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Print_FileToolStripMenuItem.Text = "Print"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(175, 6)
        '
        'PrintGraph_FileToolStripMenuItem
        '
        Me.PrintGraph_FileToolStripMenuItem.Image = CType(resources.GetObject("PrintGraph_FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintGraph_FileToolStripMenuItem.Name = "PrintGraph_FileToolStripMenuItem"
        Me.PrintGraph_FileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrintGraph_FileToolStripMenuItem.Text = "Graph"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(175, 6)
        '
        'PrintGraphWithData_FileToolStripMenuItem
        '
        Me.PrintGraphWithData_FileToolStripMenuItem.Image = CType(resources.GetObject("PrintGraphWithData_FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintGraphWithData_FileToolStripMenuItem.Name = "PrintGraphWithData_FileToolStripMenuItem"
        Me.PrintGraphWithData_FileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrintGraphWithData_FileToolStripMenuItem.Text = "Graph with Data"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(222, 6)
        '
        'Exit_FileToolStripMenuItem
        '
        Me.Exit_FileToolStripMenuItem.Image = CType(resources.GetObject("Exit_FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Exit_FileToolStripMenuItem.Name = "Exit_FileToolStripMenuItem"
        Me.Exit_FileToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Exit_FileToolStripMenuItem.Text = "Exit"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator42, Me.GridToolStripMenuItem, Me.ToolStripSeparator18, Me.PeakLabelsToolStripMenuItem, Me.ToolStripSeparator19, Me.PointersAndCrosshairsToolStripMenuItem, Me.ToolStripSeparator43})
        Me.ViewToolStripMenuItem.Image = CType(resources.GetObject("ViewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(65, 25)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(226, 6)
        '
        'GridToolStripMenuItem
        '
        Me.GridToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator44, Me.ShowGridToolStripMenuItem, Me.ToolStripSeparator32, Me.HideGridToolStripMenuItem, Me.ToolStripSeparator45})
        Me.GridToolStripMenuItem.Name = "GridToolStripMenuItem"
        Me.GridToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.GridToolStripMenuItem.Text = "Grid"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(105, 6)
        '
        'ShowGridToolStripMenuItem
        '
        Me.ShowGridToolStripMenuItem.Name = "ShowGridToolStripMenuItem"
        Me.ShowGridToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.ShowGridToolStripMenuItem.Text = "Show"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(105, 6)
        '
        'HideGridToolStripMenuItem
        '
        Me.HideGridToolStripMenuItem.Name = "HideGridToolStripMenuItem"
        Me.HideGridToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.HideGridToolStripMenuItem.Text = "Hide"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(105, 6)
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(226, 6)
        '
        'PeakLabelsToolStripMenuItem
        '
        Me.PeakLabelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator46, Me.ShowPeakLabelsToolStripMenuItem, Me.ToolStripSeparator33, Me.HidePeakLabelsToolStripMenuItem, Me.ToolStripSeparator47})
        Me.PeakLabelsToolStripMenuItem.Name = "PeakLabelsToolStripMenuItem"
        Me.PeakLabelsToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.PeakLabelsToolStripMenuItem.Text = "Peak Labels"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(105, 6)
        '
        'ShowPeakLabelsToolStripMenuItem
        '
        Me.ShowPeakLabelsToolStripMenuItem.Name = "ShowPeakLabelsToolStripMenuItem"
        Me.ShowPeakLabelsToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.ShowPeakLabelsToolStripMenuItem.Text = "Show"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(105, 6)
        '
        'HidePeakLabelsToolStripMenuItem
        '
        Me.HidePeakLabelsToolStripMenuItem.Name = "HidePeakLabelsToolStripMenuItem"
        Me.HidePeakLabelsToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.HidePeakLabelsToolStripMenuItem.Text = "Hide"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(105, 6)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(226, 6)
        '
        'PointersAndCrosshairsToolStripMenuItem
        '
        Me.PointersAndCrosshairsToolStripMenuItem.Name = "PointersAndCrosshairsToolStripMenuItem"
        Me.PointersAndCrosshairsToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.PointersAndCrosshairsToolStripMenuItem.Text = "Pointers and Crosshairs"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(226, 6)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator15, Me.ToolStripSeparator16, Me.ClearGraphsToolStripMenuItem, Me.ToolStripSeparator30, Me.DefaultSettingsToolStripMenuItem})
        Me.EditToolStripMenuItem.Image = CType(resources.GetObject("EditToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(60, 25)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(175, 6)
        '
        'ClearGraphsToolStripMenuItem
        '
        Me.ClearGraphsToolStripMenuItem.Name = "ClearGraphsToolStripMenuItem"
        Me.ClearGraphsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ClearGraphsToolStripMenuItem.Text = "Clear Graphs"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(175, 6)
        '
        'DefaultSettingsToolStripMenuItem
        '
        Me.DefaultSettingsToolStripMenuItem.Name = "DefaultSettingsToolStripMenuItem"
        Me.DefaultSettingsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DefaultSettingsToolStripMenuItem.Text = "Default Settings"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ProcessesToolStripMenuItem
        '
        Me.ProcessesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.BaselineStrippingToolStripMenuItem, Me.ToolStripSeparator8, Me.SmoothingToolStripMenuItem, Me.ToolStripSeparator17, Me.PeakSearch_BarToolStripMenuItem, Me.ToolStripSeparator21, Me.ParticleSizeToolStripMenuItem1})
        Me.ProcessesToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProcessesToolStripMenuItem.Image = CType(resources.GetObject("ProcessesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProcessesToolStripMenuItem.Name = "ProcessesToolStripMenuItem"
        Me.ProcessesToolStripMenuItem.Size = New System.Drawing.Size(101, 25)
        Me.ProcessesToolStripMenuItem.Text = "Processes"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(201, 6)
        '
        'BaselineStrippingToolStripMenuItem
        '
        Me.BaselineStrippingToolStripMenuItem.Name = "BaselineStrippingToolStripMenuItem"
        Me.BaselineStrippingToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.BaselineStrippingToolStripMenuItem.Text = "Baseline / Stripping"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(201, 6)
        '
        'SmoothingToolStripMenuItem
        '
        Me.SmoothingToolStripMenuItem.Name = "SmoothingToolStripMenuItem"
        Me.SmoothingToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SmoothingToolStripMenuItem.Text = "Smoothing"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(201, 6)
        '
        'PeakSearch_BarToolStripMenuItem
        '
        Me.PeakSearch_BarToolStripMenuItem.Name = "PeakSearch_BarToolStripMenuItem"
        Me.PeakSearch_BarToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PeakSearch_BarToolStripMenuItem.Text = "Peak Search"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(201, 6)
        '
        'ParticleSizeToolStripMenuItem1
        '
        Me.ParticleSizeToolStripMenuItem1.Name = "ParticleSizeToolStripMenuItem1"
        Me.ParticleSizeToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.ParticleSizeToolStripMenuItem1.Text = "Particle Size"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
    End Sub
End Class
