'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class necDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableNEC As NECDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "necDataSet"
        Me.tableNEC = New NECDataTable()
        MyBase.Tables.Add(Me.tableNEC)
    End Sub
    
    Public ReadOnly Property NEC() As NECDataTable
        Get
            Return Me.tableNEC
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NECDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("NEC")
            Me.Columns.Add("ID", GetType(Integer))
            For Each columnName As String In New String() {"Last", "First", "Area", "Address", "City", "State", "Zip", "Phone", "Experience", "Degree", "License", "SSN", "Spouse"}
                Me.Columns.Add(columnName, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace necDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and command used to retrieve the NEC table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class NECTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overloads Overridable Function Fill(ByVal dataTable As necDataSet.NECDataTable) As Integer
            Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection(Global.DatabaseTutorial.My.MySettings.Default.necConnectionString)
            Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT ID, Last, First, Area, Address, City, State, Zip, Phone, Experience, Degree, License, SSN, Spouse FROM NEC", connection)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
