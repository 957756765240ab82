<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlowchart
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
        Me.btnBack = New System.Windows.Forms.Button
        Me.picFlowchart = New System.Windows.Forms.PictureBox
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(605, 624)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 30)
        Me.btnBack.TabIndex = 0
        Me.btnBack.Text = "&Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'picFlowchart
        '
        Me.picFlowchart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFlowchart.Image = My.Resources.Resources.CBFlowchart
        Me.picFlowchart.Location = New System.Drawing.Point(0, 0)
        Me.picFlowchart.Name = "picFlowchart"
        Me.picFlowchart.Size = New System.Drawing.Size(692, 666)
        Me.picFlowchart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFlowchart.TabIndex = 1
        Me.picFlowchart.TabStop = False
        '
        'frmFlowchart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 666)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.picFlowchart)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFlowchart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flowchart"
        CType(Me.picFlowchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents picFlowchart As System.Windows.Forms.PictureBox
End Class
