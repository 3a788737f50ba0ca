' Stand-in for System.Data.OleDb (see OleDbConnection.vb): what the four classes share, the SQLite
' object each hands on to.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' SQLite のオブジェクトに処理を渡すクラスの基本
    ''' </summary>
    Friend MustInherit Class SqliteWrapper(Of T As IDisposable)
        Implements IDisposable

        ''' <summary>処理を渡す SQLite のオブジェクト</summary>
        Friend ReadOnly Inner As T

        Protected Sub New(ByVal inner As T)
            Me.Inner = inner
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

    End Class

End Namespace
