' Declares the tabbed form that shows drawing examples: one tab page each for colors, pens,
' brushes, fills, strings, shapes and pictures, plus several numbered pages, each holding its own
' input controls, buttons and rich text output box. Alongside the controls it keeps state that
' drawing routines share: one Graphics field per drawing area, a current color, two pairs of
' integer coordinates, an image array with a Graphics for animation, and a paint flag. The
' constructor runs InitializeComponent to build the form, and the Dispose override releases the
' component container before handing off to the base form.
Option Explicit On
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGraphicsExamples
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls Friend WithEvents lets any handler in this class attach to their
    ''' events with a Handles clause, and assigning a new instance to one of these fields moves
    ''' those handlers to the new object.
    ''' </summary>
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabColor As System.Windows.Forms.TabPage
    Friend WithEvents tabPens As System.Windows.Forms.TabPage
    Friend WithEvents tabBrushes As System.Windows.Forms.TabPage
    Friend WithEvents tabShapes As System.Windows.Forms.TabPage
    Friend WithEvents tabPictures As System.Windows.Forms.TabPage
    Friend WithEvents nudRed As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudBlue As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudGreen As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstColor As System.Windows.Forms.ListBox
    Friend WithEvents rtbColorOut As System.Windows.Forms.RichTextBox
    Friend WithEvents btnColorExit As System.Windows.Forms.Button
    Friend WithEvents btnPensExit As System.Windows.Forms.Button
    Friend WithEvents rtbPensOut As System.Windows.Forms.RichTextBox
    Friend WithEvents tabStrings As System.Windows.Forms.TabPage
    Friend WithEvents nudPensSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents clrDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents btnPensColor As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rtbBrushesOut As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents btnBrushesExit As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnBrushesFillRec As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnBrushesCircle As System.Windows.Forms.Button
    Friend WithEvents btnBrushesPie As System.Windows.Forms.Button
    Friend WithEvents tabFills As System.Windows.Forms.TabPage
    Friend WithEvents btnFillsColor As System.Windows.Forms.Button
    Friend WithEvents rtbFillsOut As System.Windows.Forms.RichTextBox
    Friend WithEvents btnBrushesPolygon As System.Windows.Forms.Button
    Friend WithEvents btnBrushesSquare As System.Windows.Forms.Button
    Friend WithEvents btnBrushesOval As System.Windows.Forms.Button
    Friend WithEvents btnStringsSample As System.Windows.Forms.Button
    Friend WithEvents btnStringsExit As System.Windows.Forms.Button
    Friend WithEvents rtbStringsOut As System.Windows.Forms.RichTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnPaintExit As System.Windows.Forms.Button
    Friend WithEvents rtbPaintOut As System.Windows.Forms.RichTextBox

    'anything with a mgrf is a Graphics declared object which represents the control listed in the name.
    Private mgrfPenGraphics As Graphics
    ''' <summary>
    ''' Each of these Graphics fields is Nothing until something assigns it, so any routine that
    ''' draws through one must run after that assignment.
    ''' </summary>
    Private mgrfBrushesGraphics As Graphics
    Private mgrfFillsGraphics As Graphics
    Private mgrfStringsGraphics As Graphics
    Private mgrfShapesGraphics As Graphics
    Private mgrfPicturesGraphics As Graphics
    Private mgrfOutlinesGraphics As Graphics
    Private mgrfPaintGraphics As Graphics
    'mColor variable is used by many routines for color.
    Private mColor As Color = Color.Black
    ''' <summary>
    ''' xDown, yDown, xUp and yUp make two points as x,y pairs; as Integer fields all four start at
    ''' 0, so a pair read before being set gives the point (0,0).
    ''' </summary>
    Private xDown As Integer
    Private yDown As Integer
    Private xUp As Integer
    Private yUp As Integer
    'used in PicturesAnimatedClick()
    Private mimgNum(9) As Image
    ''' <summary>
    ''' The image array above is declared with upper bound 9, so it holds ten slots, indices 0
    ''' through 9, all Nothing at start; this Graphics is likewise Nothing until assigned.
    ''' </summary>
    Private mgrfAnimated As Graphics

    'mblnCanPaint is a flag that helps the picturesDraw is the user clicked the button.
    Private mblnCanPaint As Boolean = False

    ''' <summary>
    ''' The constructor's only step is InitializeComponent, so controls are created and laid out
    ''' before the form is shown or any handler runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' components is released only during an explicit Dispose call; when disposing is False
            ' the call comes from finalization, where other managed objects must not be touched,
            ' and the Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form release its own controls and window
            ' handle by the same rule.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
