<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFirstEats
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
        Me.nudTomato = New System.Windows.Forms.NumericUpDown
        Me.lblDescTotal = New System.Windows.Forms.Label
        Me.nudSkim = New System.Windows.Forms.NumericUpDown
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblDescSalesTax = New System.Windows.Forms.Label
        Me.lblSalesTax = New System.Windows.Forms.Label
        Me.nudChocolate = New System.Windows.Forms.NumericUpDown
        Me.lblDescSubtotal = New System.Windows.Forms.Label
        Me.lblSubtotal = New System.Windows.Forms.Label
        Me.lblDescTotalItems = New System.Windows.Forms.Label
        Me.nud2Percent = New System.Windows.Forms.NumericUpDown
        Me.btnExit = New System.Windows.Forms.Button
        Me.chkChocolate = New System.Windows.Forms.CheckBox
        Me.nudCranberry = New System.Windows.Forms.NumericUpDown
        Me.grpBagels = New System.Windows.Forms.GroupBox
        Me.nudBlueberry = New System.Windows.Forms.NumericUpDown
        Me.nudCinnamon = New System.Windows.Forms.NumericUpDown
        Me.nudWheat = New System.Windows.Forms.NumericUpDown
        Me.nudPlain = New System.Windows.Forms.NumericUpDown
        Me.chkBlueberry = New System.Windows.Forms.CheckBox
        Me.chkCinnamon = New System.Windows.Forms.CheckBox
        Me.chkWheat = New System.Windows.Forms.CheckBox
        Me.chkPlain = New System.Windows.Forms.CheckBox
        Me.grpMilk = New System.Windows.Forms.GroupBox
        Me.chkSkim = New System.Windows.Forms.CheckBox
        Me.chk2Percent = New System.Windows.Forms.CheckBox
        Me.lblTotalItems = New System.Windows.Forms.Label
        Me.grpJuice = New System.Windows.Forms.GroupBox
        Me.nudOrange = New System.Windows.Forms.NumericUpDown
        Me.chkCranberry = New System.Windows.Forms.CheckBox
        Me.chkTomato = New System.Windows.Forms.CheckBox
        Me.chkOrange = New System.Windows.Forms.CheckBox
        Me.grpCoffee = New System.Windows.Forms.GroupBox
        Me.nudCappuccino = New System.Windows.Forms.NumericUpDown
        Me.nudEspresso = New System.Windows.Forms.NumericUpDown
        Me.nudLatte = New System.Windows.Forms.NumericUpDown
        Me.nudRegular = New System.Windows.Forms.NumericUpDown
        Me.chkCappuccino = New System.Windows.Forms.CheckBox
        Me.chkEspresso = New System.Windows.Forms.CheckBox
        Me.chkLatte = New System.Windows.Forms.CheckBox
        Me.chkRegular = New System.Windows.Forms.CheckBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnOrder = New System.Windows.Forms.Button
        CType(Me.nudTomato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSkim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudChocolate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud2Percent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCranberry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBagels.SuspendLayout()
        CType(Me.nudBlueberry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCinnamon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWheat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMilk.SuspendLayout()
        Me.grpJuice.SuspendLayout()
        CType(Me.nudOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCoffee.SuspendLayout()
        CType(Me.nudCappuccino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEspresso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLatte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRegular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudTomato
        '
        Me.nudTomato.Location = New System.Drawing.Point(8, 56)
        Me.nudTomato.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudTomato.Name = "nudTomato"
        Me.nudTomato.Size = New System.Drawing.Size(45, 20)
        Me.nudTomato.TabIndex = 4
        '
        'lblDescTotal
        '
        Me.lblDescTotal.Location = New System.Drawing.Point(304, 437)
        Me.lblDescTotal.Name = "lblDescTotal"
        Me.lblDescTotal.Size = New System.Drawing.Size(56, 23)
        Me.lblDescTotal.TabIndex = 29
        Me.lblDescTotal.Text = "Total"
        Me.lblDescTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudSkim
        '
        Me.nudSkim.Location = New System.Drawing.Point(8, 56)
        Me.nudSkim.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudSkim.Name = "nudSkim"
        Me.nudSkim.Size = New System.Drawing.Size(45, 20)
        Me.nudSkim.TabIndex = 4
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(224, 437)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(72, 23)
        Me.lblTotal.TabIndex = 28
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDescSalesTax
        '
        Me.lblDescSalesTax.Location = New System.Drawing.Point(304, 405)
        Me.lblDescSalesTax.Name = "lblDescSalesTax"
        Me.lblDescSalesTax.Size = New System.Drawing.Size(56, 23)
        Me.lblDescSalesTax.TabIndex = 27
        Me.lblDescSalesTax.Text = "Sales Tax"
        Me.lblDescSalesTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSalesTax
        '
        Me.lblSalesTax.Location = New System.Drawing.Point(224, 405)
        Me.lblSalesTax.Name = "lblSalesTax"
        Me.lblSalesTax.Size = New System.Drawing.Size(72, 23)
        Me.lblSalesTax.TabIndex = 26
        Me.lblSalesTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudChocolate
        '
        Me.nudChocolate.Location = New System.Drawing.Point(8, 88)
        Me.nudChocolate.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudChocolate.Name = "nudChocolate"
        Me.nudChocolate.Size = New System.Drawing.Size(45, 20)
        Me.nudChocolate.TabIndex = 5
        '
        'lblDescSubtotal
        '
        Me.lblDescSubtotal.Location = New System.Drawing.Point(304, 373)
        Me.lblDescSubtotal.Name = "lblDescSubtotal"
        Me.lblDescSubtotal.Size = New System.Drawing.Size(48, 23)
        Me.lblDescSubtotal.TabIndex = 25
        Me.lblDescSubtotal.Text = "Subtotal"
        Me.lblDescSubtotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Location = New System.Drawing.Point(224, 373)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(72, 23)
        Me.lblSubtotal.TabIndex = 24
        Me.lblSubtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDescTotalItems
        '
        Me.lblDescTotalItems.Location = New System.Drawing.Point(80, 373)
        Me.lblDescTotalItems.Name = "lblDescTotalItems"
        Me.lblDescTotalItems.Size = New System.Drawing.Size(64, 23)
        Me.lblDescTotalItems.TabIndex = 22
        Me.lblDescTotalItems.Text = "Total Items"
        '
        'nud2Percent
        '
        Me.nud2Percent.Location = New System.Drawing.Point(8, 24)
        Me.nud2Percent.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud2Percent.Name = "nud2Percent"
        Me.nud2Percent.Size = New System.Drawing.Size(45, 20)
        Me.nud2Percent.TabIndex = 3
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(96, 437)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 23
        Me.btnExit.Text = "E&xit"
        '
        'chkChocolate
        '
        Me.chkChocolate.Location = New System.Drawing.Point(64, 88)
        Me.chkChocolate.Name = "chkChocolate"
        Me.chkChocolate.Size = New System.Drawing.Size(80, 24)
        Me.chkChocolate.TabIndex = 2
        Me.chkChocolate.Text = "Chocolate"
        '
        'nudCranberry
        '
        Me.nudCranberry.Location = New System.Drawing.Point(8, 88)
        Me.nudCranberry.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudCranberry.Name = "nudCranberry"
        Me.nudCranberry.Size = New System.Drawing.Size(45, 20)
        Me.nudCranberry.TabIndex = 5
        '
        'grpBagels
        '
        Me.grpBagels.Controls.Add(Me.nudBlueberry)
        Me.grpBagels.Controls.Add(Me.nudCinnamon)
        Me.grpBagels.Controls.Add(Me.nudWheat)
        Me.grpBagels.Controls.Add(Me.nudPlain)
        Me.grpBagels.Controls.Add(Me.chkBlueberry)
        Me.grpBagels.Controls.Add(Me.chkCinnamon)
        Me.grpBagels.Controls.Add(Me.chkWheat)
        Me.grpBagels.Controls.Add(Me.chkPlain)
        Me.grpBagels.Location = New System.Drawing.Point(16, 53)
        Me.grpBagels.Name = "grpBagels"
        Me.grpBagels.Size = New System.Drawing.Size(152, 144)
        Me.grpBagels.TabIndex = 16
        Me.grpBagels.TabStop = False
        Me.grpBagels.Text = "Bagels -- $1.25"
        '
        'nudBlueberry
        '
        Me.nudBlueberry.Location = New System.Drawing.Point(8, 112)
        Me.nudBlueberry.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudBlueberry.Name = "nudBlueberry"
        Me.nudBlueberry.Size = New System.Drawing.Size(45, 20)
        Me.nudBlueberry.TabIndex = 7
        '
        'nudCinnamon
        '
        Me.nudCinnamon.Location = New System.Drawing.Point(8, 80)
        Me.nudCinnamon.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudCinnamon.Name = "nudCinnamon"
        Me.nudCinnamon.Size = New System.Drawing.Size(45, 20)
        Me.nudCinnamon.TabIndex = 6
        '
        'nudWheat
        '
        Me.nudWheat.Location = New System.Drawing.Point(8, 48)
        Me.nudWheat.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudWheat.Name = "nudWheat"
        Me.nudWheat.Size = New System.Drawing.Size(45, 20)
        Me.nudWheat.TabIndex = 5
        '
        'nudPlain
        '
        Me.nudPlain.Location = New System.Drawing.Point(8, 16)
        Me.nudPlain.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudPlain.Name = "nudPlain"
        Me.nudPlain.Size = New System.Drawing.Size(45, 20)
        Me.nudPlain.TabIndex = 4
        '
        'chkBlueberry
        '
        Me.chkBlueberry.Location = New System.Drawing.Point(64, 112)
        Me.chkBlueberry.Name = "chkBlueberry"
        Me.chkBlueberry.Size = New System.Drawing.Size(80, 24)
        Me.chkBlueberry.TabIndex = 3
        Me.chkBlueberry.Text = "Blueberry"
        '
        'chkCinnamon
        '
        Me.chkCinnamon.Location = New System.Drawing.Point(64, 80)
        Me.chkCinnamon.Name = "chkCinnamon"
        Me.chkCinnamon.Size = New System.Drawing.Size(80, 24)
        Me.chkCinnamon.TabIndex = 2
        Me.chkCinnamon.Text = "Cinnamon"
        '
        'chkWheat
        '
        Me.chkWheat.Location = New System.Drawing.Point(64, 48)
        Me.chkWheat.Name = "chkWheat"
        Me.chkWheat.Size = New System.Drawing.Size(80, 24)
        Me.chkWheat.TabIndex = 1
        Me.chkWheat.Text = "Wheat"
        '
        'chkPlain
        '
        Me.chkPlain.Location = New System.Drawing.Point(64, 16)
        Me.chkPlain.Name = "chkPlain"
        Me.chkPlain.Size = New System.Drawing.Size(80, 24)
        Me.chkPlain.TabIndex = 0
        Me.chkPlain.Text = "Plain"
        '
        'grpMilk
        '
        Me.grpMilk.Controls.Add(Me.nudChocolate)
        Me.grpMilk.Controls.Add(Me.nudSkim)
        Me.grpMilk.Controls.Add(Me.nud2Percent)
        Me.grpMilk.Controls.Add(Me.chkChocolate)
        Me.grpMilk.Controls.Add(Me.chkSkim)
        Me.grpMilk.Controls.Add(Me.chk2Percent)
        Me.grpMilk.Location = New System.Drawing.Point(184, 213)
        Me.grpMilk.Name = "grpMilk"
        Me.grpMilk.Size = New System.Drawing.Size(160, 136)
        Me.grpMilk.TabIndex = 21
        Me.grpMilk.TabStop = False
        Me.grpMilk.Text = "Milk -- $1.25"
        '
        'chkSkim
        '
        Me.chkSkim.Location = New System.Drawing.Point(64, 56)
        Me.chkSkim.Name = "chkSkim"
        Me.chkSkim.Size = New System.Drawing.Size(80, 24)
        Me.chkSkim.TabIndex = 1
        Me.chkSkim.Text = "Skim"
        '
        'chk2Percent
        '
        Me.chk2Percent.Location = New System.Drawing.Point(64, 24)
        Me.chk2Percent.Name = "chk2Percent"
        Me.chk2Percent.Size = New System.Drawing.Size(80, 24)
        Me.chk2Percent.TabIndex = 0
        Me.chk2Percent.Text = "2%"
        '
        'lblTotalItems
        '
        Me.lblTotalItems.Location = New System.Drawing.Point(16, 373)
        Me.lblTotalItems.Name = "lblTotalItems"
        Me.lblTotalItems.Size = New System.Drawing.Size(48, 23)
        Me.lblTotalItems.TabIndex = 20
        Me.lblTotalItems.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpJuice
        '
        Me.grpJuice.Controls.Add(Me.nudCranberry)
        Me.grpJuice.Controls.Add(Me.nudTomato)
        Me.grpJuice.Controls.Add(Me.nudOrange)
        Me.grpJuice.Controls.Add(Me.chkCranberry)
        Me.grpJuice.Controls.Add(Me.chkTomato)
        Me.grpJuice.Controls.Add(Me.chkOrange)
        Me.grpJuice.Location = New System.Drawing.Point(16, 213)
        Me.grpJuice.Name = "grpJuice"
        Me.grpJuice.Size = New System.Drawing.Size(152, 136)
        Me.grpJuice.TabIndex = 19
        Me.grpJuice.TabStop = False
        Me.grpJuice.Text = "Juice -- $1.50"
        '
        'nudOrange
        '
        Me.nudOrange.Location = New System.Drawing.Point(8, 24)
        Me.nudOrange.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudOrange.Name = "nudOrange"
        Me.nudOrange.Size = New System.Drawing.Size(45, 20)
        Me.nudOrange.TabIndex = 3
        '
        'chkCranberry
        '
        Me.chkCranberry.Location = New System.Drawing.Point(64, 88)
        Me.chkCranberry.Name = "chkCranberry"
        Me.chkCranberry.Size = New System.Drawing.Size(80, 24)
        Me.chkCranberry.TabIndex = 2
        Me.chkCranberry.Text = "Cranberry"
        '
        'chkTomato
        '
        Me.chkTomato.Location = New System.Drawing.Point(64, 56)
        Me.chkTomato.Name = "chkTomato"
        Me.chkTomato.Size = New System.Drawing.Size(80, 24)
        Me.chkTomato.TabIndex = 1
        Me.chkTomato.Text = "Tomato"
        '
        'chkOrange
        '
        Me.chkOrange.Location = New System.Drawing.Point(64, 24)
        Me.chkOrange.Name = "chkOrange"
        Me.chkOrange.Size = New System.Drawing.Size(80, 24)
        Me.chkOrange.TabIndex = 0
        Me.chkOrange.Text = "Orange"
        '
        'grpCoffee
        '
        Me.grpCoffee.Controls.Add(Me.nudCappuccino)
        Me.grpCoffee.Controls.Add(Me.nudEspresso)
        Me.grpCoffee.Controls.Add(Me.nudLatte)
        Me.grpCoffee.Controls.Add(Me.nudRegular)
        Me.grpCoffee.Controls.Add(Me.chkCappuccino)
        Me.grpCoffee.Controls.Add(Me.chkEspresso)
        Me.grpCoffee.Controls.Add(Me.chkLatte)
        Me.grpCoffee.Controls.Add(Me.chkRegular)
        Me.grpCoffee.Location = New System.Drawing.Point(184, 53)
        Me.grpCoffee.Name = "grpCoffee"
        Me.grpCoffee.Size = New System.Drawing.Size(160, 144)
        Me.grpCoffee.TabIndex = 18
        Me.grpCoffee.TabStop = False
        Me.grpCoffee.Text = "Coffee -- $2.95"
        '
        'nudCappuccino
        '
        Me.nudCappuccino.Location = New System.Drawing.Point(8, 112)
        Me.nudCappuccino.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudCappuccino.Name = "nudCappuccino"
        Me.nudCappuccino.Size = New System.Drawing.Size(45, 20)
        Me.nudCappuccino.TabIndex = 7
        '
        'nudEspresso
        '
        Me.nudEspresso.Location = New System.Drawing.Point(8, 80)
        Me.nudEspresso.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudEspresso.Name = "nudEspresso"
        Me.nudEspresso.Size = New System.Drawing.Size(45, 20)
        Me.nudEspresso.TabIndex = 6
        '
        'nudLatte
        '
        Me.nudLatte.Location = New System.Drawing.Point(8, 48)
        Me.nudLatte.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudLatte.Name = "nudLatte"
        Me.nudLatte.Size = New System.Drawing.Size(45, 20)
        Me.nudLatte.TabIndex = 5
        '
        'nudRegular
        '
        Me.nudRegular.Location = New System.Drawing.Point(8, 16)
        Me.nudRegular.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudRegular.Name = "nudRegular"
        Me.nudRegular.Size = New System.Drawing.Size(45, 20)
        Me.nudRegular.TabIndex = 4
        '
        'chkCappuccino
        '
        Me.chkCappuccino.Location = New System.Drawing.Point(64, 112)
        Me.chkCappuccino.Name = "chkCappuccino"
        Me.chkCappuccino.Size = New System.Drawing.Size(88, 24)
        Me.chkCappuccino.TabIndex = 3
        Me.chkCappuccino.Text = "Cappuccino"
        '
        'chkEspresso
        '
        Me.chkEspresso.Location = New System.Drawing.Point(64, 80)
        Me.chkEspresso.Name = "chkEspresso"
        Me.chkEspresso.Size = New System.Drawing.Size(88, 24)
        Me.chkEspresso.TabIndex = 2
        Me.chkEspresso.Text = "Espresso"
        '
        'chkLatte
        '
        Me.chkLatte.Location = New System.Drawing.Point(64, 48)
        Me.chkLatte.Name = "chkLatte"
        Me.chkLatte.Size = New System.Drawing.Size(88, 24)
        Me.chkLatte.TabIndex = 1
        Me.chkLatte.Text = "Latte"
        '
        'chkRegular
        '
        Me.chkRegular.Location = New System.Drawing.Point(64, 16)
        Me.chkRegular.Name = "chkRegular"
        Me.chkRegular.Size = New System.Drawing.Size(88, 24)
        Me.chkRegular.TabIndex = 0
        Me.chkRegular.Text = "Regular"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 13)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(392, 23)
        Me.lblTitle.TabIndex = 17
        Me.lblTitle.Text = "First Eats -- Your Best Meal of the Day"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOrder
        '
        Me.btnOrder.Location = New System.Drawing.Point(96, 405)
        Me.btnOrder.Name = "btnOrder"
        Me.btnOrder.Size = New System.Drawing.Size(75, 23)
        Me.btnOrder.TabIndex = 30
        Me.btnOrder.Text = "&Order"
        '
        'frmFirstEats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 473)
        Me.Controls.Add(Me.lblDescTotal)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblDescSalesTax)
        Me.Controls.Add(Me.lblSalesTax)
        Me.Controls.Add(Me.lblDescSubtotal)
        Me.Controls.Add(Me.lblSubtotal)
        Me.Controls.Add(Me.lblDescTotalItems)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.grpBagels)
        Me.Controls.Add(Me.grpMilk)
        Me.Controls.Add(Me.lblTotalItems)
        Me.Controls.Add(Me.grpJuice)
        Me.Controls.Add(Me.grpCoffee)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnOrder)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFirstEats"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Form"
        CType(Me.nudTomato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSkim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudChocolate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud2Percent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCranberry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBagels.ResumeLayout(False)
        CType(Me.nudBlueberry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCinnamon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWheat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMilk.ResumeLayout(False)
        Me.grpJuice.ResumeLayout(False)
        CType(Me.nudOrange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCoffee.ResumeLayout(False)
        CType(Me.nudCappuccino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEspresso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLatte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRegular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nudTomato As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDescTotal As System.Windows.Forms.Label
    Friend WithEvents nudSkim As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblDescSalesTax As System.Windows.Forms.Label
    Friend WithEvents lblSalesTax As System.Windows.Forms.Label
    Friend WithEvents nudChocolate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDescSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblDescTotalItems As System.Windows.Forms.Label
    Friend WithEvents nud2Percent As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents chkChocolate As System.Windows.Forms.CheckBox
    Friend WithEvents nudCranberry As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpBagels As System.Windows.Forms.GroupBox
    Friend WithEvents nudBlueberry As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudCinnamon As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudWheat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPlain As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBlueberry As System.Windows.Forms.CheckBox
    Friend WithEvents chkCinnamon As System.Windows.Forms.CheckBox
    Friend WithEvents chkWheat As System.Windows.Forms.CheckBox
    Friend WithEvents chkPlain As System.Windows.Forms.CheckBox
    Friend WithEvents grpMilk As System.Windows.Forms.GroupBox
    Friend WithEvents chkSkim As System.Windows.Forms.CheckBox
    Friend WithEvents chk2Percent As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalItems As System.Windows.Forms.Label
    Friend WithEvents grpJuice As System.Windows.Forms.GroupBox
    Friend WithEvents nudOrange As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkCranberry As System.Windows.Forms.CheckBox
    Friend WithEvents chkTomato As System.Windows.Forms.CheckBox
    Friend WithEvents chkOrange As System.Windows.Forms.CheckBox
    Friend WithEvents grpCoffee As System.Windows.Forms.GroupBox
    Friend WithEvents nudCappuccino As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudEspresso As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLatte As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRegular As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkCappuccino As System.Windows.Forms.CheckBox
    Friend WithEvents chkEspresso As System.Windows.Forms.CheckBox
    Friend WithEvents chkLatte As System.Windows.Forms.CheckBox
    Friend WithEvents chkRegular As System.Windows.Forms.CheckBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnOrder As System.Windows.Forms.Button

End Class
