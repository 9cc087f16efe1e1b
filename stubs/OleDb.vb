' Stand-in for the OLE DB provider and the Access database that b33 opens on Windows. Mono has no
' OLE DB, so these classes take the place of System.Data.OleDb, with only the members that b33
' calls, and pass each call on to a SQLite file through Mono.Data.Sqlite. The file is the Data
' Source of the OLE DB connection string.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend inner As New Mono.Data.Sqlite.SqliteConnection

        Public WriteOnly Property ConnectionString As String
            Set(ByVal value As String)
                Dim oledb As New System.Data.Common.DbConnectionStringBuilder
                Dim sqlite As New System.Data.Common.DbConnectionStringBuilder
                oledb.ConnectionString = value
                sqlite("Data Source") = oledb("Data Source")
                inner.ConnectionString = sqlite.ConnectionString
            End Set
        End Property

        Public Sub Open()
            inner.Open()
        End Sub

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend inner As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal con As OleDbConnection)
            inner = New Mono.Data.Sqlite.SqliteDataAdapter(sql, con.inner)
        End Sub

        Public Function Fill(ByVal ds As DataSet, ByVal bang As String) As Integer
            Return inner.Fill(ds, bang)
        End Function

        Public Function Update(ByVal bang As DataTable) As Integer
            Return inner.Update(bang)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            inner.Dispose()
        End Sub
    End Class

    ' Makes the insert, update and delete commands of an adapter from its select.
    Public Class OleDbCommandBuilder
        Private inner As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal da As OleDbDataAdapter)
            inner = New Mono.Data.Sqlite.SqliteCommandBuilder(da.inner)
        End Sub
    End Class

    Public Class OleDbCommand
        Private inner As Mono.Data.Sqlite.SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal con As OleDbConnection)
            inner = New Mono.Data.Sqlite.SqliteCommand(sql, con.inner)
            Parameters = New OleDbParameterCollection(inner.Parameters)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return inner.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private inner As Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(ByVal p As Mono.Data.Sqlite.SqliteParameterCollection)
            inner = p
        End Sub

        ' OLE DB binds the ? marks by position and ignores the name; an unnamed SQLite parameter
        ' is bound the same way.
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Dim p As New Mono.Data.Sqlite.SqliteParameter
            p.Value = value
            inner.Add(p)
        End Sub
    End Class

End Namespace
