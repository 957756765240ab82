<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiceDrag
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlTarget = New System.Windows.Forms.Panel()
        Me.picDrop6 = New System.Windows.Forms.PictureBox()
        Me.picDrop5 = New System.Windows.Forms.PictureBox()
        Me.picDrop4 = New System.Windows.Forms.PictureBox()
        Me.picDrop3 = New System.Windows.Forms.PictureBox()
        Me.picDrop2 = New System.Windows.Forms.PictureBox()
        Me.picDrop1 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.lblNum = New System.Windows.Forms.Label()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.rtbDirections = New System.Windows.Forms.RichTextBox()
        Me.tmrDirections = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTarget.SuspendLayout()
        CType(Me.picDrop6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrop5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrop4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrop3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrop2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrop1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTarget
        '
        Me.pnlTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTarget.Controls.Add(Me.picDrop6)
        Me.pnlTarget.Controls.Add(Me.picDrop5)
        Me.pnlTarget.Controls.Add(Me.picDrop4)
        Me.pnlTarget.Controls.Add(Me.picDrop3)
        Me.pnlTarget.Controls.Add(Me.picDrop2)
        Me.pnlTarget.Controls.Add(Me.picDrop1)
        Me.pnlTarget.Location = New System.Drawing.Point(55, 186)
        Me.pnlTarget.Name = "pnlTarget"
        Me.pnlTarget.Size = New System.Drawing.Size(183, 119)
        Me.pnlTarget.TabIndex = 0
        '
        'picDrop6
        '
        Me.picDrop6.Location = New System.Drawing.Point(134, 65)
        Me.picDrop6.Name = "picDrop6"
        Me.picDrop6.Size = New System.Drawing.Size(46, 46)
        Me.picDrop6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop6.TabIndex = 5
        Me.picDrop6.TabStop = False
        '
        'picDrop5
        '
        Me.picDrop5.Location = New System.Drawing.Point(67, 65)
        Me.picDrop5.Name = "picDrop5"
        Me.picDrop5.Size = New System.Drawing.Size(46, 46)
        Me.picDrop5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop5.TabIndex = 4
        Me.picDrop5.TabStop = False
        '
        'picDrop4
        '
        Me.picDrop4.Location = New System.Drawing.Point(0, 65)
        Me.picDrop4.Name = "picDrop4"
        Me.picDrop4.Size = New System.Drawing.Size(46, 46)
        Me.picDrop4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop4.TabIndex = 3
        Me.picDrop4.TabStop = False
        '
        'picDrop3
        '
        Me.picDrop3.Location = New System.Drawing.Point(134, 3)
        Me.picDrop3.Name = "picDrop3"
        Me.picDrop3.Size = New System.Drawing.Size(46, 46)
        Me.picDrop3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop3.TabIndex = 2
        Me.picDrop3.TabStop = False
        '
        'picDrop2
        '
        Me.picDrop2.Location = New System.Drawing.Point(67, 3)
        Me.picDrop2.Name = "picDrop2"
        Me.picDrop2.Size = New System.Drawing.Size(46, 46)
        Me.picDrop2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop2.TabIndex = 1
        Me.picDrop2.TabStop = False
        '
        'picDrop1
        '
        Me.picDrop1.Location = New System.Drawing.Point(0, 3)
        Me.picDrop1.Name = "picDrop1"
        Me.picDrop1.Size = New System.Drawing.Size(46, 46)
        Me.picDrop1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDrop1.TabIndex = 0
        Me.picDrop1.TabStop = False
        '
        'pic6
        '
        Me.pic6.Image = My.Resources.Resources.dice6
        Me.pic6.Location = New System.Drawing.Point(192, 125)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(46, 46)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic6.TabIndex = 5
        Me.pic6.TabStop = False
        '
        'pic5
        '
        Me.pic5.Image = My.Resources.Resources.dice5
        Me.pic5.Location = New System.Drawing.Point(122, 125)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(46, 46)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic5.TabIndex = 4
        Me.pic5.TabStop = False
        '
        'pic4
        '
        Me.pic4.Image = My.Resources.Resources.dice4
        Me.pic4.Location = New System.Drawing.Point(55, 122)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(46, 46)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic4.TabIndex = 3
        Me.pic4.TabStop = False
        '
        'pic3
        '
        Me.pic3.Image = My.Resources.Resources.dice3
        Me.pic3.Location = New System.Drawing.Point(192, 67)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(46, 46)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic3.TabIndex = 2
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.Image = My.Resources.Resources.dice21
        Me.pic2.Location = New System.Drawing.Point(122, 67)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(46, 46)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic2.TabIndex = 1
        Me.pic2.TabStop = False
        '
        'pic1
        '
        Me.pic1.Image = My.Resources.Resources.dice11
        Me.pic1.Location = New System.Drawing.Point(55, 67)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(46, 46)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic1.TabIndex = 0
        Me.pic1.TabStop = False
        '
        'lblNum
        '
        Me.lblNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum.Location = New System.Drawing.Point(96, 18)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(100, 23)
        Me.lblNum.TabIndex = 6
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Location = New System.Drawing.Point(19, 324)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 30)
        Me.btnNew.TabIndex = 7
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnRestart
        '
        Me.btnRestart.Enabled = False
        Me.btnRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestart.Location = New System.Drawing.Point(108, 324)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(75, 30)
        Me.btnRestart.TabIndex = 8
        Me.btnRestart.Text = "&Restart"
        Me.btnRestart.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(197, 324)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'rtbDirections
        '
        Me.rtbDirections.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDirections.Location = New System.Drawing.Point(12, 138)
        Me.rtbDirections.Name = "rtbDirections"
        Me.rtbDirections.ReadOnly = True
        Me.rtbDirections.Size = New System.Drawing.Size(268, 75)
        Me.rtbDirections.TabIndex = 10
        Me.rtbDirections.Text = "Click New to start a game. Drag three dice to the box to get the right total.  Re" & _
            "start lets you try again."
        '
        'tmrDirections
        '
        Me.tmrDirections.Enabled = True
        Me.tmrDirections.Interval = 8000
        '
        'frmDiceDrag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 366)
        Me.Controls.Add(Me.rtbDirections)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRestart)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.pic6)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.pnlTarget)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiceDrag"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dice Drag"
        Me.pnlTarget.ResumeLayout(False)
        Me.pnlTarget.PerformLayout()
        CType(Me.picDrop6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrop5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrop4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrop3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrop2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrop1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTarget As System.Windows.Forms.Panel
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop1 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop6 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop5 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop4 As System.Windows.Forms.PictureBox
    Friend WithEvents picDrop3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rtbDirections As System.Windows.Forms.RichTextBox
    Friend WithEvents tmrDirections As System.Windows.Forms.Timer

End Class
