<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPassingArgumentsToProcedures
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
        Me.rtbOut = New System.Windows.Forms.RichTextBox()
        Me.btnByValString = New System.Windows.Forms.Button()
        Me.btnByValNumber = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnByValBoth = New System.Windows.Forms.Button()
        Me.btnByRefString = New System.Windows.Forms.Button()
        Me.btnByRefNumber = New System.Windows.Forms.Button()
        Me.btnByRefBoth = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnMixedString = New System.Windows.Forms.Button()
        Me.btnMixedNumber = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rtbCode
        '
        Me.rtbCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(0, 156)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(992, 417)
        Me.rtbCode.TabIndex = 0
        Me.rtbCode.Text = ""
        '
        'rtbOut
        '
        Me.rtbOut.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbOut.Location = New System.Drawing.Point(0, 0)
        Me.rtbOut.Name = "rtbOut"
        Me.rtbOut.Size = New System.Drawing.Size(491, 150)
        Me.rtbOut.TabIndex = 1
        Me.rtbOut.Text = ""
        '
        'btnByValString
        '
        Me.btnByValString.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByValString.Location = New System.Drawing.Point(572, 36)
        Me.btnByValString.Name = "btnByValString"
        Me.btnByValString.Size = New System.Drawing.Size(75, 30)
        Me.btnByValString.TabIndex = 2
        Me.btnByValString.Text = "String"
        Me.btnByValString.UseVisualStyleBackColor = True
        '
        'btnByValNumber
        '
        Me.btnByValNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByValNumber.Location = New System.Drawing.Point(572, 77)
        Me.btnByValNumber.Name = "btnByValNumber"
        Me.btnByValNumber.Size = New System.Drawing.Size(75, 30)
        Me.btnByValNumber.TabIndex = 3
        Me.btnByValNumber.Text = "Number"
        Me.btnByValNumber.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(560, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Pass ByVal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(702, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Pass ByRef"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnByValBoth
        '
        Me.btnByValBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByValBoth.Location = New System.Drawing.Point(572, 118)
        Me.btnByValBoth.Name = "btnByValBoth"
        Me.btnByValBoth.Size = New System.Drawing.Size(75, 30)
        Me.btnByValBoth.TabIndex = 6
        Me.btnByValBoth.Text = "Both"
        Me.btnByValBoth.UseVisualStyleBackColor = True
        '
        'btnByRefString
        '
        Me.btnByRefString.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByRefString.Location = New System.Drawing.Point(715, 36)
        Me.btnByRefString.Name = "btnByRefString"
        Me.btnByRefString.Size = New System.Drawing.Size(75, 30)
        Me.btnByRefString.TabIndex = 7
        Me.btnByRefString.Text = "String"
        Me.btnByRefString.UseVisualStyleBackColor = True
        '
        'btnByRefNumber
        '
        Me.btnByRefNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByRefNumber.Location = New System.Drawing.Point(715, 77)
        Me.btnByRefNumber.Name = "btnByRefNumber"
        Me.btnByRefNumber.Size = New System.Drawing.Size(75, 30)
        Me.btnByRefNumber.TabIndex = 8
        Me.btnByRefNumber.Text = "Number"
        Me.btnByRefNumber.UseVisualStyleBackColor = True
        '
        'btnByRefBoth
        '
        Me.btnByRefBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByRefBoth.Location = New System.Drawing.Point(715, 118)
        Me.btnByRefBoth.Name = "btnByRefBoth"
        Me.btnByRefBoth.Size = New System.Drawing.Size(75, 30)
        Me.btnByRefBoth.TabIndex = 6
        Me.btnByRefBoth.Text = "Both"
        Me.btnByRefBoth.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(844, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Mixed"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnMixedString
        '
        Me.btnMixedString.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMixedString.Location = New System.Drawing.Point(858, 36)
        Me.btnMixedString.Name = "btnMixedString"
        Me.btnMixedString.Size = New System.Drawing.Size(75, 30)
        Me.btnMixedString.TabIndex = 10
        Me.btnMixedString.Text = "String"
        Me.btnMixedString.UseVisualStyleBackColor = True
        '
        'btnMixedNumber
        '
        Me.btnMixedNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMixedNumber.Location = New System.Drawing.Point(858, 77)
        Me.btnMixedNumber.Name = "btnMixedNumber"
        Me.btnMixedNumber.Size = New System.Drawing.Size(75, 30)
        Me.btnMixedNumber.TabIndex = 11
        Me.btnMixedNumber.Text = "Number"
        Me.btnMixedNumber.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(858, 118)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 12
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmPassingArgumentsToProcedures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 573)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnMixedNumber)
        Me.Controls.Add(Me.btnMixedString)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnByRefNumber)
        Me.Controls.Add(Me.btnByRefString)
        Me.Controls.Add(Me.btnByRefBoth)
        Me.Controls.Add(Me.btnByValBoth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnByValNumber)
        Me.Controls.Add(Me.btnByValString)
        Me.Controls.Add(Me.rtbOut)
        Me.Controls.Add(Me.rtbCode)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPassingArgumentsToProcedures"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passing Arguments ByVal and ByRef"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbOut As System.Windows.Forms.RichTextBox
    Friend WithEvents btnByValString As System.Windows.Forms.Button
    Friend WithEvents btnByValNumber As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnByValBoth As System.Windows.Forms.Button
    Friend WithEvents btnByRefString As System.Windows.Forms.Button
    Friend WithEvents btnByRefNumber As System.Windows.Forms.Button
    Friend WithEvents btnByRefBoth As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnMixedString As System.Windows.Forms.Button
    Friend WithEvents btnMixedNumber As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button

End Class
