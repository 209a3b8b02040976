Option Explicit On
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Math 'Tangent function located in this class



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


End Class
