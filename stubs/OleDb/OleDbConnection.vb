' Stand-in for System.Data.OleDb with the Jet 4.0 provider, which Mono does not implement (its
' OleDbConnection throws in the constructor and its finalizer ends the process). Written from the
' callers in Common (WireFileIO.vb, AppUtilities.vb) and DblSakuCal (ClsDB.vb), with only the
' members they call. These Friend types are compiled into those two parts and shadow System.Data's
' own; they hand the work on to SQLite through Mono.Data.Sqlite. The database file named by Data
' Source is an SQLite file; Provider and the other parts of the connection string are ignored.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' データベースへの接続 (SQLite)
    ''' </summary>
    Friend NotInheritable Class OleDbConnection
        Inherits SqliteWrapper(Of SqliteConnection)

        Private _ConnectionString As String = ""

        Public Sub New()
            MyBase.New(New SqliteConnection())
        End Sub

        ''' <summary>
        ''' 接続文字列。Data Source のファイルを開く (ファイルがなければ作らずに失敗する)
        ''' </summary>
        Public Property ConnectionString() As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal value As String)
                _ConnectionString = value
                Dim Given As New DbConnectionStringBuilder()
                Given.ConnectionString = value
                Dim Sqlite As New DbConnectionStringBuilder()
                Sqlite("Data Source") = Given("Data Source")
                Sqlite("FailIfMissing") = "True"
                Inner.ConnectionString = Sqlite.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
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

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function

        Public Function CreateCommand() As OleDbCommand
            Dim cmd As New OleDbCommand()
            cmd.Connection = Me
            Return cmd
        End Function

    End Class

End Namespace
