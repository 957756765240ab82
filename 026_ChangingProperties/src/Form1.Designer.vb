<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lblYourName = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnChangeName = New System.Windows.Forms.Button()
        Me.btnHideName = New System.Windows.Forms.Button()
        Me.btnShowName = New System.Windows.Forms.Button()
        Me.btnDisable = New System.Windows.Forms.Button()
        Me.btnEnable = New System.Windows.Forms.Button()
        Me.btnLabelColor = New System.Windows.Forms.Button()
        Me.btnTextColor = New System.Windows.Forms.Button()
        Me.btnBackgroundColor = New System.Windows.Forms.Button()
        Me.btnResetBackgroundColor = New System.Windows.Forms.Button()
        Me.btnResetLabelColor = New System.Windows.Forms.Button()
        Me.btnResetTextColor = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblYourName
        '
        Me.lblYourName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYourName.BackColor = System.Drawing.Color.LightGray
        Me.lblYourName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourName.Location = New System.Drawing.Point(0, 0)
        Me.lblYourName.Name = "lblYourName"
        Me.lblYourName.Size = New System.Drawing.Size(401, 23)
        Me.lblYourName.TabIndex = 0
        Me.lblYourName.Text = "Your Name Goes Here"
        Me.lblYourName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.LightGray
        Me.btnExit.Location = New System.Drawing.Point(164, 227)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(105, 23)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnChangeName
        '
        Me.btnChangeName.BackColor = System.Drawing.Color.LightGray
        Me.btnChangeName.Location = New System.Drawing.Point(24, 95)
        Me.btnChangeName.Name = "btnChangeName"
        Me.btnChangeName.Size = New System.Drawing.Size(105, 23)
        Me.btnChangeName.TabIndex = 2
        Me.btnChangeName.Text = "Change Name"
        Me.btnChangeName.UseVisualStyleBackColor = False
        '
        'btnHideName
        '
        Me.btnHideName.BackColor = System.Drawing.Color.LightGray
        Me.btnHideName.Location = New System.Drawing.Point(24, 128)
        Me.btnHideName.Name = "btnHideName"
        Me.btnHideName.Size = New System.Drawing.Size(105, 23)
        Me.btnHideName.TabIndex = 3
        Me.btnHideName.Text = "Hide Name"
        Me.btnHideName.UseVisualStyleBackColor = False
        '
        'btnShowName
        '
        Me.btnShowName.BackColor = System.Drawing.Color.LightGray
        Me.btnShowName.Location = New System.Drawing.Point(24, 161)
        Me.btnShowName.Name = "btnShowName"
        Me.btnShowName.Size = New System.Drawing.Size(105, 23)
        Me.btnShowName.TabIndex = 4
        Me.btnShowName.Text = "Show Name"
        Me.btnShowName.UseVisualStyleBackColor = False
        '
        'btnDisable
        '
        Me.btnDisable.BackColor = System.Drawing.Color.LightGray
        Me.btnDisable.Location = New System.Drawing.Point(24, 194)
        Me.btnDisable.Name = "btnDisable"
        Me.btnDisable.Size = New System.Drawing.Size(105, 23)
        Me.btnDisable.TabIndex = 5
        Me.btnDisable.Text = "Disable Button"
        Me.btnDisable.UseVisualStyleBackColor = False
        '
        'btnEnable
        '
        Me.btnEnable.BackColor = System.Drawing.Color.LightGray
        Me.btnEnable.Location = New System.Drawing.Point(24, 227)
        Me.btnEnable.Name = "btnEnable"
        Me.btnEnable.Size = New System.Drawing.Size(105, 23)
        Me.btnEnable.TabIndex = 6
        Me.btnEnable.Text = "Enable Button"
        Me.btnEnable.UseVisualStyleBackColor = False
        '
        'btnLabelColor
        '
        Me.btnLabelColor.BackColor = System.Drawing.Color.LightGray
        Me.btnLabelColor.Location = New System.Drawing.Point(164, 95)
        Me.btnLabelColor.Name = "btnLabelColor"
        Me.btnLabelColor.Size = New System.Drawing.Size(105, 23)
        Me.btnLabelColor.TabIndex = 7
        Me.btnLabelColor.Text = "Label Color Blue"
        Me.btnLabelColor.UseVisualStyleBackColor = False
        '
        'btnResetLabelColor
        '
        Me.btnResetLabelColor.BackColor = System.Drawing.Color.LightGray
        Me.btnResetLabelColor.Location = New System.Drawing.Point(279, 95)
        Me.btnResetLabelColor.Name = "btnResetLabelColor"
        Me.btnResetLabelColor.Size = New System.Drawing.Size(105, 23)
        Me.btnResetLabelColor.TabIndex = 8
        Me.btnResetLabelColor.Text = "Reset Label Color"
        Me.btnResetLabelColor.UseVisualStyleBackColor = False
        '
        'btnTextColor
        '
        Me.btnTextColor.BackColor = System.Drawing.Color.LightGray
        Me.btnTextColor.Location = New System.Drawing.Point(164, 128)
        Me.btnTextColor.Name = "btnTextColor"
        Me.btnTextColor.Size = New System.Drawing.Size(105, 23)
        Me.btnTextColor.TabIndex = 9
        Me.btnTextColor.Text = "Text Color Yellow"
        Me.btnTextColor.UseVisualStyleBackColor = False
        '
        'btnResetTextColor
        '
        Me.btnResetTextColor.BackColor = System.Drawing.Color.LightGray
        Me.btnResetTextColor.Location = New System.Drawing.Point(279, 128)
        Me.btnResetTextColor.Name = "btnResetTextColor"
        Me.btnResetTextColor.Size = New System.Drawing.Size(105, 23)
        Me.btnResetTextColor.TabIndex = 10
        Me.btnResetTextColor.Text = "Reset Text Color"
        Me.btnResetTextColor.UseVisualStyleBackColor = False
        '
        'btnBackgroundColor
        '
        Me.btnBackgroundColor.BackColor = System.Drawing.Color.LightGray
        Me.btnBackgroundColor.Location = New System.Drawing.Point(164, 161)
        Me.btnBackgroundColor.Name = "btnBackgroundColor"
        Me.btnBackgroundColor.Size = New System.Drawing.Size(105, 23)
        Me.btnBackgroundColor.TabIndex = 11
        Me.btnBackgroundColor.Text = "Background Color"
        Me.btnBackgroundColor.UseVisualStyleBackColor = False
        '
        'btnResetBackgroundColor
        '
        Me.btnResetBackgroundColor.BackColor = System.Drawing.Color.LightGray
        Me.btnResetBackgroundColor.Location = New System.Drawing.Point(164, 194)
        Me.btnResetBackgroundColor.Name = "btnResetBackgroundColor"
        Me.btnResetBackgroundColor.Size = New System.Drawing.Size(105, 23)
        Me.btnResetBackgroundColor.TabIndex = 12
        Me.btnResetBackgroundColor.Text = "Reset Background"
        Me.btnResetBackgroundColor.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(398, 273)
        Me.Controls.Add(Me.btnResetTextColor)
        Me.Controls.Add(Me.btnResetLabelColor)
        Me.Controls.Add(Me.btnResetBackgroundColor)
        Me.Controls.Add(Me.btnBackgroundColor)
        Me.Controls.Add(Me.btnTextColor)
        Me.Controls.Add(Me.btnLabelColor)
        Me.Controls.Add(Me.btnEnable)
        Me.Controls.Add(Me.btnDisable)
        Me.Controls.Add(Me.btnShowName)
        Me.Controls.Add(Me.btnHideName)
        Me.Controls.Add(Me.btnChangeName)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblYourName)
        Me.Name = "Form1"
        Me.Text = "Changing Properties"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblYourName As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnChangeName As System.Windows.Forms.Button
    Friend WithEvents btnHideName As System.Windows.Forms.Button
    Friend WithEvents btnShowName As System.Windows.Forms.Button
    Friend WithEvents btnDisable As System.Windows.Forms.Button
    Friend WithEvents btnEnable As System.Windows.Forms.Button
    Friend WithEvents btnLabelColor As System.Windows.Forms.Button
    Friend WithEvents btnTextColor As System.Windows.Forms.Button
    Friend WithEvents btnBackgroundColor As System.Windows.Forms.Button
    Friend WithEvents btnResetBackgroundColor As System.Windows.Forms.Button
    Friend WithEvents btnResetLabelColor As System.Windows.Forms.Button
    Friend WithEvents btnResetTextColor As System.Windows.Forms.Button

End Class
