'************************************************************************************************
'   機能：共通 SQL クラス
'************************************************************************************************
Public Class ClassComSQL

    '************************************************************************************************
    '   機能：受給者履歴（T022_JkyBase）の JkyID 毎の最大開始年月日 FromDayMax
    '   引数：WhereTxt - 対象の行を絞る WHERE 句
    '************************************************************************************************
    Public Function T022NewSQL(ByVal WhereTxt As String) As String
        ' WhereTxt is placed straight after the table name, so it must begin with a space and
        ' WHERE, or be empty to cover all rows. The result has one row per JkyID, holding that
        ' ID's latest FromDay under the name FromDayMax.
        Return "SELECT JkyID,MAX(FromDay) AS FromDayMax FROM T022_JkyBase" & WhereTxt & " GROUP BY JkyID"
    End Function

    '************************************************************************************************
    '   機能：支給管理台帳（T024_Shikyuu）の ShikyuuKanriID 毎の最大開始年月日 FromDayMax
    '   引数：WhereTxt - 対象の行を絞る WHERE 句
    '************************************************************************************************
    Public Function T024NewSQL(ByVal WhereTxt As String) As String
        ' Built the same way as T022NewSQL, with the same leading-space rule for WhereTxt. It
        ' gives one row per ShikyuuKanriID with its latest FromDay.
        Return "SELECT ShikyuuKanriID,MAX(FromDay) AS FromDayMax FROM T024_Shikyuu" & WhereTxt & " GROUP BY ShikyuuKanriID"
    End Function

End Class
