Option Explicit On
Imports System.Math 'Tangent function located in this class
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the window's controls and a handful of form-level state variables as one part of
    ''' the partial class Form1, which inherits System.Windows.Forms.Form. Each control field is
    ''' declared Friend WithEvents, so any method of Form1 with a Handles clause naming one of them
    ''' is bound to that control's events. Assigning a new object to such a field detaches those
    ''' handlers from the old control and attaches them to the new one. The plain Dim fields at the
    ''' end are private to Form1 and shared by every part of the partial class, so they keep their
    ''' values between event calls for the lifetime of the form instance.
    ''' </summary>
    Friend WithEvents ds22 As System.Windows.Forms.Label
    Friend WithEvents ds23 As System.Windows.Forms.Label
    Friend WithEvents ds24 As System.Windows.Forms.Label
    Friend WithEvents da22 As System.Windows.Forms.Label
    Friend WithEvents da23 As System.Windows.Forms.Label
    Friend WithEvents da24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ds and da name is a separate field, not an array element, so these labels cannot be
    ''' indexed or looped over by number. The order they are declared in, out of numeric sequence
    ''' here, has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents ds11 As System.Windows.Forms.Label
    Friend WithEvents ds12 As System.Windows.Forms.Label
    Friend WithEvents ds13 As System.Windows.Forms.Label
    Friend WithEvents ds9 As System.Windows.Forms.Label
    Friend WithEvents ds5 As System.Windows.Forms.Label
    Friend WithEvents ds6 As System.Windows.Forms.Label
    Friend WithEvents ds7 As System.Windows.Forms.Label
    Friend WithEvents ds3 As System.Windows.Forms.Label
    Friend WithEvents ds4 As System.Windows.Forms.Label
    Friend WithEvents ds2 As System.Windows.Forms.Label
    Friend WithEvents ds14 As System.Windows.Forms.Label
    Friend WithEvents ds15 As System.Windows.Forms.Label
    Friend WithEvents ds16 As System.Windows.Forms.Label
    Friend WithEvents ds17 As System.Windows.Forms.Label
    Friend WithEvents ds18 As System.Windows.Forms.Label
    Friend WithEvents ds19 As System.Windows.Forms.Label
    Friend WithEvents ds20 As System.Windows.Forms.Label
    Friend WithEvents ds21 As System.Windows.Forms.Label
    Friend WithEvents ds8 As System.Windows.Forms.Label
    Friend WithEvents ds10 As System.Windows.Forms.Label
    Friend WithEvents da11 As System.Windows.Forms.Label
    Friend WithEvents da12 As System.Windows.Forms.Label
    Friend WithEvents da13 As System.Windows.Forms.Label
    Friend WithEvents da9 As System.Windows.Forms.Label
    Friend WithEvents da5 As System.Windows.Forms.Label
    Friend WithEvents da6 As System.Windows.Forms.Label
    Friend WithEvents da7 As System.Windows.Forms.Label
    Friend WithEvents da3 As System.Windows.Forms.Label
    Friend WithEvents da4 As System.Windows.Forms.Label
    Friend WithEvents da2 As System.Windows.Forms.Label
    Friend WithEvents da14 As System.Windows.Forms.Label
    Friend WithEvents da15 As System.Windows.Forms.Label
    Friend WithEvents da16 As System.Windows.Forms.Label
    Friend WithEvents da17 As System.Windows.Forms.Label
    Friend WithEvents da18 As System.Windows.Forms.Label
    Friend WithEvents da19 As System.Windows.Forms.Label
    Friend WithEvents da20 As System.Windows.Forms.Label
    Friend WithEvents da21 As System.Windows.Forms.Label
    Friend WithEvents da8 As System.Windows.Forms.Label
    Friend WithEvents da10 As System.Windows.Forms.Label
    Friend WithEvents di1 As System.Windows.Forms.Label
    Friend WithEvents dc1 As System.Windows.Forms.Label
    Friend WithEvents ds1 As System.Windows.Forms.Label
    Friend WithEvents da1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the dialog is held in a field, the same object can be shown more than once. Its
    ''' ShowDialog result should be checked before its settings are read, since Cancel leaves them
    ''' unchanged.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents YR3 As System.Windows.Forms.Label
    Friend WithEvents InputDataRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents YR4 As System.Windows.Forms.Label
    Friend WithEvents YR5 As System.Windows.Forms.Label
    Friend WithEvents MultipleGraphsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YR7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyXYScalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontPeakLabels_BarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Color_BarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XraySouceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TextBox.Text is always a String, so numeric use of these three values needs a conversion.
    ''' For example, CDbl("") and CDbl("abc") throw InvalidCastException, while Val("") gives 0 and
    ''' Val("1.5x") gives 1.5. The conversion chosen therefore decides what empty or malformed input
    ''' does.
    ''' </summary>
    Friend WithEvents tBeta As System.Windows.Forms.TextBox
    Friend WithEvents tAlpha2 As System.Windows.Forms.TextBox
    Friend WithEvents tAlpha1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents PeakSearch As System.Windows.Forms.Button
    ''' <summary>
    ''' The same string-to-number rule applies to both search settings. A blank or non-numeric entry
    ''' either throws or becomes 0, depending on the conversion the reading code uses.
    ''' </summary>
    Friend WithEvents tb_psHeight As System.Windows.Forms.TextBox
    Friend WithEvents tb_psWidth As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other input boxes, this holds text, not a number, until it is converted.
    ''' </summary>
    Friend WithEvents BackgroundLevel As System.Windows.Forms.TextBox
    Friend WithEvents bBaseline As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents bSmoothing As System.Windows.Forms.Button
    ''' <summary>
    ''' A value typed here is text until converted. A zero or negative result after conversion must
    ''' be handled wherever the factor is used as a count or divisor.
    ''' </summary>
    Friend WithEvents smoFactor As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ParticleSizeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. Integer fields such as this one start
    ''' at 0 until first assigned.
    ''' </summary>
    Dim m_iMessage As Integer

    Dim SmoCPS As Integer
    ''' <summary>
    ''' String fields start as Nothing, not as a String instance, so calling a method such as Length
    ''' on one before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim FileNameWE As String

    Dim PeakLabelAppearance As Integer
    Dim KaKbLines As String
    Dim Tip1 As String
    Dim FileType As String
    Dim HelpText As String
    ''' <summary>
    ''' Unlike a local variable, this Integer keeps its value from one event call to the next. Code
    ''' that uses it as a counter must reset it itself.
    ''' </summary>
    Dim i1 As Integer
    Dim addPrintPage As Integer
    ''' <summary>
    ''' These are 32-bit Integers, ranging from -2,147,483,648 to 2,147,483,647. With Visual Basic's
    ''' default overflow checking, arithmetic that goes past that range throws OverflowException
    ''' rather than wrapping.
    ''' </summary>
    Dim pb1_x1 As Integer
    Dim pb1_y1 As Integer
    ''' <summary>
    ''' Starts as Nothing like the other String fields, so it must be assigned before any string
    ''' method is called on it.
    ''' </summary>
    Dim pk_bg As String

End Class
