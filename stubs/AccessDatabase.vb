' Stand-in for the Microsoft Access (Jet) database engine, which can't be had on Mono. It runs the
' program's Access SQL unchanged on an SQLite file through Mono.Data.Sqlite, turning the Access-only
' forms that the program uses ("Delete * from", the NO literal) into SQLite's.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class AccessDatabase
    Public ReadOnly Connection As SqliteConnection

    ''' <summary>
    ''' Opens the database file, making it from the script when it is absent.
    ''' </summary>
    Public Sub New(ByVal file As String, ByVal script As String)
        Dim absent As Boolean = Not IO.File.Exists(file)
        Connection = New SqliteConnection("Data Source=" & file & ";Version=3")
        Connection.Open()
        If absent Then Command(script).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' A command for sql, whose ? marks take the values in order.
    ''' </summary>
    Public Function Command(ByVal sql As String, ByVal ParamArray values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(ToSqlite(sql), Connection)
        For Each value As Object In values
            cmd.Parameters.Add(New SqliteParameter With {.Value = value})
        Next
        Return cmd
    End Function

    Public Shared Function ToSqlite(ByVal sql As String) As String
        sql = Regex.Replace(sql, "\bDelete\s+\*\s+from\b", "Delete from", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "=\s*NO\b", "=0")
    End Function
End Class
