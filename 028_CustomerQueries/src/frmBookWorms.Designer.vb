<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBookWorms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBookWorms))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.bdnCustomers = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OutdoorsToolStrip = New System.Windows.Forms.ToolStrip
        Me.OutdoorsToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Self_HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PreferredToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PayableToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CurrentToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.TexasToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.TblbdsCustomer = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersDataSet = New CustomerQueries.CustomersDataSet1
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SinceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreferredDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AcctBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterestsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblCustomersTableAdapter = New CustomerQueries.CustomersDataSet1TableAdapters.tblCustomersTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bdnCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bdnCustomers.SuspendLayout()
        Me.OutdoorsToolStrip.SuspendLayout()
        CType(Me.TblbdsCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        ' Under Mono a grid that shows its new-row line hides the rows filled in Load.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.CustNumDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.SinceDataGridViewTextBoxColumn, Me.LastDataGridViewTextBoxColumn, Me.PreferredDataGridViewCheckBoxColumn, Me.AcctBalanceDataGridViewTextBoxColumn, Me.InterestsDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblbdsCustomer
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(0, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(814, 218)
        Me.DataGridView1.TabIndex = 0
        '
        'bdnCustomers
        '
        Me.bdnCustomers.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bdnCustomers.BindingSource = Me.TblbdsCustomer
        Me.bdnCustomers.CountItem = Me.BindingNavigatorCountItem
        Me.bdnCustomers.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bdnCustomers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.bdnCustomers.Location = New System.Drawing.Point(0, 0)
        Me.bdnCustomers.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bdnCustomers.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bdnCustomers.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bdnCustomers.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bdnCustomers.Name = "bdnCustomers"
        Me.bdnCustomers.PositionItem = Me.BindingNavigatorPositionItem
        Me.bdnCustomers.Size = New System.Drawing.Size(814, 25)
        Me.bdnCustomers.TabIndex = 1
        Me.bdnCustomers.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'OutdoorsToolStrip
        '
        Me.OutdoorsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.OutdoorsToolStripButton, Me.Self_HelpToolStripButton, Me.PreferredToolStripButton, Me.PayableToolStripButton, Me.CurrentToolStripButton, Me.TexasToolStripButton})
        Me.OutdoorsToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.OutdoorsToolStrip.Name = "OutdoorsToolStrip"
        Me.OutdoorsToolStrip.Size = New System.Drawing.Size(814, 25)
        Me.OutdoorsToolStrip.TabIndex = 2
        Me.OutdoorsToolStrip.Text = "OutdoorsToolStrip"
        '
        'OutdoorsToolStripButton
        '
        Me.OutdoorsToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OutdoorsToolStripButton.Name = "OutdoorsToolStripButton"
        Me.OutdoorsToolStripButton.Size = New System.Drawing.Size(56, 22)
        Me.OutdoorsToolStripButton.Text = "Outdoors"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "All"
        '
        'Self_HelpToolStripButton
        '
        Me.Self_HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Self_HelpToolStripButton.Name = "Self_HelpToolStripButton"
        Me.Self_HelpToolStripButton.Size = New System.Drawing.Size(56, 22)
        Me.Self_HelpToolStripButton.Text = "Self_Help"
        '
        'PreferredToolStripButton
        '
        Me.PreferredToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PreferredToolStripButton.Name = "PreferredToolStripButton"
        Me.PreferredToolStripButton.Size = New System.Drawing.Size(57, 22)
        Me.PreferredToolStripButton.Text = "Preferred"
        '
        'PayableToolStripButton
        '
        Me.PayableToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PayableToolStripButton.Name = "PayableToolStripButton"
        Me.PayableToolStripButton.Size = New System.Drawing.Size(49, 22)
        Me.PayableToolStripButton.Text = "Payable"
        '
        'CurrentToolStripButton
        '
        Me.CurrentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CurrentToolStripButton.Name = "CurrentToolStripButton"
        Me.CurrentToolStripButton.Size = New System.Drawing.Size(48, 22)
        Me.CurrentToolStripButton.Text = "Current"
        '
        'TexasToolStripButton
        '
        Me.TexasToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TexasToolStripButton.Name = "TexasToolStripButton"
        Me.TexasToolStripButton.Size = New System.Drawing.Size(40, 22)
        Me.TexasToolStripButton.Text = "Texas"
        '
        'TblbdsCustomer
        '
        Me.TblbdsCustomer.DataMember = "tblCustomers"
        Me.TblbdsCustomer.DataSource = Me.CustomersDataSet
        '
        'CustomersDataSet
        '
        Me.CustomersDataSet.DataSetName = "CustomersDataSet1"
        Me.CustomersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        '
        'CustNumDataGridViewTextBoxColumn
        '
        Me.CustNumDataGridViewTextBoxColumn.DataPropertyName = "CustNum"
        Me.CustNumDataGridViewTextBoxColumn.HeaderText = "CustNum"
        Me.CustNumDataGridViewTextBoxColumn.Name = "CustNumDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        Me.ZipDataGridViewTextBoxColumn.HeaderText = "Zip"
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        '
        'SinceDataGridViewTextBoxColumn
        '
        Me.SinceDataGridViewTextBoxColumn.DataPropertyName = "Since"
        Me.SinceDataGridViewTextBoxColumn.HeaderText = "Since"
        Me.SinceDataGridViewTextBoxColumn.Name = "SinceDataGridViewTextBoxColumn"
        '
        'LastDataGridViewTextBoxColumn
        '
        Me.LastDataGridViewTextBoxColumn.DataPropertyName = "Last"
        Me.LastDataGridViewTextBoxColumn.HeaderText = "Last"
        Me.LastDataGridViewTextBoxColumn.Name = "LastDataGridViewTextBoxColumn"
        '
        'PreferredDataGridViewCheckBoxColumn
        '
        Me.PreferredDataGridViewCheckBoxColumn.DataPropertyName = "Preferred"
        Me.PreferredDataGridViewCheckBoxColumn.HeaderText = "Preferred"
        Me.PreferredDataGridViewCheckBoxColumn.Name = "PreferredDataGridViewCheckBoxColumn"
        '
        'AcctBalanceDataGridViewTextBoxColumn
        '
        Me.AcctBalanceDataGridViewTextBoxColumn.DataPropertyName = "AcctBalance"
        Me.AcctBalanceDataGridViewTextBoxColumn.HeaderText = "AcctBalance"
        Me.AcctBalanceDataGridViewTextBoxColumn.Name = "AcctBalanceDataGridViewTextBoxColumn"
        '
        'InterestsDataGridViewTextBoxColumn
        '
        Me.InterestsDataGridViewTextBoxColumn.DataPropertyName = "Interests"
        Me.InterestsDataGridViewTextBoxColumn.HeaderText = "Interests"
        Me.InterestsDataGridViewTextBoxColumn.Name = "InterestsDataGridViewTextBoxColumn"
        '
        'TblCustomersTableAdapter
        '
        Me.TblCustomersTableAdapter.ClearBeforeFill = True
        '
        'frmBookWorms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 266)
        Me.Controls.Add(Me.OutdoorsToolStrip)
        Me.Controls.Add(Me.bdnCustomers)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBookWorms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Book Worms -- Online Bookstore"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bdnCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bdnCustomers.ResumeLayout(False)
        Me.bdnCustomers.PerformLayout()
        Me.OutdoorsToolStrip.ResumeLayout(False)
        Me.OutdoorsToolStrip.PerformLayout()
        CType(Me.TblbdsCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CustomersDataSet As CustomerQueries.CustomersDataSet1
    Friend WithEvents TblbdsCustomer As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomersTableAdapter As CustomerQueries.CustomersDataSet1TableAdapters.tblCustomersTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreferredDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AcctBalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterestsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bdnCustomers As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OutdoorsToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OutdoorsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Self_HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreferredToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PayableToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CurrentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TexasToolStripButton As System.Windows.Forms.ToolStripButton

End Class
