<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaintTutorial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaintTutorial))
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.nudBrushSize = New System.Windows.Forms.NumericUpDown
        Me.btnColor = New System.Windows.Forms.Button
        Me.clrDialog = New System.Windows.Forms.ColorDialog
        Me.tlsShapes = New System.Windows.Forms.ToolStrip
        Me.tlsShapesBrush = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesRectangle = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesSquare = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesOval = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesCircle = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesLine = New System.Windows.Forms.ToolStripButton
        Me.tlsShapesText = New System.Windows.Forms.ToolStripButton
        Me.btnFont = New System.Windows.Forms.Button
        Me.fntDialog = New System.Windows.Forms.FontDialog
        Me.txtText = New System.Windows.Forms.TextBox
        Me.lblTextDirections = New System.Windows.Forms.Label
        CType(Me.nudBrushSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlsShapes.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Location = New System.Drawing.Point(505, 12)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 30)
        Me.btnNew.TabIndex = 0
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(505, 508)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'nudBrushSize
        '
        Me.nudBrushSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBrushSize.Location = New System.Drawing.Point(505, 68)
        Me.nudBrushSize.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudBrushSize.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudBrushSize.Name = "nudBrushSize"
        Me.nudBrushSize.Size = New System.Drawing.Size(75, 26)
        Me.nudBrushSize.TabIndex = 2
        Me.nudBrushSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBrushSize.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudBrushSize.Visible = False
        '
        'btnColor
        '
        Me.btnColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnColor.Location = New System.Drawing.Point(505, 127)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(75, 30)
        Me.btnColor.TabIndex = 3
        Me.btnColor.Text = "&Color"
        Me.btnColor.UseVisualStyleBackColor = True
        Me.btnColor.Visible = False
        '
        'tlsShapes
        '
        Me.tlsShapes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlsShapes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlsShapesBrush, Me.tlsShapesRectangle, Me.tlsShapesSquare, Me.tlsShapesOval, Me.tlsShapesCircle, Me.tlsShapesLine, Me.tlsShapesText})
        Me.tlsShapes.Location = New System.Drawing.Point(0, 541)
        Me.tlsShapes.Name = "tlsShapes"
        Me.tlsShapes.Size = New System.Drawing.Size(592, 25)
        Me.tlsShapes.TabIndex = 5
        Me.tlsShapes.Text = "ToolStrip1"
        Me.tlsShapes.Visible = False
        '
        'tlsShapesBrush
        '
        Me.tlsShapesBrush.BackColor = System.Drawing.Color.DarkGray
        Me.tlsShapesBrush.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesBrush.Image = CType(resources.GetObject("tlsShapesBrush.Image"), System.Drawing.Image)
        Me.tlsShapesBrush.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesBrush.Name = "tlsShapesBrush"
        Me.tlsShapesBrush.Size = New System.Drawing.Size(38, 22)
        Me.tlsShapesBrush.Text = "&Brush"
        '
        'tlsShapesRectangle
        '
        Me.tlsShapesRectangle.BackColor = System.Drawing.SystemColors.Control
        Me.tlsShapesRectangle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesRectangle.Image = CType(resources.GetObject("tlsShapesRectangle.Image"), System.Drawing.Image)
        Me.tlsShapesRectangle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesRectangle.Name = "tlsShapesRectangle"
        Me.tlsShapesRectangle.Size = New System.Drawing.Size(59, 22)
        Me.tlsShapesRectangle.Text = "&Rectangle"
        '
        'tlsShapesSquare
        '
        Me.tlsShapesSquare.BackColor = System.Drawing.SystemColors.Control
        Me.tlsShapesSquare.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesSquare.Image = CType(resources.GetObject("tlsShapesSquare.Image"), System.Drawing.Image)
        Me.tlsShapesSquare.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesSquare.Name = "tlsShapesSquare"
        Me.tlsShapesSquare.Size = New System.Drawing.Size(45, 22)
        Me.tlsShapesSquare.Text = "&Square"
        '
        'tlsShapesOval
        '
        Me.tlsShapesOval.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesOval.Image = CType(resources.GetObject("tlsShapesOval.Image"), System.Drawing.Image)
        Me.tlsShapesOval.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesOval.Name = "tlsShapesOval"
        Me.tlsShapesOval.Size = New System.Drawing.Size(33, 22)
        Me.tlsShapesOval.Text = "&Oval"
        '
        'tlsShapesCircle
        '
        Me.tlsShapesCircle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesCircle.Image = CType(resources.GetObject("tlsShapesCircle.Image"), System.Drawing.Image)
        Me.tlsShapesCircle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesCircle.Name = "tlsShapesCircle"
        Me.tlsShapesCircle.Size = New System.Drawing.Size(37, 22)
        Me.tlsShapesCircle.Text = "C&ircle"
        '
        'tlsShapesLine
        '
        Me.tlsShapesLine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesLine.Image = CType(resources.GetObject("tlsShapesLine.Image"), System.Drawing.Image)
        Me.tlsShapesLine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesLine.Name = "tlsShapesLine"
        Me.tlsShapesLine.Size = New System.Drawing.Size(30, 22)
        Me.tlsShapesLine.Text = "&Line"
        '
        'tlsShapesText
        '
        Me.tlsShapesText.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tlsShapesText.Image = CType(resources.GetObject("tlsShapesText.Image"), System.Drawing.Image)
        Me.tlsShapesText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsShapesText.Name = "tlsShapesText"
        Me.tlsShapesText.Size = New System.Drawing.Size(33, 22)
        Me.tlsShapesText.Text = "&Text"
        '
        'btnFont
        '
        Me.btnFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFont.Location = New System.Drawing.Point(505, 185)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(75, 30)
        Me.btnFont.TabIndex = 7
        Me.btnFont.Text = "&Font"
        Me.btnFont.UseVisualStyleBackColor = True
        Me.btnFont.Visible = False
        '
        'txtText
        '
        Me.txtText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.Location = New System.Drawing.Point(320, 510)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(156, 26)
        Me.txtText.TabIndex = 8
        '
        'lblTextDirections
        '
        Me.lblTextDirections.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextDirections.ForeColor = System.Drawing.Color.Red
        Me.lblTextDirections.Location = New System.Drawing.Point(142, 516)
        Me.lblTextDirections.Name = "lblTextDirections"
        Me.lblTextDirections.Size = New System.Drawing.Size(162, 23)
        Me.lblTextDirections.TabIndex = 9
        Me.lblTextDirections.Text = "Click to place your text."
        Me.lblTextDirections.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTextDirections.Visible = False
        '
        'frmPaintTutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 566)
        Me.Controls.Add(Me.lblTextDirections)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.btnFont)
        Me.Controls.Add(Me.tlsShapes)
        Me.Controls.Add(Me.btnColor)
        Me.Controls.Add(Me.nudBrushSize)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnNew)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPaintTutorial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simple Painter"
        CType(Me.nudBrushSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlsShapes.ResumeLayout(False)
        Me.tlsShapes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents nudBrushSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents clrDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents tlsShapes As System.Windows.Forms.ToolStrip
    Friend WithEvents tlsShapesRectangle As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesOval As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesCircle As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesSquare As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesBrush As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesLine As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsShapesText As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents fntDialog As System.Windows.Forms.FontDialog
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents lblTextDirections As System.Windows.Forms.Label

End Class
