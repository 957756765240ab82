<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHandsOn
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnLocalCounter = New System.Windows.Forms.Button
        Me.btnModuleCounter = New System.Windows.Forms.Button
        Me.lblLocalCounter = New System.Windows.Forms.Label
        Me.lblModuleCounter = New System.Windows.Forms.Label
        Me.btnCountdown = New System.Windows.Forms.Button
        Me.lblCountdown = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNum = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnLocalAccum = New System.Windows.Forms.Button
        Me.btnModuleAccum = New System.Windows.Forms.Button
        Me.lblLocalAccum = New System.Windows.Forms.Label
        Me.lblModuleAccum = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.rtbExplain = New System.Windows.Forms.RichTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Counters"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(297, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Accumulators"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnLocalCounter
        '
        Me.btnLocalCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocalCounter.Location = New System.Drawing.Point(20, 51)
        Me.btnLocalCounter.Name = "btnLocalCounter"
        Me.btnLocalCounter.Size = New System.Drawing.Size(86, 30)
        Me.btnLocalCounter.TabIndex = 2
        Me.btnLocalCounter.Text = "Local"
        Me.btnLocalCounter.UseVisualStyleBackColor = True
        '
        'btnModuleCounter
        '
        Me.btnModuleCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModuleCounter.Location = New System.Drawing.Point(20, 97)
        Me.btnModuleCounter.Name = "btnModuleCounter"
        Me.btnModuleCounter.Size = New System.Drawing.Size(86, 30)
        Me.btnModuleCounter.TabIndex = 3
        Me.btnModuleCounter.Text = "Module"
        Me.btnModuleCounter.UseVisualStyleBackColor = True
        '
        'lblLocalCounter
        '
        Me.lblLocalCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalCounter.Location = New System.Drawing.Point(121, 58)
        Me.lblLocalCounter.Name = "lblLocalCounter"
        Me.lblLocalCounter.Size = New System.Drawing.Size(60, 23)
        Me.lblLocalCounter.TabIndex = 4
        Me.lblLocalCounter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblModuleCounter
        '
        Me.lblModuleCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModuleCounter.Location = New System.Drawing.Point(121, 104)
        Me.lblModuleCounter.Name = "lblModuleCounter"
        Me.lblModuleCounter.Size = New System.Drawing.Size(60, 23)
        Me.lblModuleCounter.TabIndex = 5
        Me.lblModuleCounter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCountdown
        '
        Me.btnCountdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCountdown.Location = New System.Drawing.Point(20, 143)
        Me.btnCountdown.Name = "btnCountdown"
        Me.btnCountdown.Size = New System.Drawing.Size(86, 30)
        Me.btnCountdown.TabIndex = 6
        Me.btnCountdown.Text = "Countdown"
        Me.btnCountdown.UseVisualStyleBackColor = True
        '
        'lblCountdown
        '
        Me.lblCountdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountdown.Location = New System.Drawing.Point(121, 150)
        Me.lblCountdown.Name = "lblCountdown"
        Me.lblCountdown.Size = New System.Drawing.Size(60, 23)
        Me.lblCountdown.TabIndex = 7
        Me.lblCountdown.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(222, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Local"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(387, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Module"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtNum
        '
        Me.txtNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum.Location = New System.Drawing.Point(306, 41)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(80, 23)
        Me.txtNum.TabIndex = 10
        Me.txtNum.Text = "0"
        Me.txtNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(314, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnLocalAccum
        '
        Me.btnLocalAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocalAccum.Location = New System.Drawing.Point(216, 126)
        Me.btnLocalAccum.Name = "btnLocalAccum"
        Me.btnLocalAccum.Size = New System.Drawing.Size(86, 30)
        Me.btnLocalAccum.TabIndex = 12
        Me.btnLocalAccum.Text = "Local"
        Me.btnLocalAccum.UseVisualStyleBackColor = True
        '
        'btnModuleAccum
        '
        Me.btnModuleAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModuleAccum.Location = New System.Drawing.Point(390, 126)
        Me.btnModuleAccum.Name = "btnModuleAccum"
        Me.btnModuleAccum.Size = New System.Drawing.Size(86, 30)
        Me.btnModuleAccum.TabIndex = 13
        Me.btnModuleAccum.Text = "Module"
        Me.btnModuleAccum.UseVisualStyleBackColor = True
        '
        'lblLocalAccum
        '
        Me.lblLocalAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalAccum.Location = New System.Drawing.Point(231, 87)
        Me.lblLocalAccum.Name = "lblLocalAccum"
        Me.lblLocalAccum.Size = New System.Drawing.Size(60, 23)
        Me.lblLocalAccum.TabIndex = 14
        Me.lblLocalAccum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblModuleAccum
        '
        Me.lblModuleAccum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModuleAccum.Location = New System.Drawing.Point(407, 87)
        Me.lblModuleAccum.Name = "lblModuleAccum"
        Me.lblModuleAccum.Size = New System.Drawing.Size(60, 23)
        Me.lblModuleAccum.TabIndex = 15
        Me.lblModuleAccum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(203, 201)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(86, 30)
        Me.btnExit.TabIndex = 16
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'rtbExplain
        '
        Me.rtbExplain.BackColor = System.Drawing.Color.White
        Me.rtbExplain.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbExplain.Location = New System.Drawing.Point(6, 242)
        Me.rtbExplain.Name = "rtbExplain"
        Me.rtbExplain.ReadOnly = True
        Me.rtbExplain.Size = New System.Drawing.Size(484, 232)
        Me.rtbExplain.TabIndex = 17
        Me.rtbExplain.Text = ""
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(321, 227)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(169, 15)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Point to a Button to see its code."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmHandsOn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 473)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.rtbExplain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblModuleAccum)
        Me.Controls.Add(Me.lblLocalAccum)
        Me.Controls.Add(Me.btnModuleAccum)
        Me.Controls.Add(Me.btnLocalAccum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCountdown)
        Me.Controls.Add(Me.btnCountdown)
        Me.Controls.Add(Me.lblModuleCounter)
        Me.Controls.Add(Me.lblLocalCounter)
        Me.Controls.Add(Me.btnModuleCounter)
        Me.Controls.Add(Me.btnLocalCounter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHandsOn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hands-On Counters and Accumulators Demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnLocalCounter As System.Windows.Forms.Button
    Friend WithEvents btnModuleCounter As System.Windows.Forms.Button
    Friend WithEvents lblLocalCounter As System.Windows.Forms.Label
    Friend WithEvents lblModuleCounter As System.Windows.Forms.Label
    Friend WithEvents btnCountdown As System.Windows.Forms.Button
    Friend WithEvents lblCountdown As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnLocalAccum As System.Windows.Forms.Button
    Friend WithEvents btnModuleAccum As System.Windows.Forms.Button
    Friend WithEvents lblLocalAccum As System.Windows.Forms.Label
    Friend WithEvents lblModuleAccum As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rtbExplain As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
