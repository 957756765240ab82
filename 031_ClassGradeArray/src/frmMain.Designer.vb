<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.nudMidterm = New System.Windows.Forms.NumericUpDown
        Me.nudPaper = New System.Windows.Forms.NumericUpDown
        Me.nudFinal = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnStudent = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblNum = New System.Windows.Forms.Label
        Me.btnAverage = New System.Windows.Forms.Button
        Me.rtbOut = New System.Windows.Forms.RichTextBox
        CType(Me.nudMidterm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudMidterm
        '
        Me.nudMidterm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMidterm.Location = New System.Drawing.Point(59, 32)
        Me.nudMidterm.Name = "nudMidterm"
        Me.nudMidterm.Size = New System.Drawing.Size(67, 26)
        Me.nudMidterm.TabIndex = 0
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudMidterm.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'nudPaper
        '
        Me.nudPaper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPaper.Location = New System.Drawing.Point(59, 78)
        Me.nudPaper.Name = "nudPaper"
        Me.nudPaper.Size = New System.Drawing.Size(67, 26)
        Me.nudPaper.TabIndex = 1
        Me.nudPaper.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'nudFinal
        '
        Me.nudFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFinal.Location = New System.Drawing.Point(59, 124)
        Me.nudFinal.Name = "nudFinal"
        Me.nudFinal.Size = New System.Drawing.Size(67, 26)
        Me.nudFinal.TabIndex = 2
        Me.nudFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(132, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Midterm"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(132, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Paper"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(132, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Final"
        '
        'btnStudent
        '
        Me.btnStudent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStudent.Location = New System.Drawing.Point(280, 76)
        Me.btnStudent.Name = "btnStudent"
        Me.btnStudent.Size = New System.Drawing.Size(80, 30)
        Me.btnStudent.TabIndex = 10
        Me.btnStudent.Text = "&Student"
        Me.btnStudent.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(280, 166)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 30)
        Me.btnExit.TabIndex = 11
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblNum
        '
        Me.lblNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum.Location = New System.Drawing.Point(254, 36)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(106, 23)
        Me.lblNum.TabIndex = 12
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnAverage
        '
        Me.btnAverage.Enabled = False
        Me.btnAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAverage.Location = New System.Drawing.Point(280, 121)
        Me.btnAverage.Name = "btnAverage"
        Me.btnAverage.Size = New System.Drawing.Size(80, 30)
        Me.btnAverage.TabIndex = 13
        Me.btnAverage.Text = "&Average"
        Me.btnAverage.UseVisualStyleBackColor = True
        '
        'rtbOut
        '
        Me.rtbOut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbOut.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbOut.Location = New System.Drawing.Point(0, 215)
        Me.rtbOut.Name = "rtbOut"
        Me.rtbOut.Size = New System.Drawing.Size(392, 151)
        Me.rtbOut.TabIndex = 14
        Me.rtbOut.Text = ""
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 366)
        Me.Controls.Add(Me.rtbOut)
        Me.Controls.Add(Me.btnAverage)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnStudent)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudFinal)
        Me.Controls.Add(Me.nudPaper)
        Me.Controls.Add(Me.nudMidterm)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Array of Five Student Objects"
        CType(Me.nudMidterm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFinal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nudMidterm As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPaper As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFinal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnStudent As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents btnAverage As System.Windows.Forms.Button
    Friend WithEvents rtbOut As System.Windows.Forms.RichTextBox

End Class
