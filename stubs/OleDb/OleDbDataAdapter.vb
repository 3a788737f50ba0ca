' Stand-in for System.Data.OleDb (see OleDbConnection.vb): fills a DataTable through
' Mono.Data.Sqlite, opening and closing the connection itself when it is closed.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' SELECT文の結果をデータテーブルに読み込む (SQLite)
    ''' </summary>
    Friend NotInheritable Class OleDbDataAdapter
        Inherits SqliteWrapper(Of SqliteDataAdapter)

        Public Sub New(ByVal selectCommand As OleDbCommand)
            MyBase.New(New SqliteDataAdapter(selectCommand.Inner))
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

    End Class

End Namespace
