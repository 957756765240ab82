Partial Class frmGraphicsExamples
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabColor = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnColorExit = New System.Windows.Forms.Button
        Me.rtbColorOut = New System.Windows.Forms.RichTextBox
        Me.lstColor = New System.Windows.Forms.ListBox
        Me.nudBlue = New System.Windows.Forms.NumericUpDown
        Me.nudGreen = New System.Windows.Forms.NumericUpDown
        Me.nudRed = New System.Windows.Forms.NumericUpDown
        Me.btnSet = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabPens = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnPensColor = New System.Windows.Forms.Button
        Me.nudPensSize = New System.Windows.Forms.NumericUpDown
        Me.rtbPensOut = New System.Windows.Forms.RichTextBox
        Me.btnPensExit = New System.Windows.Forms.Button
        Me.tabBrushes = New System.Windows.Forms.TabPage
        Me.btnBrushesOval = New System.Windows.Forms.Button
        Me.btnBrushesSquare = New System.Windows.Forms.Button
        Me.btnBrushesPolygon = New System.Windows.Forms.Button
        Me.btnBrushesPie = New System.Windows.Forms.Button
        Me.btnBrushesCircle = New System.Windows.Forms.Button
        Me.btnBrushesFillRec = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnBrushesExit = New System.Windows.Forms.Button
        Me.rtbBrushesOut = New System.Windows.Forms.RichTextBox
        Me.tabStrings = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnStringsColor = New System.Windows.Forms.Button
        Me.btnStringsFont = New System.Windows.Forms.Button
        Me.lstStringsFonts = New System.Windows.Forms.ListBox
        Me.btnStringsSize = New System.Windows.Forms.Button
        Me.lstStringsSize = New System.Windows.Forms.ListBox
        Me.txtStringsType = New System.Windows.Forms.TextBox
        Me.btnStringsType = New System.Windows.Forms.Button
        Me.btnStringsExit = New System.Windows.Forms.Button
        Me.rtbStringsOut = New System.Windows.Forms.RichTextBox
        Me.btnStringsSample = New System.Windows.Forms.Button
        Me.tabShapes = New System.Windows.Forms.TabPage
        Me.btnShapesPatterns = New System.Windows.Forms.Button
        Me.btnShapesOval = New System.Windows.Forms.Button
        Me.btnShapesSquare = New System.Windows.Forms.Button
        Me.btnShapesPolygon = New System.Windows.Forms.Button
        Me.btnShapesPie = New System.Windows.Forms.Button
        Me.btnShapesCircle = New System.Windows.Forms.Button
        Me.btnShapesRectangle = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnShapesExit = New System.Windows.Forms.Button
        Me.rtbShapesOut = New System.Windows.Forms.RichTextBox
        Me.tabPictures = New System.Windows.Forms.TabPage
        Me.btnPicturesAnimated = New System.Windows.Forms.Button
        Me.btnPicturesStretch = New System.Windows.Forms.Button
        Me.btnPicturesDraw = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnPicturesExit = New System.Windows.Forms.Button
        Me.rtbPicturesOut = New System.Windows.Forms.RichTextBox
        Me.tabFills = New System.Windows.Forms.TabPage
        Me.btnFillsClear = New System.Windows.Forms.Button
        Me.grpFillsShape = New System.Windows.Forms.GroupBox
        Me.radFillsOval = New System.Windows.Forms.RadioButton
        Me.radFillsCircle = New System.Windows.Forms.RadioButton
        Me.radFillsSquare = New System.Windows.Forms.RadioButton
        Me.radFillsRectangle = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnFillsExit = New System.Windows.Forms.Button
        Me.rtbFillsOut = New System.Windows.Forms.RichTextBox
        Me.btnFillsColor = New System.Windows.Forms.Button
        Me.tabOutlines = New System.Windows.Forms.TabPage
        Me.btnOutlinesStar = New System.Windows.Forms.Button
        Me.btnOutlinesPie = New System.Windows.Forms.Button
        Me.btnOutlinesArc = New System.Windows.Forms.Button
        Me.btnOutlinesSquare = New System.Windows.Forms.Button
        Me.btnOutlinesRectangle = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnOutlinesExit = New System.Windows.Forms.Button
        Me.rtbOutlinesOut = New System.Windows.Forms.RichTextBox
        Me.tabPaint = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.btnPaintColor = New System.Windows.Forms.Button
        Me.nudPaintWidth = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnPaintExit = New System.Windows.Forms.Button
        Me.rtbPaintOut = New System.Windows.Forms.RichTextBox
        Me.clrDialog = New System.Windows.Forms.ColorDialog
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.tmrAnimatedGraphics = New System.Windows.Forms.Timer(Me.components)
        Me.tabMain.SuspendLayout()
        Me.tabColor.SuspendLayout()
        CType(Me.nudBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPens.SuspendLayout()
        CType(Me.nudPensSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBrushes.SuspendLayout()
        Me.tabStrings.SuspendLayout()
        Me.tabShapes.SuspendLayout()
        Me.tabPictures.SuspendLayout()
        Me.tabFills.SuspendLayout()
        Me.grpFillsShape.SuspendLayout()
        Me.tabOutlines.SuspendLayout()
        Me.tabPaint.SuspendLayout()
        CType(Me.nudPaintWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabColor)
        Me.tabMain.Controls.Add(Me.tabPens)
        Me.tabMain.Controls.Add(Me.tabBrushes)
        Me.tabMain.Controls.Add(Me.tabStrings)
        Me.tabMain.Controls.Add(Me.tabShapes)
        Me.tabMain.Controls.Add(Me.tabPictures)
        Me.tabMain.Controls.Add(Me.tabFills)
        Me.tabMain.Controls.Add(Me.tabOutlines)
        Me.tabMain.Controls.Add(Me.tabPaint)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(792, 726)
        Me.tabMain.TabIndex = 0
        '
        'tabColor
        '
        Me.tabColor.Controls.Add(Me.Label11)
        Me.tabColor.Controls.Add(Me.btnColorExit)
        Me.tabColor.Controls.Add(Me.rtbColorOut)
        Me.tabColor.Controls.Add(Me.lstColor)
        Me.tabColor.Controls.Add(Me.nudBlue)
        Me.tabColor.Controls.Add(Me.nudGreen)
        Me.tabColor.Controls.Add(Me.nudRed)
        Me.tabColor.Controls.Add(Me.btnSet)
        Me.tabColor.Controls.Add(Me.Label3)
        Me.tabColor.Controls.Add(Me.Label2)
        Me.tabColor.Controls.Add(Me.Label1)
        Me.tabColor.Location = New System.Drawing.Point(4, 29)
        Me.tabColor.Name = "tabColor"
        Me.tabColor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabColor.Size = New System.Drawing.Size(784, 693)
        Me.tabColor.TabIndex = 0
        Me.tabColor.Text = "Color"
        Me.tabColor.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(483, 458)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Fills the screen with the selected color."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnColorExit
        '
        Me.btnColorExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnColorExit.Location = New System.Drawing.Point(687, 236)
        Me.btnColorExit.Name = "btnColorExit"
        Me.btnColorExit.Size = New System.Drawing.Size(75, 30)
        Me.btnColorExit.TabIndex = 5
        Me.btnColorExit.Text = "E&xit"
        Me.btnColorExit.UseVisualStyleBackColor = True
        '
        'rtbColorOut
        '
        Me.rtbColorOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbColorOut.Location = New System.Drawing.Point(-4, 477)
        Me.rtbColorOut.Name = "rtbColorOut"
        Me.rtbColorOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbColorOut.TabIndex = 6
        Me.rtbColorOut.Text = ""
        '
        'lstColor
        '
        Me.lstColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstColor.FormattingEnabled = True
        Me.lstColor.ItemHeight = 20
        Me.lstColor.Items.AddRange(New Object() {"Black", "White", "Red", "Green", "Blue", "Yellow", "Fuchsia", "Cyan", "Gray"})
        Me.lstColor.Location = New System.Drawing.Point(678, 287)
        Me.lstColor.Name = "lstColor"
        Me.lstColor.Size = New System.Drawing.Size(96, 184)
        Me.lstColor.TabIndex = 4
        '
        'nudBlue
        '
        Me.nudBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBlue.Location = New System.Drawing.Point(687, 145)
        Me.nudBlue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBlue.Name = "nudBlue"
        Me.nudBlue.Size = New System.Drawing.Size(75, 26)
        Me.nudBlue.TabIndex = 2
        Me.nudBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudGreen
        '
        Me.nudGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudGreen.Location = New System.Drawing.Point(687, 90)
        Me.nudGreen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudGreen.Name = "nudGreen"
        Me.nudGreen.Size = New System.Drawing.Size(75, 26)
        Me.nudGreen.TabIndex = 1
        Me.nudGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudRed
        '
        Me.nudRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRed.Location = New System.Drawing.Point(687, 35)
        Me.nudRed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRed.Name = "nudRed"
        Me.nudRed.Size = New System.Drawing.Size(75, 26)
        Me.nudRed.TabIndex = 0
        Me.nudRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSet
        '
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(687, 190)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(75, 30)
        Me.btnSet.TabIndex = 3
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(623, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Blue"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(623, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Green"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(623, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Red"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tabPens
        '
        Me.tabPens.Controls.Add(Me.Label5)
        Me.tabPens.Controls.Add(Me.Label4)
        Me.tabPens.Controls.Add(Me.btnPensColor)
        Me.tabPens.Controls.Add(Me.nudPensSize)
        Me.tabPens.Controls.Add(Me.rtbPensOut)
        Me.tabPens.Controls.Add(Me.btnPensExit)
        Me.tabPens.Location = New System.Drawing.Point(4, 29)
        Me.tabPens.Name = "tabPens"
        Me.tabPens.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPens.Size = New System.Drawing.Size(784, 693)
        Me.tabPens.TabIndex = 1
        Me.tabPens.Text = "Pens"
        Me.tabPens.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(481, 465)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(295, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Select a width and color.  Then click and drag to draw a line."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(637, 340)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Width"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPensColor
        '
        Me.btnPensColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPensColor.Location = New System.Drawing.Point(701, 375)
        Me.btnPensColor.Name = "btnPensColor"
        Me.btnPensColor.Size = New System.Drawing.Size(75, 30)
        Me.btnPensColor.TabIndex = 11
        Me.btnPensColor.Text = "&Color"
        Me.btnPensColor.UseVisualStyleBackColor = True
        '
        'nudPensSize
        '
        Me.nudPensSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPensSize.Location = New System.Drawing.Point(701, 338)
        Me.nudPensSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPensSize.Name = "nudPensSize"
        Me.nudPensSize.Size = New System.Drawing.Size(75, 26)
        Me.nudPensSize.TabIndex = 9
        Me.nudPensSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPensSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rtbPensOut
        '
        Me.rtbPensOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPensOut.Location = New System.Drawing.Point(0, 484)
        Me.rtbPensOut.Name = "rtbPensOut"
        Me.rtbPensOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbPensOut.TabIndex = 7
        Me.rtbPensOut.Text = ""
        '
        'btnPensExit
        '
        Me.btnPensExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPensExit.Location = New System.Drawing.Point(701, 416)
        Me.btnPensExit.Name = "btnPensExit"
        Me.btnPensExit.Size = New System.Drawing.Size(75, 30)
        Me.btnPensExit.TabIndex = 6
        Me.btnPensExit.Text = "E&xit"
        Me.btnPensExit.UseVisualStyleBackColor = True
        '
        'tabBrushes
        '
        Me.tabBrushes.Controls.Add(Me.btnBrushesOval)
        Me.tabBrushes.Controls.Add(Me.btnBrushesSquare)
        Me.tabBrushes.Controls.Add(Me.btnBrushesPolygon)
        Me.tabBrushes.Controls.Add(Me.btnBrushesPie)
        Me.tabBrushes.Controls.Add(Me.btnBrushesCircle)
        Me.tabBrushes.Controls.Add(Me.btnBrushesFillRec)
        Me.tabBrushes.Controls.Add(Me.Label12)
        Me.tabBrushes.Controls.Add(Me.btnBrushesExit)
        Me.tabBrushes.Controls.Add(Me.rtbBrushesOut)
        Me.tabBrushes.Location = New System.Drawing.Point(4, 29)
        Me.tabBrushes.Name = "tabBrushes"
        Me.tabBrushes.Size = New System.Drawing.Size(784, 693)
        Me.tabBrushes.TabIndex = 2
        Me.tabBrushes.Text = "Brushes"
        Me.tabBrushes.UseVisualStyleBackColor = True
        '
        'btnBrushesOval
        '
        Me.btnBrushesOval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesOval.Location = New System.Drawing.Point(685, 135)
        Me.btnBrushesOval.Name = "btnBrushesOval"
        Me.btnBrushesOval.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesOval.TabIndex = 20
        Me.btnBrushesOval.Text = "&Oval"
        Me.btnBrushesOval.UseVisualStyleBackColor = True
        '
        'btnBrushesSquare
        '
        Me.btnBrushesSquare.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesSquare.Location = New System.Drawing.Point(685, 183)
        Me.btnBrushesSquare.Name = "btnBrushesSquare"
        Me.btnBrushesSquare.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesSquare.TabIndex = 19
        Me.btnBrushesSquare.Text = "&Square"
        Me.btnBrushesSquare.UseVisualStyleBackColor = True
        '
        'btnBrushesPolygon
        '
        Me.btnBrushesPolygon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesPolygon.Location = New System.Drawing.Point(685, 369)
        Me.btnBrushesPolygon.Name = "btnBrushesPolygon"
        Me.btnBrushesPolygon.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesPolygon.TabIndex = 18
        Me.btnBrushesPolygon.Text = "&Polygon"
        Me.btnBrushesPolygon.UseVisualStyleBackColor = True
        '
        'btnBrushesPie
        '
        Me.btnBrushesPie.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesPie.Location = New System.Drawing.Point(685, 326)
        Me.btnBrushesPie.Name = "btnBrushesPie"
        Me.btnBrushesPie.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesPie.TabIndex = 17
        Me.btnBrushesPie.Text = "&Pie"
        Me.btnBrushesPie.UseVisualStyleBackColor = True
        '
        'btnBrushesCircle
        '
        Me.btnBrushesCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesCircle.Location = New System.Drawing.Point(685, 278)
        Me.btnBrushesCircle.Name = "btnBrushesCircle"
        Me.btnBrushesCircle.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesCircle.TabIndex = 16
        Me.btnBrushesCircle.Text = "&Circle"
        Me.btnBrushesCircle.UseVisualStyleBackColor = True
        '
        'btnBrushesFillRec
        '
        Me.btnBrushesFillRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesFillRec.Location = New System.Drawing.Point(685, 229)
        Me.btnBrushesFillRec.Name = "btnBrushesFillRec"
        Me.btnBrushesFillRec.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesFillRec.TabIndex = 15
        Me.btnBrushesFillRec.Text = "&Rectangle"
        Me.btnBrushesFillRec.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(511, 461)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(270, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Brushes fill in an area with a specified color or pattern."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnBrushesExit
        '
        Me.btnBrushesExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrushesExit.Location = New System.Drawing.Point(685, 418)
        Me.btnBrushesExit.Name = "btnBrushesExit"
        Me.btnBrushesExit.Size = New System.Drawing.Size(91, 30)
        Me.btnBrushesExit.TabIndex = 9
        Me.btnBrushesExit.Text = "E&xit"
        Me.btnBrushesExit.UseVisualStyleBackColor = True
        '
        'rtbBrushesOut
        '
        Me.rtbBrushesOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbBrushesOut.Location = New System.Drawing.Point(0, 477)
        Me.rtbBrushesOut.Name = "rtbBrushesOut"
        Me.rtbBrushesOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbBrushesOut.TabIndex = 8
        Me.rtbBrushesOut.Text = ""
        '
        'tabStrings
        '
        Me.tabStrings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabStrings.Controls.Add(Me.Label13)
        Me.tabStrings.Controls.Add(Me.btnStringsColor)
        Me.tabStrings.Controls.Add(Me.btnStringsFont)
        Me.tabStrings.Controls.Add(Me.lstStringsFonts)
        Me.tabStrings.Controls.Add(Me.btnStringsSize)
        Me.tabStrings.Controls.Add(Me.lstStringsSize)
        Me.tabStrings.Controls.Add(Me.txtStringsType)
        Me.tabStrings.Controls.Add(Me.btnStringsType)
        Me.tabStrings.Controls.Add(Me.btnStringsExit)
        Me.tabStrings.Controls.Add(Me.rtbStringsOut)
        Me.tabStrings.Controls.Add(Me.btnStringsSample)
        Me.tabStrings.Location = New System.Drawing.Point(4, 29)
        Me.tabStrings.Name = "tabStrings"
        Me.tabStrings.Size = New System.Drawing.Size(784, 693)
        Me.tabStrings.TabIndex = 5
        Me.tabStrings.Text = "Strings"
        Me.tabStrings.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(493, 418)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(283, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Text can be added to the screen in any font, size or color."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnStringsColor
        '
        Me.btnStringsColor.Location = New System.Drawing.Point(701, 333)
        Me.btnStringsColor.Name = "btnStringsColor"
        Me.btnStringsColor.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsColor.TabIndex = 17
        Me.btnStringsColor.Text = "&Color"
        Me.btnStringsColor.UseVisualStyleBackColor = True
        '
        'btnStringsFont
        '
        Me.btnStringsFont.Location = New System.Drawing.Point(701, 278)
        Me.btnStringsFont.Name = "btnStringsFont"
        Me.btnStringsFont.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsFont.TabIndex = 16
        Me.btnStringsFont.Text = "&Font"
        Me.btnStringsFont.UseVisualStyleBackColor = True
        '
        'lstStringsFonts
        '
        Me.lstStringsFonts.FormattingEnabled = True
        Me.lstStringsFonts.ItemHeight = 20
        Me.lstStringsFonts.Items.AddRange(New Object() {"Arial", "Courier New", "Microsoft Sans Serif", "Times New Roman"})
        Me.lstStringsFonts.Location = New System.Drawing.Point(531, 224)
        Me.lstStringsFonts.Name = "lstStringsFonts"
        Me.lstStringsFonts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstStringsFonts.Size = New System.Drawing.Size(155, 84)
        Me.lstStringsFonts.TabIndex = 15
        '
        'btnStringsSize
        '
        Me.btnStringsSize.Location = New System.Drawing.Point(701, 170)
        Me.btnStringsSize.Name = "btnStringsSize"
        Me.btnStringsSize.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsSize.TabIndex = 14
        Me.btnStringsSize.Text = "S&ize"
        Me.btnStringsSize.UseVisualStyleBackColor = True
        '
        'lstStringsSize
        '
        Me.lstStringsSize.FormattingEnabled = True
        Me.lstStringsSize.ItemHeight = 20
        Me.lstStringsSize.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "24", "36", "48", "72"})
        Me.lstStringsSize.Location = New System.Drawing.Point(635, 136)
        Me.lstStringsSize.Name = "lstStringsSize"
        Me.lstStringsSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstStringsSize.Size = New System.Drawing.Size(51, 64)
        Me.lstStringsSize.TabIndex = 13
        '
        'txtStringsType
        '
        Me.txtStringsType.Location = New System.Drawing.Point(531, 83)
        Me.txtStringsType.Name = "txtStringsType"
        Me.txtStringsType.Size = New System.Drawing.Size(155, 26)
        Me.txtStringsType.TabIndex = 12
        Me.txtStringsType.Text = "Type Your Text Here"
        '
        'btnStringsType
        '
        Me.btnStringsType.Location = New System.Drawing.Point(701, 79)
        Me.btnStringsType.Name = "btnStringsType"
        Me.btnStringsType.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsType.TabIndex = 11
        Me.btnStringsType.Text = "&Type"
        Me.btnStringsType.UseVisualStyleBackColor = True
        '
        'btnStringsExit
        '
        Me.btnStringsExit.Location = New System.Drawing.Point(701, 375)
        Me.btnStringsExit.Name = "btnStringsExit"
        Me.btnStringsExit.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsExit.TabIndex = 10
        Me.btnStringsExit.Text = "E&xit"
        Me.btnStringsExit.UseVisualStyleBackColor = True
        '
        'rtbStringsOut
        '
        Me.rtbStringsOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbStringsOut.Location = New System.Drawing.Point(0, 434)
        Me.rtbStringsOut.Name = "rtbStringsOut"
        Me.rtbStringsOut.Size = New System.Drawing.Size(785, 267)
        Me.rtbStringsOut.TabIndex = 9
        Me.rtbStringsOut.Text = ""
        '
        'btnStringsSample
        '
        Me.btnStringsSample.Location = New System.Drawing.Point(701, 21)
        Me.btnStringsSample.Name = "btnStringsSample"
        Me.btnStringsSample.Size = New System.Drawing.Size(75, 30)
        Me.btnStringsSample.TabIndex = 0
        Me.btnStringsSample.Text = "&Sample"
        Me.btnStringsSample.UseVisualStyleBackColor = True
        '
        'tabShapes
        '
        Me.tabShapes.Controls.Add(Me.btnShapesPatterns)
        Me.tabShapes.Controls.Add(Me.btnShapesOval)
        Me.tabShapes.Controls.Add(Me.btnShapesSquare)
        Me.tabShapes.Controls.Add(Me.btnShapesPolygon)
        Me.tabShapes.Controls.Add(Me.btnShapesPie)
        Me.tabShapes.Controls.Add(Me.btnShapesCircle)
        Me.tabShapes.Controls.Add(Me.btnShapesRectangle)
        Me.tabShapes.Controls.Add(Me.Label14)
        Me.tabShapes.Controls.Add(Me.btnShapesExit)
        Me.tabShapes.Controls.Add(Me.rtbShapesOut)
        Me.tabShapes.Location = New System.Drawing.Point(4, 29)
        Me.tabShapes.Name = "tabShapes"
        Me.tabShapes.Size = New System.Drawing.Size(784, 693)
        Me.tabShapes.TabIndex = 3
        Me.tabShapes.Text = "Shapes"
        Me.tabShapes.UseVisualStyleBackColor = True
        '
        'btnShapesPatterns
        '
        Me.btnShapesPatterns.Location = New System.Drawing.Point(685, 91)
        Me.btnShapesPatterns.Name = "btnShapesPatterns"
        Me.btnShapesPatterns.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesPatterns.TabIndex = 30
        Me.btnShapesPatterns.Text = "P&attern"
        Me.btnShapesPatterns.UseVisualStyleBackColor = True
        '
        'btnShapesOval
        '
        Me.btnShapesOval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesOval.Location = New System.Drawing.Point(685, 135)
        Me.btnShapesOval.Name = "btnShapesOval"
        Me.btnShapesOval.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesOval.TabIndex = 29
        Me.btnShapesOval.Text = "&Oval"
        Me.btnShapesOval.UseVisualStyleBackColor = True
        '
        'btnShapesSquare
        '
        Me.btnShapesSquare.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesSquare.Location = New System.Drawing.Point(685, 183)
        Me.btnShapesSquare.Name = "btnShapesSquare"
        Me.btnShapesSquare.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesSquare.TabIndex = 28
        Me.btnShapesSquare.Text = "&Square"
        Me.btnShapesSquare.UseVisualStyleBackColor = True
        '
        'btnShapesPolygon
        '
        Me.btnShapesPolygon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesPolygon.Location = New System.Drawing.Point(685, 369)
        Me.btnShapesPolygon.Name = "btnShapesPolygon"
        Me.btnShapesPolygon.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesPolygon.TabIndex = 27
        Me.btnShapesPolygon.Text = "&Polygon"
        Me.btnShapesPolygon.UseVisualStyleBackColor = True
        '
        'btnShapesPie
        '
        Me.btnShapesPie.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesPie.Location = New System.Drawing.Point(685, 326)
        Me.btnShapesPie.Name = "btnShapesPie"
        Me.btnShapesPie.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesPie.TabIndex = 26
        Me.btnShapesPie.Text = "&Pie"
        Me.btnShapesPie.UseVisualStyleBackColor = True
        '
        'btnShapesCircle
        '
        Me.btnShapesCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesCircle.Location = New System.Drawing.Point(685, 278)
        Me.btnShapesCircle.Name = "btnShapesCircle"
        Me.btnShapesCircle.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesCircle.TabIndex = 25
        Me.btnShapesCircle.Text = "&Circle"
        Me.btnShapesCircle.UseVisualStyleBackColor = True
        '
        'btnShapesRectangle
        '
        Me.btnShapesRectangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesRectangle.Location = New System.Drawing.Point(685, 229)
        Me.btnShapesRectangle.Name = "btnShapesRectangle"
        Me.btnShapesRectangle.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesRectangle.TabIndex = 24
        Me.btnShapesRectangle.Text = "&Rectangle"
        Me.btnShapesRectangle.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(555, 461)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(226, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Shapes can be filled with a color or a pattern."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnShapesExit
        '
        Me.btnShapesExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShapesExit.Location = New System.Drawing.Point(685, 418)
        Me.btnShapesExit.Name = "btnShapesExit"
        Me.btnShapesExit.Size = New System.Drawing.Size(91, 30)
        Me.btnShapesExit.TabIndex = 22
        Me.btnShapesExit.Text = "E&xit"
        Me.btnShapesExit.UseVisualStyleBackColor = True
        '
        'rtbShapesOut
        '
        Me.rtbShapesOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbShapesOut.Location = New System.Drawing.Point(0, 477)
        Me.rtbShapesOut.Name = "rtbShapesOut"
        Me.rtbShapesOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbShapesOut.TabIndex = 21
        Me.rtbShapesOut.Text = ""
        '
        'tabPictures
        '
        Me.tabPictures.Controls.Add(Me.btnPicturesAnimated)
        Me.tabPictures.Controls.Add(Me.btnPicturesStretch)
        Me.tabPictures.Controls.Add(Me.btnPicturesDraw)
        Me.tabPictures.Controls.Add(Me.Label15)
        Me.tabPictures.Controls.Add(Me.btnPicturesExit)
        Me.tabPictures.Controls.Add(Me.rtbPicturesOut)
        Me.tabPictures.Location = New System.Drawing.Point(4, 29)
        Me.tabPictures.Name = "tabPictures"
        Me.tabPictures.Size = New System.Drawing.Size(784, 693)
        Me.tabPictures.TabIndex = 4
        Me.tabPictures.Text = "Pictures"
        Me.tabPictures.UseVisualStyleBackColor = True
        '
        'btnPicturesAnimated
        '
        Me.btnPicturesAnimated.Location = New System.Drawing.Point(685, 260)
        Me.btnPicturesAnimated.Name = "btnPicturesAnimated"
        Me.btnPicturesAnimated.Size = New System.Drawing.Size(88, 30)
        Me.btnPicturesAnimated.TabIndex = 29
        Me.btnPicturesAnimated.Text = "&Animated"
        Me.btnPicturesAnimated.UseVisualStyleBackColor = True
        '
        'btnPicturesStretch
        '
        Me.btnPicturesStretch.Location = New System.Drawing.Point(685, 316)
        Me.btnPicturesStretch.Name = "btnPicturesStretch"
        Me.btnPicturesStretch.Size = New System.Drawing.Size(88, 30)
        Me.btnPicturesStretch.TabIndex = 28
        Me.btnPicturesStretch.Text = "&Stretch"
        Me.btnPicturesStretch.UseVisualStyleBackColor = True
        '
        'btnPicturesDraw
        '
        Me.btnPicturesDraw.Location = New System.Drawing.Point(685, 369)
        Me.btnPicturesDraw.Name = "btnPicturesDraw"
        Me.btnPicturesDraw.Size = New System.Drawing.Size(88, 30)
        Me.btnPicturesDraw.TabIndex = 27
        Me.btnPicturesDraw.Text = "&Draw"
        Me.btnPicturesDraw.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(685, 461)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Displays pictures."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPicturesExit
        '
        Me.btnPicturesExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPicturesExit.Location = New System.Drawing.Point(685, 418)
        Me.btnPicturesExit.Name = "btnPicturesExit"
        Me.btnPicturesExit.Size = New System.Drawing.Size(91, 30)
        Me.btnPicturesExit.TabIndex = 25
        Me.btnPicturesExit.Text = "E&xit"
        Me.btnPicturesExit.UseVisualStyleBackColor = True
        '
        'rtbPicturesOut
        '
        Me.rtbPicturesOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPicturesOut.Location = New System.Drawing.Point(0, 477)
        Me.rtbPicturesOut.Name = "rtbPicturesOut"
        Me.rtbPicturesOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbPicturesOut.TabIndex = 24
        Me.rtbPicturesOut.Text = ""
        '
        'tabFills
        '
        Me.tabFills.Controls.Add(Me.btnFillsClear)
        Me.tabFills.Controls.Add(Me.grpFillsShape)
        Me.tabFills.Controls.Add(Me.Label16)
        Me.tabFills.Controls.Add(Me.btnFillsExit)
        Me.tabFills.Controls.Add(Me.rtbFillsOut)
        Me.tabFills.Controls.Add(Me.btnFillsColor)
        Me.tabFills.Location = New System.Drawing.Point(4, 29)
        Me.tabFills.Name = "tabFills"
        Me.tabFills.Size = New System.Drawing.Size(784, 693)
        Me.tabFills.TabIndex = 6
        Me.tabFills.Text = "Fills"
        Me.tabFills.UseVisualStyleBackColor = True
        '
        'btnFillsClear
        '
        Me.btnFillsClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillsClear.Location = New System.Drawing.Point(685, 365)
        Me.btnFillsClear.Name = "btnFillsClear"
        Me.btnFillsClear.Size = New System.Drawing.Size(91, 30)
        Me.btnFillsClear.TabIndex = 29
        Me.btnFillsClear.Text = "C&lear"
        Me.btnFillsClear.UseVisualStyleBackColor = True
        '
        'grpFillsShape
        '
        Me.grpFillsShape.Controls.Add(Me.radFillsOval)
        Me.grpFillsShape.Controls.Add(Me.radFillsCircle)
        Me.grpFillsShape.Controls.Add(Me.radFillsSquare)
        Me.grpFillsShape.Controls.Add(Me.radFillsRectangle)
        Me.grpFillsShape.Location = New System.Drawing.Point(667, 146)
        Me.grpFillsShape.Name = "grpFillsShape"
        Me.grpFillsShape.Size = New System.Drawing.Size(109, 144)
        Me.grpFillsShape.TabIndex = 28
        Me.grpFillsShape.TabStop = False
        Me.grpFillsShape.Text = "Shape"
        '
        'radFillsOval
        '
        Me.radFillsOval.AutoSize = True
        Me.radFillsOval.Location = New System.Drawing.Point(5, 109)
        Me.radFillsOval.Name = "radFillsOval"
        Me.radFillsOval.Size = New System.Drawing.Size(58, 24)
        Me.radFillsOval.TabIndex = 3
        Me.radFillsOval.Text = "&Oval"
        Me.radFillsOval.UseVisualStyleBackColor = True
        '
        'radFillsCircle
        '
        Me.radFillsCircle.AutoSize = True
        Me.radFillsCircle.Location = New System.Drawing.Point(6, 81)
        Me.radFillsCircle.Name = "radFillsCircle"
        Me.radFillsCircle.Size = New System.Drawing.Size(66, 24)
        Me.radFillsCircle.TabIndex = 2
        Me.radFillsCircle.Text = "C&ircle"
        Me.radFillsCircle.UseVisualStyleBackColor = True
        '
        'radFillsSquare
        '
        Me.radFillsSquare.AutoSize = True
        Me.radFillsSquare.Location = New System.Drawing.Point(6, 53)
        Me.radFillsSquare.Name = "radFillsSquare"
        Me.radFillsSquare.Size = New System.Drawing.Size(79, 24)
        Me.radFillsSquare.TabIndex = 1
        Me.radFillsSquare.Text = "&Square"
        Me.radFillsSquare.UseVisualStyleBackColor = True
        '
        'radFillsRectangle
        '
        Me.radFillsRectangle.AutoSize = True
        Me.radFillsRectangle.Checked = True
        Me.radFillsRectangle.Location = New System.Drawing.Point(6, 25)
        Me.radFillsRectangle.Name = "radFillsRectangle"
        Me.radFillsRectangle.Size = New System.Drawing.Size(100, 24)
        Me.radFillsRectangle.TabIndex = 0
        Me.radFillsRectangle.TabStop = True
        Me.radFillsRectangle.Text = "&Rectangle"
        Me.radFillsRectangle.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(673, 461)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Draws filled shapes."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnFillsExit
        '
        Me.btnFillsExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillsExit.Location = New System.Drawing.Point(685, 412)
        Me.btnFillsExit.Name = "btnFillsExit"
        Me.btnFillsExit.Size = New System.Drawing.Size(91, 30)
        Me.btnFillsExit.TabIndex = 21
        Me.btnFillsExit.Text = "E&xit"
        Me.btnFillsExit.UseVisualStyleBackColor = True
        '
        'rtbFillsOut
        '
        Me.rtbFillsOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbFillsOut.Location = New System.Drawing.Point(0, 477)
        Me.rtbFillsOut.Name = "rtbFillsOut"
        Me.rtbFillsOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbFillsOut.TabIndex = 20
        Me.rtbFillsOut.Text = ""
        '
        'btnFillsColor
        '
        Me.btnFillsColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillsColor.Location = New System.Drawing.Point(682, 316)
        Me.btnFillsColor.Name = "btnFillsColor"
        Me.btnFillsColor.Size = New System.Drawing.Size(91, 30)
        Me.btnFillsColor.TabIndex = 19
        Me.btnFillsColor.Text = "&Color"
        Me.btnFillsColor.UseVisualStyleBackColor = True
        '
        'tabOutlines
        '
        Me.tabOutlines.Controls.Add(Me.btnOutlinesStar)
        Me.tabOutlines.Controls.Add(Me.btnOutlinesPie)
        Me.tabOutlines.Controls.Add(Me.btnOutlinesArc)
        Me.tabOutlines.Controls.Add(Me.btnOutlinesSquare)
        Me.tabOutlines.Controls.Add(Me.btnOutlinesRectangle)
        Me.tabOutlines.Controls.Add(Me.Label17)
        Me.tabOutlines.Controls.Add(Me.btnOutlinesExit)
        Me.tabOutlines.Controls.Add(Me.rtbOutlinesOut)
        Me.tabOutlines.Location = New System.Drawing.Point(4, 29)
        Me.tabOutlines.Name = "tabOutlines"
        Me.tabOutlines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOutlines.Size = New System.Drawing.Size(784, 693)
        Me.tabOutlines.TabIndex = 7
        Me.tabOutlines.Text = "Outlines"
        Me.tabOutlines.UseVisualStyleBackColor = True
        '
        'btnOutlinesStar
        '
        Me.btnOutlinesStar.Location = New System.Drawing.Point(685, 276)
        Me.btnOutlinesStar.Name = "btnOutlinesStar"
        Me.btnOutlinesStar.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesStar.TabIndex = 35
        Me.btnOutlinesStar.Text = "&Star"
        Me.btnOutlinesStar.UseVisualStyleBackColor = True
        '
        'btnOutlinesPie
        '
        Me.btnOutlinesPie.Location = New System.Drawing.Point(685, 223)
        Me.btnOutlinesPie.Name = "btnOutlinesPie"
        Me.btnOutlinesPie.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesPie.TabIndex = 34
        Me.btnOutlinesPie.Text = "&Pie"
        Me.btnOutlinesPie.UseVisualStyleBackColor = True
        '
        'btnOutlinesArc
        '
        Me.btnOutlinesArc.Location = New System.Drawing.Point(685, 172)
        Me.btnOutlinesArc.Name = "btnOutlinesArc"
        Me.btnOutlinesArc.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesArc.TabIndex = 33
        Me.btnOutlinesArc.Text = "&Arc"
        Me.btnOutlinesArc.UseVisualStyleBackColor = True
        '
        'btnOutlinesSquare
        '
        Me.btnOutlinesSquare.Location = New System.Drawing.Point(685, 121)
        Me.btnOutlinesSquare.Name = "btnOutlinesSquare"
        Me.btnOutlinesSquare.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesSquare.TabIndex = 32
        Me.btnOutlinesSquare.Text = "&Square"
        Me.btnOutlinesSquare.UseVisualStyleBackColor = True
        '
        'btnOutlinesRectangle
        '
        Me.btnOutlinesRectangle.Location = New System.Drawing.Point(685, 75)
        Me.btnOutlinesRectangle.Name = "btnOutlinesRectangle"
        Me.btnOutlinesRectangle.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesRectangle.TabIndex = 31
        Me.btnOutlinesRectangle.Text = "&Rectangle"
        Me.btnOutlinesRectangle.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(680, 457)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Draws outlines."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnOutlinesExit
        '
        Me.btnOutlinesExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOutlinesExit.Location = New System.Drawing.Point(685, 408)
        Me.btnOutlinesExit.Name = "btnOutlinesExit"
        Me.btnOutlinesExit.Size = New System.Drawing.Size(91, 30)
        Me.btnOutlinesExit.TabIndex = 29
        Me.btnOutlinesExit.Text = "E&xit"
        Me.btnOutlinesExit.UseVisualStyleBackColor = True
        '
        'rtbOutlinesOut
        '
        Me.rtbOutlinesOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbOutlinesOut.Location = New System.Drawing.Point(0, 473)
        Me.rtbOutlinesOut.Name = "rtbOutlinesOut"
        Me.rtbOutlinesOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbOutlinesOut.TabIndex = 28
        Me.rtbOutlinesOut.Text = ""
        '
        'tabPaint
        '
        Me.tabPaint.Controls.Add(Me.Label19)
        Me.tabPaint.Controls.Add(Me.btnPaintColor)
        Me.tabPaint.Controls.Add(Me.nudPaintWidth)
        Me.tabPaint.Controls.Add(Me.Label18)
        Me.tabPaint.Controls.Add(Me.btnPaintExit)
        Me.tabPaint.Controls.Add(Me.rtbPaintOut)
        Me.tabPaint.Location = New System.Drawing.Point(4, 29)
        Me.tabPaint.Name = "tabPaint"
        Me.tabPaint.Size = New System.Drawing.Size(784, 693)
        Me.tabPaint.TabIndex = 8
        Me.tabPaint.Text = "Paint"
        Me.tabPaint.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(669, 327)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 23)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Brush"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPaintColor
        '
        Me.btnPaintColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaintColor.Location = New System.Drawing.Point(701, 362)
        Me.btnPaintColor.Name = "btnPaintColor"
        Me.btnPaintColor.Size = New System.Drawing.Size(75, 30)
        Me.btnPaintColor.TabIndex = 35
        Me.btnPaintColor.Text = "&Color"
        Me.btnPaintColor.UseVisualStyleBackColor = True
        '
        'nudPaintWidth
        '
        Me.nudPaintWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPaintWidth.Location = New System.Drawing.Point(726, 325)
        Me.nudPaintWidth.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudPaintWidth.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudPaintWidth.Name = "nudPaintWidth"
        Me.nudPaintWidth.Size = New System.Drawing.Size(50, 26)
        Me.nudPaintWidth.TabIndex = 34
        Me.nudPaintWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPaintWidth.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(695, 457)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Simple painting."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPaintExit
        '
        Me.btnPaintExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaintExit.Location = New System.Drawing.Point(701, 408)
        Me.btnPaintExit.Name = "btnPaintExit"
        Me.btnPaintExit.Size = New System.Drawing.Size(75, 30)
        Me.btnPaintExit.TabIndex = 32
        Me.btnPaintExit.Text = "E&xit"
        Me.btnPaintExit.UseVisualStyleBackColor = True
        '
        'rtbPaintOut
        '
        Me.rtbPaintOut.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPaintOut.Location = New System.Drawing.Point(0, 473)
        Me.rtbPaintOut.Name = "rtbPaintOut"
        Me.rtbPaintOut.Size = New System.Drawing.Size(785, 220)
        Me.rtbPaintOut.TabIndex = 31
        Me.rtbPaintOut.Text = ""
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.NumericUpDown3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(784, 693)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Color"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(687, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "E&xit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(-4, 477)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(785, 220)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = ""
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Items.AddRange(New Object() {"Black", "White", "Red", "Green", "Blue", "Yellow", "Fuchsia", "Cyan", "Gray"})
        Me.ListBox1.Location = New System.Drawing.Point(678, 287)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(96, 184)
        Me.ListBox1.TabIndex = 4
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(687, 145)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(687, 90)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown2.TabIndex = 1
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(687, 35)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown3.TabIndex = 0
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(687, 190)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "&Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(623, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 23)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Blue"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(623, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Green"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(623, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Red"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.NumericUpDown4)
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(784, 693)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Pens"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(481, 465)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(295, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Select a width and color.  Then click and drag to draw a line."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(637, 340)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 23)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Width"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(701, 375)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "&Color"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(701, 338)
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown4.TabIndex = 9
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 484)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(785, 220)
        Me.RichTextBox2.TabIndex = 7
        Me.RichTextBox2.Text = ""
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(701, 416)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "E&xit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(784, 693)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Brushes"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(784, 693)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Strings"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(784, 693)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Shapes"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(784, 693)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Pictures"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'tmrAnimatedGraphics
        '
        Me.tmrAnimatedGraphics.Interval = 1000
        '
        'frmGraphicsExamples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 726)
        Me.Controls.Add(Me.tabMain)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGraphicsExamples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Graphics Examples"
        Me.tabMain.ResumeLayout(False)
        Me.tabColor.ResumeLayout(False)
        CType(Me.nudBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPens.ResumeLayout(False)
        CType(Me.nudPensSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBrushes.ResumeLayout(False)
        Me.tabStrings.ResumeLayout(False)
        Me.tabStrings.PerformLayout()
        Me.tabShapes.ResumeLayout(False)
        Me.tabPictures.ResumeLayout(False)
        Me.tabFills.ResumeLayout(False)
        Me.grpFillsShape.ResumeLayout(False)
        Me.grpFillsShape.PerformLayout()
        Me.tabOutlines.ResumeLayout(False)
        Me.tabPaint.ResumeLayout(False)
        CType(Me.nudPaintWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
