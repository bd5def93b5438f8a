'************************************************************************************************
'   機能：選択された事業所の情報を、作業フォルダのファイルを通して印刷プログラムへ渡す
'         （１行に１項目、TelNo は "電話番号,FAX番号"）
'************************************************************************************************
Public Class ClassComSelJgInfo

    Public Property JgyNo As String         ' 事業所番号
    Public Property JgyMei As String        ' 事業所名
    Public Property PostCD As String        ' 郵便番号
    Public Property Address As String       ' 住所
    Public Property TelNo As String         ' 電話番号,FAX番号
    Public Property KanriPost As String     ' 管理者役職
    Public Property KanriMei As String      ' 管理者名

    Private Function InfoFileName() As String
        ' TempPath is read from the registry on each call and must end in a separator, because the
        ' file name is joined to it directly. OutputJgInfo and InputJgInfo both use this one path,
        ' so writer and reader meet at the same file.
        Return New ClassComReg().ReadRegValue("COMMON", "TempPath") & "YDJgyInfo.txt"
    End Function

    '************************************************************************************************
    '   機能：事業所情報の出力
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function OutputJgInfo() As Boolean
        Try
            System.IO.File.WriteAllLines(InfoFileName(), _
                New String() {JgyNo, JgyMei, PostCD, Address, TelNo, KanriPost, KanriMei}, _
                System.Text.Encoding.Default)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            End With
            Return False
        End Try
        Return True
    End Function

    '************************************************************************************************
    '   機能：事業所情報の入力
    '   戻値：True  - 正常   False - エラー
    '************************************************************************************************
    Public Function InputJgInfo() As Boolean
        Dim wLines() As String
        Try
            ' The file must have at least seven lines. A shorter one throws on indexing and is
            ' reported like a missing file, but the properties assigned before the throw keep
            ' their new values.
            wLines = System.IO.File.ReadAllLines(InfoFileName(), System.Text.Encoding.Default)
            JgyNo = wLines(0)
            JgyMei = wLines(1)
            PostCD = wLines(2)
            Address = wLines(3)
            TelNo = wLines(4)
            KanriPost = wLines(5)
            KanriMei = wLines(6)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            End With
            Return False
        End Try
        Return True
    End Function

End Class
