<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChap04NewControls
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
        Me.components = New System.ComponentModel.Container
        Me.nudAge = New System.Windows.Forms.NumericUpDown
        Me.lblAge = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.rtbCode = New System.Windows.Forms.RichTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnText = New System.Windows.Forms.Button
        Me.btnNumber = New System.Windows.Forms.Button
        Me.btnLine = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rtbControls = New System.Windows.Forms.RichTextBox
        Me.tipDemo = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnMsgBox = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnMsgBoxTitle = New System.Windows.Forms.Button
        Me.btnMsgBoxButtons = New System.Windows.Forms.Button
        Me.btnMsgBoxIcon = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnInputBox = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblYourAge = New System.Windows.Forms.Label
        Me.btnInputBoxPrompt = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        CType(Me.nudAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudAge
        '
        Me.nudAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAge.Location = New System.Drawing.Point(462, 13)
        Me.nudAge.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nudAge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAge.Name = "nudAge"
        Me.nudAge.Size = New System.Drawing.Size(83, 23)
        Me.nudAge.TabIndex = 2
        Me.nudAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tipDemo.SetToolTip(Me.nudAge, "Enter Your Age")
        Me.nudAge.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'lblAge
        '
        Me.lblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge.Location = New System.Drawing.Point(490, 62)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(55, 23)
        Me.lblAge.TabIndex = 1
        Me.lblAge.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(372, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Age"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(361, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Your Age is:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtbCode
        '
        Me.rtbCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(0, 413)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(592, 160)
        Me.rtbCode.TabIndex = 4
        Me.rtbCode.Text = ""
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(12, 390)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 20)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Point to the control to see the code."
        '
        'txtAge
        '
        Me.txtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAge.Location = New System.Drawing.Point(463, 13)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(65, 23)
        Me.txtAge.TabIndex = 1
        Me.txtAge.Text = "18"
        Me.txtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tipDemo.SetToolTip(Me.txtAge, "Enter Your Age")
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(181, 101)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 30)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "&Clear"
        Me.tipDemo.SetToolTip(Me.btnClear, "Click to Clear")
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnText
        '
        Me.btnText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnText.Location = New System.Drawing.Point(285, 101)
        Me.btnText.Name = "btnText"
        Me.btnText.Size = New System.Drawing.Size(75, 30)
        Me.btnText.TabIndex = 4
        Me.btnText.Text = "&Text"
        Me.tipDemo.SetToolTip(Me.btnText, "Click to Add Text")
        Me.btnText.UseVisualStyleBackColor = True
        '
        'btnNumber
        '
        Me.btnNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumber.Location = New System.Drawing.Point(389, 101)
        Me.btnNumber.Name = "btnNumber"
        Me.btnNumber.Size = New System.Drawing.Size(75, 30)
        Me.btnNumber.TabIndex = 5
        Me.btnNumber.Text = "&Number"
        Me.tipDemo.SetToolTip(Me.btnNumber, "Click to Add a Number")
        Me.btnNumber.UseVisualStyleBackColor = True
        '
        'btnLine
        '
        Me.btnLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLine.Location = New System.Drawing.Point(493, 101)
        Me.btnLine.Name = "btnLine"
        Me.btnLine.Size = New System.Drawing.Size(75, 30)
        Me.btnLine.TabIndex = 6
        Me.btnLine.Text = "&Line"
        Me.tipDemo.SetToolTip(Me.btnLine, "Click to Add a Line")
        Me.btnLine.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(189, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "NumericUpDown Controls"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "RichTextBox Controls"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtbControls
        '
        Me.rtbControls.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbControls.Location = New System.Drawing.Point(0, 137)
        Me.rtbControls.Name = "rtbControls"
        Me.rtbControls.Size = New System.Drawing.Size(592, 90)
        Me.rtbControls.TabIndex = 49
        Me.rtbControls.Text = ""
        '
        'btnMsgBox
        '
        Me.btnMsgBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMsgBox.Location = New System.Drawing.Point(181, 251)
        Me.btnMsgBox.Name = "btnMsgBox"
        Me.btnMsgBox.Size = New System.Drawing.Size(75, 30)
        Me.btnMsgBox.TabIndex = 7
        Me.btnMsgBox.Text = "&Message"
        Me.tipDemo.SetToolTip(Me.btnMsgBox, "Click to Display a MessageBox")
        Me.btnMsgBox.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "MessageBoxes"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnMsgBoxTitle
        '
        Me.btnMsgBoxTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMsgBoxTitle.Location = New System.Drawing.Point(285, 251)
        Me.btnMsgBoxTitle.Name = "btnMsgBoxTitle"
        Me.btnMsgBoxTitle.Size = New System.Drawing.Size(75, 30)
        Me.btnMsgBoxTitle.TabIndex = 8
        Me.btnMsgBoxTitle.Text = "Titl&e"
        Me.tipDemo.SetToolTip(Me.btnMsgBoxTitle, "Click to Display MessageBox with Title")
        Me.btnMsgBoxTitle.UseVisualStyleBackColor = True
        '
        'btnMsgBoxButtons
        '
        Me.btnMsgBoxButtons.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMsgBoxButtons.Location = New System.Drawing.Point(389, 251)
        Me.btnMsgBoxButtons.Name = "btnMsgBoxButtons"
        Me.btnMsgBoxButtons.Size = New System.Drawing.Size(75, 30)
        Me.btnMsgBoxButtons.TabIndex = 9
        Me.btnMsgBoxButtons.Text = "&Buttons"
        Me.tipDemo.SetToolTip(Me.btnMsgBoxButtons, "Click to Display MessageBox with Buttons")
        Me.btnMsgBoxButtons.UseVisualStyleBackColor = True
        '
        'btnMsgBoxIcon
        '
        Me.btnMsgBoxIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMsgBoxIcon.Location = New System.Drawing.Point(493, 251)
        Me.btnMsgBoxIcon.Name = "btnMsgBoxIcon"
        Me.btnMsgBoxIcon.Size = New System.Drawing.Size(75, 30)
        Me.btnMsgBoxIcon.TabIndex = 10
        Me.btnMsgBoxIcon.Text = "&Icon"
        Me.tipDemo.SetToolTip(Me.btnMsgBoxIcon, "Click to Display MessageBox with Icon")
        Me.btnMsgBoxIcon.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 317)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 23)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "InputBoxes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnInputBox
        '
        Me.btnInputBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInputBox.Location = New System.Drawing.Point(389, 310)
        Me.btnInputBox.Name = "btnInputBox"
        Me.btnInputBox.Size = New System.Drawing.Size(75, 30)
        Me.btnInputBox.TabIndex = 11
        Me.btnInputBox.Text = "In&putBox"
        Me.tipDemo.SetToolTip(Me.btnInputBox, "Click to Display InputBox")
        Me.btnInputBox.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(186, 317)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 23)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Your Age is:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYourAge
        '
        Me.lblYourAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourAge.Location = New System.Drawing.Point(315, 317)
        Me.lblYourAge.Name = "lblYourAge"
        Me.lblYourAge.Size = New System.Drawing.Size(45, 23)
        Me.lblYourAge.TabIndex = 55
        Me.lblYourAge.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnInputBoxPrompt
        '
        Me.btnInputBoxPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInputBoxPrompt.Location = New System.Drawing.Point(493, 310)
        Me.btnInputBoxPrompt.Name = "btnInputBoxPrompt"
        Me.btnInputBoxPrompt.Size = New System.Drawing.Size(75, 30)
        Me.btnInputBoxPrompt.TabIndex = 12
        Me.btnInputBoxPrompt.Text = "&Prompt"
        Me.tipDemo.SetToolTip(Me.btnInputBoxPrompt, "Click to Display MessageBox with Prompt")
        Me.btnInputBoxPrompt.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(493, 367)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 13
        Me.btnExit.Text = "E&xit"
        Me.tipDemo.SetToolTip(Me.btnExit, "Click to End the Program")
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmChap04NewControls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 573)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnInputBoxPrompt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblYourAge)
        Me.Controls.Add(Me.btnInputBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnMsgBoxIcon)
        Me.Controls.Add(Me.btnMsgBoxButtons)
        Me.Controls.Add(Me.btnMsgBoxTitle)
        Me.Controls.Add(Me.rtbControls)
        Me.Controls.Add(Me.btnLine)
        Me.Controls.Add(Me.btnNumber)
        Me.Controls.Add(Me.btnText)
        Me.Controls.Add(Me.btnMsgBox)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtAge)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.rtbCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAge)
        Me.Controls.Add(Me.nudAge)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChap04NewControls"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chapter 04 New Controls"
        CType(Me.nudAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nudAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnText As System.Windows.Forms.Button
    Friend WithEvents btnNumber As System.Windows.Forms.Button
    Friend WithEvents btnLine As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rtbControls As System.Windows.Forms.RichTextBox
    Friend WithEvents tipDemo As System.Windows.Forms.ToolTip
    Friend WithEvents btnMsgBox As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnMsgBoxTitle As System.Windows.Forms.Button
    Friend WithEvents btnMsgBoxButtons As System.Windows.Forms.Button
    Friend WithEvents btnMsgBoxIcon As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnInputBox As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblYourAge As System.Windows.Forms.Label
    Friend WithEvents btnInputBoxPrompt As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button

End Class
