Imports System.Configuration
Imports System.Data.Common

''' <summary>
''' The three phrase tables of the dictionary, each with the columns ID, 詞句 and 編碼.
''' </summary>
Public Class 狂龍自訂詞庫DataSet
    Inherits DataSet

    ''' <summary>
    ''' Each table is created with its dataset, and its name is the same database table name that
    ''' the matching adapter below reads and writes.
    ''' </summary>
    Public ReadOnly Property 二字詞 As New 詞庫DataTable("二字詞")
    Public ReadOnly Property 三四字詞 As New 詞庫DataTable("三四字詞")
    Public ReadOnly Property 五至九字詞 As New 詞庫DataTable("五至九字詞")

    Public Sub New()
        Tables.AddRange({二字詞, 三四字詞, 五至九字詞})
    End Sub

    Public Class 詞庫DataTable
        Inherits DataTable

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            ' Columns.Add returns the column it creates, so ID is added and made the primary key
            ' in one step; adding a row whose ID is already present raises a constraint error, and
            ' Fill merges rows by ID when the table is not cleared first.
            PrimaryKey = {Columns.Add("ID", GetType(Integer))}
            Columns.Add("詞句", GetType(String))
            Columns.Add("編碼", GetType(String))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>The ID that a new row takes: the largest ID plus one, or 1 in an empty table.</summary>
        Public ReadOnly Property NextID As Integer
            Get
                ' Over an empty table Max(ID) gives DBNull, and Val reads its text as 0; with IDs
                ' 1, 3 and 9 the result is 10, so gaps below the largest ID are never reused.
                Return Val(Compute("Max(ID)", "").ToString) + 1
            End Get
        End Property
    End Class
End Class

Namespace 狂龍自訂詞庫DataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one phrase table of the database that the connection setting
    ''' 狂龍自訂詞庫ConnectionString in App.config names, through that setting's provider.
    ''' </summary>
    Public MustInherit Class 詞庫TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Set only by the subclass constructors and pasted into the SQL inside brackets, so it
        ''' must be one of the three fixed table names.
        ''' </summary>
        Private ReadOnly TableName As String
        ''' <summary>
        ''' When False, Fill keeps the rows already loaded and refreshes those whose ID comes back
        ''' again.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String)
            Me.TableName = tableName
        End Sub

        Private Shared Function Setting() As ConnectionStringSettings
            Return ConfigurationManager.ConnectionStrings("狂龍自訂詞庫ConnectionString")
        End Function

        Private Shared Function Factory() As DbProviderFactory
            Return DbProviderFactories.GetFactory(Setting().ProviderName)
        End Function

        ''' <summary>
        ''' Each command gets its own new, unopened connection, which the caller opens and disposes;
        ''' parameters are unnamed and added in order, so they fill the positional ? markers from
        ''' left to right.
        ''' </summary>
        Private Shared Function CreateCommand(ByVal factory As DbProviderFactory, ByVal sql As String, ByVal ParamArray values() As Object) As DbCommand
            Dim command = factory.CreateCommand()
            command.Connection = factory.CreateConnection()
            command.Connection.ConnectionString = Setting().ConnectionString
            command.CommandText = sql
            For Each value In values
                Dim parameter = command.CreateParameter()
                parameter.Value = value
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        Private Function CreateAdapter() As DbDataAdapter
            Dim provider = Factory()
            Dim adapter = provider.CreateDataAdapter()
            adapter.SelectCommand = CreateCommand(provider, "SELECT ID, 詞句, 編碼 FROM [" & TableName & "] ORDER BY ID")
            ' The command builder generates the insert, update and delete commands from the select
            ' when Update runs, and needs ID in the select to find rows; without it Update fails
            ' on any changed row.
            Dim builder = provider.CreateCommandBuilder()
            builder.DataAdapter = adapter
            Return adapter
        End Function

        Private Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            ' Disposing both the command and its connection here closes the connection even when
            ' the statement throws.
            Using command = CreateCommand(Factory(), sql, values), connection = command.Connection
                connection.Open()
                ' Returns the affected row count, for example 0 when Delete names an ID that is
                ' not stored.
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then
                ' Clear drops rows without marking them deleted, so a later Update does not remove
                ' them from the database.
                dataTable.Clear()
            End If
            ' The adapter opens and closes the still-closed connection itself; the result is the
            ' number of rows loaded.
            Return CreateAdapter().Fill(dataTable)
        End Function

        Public Function Insert(ByVal ID As Integer, ByVal 詞句 As String, ByVal 編碼 As String) As Integer
            ' Writes straight to the database; a loaded DataTable does not see the row until the
            ' next Fill.
            Return Execute("INSERT INTO [" & TableName & "] (ID, 詞句, 編碼) VALUES (?, ?, ?)", ID, 詞句, 編碼)
        End Function

        Public Function Delete(ByVal ID As Integer) As Integer
            Return Execute("DELETE FROM [" & TableName & "] WHERE ID = ?", ID)
        End Function

        ''' <summary>Writes the table's added, changed and deleted rows back to the database.</summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Issues one command per added, changed or deleted row, then accepts those changes in
            ' the table.
            Return CreateAdapter().Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' The subclasses only fix which table the shared adapter code works on.
    ''' </summary>
    Public Class 二字詞TableAdapter
        Inherits 詞庫TableAdapter

        Public Sub New()
            MyBase.New("二字詞")
        End Sub
    End Class

    Public Class 三四字詞TableAdapter
        Inherits 詞庫TableAdapter

        Public Sub New()
            MyBase.New("三四字詞")
        End Sub
    End Class

    Public Class 五至九字詞TableAdapter
        Inherits 詞庫TableAdapter

        Public Sub New()
            MyBase.New("五至九字詞")
        End Sub
    End Class
End Namespace
