'************************************************************************************************
'   機能：マスター読み込みクラス（ClassComDB.DBInitSet で選ばれたデータベースを読む）
'************************************************************************************************
Public Class ClassComData

    '************************************************************************************************
    '   機能：事業所台帳マスターの読み込み
    '   引数：ds - 読み込むデータセット   JgyNoFrom, JgyNoTo - 事業所番号の範囲（空文字は指定なし）
    '         TableName - テーブル名
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function JigyoMasterRead(ByVal ds As DataSet, ByVal JgyNoFrom As String, ByVal JgyNoTo As String, _
        ByVal TableName As String) As Boolean

        Dim SQLtxt As String
        SQLtxt = "SELECT JgyNo,JgyMei,PostCD,Address,Telephone,Fax,KanriPost,KanriMei"
        SQLtxt = SQLtxt & " FROM M001_JgyBase"
        ' Each bound is passed twice because each ? takes one value in turn. An empty From makes
        ' '' = '' true, so there is no lower limit: From "" and To "0100" reads every office up to
        ' 0100. JgyNo is compared as text, so the bounds need the same width and padding as the
        ' stored numbers.
        SQLtxt = SQLtxt & " WHERE (? = '' OR JgyNo >= ?) AND (? = '' OR JgyNo <= ?)"
        SQLtxt = SQLtxt & " ORDER BY JgyNo"
        Return New ClassComDB().FillTable(ds, TableName, SQLtxt, JgyNoFrom, JgyNoFrom, JgyNoTo, JgyNoTo)

    End Function

    '************************************************************************************************
    '   機能：都道府県マスターの読み込み（コード順）
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function KenMasterRead(ByVal ds As DataSet, ByVal TableName As String) As Boolean

        ' There are no parameters, so Values is empty. FillTable opens and closes its own
        ' connection, and the rows come back ordered by code.
        Return New ClassComDB().FillTable(ds, TableName, _
            "SELECT TodoufukenCD,KenMeiKanji FROM M002_Todoufuken ORDER BY TodoufukenCD")

    End Function

End Class
