Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.di72 = New System.Windows.Forms.Label()
        Me.di71 = New System.Windows.Forms.Label()
        Me.di70 = New System.Windows.Forms.Label()
        Me.di69 = New System.Windows.Forms.Label()
        Me.di68 = New System.Windows.Forms.Label()
        Me.di67 = New System.Windows.Forms.Label()
        Me.di66 = New System.Windows.Forms.Label()
        Me.di65 = New System.Windows.Forms.Label()
        Me.di64 = New System.Windows.Forms.Label()
        Me.di63 = New System.Windows.Forms.Label()
        Me.di62 = New System.Windows.Forms.Label()
        Me.di61 = New System.Windows.Forms.Label()
        Me.di60 = New System.Windows.Forms.Label()
        Me.di59 = New System.Windows.Forms.Label()
        Me.di58 = New System.Windows.Forms.Label()
        Me.di57 = New System.Windows.Forms.Label()
        Me.di54 = New System.Windows.Forms.Label()
        Me.di56 = New System.Windows.Forms.Label()
        Me.di55 = New System.Windows.Forms.Label()
        Me.di53 = New System.Windows.Forms.Label()
        Me.di52 = New System.Windows.Forms.Label()
        Me.di51 = New System.Windows.Forms.Label()
        Me.di50 = New System.Windows.Forms.Label()
        Me.dc70 = New System.Windows.Forms.Label()
        Me.dc71 = New System.Windows.Forms.Label()
        Me.dc72 = New System.Windows.Forms.Label()
        Me.dc59 = New System.Windows.Forms.Label()
        Me.dc60 = New System.Windows.Forms.Label()
        Me.dc61 = New System.Windows.Forms.Label()
        Me.dc57 = New System.Windows.Forms.Label()
        Me.dc53 = New System.Windows.Forms.Label()
        Me.dc54 = New System.Windows.Forms.Label()
        Me.dc55 = New System.Windows.Forms.Label()
        Me.dc51 = New System.Windows.Forms.Label()
        Me.dc52 = New System.Windows.Forms.Label()
        Me.dc50 = New System.Windows.Forms.Label()
        Me.dc62 = New System.Windows.Forms.Label()
        Me.dc63 = New System.Windows.Forms.Label()
        Me.dc64 = New System.Windows.Forms.Label()
        Me.dc65 = New System.Windows.Forms.Label()
        Me.dc66 = New System.Windows.Forms.Label()
        Me.dc67 = New System.Windows.Forms.Label()
        Me.dc68 = New System.Windows.Forms.Label()
        Me.dc69 = New System.Windows.Forms.Label()
        Me.dc56 = New System.Windows.Forms.Label()
        Me.dc58 = New System.Windows.Forms.Label()
        Me.ds70 = New System.Windows.Forms.Label()
        Me.ds71 = New System.Windows.Forms.Label()
        Me.ds72 = New System.Windows.Forms.Label()
        Me.da70 = New System.Windows.Forms.Label()
        Me.da71 = New System.Windows.Forms.Label()
        Me.da72 = New System.Windows.Forms.Label()
        Me.ds59 = New System.Windows.Forms.Label()
        Me.ds60 = New System.Windows.Forms.Label()
        Me.ds61 = New System.Windows.Forms.Label()
        Me.ds57 = New System.Windows.Forms.Label()
        Me.ds53 = New System.Windows.Forms.Label()
        Me.ds54 = New System.Windows.Forms.Label()
        Me.ds55 = New System.Windows.Forms.Label()
        Me.ds51 = New System.Windows.Forms.Label()
        Me.ds52 = New System.Windows.Forms.Label()
        Me.ds50 = New System.Windows.Forms.Label()
        Me.ds62 = New System.Windows.Forms.Label()
        Me.ds63 = New System.Windows.Forms.Label()
        Me.ds64 = New System.Windows.Forms.Label()
        Me.ds65 = New System.Windows.Forms.Label()
        Me.ds66 = New System.Windows.Forms.Label()
        Me.ds67 = New System.Windows.Forms.Label()
        Me.ds68 = New System.Windows.Forms.Label()
        Me.ds69 = New System.Windows.Forms.Label()
        Me.ds56 = New System.Windows.Forms.Label()
        Me.ds58 = New System.Windows.Forms.Label()
        Me.da59 = New System.Windows.Forms.Label()
        Me.da60 = New System.Windows.Forms.Label()
        Me.da61 = New System.Windows.Forms.Label()
        Me.da57 = New System.Windows.Forms.Label()
        Me.da53 = New System.Windows.Forms.Label()
        Me.da54 = New System.Windows.Forms.Label()
        Me.da55 = New System.Windows.Forms.Label()
        Me.da51 = New System.Windows.Forms.Label()
        Me.da52 = New System.Windows.Forms.Label()
        Me.da50 = New System.Windows.Forms.Label()
        Me.da62 = New System.Windows.Forms.Label()
        Me.da63 = New System.Windows.Forms.Label()
        Me.da64 = New System.Windows.Forms.Label()
        Me.da65 = New System.Windows.Forms.Label()
        Me.da66 = New System.Windows.Forms.Label()
        Me.da67 = New System.Windows.Forms.Label()
        Me.da68 = New System.Windows.Forms.Label()
        Me.da69 = New System.Windows.Forms.Label()
        Me.da56 = New System.Windows.Forms.Label()
        Me.da58 = New System.Windows.Forms.Label()
        Me.di49 = New System.Windows.Forms.Label()
        Me.dc49 = New System.Windows.Forms.Label()
        Me.ds49 = New System.Windows.Forms.Label()
        Me.da49 = New System.Windows.Forms.Label()
        Me.di48 = New System.Windows.Forms.Label()
        Me.di47 = New System.Windows.Forms.Label()
        Me.di46 = New System.Windows.Forms.Label()
        Me.di45 = New System.Windows.Forms.Label()
        Me.di44 = New System.Windows.Forms.Label()
        Me.di43 = New System.Windows.Forms.Label()
        Me.di41 = New System.Windows.Forms.Label()
        Me.di42 = New System.Windows.Forms.Label()
        Me.di40 = New System.Windows.Forms.Label()
        Me.di39 = New System.Windows.Forms.Label()
        Me.di38 = New System.Windows.Forms.Label()
        Me.di37 = New System.Windows.Forms.Label()
        Me.di36 = New System.Windows.Forms.Label()
        Me.di35 = New System.Windows.Forms.Label()
        Me.di34 = New System.Windows.Forms.Label()
        Me.di30 = New System.Windows.Forms.Label()
        Me.di33 = New System.Windows.Forms.Label()
        Me.di32 = New System.Windows.Forms.Label()
        Me.di31 = New System.Windows.Forms.Label()
        Me.di29 = New System.Windows.Forms.Label()
        Me.di28 = New System.Windows.Forms.Label()
        Me.di27 = New System.Windows.Forms.Label()
        Me.di26 = New System.Windows.Forms.Label()
        Me.dc46 = New System.Windows.Forms.Label()
        Me.dc47 = New System.Windows.Forms.Label()
        Me.dc48 = New System.Windows.Forms.Label()
        Me.dc35 = New System.Windows.Forms.Label()
        Me.dc36 = New System.Windows.Forms.Label()
        Me.Dc37 = New System.Windows.Forms.Label()
        Me.dc33 = New System.Windows.Forms.Label()
        Me.dc29 = New System.Windows.Forms.Label()
        Me.dc30 = New System.Windows.Forms.Label()
        Me.dc31 = New System.Windows.Forms.Label()
        Me.dc27 = New System.Windows.Forms.Label()
        Me.dc28 = New System.Windows.Forms.Label()
        Me.dc26 = New System.Windows.Forms.Label()
        Me.dc38 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tFileName = New System.Windows.Forms.TextBox()
        Me.tDateTime = New System.Windows.Forms.TextBox()
        Me.tSample = New System.Windows.Forms.TextBox()
        Me.tInCharge = New System.Windows.Forms.TextBox()
        Me.tRemarks = New System.Windows.Forms.TextBox()
        Me.tOperator = New System.Windows.Forms.TextBox()
        Me.tHVmA = New System.Windows.Forms.TextBox()
        Me.tSource = New System.Windows.Forms.TextBox()
        Me.dc39 = New System.Windows.Forms.Label()
        Me.dc40 = New System.Windows.Forms.Label()
        Me.dc41 = New System.Windows.Forms.Label()
        Me.dc42 = New System.Windows.Forms.Label()
        Me.YL9 = New System.Windows.Forms.Label()
        Me.YL8 = New System.Windows.Forms.Label()
        Me.YL7 = New System.Windows.Forms.Label()
        Me.YL6 = New System.Windows.Forms.Label()
        Me.dc43 = New System.Windows.Forms.Label()
        Me.YR2 = New System.Windows.Forms.Label()
        Me.YR1 = New System.Windows.Forms.Label()
        Me.YL10 = New System.Windows.Forms.Label()
        Me.YL5 = New System.Windows.Forms.Label()
        Me.YL4 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.lFileName = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lStepTime = New System.Windows.Forms.Label()
        Me.lStepSize = New System.Windows.Forms.Label()
        Me.lStopAngle = New System.Windows.Forms.Label()
        Me.lStartAngle = New System.Windows.Forms.Label()
        Me.lDateTime = New System.Windows.Forms.Label()
        Me.lSample = New System.Windows.Forms.Label()
        Me.tStepTime = New System.Windows.Forms.TextBox()
        Me.tStepSize = New System.Windows.Forms.TextBox()
        Me.tStopAngle = New System.Windows.Forms.TextBox()
        Me.tStartAngle = New System.Windows.Forms.TextBox()
        Me.pDataLeft = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.dc44 = New System.Windows.Forms.Label()
        Me.dc45 = New System.Windows.Forms.Label()
        Me.dc32 = New System.Windows.Forms.Label()
        Me.dc34 = New System.Windows.Forms.Label()
        Me.ds46 = New System.Windows.Forms.Label()
        Me.ds47 = New System.Windows.Forms.Label()
        Me.ds48 = New System.Windows.Forms.Label()
        Me.da46 = New System.Windows.Forms.Label()
        Me.da47 = New System.Windows.Forms.Label()
        Me.da48 = New System.Windows.Forms.Label()
        Me.ds35 = New System.Windows.Forms.Label()
        Me.ds36 = New System.Windows.Forms.Label()
        Me.ds37 = New System.Windows.Forms.Label()
        Me.ds33 = New System.Windows.Forms.Label()
        Me.ds29 = New System.Windows.Forms.Label()
        Me.ds30 = New System.Windows.Forms.Label()
        Me.ds31 = New System.Windows.Forms.Label()
        Me.ds27 = New System.Windows.Forms.Label()
        Me.ds28 = New System.Windows.Forms.Label()
        Me.ds26 = New System.Windows.Forms.Label()
        Me.ds38 = New System.Windows.Forms.Label()
        Me.ds39 = New System.Windows.Forms.Label()
        Me.ds40 = New System.Windows.Forms.Label()
        Me.ds41 = New System.Windows.Forms.Label()
        Me.ds42 = New System.Windows.Forms.Label()
        Me.ds43 = New System.Windows.Forms.Label()
        Me.ds44 = New System.Windows.Forms.Label()
        Me.ds45 = New System.Windows.Forms.Label()
        Me.ds32 = New System.Windows.Forms.Label()
        Me.ds34 = New System.Windows.Forms.Label()
        Me.da35 = New System.Windows.Forms.Label()
        Me.da36 = New System.Windows.Forms.Label()
        Me.da37 = New System.Windows.Forms.Label()
        Me.da33 = New System.Windows.Forms.Label()
        Me.da29 = New System.Windows.Forms.Label()
        Me.da30 = New System.Windows.Forms.Label()
        Me.da31 = New System.Windows.Forms.Label()
        Me.da27 = New System.Windows.Forms.Label()
        Me.da28 = New System.Windows.Forms.Label()
        Me.da26 = New System.Windows.Forms.Label()
        Me.da38 = New System.Windows.Forms.Label()
        Me.da39 = New System.Windows.Forms.Label()
        Me.da40 = New System.Windows.Forms.Label()
        Me.da41 = New System.Windows.Forms.Label()
        Me.da42 = New System.Windows.Forms.Label()
        Me.da43 = New System.Windows.Forms.Label()
        Me.da44 = New System.Windows.Forms.Label()
        Me.da45 = New System.Windows.Forms.Label()
        Me.da32 = New System.Windows.Forms.Label()
        Me.da34 = New System.Windows.Forms.Label()
        Me.di25 = New System.Windows.Forms.Label()
        Me.dc25 = New System.Windows.Forms.Label()
        Me.ds25 = New System.Windows.Forms.Label()
        Me.da25 = New System.Windows.Forms.Label()
        Me.di24 = New System.Windows.Forms.Label()
        Me.di23 = New System.Windows.Forms.Label()
        Me.di22 = New System.Windows.Forms.Label()
        Me.di21 = New System.Windows.Forms.Label()
        Me.di20 = New System.Windows.Forms.Label()
        Me.di19 = New System.Windows.Forms.Label()
        Me.di17 = New System.Windows.Forms.Label()
        Me.di16 = New System.Windows.Forms.Label()
        Me.di18 = New System.Windows.Forms.Label()
        Me.di15 = New System.Windows.Forms.Label()
        Me.di6 = New System.Windows.Forms.Label()
        Me.di14 = New System.Windows.Forms.Label()
        Me.di13 = New System.Windows.Forms.Label()
        Me.di12 = New System.Windows.Forms.Label()
        Me.di11 = New System.Windows.Forms.Label()
        Me.di10 = New System.Windows.Forms.Label()
        Me.di9 = New System.Windows.Forms.Label()
        Me.di8 = New System.Windows.Forms.Label()
        Me.di7 = New System.Windows.Forms.Label()
        Me.di5 = New System.Windows.Forms.Label()
        Me.di4 = New System.Windows.Forms.Label()
        Me.di3 = New System.Windows.Forms.Label()
        Me.di2 = New System.Windows.Forms.Label()
        Me.dc22 = New System.Windows.Forms.Label()
        Me.dc23 = New System.Windows.Forms.Label()
        Me.dc24 = New System.Windows.Forms.Label()
        Me.dc11 = New System.Windows.Forms.Label()
        Me.dc12 = New System.Windows.Forms.Label()
        Me.dc13 = New System.Windows.Forms.Label()
        Me.dc9 = New System.Windows.Forms.Label()
        Me.dc5 = New System.Windows.Forms.Label()
        Me.dc6 = New System.Windows.Forms.Label()
        Me.dc7 = New System.Windows.Forms.Label()
        Me.dc3 = New System.Windows.Forms.Label()
        Me.dc4 = New System.Windows.Forms.Label()
        Me.dc2 = New System.Windows.Forms.Label()
        Me.dc14 = New System.Windows.Forms.Label()
        Me.dc15 = New System.Windows.Forms.Label()
        Me.dc16 = New System.Windows.Forms.Label()
        Me.dc17 = New System.Windows.Forms.Label()
        Me.dc18 = New System.Windows.Forms.Label()
        Me.dc19 = New System.Windows.Forms.Label()
        Me.dc20 = New System.Windows.Forms.Label()
        Me.dc21 = New System.Windows.Forms.Label()
        Me.dc8 = New System.Windows.Forms.Label()
        Me.dc10 = New System.Windows.Forms.Label()
        Me.ds22 = New System.Windows.Forms.Label()
        Me.ds23 = New System.Windows.Forms.Label()
        Me.ds24 = New System.Windows.Forms.Label()
        Me.da22 = New System.Windows.Forms.Label()
        Me.da23 = New System.Windows.Forms.Label()
        Me.da24 = New System.Windows.Forms.Label()
        Me.ds11 = New System.Windows.Forms.Label()
        Me.ds12 = New System.Windows.Forms.Label()
        Me.ds13 = New System.Windows.Forms.Label()
        Me.ds9 = New System.Windows.Forms.Label()
        Me.ds5 = New System.Windows.Forms.Label()
        Me.ds6 = New System.Windows.Forms.Label()
        Me.ds7 = New System.Windows.Forms.Label()
        Me.ds3 = New System.Windows.Forms.Label()
        Me.ds4 = New System.Windows.Forms.Label()
        Me.ds2 = New System.Windows.Forms.Label()
        Me.ds14 = New System.Windows.Forms.Label()
        Me.ds15 = New System.Windows.Forms.Label()
        Me.ds16 = New System.Windows.Forms.Label()
        Me.ds17 = New System.Windows.Forms.Label()
        Me.ds18 = New System.Windows.Forms.Label()
        Me.ds19 = New System.Windows.Forms.Label()
        Me.ds20 = New System.Windows.Forms.Label()
        Me.ds21 = New System.Windows.Forms.Label()
        Me.ds8 = New System.Windows.Forms.Label()
        Me.ds10 = New System.Windows.Forms.Label()
        Me.da11 = New System.Windows.Forms.Label()
        Me.da12 = New System.Windows.Forms.Label()
        Me.da13 = New System.Windows.Forms.Label()
        Me.da9 = New System.Windows.Forms.Label()
        Me.da5 = New System.Windows.Forms.Label()
        Me.da6 = New System.Windows.Forms.Label()
        Me.da7 = New System.Windows.Forms.Label()
        Me.da3 = New System.Windows.Forms.Label()
        Me.da4 = New System.Windows.Forms.Label()
        Me.da2 = New System.Windows.Forms.Label()
        Me.da14 = New System.Windows.Forms.Label()
        Me.da15 = New System.Windows.Forms.Label()
        Me.da16 = New System.Windows.Forms.Label()
        Me.da17 = New System.Windows.Forms.Label()
        Me.da18 = New System.Windows.Forms.Label()
        Me.da19 = New System.Windows.Forms.Label()
        Me.da20 = New System.Windows.Forms.Label()
        Me.da21 = New System.Windows.Forms.Label()
        Me.da8 = New System.Windows.Forms.Label()
        Me.da10 = New System.Windows.Forms.Label()
        Me.di1 = New System.Windows.Forms.Label()
        Me.dc1 = New System.Windows.Forms.Label()
        Me.ds1 = New System.Windows.Forms.Label()
        Me.da1 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.YR3 = New System.Windows.Forms.Label()
        Me.InputDataRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.YR4 = New System.Windows.Forms.Label()
        Me.YR5 = New System.Windows.Forms.Label()
        Me.MultipleGraphsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YR7 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyXYScalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontPeakLabels_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Color_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.XraySouceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Exit_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportASCIIDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.SavePeakSearchDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.PortraitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.LandscapeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.Print_FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintGraph_FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintGraphWithData_FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.Exit_FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.GridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.HideGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.PeakLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowPeakLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.HidePeakLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.PointersAndCrosshairsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearGraphsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.DefaultSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProcessesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BaselineStrippingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SmoothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.PeakSearch_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ParticleSizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintGraph_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintGraphWithData_BarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.glx5 = New System.Windows.Forms.Label()
        Me.glx4 = New System.Windows.Forms.Label()
        Me.glv5 = New System.Windows.Forms.Label()
        Me.glv4 = New System.Windows.Forms.Label()
        Me.glv3 = New System.Windows.Forms.Label()
        Me.glv2 = New System.Windows.Forms.Label()
        Me.glx3 = New System.Windows.Forms.Label()
        Me.glx2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BXB10 = New System.Windows.Forms.Label()
        Me.BXB9 = New System.Windows.Forms.Label()
        Me.RYR6 = New System.Windows.Forms.Label()
        Me.LYL11 = New System.Windows.Forms.Label()
        Me.TXT9 = New System.Windows.Forms.Label()
        Me.RYR11 = New System.Windows.Forms.Label()
        Me.RYR10 = New System.Windows.Forms.Label()
        Me.RYR9 = New System.Windows.Forms.Label()
        Me.lTitle_P2 = New System.Windows.Forms.Label()
        Me.glH7 = New System.Windows.Forms.Label()
        Me.glH6 = New System.Windows.Forms.Label()
        Me.glH5 = New System.Windows.Forms.Label()
        Me.glH4 = New System.Windows.Forms.Label()
        Me.glH3 = New System.Windows.Forms.Label()
        Me.glH2 = New System.Windows.Forms.Label()
        Me.XB9 = New System.Windows.Forms.Label()
        Me.YR6 = New System.Windows.Forms.Label()
        Me.RYR8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.XB10 = New System.Windows.Forms.Label()
        Me.XT10 = New System.Windows.Forms.Label()
        Me.YL11 = New System.Windows.Forms.Label()
        Me.XT9 = New System.Windows.Forms.Label()
        Me.YR11 = New System.Windows.Forms.Label()
        Me.YR10 = New System.Windows.Forms.Label()
        Me.YR9 = New System.Windows.Forms.Label()
        Me.YR8 = New System.Windows.Forms.Label()
        Me.RYR7 = New System.Windows.Forms.Label()
        Me.RYR5 = New System.Windows.Forms.Label()
        Me.RYR4 = New System.Windows.Forms.Label()
        Me.RYR3 = New System.Windows.Forms.Label()
        Me.RYR2 = New System.Windows.Forms.Label()
        Me.RYR1 = New System.Windows.Forms.Label()
        Me.LYL10 = New System.Windows.Forms.Label()
        Me.LYL9 = New System.Windows.Forms.Label()
        Me.LYL8 = New System.Windows.Forms.Label()
        Me.LYL7 = New System.Windows.Forms.Label()
        Me.LYL6 = New System.Windows.Forms.Label()
        Me.LYL5 = New System.Windows.Forms.Label()
        Me.LYL4 = New System.Windows.Forms.Label()
        Me.LYL3 = New System.Windows.Forms.Label()
        Me.LYL2 = New System.Windows.Forms.Label()
        Me.LYL1 = New System.Windows.Forms.Label()
        Me.BXB11 = New System.Windows.Forms.Label()
        Me.BXB8 = New System.Windows.Forms.Label()
        Me.BXB7 = New System.Windows.Forms.Label()
        Me.BXB6 = New System.Windows.Forms.Label()
        Me.BXB5 = New System.Windows.Forms.Label()
        Me.BXB4 = New System.Windows.Forms.Label()
        Me.BXB3 = New System.Windows.Forms.Label()
        Me.BXB2 = New System.Windows.Forms.Label()
        Me.BXB1 = New System.Windows.Forms.Label()
        Me.TXT11 = New System.Windows.Forms.Label()
        Me.TXT8 = New System.Windows.Forms.Label()
        Me.TXT7 = New System.Windows.Forms.Label()
        Me.TXT6 = New System.Windows.Forms.Label()
        Me.glH8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TXT1 = New System.Windows.Forms.Label()
        Me.glx12 = New System.Windows.Forms.Label()
        Me.glx16 = New System.Windows.Forms.Label()
        Me.glx15 = New System.Windows.Forms.Label()
        Me.glx14 = New System.Windows.Forms.Label()
        Me.glx13 = New System.Windows.Forms.Label()
        Me.TXT5 = New System.Windows.Forms.Label()
        Me.TXT4 = New System.Windows.Forms.Label()
        Me.TXT3 = New System.Windows.Forms.Label()
        Me.TXT2 = New System.Windows.Forms.Label()
        Me.xyTitle_P2 = New System.Windows.Forms.Label()
        Me.XB11 = New System.Windows.Forms.Label()
        Me.XB8 = New System.Windows.Forms.Label()
        Me.XB7 = New System.Windows.Forms.Label()
        Me.XB5 = New System.Windows.Forms.Label()
        Me.XB4 = New System.Windows.Forms.Label()
        Me.XB6 = New System.Windows.Forms.Label()
        Me.XB3 = New System.Windows.Forms.Label()
        Me.XB2 = New System.Windows.Forms.Label()
        Me.XB1 = New System.Windows.Forms.Label()
        Me.XT11 = New System.Windows.Forms.Label()
        Me.XT8 = New System.Windows.Forms.Label()
        Me.XT7 = New System.Windows.Forms.Label()
        Me.XT6 = New System.Windows.Forms.Label()
        Me.XT5 = New System.Windows.Forms.Label()
        Me.glY10 = New System.Windows.Forms.Label()
        Me.glY9 = New System.Windows.Forms.Label()
        Me.glY8 = New System.Windows.Forms.Label()
        Me.glY7 = New System.Windows.Forms.Label()
        Me.glY6 = New System.Windows.Forms.Label()
        Me.glY5 = New System.Windows.Forms.Label()
        Me.glY4 = New System.Windows.Forms.Label()
        Me.glY3 = New System.Windows.Forms.Label()
        Me.glY2 = New System.Windows.Forms.Label()
        Me.glH10 = New System.Windows.Forms.Label()
        Me.glH9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.YL1 = New System.Windows.Forms.Label()
        Me.XT1 = New System.Windows.Forms.Label()
        Me.glH21 = New System.Windows.Forms.Label()
        Me.glH20 = New System.Windows.Forms.Label()
        Me.glH19 = New System.Windows.Forms.Label()
        Me.glH18 = New System.Windows.Forms.Label()
        Me.glH17 = New System.Windows.Forms.Label()
        Me.glH16 = New System.Windows.Forms.Label()
        Me.glH15 = New System.Windows.Forms.Label()
        Me.glH14 = New System.Windows.Forms.Label()
        Me.glH13 = New System.Windows.Forms.Label()
        Me.glH12 = New System.Windows.Forms.Label()
        Me.lTitle_P1 = New System.Windows.Forms.Label()
        Me.glY11 = New System.Windows.Forms.Label()
        Me.glY1 = New System.Windows.Forms.Label()
        Me.glH11 = New System.Windows.Forms.Label()
        Me.glH1 = New System.Windows.Forms.Label()
        Me.YL3 = New System.Windows.Forms.Label()
        Me.YL2 = New System.Windows.Forms.Label()
        Me.XT4 = New System.Windows.Forms.Label()
        Me.XT3 = New System.Windows.Forms.Label()
        Me.XT2 = New System.Windows.Forms.Label()
        Me.xyTitle_P1 = New System.Windows.Forms.Label()
        Me.lInCharge = New System.Windows.Forms.Label()
        Me.lRemarks = New System.Windows.Forms.Label()
        Me.lOperator = New System.Windows.Forms.Label()
        Me.lTotalSteps = New System.Windows.Forms.Label()
        Me.lScanRange = New System.Windows.Forms.Label()
        Me.lHVmA = New System.Windows.Forms.Label()
        Me.lSource = New System.Windows.Forms.Label()
        Me.tTotalSteps = New System.Windows.Forms.TextBox()
        Me.tScanRange = New System.Windows.Forms.TextBox()
        Me.wBeta = New System.Windows.Forms.Label()
        Me.wAlpha2 = New System.Windows.Forms.Label()
        Me.wAlpha1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_Ka1_tt = New System.Windows.Forms.Label()
        Me.lbl_Ka1_d = New System.Windows.Forms.Label()
        Me.lbl_Ka1_cps = New System.Windows.Forms.Label()
        Me.lbl_Ka2_tt = New System.Windows.Forms.Label()
        Me.lbl_Ka2_d = New System.Windows.Forms.Label()
        Me.lbl_Ka2_cps = New System.Windows.Forms.Label()
        Me.lbl_Kb_tt = New System.Windows.Forms.Label()
        Me.lbl_Kb_d = New System.Windows.Forms.Label()
        Me.lbl_Kb_cps = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXT10 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ccResetR = New System.Windows.Forms.Button()
        Me.ccTextR = New System.Windows.Forms.Button()
        Me.ccXYScalesR = New System.Windows.Forms.Button()
        Me.ccGridR = New System.Windows.Forms.Button()
        Me.ccBackgroundR = New System.Windows.Forms.Button()
        Me.ccGraphR = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ccResetL = New System.Windows.Forms.Button()
        Me.ccTextL = New System.Windows.Forms.Button()
        Me.ccXYScalesL = New System.Windows.Forms.Button()
        Me.ccGridL = New System.Windows.Forms.Button()
        Me.ccBackgroundL = New System.Windows.Forms.Button()
        Me.ccGraphL = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.bpanel3OK = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.bUncheck = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PlotCustom = New System.Windows.Forms.Button()
        Me.PlotAuto = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.tBeta = New System.Windows.Forms.TextBox()
        Me.tAlpha2 = New System.Windows.Forms.TextBox()
        Me.tAlpha1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PeakSearch = New System.Windows.Forms.Button()
        Me.tb_psHeight = New System.Windows.Forms.TextBox()
        Me.tb_psWidth = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BackgroundLevel = New System.Windows.Forms.TextBox()
        Me.bBaseline = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.bSmoothing = New System.Windows.Forms.Button()
        Me.smoFactor = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.pDataLeft.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'di72
        '
        Me.di72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di72.Location = New System.Drawing.Point(188, 932)
        Me.di72.Name = "di72"
        Me.di72.Size = New System.Drawing.Size(52, 13)
        Me.di72.TabIndex = 605
        '
        'di71
        '
        Me.di71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di71.Location = New System.Drawing.Point(188, 919)
        Me.di71.Name = "di71"
        Me.di71.Size = New System.Drawing.Size(52, 13)
        Me.di71.TabIndex = 604
        '
        'di70
        '
        Me.di70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di70.Location = New System.Drawing.Point(188, 906)
        Me.di70.Name = "di70"
        Me.di70.Size = New System.Drawing.Size(52, 13)
        Me.di70.TabIndex = 603
        '
        'di69
        '
        Me.di69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di69.Location = New System.Drawing.Point(188, 893)
        Me.di69.Name = "di69"
        Me.di69.Size = New System.Drawing.Size(52, 13)
        Me.di69.TabIndex = 602
        '
        'di68
        '
        Me.di68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di68.Location = New System.Drawing.Point(188, 880)
        Me.di68.Name = "di68"
        Me.di68.Size = New System.Drawing.Size(52, 13)
        Me.di68.TabIndex = 601
        '
        'di67
        '
        Me.di67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di67.Location = New System.Drawing.Point(188, 867)
        Me.di67.Name = "di67"
        Me.di67.Size = New System.Drawing.Size(52, 13)
        Me.di67.TabIndex = 600
        '
        'di66
        '
        Me.di66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di66.Location = New System.Drawing.Point(191, 854)
        Me.di66.Name = "di66"
        Me.di66.Size = New System.Drawing.Size(52, 13)
        Me.di66.TabIndex = 599
        '
        'di65
        '
        Me.di65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di65.Location = New System.Drawing.Point(188, 841)
        Me.di65.Name = "di65"
        Me.di65.Size = New System.Drawing.Size(52, 13)
        Me.di65.TabIndex = 598
        '
        'di64
        '
        Me.di64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di64.Location = New System.Drawing.Point(188, 828)
        Me.di64.Name = "di64"
        Me.di64.Size = New System.Drawing.Size(52, 13)
        Me.di64.TabIndex = 597
        '
        'di63
        '
        Me.di63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di63.Location = New System.Drawing.Point(188, 815)
        Me.di63.Name = "di63"
        Me.di63.Size = New System.Drawing.Size(52, 13)
        Me.di63.TabIndex = 596
        '
        'di62
        '
        Me.di62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di62.Location = New System.Drawing.Point(188, 802)
        Me.di62.Name = "di62"
        Me.di62.Size = New System.Drawing.Size(52, 13)
        Me.di62.TabIndex = 595
        '
        'di61
        '
        Me.di61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di61.Location = New System.Drawing.Point(188, 789)
        Me.di61.Name = "di61"
        Me.di61.Size = New System.Drawing.Size(52, 13)
        Me.di61.TabIndex = 594
        '
        'di60
        '
        Me.di60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di60.Location = New System.Drawing.Point(188, 776)
        Me.di60.Name = "di60"
        Me.di60.Size = New System.Drawing.Size(52, 13)
        Me.di60.TabIndex = 593
        '
        'di59
        '
        Me.di59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di59.Location = New System.Drawing.Point(188, 763)
        Me.di59.Name = "di59"
        Me.di59.Size = New System.Drawing.Size(52, 13)
        Me.di59.TabIndex = 592
        '
        'di58
        '
        Me.di58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di58.Location = New System.Drawing.Point(188, 750)
        Me.di58.Name = "di58"
        Me.di58.Size = New System.Drawing.Size(52, 13)
        Me.di58.TabIndex = 591
        '
        'di57
        '
        Me.di57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di57.Location = New System.Drawing.Point(188, 737)
        Me.di57.Name = "di57"
        Me.di57.Size = New System.Drawing.Size(52, 13)
        Me.di57.TabIndex = 590
        '
        'di54
        '
        Me.di54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di54.Location = New System.Drawing.Point(187, 697)
        Me.di54.Name = "di54"
        Me.di54.Size = New System.Drawing.Size(52, 13)
        Me.di54.TabIndex = 587
        '
        'di56
        '
        Me.di56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di56.Location = New System.Drawing.Point(188, 724)
        Me.di56.Name = "di56"
        Me.di56.Size = New System.Drawing.Size(52, 13)
        Me.di56.TabIndex = 589
        '
        'di55
        '
        Me.di55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di55.Location = New System.Drawing.Point(188, 711)
        Me.di55.Name = "di55"
        Me.di55.Size = New System.Drawing.Size(52, 13)
        Me.di55.TabIndex = 588
        '
        'di53
        '
        Me.di53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di53.Location = New System.Drawing.Point(188, 685)
        Me.di53.Name = "di53"
        Me.di53.Size = New System.Drawing.Size(52, 13)
        Me.di53.TabIndex = 586
        '
        'di52
        '
        Me.di52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di52.Location = New System.Drawing.Point(188, 672)
        Me.di52.Name = "di52"
        Me.di52.Size = New System.Drawing.Size(52, 13)
        Me.di52.TabIndex = 585
        '
        'di51
        '
        Me.di51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di51.Location = New System.Drawing.Point(188, 659)
        Me.di51.Name = "di51"
        Me.di51.Size = New System.Drawing.Size(52, 13)
        Me.di51.TabIndex = 584
        '
        'di50
        '
        Me.di50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.di50.Location = New System.Drawing.Point(188, 646)
        Me.di50.Name = "di50"
        Me.di50.Size = New System.Drawing.Size(52, 13)
        Me.di50.TabIndex = 583
        '
        'dc70
        '
        Me.dc70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc70.Location = New System.Drawing.Point(132, 906)
        Me.dc70.Name = "dc70"
        Me.dc70.Size = New System.Drawing.Size(52, 13)
        Me.dc70.TabIndex = 582
        '
        'dc71
        '
        Me.dc71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc71.Location = New System.Drawing.Point(132, 919)
        Me.dc71.Name = "dc71"
        Me.dc71.Size = New System.Drawing.Size(52, 13)
        Me.dc71.TabIndex = 581
        '
        'dc72
        '
        Me.dc72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc72.Location = New System.Drawing.Point(132, 932)
        Me.dc72.Name = "dc72"
        Me.dc72.Size = New System.Drawing.Size(52, 13)
        Me.dc72.TabIndex = 580
        '
        'dc59
        '
        Me.dc59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc59.Location = New System.Drawing.Point(132, 763)
        Me.dc59.Name = "dc59"
        Me.dc59.Size = New System.Drawing.Size(52, 13)
        Me.dc59.TabIndex = 579
        '
        'dc60
        '
        Me.dc60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc60.Location = New System.Drawing.Point(132, 776)
        Me.dc60.Name = "dc60"
        Me.dc60.Size = New System.Drawing.Size(52, 13)
        Me.dc60.TabIndex = 578
        '
        'dc61
        '
        Me.dc61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc61.Location = New System.Drawing.Point(132, 789)
        Me.dc61.Name = "dc61"
        Me.dc61.Size = New System.Drawing.Size(52, 13)
        Me.dc61.TabIndex = 577
        '
        'dc57
        '
        Me.dc57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc57.Location = New System.Drawing.Point(132, 737)
        Me.dc57.Name = "dc57"
        Me.dc57.Size = New System.Drawing.Size(52, 13)
        Me.dc57.TabIndex = 576
        '
        'dc53
        '
        Me.dc53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc53.Location = New System.Drawing.Point(132, 685)
        Me.dc53.Name = "dc53"
        Me.dc53.Size = New System.Drawing.Size(52, 13)
        Me.dc53.TabIndex = 575
        '
        'dc54
        '
        Me.dc54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc54.Location = New System.Drawing.Point(132, 698)
        Me.dc54.Name = "dc54"
        Me.dc54.Size = New System.Drawing.Size(52, 13)
        Me.dc54.TabIndex = 574
        '
        'dc55
        '
        Me.dc55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc55.Location = New System.Drawing.Point(132, 711)
        Me.dc55.Name = "dc55"
        Me.dc55.Size = New System.Drawing.Size(52, 13)
        Me.dc55.TabIndex = 573
        '
        'dc51
        '
        Me.dc51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc51.Location = New System.Drawing.Point(132, 659)
        Me.dc51.Name = "dc51"
        Me.dc51.Size = New System.Drawing.Size(52, 13)
        Me.dc51.TabIndex = 572
        '
        'dc52
        '
        Me.dc52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc52.Location = New System.Drawing.Point(132, 672)
        Me.dc52.Name = "dc52"
        Me.dc52.Size = New System.Drawing.Size(52, 13)
        Me.dc52.TabIndex = 571
        '
        'dc50
        '
        Me.dc50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc50.Location = New System.Drawing.Point(132, 646)
        Me.dc50.Name = "dc50"
        Me.dc50.Size = New System.Drawing.Size(52, 13)
        Me.dc50.TabIndex = 570
        '
        'dc62
        '
        Me.dc62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc62.Location = New System.Drawing.Point(132, 802)
        Me.dc62.Name = "dc62"
        Me.dc62.Size = New System.Drawing.Size(52, 13)
        Me.dc62.TabIndex = 569
        '
        'dc63
        '
        Me.dc63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc63.Location = New System.Drawing.Point(132, 815)
        Me.dc63.Name = "dc63"
        Me.dc63.Size = New System.Drawing.Size(52, 13)
        Me.dc63.TabIndex = 568
        '
        'dc64
        '
        Me.dc64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc64.Location = New System.Drawing.Point(132, 828)
        Me.dc64.Name = "dc64"
        Me.dc64.Size = New System.Drawing.Size(52, 13)
        Me.dc64.TabIndex = 567
        '
        'dc65
        '
        Me.dc65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc65.Location = New System.Drawing.Point(132, 841)
        Me.dc65.Name = "dc65"
        Me.dc65.Size = New System.Drawing.Size(52, 13)
        Me.dc65.TabIndex = 566
        '
        'dc66
        '
        Me.dc66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc66.Location = New System.Drawing.Point(132, 854)
        Me.dc66.Name = "dc66"
        Me.dc66.Size = New System.Drawing.Size(52, 13)
        Me.dc66.TabIndex = 565
        '
        'dc67
        '
        Me.dc67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc67.Location = New System.Drawing.Point(132, 867)
        Me.dc67.Name = "dc67"
        Me.dc67.Size = New System.Drawing.Size(52, 13)
        Me.dc67.TabIndex = 564
        '
        'dc68
        '
        Me.dc68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc68.Location = New System.Drawing.Point(132, 880)
        Me.dc68.Name = "dc68"
        Me.dc68.Size = New System.Drawing.Size(52, 13)
        Me.dc68.TabIndex = 563
        '
        'dc69
        '
        Me.dc69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc69.Location = New System.Drawing.Point(132, 893)
        Me.dc69.Name = "dc69"
        Me.dc69.Size = New System.Drawing.Size(52, 13)
        Me.dc69.TabIndex = 562
        '
        'dc56
        '
        Me.dc56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc56.Location = New System.Drawing.Point(132, 724)
        Me.dc56.Name = "dc56"
        Me.dc56.Size = New System.Drawing.Size(52, 13)
        Me.dc56.TabIndex = 561
        '
        'dc58
        '
        Me.dc58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dc58.Location = New System.Drawing.Point(132, 750)
        Me.dc58.Name = "dc58"
        Me.dc58.Size = New System.Drawing.Size(52, 13)
        Me.dc58.TabIndex = 560
        '
        'ds70
        '
        Me.ds70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds70.Location = New System.Drawing.Point(62, 906)
        Me.ds70.Name = "ds70"
        Me.ds70.Size = New System.Drawing.Size(52, 13)
        Me.ds70.TabIndex = 559
        '
        'ds71
        '
        Me.ds71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds71.Location = New System.Drawing.Point(62, 919)
        Me.ds71.Name = "ds71"
        Me.ds71.Size = New System.Drawing.Size(52, 13)
        Me.ds71.TabIndex = 558
        '
        'ds72
        '
        Me.ds72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ds72.Location = New System.Drawing.Point(62, 932)
        Me.ds72.Name = "ds72"
        Me.ds72.Size = New System.Drawing.Size(52, 13)
        Me.ds72.TabIndex = 557
        '
        'da70
        '
        Me.da70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da70.Location = New System.Drawing.Point(3, 906)
        Me.da70.Name = "da70"
        Me.da70.Size = New System.Drawing.Size(52, 13)
        Me.da70.TabIndex = 556
        '
        'da71
        '
        Me.da71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da71.Location = New System.Drawing.Point(3, 921)
        Me.da71.Name = "da71"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
