'************************************************************************************************
'   機能：データベース接続クラス（Jet OLE DB）
'************************************************************************************************
Public Class ClassComDB

    ' データベース名（ファイル名は <名前>.mdb）
    Public Enum YDDBName
        ''' <summary>
        ''' The member name is the file name: YukaidrDB opens YukaidrDB.mdb in the chosen folder.
        ''' </summary>
        YukaidrDB
    End Enum

    ' DBInitSet で選ばれた接続文字列（ClassComData もこれを使う）
    Private Shared ConnectString As String
    ''' <summary>
    ''' Each instance makes its own connection, but every instance uses the one shared connection
    ''' string. DBInitSet must therefore run once, on any instance, before any OpenConnection or
    ''' FillTable.
    ''' </summary>
    Private Conn As OleDb.OleDbConnection

    '************************************************************************************************
    '   機能：接続するデータベースの設定
    '   引数：DBName - データベース名
    '         DBPath - フォルダ（空文字はレジストリ COMMON\DBPath の値）
    '         UserID - ユーザー（空文字は Admin）   Password - パスワード（空文字はなし）
    '************************************************************************************************
    Public Sub DBInitSet(ByVal DBName As YDDBName, ByVal DBPath As String, _
        ByVal UserID As String, ByVal Password As String)

        ' The folder is put in front of the file name with no separator added. Whichever source it
        ' comes from, it must end in a path separator: C:\Data\ gives C:\Data\YukaidrDB.mdb, while
        ' C:\Data gives C:\DataYukaidrDB.mdb.
        If DBPath = "" Then
            DBPath = New YDComProc.ClassComReg().ReadRegValue("COMMON", "DBPath")
        End If
        If UserID = "" Then
            UserID = "Admin"
        End If
        ' The Jet 4.0 provider opens the .mdb file. The string is only stored here, and no
        ' connection is tried until OpenConnection.
        ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & DBName.ToString & ".mdb" _
            & ";User ID=" & UserID & ";Jet OLEDB:Database Password=" & Password
    End Sub

    '************************************************************************************************
    '   機能：接続処理
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function OpenConnection() As Boolean
        Try
            ' A new connection object is made on every call, and one already held in Conn is not
            ' closed first. Each open should be paired with CloseConnection.
            Conn = New OleDb.OleDbConnection(ConnectString)
            Conn.Open()
        Catch ex As Exception
            With New YDComProc.ClassComProc
                .SystemErrMsgShow("データベース接続エラー", ex.Message)
            End With
            Return False
        End Try
        Return True
    End Function

    '************************************************************************************************
    '   機能：データリーダーを開く
    '   引数：ReadDs - 開いたリーダー   SQLtxt - SQL   CloseWithReader - リーダーを閉じると接続も閉じる
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function OpenReader(ByRef ReadDs As OleDb.OleDbDataReader, ByVal SQLtxt As String, _
        ByVal CloseWithReader As Boolean) As Boolean
        Try
            ' Conn must already be open from OpenConnection. With CloseWithReader, closing the
            ' reader also closes Conn; otherwise CloseConnection is still needed after the reader
            ' is finished.
            ReadDs = New OleDb.OleDbCommand(SQLtxt, Conn).ExecuteReader( _
                IIf(CloseWithReader, CommandBehavior.CloseConnection, CommandBehavior.Default))
        Catch ex As Exception
            With New YDComProc.ClassComProc
                .SystemErrMsgShow("データベース読み込みエラー", ex.Message)
            End With
            Return False
        End Try
        Return True
    End Function

    '************************************************************************************************
    '   機能：切断処理
    '************************************************************************************************
    Public Sub CloseConnection()
        ' The Nothing check lets this run again, or before any open, with no effect.
        If Conn IsNot Nothing Then
            Conn.Close()
            Conn = Nothing
        End If
    End Sub

    '************************************************************************************************
    '   機能：SQL を実行してデータセットにテーブルとして読み込む（値はパラメーターで渡す）
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Friend Function FillTable(ByVal ds As DataSet, ByVal TableName As String, ByVal SQLtxt As String, _
        ByVal ParamArray Values() As Object) As Boolean
        ' FillTable opens its own connection and closes it in Finally on every path, so callers do
        ' no connection handling. If the open fails, it returns False before any query runs.
        If Not OpenConnection() Then
            Return False
        End If
        Try
            Dim Cmd As New OleDb.OleDbCommand(SQLtxt, Conn)
            ' OLE DB parameters are matched by position, not by name. Each ? in SQLtxt takes the
            ' next value in order, so Values must match the placeholders in count and order.
            For Each Value As Object In Values
                Cmd.Parameters.AddWithValue("?", Value)
            Next
            ' Fill adds the rows to the table of that name in ds, and creates the table if it is
            ' not there yet.
            Call New OleDb.OleDbDataAdapter(Cmd).Fill(ds, TableName)
        Catch ex As Exception
            With New YDComProc.ClassComProc
                .SystemErrMsgShow("データベース読み込みエラー", ex.Message)
            End With
            Return False
        Finally
            ' Finally runs even after the Return False in Catch, so a failed read still releases
            ' the connection.
            CloseConnection()
        End Try
        Return True
    End Function

End Class
