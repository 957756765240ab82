<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRandomNumberDemo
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
        Me.lbl1To10 = New System.Windows.Forms.Label()
        Me.btn1To10 = New System.Windows.Forms.Button()
        Me.btn1To100 = New System.Windows.Forms.Button()
        Me.lbl1To100 = New System.Windows.Forms.Label()
        Me.btn1To52 = New System.Windows.Forms.Button()
        Me.lbl1To52 = New System.Windows.Forms.Label()
        Me.btn1To6 = New System.Windows.Forms.Button()
        Me.lbl1To6 = New System.Windows.Forms.Label()
        Me.btnNeg10To10 = New System.Windows.Forms.Button()
        Me.lblNeg10To10 = New System.Windows.Forms.Label()
        Me.rtbCode = New System.Windows.Forms.RichTextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnRandomize = New System.Windows.Forms.Button()
        Me.lbl1To10Actual = New System.Windows.Forms.Label()
        Me.lbl1To100Actual = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl1To52Actual = New System.Windows.Forms.Label()
        Me.lbl1To6Actual = New System.Windows.Forms.Label()
        Me.lblNeg10To10Actual = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl1To10
        '
        Me.lbl1To10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To10.Location = New System.Drawing.Point(267, 49)
        Me.lbl1To10.Name = "lbl1To10"
        Me.lbl1To10.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To10.TabIndex = 1
        Me.lbl1To10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn1To10
        '
        Me.btn1To10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1To10.Location = New System.Drawing.Point(387, 42)
        Me.btn1To10.Name = "btn1To10"
        Me.btn1To10.Size = New System.Drawing.Size(79, 30)
        Me.btn1To10.TabIndex = 2
        Me.btn1To10.Text = "1 To 10"
        Me.btn1To10.UseVisualStyleBackColor = True
        '
        'btn1To100
        '
        Me.btn1To100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1To100.Location = New System.Drawing.Point(387, 95)
        Me.btn1To100.Name = "btn1To100"
        Me.btn1To100.Size = New System.Drawing.Size(79, 30)
        Me.btn1To100.TabIndex = 4
        Me.btn1To100.Text = "1 To 100"
        Me.btn1To100.UseVisualStyleBackColor = True
        '
        'lbl1To100
        '
        Me.lbl1To100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To100.Location = New System.Drawing.Point(267, 102)
        Me.lbl1To100.Name = "lbl1To100"
        Me.lbl1To100.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To100.TabIndex = 3
        Me.lbl1To100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn1To52
        '
        Me.btn1To52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1To52.Location = New System.Drawing.Point(387, 148)
        Me.btn1To52.Name = "btn1To52"
        Me.btn1To52.Size = New System.Drawing.Size(79, 30)
        Me.btn1To52.TabIndex = 6
        Me.btn1To52.Text = "1 To 52"
        Me.btn1To52.UseVisualStyleBackColor = True
        '
        'lbl1To52
        '
        Me.lbl1To52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To52.Location = New System.Drawing.Point(267, 155)
        Me.lbl1To52.Name = "lbl1To52"
        Me.lbl1To52.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To52.TabIndex = 5
        Me.lbl1To52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn1To6
        '
        Me.btn1To6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1To6.Location = New System.Drawing.Point(387, 201)
        Me.btn1To6.Name = "btn1To6"
        Me.btn1To6.Size = New System.Drawing.Size(79, 30)
        Me.btn1To6.TabIndex = 8
        Me.btn1To6.Text = "1 To 6"
        Me.btn1To6.UseVisualStyleBackColor = True
        '
        'lbl1To6
        '
        Me.lbl1To6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To6.Location = New System.Drawing.Point(267, 208)
        Me.lbl1To6.Name = "lbl1To6"
        Me.lbl1To6.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To6.TabIndex = 7
        Me.lbl1To6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnNeg10To10
        '
        Me.btnNeg10To10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNeg10To10.Location = New System.Drawing.Point(387, 254)
        Me.btnNeg10To10.Name = "btnNeg10To10"
        Me.btnNeg10To10.Size = New System.Drawing.Size(79, 30)
        Me.btnNeg10To10.TabIndex = 10
        Me.btnNeg10To10.Text = "-10 To 10"
        Me.btnNeg10To10.UseVisualStyleBackColor = True
        '
        'lblNeg10To10
        '
        Me.lblNeg10To10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeg10To10.Location = New System.Drawing.Point(267, 261)
        Me.lblNeg10To10.Name = "lblNeg10To10"
        Me.lblNeg10To10.Size = New System.Drawing.Size(100, 23)
        Me.lblNeg10To10.TabIndex = 9
        Me.lblNeg10To10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtbCode
        '
        Me.rtbCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(1, 372)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(493, 203)
        Me.rtbCode.TabIndex = 11
        Me.rtbCode.Text = ""
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(387, 307)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(79, 30)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnRandomize
        '
        Me.btnRandomize.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRandomize.Location = New System.Drawing.Point(23, 42)
        Me.btnRandomize.Name = "btnRandomize"
        Me.btnRandomize.Size = New System.Drawing.Size(88, 30)
        Me.btnRandomize.TabIndex = 10
        Me.btnRandomize.Text = "&Randomize"
        Me.btnRandomize.UseVisualStyleBackColor = True
        '
        'lbl1To10Actual
        '
        Me.lbl1To10Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To10Actual.Location = New System.Drawing.Point(136, 49)
        Me.lbl1To10Actual.Name = "lbl1To10Actual"
        Me.lbl1To10Actual.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To10Actual.TabIndex = 1
        Me.lbl1To10Actual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl1To100Actual
        '
        Me.lbl1To100Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To100Actual.Location = New System.Drawing.Point(136, 102)
        Me.lbl1To100Actual.Name = "lbl1To100Actual"
        Me.lbl1To100Actual.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To100Actual.TabIndex = 1
        Me.lbl1To100Actual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(136, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Actual"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(267, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Result"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1To52Actual
        '
        Me.lbl1To52Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To52Actual.Location = New System.Drawing.Point(136, 155)
        Me.lbl1To52Actual.Name = "lbl1To52Actual"
        Me.lbl1To52Actual.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To52Actual.TabIndex = 1
        Me.lbl1To52Actual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl1To6Actual
        '
        Me.lbl1To6Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1To6Actual.Location = New System.Drawing.Point(136, 208)
        Me.lbl1To6Actual.Name = "lbl1To6Actual"
        Me.lbl1To6Actual.Size = New System.Drawing.Size(100, 23)
        Me.lbl1To6Actual.TabIndex = 1
        Me.lbl1To6Actual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNeg10To10Actual
        '
        Me.lblNeg10To10Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeg10To10Actual.Location = New System.Drawing.Point(136, 254)
        Me.lblNeg10To10Actual.Name = "lblNeg10To10Actual"
        Me.lblNeg10To10Actual.Size = New System.Drawing.Size(100, 23)
        Me.lblNeg10To10Actual.TabIndex = 1
        Me.lblNeg10To10Actual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmRandomNumberDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 573)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtbCode)
        Me.Controls.Add(Me.btnRandomize)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnNeg10To10)
        Me.Controls.Add(Me.lblNeg10To10)
        Me.Controls.Add(Me.btn1To6)
        Me.Controls.Add(Me.lbl1To6)
        Me.Controls.Add(Me.btn1To52)
        Me.Controls.Add(Me.lbl1To52)
        Me.Controls.Add(Me.btn1To100)
        Me.Controls.Add(Me.lbl1To100)
        Me.Controls.Add(Me.btn1To10)
        Me.Controls.Add(Me.lblNeg10To10Actual)
        Me.Controls.Add(Me.lbl1To6Actual)
        Me.Controls.Add(Me.lbl1To52Actual)
        Me.Controls.Add(Me.lbl1To100Actual)
        Me.Controls.Add(Me.lbl1To10Actual)
        Me.Controls.Add(Me.lbl1To10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRandomNumberDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Random Numbers Demo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl1To10 As System.Windows.Forms.Label
    Friend WithEvents btn1To10 As System.Windows.Forms.Button
    Friend WithEvents btn1To100 As System.Windows.Forms.Button
    Friend WithEvents lbl1To100 As System.Windows.Forms.Label
    Friend WithEvents btn1To52 As System.Windows.Forms.Button
    Friend WithEvents lbl1To52 As System.Windows.Forms.Label
    Friend WithEvents btn1To6 As System.Windows.Forms.Button
    Friend WithEvents lbl1To6 As System.Windows.Forms.Label
    Friend WithEvents btnNeg10To10 As System.Windows.Forms.Button
    Friend WithEvents lblNeg10To10 As System.Windows.Forms.Label
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnRandomize As System.Windows.Forms.Button
    Friend WithEvents lbl1To10Actual As System.Windows.Forms.Label
    Friend WithEvents lbl1To100Actual As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl1To52Actual As System.Windows.Forms.Label
    Friend WithEvents lbl1To6Actual As System.Windows.Forms.Label
    Friend WithEvents lblNeg10To10Actual As System.Windows.Forms.Label

End Class
