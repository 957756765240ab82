<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControllingStrings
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rtbCode = New System.Windows.Forms.RichTextBox()
        Me.btnAllCaps = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAllCaps = New System.Windows.Forms.Label()
        Me.lblNoCaps = New System.Windows.Forms.Label()
        Me.btnNoCaps = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblConcat = New System.Windows.Forms.Label()
        Me.btnConcat = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnWithSpaces = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblWithSpaces = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.btnLength = New System.Windows.Forms.Button()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.btnProper = New System.Windows.Forms.Button()
        Me.lblProper = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(12, 366)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 20)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Point to the button to see the code."
        '
        'rtbCode
        '
        Me.rtbCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(0, 386)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(592, 187)
        Me.rtbCode.TabIndex = 45
        Me.rtbCode.Text = ""
        '
        'btnAllCaps
        '
        Me.btnAllCaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllCaps.Location = New System.Drawing.Point(305, 30)
        Me.btnAllCaps.Name = "btnAllCaps"
        Me.btnAllCaps.Size = New System.Drawing.Size(98, 30)
        Me.btnAllCaps.TabIndex = 0
        Me.btnAllCaps.Text = "&All Caps"
        Me.btnAllCaps.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(139, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 23)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Stop Shouting!"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAllCaps
        '
        Me.lblAllCaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllCaps.Location = New System.Drawing.Point(432, 37)
        Me.lblAllCaps.Name = "lblAllCaps"
        Me.lblAllCaps.Size = New System.Drawing.Size(148, 23)
        Me.lblAllCaps.TabIndex = 49
        Me.lblAllCaps.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNoCaps
        '
        Me.lblNoCaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoCaps.Location = New System.Drawing.Point(432, 84)
        Me.lblNoCaps.Name = "lblNoCaps"
        Me.lblNoCaps.Size = New System.Drawing.Size(148, 23)
        Me.lblNoCaps.TabIndex = 52
        Me.lblNoCaps.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnNoCaps
        '
        Me.btnNoCaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoCaps.Location = New System.Drawing.Point(305, 77)
        Me.btnNoCaps.Name = "btnNoCaps"
        Me.btnNoCaps.Size = New System.Drawing.Size(98, 30)
        Me.btnNoCaps.TabIndex = 1
        Me.btnNoCaps.Text = "&No Caps"
        Me.btnNoCaps.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(139, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 23)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "E. E. Cummings"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblConcat
        '
        Me.lblConcat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConcat.Location = New System.Drawing.Point(432, 131)
        Me.lblConcat.Name = "lblConcat"
        Me.lblConcat.Size = New System.Drawing.Size(148, 23)
        Me.lblConcat.TabIndex = 55
        Me.lblConcat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnConcat
        '
        Me.btnConcat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConcat.Location = New System.Drawing.Point(305, 124)
        Me.btnConcat.Name = "btnConcat"
        Me.btnConcat.Size = New System.Drawing.Size(98, 30)
        Me.btnConcat.TabIndex = 2
        Me.btnConcat.Text = "&Concatenate"
        Me.btnConcat.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(228, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 23)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Carrots"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(154, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 23)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "and"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(59, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 23)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Peas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnWithSpaces
        '
        Me.btnWithSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWithSpaces.Location = New System.Drawing.Point(305, 171)
        Me.btnWithSpaces.Name = "btnWithSpaces"
        Me.btnWithSpaces.Size = New System.Drawing.Size(98, 30)
        Me.btnWithSpaces.TabIndex = 3
        Me.btnWithSpaces.Text = "&With Spaces"
        Me.btnWithSpaces.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(59, 173)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 23)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Peas"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(154, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 23)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "and"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 23)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Carrots"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWithSpaces
        '
        Me.lblWithSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWithSpaces.Location = New System.Drawing.Point(432, 178)
        Me.lblWithSpaces.Name = "lblWithSpaces"
        Me.lblWithSpaces.Size = New System.Drawing.Size(148, 23)
        Me.lblWithSpaces.TabIndex = 62
        Me.lblWithSpaces.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(15, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 23)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "Enter Your Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(142, 221)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(145, 23)
        Me.txtName.TabIndex = 4
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLength
        '
        Me.btnLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLength.Location = New System.Drawing.Point(305, 218)
        Me.btnLength.Name = "btnLength"
        Me.btnLength.Size = New System.Drawing.Size(98, 30)
        Me.btnLength.TabIndex = 5
        Me.btnLength.Text = "&Length"
        Me.btnLength.UseVisualStyleBackColor = True
        '
        'lblLength
        '
        Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(432, 225)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(148, 23)
        Me.lblLength.TabIndex = 66
        Me.lblLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnProper
        '
        Me.btnProper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProper.Location = New System.Drawing.Point(305, 265)
        Me.btnProper.Name = "btnProper"
        Me.btnProper.Size = New System.Drawing.Size(98, 30)
        Me.btnProper.TabIndex = 6
        Me.btnProper.Text = "&Proper"
        Me.btnProper.UseVisualStyleBackColor = True
        '
        'lblProper
        '
        Me.lblProper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProper.Location = New System.Drawing.Point(432, 272)
        Me.lblProper.Name = "lblProper"
        Me.lblProper.Size = New System.Drawing.Size(148, 23)
        Me.lblProper.TabIndex = 67
        Me.lblProper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(116, 272)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 23)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "mr. george boole"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(305, 312)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(98, 30)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmControllingStrings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 573)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblProper)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.btnProper)
        Me.Controls.Add(Me.btnLength)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblWithSpaces)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnWithSpaces)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblConcat)
        Me.Controls.Add(Me.btnConcat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblNoCaps)
        Me.Controls.Add(Me.btnNoCaps)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAllCaps)
        Me.Controls.Add(Me.btnAllCaps)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.rtbCode)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmControllingStrings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Controlling Strings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents btnAllCaps As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAllCaps As System.Windows.Forms.Label
    Friend WithEvents lblNoCaps As System.Windows.Forms.Label
    Friend WithEvents btnNoCaps As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblConcat As System.Windows.Forms.Label
    Friend WithEvents btnConcat As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnWithSpaces As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblWithSpaces As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnLength As System.Windows.Forms.Button
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents btnProper As System.Windows.Forms.Button
    Friend WithEvents lblProper As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button

End Class
