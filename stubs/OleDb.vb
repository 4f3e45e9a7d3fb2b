' Stand-in for the System.Data.OleDb members this project calls. Mono does not implement
' OleDb, so these classes hand on to MySqlConnector and a local MariaDB server. Compiled as
' source into the program, they take the place of System.Data's classes of the same names.
Imports MySqlConnector

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Inner As New MySqlConnection

        ' OleDb-only keys mean nothing to MySqlConnector and are dropped.
        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Dim keys As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                For Each key In {"provider", "workstation id", "packet size"}
                    keys.Remove(key)
                Next
                Inner.ConnectionString = keys.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As MySqlCommand

        Public Sub New()
            Inner = New MySqlCommand
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Inner = New MySqlCommand(cmdText, connection.Inner)
        End Sub

        ''' <summary>
        ''' Unlike System.Data's OleDbCommand, this returns MySqlConnector's parameter collection,
        ''' so AddWithValue creates MySqlParameter objects and the SQL text is parsed by
        ''' MySqlConnector and MariaDB, not by an OLE DB provider.
        ''' </summary>
        Public ReadOnly Property Parameters As MySqlParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As MySqlDataReader

        Friend Sub New(reader As MySqlDataReader)
            inner = reader
        End Sub

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly inner As MySqlDataAdapter

        Public Sub New(selectCommand As OleDbCommand)
            inner = New MySqlDataAdapter(selectCommand.Inner)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return inner.Fill(dataTable)
        End Function
    End Class
End Namespace
