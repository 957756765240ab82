<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGPA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rtbCode = New System.Windows.Forms.RichTextBox()
        Me.btnStacked = New System.Windows.Forms.Button()
        Me.btnNested = New System.Windows.Forms.Button()
        Me.btnElseIf = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblStanding = New System.Windows.Forms.Label()
        Me.nudGPA = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picNumberLine = New System.Windows.Forms.PictureBox()
        Me.picFlowchart = New System.Windows.Forms.PictureBox()
        CType(Me.nudGPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNumberLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rtbCode
        '
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(586, 0)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(432, 426)
        Me.rtbCode.TabIndex = 2
        Me.rtbCode.Text = ""
        '
        'btnStacked
        '
        Me.btnStacked.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStacked.Location = New System.Drawing.Point(667, 647)
        Me.btnStacked.Name = "btnStacked"
        Me.btnStacked.Size = New System.Drawing.Size(84, 30)
        Me.btnStacked.TabIndex = 4
        Me.btnStacked.Text = "&Stacked"
        Me.btnStacked.UseVisualStyleBackColor = True
        '
        'btnNested
        '
        Me.btnNested.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNested.Location = New System.Drawing.Point(776, 647)
        Me.btnNested.Name = "btnNested"
        Me.btnNested.Size = New System.Drawing.Size(84, 30)
        Me.btnNested.TabIndex = 5
        Me.btnNested.Text = "&Nested"
        Me.btnNested.UseVisualStyleBackColor = True
        '
        'btnElseIf
        '
        Me.btnElseIf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElseIf.Location = New System.Drawing.Point(886, 647)
        Me.btnElseIf.Name = "btnElseIf"
        Me.btnElseIf.Size = New System.Drawing.Size(84, 30)
        Me.btnElseIf.TabIndex = 6
        Me.btnElseIf.Text = "&ElseIf"
        Me.btnElseIf.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(776, 689)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(84, 30)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblStanding
        '
        Me.lblStanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStanding.Location = New System.Drawing.Point(663, 605)
        Me.lblStanding.Name = "lblStanding"
        Me.lblStanding.Size = New System.Drawing.Size(197, 23)
        Me.lblStanding.TabIndex = 8
        Me.lblStanding.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nudGPA
        '
        Me.nudGPA.DecimalPlaces = 2
        Me.nudGPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudGPA.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudGPA.Location = New System.Drawing.Point(913, 603)
        Me.nudGPA.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudGPA.Name = "nudGPA"
        Me.nudGPA.Size = New System.Drawing.Size(57, 26)
        Me.nudGPA.TabIndex = 0
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudGPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(663, 563)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Standing"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(912, 563)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "GPA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picNumberLine
        '
        Me.picNumberLine.Image = My.Resources.Resources.GPANumberLine
        Me.picNumberLine.Location = New System.Drawing.Point(588, 432)
        Me.picNumberLine.Name = "picNumberLine"
        Me.picNumberLine.Size = New System.Drawing.Size(425, 125)
        Me.picNumberLine.TabIndex = 12
        Me.picNumberLine.TabStop = False
        '
        'picFlowchart
        '
        Me.picFlowchart.BackColor = System.Drawing.Color.White
        Me.picFlowchart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFlowchart.InitialImage = Nothing
        Me.picFlowchart.Location = New System.Drawing.Point(0, 0)
        Me.picFlowchart.Name = "picFlowchart"
        Me.picFlowchart.Size = New System.Drawing.Size(582, 729)
        Me.picFlowchart.TabIndex = 3
        Me.picFlowchart.TabStop = False
        '
        'frmGPA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 727)
        Me.Controls.Add(Me.picNumberLine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudGPA)
        Me.Controls.Add(Me.lblStanding)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnElseIf)
        Me.Controls.Add(Me.btnNested)
        Me.Controls.Add(Me.btnStacked)
        Me.Controls.Add(Me.picFlowchart)
        Me.Controls.Add(Me.rtbCode)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGPA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GPA Info"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.nudGPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNumberLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picFlowchart As System.Windows.Forms.PictureBox
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents btnStacked As System.Windows.Forms.Button
    Friend WithEvents btnNested As System.Windows.Forms.Button
    Friend WithEvents btnElseIf As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblStanding As System.Windows.Forms.Label
    Friend WithEvents nudGPA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents picNumberLine As System.Windows.Forms.PictureBox
End Class
