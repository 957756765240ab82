<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAlpha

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button
        Me.nudAlphaTop = New System.Windows.Forms.NumericUpDown
        Me.nudRedTop = New System.Windows.Forms.NumericUpDown
        Me.nudGreenTop = New System.Windows.Forms.NumericUpDown
        Me.nudBlueTop = New System.Windows.Forms.NumericUpDown
        Me.nudBlueBottom = New System.Windows.Forms.NumericUpDown
        Me.nudGreenBottom = New System.Windows.Forms.NumericUpDown
        Me.nudRedBottom = New System.Windows.Forms.NumericUpDown
        Me.nudAlphaBottom = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.nudAlphaTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRedTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGreenTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBlueTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBlueBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGreenBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRedBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAlphaBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(437, 510)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'nudAlphaTop
        '
        Me.nudAlphaTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAlphaTop.Location = New System.Drawing.Point(16, 421)
        Me.nudAlphaTop.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAlphaTop.Name = "nudAlphaTop"
        Me.nudAlphaTop.Size = New System.Drawing.Size(60, 26)
        Me.nudAlphaTop.TabIndex = 0
        '
        'nudRedTop
        '
        Me.nudRedTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRedTop.Location = New System.Drawing.Point(125, 421)
        Me.nudRedTop.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRedTop.Name = "nudRedTop"
        Me.nudRedTop.Size = New System.Drawing.Size(60, 26)
        Me.nudRedTop.TabIndex = 1
        '
        'nudGreenTop
        '
        Me.nudGreenTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudGreenTop.Location = New System.Drawing.Point(234, 421)
        Me.nudGreenTop.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudGreenTop.Name = "nudGreenTop"
        Me.nudGreenTop.Size = New System.Drawing.Size(60, 26)
        Me.nudGreenTop.TabIndex = 2
        '
        'nudBlueTop
        '
        Me.nudBlueTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBlueTop.Location = New System.Drawing.Point(343, 421)
        Me.nudBlueTop.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBlueTop.Name = "nudBlueTop"
        Me.nudBlueTop.Size = New System.Drawing.Size(60, 26)
        Me.nudBlueTop.TabIndex = 3
        '
        'nudBlueBottom
        '
        Me.nudBlueBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBlueBottom.Location = New System.Drawing.Point(343, 465)
        Me.nudBlueBottom.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBlueBottom.Name = "nudBlueBottom"
        Me.nudBlueBottom.Size = New System.Drawing.Size(60, 26)
        Me.nudBlueBottom.TabIndex = 7
        '
        'nudGreenBottom
        '
        Me.nudGreenBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudGreenBottom.Location = New System.Drawing.Point(234, 465)
        Me.nudGreenBottom.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudGreenBottom.Name = "nudGreenBottom"
        Me.nudGreenBottom.Size = New System.Drawing.Size(60, 26)
        Me.nudGreenBottom.TabIndex = 6
        '
        'nudRedBottom
        '
        Me.nudRedBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRedBottom.Location = New System.Drawing.Point(125, 465)
        Me.nudRedBottom.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRedBottom.Name = "nudRedBottom"
        Me.nudRedBottom.Size = New System.Drawing.Size(60, 26)
        Me.nudRedBottom.TabIndex = 5
        '
        'nudAlphaBottom
        '
        Me.nudAlphaBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAlphaBottom.Location = New System.Drawing.Point(16, 465)
        Me.nudAlphaBottom.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAlphaBottom.Name = "nudAlphaBottom"
        Me.nudAlphaBottom.Size = New System.Drawing.Size(60, 26)
        Me.nudAlphaBottom.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Alpha"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(125, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 23)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Red"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(234, 384)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 23)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Green"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(343, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 23)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Blue"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(433, 423)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Rectangle"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(433, 467)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 23)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Circle"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(0, 545)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(259, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Adjust the alpha and the colors to see their effects."
        '
        'frmAlpha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(542, 566)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudBlueBottom)
        Me.Controls.Add(Me.nudGreenBottom)
        Me.Controls.Add(Me.nudRedBottom)
        Me.Controls.Add(Me.nudAlphaBottom)
        Me.Controls.Add(Me.nudBlueTop)
        Me.Controls.Add(Me.nudGreenTop)
        Me.Controls.Add(Me.nudRedTop)
        Me.Controls.Add(Me.nudAlphaTop)
        Me.Controls.Add(Me.btnExit)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlpha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alpha Demo"
        CType(Me.nudAlphaTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRedTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGreenTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBlueTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBlueBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGreenBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRedBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAlphaBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents nudAlphaTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRedTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudGreenTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBlueTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBlueBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudGreenBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRedBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAlphaBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
