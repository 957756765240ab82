<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLargest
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
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.nudNum1 = New System.Windows.Forms.NumericUpDown()
        Me.nudNum2 = New System.Windows.Forms.NumericUpDown()
        Me.nudNum3 = New System.Windows.Forms.NumericUpDown()
        Me.lblLargest = New System.Windows.Forms.Label()
        Me.btnSecond = New System.Windows.Forms.Button()
        Me.btnThird = New System.Windows.Forms.Button()
        Me.btnFourth = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.picFlowchart = New System.Windows.Forms.PictureBox()
        CType(Me.nudNum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNum3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rtbCode
        '
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(584, 0)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(432, 469)
        Me.rtbCode.TabIndex = 0
        Me.rtbCode.Text = ""
        '
        'btnFirst
        '
        Me.btnFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirst.Location = New System.Drawing.Point(633, 577)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(75, 30)
        Me.btnFirst.TabIndex = 2
        Me.btnFirst.Text = "&First"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'nudNum1
        '
        Me.nudNum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNum1.Location = New System.Drawing.Point(731, 510)
        Me.nudNum1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudNum1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNum1.Name = "nudNum1"
        Me.nudNum1.Size = New System.Drawing.Size(57, 26)
        Me.nudNum1.TabIndex = 3
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudNum1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNum2
        '
        Me.nudNum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNum2.Location = New System.Drawing.Point(814, 510)
        Me.nudNum2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudNum2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNum2.Name = "nudNum2"
        Me.nudNum2.Size = New System.Drawing.Size(57, 26)
        Me.nudNum2.TabIndex = 4
        Me.nudNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudNum2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNum3
        '
        Me.nudNum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNum3.Location = New System.Drawing.Point(897, 510)
        Me.nudNum3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudNum3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNum3.Name = "nudNum3"
        Me.nudNum3.Size = New System.Drawing.Size(57, 26)
        Me.nudNum3.TabIndex = 5
        Me.nudNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudNum3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLargest
        '
        Me.lblLargest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargest.Location = New System.Drawing.Point(650, 512)
        Me.lblLargest.Name = "lblLargest"
        Me.lblLargest.Size = New System.Drawing.Size(61, 23)
        Me.lblLargest.TabIndex = 6
        Me.lblLargest.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnSecond
        '
        Me.btnSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecond.Location = New System.Drawing.Point(726, 577)
        Me.btnSecond.Name = "btnSecond"
        Me.btnSecond.Size = New System.Drawing.Size(75, 30)
        Me.btnSecond.TabIndex = 7
        Me.btnSecond.Text = "&Second"
        Me.btnSecond.UseVisualStyleBackColor = True
        '
        'btnThird
        '
        Me.btnThird.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThird.Location = New System.Drawing.Point(819, 577)
        Me.btnThird.Name = "btnThird"
        Me.btnThird.Size = New System.Drawing.Size(75, 30)
        Me.btnThird.TabIndex = 8
        Me.btnThird.Text = "&Third"
        Me.btnThird.UseVisualStyleBackColor = True
        '
        'btnFourth
        '
        Me.btnFourth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFourth.Location = New System.Drawing.Point(912, 577)
        Me.btnFourth.Name = "btnFourth"
        Me.btnFourth.Size = New System.Drawing.Size(75, 30)
        Me.btnFourth.TabIndex = 9
        Me.btnFourth.Text = "F&ourth"
        Me.btnFourth.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(912, 630)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'picFlowchart
        '
        Me.picFlowchart.BackColor = System.Drawing.Color.White
        Me.picFlowchart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFlowchart.Location = New System.Drawing.Point(0, 0)
        Me.picFlowchart.Name = "picFlowchart"
        Me.picFlowchart.Size = New System.Drawing.Size(582, 622)
        Me.picFlowchart.TabIndex = 1
        Me.picFlowchart.TabStop = False
        '
        'frmLargest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 741)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnFourth)
        Me.Controls.Add(Me.btnThird)
        Me.Controls.Add(Me.btnSecond)
        Me.Controls.Add(Me.lblLargest)
        Me.Controls.Add(Me.nudNum3)
        Me.Controls.Add(Me.nudNum2)
        Me.Controls.Add(Me.nudNum1)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.picFlowchart)
        Me.Controls.Add(Me.rtbCode)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLargest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Largest"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.nudNum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNum3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents picFlowchart As System.Windows.Forms.PictureBox
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents nudNum1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudNum2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudNum3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLargest As System.Windows.Forms.Label
    Friend WithEvents btnSecond As System.Windows.Forms.Button
    Friend WithEvents btnThird As System.Windows.Forms.Button
    Friend WithEvents btnFourth As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button

End Class
