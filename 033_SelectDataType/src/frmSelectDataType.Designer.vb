<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectDataType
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
        Me.lblByte = New System.Windows.Forms.Label()
        Me.lblShort = New System.Windows.Forms.Label()
        Me.lblInteger = New System.Windows.Forms.Label()
        Me.lblLong = New System.Windows.Forms.Label()
        Me.lblString = New System.Windows.Forms.Label()
        Me.lblDecimal = New System.Windows.Forms.Label()
        Me.lblSingle = New System.Windows.Forms.Label()
        Me.lblDouble = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblBoolean = New System.Windows.Forms.Label()
        Me.rtbRange = New System.Windows.Forms.RichTextBox()
        Me.lblOnlyDigits = New System.Windows.Forms.Label()
        Me.btnOnlyDigitsYes = New System.Windows.Forms.Button()
        Me.btnOnlyDigitsNo = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDateOrTimeNo = New System.Windows.Forms.Button()
        Me.btnDateOrTimeYes = New System.Windows.Forms.Button()
        Me.lblDateOrTime = New System.Windows.Forms.Label()
        Me.ttpRange = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnTrueOrFalseNo = New System.Windows.Forms.Button()
        Me.btnTrueOrFalseYes = New System.Windows.Forms.Button()
        Me.lblTrueOrFalse = New System.Windows.Forms.Label()
        Me.btnMathNo = New System.Windows.Forms.Button()
        Me.btnMathYes = New System.Windows.Forms.Button()
        Me.lblMath = New System.Windows.Forms.Label()
        Me.btnStoreCurrencyNo = New System.Windows.Forms.Button()
        Me.btnStoreCurrencyYes = New System.Windows.Forms.Button()
        Me.lblStoreCurrency = New System.Windows.Forms.Label()
        Me.btnDoDivisionNo = New System.Windows.Forms.Button()
        Me.btnDoDivisionYes = New System.Windows.Forms.Button()
        Me.lblDoDivision = New System.Windows.Forms.Label()
        Me.btnIntDivNo = New System.Windows.Forms.Button()
        Me.btnIntDivYes = New System.Windows.Forms.Button()
        Me.lblIntDiv = New System.Windows.Forms.Label()
        Me.btnStoreDecimalNo = New System.Windows.Forms.Button()
        Me.btnStoreDecimalYes = New System.Windows.Forms.Button()
        Me.lblStoreDecimal = New System.Windows.Forms.Label()
        Me.btnHowLargeShort = New System.Windows.Forms.Button()
        Me.btnHowLargeByte = New System.Windows.Forms.Button()
        Me.lblHowLarge = New System.Windows.Forms.Label()
        Me.btnHowLargeIntegerOrLong = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.SuspendLayout()
        '
        'lblByte
        '
        Me.lblByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByte.Location = New System.Drawing.Point(31, 288)
        Me.lblByte.Name = "lblByte"
        Me.lblByte.Size = New System.Drawing.Size(100, 33)
        Me.lblByte.TabIndex = 0
        Me.lblByte.Text = "Byte"
        Me.lblByte.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblShort
        '
        Me.lblShort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShort.Location = New System.Drawing.Point(137, 288)
        Me.lblShort.Name = "lblShort"
        Me.lblShort.Size = New System.Drawing.Size(100, 33)
        Me.lblShort.TabIndex = 1
        Me.lblShort.Text = "Short"
        Me.lblShort.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInteger
        '
        Me.lblInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInteger.Location = New System.Drawing.Point(243, 288)
        Me.lblInteger.Name = "lblInteger"
        Me.lblInteger.Size = New System.Drawing.Size(100, 33)
        Me.lblInteger.TabIndex = 2
        Me.lblInteger.Text = "Integer"
        Me.lblInteger.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLong
        '
        Me.lblLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLong.Location = New System.Drawing.Point(349, 288)
        Me.lblLong.Name = "lblLong"
        Me.lblLong.Size = New System.Drawing.Size(100, 33)
        Me.lblLong.TabIndex = 3
        Me.lblLong.Text = "Long"
        Me.lblLong.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblString
        '
        Me.lblString.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblString.Location = New System.Drawing.Point(455, 288)
        Me.lblString.Name = "lblString"
        Me.lblString.Size = New System.Drawing.Size(100, 33)
        Me.lblString.TabIndex = 4
        Me.lblString.Text = "String"
        Me.lblString.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDecimal
        '
        Me.lblDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecimal.Location = New System.Drawing.Point(243, 325)
        Me.lblDecimal.Name = "lblDecimal"
        Me.lblDecimal.Size = New System.Drawing.Size(100, 33)
        Me.lblDecimal.TabIndex = 5
        Me.lblDecimal.Text = "Decimal"
        Me.lblDecimal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSingle
        '
        Me.lblSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSingle.Location = New System.Drawing.Point(31, 325)
        Me.lblSingle.Name = "lblSingle"
        Me.lblSingle.Size = New System.Drawing.Size(100, 33)
        Me.lblSingle.TabIndex = 6
        Me.lblSingle.Text = "Single"
        Me.lblSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDouble
        '
        Me.lblDouble.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDouble.Location = New System.Drawing.Point(137, 325)
        Me.lblDouble.Name = "lblDouble"
        Me.lblDouble.Size = New System.Drawing.Size(100, 33)
        Me.lblDouble.TabIndex = 7
        Me.lblDouble.Text = "Double"
        Me.lblDouble.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(349, 325)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(100, 33)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBoolean
        '
        Me.lblBoolean.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoolean.Location = New System.Drawing.Point(455, 325)
        Me.lblBoolean.Name = "lblBoolean"
        Me.lblBoolean.Size = New System.Drawing.Size(100, 33)
        Me.lblBoolean.TabIndex = 9
        Me.lblBoolean.Text = "Boolean"
        Me.lblBoolean.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rtbRange
        '
        Me.rtbRange.BackColor = System.Drawing.Color.White
        Me.rtbRange.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbRange.Location = New System.Drawing.Point(12, 377)
        Me.rtbRange.Name = "rtbRange"
        Me.rtbRange.ReadOnly = True
        Me.rtbRange.Size = New System.Drawing.Size(393, 95)
        Me.rtbRange.TabIndex = 10
        Me.rtbRange.TabStop = False
        Me.rtbRange.Text = ""
        Me.ttpRange.SetToolTip(Me.rtbRange, "Point to a data type for details")
        '
        'lblOnlyDigits
        '
        Me.lblOnlyDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnlyDigits.Location = New System.Drawing.Point(173, 15)
        Me.lblOnlyDigits.Name = "lblOnlyDigits"
        Me.lblOnlyDigits.Size = New System.Drawing.Size(299, 23)
        Me.lblOnlyDigits.TabIndex = 11
        Me.lblOnlyDigits.Text = "Does the variable contain only digits?"
        '
        'btnOnlyDigitsYes
        '
        Me.btnOnlyDigitsYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnlyDigitsYes.Location = New System.Drawing.Point(11, 10)
        Me.btnOnlyDigitsYes.Name = "btnOnlyDigitsYes"
        Me.btnOnlyDigitsYes.Size = New System.Drawing.Size(75, 30)
        Me.btnOnlyDigitsYes.TabIndex = 12
        Me.btnOnlyDigitsYes.Text = "Yes"
        Me.btnOnlyDigitsYes.UseVisualStyleBackColor = True
        '
        'btnOnlyDigitsNo
        '
        Me.btnOnlyDigitsNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnlyDigitsNo.Location = New System.Drawing.Point(92, 10)
        Me.btnOnlyDigitsNo.Name = "btnOnlyDigitsNo"
        Me.btnOnlyDigitsNo.Size = New System.Drawing.Size(75, 30)
        Me.btnOnlyDigitsNo.TabIndex = 13
        Me.btnOnlyDigitsNo.Text = "No"
        Me.btnOnlyDigitsNo.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(470, 384)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 30)
        Me.btnReset.TabIndex = 14
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(470, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 15
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDateOrTimeNo
        '
        Me.btnDateOrTimeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDateOrTimeNo.Location = New System.Drawing.Point(92, 52)
        Me.btnDateOrTimeNo.Name = "btnDateOrTimeNo"
        Me.btnDateOrTimeNo.Size = New System.Drawing.Size(75, 30)
        Me.btnDateOrTimeNo.TabIndex = 18
        Me.btnDateOrTimeNo.Text = "No"
        Me.btnDateOrTimeNo.UseVisualStyleBackColor = True
        Me.btnDateOrTimeNo.Visible = False
        '
        'btnDateOrTimeYes
        '
        Me.btnDateOrTimeYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDateOrTimeYes.Location = New System.Drawing.Point(11, 52)
        Me.btnDateOrTimeYes.Name = "btnDateOrTimeYes"
        Me.btnDateOrTimeYes.Size = New System.Drawing.Size(75, 30)
        Me.btnDateOrTimeYes.TabIndex = 17
        Me.btnDateOrTimeYes.Text = "Yes"
        Me.btnDateOrTimeYes.UseVisualStyleBackColor = True
        Me.btnDateOrTimeYes.Visible = False
        '
        'lblDateOrTime
        '
        Me.lblDateOrTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateOrTime.Location = New System.Drawing.Point(173, 57)
        Me.lblDateOrTime.Name = "lblDateOrTime"
        Me.lblDateOrTime.Size = New System.Drawing.Size(299, 23)
        Me.lblDateOrTime.TabIndex = 16
        Me.lblDateOrTime.Text = "Does the variable contain a date or time?"
        Me.lblDateOrTime.Visible = False
        '
        'btnTrueOrFalseNo
        '
        Me.btnTrueOrFalseNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrueOrFalseNo.Location = New System.Drawing.Point(92, 95)
        Me.btnTrueOrFalseNo.Name = "btnTrueOrFalseNo"
        Me.btnTrueOrFalseNo.Size = New System.Drawing.Size(75, 30)
        Me.btnTrueOrFalseNo.TabIndex = 21
        Me.btnTrueOrFalseNo.Text = "No"
        Me.btnTrueOrFalseNo.UseVisualStyleBackColor = True
        Me.btnTrueOrFalseNo.Visible = False
        '
        'btnTrueOrFalseYes
        '
        Me.btnTrueOrFalseYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrueOrFalseYes.Location = New System.Drawing.Point(11, 95)
        Me.btnTrueOrFalseYes.Name = "btnTrueOrFalseYes"
        Me.btnTrueOrFalseYes.Size = New System.Drawing.Size(75, 30)
        Me.btnTrueOrFalseYes.TabIndex = 20
        Me.btnTrueOrFalseYes.Text = "Yes"
        Me.btnTrueOrFalseYes.UseVisualStyleBackColor = True
        Me.btnTrueOrFalseYes.Visible = False
        '
        'lblTrueOrFalse
        '
        Me.lblTrueOrFalse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrueOrFalse.Location = New System.Drawing.Point(173, 100)
        Me.lblTrueOrFalse.Name = "lblTrueOrFalse"
        Me.lblTrueOrFalse.Size = New System.Drawing.Size(299, 23)
        Me.lblTrueOrFalse.TabIndex = 19
        Me.lblTrueOrFalse.Text = "Does the variable store True or False?"
        Me.lblTrueOrFalse.Visible = False
        '
        'btnMathNo
        '
        Me.btnMathNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMathNo.Location = New System.Drawing.Point(93, 52)
        Me.btnMathNo.Name = "btnMathNo"
        Me.btnMathNo.Size = New System.Drawing.Size(75, 30)
        Me.btnMathNo.TabIndex = 24
        Me.btnMathNo.Text = "No"
        Me.btnMathNo.UseVisualStyleBackColor = True
        Me.btnMathNo.Visible = False
        '
        'btnMathYes
        '
        Me.btnMathYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMathYes.Location = New System.Drawing.Point(12, 52)
        Me.btnMathYes.Name = "btnMathYes"
        Me.btnMathYes.Size = New System.Drawing.Size(75, 30)
        Me.btnMathYes.TabIndex = 23
        Me.btnMathYes.Text = "Yes"
        Me.btnMathYes.UseVisualStyleBackColor = True
        Me.btnMathYes.Visible = False
        '
        'lblMath
        '
        Me.lblMath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMath.Location = New System.Drawing.Point(174, 57)
        Me.lblMath.Name = "lblMath"
        Me.lblMath.Size = New System.Drawing.Size(371, 23)
        Me.lblMath.TabIndex = 22
        Me.lblMath.Text = "Is the variable used for a mathematical operation?"
        Me.lblMath.Visible = False
        '
        'btnStoreCurrencyNo
        '
        Me.btnStoreCurrencyNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStoreCurrencyNo.Location = New System.Drawing.Point(93, 95)
        Me.btnStoreCurrencyNo.Name = "btnStoreCurrencyNo"
        Me.btnStoreCurrencyNo.Size = New System.Drawing.Size(75, 30)
        Me.btnStoreCurrencyNo.TabIndex = 27
        Me.btnStoreCurrencyNo.Text = "No"
        Me.btnStoreCurrencyNo.UseVisualStyleBackColor = True
        Me.btnStoreCurrencyNo.Visible = False
        '
        'btnStoreCurrencyYes
        '
        Me.btnStoreCurrencyYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStoreCurrencyYes.Location = New System.Drawing.Point(12, 95)
        Me.btnStoreCurrencyYes.Name = "btnStoreCurrencyYes"
        Me.btnStoreCurrencyYes.Size = New System.Drawing.Size(75, 30)
        Me.btnStoreCurrencyYes.TabIndex = 26
        Me.btnStoreCurrencyYes.Text = "Yes"
        Me.btnStoreCurrencyYes.UseVisualStyleBackColor = True
        Me.btnStoreCurrencyYes.Visible = False
        '
        'lblStoreCurrency
        '
        Me.lblStoreCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreCurrency.Location = New System.Drawing.Point(174, 100)
        Me.lblStoreCurrency.Name = "lblStoreCurrency"
        Me.lblStoreCurrency.Size = New System.Drawing.Size(371, 23)
        Me.lblStoreCurrency.TabIndex = 25
        Me.lblStoreCurrency.Text = "Does the variable store currency?"
        Me.lblStoreCurrency.Visible = False
        '
        'btnDoDivisionNo
        '
        Me.btnDoDivisionNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoDivisionNo.Location = New System.Drawing.Point(93, 135)
        Me.btnDoDivisionNo.Name = "btnDoDivisionNo"
        Me.btnDoDivisionNo.Size = New System.Drawing.Size(75, 30)
        Me.btnDoDivisionNo.TabIndex = 30
        Me.btnDoDivisionNo.Text = "No"
        Me.btnDoDivisionNo.UseVisualStyleBackColor = True
        Me.btnDoDivisionNo.Visible = False
        '
        'btnDoDivisionYes
        '
        Me.btnDoDivisionYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoDivisionYes.Location = New System.Drawing.Point(12, 135)
        Me.btnDoDivisionYes.Name = "btnDoDivisionYes"
        Me.btnDoDivisionYes.Size = New System.Drawing.Size(75, 30)
        Me.btnDoDivisionYes.TabIndex = 29
        Me.btnDoDivisionYes.Text = "Yes"
        Me.btnDoDivisionYes.UseVisualStyleBackColor = True
        Me.btnDoDivisionYes.Visible = False
        '
        'lblDoDivision
        '
        Me.lblDoDivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoDivision.Location = New System.Drawing.Point(174, 140)
        Me.lblDoDivision.Name = "lblDoDivision"
        Me.lblDoDivision.Size = New System.Drawing.Size(398, 23)
        Me.lblDoDivision.TabIndex = 28
        Me.lblDoDivision.Text = "Does the variable store the result of a division problem?"
        Me.lblDoDivision.Visible = False
        '
        'btnIntDivNo
        '
        Me.btnIntDivNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIntDivNo.Location = New System.Drawing.Point(93, 171)
        Me.btnIntDivNo.Name = "btnIntDivNo"
        Me.btnIntDivNo.Size = New System.Drawing.Size(75, 30)
        Me.btnIntDivNo.TabIndex = 33
        Me.btnIntDivNo.Text = "No"
        Me.btnIntDivNo.UseVisualStyleBackColor = True
        Me.btnIntDivNo.Visible = False
        '
        'btnIntDivYes
        '
        Me.btnIntDivYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIntDivYes.Location = New System.Drawing.Point(12, 171)
        Me.btnIntDivYes.Name = "btnIntDivYes"
        Me.btnIntDivYes.Size = New System.Drawing.Size(75, 30)
        Me.btnIntDivYes.TabIndex = 32
        Me.btnIntDivYes.Text = "Yes"
        Me.btnIntDivYes.UseVisualStyleBackColor = True
        Me.btnIntDivYes.Visible = False
        '
        'lblIntDiv
        '
        Me.lblIntDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntDiv.Location = New System.Drawing.Point(174, 176)
        Me.lblIntDiv.Name = "lblIntDiv"
        Me.lblIntDiv.Size = New System.Drawing.Size(398, 23)
        Me.lblIntDiv.TabIndex = 31
        Me.lblIntDiv.Text = "Is it integer division?"
        Me.lblIntDiv.Visible = False
        '
        'btnStoreDecimalNo
        '
        Me.btnStoreDecimalNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStoreDecimalNo.Location = New System.Drawing.Point(93, 171)
        Me.btnStoreDecimalNo.Name = "btnStoreDecimalNo"
        Me.btnStoreDecimalNo.Size = New System.Drawing.Size(75, 30)
        Me.btnStoreDecimalNo.TabIndex = 36
        Me.btnStoreDecimalNo.Text = "No"
        Me.btnStoreDecimalNo.UseVisualStyleBackColor = True
        Me.btnStoreDecimalNo.Visible = False
        '
        'btnStoreDecimalYes
        '
        Me.btnStoreDecimalYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStoreDecimalYes.Location = New System.Drawing.Point(12, 171)
        Me.btnStoreDecimalYes.Name = "btnStoreDecimalYes"
        Me.btnStoreDecimalYes.Size = New System.Drawing.Size(75, 30)
        Me.btnStoreDecimalYes.TabIndex = 35
        Me.btnStoreDecimalYes.Text = "Yes"
        Me.btnStoreDecimalYes.UseVisualStyleBackColor = True
        Me.btnStoreDecimalYes.Visible = False
        '
        'lblStoreDecimal
        '
        Me.lblStoreDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreDecimal.Location = New System.Drawing.Point(174, 176)
        Me.lblStoreDecimal.Name = "lblStoreDecimal"
        Me.lblStoreDecimal.Size = New System.Drawing.Size(398, 23)
        Me.lblStoreDecimal.TabIndex = 34
        Me.lblStoreDecimal.Text = "Does the variable store a number with a decimal?"
        Me.lblStoreDecimal.Visible = False
        '
        'btnHowLargeShort
        '
        Me.btnHowLargeShort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHowLargeShort.Location = New System.Drawing.Point(92, 209)
        Me.btnHowLargeShort.Name = "btnHowLargeShort"
        Me.btnHowLargeShort.Size = New System.Drawing.Size(85, 30)
        Me.btnHowLargeShort.TabIndex = 39
        Me.btnHowLargeShort.Text = "<= 32767"
        Me.btnHowLargeShort.UseVisualStyleBackColor = True
        Me.btnHowLargeShort.Visible = False
        '
        'btnHowLargeByte
        '
        Me.btnHowLargeByte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHowLargeByte.Location = New System.Drawing.Point(11, 209)
        Me.btnHowLargeByte.Name = "btnHowLargeByte"
        Me.btnHowLargeByte.Size = New System.Drawing.Size(75, 30)
        Me.btnHowLargeByte.TabIndex = 38
        Me.btnHowLargeByte.Text = "<= 255"
        Me.btnHowLargeByte.UseVisualStyleBackColor = True
        Me.btnHowLargeByte.Visible = False
        '
        'lblHowLarge
        '
        Me.lblHowLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowLarge.Location = New System.Drawing.Point(274, 214)
        Me.lblHowLarge.Name = "lblHowLarge"
        Me.lblHowLarge.Size = New System.Drawing.Size(231, 23)
        Me.lblHowLarge.TabIndex = 37
        Me.lblHowLarge.Text = "How large is the number?"
        Me.lblHowLarge.Visible = False
        '
        'btnHowLargeIntegerOrLong
        '
        Me.btnHowLargeIntegerOrLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHowLargeIntegerOrLong.Location = New System.Drawing.Point(183, 209)
        Me.btnHowLargeIntegerOrLong.Name = "btnHowLargeIntegerOrLong"
        Me.btnHowLargeIntegerOrLong.Size = New System.Drawing.Size(85, 30)
        Me.btnHowLargeIntegerOrLong.TabIndex = 40
        Me.btnHowLargeIntegerOrLong.Text = ">= 32768"
        Me.btnHowLargeIntegerOrLong.UseVisualStyleBackColor = True
        Me.btnHowLargeIntegerOrLong.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(592, 491)
        Me.ShapeContainer1.TabIndex = 41
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 5
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 31
        Me.LineShape1.X2 = 562
        Me.LineShape1.Y1 = 260
        Me.LineShape1.Y2 = 260
        '
        'frmSelectDataType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 491)
        Me.Controls.Add(Me.btnHowLargeIntegerOrLong)
        Me.Controls.Add(Me.btnHowLargeShort)
        Me.Controls.Add(Me.btnHowLargeByte)
        Me.Controls.Add(Me.lblHowLarge)
        Me.Controls.Add(Me.btnStoreDecimalNo)
        Me.Controls.Add(Me.btnStoreDecimalYes)
        Me.Controls.Add(Me.lblStoreDecimal)
        Me.Controls.Add(Me.btnIntDivNo)
        Me.Controls.Add(Me.btnIntDivYes)
        Me.Controls.Add(Me.lblIntDiv)
        Me.Controls.Add(Me.btnDoDivisionNo)
        Me.Controls.Add(Me.btnDoDivisionYes)
        Me.Controls.Add(Me.lblDoDivision)
        Me.Controls.Add(Me.btnStoreCurrencyNo)
        Me.Controls.Add(Me.btnStoreCurrencyYes)
        Me.Controls.Add(Me.lblStoreCurrency)
        Me.Controls.Add(Me.btnMathNo)
        Me.Controls.Add(Me.btnMathYes)
        Me.Controls.Add(Me.lblMath)
        Me.Controls.Add(Me.btnTrueOrFalseNo)
        Me.Controls.Add(Me.btnTrueOrFalseYes)
        Me.Controls.Add(Me.lblTrueOrFalse)
        Me.Controls.Add(Me.btnDateOrTimeNo)
        Me.Controls.Add(Me.btnDateOrTimeYes)
        Me.Controls.Add(Me.lblDateOrTime)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnOnlyDigitsNo)
        Me.Controls.Add(Me.btnOnlyDigitsYes)
        Me.Controls.Add(Me.lblOnlyDigits)
        Me.Controls.Add(Me.rtbRange)
        Me.Controls.Add(Me.lblBoolean)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblDouble)
        Me.Controls.Add(Me.lblSingle)
        Me.Controls.Add(Me.lblDecimal)
        Me.Controls.Add(Me.lblString)
        Me.Controls.Add(Me.lblLong)
        Me.Controls.Add(Me.lblInteger)
        Me.Controls.Add(Me.lblShort)
        Me.Controls.Add(Me.lblByte)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectDataType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Data Type"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblByte As System.Windows.Forms.Label
    Friend WithEvents lblShort As System.Windows.Forms.Label
    Friend WithEvents lblInteger As System.Windows.Forms.Label
    Friend WithEvents lblLong As System.Windows.Forms.Label
    Friend WithEvents lblString As System.Windows.Forms.Label
    Friend WithEvents lblDecimal As System.Windows.Forms.Label
    Friend WithEvents lblSingle As System.Windows.Forms.Label
    Friend WithEvents lblDouble As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblBoolean As System.Windows.Forms.Label
    Friend WithEvents rtbRange As System.Windows.Forms.RichTextBox
    Friend WithEvents lblOnlyDigits As System.Windows.Forms.Label
    Friend WithEvents btnOnlyDigitsYes As System.Windows.Forms.Button
    Friend WithEvents btnOnlyDigitsNo As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDateOrTimeNo As System.Windows.Forms.Button
    Friend WithEvents btnDateOrTimeYes As System.Windows.Forms.Button
    Friend WithEvents lblDateOrTime As System.Windows.Forms.Label
    Friend WithEvents ttpRange As System.Windows.Forms.ToolTip
    Friend WithEvents btnTrueOrFalseNo As System.Windows.Forms.Button
    Friend WithEvents btnTrueOrFalseYes As System.Windows.Forms.Button
    Friend WithEvents lblTrueOrFalse As System.Windows.Forms.Label
    Friend WithEvents btnMathNo As System.Windows.Forms.Button
    Friend WithEvents btnMathYes As System.Windows.Forms.Button
    Friend WithEvents lblMath As System.Windows.Forms.Label
    Friend WithEvents btnStoreCurrencyNo As System.Windows.Forms.Button
    Friend WithEvents btnStoreCurrencyYes As System.Windows.Forms.Button
    Friend WithEvents lblStoreCurrency As System.Windows.Forms.Label
    Friend WithEvents btnDoDivisionNo As System.Windows.Forms.Button
    Friend WithEvents btnDoDivisionYes As System.Windows.Forms.Button
    Friend WithEvents lblDoDivision As System.Windows.Forms.Label
    Friend WithEvents btnIntDivNo As System.Windows.Forms.Button
    Friend WithEvents btnIntDivYes As System.Windows.Forms.Button
    Friend WithEvents lblIntDiv As System.Windows.Forms.Label
    Friend WithEvents btnStoreDecimalNo As System.Windows.Forms.Button
    Friend WithEvents btnStoreDecimalYes As System.Windows.Forms.Button
    Friend WithEvents lblStoreDecimal As System.Windows.Forms.Label
    Friend WithEvents btnHowLargeShort As System.Windows.Forms.Button
    Friend WithEvents btnHowLargeByte As System.Windows.Forms.Button
    Friend WithEvents lblHowLarge As System.Windows.Forms.Label
    Friend WithEvents btnHowLargeIntegerOrLong As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
