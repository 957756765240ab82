<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestions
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
        Me.lblQuestion5 = New System.Windows.Forms.Label
        Me.lblAnswer1 = New System.Windows.Forms.Label
        Me.lblQuestion7 = New System.Windows.Forms.Label
        Me.lblQuestion6 = New System.Windows.Forms.Label
        Me.lblQuestion4 = New System.Windows.Forms.Label
        Me.lblQuestion3 = New System.Windows.Forms.Label
        Me.lblQuestion2 = New System.Windows.Forms.Label
        Me.lblQuestion1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblQuestion5
        '
        Me.lblQuestion5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion5.Location = New System.Drawing.Point(2, 130)
        Me.lblQuestion5.Name = "lblQuestion5"
        Me.lblQuestion5.Size = New System.Drawing.Size(296, 22)
        Me.lblQuestion5.TabIndex = 20
        Me.lblQuestion5.Text = "What is the initial value of the accumulator?"
        '
        'lblAnswer1
        '
        Me.lblAnswer1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblAnswer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer1.Location = New System.Drawing.Point(264, 153)
        Me.lblAnswer1.Name = "lblAnswer1"
        Me.lblAnswer1.Size = New System.Drawing.Size(231, 74)
        Me.lblAnswer1.TabIndex = 19
        '
        'lblQuestion7
        '
        Me.lblQuestion7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion7.Location = New System.Drawing.Point(2, 194)
        Me.lblQuestion7.Name = "lblQuestion7"
        Me.lblQuestion7.Size = New System.Drawing.Size(256, 22)
        Me.lblQuestion7.TabIndex = 18
        Me.lblQuestion7.Text = "What event triggers the accumulator?"
        '
        'lblQuestion6
        '
        Me.lblQuestion6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion6.Location = New System.Drawing.Point(2, 162)
        Me.lblQuestion6.Name = "lblQuestion6"
        Me.lblQuestion6.Size = New System.Drawing.Size(232, 22)
        Me.lblQuestion6.TabIndex = 17
        Me.lblQuestion6.Text = "What event triggers the counter?"
        '
        'lblQuestion4
        '
        Me.lblQuestion4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion4.Location = New System.Drawing.Point(2, 98)
        Me.lblQuestion4.Name = "lblQuestion4"
        Me.lblQuestion4.Size = New System.Drawing.Size(371, 22)
        Me.lblQuestion4.TabIndex = 16
        Me.lblQuestion4.Text = "How much is added to the accumulator each time?"
        '
        'lblQuestion3
        '
        Me.lblQuestion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion3.Location = New System.Drawing.Point(2, 66)
        Me.lblQuestion3.Name = "lblQuestion3"
        Me.lblQuestion3.Size = New System.Drawing.Size(371, 22)
        Me.lblQuestion3.TabIndex = 15
        Me.lblQuestion3.Text = "Could you add (or subtract) more than one at a time?"
        '
        'lblQuestion2
        '
        Me.lblQuestion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion2.Location = New System.Drawing.Point(2, 34)
        Me.lblQuestion2.Name = "lblQuestion2"
        Me.lblQuestion2.Size = New System.Drawing.Size(296, 22)
        Me.lblQuestion2.TabIndex = 14
        Me.lblQuestion2.Text = "What is the initial value of the counter?"
        '
        'lblQuestion1
        '
        Me.lblQuestion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion1.Location = New System.Drawing.Point(2, 2)
        Me.lblQuestion1.Name = "lblQuestion1"
        Me.lblQuestion1.Size = New System.Drawing.Size(296, 22)
        Me.lblQuestion1.TabIndex = 13
        Me.lblQuestion1.Text = "How much is added to the counter each time?"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(209, 238)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 30)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "&Close"
        '
        'frmQuestions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 273)
        Me.Controls.Add(Me.lblQuestion5)
        Me.Controls.Add(Me.lblAnswer1)
        Me.Controls.Add(Me.lblQuestion7)
        Me.Controls.Add(Me.lblQuestion6)
        Me.Controls.Add(Me.lblQuestion4)
        Me.Controls.Add(Me.lblQuestion3)
        Me.Controls.Add(Me.lblQuestion2)
        Me.Controls.Add(Me.lblQuestion1)
        Me.Controls.Add(Me.btnClose)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuestions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Counters and Accumulators Questions"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblQuestion5 As System.Windows.Forms.Label
    Friend WithEvents lblAnswer1 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion7 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion6 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion4 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion3 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion2 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
