''' <summary>
''' Module-level arrays that give indexed access to the chart's value and axis-scale labels on
''' Form1. Every slot holds Nothing until label_arry has run, so call it before any code reads these
''' arrays.
''' </summary>
Module set_label_arry
    'This module is defined to put all PSL labels and scales into arrays to facilitate processing
    Public xbScale(11) As Label           'bottom axis scale
    ''' <summary>
    ''' Each scale array is declared with upper bound 11, so it has 12 slots, 0 to 11, and
    ''' label_arry fills only 1 to 11. Slot 0 stays Nothing for the life of the program, so a loop
    ''' over these arrays must run For i = 1 To 11, because reading a property through xbScale(0)
    ''' throws a NullReferenceException.
    ''' </summary>
    Public xtScale(11) As Label           'top axis scale
    ''' <summary>
    ''' Public fields in a Module are shared by the whole program and can be named without the
    ''' module prefix, so any code may read them or replace a slot. Replacing a slot only changes
    ''' which label that index reaches, and the label it held before stays on Form1 untouched.
    ''' </summary>
    Public ylScale(11) As Label           'left axis scale
    ''' <summary>
    ''' Index k lines up across all four of xbScale, xtScale, ylScale and yrScale, because
    ''' label_arry stores the label whose name ends in k at slot k of each. For example xbScale(3)
    ''' is XB3 and yrScale(3) is YR3, so one loop counter can walk all four arrays together.
    ''' </summary>
    Public yrScale(11) As Label           'right axis scale

    ''' <summary>
    ''' This second set of four scale arrays has the same 1 to 11 layout as the first set, but is
    ''' filled from the BXB, TXT, LYL and RYR labels rather than the XB, XT, YL and YR ones.
    ''' </summary>
    Public bxbScale(11) As Label           'bottom axis scale
    ''' <summary>
    ''' Across both sets there are 8 arrays with 11 filled slots each, so label_arry stores 88 scale
    ''' references. Adding a twelfth label to any group on the form needs the declared bound raised
    ''' as well, since writing index 12 into an array with upper bound 11 raises an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public txtScale(11) As Label           'top axis scale
    Public lylScale(11) As Label           'left axis scale
    ''' <summary>
    ''' Slot 0 of these four also stays Nothing, as in the first set, so the same For i = 1 To 11
    ''' bound serves both sets and a single loop counter can read xbScale(i) and bxbScale(i) side by
    ''' side.
    ''' </summary>
    Public ryrScale(11) As Label           'right axis scale
    ''' <summary>
    ''' LAda, LAds, LAdc and LAdi each have 73 slots (0 to 72), and only 1 to 72 are filled. Slot k
    ''' in every one of them holds the label whose name ends in k, so the same index lines up across
    ''' all four arrays.
    ''' </summary>
    Public LAda(72) As Label
    ''' <summary>
    ''' Visual Basic takes the number in a declaration such as LAds(72) as the upper bound, not the
    ''' length, which is why each of these arrays has 73 slots. UBound(LAds) returns 72, so For k =
    ''' 1 To UBound(LAds) visits exactly the slots label_arry fills and skips the empty slot 0.
    ''' </summary>
    Public LAds(72) As Label
    Public LAdc(72) As Label
    Public LAdi(72) As Label
    '=============================================================================
    Public Sub label_arry()
        ' Fills every array slot with a reference to the matching Form1 label, so slot n points to
        ' the control whose name ends in n. The arrays share the label objects and do not copy
        ' them: setting LAda(5).Text changes the text shown by Form1.da5. Form1 here is the Visual
        ' Basic default form instance, so the arrays point at that instance's labels. Running this
        ' again only stores the same references again, so repeated calls do no harm. Any label
        ' renamed or removed in the designer must be changed here too, or this method will not
        ' compile.
        LAda(1) = Form1.da1
        ' Reading Form1 here goes through the Visual Basic default form instance, which is created
        ' on first use if it does not exist yet, so calling label_arry before the form is shown
        ' still works. If the visible form is instead a separate object made with New Form1, these
        ' slots reach labels on the default instance and not the ones on screen.
        LAda(2) = Form1.da2
        LAda(3) = Form1.da3
        LAda(4) = Form1.da4
        LAda(5) = Form1.da5
        LAda(6) = Form1.da6
        LAda(7) = Form1.da7
        LAda(8) = Form1.da8
        LAda(9) = Form1.da9
        LAda(10) = Form1.da10
        LAda(11) = Form1.da11
        LAda(12) = Form1.da12
        LAda(13) = Form1.da13
        LAda(14) = Form1.da14
        LAda(15) = Form1.da15
        LAda(16) = Form1.da16
        LAda(17) = Form1.da17
        LAda(18) = Form1.da18
        LAda(19) = Form1.da19
        LAda(20) = Form1.da20
        LAda(21) = Form1.da21
        LAda(22) = Form1.da22
        LAda(23) = Form1.da23
        LAda(24) = Form1.da24
        LAda(25) = Form1.da25
        LAda(26) = Form1.da26
        LAda(27) = Form1.da27
        LAda(28) = Form1.da28
        LAda(29) = Form1.da29
        LAda(30) = Form1.da30
        LAda(31) = Form1.da31
        LAda(32) = Form1.da32
        LAda(33) = Form1.da33
        LAda(34) = Form1.da34
        LAda(35) = Form1.da35
        LAda(36) = Form1.da36
        ' Each slot is set from a direct reference such as Form1.da36, which is bound when the
        ' code compiles. A lookup at run time through the string indexer of Form1.Controls
        ' searches only the form's direct children, and could return Nothing for a label placed
        ' inside a panel or group box.
        LAda(37) = Form1.da37
        LAda(38) = Form1.da38
        LAda(39) = Form1.da39
        LAda(40) = Form1.da40
        LAda(41) = Form1.da41
        LAda(42) = Form1.da42
        LAda(43) = Form1.da43
        LAda(44) = Form1.da44
        LAda(45) = Form1.da45
        LAda(46) = Form1.da46
        LAda(47) = Form1.da47
        LAda(48) = Form1.da48
        LAda(49) = Form1.da49
        LAda(50) = Form1.da50
        LAda(51) = Form1.da51
        LAda(52) = Form1.da52
        LAda(53) = Form1.da53
        LAda(54) = Form1.da54
        LAda(55) = Form1.da55
        LAda(56) = Form1.da56
        LAda(57) = Form1.da57
        LAda(58) = Form1.da58
        LAda(59) = Form1.da59
        LAda(60) = Form1.da60
        LAda(61) = Form1.da61
        LAda(62) = Form1.da62
        LAda(63) = Form1.da63
        LAda(64) = Form1.da64
        LAda(65) = Form1.da65
        LAda(66) = Form1.da66
        LAda(67) = Form1.da67
        LAda(68) = Form1.da68
        LAda(69) = Form1.da69
        LAda(70) = Form1.da70
        LAda(71) = Form1.da71
        ' After this statement LAda holds 72 references, in slots 1 to 72. A da label with a
        ' higher number on the form would not be reachable through LAda, because the array stops
        ' at 72.
        LAda(72) = Form1.da72
        '=====================================================================
        LAds(1) = Form1.ds1
        ' The LAds block follows the same rule as LAda, with slot k holding the ds label whose
        ' name ends in k. Code that pairs LAda(k) with LAds(k) therefore depends on the form
        ' keeping the da and ds numbers aligned; for example LAda(10) and LAds(10) are da10 and
        ' ds10.
        LAds(2) = Form1.ds2
        LAds(3) = Form1.ds3
        LAds(4) = Form1.ds4
        LAds(5) = Form1.ds5
        LAds(6) = Form1.ds6
        LAds(7) = Form1.ds7
        LAds(8) = Form1.ds8
        LAds(9) = Form1.ds9
        LAds(10) = Form1.ds10
        LAds(11) = Form1.ds11
        LAds(12) = Form1.ds12
        LAds(13) = Form1.ds13
        LAds(14) = Form1.ds14
        LAds(15) = Form1.ds15
        LAds(16) = Form1.ds16
        LAds(17) = Form1.ds17
        LAds(18) = Form1.ds18
        LAds(19) = Form1.ds19
        LAds(20) = Form1.ds20
        LAds(21) = Form1.ds21
        LAds(22) = Form1.ds22
        LAds(23) = Form1.ds23
        LAds(24) = Form1.ds24
        LAds(25) = Form1.ds25
        LAds(26) = Form1.ds26
        LAds(27) = Form1.ds27
        LAds(28) = Form1.ds28
        LAds(29) = Form1.ds29
        LAds(30) = Form1.ds30
        LAds(31) = Form1.ds31
        LAds(32) = Form1.ds32
        LAds(33) = Form1.ds33
        LAds(34) = Form1.ds34
        LAds(35) = Form1.ds35
        LAds(36) = Form1.ds36
        LAds(37) = Form1.ds37
        ' Slot numbers and name numbers stay equal throughout this block, from 1 to 72, so for k =
        ' 37 LAds(k) is ds37 and there is no offset to add or subtract when converting between an
        ' index and a label name.
        LAds(38) = Form1.ds38
        LAds(39) = Form1.ds39
        LAds(40) = Form1.ds40
        LAds(41) = Form1.ds41
        LAds(42) = Form1.ds42
        LAds(43) = Form1.ds43
        LAds(44) = Form1.ds44
        LAds(45) = Form1.ds45
        LAds(46) = Form1.ds46
        LAds(47) = Form1.ds47
        LAds(48) = Form1.ds48
        LAds(49) = Form1.ds49
        LAds(50) = Form1.ds50
        LAds(51) = Form1.ds51
        LAds(52) = Form1.ds52
        LAds(53) = Form1.ds53
        LAds(54) = Form1.ds54
        LAds(55) = Form1.ds55
        LAds(56) = Form1.ds56
        LAds(57) = Form1.ds57
        LAds(58) = Form1.ds58
        LAds(59) = Form1.ds59
        LAds(60) = Form1.ds60
        LAds(61) = Form1.ds61
        LAds(62) = Form1.ds62
        LAds(63) = Form1.ds63
        LAds(64) = Form1.ds64
        LAds(65) = Form1.ds65
        LAds(66) = Form1.ds66
        LAds(67) = Form1.ds67
        LAds(68) = Form1.ds68
        LAds(69) = Form1.ds69
        LAds(70) = Form1.ds70
        LAds(71) = Form1.ds71
        LAds(72) = Form1.ds72
        '=====================================================================
        LAdc(1) = Form1.dc1
        ' LAdc is filled the same way from the dc labels, giving the third array of 72 that shares
        ' its numbering with LAda and LAds. LAdc(25) is dc25 and sits at index 25 alongside da25
        ' and ds25.
        LAdc(2) = Form1.dc2
        LAdc(3) = Form1.dc3
        LAdc(4) = Form1.dc4
        LAdc(5) = Form1.dc5
        LAdc(6) = Form1.dc6
        LAdc(7) = Form1.dc7
        LAdc(8) = Form1.dc8
        LAdc(9) = Form1.dc9
        LAdc(10) = Form1.dc10
        LAdc(11) = Form1.dc11
        LAdc(12) = Form1.dc12
        LAdc(13) = Form1.dc13
        LAdc(14) = Form1.dc14
        LAdc(15) = Form1.dc15
        LAdc(16) = Form1.dc16
        LAdc(17) = Form1.dc17
        LAdc(18) = Form1.dc18
        LAdc(19) = Form1.dc19
        LAdc(20) = Form1.dc20
        LAdc(21) = Form1.dc21
        LAdc(22) = Form1.dc22
        LAdc(23) = Form1.dc23
        LAdc(24) = Form1.dc24
        LAdc(25) = Form1.dc25
        LAdc(26) = Form1.dc26
        LAdc(27) = Form1.dc27
        LAdc(28) = Form1.dc28
        LAdc(29) = Form1.dc29
        LAdc(30) = Form1.dc30
        LAdc(31) = Form1.dc31
        LAdc(32) = Form1.dc32
        LAdc(33) = Form1.dc33
        LAdc(34) = Form1.dc34
        LAdc(35) = Form1.dc35
        LAdc(36) = Form1.dc36
        LAdc(37) = Form1.dc37
        LAdc(38) = Form1.dc38
        LAdc(39) = Form1.dc39
        LAdc(40) = Form1.dc40
        LAdc(41) = Form1.dc41
        LAdc(42) = Form1.dc42
        LAdc(43) = Form1.dc43
        LAdc(44) = Form1.dc44
        LAdc(45) = Form1.dc45
        LAdc(46) = Form1.dc46
        LAdc(47) = Form1.dc47
        LAdc(48) = Form1.dc48
        LAdc(49) = Form1.dc49
        LAdc(50) = Form1.dc50
        LAdc(51) = Form1.dc51
        LAdc(52) = Form1.dc52
        LAdc(53) = Form1.dc53
        LAdc(54) = Form1.dc54
        LAdc(55) = Form1.dc55
        LAdc(56) = Form1.dc56
        LAdc(57) = Form1.dc57
        LAdc(58) = Form1.dc58
        LAdc(59) = Form1.dc59
        LAdc(60) = Form1.dc60
        LAdc(61) = Form1.dc61
        LAdc(62) = Form1.dc62
        LAdc(63) = Form1.dc63
        LAdc(64) = Form1.dc64
        LAdc(65) = Form1.dc65
        LAdc(66) = Form1.dc66
        LAdc(67) = Form1.dc67
        LAdc(68) = Form1.dc68
        LAdc(69) = Form1.dc69
        LAdc(70) = Form1.dc70
        LAdc(71) = Form1.dc71
        LAdc(72) = Form1.dc72
        '================================================================
        'data sample overlay above the curves
        LAdi(1) = Form1.di1
        ' LAdi is the fourth array of 72. Once this block is done the value arrays hold 4 × 72 =
        ' 288 references, and only then are the scale arrays filled below.
        LAdi(2) = Form1.di2
        LAdi(3) = Form1.di3
        LAdi(4) = Form1.di4
        LAdi(5) = Form1.di5
        LAdi(6) = Form1.di6
        LAdi(7) = Form1.di7
        LAdi(8) = Form1.di8
        LAdi(9) = Form1.di9
        LAdi(10) = Form1.di10
        LAdi(11) = Form1.di11
        LAdi(12) = Form1.di12
        LAdi(13) = Form1.di13
        LAdi(14) = Form1.di14
        LAdi(15) = Form1.di15
        LAdi(16) = Form1.di16
        LAdi(17) = Form1.di17
        LAdi(18) = Form1.di18
        LAdi(19) = Form1.di19
        LAdi(20) = Form1.di20
        LAdi(21) = Form1.di21
        LAdi(22) = Form1.di22
        LAdi(23) = Form1.di23
        LAdi(24) = Form1.di24
        LAdi(25) = Form1.di25
        LAdi(26) = Form1.di26
        LAdi(27) = Form1.di27
        LAdi(28) = Form1.di28
        LAdi(29) = Form1.di29
        LAdi(30) = Form1.di30
        LAdi(31) = Form1.di31
        LAdi(32) = Form1.di32
        LAdi(33) = Form1.di33
        LAdi(34) = Form1.di34
        LAdi(35) = Form1.di35
        LAdi(36) = Form1.di36
        LAdi(37) = Form1.di37
        LAdi(38) = Form1.di38
        LAdi(39) = Form1.di39
        LAdi(40) = Form1.di40
        LAdi(41) = Form1.di41
        LAdi(42) = Form1.di42
        LAdi(43) = Form1.di43
        LAdi(44) = Form1.di44
        LAdi(45) = Form1.di45
        LAdi(46) = Form1.di46
        LAdi(47) = Form1.di47
        LAdi(48) = Form1.di48
        LAdi(49) = Form1.di49
        LAdi(50) = Form1.di50
        LAdi(51) = Form1.di51
        LAdi(52) = Form1.di52
        LAdi(53) = Form1.di53
        LAdi(54) = Form1.di54
        LAdi(55) = Form1.di55
        LAdi(56) = Form1.di56
        LAdi(57) = Form1.di57
        LAdi(58) = Form1.di58
        LAdi(59) = Form1.di59
        LAdi(60) = Form1.di60
        LAdi(61) = Form1.di61
        LAdi(62) = Form1.di62
        LAdi(63) = Form1.di63
        LAdi(64) = Form1.di64
        LAdi(65) = Form1.di65
        LAdi(66) = Form1.di66
        LAdi(67) = Form1.di67
        LAdi(68) = Form1.di68
        LAdi(69) = Form1.di69
        LAdi(70) = Form1.di70
        LAdi(71) = Form1.di71
        ' Nothing in this method reads one array while filling another. Each statement writes its
        ' own slot, so the order of the blocks does not change the final contents.
        LAdi(72) = Form1.di72
        '=====================================================================
        xbScale(1) = Form1.XB1
        ' The scale blocks fill the two sets in pairs: xbScale with bxbScale, xtScale with
        ' txtScale, ylScale with lylScale and yrScale with ryrScale. Each pair takes indexes 1 to
        ' 11 from labels whose names end in the same number.
        xbScale(2) = Form1.XB2
        xbScale(3) = Form1.XB3
        xbScale(4) = Form1.XB4
        xbScale(5) = Form1.XB5
        xbScale(6) = Form1.XB6
        xbScale(7) = Form1.XB7
        xbScale(8) = Form1.XB8
        xbScale(9) = Form1.XB9
        xbScale(10) = Form1.XB10
        xbScale(11) = Form1.XB11
        '=====================================================================
        bxbScale(1) = Form1.BXB1
        bxbScale(2) = Form1.BXB2
        bxbScale(3) = Form1.BXB3
        bxbScale(4) = Form1.BXB4
        bxbScale(5) = Form1.BXB5
        bxbScale(6) = Form1.BXB6
        bxbScale(7) = Form1.BXB7
        bxbScale(8) = Form1.BXB8
        bxbScale(9) = Form1.BXB9
        bxbScale(10) = Form1.BXB10
        bxbScale(11) = Form1.BXB11
        '=====================================================================
        xtScale(1) = Form1.XT1
        xtScale(2) = Form1.XT2
        xtScale(3) = Form1.XT3
        xtScale(4) = Form1.XT4
        xtScale(5) = Form1.XT5
        xtScale(6) = Form1.XT6
        xtScale(7) = Form1.XT7
        xtScale(8) = Form1.XT8
        xtScale(9) = Form1.XT9
        xtScale(10) = Form1.XT10
        xtScale(11) = Form1.XT11
        '=====================================================================
        txtScale(1) = Form1.TXT1
        txtScale(2) = Form1.TXT2
        txtScale(3) = Form1.TXT3
        txtScale(4) = Form1.TXT4
        txtScale(5) = Form1.TXT5
        txtScale(6) = Form1.TXT6
        txtScale(7) = Form1.TXT7
        txtScale(8) = Form1.TXT8
        txtScale(9) = Form1.TXT9
        txtScale(10) = Form1.TXT10
        txtScale(11) = Form1.TXT11
        '=====================================================================
        ylScale(1) = Form1.YL1
        ylScale(2) = Form1.YL2
        ylScale(3) = Form1.YL3
        ylScale(4) = Form1.YL4
        ylScale(5) = Form1.YL5
        ylScale(6) = Form1.YL6
        ylScale(7) = Form1.YL7
        ylScale(8) = Form1.YL8
        ylScale(9) = Form1.YL9
        ylScale(10) = Form1.YL10
        ylScale(11) = Form1.YL11
        '=====================================================================
        lylScale(1) = Form1.LYL1
        lylScale(2) = Form1.LYL2
        lylScale(3) = Form1.LYL3
        lylScale(4) = Form1.LYL4
        lylScale(5) = Form1.LYL5
        lylScale(6) = Form1.LYL6
        lylScale(7) = Form1.LYL7
        lylScale(8) = Form1.LYL8
        lylScale(9) = Form1.LYL9
        lylScale(10) = Form1.LYL10
        lylScale(11) = Form1.LYL11
        '=====================================================================
        yrScale(1) = Form1.YR1
        yrScale(2) = Form1.YR2
        yrScale(3) = Form1.YR3
        yrScale(4) = Form1.YR4
        yrScale(5) = Form1.YR5
        yrScale(6) = Form1.YR6
        yrScale(7) = Form1.YR7
        yrScale(8) = Form1.YR8
        yrScale(9) = Form1.YR9
        yrScale(10) = Form1.YR10
        yrScale(11) = Form1.YR11
        '=====================================================================
        ryrScale(1) = Form1.RYR1
        ryrScale(2) = Form1.RYR2
        ryrScale(3) = Form1.RYR3
        ryrScale(4) = Form1.RYR4
        ryrScale(5) = Form1.RYR5
        ryrScale(6) = Form1.RYR6
        ryrScale(7) = Form1.RYR7
        ryrScale(8) = Form1.RYR8
        ryrScale(9) = Form1.RYR9
        ryrScale(10) = Form1.RYR10
        ' When this last statement runs, label_arry has stored 376 references in all, 288 value
        ' labels and 88 scale labels. From then on every slot from 1 up to each array's upper
        ' bound is set.
        ryrScale(11) = Form1.RYR11
    End Sub
    '====================================================================
    Public Sub ShowGridInP1()
        ' Makes the grid lines on the first plot visible by setting the Visible property on each
        ' named control. The names are not a complete sequence: some numbers are skipped in each
        ' group. A loop over a plain numeric range would therefore reach controls this method
        ' never touches.
        Form1.glH2.Visible = True
        ' Each assignment changes only the Visible property; position, size and color stay as set
        ' on the form. Making an already visible control visible has no further effect, so calling
        ' this twice in a row gives the same result as calling it once.
        Form1.glH3.Visible = True
        Form1.glH4.Visible = True
        Form1.glH5.Visible = True
        Form1.glH6.Visible = True
        Form1.glH7.Visible = True
        Form1.glH8.Visible = True
        Form1.glH9.Visible = True
        Form1.glH10.Visible = True
        ' glH11 is skipped, so the glH lines set here are 2 to 10 and 12 to 21.
        Form1.glH12.Visible = True
        Form1.glH13.Visible = True
        Form1.glH14.Visible = True
        Form1.glH15.Visible = True
        Form1.glH16.Visible = True
        Form1.glH17.Visible = True
        Form1.glH18.Visible = True
        Form1.glH19.Visible = True
        Form1.glH20.Visible = True
        Form1.glH21.Visible = True

        ' The glY lines run 2 to 10 with no gap, nine controls, and HideGridInP1 turns off exactly
        ' these nine again.
        Form1.glY2.Visible = True
        Form1.glY3.Visible = True
        Form1.glY4.Visible = True
        Form1.glY5.Visible = True
        Form1.glY6.Visible = True
        Form1.glY7.Visible = True
        Form1.glY8.Visible = True
        Form1.glY9.Visible = True
        Form1.glY10.Visible = True
        ' Only glx2 to glx5 and glx12 to glx16 are set here.
        Form1.glx2.Visible = True
        Form1.glx3.Visible = True
        Form1.glx4.Visible = True
        Form1.glx5.Visible = True
        Form1.glx12.Visible = True
        Form1.glx13.Visible = True
        Form1.glx14.Visible = True
        Form1.glx15.Visible = True
        Form1.glx16.Visible = True
        ' In all this method turns on 41 controls: 19 glH, 9 glY, 9 glx and 4 glv. HideGridInP1
        ' turns off only the 28 glH and glY ones, so after a Show then a Hide the 13 glx and glv
        ' lines are left visible by these two methods.
        Form1.glv2.Visible = True
        Form1.glv3.Visible = True
        Form1.glv4.Visible = True
        Form1.glv5.Visible = True
    End Sub
    ''' <summary>
    ''' Hides only the glH and glY lines, using the same numbers that ShowGridInP1 uses for those
    ''' two groups. The glx and glv lines that ShowGridInP1 makes visible are not changed here, so
    ''' they keep whatever visibility they had before.
    ''' </summary>
    Public Sub HideGridInP1()
        ' Setting Visible to False hides a control without removing it from the form. ShowGridInP1
        ' can therefore make it visible again later without creating it anew.
        Form1.glH2.Visible = False
        Form1.glH3.Visible = False
        Form1.glH4.Visible = False
        Form1.glH5.Visible = False
        Form1.glH6.Visible = False
        Form1.glH7.Visible = False
        Form1.glH8.Visible = False
        Form1.glH9.Visible = False
        Form1.glH10.Visible = False
        ' glH11 is skipped here just as in ShowGridInP1, so neither method changes its visibility
        ' and it keeps whatever state other code or the form's designer gave it.
        Form1.glH12.Visible = False
        Form1.glH13.Visible = False
        Form1.glH14.Visible = False
        Form1.glH15.Visible = False
        Form1.glH16.Visible = False
        Form1.glH17.Visible = False
        Form1.glH18.Visible = False
        Form1.glH19.Visible = False
        Form1.glH20.Visible = False
        Form1.glH21.Visible = False

        ' These nine glY statements match those in ShowGridInP1 number for number. A Show followed
        ' by a Hide therefore leaves glY2 to glY10 hidden, whatever their state was before the
        ' Show.
        Form1.glY2.Visible = False
        Form1.glY3.Visible = False
        Form1.glY4.Visible = False
        Form1.glY5.Visible = False
        Form1.glY6.Visible = False
        Form1.glY7.Visible = False
        Form1.glY8.Visible = False
        Form1.glY9.Visible = False
        Form1.glY10.Visible = False
    End Sub
    '====================================================================
    Public Sub pslClear_Contents()
        ' Sets the text of all 288 value labels (da, ds, dc and di, 1 to 72 each) to the empty
        ' string. It reaches the labels by their control names and does not go through the arrays,
        ' so it works even before label_arry has run. The axis-scale labels are not cleared here.
        ' Each label keeps its Visible setting and only loses its text.
        Form1.da1.Text = "" : Form1.da2.Text = "" : Form1.da3.Text = "" : Form1.da4.Text = ""
        ' Statements joined by a colon run as separate statements from left to right, four to a
        ' line here, so each group of 72 labels takes 18 lines. A label added to a group on the
        ' form needs its own statement added to that group.
        Form1.da5.Text = "" : Form1.da6.Text = "" : Form1.da7.Text = "" : Form1.da8.Text = ""
        Form1.da9.Text = "" : Form1.da10.Text = "" : Form1.da11.Text = "" : Form1.da12.Text = ""
        Form1.da13.Text = "" : Form1.da14.Text = "" : Form1.da15.Text = "" : Form1.da16.Text = ""
        Form1.da17.Text = "" : Form1.da18.Text = "" : Form1.da19.Text = "" : Form1.da20.Text = ""
        Form1.da21.Text = "" : Form1.da22.Text = "" : Form1.da23.Text = "" : Form1.da24.Text = ""
        Form1.da25.Text = "" : Form1.da26.Text = "" : Form1.da27.Text = "" : Form1.da28.Text = ""
        Form1.da29.Text = "" : Form1.da30.Text = "" : Form1.da31.Text = "" : Form1.da32.Text = ""
        Form1.da33.Text = "" : Form1.da34.Text = "" : Form1.da35.Text = "" : Form1.da36.Text = ""
        Form1.da37.Text = "" : Form1.da38.Text = "" : Form1.da39.Text = "" : Form1.da40.Text = ""
        Form1.da41.Text = "" : Form1.da42.Text = "" : Form1.da43.Text = "" : Form1.da44.Text = ""
        Form1.da45.Text = "" : Form1.da46.Text = "" : Form1.da47.Text = "" : Form1.da48.Text = ""
        Form1.da49.Text = "" : Form1.da50.Text = "" : Form1.da51.Text = "" : Form1.da52.Text = ""
        Form1.da53.Text = "" : Form1.da54.Text = "" : Form1.da55.Text = "" : Form1.da56.Text = ""
        Form1.da57.Text = "" : Form1.da58.Text = "" : Form1.da59.Text = "" : Form1.da60.Text = ""
        Form1.da61.Text = "" : Form1.da62.Text = "" : Form1.da63.Text = "" : Form1.da64.Text = ""
        Form1.da65.Text = "" : Form1.da66.Text = "" : Form1.da67.Text = "" : Form1.da68.Text = ""
        Form1.da69.Text = "" : Form1.da70.Text = "" : Form1.da71.Text = "" : Form1.da72.Text = ""
        '=======================================================================================
        Form1.ds1.Text = "" : Form1.ds2.Text = "" : Form1.ds3.Text = "" : Form1.ds4.Text = ""
        ' Same 1 to 72 range as the da labels above, so slot k in each array is cleared at the
        ' same time.
        Form1.ds5.Text = "" : Form1.ds6.Text = "" : Form1.ds7.Text = "" : Form1.ds8.Text = ""
        ' The ds group continues here from ds5 onward. The four statements on the line before the
        ' comment above already cleared ds1 to ds4, so no ds label from 1 to 72 is missed.
        Form1.ds9.Text = "" : Form1.ds10.Text = "" : Form1.ds11.Text = "" : Form1.ds12.Text = ""
        Form1.ds13.Text = "" : Form1.ds14.Text = "" : Form1.ds15.Text = "" : Form1.ds16.Text = ""
        Form1.ds17.Text = "" : Form1.ds18.Text = "" : Form1.ds19.Text = "" : Form1.ds20.Text = ""
        Form1.ds21.Text = "" : Form1.ds22.Text = "" : Form1.ds23.Text = "" : Form1.ds24.Text = ""
        Form1.ds25.Text = "" : Form1.ds26.Text = "" : Form1.ds27.Text = "" : Form1.ds28.Text = ""
        Form1.ds29.Text = "" : Form1.ds30.Text = "" : Form1.ds31.Text = "" : Form1.ds32.Text = ""
        Form1.ds33.Text = "" : Form1.ds34.Text = "" : Form1.ds35.Text = "" : Form1.ds36.Text = ""
        Form1.ds37.Text = "" : Form1.ds38.Text = "" : Form1.ds39.Text = "" : Form1.ds40.Text = ""
        Form1.ds41.Text = "" : Form1.ds42.Text = "" : Form1.ds43.Text = "" : Form1.ds44.Text = ""
        Form1.ds45.Text = "" : Form1.ds46.Text = "" : Form1.ds47.Text = "" : Form1.ds48.Text = ""
        Form1.ds49.Text = "" : Form1.ds50.Text = "" : Form1.ds51.Text = "" : Form1.ds52.Text = ""
        Form1.ds53.Text = "" : Form1.ds54.Text = "" : Form1.ds55.Text = "" : Form1.ds56.Text = ""
        Form1.ds57.Text = "" : Form1.ds58.Text = "" : Form1.ds59.Text = "" : Form1.ds60.Text = ""
        Form1.ds61.Text = "" : Form1.ds62.Text = "" : Form1.ds63.Text = "" : Form1.ds64.Text = ""
        Form1.ds65.Text = "" : Form1.ds66.Text = "" : Form1.ds67.Text = "" : Form1.ds68.Text = ""
        Form1.ds69.Text = "" : Form1.ds70.Text = "" : Form1.ds71.Text = "" : Form1.ds72.Text = ""
        '============================================================================================
        Form1.dc1.Text = "" : Form1.dc2.Text = "" : Form1.dc3.Text = "" : Form1.dc4.Text = ""
        ' The dc labels are reached by name on the default form instance. Once label_arry has run,
        ' LAdc(k) and dc k are the same object, so clearing them here is seen through LAdc as
        ' well.
        Form1.dc5.Text = "" : Form1.dc6.Text = "" : Form1.dc7.Text = "" : Form1.dc8.Text = ""
        Form1.dc9.Text = "" : Form1.dc10.Text = "" : Form1.dc11.Text = "" : Form1.dc12.Text = ""
        Form1.dc13.Text = "" : Form1.dc14.Text = "" : Form1.dc15.Text = "" : Form1.dc16.Text = ""
        Form1.dc17.Text = "" : Form1.dc18.Text = "" : Form1.dc19.Text = "" : Form1.dc20.Text = ""
        Form1.dc21.Text = "" : Form1.dc22.Text = "" : Form1.dc23.Text = "" : Form1.dc24.Text = ""
        Form1.dc25.Text = "" : Form1.dc26.Text = "" : Form1.dc27.Text = "" : Form1.dc28.Text = ""
        Form1.dc29.Text = "" : Form1.dc30.Text = "" : Form1.dc31.Text = "" : Form1.dc32.Text = ""
        Form1.dc33.Text = "" : Form1.dc34.Text = "" : Form1.dc35.Text = "" : Form1.dc36.Text = ""
        Form1.dc37.Text = "" : Form1.dc38.Text = "" : Form1.dc39.Text = "" : Form1.dc40.Text = ""
        Form1.dc41.Text = "" : Form1.dc42.Text = "" : Form1.dc43.Text = "" : Form1.dc44.Text = ""
        Form1.dc45.Text = "" : Form1.dc46.Text = "" : Form1.dc47.Text = "" : Form1.dc48.Text = ""
        Form1.dc49.Text = "" : Form1.dc50.Text = "" : Form1.dc51.Text = "" : Form1.dc52.Text = ""
        Form1.dc53.Text = "" : Form1.dc54.Text = "" : Form1.dc55.Text = "" : Form1.dc56.Text = ""
        Form1.dc57.Text = "" : Form1.dc58.Text = "" : Form1.dc59.Text = "" : Form1.dc60.Text = ""
        Form1.dc61.Text = "" : Form1.dc62.Text = "" : Form1.dc63.Text = "" : Form1.dc64.Text = ""
        Form1.dc65.Text = "" : Form1.dc66.Text = "" : Form1.dc67.Text = "" : Form1.dc68.Text = ""
        Form1.dc69.Text = "" : Form1.dc70.Text = "" : Form1.dc71.Text = "" : Form1.dc72.Text = ""
        '==================================================================================================
        'data sample overlay above the curves
        Form1.di1.Text = "" : Form1.di2.Text = "" : Form1.di3.Text = "" : Form1.di4.Text = ""
        ' After this block all four groups are empty, so LAda, LAds, LAdc and LAdi reach the same
        ' 288 blank labels until other code writes new text into them.
        Form1.di5.Text = "" : Form1.di6.Text = "" : Form1.di7.Text = "" : Form1.di8.Text = ""
        Form1.di9.Text = "" : Form1.di10.Text = "" : Form1.di11.Text = "" : Form1.di12.Text = ""
        Form1.di13.Text = "" : Form1.di14.Text = "" : Form1.di15.Text = "" : Form1.di16.Text = ""
        Form1.di17.Text = "" : Form1.di18.Text = "" : Form1.di19.Text = "" : Form1.di20.Text = ""
        Form1.di21.Text = "" : Form1.di22.Text = "" : Form1.di23.Text = "" : Form1.di24.Text = ""
        Form1.di25.Text = "" : Form1.di26.Text = "" : Form1.di27.Text = "" : Form1.di28.Text = ""
        Form1.di29.Text = "" : Form1.di30.Text = "" : Form1.di31.Text = "" : Form1.di32.Text = ""
        Form1.di33.Text = "" : Form1.di34.Text = "" : Form1.di35.Text = "" : Form1.di36.Text = ""
        Form1.di37.Text = "" : Form1.di38.Text = "" : Form1.di39.Text = "" : Form1.di40.Text = ""
        Form1.di41.Text = "" : Form1.di42.Text = "" : Form1.di43.Text = "" : Form1.di44.Text = ""
        Form1.di45.Text = "" : Form1.di46.Text = "" : Form1.di47.Text = "" : Form1.di48.Text = ""
        Form1.di49.Text = "" : Form1.di50.Text = "" : Form1.di51.Text = "" : Form1.di52.Text = ""
        Form1.di53.Text = "" : Form1.di54.Text = "" : Form1.di55.Text = "" : Form1.di56.Text = ""
        Form1.di57.Text = "" : Form1.di58.Text = "" : Form1.di59.Text = "" : Form1.di60.Text = ""
        Form1.di61.Text = "" : Form1.di62.Text = "" : Form1.di63.Text = "" : Form1.di64.Text = ""
        Form1.di65.Text = "" : Form1.di66.Text = "" : Form1.di67.Text = "" : Form1.di68.Text = ""
        ' The method has no guard or early exit, so it runs all 288 assignments on every call. A
        ' call made when the labels are already empty leaves them empty and has no other effect.
        Form1.di69.Text = "" : Form1.di70.Text = "" : Form1.di71.Text = "" : Form1.di72.Text = ""
    End Sub
    '==================================================================================================
End Module
