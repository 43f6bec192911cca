' Stand-in for the Access database engine's OLE DB provider, which cannot be had here: the members
' that the program calls, handed on to SQLite through Mono.Data.Sqlite. The connection string's
' Data Source is opened as the SQLite file.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Conexao As Mono.Data.Sqlite.SqliteConnection

        Public Sub New(connectionString As String)
            Dim partes As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            ' SQLite opens the file itself, so the Windows path gets forward slashes.
            Conexao = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & partes("Data Source").ToString.Replace("\", "/"))
        End Sub

        Public Sub Open()
            Conexao.Open()
        End Sub

        Public Sub Close()
            Conexao.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Conexao.Dispose()
        End Sub

    End Class

    Public Class OleDbParameter

        Friend ReadOnly Valor As Object

        Public Sub New(name As String, value As Object)
            Valor = value
        End Sub

    End Class

    Public Class OleDbCommand

        Public ReadOnly Parameters As New List(Of OleDbParameter)
        Private ReadOnly sql As String
        Private ReadOnly conexao As OleDbConnection

        Public Sub New(sql As String, connection As OleDbConnection)
            Me.sql = sql
            conexao = connection
        End Sub

        ''' <summary>
        ''' As OLE DB does, binds the ? marks by position: the parameters go to SQLite without names.
        ''' </summary>
        Friend Function ComandoSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim comando As New Mono.Data.Sqlite.SqliteCommand(sql, conexao.Conexao)
            For Each parametro In Parameters
                comando.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = parametro.Valor})
            Next
            Return comando
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using comando = ComandoSqlite()
                Return comando.ExecuteNonQuery()
            End Using
        End Function

    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly comando As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            comando = selectCommand
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Using adaptador As New Mono.Data.Sqlite.SqliteDataAdapter(comando.ComandoSqlite())
                Return adaptador.Fill(dataTable)
            End Using
        End Function

    End Class

End Namespace
