' Stand-in for Jet OLE DB (Microsoft Access .mdb files), which Mono does not implement: the
' System.Data.OleDb classes and members that the program calls, handing the SQL to SQLite
' through Microsoft.Data.Sqlite. Each .mdb file named by a connection string is an SQLite file.
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits SqliteConnection

        Public Sub New(ByVal connectionString As String)
            MyBase.New(SqliteConnectionString(connectionString))
        End Sub

        ''' <summary>
        ''' Keeps only the Data Source of the connection string. |DataDirectory| is AppDomain's
        ''' "DataDirectory" data, else the program's folder; the file must exist, as with Jet.
        ''' </summary>
        Friend Shared Function SqliteConnectionString(ByVal connectionString As String) As String
            Dim settings As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim folder As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
            Dim file As String = CStr(settings("Data Source")).Replace("|DataDirectory|", "").TrimStart("\"c).Replace("\"c, "/"c)
            Return New SqliteConnectionStringBuilder With {.DataSource = IO.Path.Combine(folder, file), .Mode = SqliteOpenMode.ReadWrite}.ToString
        End Function

        Public Overrides Function CreateCommand() As SqliteCommand
            Return New OleDbCommand(Nothing, Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As SqliteConnection)
            MyBase.New(cmdText, connection)
        End Sub

        Public Overrides Function CreateParameter() As SqliteParameter
            Return New OleDbParameter
        End Function
    End Class

    ''' <summary>
    ''' Keeps the SourceVersion that SqliteParameter ignores, so that a WHERE clause compares the
    ''' original values; a Size of 0 means no limit, as in OLE DB.
    ''' </summary>
    Public Class OleDbParameter
        Inherits SqliteParameter

        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Overrides Property Size As Integer
            Get
                Return MyBase.Size
            End Get
            Set(ByVal value As Integer)
                MyBase.Size = If(value = 0, -1, value)
            End Set
        End Property
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Friend Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ''' <summary>
    ''' Makes the adapter's INSERT, UPDATE and DELETE commands from its SELECT while it updates.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overloads Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overloads Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        ' DbCommandBuilder calls this for the adapter it leaves, then for the one it joins.
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler DirectCast(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler DirectCast(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class

End Namespace
