<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCountersAndAccumulators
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
        Me.btnCount = New System.Windows.Forms.Button
        Me.lblCount = New System.Windows.Forms.Label
        Me.txtAccum = New System.Windows.Forms.TextBox
        Me.btnAccum = New System.Windows.Forms.Button
        Me.lblAccum = New System.Windows.Forms.Label
        Me.btnQuestions = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnCount
        '
        Me.btnCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCount.Location = New System.Drawing.Point(12, 12)
        Me.btnCount.Name = "btnCount"
        Me.btnCount.Size = New System.Drawing.Size(75, 30)
        Me.btnCount.TabIndex = 0
        Me.btnCount.Text = "&Count"
        '
        'lblCount
        '
        Me.lblCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(190, 16)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(80, 22)
        Me.lblCount.TabIndex = 1
        Me.lblCount.Text = "0"
        '
        'txtAccum
        '
        Me.txtAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccum.Location = New System.Drawing.Point(100, 58)
        Me.txtAccum.Name = "txtAccum"
        Me.txtAccum.Size = New System.Drawing.Size(75, 23)
        Me.txtAccum.TabIndex = 3
        '
        'btnAccum
        '
        Me.btnAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccum.Location = New System.Drawing.Point(12, 54)
        Me.btnAccum.Name = "btnAccum"
        Me.btnAccum.Size = New System.Drawing.Size(75, 30)
        Me.btnAccum.TabIndex = 2
        Me.btnAccum.Text = "&Accum"
        '
        'lblAccum
        '
        Me.lblAccum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccum.Location = New System.Drawing.Point(190, 58)
        Me.lblAccum.Name = "lblAccum"
        Me.lblAccum.Size = New System.Drawing.Size(80, 22)
        Me.lblAccum.TabIndex = 4
        Me.lblAccum.Text = "0"
        '
        'btnQuestions
        '
        Me.btnQuestions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuestions.Location = New System.Drawing.Point(12, 110)
        Me.btnQuestions.Name = "btnQuestions"
        Me.btnQuestions.Size = New System.Drawing.Size(90, 30)
        Me.btnQuestions.TabIndex = 5
        Me.btnQuestions.Text = "&Questions"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(195, 110)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "E&xit"
        '
        'frmCountersAndAccumulators
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 153)
        Me.Controls.Add(Me.btnCount)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnAccum)
        Me.Controls.Add(Me.txtAccum)
        Me.Controls.Add(Me.lblAccum)
        Me.Controls.Add(Me.btnQuestions)
        Me.Controls.Add(Me.btnExit)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCountersAndAccumulators"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Counters and Accumulators"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCount As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents txtAccum As System.Windows.Forms.TextBox
    Friend WithEvents btnAccum As System.Windows.Forms.Button
    Friend WithEvents lblAccum As System.Windows.Forms.Label
    Friend WithEvents btnQuestions As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
