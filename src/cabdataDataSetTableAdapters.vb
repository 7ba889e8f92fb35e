Option Strict Off
Option Explicit On

Namespace cabdataDataSetTableAdapters

    '''<summary>
    '''What the table adapters share: a SQLite data adapter over one table of the database named by
    '''the cabdataConnectionString setting. The insert, update and delete commands are made from the
    '''columns of the typed table whose rows are written, with the table's key in the WHERE clause.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Named in every statement built here, inside square brackets but never as a parameter;
        ''' each subclass's constructor fixes it, e.g. "Job" for JobTableAdapter.
        ''' </summary>
        Private ReadOnly _tableName As String

        ''' <summary>
        ''' Built on first use by Adapter; its insert, update and delete commands stay Nothing until
        ''' the first Update that has rows.
        ''' </summary>
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Protected Sub New(ByVal tableName As String)
            MyBase.New
            Me._tableName = tableName
        End Sub

        ''' <summary>
        ''' When True, Fill empties the typed table first, so rows since removed from the database
        ''' do not linger; when False, the fetched rows are added to what the table already holds.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        ''' <summary>
        ''' Creates the adapter once, with a SELECT of every column and a connection of its own,
        ''' which Fill opens and closes as needed; writes go through the caller's transaction
        ''' instead.
        ''' </summary>
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection(Global.CabBookings.My.MySettings.Default.cabdataConnectionString)
                    Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [" & Me._tableName & "]", connection)
                    ' Without this, Update would mark each written row Unchanged at once, so a
                    ' later failure and rollback in UpdateAll would leave rows that look stored
                    ' but are not.
                    Me._adapter.AcceptChangesDuringUpdate = False
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Returns the count the adapter's Fill reports for rows added or refreshed.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        '''<summary>
        '''Writes the changes of the given rows inside the transaction. The rows keep their changes
        '''until the caller accepts them.
        '''</summary>
        Friend Function Update(ByVal dataRows() As Global.System.Data.DataRow, ByVal transaction As Global.Mono.Data.Sqlite.SqliteTransaction) As Integer
            ' With no rows nothing is built or run, so a table that never has changes needs no
            ' primary key and no commands.
            If (dataRows.Length = 0) Then
                Return 0
            End If
            ' The commands are built once, from the first written rows' table, and reused on every
            ' later call, so later rows must come from a table with the same columns in the same
            ' order.
            If (Me.Adapter.InsertCommand Is Nothing) Then
                Me.InitCommands(dataRows(0).Table)
            End If
            ' UpdateAll opens a new connection and transaction on every call, so all three
            ' commands are repointed each time rather than kept on an earlier, closed one.
            For Each command As Global.Mono.Data.Sqlite.SqliteCommand In New Global.Mono.Data.Sqlite.SqliteCommand() {Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                command.Connection = transaction.Connection
                command.Transaction = transaction
            Next
            ' The adapter runs the insert, update or delete command matching each row's RowState
            ' and returns how many rows it wrote.
            Return Me.Adapter.Update(dataRows)
        End Function

        Private Sub InitCommands(ByVal table As Global.System.Data.DataTable)
            ' An AutoNumber column is given its value by the database, so it is never written.
            Dim columns() As Global.System.Data.DataColumn = table.Columns.Cast(Of Global.System.Data.DataColumn)().Where(Function(c) Not c.AutoIncrement).ToArray()
            ' Bracketing lets column names with spaces or reserved words still parse.
            Dim names() As String = columns.Select(Function(c) "[" & c.ColumnName & "]").ToArray()
            ' The index counts the columns left after the AutoNumber filter, so @p0, @p1 and so on
            ' match the numbering NewCommand gives the same array.
            Dim values() As String = columns.Select(Function(c, i) "@p" & i).ToArray()
            ' The table must have a primary key; only its first column is matched in the WHERE
            ' clause.
            Dim key As Global.System.Data.DataColumn = table.PrimaryKey(0)
            ' The key is compared with the row's original value, so an edit that changes the key
            ' itself, such as a new ID, still finds the stored row.
            Dim where As String = " WHERE [" & key.ColumnName & "] = @Original_key"
            ' For a table Customers whose written columns were CustomerID and CompanyName, this
            ' gives INSERT INTO [Customers] ([CustomerID], [CompanyName]) VALUES (@p0, @p1).
            Me.Adapter.InsertCommand = NewCommand("INSERT INTO [" & Me._tableName & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")", columns, Nothing)
            ' In the same example: UPDATE [Customers] SET [CustomerID] = @p0, [CompanyName] = @p1
            ' WHERE [CustomerID] = @Original_key, so every written column is rewritten, changed or
            ' not.
            Me.Adapter.UpdateCommand = NewCommand("UPDATE [" & Me._tableName & "] SET " & String.Join(", ", names.Zip(values, Function(n, v) n & " = " & v)) & where, columns, key)
            ' A delete needs only the key, so it gets no value parameters.
            Me.Adapter.DeleteCommand = NewCommand("DELETE FROM [" & Me._tableName & "]" & where, New Global.System.Data.DataColumn() {}, key)
        End Sub

        ''' <summary>
        ''' The command has no connection yet; Update attaches one with its transaction. Value
        ''' parameters read each row's current values and the key parameter its original one.
        ''' </summary>
        Private Shared Function NewCommand(ByVal sql As String, ByVal columns() As Global.System.Data.DataColumn, ByVal key As Global.System.Data.DataColumn) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(sql)
            For i As Integer = 0 To columns.Length - 1
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.ParameterName = "@p" & i, .SourceColumn = columns(i).ColumnName})
            Next
            ' The insert passes Nothing because it has no WHERE clause.
            If (Not (key) Is Nothing) Then
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.ParameterName = "@Original_key", .SourceColumn = key.ColumnName, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            End If
            Return command
        End Function
    End Class

    Partial Public Class CompanyInfoTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("CompanyInfo")
        End Sub
    End Class

    Partial Public Class CustomersTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Customers")
        End Sub

        Public Overridable Function FillBy(ByVal dataTable As cabdataDataSet.CustomersDataTable) As Integer
            Return Me.Fill(dataTable)
        End Function
    End Class

    Partial Public Class EmployeesTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Employees")
        End Sub
    End Class

    Partial Public Class JobTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Job")
        End Sub
    End Class

    '''<summary>
    '''The ID and login tables have no adapter in this program; these types only name the
    '''manager's properties for them.
    '''</summary>
    Partial Public Class IDTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class loginTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Writes every change of the data set's tables to the database in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Chooses only whether added or modified rows are written first; deleted rows always come
        ''' last.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' Left unset it is InsertUpdateDelete, the enum's zero value.
        ''' </summary>
        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        ''' <summary>
        ''' UpdateAll calls all four of these adapters whenever the data set has changes, even for
        ''' tables with no changed rows, so each must be set first.
        ''' </summary>
        Public Property CompanyInfoTableAdapter() As CompanyInfoTableAdapter

        Public Property CustomersTableAdapter() As CustomersTableAdapter

        Public Property EmployeesTableAdapter() As EmployeesTableAdapter

        Public Property JobTableAdapter() As JobTableAdapter

        Public Property IDTableAdapter() As IDTableAdapter

        Public Property loginTableAdapter() As loginTableAdapter

        '''<summary>
        '''Inserts and updates go parents first, so new customers and employees are stored before
        '''the jobs that name them; deletes go children first, so deleted jobs go before the
        '''customers or employees they name. On an error nothing is stored, the rows keep their
        '''changes and the error is thrown on.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As cabdataDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With no changes no connection is opened and 0 is returned.
            If (dataSet.HasChanges = False) Then
                Return 0
            End If
            ' The two arrays are paired by index and listed parents first, Job last; reordering
            ' one without the other would send rows to the wrong adapter.
            Dim adapters() As SqliteTableAdapter = {Me.CompanyInfoTableAdapter, Me.CustomersTableAdapter, Me.EmployeesTableAdapter, Me.JobTableAdapter}
            Dim tables() As Global.System.Data.DataTable = {dataSet.CompanyInfo, dataSet.Customers, dataSet.Employees, dataSet.Job}
            ' Added rows go before modified ones unless UpdateOrder is UpdateInsertDelete, which
            ' reverses these two.
            Dim states() As Global.System.Data.DataViewRowState = {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                Global.System.Array.Reverse(states)
            End If
            Dim allChangedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim result As Integer = 0
            ' A connection only for this write, closed by Using whether the transaction commits or
            ' not.
            Using workConnection As New Global.Mono.Data.Sqlite.SqliteConnection(Global.CabBookings.My.MySettings.Default.cabdataConnectionString)
                workConnection.Open()
                Dim workTransaction As Global.Mono.Data.Sqlite.SqliteTransaction = workConnection.BeginTransaction()
                Try
                    ' With the default order this writes the added rows of CompanyInfo, Customers,
                    ' Employees, then Job, and then the modified rows in the same table order.
                    For Each state As Global.System.Data.DataViewRowState In states
                        For i As Integer = 0 To adapters.Length - 1
                            result += Me.UpdateRows(adapters(i), tables(i), state, workTransaction, allChangedRows)
                        Next
                    Next
                    ' Walking the arrays backwards deletes Job rows first, then Employees,
                    ' Customers and CompanyInfo.
                    For i As Integer = adapters.Length - 1 To 0 Step -1
                        result += Me.UpdateRows(adapters(i), tables(i), Global.System.Data.DataViewRowState.Deleted, workTransaction, allChangedRows)
                    Next
                    workTransaction.Commit()
                Catch
                    ' Rollback undoes every table written so far in this call, not only the one
                    ' that failed.
                    workTransaction.Rollback()
                    Throw
                End Try
            End Using
            ' Reached only after the commit: added and modified rows become Unchanged and deleted
            ' rows leave the table.
            For Each row As Global.System.Data.DataRow In allChangedRows
                row.AcceptChanges()
            Next
            ' The sum of rows written across all tables and row states.
            Return result
        End Function

        Private Function UpdateRows(ByVal adapter As SqliteTableAdapter, ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState, ByVal transaction As Global.Mono.Data.Sqlite.SqliteTransaction, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Select with a row state returns only rows in that state; with Deleted it returns
            ' rows a plain Select skips.
            Dim rows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, state)
            ' Recording the rows here makes the ones accepted after the commit exactly the ones
            ' handed to the adapters.
            allChangedRows.AddRange(rows)
            Return adapter.Update(rows, transaction)
        End Function
    End Class
End Namespace
