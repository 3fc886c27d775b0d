' Stand-in for SQL Server Compact (.sdf files), which is not to be had on Linux: the
' System.Data.SqlServerCe classes and members that the program calls, handing the SQL to SQLite
' through Microsoft.Data.Sqlite like the OleDb stand-in. Each .sdf file is an SQLite file.
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits SqliteConnection

        Public Sub New(ByVal connectionString As String)
            MyBase.New(OleDb.OleDbConnection.SqliteConnectionString(connectionString))
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As SqlCeConnection)
            MyBase.New(cmdText, connection)
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits SqliteParameter
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
