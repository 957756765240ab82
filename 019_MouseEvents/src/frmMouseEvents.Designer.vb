<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMouseEvents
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
        Me.btnEvents = New System.Windows.Forms.Button
        Me.lblEnterLeave = New System.Windows.Forms.Label
        Me.lblUpDown = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblHover = New System.Windows.Forms.Label
        Me.lblDouble = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnEvents
        '
        Me.btnEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEvents.Location = New System.Drawing.Point(282, 44)
        Me.btnEvents.Name = "btnEvents"
        Me.btnEvents.Size = New System.Drawing.Size(75, 30)
        Me.btnEvents.TabIndex = 0
        Me.btnEvents.Text = "&Events"
        Me.btnEvents.UseVisualStyleBackColor = True
        '
        'lblEnterLeave
        '
        Me.lblEnterLeave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterLeave.Location = New System.Drawing.Point(12, 9)
        Me.lblEnterLeave.Name = "lblEnterLeave"
        Me.lblEnterLeave.Size = New System.Drawing.Size(78, 23)
        Me.lblEnterLeave.TabIndex = 1
        '
        'lblUpDown
        '
        Me.lblUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpDown.Location = New System.Drawing.Point(12, 49)
        Me.lblUpDown.Name = "lblUpDown"
        Me.lblUpDown.Size = New System.Drawing.Size(78, 23)
        Me.lblUpDown.TabIndex = 3
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(282, 316)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblHover
        '
        Me.lblHover.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHover.Location = New System.Drawing.Point(12, 98)
        Me.lblHover.Name = "lblHover"
        Me.lblHover.Size = New System.Drawing.Size(78, 23)
        Me.lblHover.TabIndex = 6
        '
        'lblDouble
        '
        Me.lblDouble.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDouble.Location = New System.Drawing.Point(12, 138)
        Me.lblDouble.Name = "lblDouble"
        Me.lblDouble.Size = New System.Drawing.Size(78, 23)
        Me.lblDouble.TabIndex = 7
        '
        'frmMouseEvents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 373)
        Me.Controls.Add(Me.lblDouble)
        Me.Controls.Add(Me.lblHover)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblUpDown)
        Me.Controls.Add(Me.lblEnterLeave)
        Me.Controls.Add(Me.btnEvents)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMouseEvents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mouse Events"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEvents As System.Windows.Forms.Button
    Friend WithEvents lblEnterLeave As System.Windows.Forms.Label
    Friend WithEvents lblUpDown As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblHover As System.Windows.Forms.Label
    Friend WithEvents lblDouble As System.Windows.Forms.Label

End Class
