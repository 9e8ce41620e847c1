' Stand-in for the Microsoft Jet 4.0 OLE DB engine, which can't be had under Mono. It gives the
' OleDb types the program calls and hands the work to SQLite (Mono.Data.Sqlite). The file path is
' taken from the Data Source part of the Jet connection string; provider and password are ignored.
' "top N" becomes "LIMIT N", and "?" parameters are passed by position.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public ConnectionString As String = ""
        Friend Db As SqliteConnection
        Friend OpenReaders As Integer

        Public Sub Open()
            Dim m = Global.System.Text.RegularExpressions.Regex.Match(ConnectionString, "Data Source=([^;]*)", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Db = New SqliteConnection("Data Source=" & m.Groups(1).Value.Replace("\"c, IO.Path.DirectorySeparatorChar) & ";FailIfMissing=True")
            Db.Open()
        End Sub

        Public Sub Close()
            If Db IsNot Nothing Then Db.Close()
            Db = Nothing
            OpenReaders = 0
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Values As New Collections.Generic.List(Of Object)
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Connection As OleDbConnection
        Public CommandText As String
        Public ReadOnly Parameters As New OleDbParameterCollection

        Private Function Make() As SqliteCommand
            Dim Sql As String = CommandText
            Dim m = Global.System.Text.RegularExpressions.Regex.Match(Sql, "^(\s*SELECT\s+(DISTINCT\s+)?)TOP\s+(\d+)\s", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If m.Success Then Sql = m.Groups(1).Value & Sql.Substring(m.Length) & " LIMIT " & m.Groups(3).Value
            Dim c As New SqliteCommand(Sql, Connection.Db)
            For Each v In Parameters.Values
                c.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return c
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using r = Make().ExecuteReader()
                Return New OleDbDataReader(r, Connection)
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Make().ExecuteNonQuery()
        End Function
    End Class

    ' Holds every row of the result, so no SQLite statement stays open on the connection; it still
    ' counts as open on its connection until Close, as a Jet reader does.
    Public Class OleDbDataReader
        Private Names As New Collections.Generic.Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private Rows As New Collections.Generic.List(Of Object())
        Private Pos As Integer = -1
        Private Con As OleDbConnection

        Friend Sub New(ByVal r As SqliteDataReader, ByVal c As OleDbConnection)
            Con = c
            Con.OpenReaders += 1
            For i = 0 To r.FieldCount - 1
                Names(r.GetName(i)) = i
            Next
            While r.Read
                Dim v(r.FieldCount - 1) As Object
                r.GetValues(v)
                Rows.Add(v)
            End While
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            Pos += 1
            Return Pos < Rows.Count
        End Function

        Public Sub Close()
            If Con IsNot Nothing Then Con.OpenReaders -= 1
            Con = Nothing
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Rows(Pos)(Names(name))
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
    End Class

    Public Class OleDbCommandBuilder
    End Class

End Namespace
