<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDemo = New System.Windows.Forms.Label
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFont = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontType = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontTypeArial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontTypeCourierNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontTypeMicrosoftSansSerif = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontTypeTimesNewRoman = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontTypeCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize10 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize12 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize14 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize18 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSize24 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontSizeCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontStyle = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontStylePlain = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontStyleBold = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontStyleItalic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontStyleUnderline = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorBlack = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorBlue = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorGreen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorRed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorYellow = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontColorCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFontReset = New System.Windows.Forms.ToolStripMenuItem
        Me.dlgFont = New System.Windows.Forms.FontDialog
        Me.dlgColor = New System.Windows.Forms.ColorDialog
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDemo
        '
        Me.lblDemo.Location = New System.Drawing.Point(12, 24)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(268, 240)
        Me.lblDemo.TabIndex = 0
        Me.lblDemo.Text = "Visual Basic"
        Me.lblDemo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.mnuFont})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(292, 24)
        Me.mnuMain.TabIndex = 1
        Me.mnuMain.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuFileExit.Size = New System.Drawing.Size(152, 22)
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuFont
        '
        Me.mnuFont.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFontType, Me.mnuFontSize, Me.mnuFontStyle, Me.mnuFontColor, Me.mnuFontReset})
        Me.mnuFont.Name = "mnuFont"
        Me.mnuFont.Size = New System.Drawing.Size(41, 20)
        Me.mnuFont.Text = "Font"
        '
        'mnuFontType
        '
        Me.mnuFontType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFontTypeArial, Me.mnuFontTypeCourierNew, Me.mnuFontTypeMicrosoftSansSerif, Me.mnuFontTypeTimesNewRoman, Me.mnuFontTypeCustom})
        Me.mnuFontType.Name = "mnuFontType"
        Me.mnuFontType.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontType.Text = "Type"
        '
        'mnuFontTypeArial
        '
        Me.mnuFontTypeArial.Name = "mnuFontTypeArial"
        Me.mnuFontTypeArial.Size = New System.Drawing.Size(180, 22)
        Me.mnuFontTypeArial.Text = "Arial"
        '
        'mnuFontTypeCourierNew
        '
        Me.mnuFontTypeCourierNew.Name = "mnuFontTypeCourierNew"
        Me.mnuFontTypeCourierNew.Size = New System.Drawing.Size(180, 22)
        Me.mnuFontTypeCourierNew.Text = "Courier New"
        '
        'mnuFontTypeMicrosoftSansSerif
        '
        Me.mnuFontTypeMicrosoftSansSerif.Name = "mnuFontTypeMicrosoftSansSerif"
        Me.mnuFontTypeMicrosoftSansSerif.Size = New System.Drawing.Size(180, 22)
        Me.mnuFontTypeMicrosoftSansSerif.Text = "Microsoft Sans Serif"
        '
        'mnuFontTypeTimesNewRoman
        '
        Me.mnuFontTypeTimesNewRoman.Name = "mnuFontTypeTimesNewRoman"
        Me.mnuFontTypeTimesNewRoman.Size = New System.Drawing.Size(180, 22)
        Me.mnuFontTypeTimesNewRoman.Text = "Times New Roman"
        '
        'mnuFontTypeCustom
        '
        Me.mnuFontTypeCustom.Name = "mnuFontTypeCustom"
        Me.mnuFontTypeCustom.Size = New System.Drawing.Size(180, 22)
        Me.mnuFontTypeCustom.Text = "Custom"
        '
        'mnuFontSize
        '
        Me.mnuFontSize.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFontSize10, Me.mnuFontSize12, Me.mnuFontSize14, Me.mnuFontSize18, Me.mnuFontSize24, Me.mnuFontSizeCustom})
        Me.mnuFontSize.Name = "mnuFontSize"
        Me.mnuFontSize.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize.Text = "Size"
        '
        'mnuFontSize10
        '
        Me.mnuFontSize10.Name = "mnuFontSize10"
        Me.mnuFontSize10.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize10.Text = "10"
        '
        'mnuFontSize12
        '
        Me.mnuFontSize12.Name = "mnuFontSize12"
        Me.mnuFontSize12.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize12.Text = "12"
        '
        'mnuFontSize14
        '
        Me.mnuFontSize14.Name = "mnuFontSize14"
        Me.mnuFontSize14.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize14.Text = "14"
        '
        'mnuFontSize18
        '
        Me.mnuFontSize18.Name = "mnuFontSize18"
        Me.mnuFontSize18.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize18.Text = "18"
        '
        'mnuFontSize24
        '
        Me.mnuFontSize24.Name = "mnuFontSize24"
        Me.mnuFontSize24.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSize24.Text = "24"
        '
        'mnuFontSizeCustom
        '
        Me.mnuFontSizeCustom.Name = "mnuFontSizeCustom"
        Me.mnuFontSizeCustom.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontSizeCustom.Text = "Custom"
        '
        'mnuFontStyle
        '
        Me.mnuFontStyle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFontStylePlain, Me.mnuFontStyleBold, Me.mnuFontStyleItalic, Me.mnuFontStyleUnderline})
        Me.mnuFontStyle.Name = "mnuFontStyle"
        Me.mnuFontStyle.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontStyle.Text = "Style"
        '
        'mnuFontStylePlain
        '
        Me.mnuFontStylePlain.Name = "mnuFontStylePlain"
        Me.mnuFontStylePlain.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontStylePlain.Text = "Plain"
        '
        'mnuFontStyleBold
        '
        Me.mnuFontStyleBold.Name = "mnuFontStyleBold"
        Me.mnuFontStyleBold.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontStyleBold.Text = "Bold"
        '
        'mnuFontStyleItalic
        '
        Me.mnuFontStyleItalic.Name = "mnuFontStyleItalic"
        Me.mnuFontStyleItalic.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontStyleItalic.Text = "Italic"
        '
        'mnuFontStyleUnderline
        '
        Me.mnuFontStyleUnderline.Name = "mnuFontStyleUnderline"
        Me.mnuFontStyleUnderline.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontStyleUnderline.Text = "Underline"
        '
        'mnuFontColor
        '
        Me.mnuFontColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFontColorBlack, Me.mnuFontColorBlue, Me.mnuFontColorGreen, Me.mnuFontColorRed, Me.mnuFontColorYellow, Me.mnuFontColorCustom})
        Me.mnuFontColor.Name = "mnuFontColor"
        Me.mnuFontColor.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColor.Text = "Color"
        '
        'mnuFontColorBlack
        '
        Me.mnuFontColorBlack.Name = "mnuFontColorBlack"
        Me.mnuFontColorBlack.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorBlack.Text = "Black"
        '
        'mnuFontColorBlue
        '
        Me.mnuFontColorBlue.Name = "mnuFontColorBlue"
        Me.mnuFontColorBlue.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorBlue.Text = "Blue"
        '
        'mnuFontColorGreen
        '
        Me.mnuFontColorGreen.Name = "mnuFontColorGreen"
        Me.mnuFontColorGreen.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorGreen.Text = "Green"
        '
        'mnuFontColorRed
        '
        Me.mnuFontColorRed.Name = "mnuFontColorRed"
        Me.mnuFontColorRed.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorRed.Text = "Red"
        '
        'mnuFontColorYellow
        '
        Me.mnuFontColorYellow.Name = "mnuFontColorYellow"
        Me.mnuFontColorYellow.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorYellow.Text = "Yellow"
        '
        'mnuFontColorCustom
        '
        Me.mnuFontColorCustom.Name = "mnuFontColorCustom"
        Me.mnuFontColorCustom.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontColorCustom.Text = "Custom"
        '
        'mnuFontReset
        '
        Me.mnuFontReset.Name = "mnuFontReset"
        Me.mnuFontReset.Size = New System.Drawing.Size(152, 22)
        Me.mnuFontReset.Text = "Reset"
        '
        'dlgColor
        '
        Me.dlgColor.SolidColorOnly = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.lblDemo)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fonts and Colors Demo"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDemo As System.Windows.Forms.Label
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontStyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontTypeArial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontTypeCourierNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontTypeMicrosoftSansSerif As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontTypeTimesNewRoman As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontTypeCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSize24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontSizeCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontStylePlain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontStyleBold As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontStyleItalic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontStyleUnderline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorBlack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorBlue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorGreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorRed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorYellow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontColorCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFontReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlgFont As System.Windows.Forms.FontDialog
    Friend WithEvents dlgColor As System.Windows.Forms.ColorDialog

End Class
