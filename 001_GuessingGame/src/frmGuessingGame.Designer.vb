<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGuessingGame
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
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnGuess = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.nudGuess = New System.Windows.Forms.NumericUpDown
        Me.lblResponse = New System.Windows.Forms.Label
        Me.lblNumGuesses = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.nudGuess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(185, 221)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 31)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "E&xit"
        '
        'btnGuess
        '
        Me.btnGuess.Enabled = False
        Me.btnGuess.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuess.Location = New System.Drawing.Point(185, 90)
        Me.btnGuess.Name = "btnGuess"
        Me.btnGuess.Size = New System.Drawing.Size(75, 31)
        Me.btnGuess.TabIndex = 7
        Me.btnGuess.Text = "&Guess"
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(185, 40)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 31)
        Me.btnStart.TabIndex = 6
        Me.btnStart.Text = "&Start"
        '
        'nudGuess
        '
        Me.nudGuess.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudGuess.Location = New System.Drawing.Point(68, 40)
        Me.nudGuess.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudGuess.Name = "nudGuess"
        Me.nudGuess.Size = New System.Drawing.Size(64, 26)
        Me.nudGuess.TabIndex = 5
        ' Under Mono an up-down box with TextAlign Right draws its number hidden behind the arrows.
        Me.nudGuess.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.nudGuess.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblResponse
        '
        Me.lblResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponse.Location = New System.Drawing.Point(32, 95)
        Me.lblResponse.Name = "lblResponse"
        Me.lblResponse.Size = New System.Drawing.Size(100, 23)
        Me.lblResponse.TabIndex = 9
        Me.lblResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumGuesses
        '
        Me.lblNumGuesses.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumGuesses.Location = New System.Drawing.Point(32, 229)
        Me.lblNumGuesses.Name = "lblNumGuesses"
        Me.lblNumGuesses.Size = New System.Drawing.Size(48, 23)
        Me.lblNumGuesses.TabIndex = 10
        Me.lblNumGuesses.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 229)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Guesses"
        '
        'frmGuessingGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblNumGuesses)
        Me.Controls.Add(Me.lblResponse)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnGuess)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.nudGuess)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGuessingGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guessing Game"
        CType(Me.nudGuess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnGuess As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents nudGuess As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblResponse As System.Windows.Forms.Label
    Friend WithEvents lblNumGuesses As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
