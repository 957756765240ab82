<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMergeExample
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnSecond = New System.Windows.Forms.Button()
        Me.btnMerge = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.rtbFirst = New System.Windows.Forms.RichTextBox()
        Me.rtbSecond = New System.Windows.Forms.RichTextBox()
        Me.rtbMerge = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'btnFirst
        '
        Me.btnFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirst.Location = New System.Drawing.Point(22, 21)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(111, 30)
        Me.btnFirst.TabIndex = 0
        Me.btnFirst.Text = "View &First"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'btnSecond
        '
        Me.btnSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecond.Location = New System.Drawing.Point(22, 166)
        Me.btnSecond.Name = "btnSecond"
        Me.btnSecond.Size = New System.Drawing.Size(111, 30)
        Me.btnSecond.TabIndex = 1
        Me.btnSecond.Text = "View &Second"
        Me.btnSecond.UseVisualStyleBackColor = True
        '
        'btnMerge
        '
        Me.btnMerge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMerge.Location = New System.Drawing.Point(22, 309)
        Me.btnMerge.Name = "btnMerge"
        Me.btnMerge.Size = New System.Drawing.Size(111, 30)
        Me.btnMerge.TabIndex = 2
        Me.btnMerge.Text = "&Merge"
        Me.btnMerge.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(22, 456)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(111, 30)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'rtbFirst
        '
        Me.rtbFirst.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbFirst.Location = New System.Drawing.Point(151, 21)
        Me.rtbFirst.Name = "rtbFirst"
        Me.rtbFirst.Size = New System.Drawing.Size(471, 115)
        Me.rtbFirst.TabIndex = 4
        Me.rtbFirst.Text = ""
        '
        'rtbSecond
        '
        Me.rtbSecond.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbSecond.Location = New System.Drawing.Point(151, 166)
        Me.rtbSecond.Name = "rtbSecond"
        Me.rtbSecond.Size = New System.Drawing.Size(471, 115)
        Me.rtbSecond.TabIndex = 5
        Me.rtbSecond.Text = ""
        '
        'rtbMerge
        '
        Me.rtbMerge.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMerge.Location = New System.Drawing.Point(151, 309)
        Me.rtbMerge.Name = "rtbMerge"
        Me.rtbMerge.Size = New System.Drawing.Size(471, 115)
        Me.rtbMerge.TabIndex = 6
        Me.rtbMerge.Text = ""
        '
        'frmMergeExample
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 516)
        Me.Controls.Add(Me.rtbMerge)
        Me.Controls.Add(Me.rtbSecond)
        Me.Controls.Add(Me.rtbFirst)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnMerge)
        Me.Controls.Add(Me.btnSecond)
        Me.Controls.Add(Me.btnFirst)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMergeExample"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Merge Example"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnSecond As System.Windows.Forms.Button
    Friend WithEvents btnMerge As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rtbFirst As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbSecond As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbMerge As System.Windows.Forms.RichTextBox

End Class
