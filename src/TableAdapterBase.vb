Imports System.ComponentModel
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' The shared base of the table adapters of MainDataSet and DataSet1: it fills a data table from
''' the SQLite database named by My.Settings.Database_File, and writes a table's added, changed and
''' deleted rows back to the stored table behind it, keyed by its key column.
''' </summary>
Public Class TableAdapterBase
    Inherits Component

    Private ReadOnly _selectSql As String
    Private ReadOnly _storedTable As String
    Private ReadOnly _keyColumn As String

    ''' <param name="dataTableName">The data set's table that UpdateAll hands to this adapter.</param>
    ''' <param name="selectSql">The query behind Fill.</param>
    ''' <param name="storedTable">The stored table that Update writes to, if any.</param>
    Protected Sub New(ByVal dataTableName As String, ByVal selectSql As String, Optional ByVal storedTable As String = Nothing, Optional ByVal keyColumn As String = Nothing)
        Me.DataTableName = dataTableName
        _selectSql = selectSql
        _storedTable = storedTable
        _keyColumn = keyColumn
    End Sub

    Public Property ClearBeforeFill As Boolean = True

    Friend ReadOnly Property DataTableName As String

    ''' <summary>The full path of the database file; a relative setting is taken beside the program.</summary>
    Public Shared ReadOnly Property DatabasePath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, My.Settings.Database_File)
        End Get
    End Property

    ''' <summary>Opens the database, making it from the shipped script when the file is missing.</summary>
    Public Shared Function OpenConnection() As SqliteConnection
        Dim isNew As Boolean = Not File.Exists(DatabasePath)
        Dim connection As New SqliteConnection("Data Source=" & DatabasePath)
        connection.Open()
        If isNew Then
            Using script As New StreamReader(GetType(TableAdapterBase).Assembly.GetManifestResourceStream("Restaurant_Master_Pro.Database.sql"))
                Using command As New SqliteCommand(script.ReadToEnd(), connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End If
        Return connection
    End Function

    Private Shared Function NewCommand(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim command As New SqliteCommand(sql, connection)
        For i As Integer = 0 To values.Length - 1
            Dim value As Object = values(i)
            If TypeOf value Is ULong Then value = CLng(value)
            command.Parameters.AddWithValue("@p" & i, If(value, DBNull.Value))
        Next
        Return command
    End Function

    Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
        Return FillSql(dataTable, _selectSql)
    End Function

    ''' <summary>Fills the table from a query whose parameters are @p0, @p1, ... in order.</summary>
    Protected Function FillSql(ByVal dataTable As DataTable, ByVal sql As String, ParamArray values() As Object) As Integer
        BindingCompat.Attach()
        If ClearBeforeFill Then dataTable.Clear()
        Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = NewCommand(connection, sql, values)
            Using adapter As New SqliteDataAdapter(command)
                adapter.MissingSchemaAction = MissingSchemaAction.Ignore
                Dim count As Integer = adapter.Fill(dataTable)
                BindingCompat.Filled(dataTable)
                Return count
            End Using
        End Using
    End Function

    ''' <summary>Fills with the adapter's own query narrowed by a WHERE clause.</summary>
    Protected Function FillWhere(ByVal dataTable As DataTable, ByVal condition As String, ParamArray values() As Object) As Integer
        Return FillSql(dataTable, "SELECT * FROM (" & _selectSql & ") WHERE " & condition, values)
    End Function

    ''' <summary>Writes the table's changed rows to the stored table. An added row gets its database key.</summary>
    Public Overridable Function Update(ByVal dataTable As DataTable) As Integer
        BindingCompat.Updating(dataTable)
        Dim count As Integer = 0
        Dim changed() As DataRow = dataTable.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
        If changed.Length = 0 Then Return 0
        Using connection As SqliteConnection = OpenConnection()
            Dim stored As New List(Of String)
            Using info As New SqliteCommand("PRAGMA table_info(" & _storedTable & ")", connection), reader As SqliteDataReader = info.ExecuteReader()
                While reader.Read()
                    stored.Add(reader.GetString(1))
                End While
            End Using
            Dim key As DataColumn = dataTable.Columns(_keyColumn)
            Dim columns = (From column As DataColumn In dataTable.Columns
                           Where stored.Contains(column.ColumnName) AndAlso Not (column Is key AndAlso key.AutoIncrement)).ToList()
            For Each row As DataRow In changed
                Dim sql As String
                Dim values As New List(Of Object)
                Select Case row.RowState
                    Case DataRowState.Deleted
                        sql = "DELETE FROM " & _storedTable & " WHERE " & _keyColumn & " = @p0"
                        values.Add(row(key, DataRowVersion.Original))
                    Case DataRowState.Added
                        values.AddRange(columns.Select(Function(column) row(column)))
                        sql = "INSERT INTO " & _storedTable & If(columns.Count = 0, " DEFAULT VALUES",
                            " (" & String.Join(", ", columns.Select(Function(column) column.ColumnName)) & ") VALUES (" &
                            String.Join(", ", columns.Select(Function(column, i) "@p" & i)) & ")")
                    Case Else
                        values.AddRange(columns.Select(Function(column) row(column)))
                        values.Add(row(key, DataRowVersion.Original))
                        sql = "UPDATE " & _storedTable & " SET " & String.Join(", ", columns.Select(Function(column, i) column.ColumnName & " = @p" & i)) &
                            " WHERE " & _keyColumn & " = @p" & columns.Count
                End Select
                Using command As SqliteCommand = NewCommand(connection, sql, values.ToArray())
                    count += command.ExecuteNonQuery()
                End Using
                If row.RowState = DataRowState.Added AndAlso key.AutoIncrement Then
                    Using command As New SqliteCommand("SELECT last_insert_rowid()", connection)
                        Dim wasReadOnly As Boolean = key.ReadOnly
                        key.ReadOnly = False
                        row(key) = command.ExecuteScalar()
                        key.ReadOnly = wasReadOnly
                    End Using
                End If
                row.AcceptChanges()
            Next
        End Using
        Return count
    End Function
End Class

''' <summary>The shared base of the two data sets' TableAdapterManager classes.</summary>
Public Class TableAdapterManagerBase
    Inherits Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Public Property UpdateOrder As UpdateOrderOption

    Public Property BackupDataSetBeforeUpdate As Boolean

    Public Property Connection As IDbConnection

    ''' <summary>Updates the table of each adapter that is set, and returns the rows written.</summary>
    Protected Function UpdateTables(ByVal dataSet As DataSet, ParamArray adapters() As TableAdapterBase) As Integer
        Dim count As Integer = 0
        For Each adapter As TableAdapterBase In adapters
            If adapter IsNot Nothing Then count += adapter.Update(dataSet.Tables(adapter.DataTableName))
        Next
        Return count
    End Function
End Class

''' <summary>A data table whose columns are listed as "Name:Type" ("Name" alone is a String); a
''' trailing "*" marks the key that the database numbers.</summary>
Public Class SchemaTable
    Inherits DataTable

    Friend Const SalesTableColumns As String = "Sell_ID:Int64*, Sell_Pro_ID:Int64, Sell_Price:Decimal, Sell_Cus_Name, Sell_Cus_Info, " &
        "Sell_TAX:Decimal, Sell_Discount:Decimal, Sell_Inputer, Sell_Date:DateTime, Sell_Pro_Name, Sell_Pro_Code, Sell_Status, " &
        "Sell_Qty:Decimal, Sell_Inv_ID, Sell_Ist_Disc:Decimal, Sell_Totals:Decimal, Sell_Table_No, Sell_Pay_Method, Sell_Cus_Mob, " &
        "Sell_Edit_Valid, Sell_Dis_Percentage:Decimal"

    Public Sub New(ByVal name As String, ByVal columns As String)
        MyBase.New(name)
        AddColumns(Me, columns)
    End Sub

    Friend Sub InitVars()
    End Sub

    Public Shared Sub AddColumns(ByVal table As DataTable, ByVal columns As String)
        For Each spec As String In columns.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts() As String = spec.Trim().TrimEnd("*"c).Split(":"c)
            Dim column As DataColumn = table.Columns.Add(parts(0), If(parts.Length > 1, Type.GetType("System." & parts(1)), GetType(String)))
            If spec.EndsWith("*") Then
                column.AutoIncrement = True
                column.AutoIncrementSeed = -1
                column.AutoIncrementStep = -1
                table.PrimaryKey = {column}
            End If
        Next
    End Sub
End Class
