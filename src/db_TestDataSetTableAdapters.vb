Namespace db_TestDataSetTableAdapters
    
    '''<summary>
    '''What the table adapters share: the connection from the program's setting, filling a table
    '''and writing its rows back.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class db_TestTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The SELECT that names the table's columns. FillAll runs it as it stands, and Update
        ''' hands it to the command builder, which derives the insert, update and delete statements
        ''' from it.
        ''' </summary>
        Private ReadOnly selectAllText As String
        
        ''' <summary>
        ''' Each subclass passes its own select-all text. ClearBeforeFill starts true, so by default
        ''' a fill replaces the table's rows instead of adding to them.
        ''' </summary>
        Protected Sub New(ByVal selectAllText As String)
            MyBase.New
            Me.selectAllText = selectAllText
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
        
        ''' <summary>
        ''' Each call builds a fresh, unopened connection from the named connection string. The
        ''' adapter opens and closes it within Fill or Update, and the Using blocks dispose of it.
        ''' </summary>
        Private Shared Function NewConnection() As Global.MySqlConnector.MySqlConnection
            Return New Global.MySqlConnector.MySqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("db_TestConnectionString").ConnectionString)
        End Function
        
        ''' <summary>
        ''' Runs commandText with the given parameters into dataTable and returns how many rows were
        ''' read. For example, FillByName1 with "Amy" against the four seeded people leaves two rows
        ''' when ClearBeforeFill is true. When it is false, the fetched rows go in beside the ones
        ''' already held.
        ''' </summary>
        Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal commandText As String, ByVal ParamArray parameters() As Global.MySqlConnector.MySqlParameter) As Integer
            Using connection As Global.MySqlConnector.MySqlConnection = NewConnection(), adapter As New Global.MySqlConnector.MySqlDataAdapter(commandText, connection)
                ' Each parameter fills the @ placeholder of the same name; FillAll passes none, so
                ' the array is empty.
                adapter.SelectCommand.Parameters.AddRange(parameters)
                If (Me.ClearBeforeFill = true) Then
                    dataTable.Clear
                End If
                Return adapter.Fill(dataTable)
            End Using
        End Function
        
        Protected Function FillAll(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, Me.selectAllText)
        End Function
        
        '''<summary>
        '''Inserts, updates or deletes each row as its state says; an added row takes the key that
        '''the database gives it.
        '''</summary>
        Friend Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The builder attaches to this adapter and generates insert, update and delete
            ' commands from selectAllText. The adapter then picks one of them for each row
            ' according to its RowState.
            Using connection As Global.MySqlConnector.MySqlConnection = NewConnection(), adapter As New Global.MySqlConnector.MySqlDataAdapter(Me.selectAllText, connection), builder As New Global.MySqlConnector.MySqlCommandBuilder(adapter)
                ' After each row's statement runs, TakeInsertedKey copies the generated key into
                ' the row before the adapter accepts the row's changes.
                AddHandler adapter.RowUpdated, AddressOf Me.TakeInsertedKey
                Return adapter.Update(dataRows)
            End Using
        End Function
        
        ''' <summary>
        ''' Acts only on inserts that raised no error. Every auto-increment column of the row's
        ''' table gets the id the database just generated. If the database assigned 3, the column
        ''' reads 3 afterwards, whatever value the table had given the new row.
        ''' </summary>
        Private Sub TakeInsertedKey(ByVal sender As Object, ByVal e As Global.MySqlConnector.MySqlRowUpdatedEventArgs)
            If ((e.StatementType = Global.System.Data.StatementType.Insert) AndAlso (e.Errors Is Nothing)) Then
                For Each column As Global.System.Data.DataColumn In e.Row.Table.Columns
                    If column.AutoIncrement Then
                        e.Row(column) = e.Command.LastInsertedId
                    End If
                Next
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Reads and writes the people (T_Test1).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class T_Test1TableAdapter
        Inherits db_TestTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT ID1, Name1, CityID FROM T_Test1")
        End Sub
        
        ''' <summary>
        ''' Returns the count of people read, which is every row of T_Test1.
        ''' </summary>
        Public Function Fill(ByVal dataTable As db_TestDataSet.T_Test1DataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function
        
        Public Function FillByName1(ByVal dataTable As db_TestDataSet.T_Test1DataTable, ByVal Name1 As String) As Integer
            Return Me.FillBy(dataTable, "SELECT ID1, Name1, CityID FROM T_Test1 WHERE Name1 = @Name1", New Global.MySqlConnector.MySqlParameter("@Name1", Name1))
        End Function
        
        Public Function FillByID1(ByVal dataTable As db_TestDataSet.T_Test1DataTable, ByVal ID1 As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT ID1, Name1, CityID FROM T_Test1 WHERE ID1 = @ID1", New Global.MySqlConnector.MySqlParameter("@ID1", ID1))
        End Function
        
        Public Function FillByCityName(ByVal dataTable As db_TestDataSet.T_Test1DataTable, ByVal CityName As String) As Integer
            ' The columns are qualified because both tables hold CityID. Only T_Test1's three
            ' columns are selected, so the result fits the people table.
            Return Me.FillBy(dataTable, "SELECT T_Test1.ID1, T_Test1.Name1, T_Test1.CityID FROM T_Test1 INNER JOIN T_Test2 ON T_Test1.CityID = T_Test2.CityID WHERE T_Test2.CityName = @CityName", New Global.MySqlConnector.MySqlParameter("@CityName", CityName))
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the cities (T_Test2).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class T_Test2TableAdapter
        Inherits db_TestTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT CityID, CityName FROM T_Test2")
        End Sub
        
        Public Function Fill(ByVal dataTable As db_TestDataSet.T_Test2DataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Writes the changes of a whole db_TestDataSet through the adapters that are set.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        ''' <summary>
        ''' Either adapter may be left Nothing, and UpdateAll then skips that table.
        ''' </summary>
        Public Property T_Test1TableAdapter() As T_Test1TableAdapter
        
        Public Property T_Test2TableAdapter() As T_Test2TableAdapter
        
        '''<summary>
        '''Inserts, then updates, then deletes, the cities before the people each time. A write that
        '''the database refuses throws.
        '''</summary>
        Public Function UpdateAll(ByVal dataSet As db_TestDataSet) As Integer
            Dim result As Integer = 0
            ' Three passes by row state: first the added rows of both tables, then the modified
            ' ones, then the deleted ones. Within each pass the cities go first, so an added city
            ' is in the database before an added person that refers to its CityID is inserted.
            For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                If (Not (Me.T_Test2TableAdapter) Is Nothing) Then
                    ' With no filter or sort, Select returns only the rows in that state, and an
                    ' empty array adds zero. Accepted rows become Unchanged, so a row inserted in
                    ' the first pass is not written again in the modified pass.
                    result = (result + Me.T_Test2TableAdapter.Update(dataSet.T_Test2.Select(Nothing, Nothing, state)))
                End If
                If (Not (Me.T_Test1TableAdapter) Is Nothing) Then
                    result = (result + Me.T_Test1TableAdapter.Update(dataSet.T_Test1.Select(Nothing, Nothing, state)))
                End If
            Next
            ' The sum of the rows affected across all three passes and both tables.
            Return result
        End Function
    End Class
End Namespace
