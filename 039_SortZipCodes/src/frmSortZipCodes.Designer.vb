<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSortZipCodes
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
        Me.rtbOut = New System.Windows.Forms.RichTextBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnSortZipAlpha = New System.Windows.Forms.Button
        Me.btnSortZipReverse = New System.Windows.Forms.Button
        Me.btnSortCityAlpha = New System.Windows.Forms.Button
        Me.btnSortCityReverse = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblRecords = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPasses = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'rtbOut
        '
        Me.rtbOut.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.rtbOut.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbOut.Location = New System.Drawing.Point(0, 112)
        Me.rtbOut.Name = "rtbOut"
        Me.rtbOut.Size = New System.Drawing.Size(692, 261)
        Me.rtbOut.TabIndex = 0
        Me.rtbOut.Text = ""
        '
        'btnLoad
        '
        Me.btnLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.Location = New System.Drawing.Point(46, 67)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 30)
        Me.btnLoad.TabIndex = 1
        Me.btnLoad.Text = "&Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnSortZipAlpha
        '
        Me.btnSortZipAlpha.Enabled = False
        Me.btnSortZipAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortZipAlpha.Location = New System.Drawing.Point(151, 67)
        Me.btnSortZipAlpha.Name = "btnSortZipAlpha"
        Me.btnSortZipAlpha.Size = New System.Drawing.Size(75, 30)
        Me.btnSortZipAlpha.TabIndex = 2
        Me.btnSortZipAlpha.Text = "&Zip"
        Me.btnSortZipAlpha.UseVisualStyleBackColor = True
        '
        'btnSortZipReverse
        '
        Me.btnSortZipReverse.Enabled = False
        Me.btnSortZipReverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortZipReverse.Location = New System.Drawing.Point(256, 67)
        Me.btnSortZipReverse.Name = "btnSortZipReverse"
        Me.btnSortZipReverse.Size = New System.Drawing.Size(75, 30)
        Me.btnSortZipReverse.TabIndex = 3
        Me.btnSortZipReverse.Text = "Zip Rev"
        Me.btnSortZipReverse.UseVisualStyleBackColor = True
        '
        'btnSortCityAlpha
        '
        Me.btnSortCityAlpha.Enabled = False
        Me.btnSortCityAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortCityAlpha.Location = New System.Drawing.Point(361, 67)
        Me.btnSortCityAlpha.Name = "btnSortCityAlpha"
        Me.btnSortCityAlpha.Size = New System.Drawing.Size(75, 30)
        Me.btnSortCityAlpha.TabIndex = 4
        Me.btnSortCityAlpha.Text = "&City"
        Me.btnSortCityAlpha.UseVisualStyleBackColor = True
        '
        'btnSortCityReverse
        '
        Me.btnSortCityReverse.Enabled = False
        Me.btnSortCityReverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortCityReverse.Location = New System.Drawing.Point(466, 67)
        Me.btnSortCityReverse.Name = "btnSortCityReverse"
        Me.btnSortCityReverse.Size = New System.Drawing.Size(75, 30)
        Me.btnSortCityReverse.TabIndex = 5
        Me.btnSortCityReverse.Text = "City Rev"
        Me.btnSortCityReverse.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(571, 67)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblRecords
        '
        Me.lblRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecords.Location = New System.Drawing.Point(46, 21)
        Me.lblRecords.Name = "lblRecords"
        Me.lblRecords.Size = New System.Drawing.Size(108, 23)
        Me.lblRecords.TabIndex = 7
        Me.lblRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(160, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Records"
        '
        'lblPasses
        '
        Me.lblPasses.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasses.Location = New System.Drawing.Point(276, 21)
        Me.lblPasses.Name = "lblPasses"
        Me.lblPasses.Size = New System.Drawing.Size(108, 23)
        Me.lblPasses.TabIndex = 9
        Me.lblPasses.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(390, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Passes"
        '
        'frmSortZipCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 373)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPasses)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblRecords)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSortCityReverse)
        Me.Controls.Add(Me.btnSortCityAlpha)
        Me.Controls.Add(Me.btnSortZipReverse)
        Me.Controls.Add(Me.btnSortZipAlpha)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.rtbOut)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSortZipCodes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sort Zip Codes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbOut As System.Windows.Forms.RichTextBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnSortZipAlpha As System.Windows.Forms.Button
    Friend WithEvents btnSortZipReverse As System.Windows.Forms.Button
    Friend WithEvents btnSortCityAlpha As System.Windows.Forms.Button
    Friend WithEvents btnSortCityReverse As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblRecords As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPasses As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
