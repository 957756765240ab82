<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBelbeVel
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.nudNum = New System.Windows.Forms.NumericUpDown
        Me.lblAdmission = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnElseIf = New System.Windows.Forms.Button
        Me.btnNested = New System.Windows.Forms.Button
        Me.btnStacked = New System.Windows.Forms.Button
        Me.rtbCode = New System.Windows.Forms.RichTextBox
        Me.picNumberLine = New System.Windows.Forms.PictureBox
        Me.picFlowchart = New System.Windows.Forms.PictureBox
        CType(Me.nudNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNumberLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(899, 562)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 23)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(662, 562)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 23)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Admission"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nudNum
        '
        Me.nudNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNum.Location = New System.Drawing.Point(912, 602)
        Me.nudNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNum.Name = "nudNum"
        Me.nudNum.Size = New System.Drawing.Size(57, 26)
        Me.nudNum.TabIndex = 13
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblAdmission
        '
        Me.lblAdmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmission.Location = New System.Drawing.Point(662, 604)
        Me.lblAdmission.Name = "lblAdmission"
        Me.lblAdmission.Size = New System.Drawing.Size(197, 23)
        Me.lblAdmission.TabIndex = 20
        Me.lblAdmission.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(775, 688)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(84, 30)
        Me.btnExit.TabIndex = 19
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnElseIf
        '
        Me.btnElseIf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElseIf.Location = New System.Drawing.Point(885, 646)
        Me.btnElseIf.Name = "btnElseIf"
        Me.btnElseIf.Size = New System.Drawing.Size(84, 30)
        Me.btnElseIf.TabIndex = 18
        Me.btnElseIf.Text = "&ElseIf"
        Me.btnElseIf.UseVisualStyleBackColor = True
        '
        'btnNested
        '
        Me.btnNested.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNested.Location = New System.Drawing.Point(775, 646)
        Me.btnNested.Name = "btnNested"
        Me.btnNested.Size = New System.Drawing.Size(84, 30)
        Me.btnNested.TabIndex = 17
        Me.btnNested.Text = "&Nested"
        Me.btnNested.UseVisualStyleBackColor = True
        '
        'btnStacked
        '
        Me.btnStacked.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStacked.Location = New System.Drawing.Point(666, 646)
        Me.btnStacked.Name = "btnStacked"
        Me.btnStacked.Size = New System.Drawing.Size(84, 30)
        Me.btnStacked.TabIndex = 16
        Me.btnStacked.Text = "&Stacked"
        Me.btnStacked.UseVisualStyleBackColor = True
        '
        'rtbCode
        '
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(585, -1)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(432, 426)
        Me.rtbCode.TabIndex = 14
        Me.rtbCode.Text = ""
        '
        'picNumberLine
        '
        Me.picNumberLine.Image = My.Resources.Resources.AdmissionNumberLine
        Me.picNumberLine.Location = New System.Drawing.Point(587, 431)
        Me.picNumberLine.Name = "picNumberLine"
        Me.picNumberLine.Size = New System.Drawing.Size(425, 125)
        Me.picNumberLine.TabIndex = 23
        Me.picNumberLine.TabStop = False
        '
        'picFlowchart
        '
        Me.picFlowchart.BackColor = System.Drawing.Color.White
        Me.picFlowchart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFlowchart.InitialImage = Nothing
        Me.picFlowchart.Location = New System.Drawing.Point(-1, -1)
        Me.picFlowchart.Name = "picFlowchart"
        Me.picFlowchart.Size = New System.Drawing.Size(582, 729)
        Me.picFlowchart.TabIndex = 15
        Me.picFlowchart.TabStop = False
        '
        'frmBelbeVel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 727)
        Me.Controls.Add(Me.picNumberLine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudNum)
        Me.Controls.Add(Me.lblAdmission)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnElseIf)
        Me.Controls.Add(Me.btnNested)
        Me.Controls.Add(Me.btnStacked)
        Me.Controls.Add(Me.picFlowchart)
        Me.Controls.Add(Me.rtbCode)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBelbeVel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeldeRo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.nudNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNumberLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picNumberLine As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdmission As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnElseIf As System.Windows.Forms.Button
    Friend WithEvents btnNested As System.Windows.Forms.Button
    Friend WithEvents btnStacked As System.Windows.Forms.Button
    Friend WithEvents picFlowchart As System.Windows.Forms.PictureBox
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox

End Class
