<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTryCatchExamples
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
        Me.components = New System.ComponentModel.Container
        Me.txtFTAttempts = New System.Windows.Forms.TextBox
        Me.txtFTMade = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblFTPercent = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnFTPercent = New System.Windows.Forms.Button
        Me.ttpMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFtMade2 = New System.Windows.Forms.TextBox
        Me.txtFTAttempts2 = New System.Windows.Forms.TextBox
        Me.lblFTPercent2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnPercent2 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnNoFile = New System.Windows.Forms.Button
        Me.btnNoDirectory = New System.Windows.Forms.Button
        Me.btnNoDrive = New System.Windows.Forms.Button
        Me.btnClosedFile = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtFTAttempts
        '
        Me.txtFTAttempts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTAttempts.Location = New System.Drawing.Point(37, 57)
        Me.txtFTAttempts.Name = "txtFTAttempts"
        Me.txtFTAttempts.Size = New System.Drawing.Size(100, 26)
        Me.txtFTAttempts.TabIndex = 1
        Me.ttpMain.SetToolTip(Me.txtFTAttempts, "Leave blank to generate an exception")
        '
        'txtFTMade
        '
        Me.txtFTMade.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTMade.Location = New System.Drawing.Point(37, 12)
        Me.txtFTMade.Name = "txtFTMade"
        Me.txtFTMade.Size = New System.Drawing.Size(100, 26)
        Me.txtFTMade.TabIndex = 0
        Me.ttpMain.SetToolTip(Me.txtFTMade, "Leave blank to generate an exception")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(154, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "FT Attempts"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(154, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "FT Made"
        '
        'lblFTPercent
        '
        Me.lblFTPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFTPercent.Location = New System.Drawing.Point(37, 104)
        Me.lblFTPercent.Name = "lblFTPercent"
        Me.lblFTPercent.Size = New System.Drawing.Size(100, 23)
        Me.lblFTPercent.TabIndex = 4
        Me.lblFTPercent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(154, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "FT Percentage"
        '
        'btnFTPercent
        '
        Me.btnFTPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPercent.Location = New System.Drawing.Point(158, 150)
        Me.btnFTPercent.Name = "btnFTPercent"
        Me.btnFTPercent.Size = New System.Drawing.Size(111, 30)
        Me.btnFTPercent.TabIndex = 2
        Me.btnFTPercent.Text = "Percent"
        Me.btnFTPercent.UseVisualStyleBackColor = True
        '
        'txtFtMade2
        '
        Me.txtFtMade2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFtMade2.Location = New System.Drawing.Point(336, 12)
        Me.txtFtMade2.Name = "txtFtMade2"
        Me.txtFtMade2.Size = New System.Drawing.Size(100, 26)
        Me.txtFtMade2.TabIndex = 6
        Me.ttpMain.SetToolTip(Me.txtFtMade2, "Put in a big number to generate an exception")
        '
        'txtFTAttempts2
        '
        Me.txtFTAttempts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTAttempts2.Location = New System.Drawing.Point(336, 57)
        Me.txtFTAttempts2.Name = "txtFTAttempts2"
        Me.txtFTAttempts2.Size = New System.Drawing.Size(100, 26)
        Me.txtFTAttempts2.TabIndex = 7
        Me.ttpMain.SetToolTip(Me.txtFTAttempts2, "Put in a big number to generate an exception")
        '
        'lblFTPercent2
        '
        Me.lblFTPercent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFTPercent2.Location = New System.Drawing.Point(336, 104)
        Me.lblFTPercent2.Name = "lblFTPercent2"
        Me.lblFTPercent2.Size = New System.Drawing.Size(100, 23)
        Me.lblFTPercent2.TabIndex = 8
        Me.lblFTPercent2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "FT Percentage"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(451, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 23)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "FT Made"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(451, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "FT Attempts"
        '
        'btnPercent2
        '
        Me.btnPercent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPercent2.Location = New System.Drawing.Point(455, 150)
        Me.btnPercent2.Name = "btnPercent2"
        Me.btnPercent2.Size = New System.Drawing.Size(111, 30)
        Me.btnPercent2.TabIndex = 12
        Me.btnPercent2.Text = "Percent"
        Me.btnPercent2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(638, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "I/O Exceptions"
        '
        'btnNoFile
        '
        Me.btnNoFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoFile.Location = New System.Drawing.Point(642, 46)
        Me.btnNoFile.Name = "btnNoFile"
        Me.btnNoFile.Size = New System.Drawing.Size(111, 30)
        Me.btnNoFile.TabIndex = 14
        Me.btnNoFile.Text = "No File"
        Me.btnNoFile.UseVisualStyleBackColor = True
        '
        'btnNoDirectory
        '
        Me.btnNoDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoDirectory.Location = New System.Drawing.Point(642, 99)
        Me.btnNoDirectory.Name = "btnNoDirectory"
        Me.btnNoDirectory.Size = New System.Drawing.Size(111, 30)
        Me.btnNoDirectory.TabIndex = 15
        Me.btnNoDirectory.Text = "No Directory"
        Me.btnNoDirectory.UseVisualStyleBackColor = True
        '
        'btnNoDrive
        '
        Me.btnNoDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoDrive.Location = New System.Drawing.Point(642, 152)
        Me.btnNoDrive.Name = "btnNoDrive"
        Me.btnNoDrive.Size = New System.Drawing.Size(111, 30)
        Me.btnNoDrive.TabIndex = 16
        Me.btnNoDrive.Text = "No Drive"
        Me.btnNoDrive.UseVisualStyleBackColor = True
        '
        'btnClosedFile
        '
        Me.btnClosedFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClosedFile.Location = New System.Drawing.Point(642, 201)
        Me.btnClosedFile.Name = "btnClosedFile"
        Me.btnClosedFile.Size = New System.Drawing.Size(111, 30)
        Me.btnClosedFile.TabIndex = 17
        Me.btnClosedFile.Text = "Closed File"
        Me.btnClosedFile.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(642, 251)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(111, 30)
        Me.btnExit.TabIndex = 18
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(34, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(234, 23)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Leave TextBoxes Blank"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(337, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(234, 23)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Use Large Numbers"
        '
        'frmTryCatchExamples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 316)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClosedFile)
        Me.Controls.Add(Me.btnNoDrive)
        Me.Controls.Add(Me.btnNoDirectory)
        Me.Controls.Add(Me.btnNoFile)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnPercent2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblFTPercent2)
        Me.Controls.Add(Me.txtFTAttempts2)
        Me.Controls.Add(Me.txtFtMade2)
        Me.Controls.Add(Me.btnFTPercent)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblFTPercent)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFTMade)
        Me.Controls.Add(Me.txtFTAttempts)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTryCatchExamples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Try-Catch Examples"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFTAttempts As System.Windows.Forms.TextBox
    Friend WithEvents txtFTMade As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFTPercent As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnFTPercent As System.Windows.Forms.Button
    Friend WithEvents ttpMain As System.Windows.Forms.ToolTip
    Friend WithEvents txtFtMade2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFTAttempts2 As System.Windows.Forms.TextBox
    Friend WithEvents lblFTPercent2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPercent2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnNoFile As System.Windows.Forms.Button
    Friend WithEvents btnNoDirectory As System.Windows.Forms.Button
    Friend WithEvents btnNoDrive As System.Windows.Forms.Button
    Friend WithEvents btnClosedFile As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
