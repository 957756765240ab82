<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChapter08Samples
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
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabRadioButton = New System.Windows.Forms.TabPage
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnCheck = New System.Windows.Forms.Button
        Me.lblSize = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.rtbCode = New System.Windows.Forms.RichTextBox
        Me.grpSize = New System.Windows.Forms.GroupBox
        Me.radManholeCover = New System.Windows.Forms.RadioButton
        Me.radLarge = New System.Windows.Forms.RadioButton
        Me.radMedium = New System.Windows.Forms.RadioButton
        Me.radSmall = New System.Windows.Forms.RadioButton
        Me.tabCheckBox = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.rtbToppings = New System.Windows.Forms.RichTextBox
        Me.btnExitCB = New System.Windows.Forms.Button
        Me.grpToppings = New System.Windows.Forms.GroupBox
        Me.chkAnchovies = New System.Windows.Forms.CheckBox
        Me.chkMushrooms = New System.Windows.Forms.CheckBox
        Me.chkBeef = New System.Windows.Forms.CheckBox
        Me.chkOlives = New System.Windows.Forms.CheckBox
        Me.chkOnions = New System.Windows.Forms.CheckBox
        Me.chkGreenPeppers = New System.Windows.Forms.CheckBox
        Me.chkCanadianBacon = New System.Windows.Forms.CheckBox
        Me.chkSausage = New System.Windows.Forms.CheckBox
        Me.chkPepperoni = New System.Windows.Forms.CheckBox
        Me.rtbCodeCB = New System.Windows.Forms.RichTextBox
        Me.tabListBox = New System.Windows.Forms.TabPage
        Me.rtbCodeLB = New System.Windows.Forms.RichTextBox
        Me.btnExitLB = New System.Windows.Forms.Button
        Me.btnSet = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblReservations = New System.Windows.Forms.Label
        Me.lstReservations = New System.Windows.Forms.ListBox
        Me.tabDropDown = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblService = New System.Windows.Forms.Label
        Me.cboService = New System.Windows.Forms.ComboBox
        Me.btnExitDD = New System.Windows.Forms.Button
        Me.rtbCodeDD = New System.Windows.Forms.RichTextBox
        Me.tabMain.SuspendLayout()
        Me.tabRadioButton.SuspendLayout()
        Me.grpSize.SuspendLayout()
        Me.tabCheckBox.SuspendLayout()
        Me.grpToppings.SuspendLayout()
        Me.tabListBox.SuspendLayout()
        Me.tabDropDown.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMain.Controls.Add(Me.tabRadioButton)
        Me.tabMain.Controls.Add(Me.tabCheckBox)
        Me.tabMain.Controls.Add(Me.tabListBox)
        Me.tabMain.Controls.Add(Me.tabDropDown)
        Me.tabMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(895, 675)
        Me.tabMain.TabIndex = 0
        '
        'tabRadioButton
        '
        Me.tabRadioButton.Controls.Add(Me.btnExit)
        Me.tabRadioButton.Controls.Add(Me.btnCheck)
        Me.tabRadioButton.Controls.Add(Me.lblSize)
        Me.tabRadioButton.Controls.Add(Me.lblPrice)
        Me.tabRadioButton.Controls.Add(Me.rtbCode)
        Me.tabRadioButton.Controls.Add(Me.grpSize)
        Me.tabRadioButton.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioButton.Name = "tabRadioButton"
        Me.tabRadioButton.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRadioButton.Size = New System.Drawing.Size(887, 646)
        Me.tabRadioButton.TabIndex = 0
        Me.tabRadioButton.Text = "RadioButton"
        Me.tabRadioButton.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(45, 606)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnCheck
        '
        Me.btnCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheck.Location = New System.Drawing.Point(45, 302)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(75, 30)
        Me.btnCheck.TabIndex = 4
        Me.btnCheck.Text = "&Check"
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'lblSize
        '
        Me.lblSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSize.Location = New System.Drawing.Point(8, 244)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(123, 23)
        Me.lblSize.TabIndex = 3
        Me.lblSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrice
        '
        Me.lblPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.Location = New System.Drawing.Point(32, 200)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(100, 23)
        Me.lblPrice.TabIndex = 2
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtbCode
        '
        Me.rtbCode.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCode.Location = New System.Drawing.Point(167, 6)
        Me.rtbCode.Name = "rtbCode"
        Me.rtbCode.Size = New System.Drawing.Size(724, 640)
        Me.rtbCode.TabIndex = 1
        Me.rtbCode.Text = ""
        '
        'grpSize
        '
        Me.grpSize.Controls.Add(Me.radManholeCover)
        Me.grpSize.Controls.Add(Me.radLarge)
        Me.grpSize.Controls.Add(Me.radMedium)
        Me.grpSize.Controls.Add(Me.radSmall)
        Me.grpSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSize.Location = New System.Drawing.Point(8, 20)
        Me.grpSize.Name = "grpSize"
        Me.grpSize.Size = New System.Drawing.Size(138, 158)
        Me.grpSize.TabIndex = 0
        Me.grpSize.TabStop = False
        Me.grpSize.Text = "Size"
        '
        'radManholeCover
        '
        Me.radManholeCover.AutoSize = True
        Me.radManholeCover.Location = New System.Drawing.Point(15, 121)
        Me.radManholeCover.Name = "radManholeCover"
        Me.radManholeCover.Size = New System.Drawing.Size(121, 21)
        Me.radManholeCover.TabIndex = 3
        Me.radManholeCover.Text = "Manhole Cover"
        Me.radManholeCover.UseVisualStyleBackColor = True
        '
        'radLarge
        '
        Me.radLarge.AutoSize = True
        Me.radLarge.Checked = True
        Me.radLarge.Location = New System.Drawing.Point(15, 87)
        Me.radLarge.Name = "radLarge"
        Me.radLarge.Size = New System.Drawing.Size(63, 21)
        Me.radLarge.TabIndex = 2
        Me.radLarge.TabStop = True
        Me.radLarge.Text = "Large"
        Me.radLarge.UseVisualStyleBackColor = True
        '
        'radMedium
        '
        Me.radMedium.AutoSize = True
        Me.radMedium.Location = New System.Drawing.Point(15, 53)
        Me.radMedium.Name = "radMedium"
        Me.radMedium.Size = New System.Drawing.Size(75, 21)
        Me.radMedium.TabIndex = 1
        Me.radMedium.Text = "Medium"
        Me.radMedium.UseVisualStyleBackColor = True
        '
        'radSmall
        '
        Me.radSmall.AutoSize = True
        Me.radSmall.Location = New System.Drawing.Point(15, 19)
        Me.radSmall.Name = "radSmall"
        Me.radSmall.Size = New System.Drawing.Size(60, 21)
        Me.radSmall.TabIndex = 0
        Me.radSmall.Text = "Small"
        Me.radSmall.UseVisualStyleBackColor = True
        '
        'tabCheckBox
        '
        Me.tabCheckBox.Controls.Add(Me.Label1)
        Me.tabCheckBox.Controls.Add(Me.rtbToppings)
        Me.tabCheckBox.Controls.Add(Me.btnExitCB)
        Me.tabCheckBox.Controls.Add(Me.grpToppings)
        Me.tabCheckBox.Controls.Add(Me.rtbCodeCB)
        Me.tabCheckBox.Location = New System.Drawing.Point(4, 25)
        Me.tabCheckBox.Name = "tabCheckBox"
        Me.tabCheckBox.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCheckBox.Size = New System.Drawing.Size(887, 646)
        Me.tabCheckBox.TabIndex = 1
        Me.tabCheckBox.Text = "CheckBox"
        Me.tabCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 263)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Output"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rtbToppings
        '
        Me.rtbToppings.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbToppings.Location = New System.Drawing.Point(12, 296)
        Me.rtbToppings.Name = "rtbToppings"
        Me.rtbToppings.Size = New System.Drawing.Size(125, 183)
        Me.rtbToppings.TabIndex = 8
        Me.rtbToppings.Text = ""
        '
        'btnExitCB
        '
        Me.btnExitCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitCB.Location = New System.Drawing.Point(38, 591)
        Me.btnExitCB.Name = "btnExitCB"
        Me.btnExitCB.Size = New System.Drawing.Size(75, 30)
        Me.btnExitCB.TabIndex = 7
        Me.btnExitCB.Text = "E&xit"
        Me.btnExitCB.UseVisualStyleBackColor = True
        '
        'grpToppings
        '
        Me.grpToppings.Controls.Add(Me.chkAnchovies)
        Me.grpToppings.Controls.Add(Me.chkMushrooms)
        Me.grpToppings.Controls.Add(Me.chkBeef)
        Me.grpToppings.Controls.Add(Me.chkOlives)
        Me.grpToppings.Controls.Add(Me.chkOnions)
        Me.grpToppings.Controls.Add(Me.chkGreenPeppers)
        Me.grpToppings.Controls.Add(Me.chkCanadianBacon)
        Me.grpToppings.Controls.Add(Me.chkSausage)
        Me.grpToppings.Controls.Add(Me.chkPepperoni)
        Me.grpToppings.Location = New System.Drawing.Point(6, 6)
        Me.grpToppings.Name = "grpToppings"
        Me.grpToppings.Size = New System.Drawing.Size(150, 230)
        Me.grpToppings.TabIndex = 6
        Me.grpToppings.TabStop = False
        Me.grpToppings.Text = "Size"
        '
        'chkAnchovies
        '
        Me.chkAnchovies.AutoSize = True
        Me.chkAnchovies.Location = New System.Drawing.Point(15, 200)
        Me.chkAnchovies.Name = "chkAnchovies"
        Me.chkAnchovies.Size = New System.Drawing.Size(92, 21)
        Me.chkAnchovies.TabIndex = 8
        Me.chkAnchovies.Text = "Anchovies"
        Me.chkAnchovies.UseVisualStyleBackColor = True
        '
        'chkMushrooms
        '
        Me.chkMushrooms.AutoSize = True
        Me.chkMushrooms.Location = New System.Drawing.Point(15, 177)
        Me.chkMushrooms.Name = "chkMushrooms"
        Me.chkMushrooms.Size = New System.Drawing.Size(100, 21)
        Me.chkMushrooms.TabIndex = 7
        Me.chkMushrooms.Text = "Mushrooms"
        Me.chkMushrooms.UseVisualStyleBackColor = True
        '
        'chkBeef
        '
        Me.chkBeef.AutoSize = True
        Me.chkBeef.Location = New System.Drawing.Point(15, 85)
        Me.chkBeef.Name = "chkBeef"
        Me.chkBeef.Size = New System.Drawing.Size(56, 21)
        Me.chkBeef.TabIndex = 3
        Me.chkBeef.Text = "Beef"
        Me.chkBeef.UseVisualStyleBackColor = True
        '
        'chkOlives
        '
        Me.chkOlives.AutoSize = True
        Me.chkOlives.Location = New System.Drawing.Point(15, 154)
        Me.chkOlives.Name = "chkOlives"
        Me.chkOlives.Size = New System.Drawing.Size(66, 21)
        Me.chkOlives.TabIndex = 6
        Me.chkOlives.Text = "Olives"
        Me.chkOlives.UseVisualStyleBackColor = True
        '
        'chkOnions
        '
        Me.chkOnions.AutoSize = True
        Me.chkOnions.Location = New System.Drawing.Point(15, 131)
        Me.chkOnions.Name = "chkOnions"
        Me.chkOnions.Size = New System.Drawing.Size(72, 21)
        Me.chkOnions.TabIndex = 5
        Me.chkOnions.Text = "Onions"
        Me.chkOnions.UseVisualStyleBackColor = True
        '
        'chkGreenPeppers
        '
        Me.chkGreenPeppers.AutoSize = True
        Me.chkGreenPeppers.Location = New System.Drawing.Point(15, 108)
        Me.chkGreenPeppers.Name = "chkGreenPeppers"
        Me.chkGreenPeppers.Size = New System.Drawing.Size(124, 21)
        Me.chkGreenPeppers.TabIndex = 4
        Me.chkGreenPeppers.Text = "Green Peppers"
        Me.chkGreenPeppers.UseVisualStyleBackColor = True
        '
        'chkCanadianBacon
        '
        Me.chkCanadianBacon.AutoSize = True
        Me.chkCanadianBacon.Location = New System.Drawing.Point(15, 62)
        Me.chkCanadianBacon.Name = "chkCanadianBacon"
        Me.chkCanadianBacon.Size = New System.Drawing.Size(131, 21)
        Me.chkCanadianBacon.TabIndex = 2
        Me.chkCanadianBacon.Text = "Canadian Bacon"
        Me.chkCanadianBacon.UseVisualStyleBackColor = True
        '
        'chkSausage
        '
        Me.chkSausage.AutoSize = True
        Me.chkSausage.Location = New System.Drawing.Point(15, 39)
        Me.chkSausage.Name = "chkSausage"
        Me.chkSausage.Size = New System.Drawing.Size(83, 21)
        Me.chkSausage.TabIndex = 1
        Me.chkSausage.Text = "Sausage"
        Me.chkSausage.UseVisualStyleBackColor = True
        '
        'chkPepperoni
        '
        Me.chkPepperoni.AutoSize = True
        Me.chkPepperoni.Location = New System.Drawing.Point(15, 16)
        Me.chkPepperoni.Name = "chkPepperoni"
        Me.chkPepperoni.Size = New System.Drawing.Size(92, 21)
        Me.chkPepperoni.TabIndex = 0
        Me.chkPepperoni.Text = "Pepperoni"
        Me.chkPepperoni.UseVisualStyleBackColor = True
        '
        'rtbCodeCB
        '
        Me.rtbCodeCB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCodeCB.Location = New System.Drawing.Point(158, -1)
        Me.rtbCodeCB.Name = "rtbCodeCB"
        Me.rtbCodeCB.Size = New System.Drawing.Size(729, 644)
        Me.rtbCodeCB.TabIndex = 2
        Me.rtbCodeCB.Text = ""
        '
        'tabListBox
        '
        Me.tabListBox.Controls.Add(Me.rtbCodeLB)
        Me.tabListBox.Controls.Add(Me.btnExitLB)
        Me.tabListBox.Controls.Add(Me.btnSet)
        Me.tabListBox.Controls.Add(Me.Label2)
        Me.tabListBox.Controls.Add(Me.lblReservations)
        Me.tabListBox.Controls.Add(Me.lstReservations)
        Me.tabListBox.Location = New System.Drawing.Point(4, 25)
        Me.tabListBox.Name = "tabListBox"
        Me.tabListBox.Padding = New System.Windows.Forms.Padding(3)
        Me.tabListBox.Size = New System.Drawing.Size(887, 646)
        Me.tabListBox.TabIndex = 2
        Me.tabListBox.Text = "ListBox"
        Me.tabListBox.UseVisualStyleBackColor = True
        '
        'rtbCodeLB
        '
        Me.rtbCodeLB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCodeLB.Location = New System.Drawing.Point(163, 6)
        Me.rtbCodeLB.Name = "rtbCodeLB"
        Me.rtbCodeLB.Size = New System.Drawing.Size(724, 640)
        Me.rtbCodeLB.TabIndex = 17
        Me.rtbCodeLB.Text = ""
        '
        'btnExitLB
        '
        Me.btnExitLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitLB.Location = New System.Drawing.Point(38, 591)
        Me.btnExitLB.Name = "btnExitLB"
        Me.btnExitLB.Size = New System.Drawing.Size(75, 30)
        Me.btnExitLB.TabIndex = 16
        Me.btnExitLB.Text = "E&xit"
        Me.btnExitLB.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(38, 218)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(75, 30)
        Me.btnSet.TabIndex = 15
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 23)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Reservations"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblReservations
        '
        Me.lblReservations.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReservations.Location = New System.Drawing.Point(14, 149)
        Me.lblReservations.Name = "lblReservations"
        Me.lblReservations.Size = New System.Drawing.Size(123, 23)
        Me.lblReservations.TabIndex = 13
        Me.lblReservations.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lstReservations
        '
        Me.lstReservations.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstReservations.FormattingEnabled = True
        Me.lstReservations.ItemHeight = 20
        Me.lstReservations.Items.AddRange(New Object() {"", "5:00", "5:15", "5:30", "5:45", "6:00", "6:15", "6:30", "6:45", "7:00", "7:15", "7:30", "7:45", "8:00", "8:15", "8:30", "8:45", "9:00"})
        Me.lstReservations.Location = New System.Drawing.Point(44, 36)
        Me.lstReservations.Name = "lstReservations"
        Me.lstReservations.Size = New System.Drawing.Size(69, 84)
        Me.lstReservations.TabIndex = 12
        '
        'tabDropDown
        '
        Me.tabDropDown.Controls.Add(Me.Label3)
        Me.tabDropDown.Controls.Add(Me.lblService)
        Me.tabDropDown.Controls.Add(Me.cboService)
        Me.tabDropDown.Controls.Add(Me.btnExitDD)
        Me.tabDropDown.Controls.Add(Me.rtbCodeDD)
        Me.tabDropDown.Location = New System.Drawing.Point(4, 25)
        Me.tabDropDown.Name = "tabDropDown"
        Me.tabDropDown.Size = New System.Drawing.Size(887, 646)
        Me.tabDropDown.TabIndex = 3
        Me.tabDropDown.Text = "DropDownList"
        Me.tabDropDown.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 23)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Service"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblService
        '
        Me.lblService.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblService.Location = New System.Drawing.Point(19, 90)
        Me.lblService.Name = "lblService"
        Me.lblService.Size = New System.Drawing.Size(123, 23)
        Me.lblService.TabIndex = 16
        Me.lblService.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboService
        '
        Me.cboService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboService.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboService.FormattingEnabled = True
        Me.cboService.Items.AddRange(New Object() {"Dine-in", "Carryout", "Delivery"})
        Me.cboService.Location = New System.Drawing.Point(21, 29)
        Me.cboService.Name = "cboService"
        Me.cboService.Size = New System.Drawing.Size(121, 28)
        Me.cboService.TabIndex = 7
        '
        'btnExitDD
        '
        Me.btnExitDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitDD.Location = New System.Drawing.Point(38, 591)
        Me.btnExitDD.Name = "btnExitDD"
        Me.btnExitDD.Size = New System.Drawing.Size(75, 30)
        Me.btnExitDD.TabIndex = 6
        Me.btnExitDD.Text = "E&xit"
        Me.btnExitDD.UseVisualStyleBackColor = True
        '
        'rtbCodeDD
        '
        Me.rtbCodeDD.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbCodeDD.Location = New System.Drawing.Point(160, 3)
        Me.rtbCodeDD.Name = "rtbCodeDD"
        Me.rtbCodeDD.Size = New System.Drawing.Size(724, 640)
        Me.rtbCodeDD.TabIndex = 2
        Me.rtbCodeDD.Text = ""
        '
        'frmChapter08Samples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 673)
        Me.Controls.Add(Me.tabMain)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChapter08Samples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chapter 08 Samples"
        Me.tabMain.ResumeLayout(False)
        Me.tabRadioButton.ResumeLayout(False)
        Me.grpSize.ResumeLayout(False)
        Me.grpSize.PerformLayout()
        Me.tabCheckBox.ResumeLayout(False)
        Me.grpToppings.ResumeLayout(False)
        Me.grpToppings.PerformLayout()
        Me.tabListBox.ResumeLayout(False)
        Me.tabDropDown.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabRadioButton As System.Windows.Forms.TabPage
    Friend WithEvents tabCheckBox As System.Windows.Forms.TabPage
    Friend WithEvents grpSize As System.Windows.Forms.GroupBox
    Friend WithEvents radMedium As System.Windows.Forms.RadioButton
    Friend WithEvents radSmall As System.Windows.Forms.RadioButton
    Friend WithEvents radManholeCover As System.Windows.Forms.RadioButton
    Friend WithEvents radLarge As System.Windows.Forms.RadioButton
    Friend WithEvents rtbCode As System.Windows.Forms.RichTextBox
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rtbCodeCB As System.Windows.Forms.RichTextBox
    Friend WithEvents grpToppings As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnchovies As System.Windows.Forms.CheckBox
    Friend WithEvents chkMushrooms As System.Windows.Forms.CheckBox
    Friend WithEvents chkBeef As System.Windows.Forms.CheckBox
    Friend WithEvents chkOlives As System.Windows.Forms.CheckBox
    Friend WithEvents chkOnions As System.Windows.Forms.CheckBox
    Friend WithEvents chkGreenPeppers As System.Windows.Forms.CheckBox
    Friend WithEvents chkCanadianBacon As System.Windows.Forms.CheckBox
    Friend WithEvents chkSausage As System.Windows.Forms.CheckBox
    Friend WithEvents chkPepperoni As System.Windows.Forms.CheckBox
    Friend WithEvents rtbToppings As System.Windows.Forms.RichTextBox
    Friend WithEvents btnExitCB As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabListBox As System.Windows.Forms.TabPage
    Friend WithEvents lstReservations As System.Windows.Forms.ListBox
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblReservations As System.Windows.Forms.Label
    Friend WithEvents btnExitLB As System.Windows.Forms.Button
    Friend WithEvents rtbCodeLB As System.Windows.Forms.RichTextBox
    Friend WithEvents tabDropDown As System.Windows.Forms.TabPage
    Friend WithEvents btnExitDD As System.Windows.Forms.Button
    Friend WithEvents rtbCodeDD As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblService As System.Windows.Forms.Label
    Friend WithEvents cboService As System.Windows.Forms.ComboBox


End Class
