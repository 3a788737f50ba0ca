' Stand-in for System.Data.OleDb (see OleDbConnection.vb): a transaction of Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' トランザクション (SQLite)
    ''' </summary>
    Friend NotInheritable Class OleDbTransaction
        Inherits SqliteWrapper(Of SqliteTransaction)

        Friend Sub New(ByVal transaction As SqliteTransaction)
            MyBase.New(transaction)
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub

    End Class

End Namespace
