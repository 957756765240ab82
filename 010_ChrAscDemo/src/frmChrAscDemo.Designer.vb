<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChrAscDemo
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
        Me.components = New System.ComponentModel.Container()
        Me.nudChr = New System.Windows.Forms.NumericUpDown()
        Me.lblChr = New System.Windows.Forms.Label()
        Me.btnChr = New System.Windows.Forms.Button()
        Me.txtAsc = New System.Windows.Forms.TextBox()
        Me.btnAsc = New System.Windows.Forms.Button()
        Me.lblAsc = New System.Windows.Forms.Label()
        Me.rtbOut = New System.Windows.Forms.RichTextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.ttpHelp = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nudChr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudChr
        '
        Me.nudChr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudChr.Location = New System.Drawing.Point(108, 27)
        Me.nudChr.Maximum = New Decimal(New Integer() {126, 0, 0, 0})
        Me.nudChr.Minimum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nudChr.Name = "nudChr"
        Me.nudChr.Size = New System.Drawing.Size(75, 26)
        Me.nudChr.TabIndex = 0
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudChr.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudChr.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'lblChr
        '
        Me.lblChr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChr.Location = New System.Drawing.Point(21, 32)
        Me.lblChr.Name = "lblChr"
        Me.lblChr.Size = New System.Drawing.Size(81, 23)
        Me.lblChr.TabIndex = 1
        Me.lblChr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnChr
        '
        Me.btnChr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChr.Location = New System.Drawing.Point(193, 24)
        Me.btnChr.Name = "btnChr"
        Me.btnChr.Size = New System.Drawing.Size(75, 30)
        Me.btnChr.TabIndex = 2
        Me.btnChr.Text = "&Chr"
        Me.ttpHelp.SetToolTip(Me.btnChr, "Converts a number to a character")
        Me.btnChr.UseVisualStyleBackColor = True
        '
        'txtAsc
        '
        Me.txtAsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAsc.Location = New System.Drawing.Point(108, 79)
        Me.txtAsc.Name = "txtAsc"
        Me.txtAsc.Size = New System.Drawing.Size(75, 26)
        Me.txtAsc.TabIndex = 3
        Me.txtAsc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAsc
        '
        Me.btnAsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAsc.Location = New System.Drawing.Point(193, 77)
        Me.btnAsc.Name = "btnAsc"
        Me.btnAsc.Size = New System.Drawing.Size(75, 30)
        Me.btnAsc.TabIndex = 4
        Me.btnAsc.Text = "&Asc"
        Me.ttpHelp.SetToolTip(Me.btnAsc, "Converts a character to its ASCII number")
        Me.btnAsc.UseVisualStyleBackColor = True
        '
        'lblAsc
        '
        Me.lblAsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAsc.Location = New System.Drawing.Point(21, 85)
        Me.lblAsc.Name = "lblAsc"
        Me.lblAsc.Size = New System.Drawing.Size(81, 23)
        Me.lblAsc.TabIndex = 5
        Me.lblAsc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rtbOut
        '
        Me.rtbOut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbOut.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbOut.Location = New System.Drawing.Point(0, 177)
        Me.rtbOut.Name = "rtbOut"
        Me.rtbOut.Size = New System.Drawing.Size(292, 96)
        Me.rtbOut.TabIndex = 6
        Me.rtbOut.Text = ""
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(193, 126)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmChrAscDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.rtbOut)
        Me.Controls.Add(Me.lblAsc)
        Me.Controls.Add(Me.btnAsc)
        Me.Controls.Add(Me.txtAsc)
        Me.Controls.Add(Me.btnChr)
        Me.Controls.Add(Me.lblChr)
        Me.Controls.Add(Me.nudChr)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChrAscDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chr and Asc Demo"
        CType(Me.nudChr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nudChr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChr As System.Windows.Forms.Label
    Friend WithEvents btnChr As System.Windows.Forms.Button
    Friend WithEvents txtAsc As System.Windows.Forms.TextBox
    Friend WithEvents btnAsc As System.Windows.Forms.Button
    Friend WithEvents lblAsc As System.Windows.Forms.Label
    Friend WithEvents rtbOut As System.Windows.Forms.RichTextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ttpHelp As System.Windows.Forms.ToolTip

End Class
