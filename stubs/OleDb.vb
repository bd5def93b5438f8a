' Stand-in for the Jet OLE DB provider: a global OleDb namespace that hands the work on to
' SQLite through Mono.Data.Sqlite. The connection string's Data Source is opened as an SQLite
' file. Parameters are positional ("?"), as in Jet.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal ConnectionString As String)
            Dim Builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Sqlite = New SqliteConnection("Data Source=" & CStr(Builder("Data Source")) & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Sub New(ByVal CommandText As String, ByVal Connection As OleDbConnection)
            Sqlite = New SqliteCommand(CommandText, Connection.Sqlite)
            Parameters = New OleDbParameterCollection(Sqlite)
        End Sub

        Public Function ExecuteReader(ByVal Behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(Sqlite.ExecuteReader(Behavior))
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal Command As SqliteCommand)
            Me.Command = Command
        End Sub

        ' The name is not used: values bind to the "?" marks in the order they are added.
        Public Sub AddWithValue(ByVal Name As String, ByVal Value As Object)
            Command.Parameters.Add(New SqliteParameter With {.Value = Value})
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(ByVal Reader As SqliteDataReader)
            Me.Reader = Reader
        End Sub

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Close()
            Reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal Name As String) As Object
            Get
                Return Reader(Name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Command As OleDbCommand

        Public Sub New(ByVal Command As OleDbCommand)
            Me.Command = Command
        End Sub

        Public Function Fill(ByVal ds As DataSet, ByVal TableName As String) As Integer
            Return New SqliteDataAdapter(Command.Sqlite).Fill(ds, TableName)
        End Function
    End Class

End Namespace
