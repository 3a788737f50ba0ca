' Stand-in for System.Data.OleDb (see OleDbConnection.vb): a command handed on to SQLite through
' Mono.Data.Sqlite. Parameters are SQLite's own (AddWithValue): "?" placeholders bind in the order
' the parameters are added, as with OleDb, when their names differ from each other; "@name"
' placeholders bind by name.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' SQL文の実行 (SQLite)
    ''' </summary>
    Friend NotInheritable Class OleDbCommand
        Inherits SqliteWrapper(Of SqliteCommand)

        Private _Connection As OleDbConnection
        Private _Transaction As OleDbTransaction

        Public Sub New()
            MyBase.New(New SqliteCommand())
        End Sub

        Public Property CommandText() As String
            Get
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public Property Connection() As OleDbConnection
            Get
                Return _Connection
            End Get
            Set(ByVal value As OleDbConnection)
                _Connection = value
                Inner.Connection = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Property Transaction() As OleDbTransaction
            Get
                Return _Transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _Transaction = value
                Inner.Transaction = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

    End Class

End Namespace
