''' <summary>
''' Lets the user pick an office, a prefecture and a service month, lists the recipients whose
''' monthly billing summaries match, and passes the ticked rows to a separate print program through
''' text files in the temp folder. Load fills both combo boxes from master datasets, and each
''' combo's item index is used as a row index into its dataset, so item order must match row order.
''' Changing either combo or the service month disables the print and select buttons until ShowList
''' rebuilds the grid. Printing writes the office info, the selected rows (YDJkySel.txt) and an
''' option file (YDPrtInfo.txt) in that order, then starts "YDdrjt01". The process handle is kept in
''' hPrintProc, so ReportProcCheck can refuse a new print or a close while that process is still in
''' use.
''' </summary>
Public Class FormSelect
    Dim dsJigyo As New DataSet                    '事業所レコードセット
    Dim dsCity As New DataSet                     '都道府県レコードセット
    Dim hPrintProc As Process = Nothing           '印刷プロセスハンドル
    ''' <summary>
    ''' Number of rows written by the last SelectInfoSet call; the print handler writes it as the
    ''' last line of the option file.
    ''' </summary>
    Dim SelectCount As Integer
    ''' <summary>
    ''' Six event helpers, one per bound input control; Load creates them, binds indexes 0 to 5 in a
    ''' fixed order, and FormClosed releases them.
    ''' </summary>
    Dim ComEvent(5) As YDComEvent.ClassComEvent
    Dim ComDB As New YDComMbsd.ClassComDB

    '************************************************************************************************
    '
    '   関数名：FormSelect_FormClosed()
    '
    '   機能：フォームクローズ処理
    '
    '   備考：
    '
    '   修正：
    '
    '   -----------------------------------------------------------------------------------------------
    '   作成日：2013/05/13
    '************************************************************************************************
    Private Sub FormSelect_FormClosed(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'レコードセットオブジェクト削除
        If Not (dsJigyo Is Nothing) Then
            dsJigyo.Dispose()
            dsJigyo = Nothing
        End If

        If Not (dsCity Is Nothing) Then
            dsCity.Dispose()
            dsCity = Nothing
        End If

        'DBクラスの解放
        ComDB = Nothing

        'イベントクラスの解放
        Dim ii As Integer
        For ii = 0 To ComEvent.Length - 1
            ComEvent(ii) = Nothing
        Next ii

    End Sub

    '************************************************************************************************
    '
    '   関数名：FormSelect_FormClosing()
    '
    '   機能：フォームクロージング処理
    '
    '   備考：
    '
    '   修正：
    '
    '   -----------------------------------------------------------------------------------------------
    '   作成日：2013/05/13
    '************************************************************************************************
    Private Sub FormSelect_FormClosing(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Gets the handle of the last started print process; when ReportProcCheck returns False
        ' the close is cancelled and the form stays open.
        Dim ComProc As New YDComProc.ClassComProc
        '印刷処理のチェック
        If ComProc.ReportProcCheck(hPrintProc) = False Then
            ComProc = Nothing
            e.Cancel = True
        End If
        ComProc = Nothing
    End Sub

    ''' <summary>
    ''' Order matters here: event binding, DB setup and TempPath must be ready before the masters
    ''' are read. If either master read fails, Close is requested and the rest of the setup is
    ''' skipped.
    ''' </summary>
    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '****************************************************************************
        '   機能：フォームロードイベント
        ' 　戻値：True  - 正常   False - エラー
        '   備考：
        '****************************************************************************
        Me.Text = "ゆう！ケア／支援費・請求（障害児）　" & Me.Text
        Dim ii As Integer
        Dim ComData As YDComMbsd.ClassComData
        Dim ComProc As YDComProc.ClassComProc
        Dim ComReg As YDComProc.ClassComReg

        'イベントクラス生成
        For ii = 0 To ComEvent.Length - 1
            ComEvent(ii) = New YDComEvent.ClassComEvent
        Next ii
        'イベントコントロールをバインド
        ComEvent(0).BindControl(ComboJigyoMei, Color.SandyBrown)
        ComEvent(1).BindControl(ComboCityMei, Color.SandyBrown)
        ComEvent(2).BindControl(GcDateSvcMonth, Color.SandyBrown)
        ComEvent(3).BindControl(GcDateJuryouDay, Color.SandyBrown)
        ComEvent(4).BindControl(GcDateTuutiDay, Color.SandyBrown)
        ComEvent(5).BindControl(CheckMongon, Color.LightCoral)

        'DB接続
        ComDB.DBInitSet(YDComMbsd.ClassComDB.YDDBName.YukaidrDB, "", "", "")
        '一時処理中作業フォルダ名取得
        ComReg = New YDComProc.ClassComReg
        ' TempPath is joined directly to file names later, for example TempPath & "YDPrtInfo.txt",
        ' with no separator added between them.
        TempPath = ComReg.ReadRegValue("COMMON", "TempPath")
        ComReg = Nothing
        '事業所台帳マスター情報を取得
        ComData = New YDComMbsd.ClassComData
        If ComData.JigyoMasterRead(dsJigyo, "", "", "JgyBase") = False Then
            Me.Close()
            ComData = Nothing
            Exit Sub
        End If
        ' 事業所を表示
        For ii = 0 To dsJigyo.Tables(0).Rows.Count - 1
            ' Item i is added from row i, which lets the SelectedIndexChanged handler read dsJigyo
            ' row SelectedIndex directly.
            ComboJigyoMei.Items.Add(dsJigyo.Tables(0).Rows(ii)("JgyMei"))
        Next ii
        ' Setting index 0 raises SelectedIndexChanged, which fills LabelJigyoCD. This requires at
        ' least one office row to exist.
        ComboJigyoMei.SelectedIndex = 0

        '都道府県台帳マスター情報を取得
        If ComData.KenMasterRead(dsCity, "Ken") = False Then
            Me.Close()
            ComData = Nothing
            Exit Sub
        End If
        ' 都道府県を表示
        For ii = 0 To dsCity.Tables(0).Rows.Count - 1
            ComboCityMei.Items.Add(dsCity.Tables(0).Rows(ii)("KenMeiKanji"))
        Next ii
        ' As with the office combo, this fills LabelCityCD through the change handler and requires
        ' at least one prefecture row.
        ComboCityMei.SelectedIndex = 0

        ComData = Nothing
        ' The default service month is two months before the current month, so running in any May
        ' selects March.
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -2, Now)
        GcDateJuryouDay.Value = Now
        GcDateTuutiDay.Value = Now
        CheckMongon.Checked = True

        ' 罫線で行番号を表示するときの設定()
        FGridList.Rows.Count = 1
        Dim mStyleItem As C1.Win.C1FlexGrid.CellStyle
        '男性の文字色
        mStyleItem = FGridList.Styles.Add("M")
        mStyleItem.ForeColor = Color.Black
        '女性の文字色
        mStyleItem = FGridList.Styles.Add("W")
        mStyleItem.ForeColor = Color.Red

        'フォームサイズ初期化
        ComProc = New YDComProc.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

    End Sub

    ''' <summary>
    ''' Maps the selected index to its dataset row to get the office number used in SQL. Buttons are
    ''' disabled so the grid, which is not cleared here, can't be printed under a different
    ''' selection.
    ''' </summary>
    Private Sub ComboJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged
        LabelJigyoCD.Text = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)("JgyNo").ToString
        ToolButtonEnabled(False)
    End Sub
    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged
        LabelCityCD.Text = dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex)("TodoufukenCD").ToString
        ToolButtonEnabled(False)
    End Sub

    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        ToolButtonEnabled(False)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for the current office, prefecture and month; only a successful run with
    ''' at least one row re-enables printing.
    ''' </summary>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    ''' <summary>
    ''' Print and preview share this handler; the sender only changes the preview flag line in the
    ''' option file.
    ''' </summary>
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPrint.Click, TButtonPreview.Click

        Dim ComProc As New YDComProc.ClassComProc
        '印刷処理のチェック
        If ComProc.ReportProcCheck(hPrintProc) = False Then
            ComProc = Nothing
            Exit Sub
        End If
        '各種入力チェック
        If GcDateJuryouDay.Value.ToString = "" Then
            MsgBox("受領年月日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateJuryouDay.Focus()
            GoTo SubExt
        End If
        Dim JuryouDay As String = Format(GcDateJuryouDay.Value, "yyyyMMdd")

        If GcDateTuutiDay.Value.ToString = "" Then
            MsgBox("通知年月日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateTuutiDay.Focus()
            GoTo SubExt
        End If
        Dim TuutiDay As String = Format(GcDateTuutiDay.Value, "yyyyMMdd")
        Dim SvcMonth As String = Format(GcDateSvcMonth.Value, "yyyyMM")

        ' The form is disabled while files are written. Every later exit goes through SubExt, so
        ' it is always re-enabled, even after an error.
        Me.Enabled = False

        '事業所情報を出力
        If SelectJigyoInfoSet() = False Then
            GoTo SubExt
        End If

        If SelectInfoSet() = False Then
            GoTo SubExt
        End If

        ' 印刷オプション情報を出力
        Dim wData As String = ""
        Dim KenName As String
        Dim wFileName As String

        KenName = ComboCityMei.Text

        ' The option file has one value per CRLF-terminated line in a fixed order: prefecture
        ' name, service month, receipt date, notice date, wording flag, preview flag and report
        ' count.
        wData = wData & KenName & vbCrLf            '都道府県名
        wData = wData & SvcMonth & vbCrLf           'サービス年月
        wData = wData & JuryouDay & vbCrLf          '受領年月日
        wData = wData & TuutiDay & vbCrLf           '通知年月日
        wData = wData & CheckMongon.Checked.ToString & vbCrLf
        If sender Is TButtonPreview Then
            wData = wData & "True" & vbCrLf         'プレビュー指定
        Else
            wData = wData & "False" & vbCrLf
        End If
        wData = wData & SelectCount & vbCrLf        '出力帳票数
        wFileName = TempPath & "YDPrtInfo.txt"
        ' ファイル書き込み
        Try
            ' Append is False, so any previous option file is overwritten, and the text uses the
            ' system default encoding.
            My.Computer.FileSystem.WriteAllText(wFileName, wData, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            GoTo SubExt
        End Try

        '印刷プロセス起動()
        hPrintProc = ComProc.ProcessStart("YDdrjt01", My.Application.Info.AssemblyName)

SubExt:
        ComProc = Nothing
        Me.Enabled = True

    End Sub


    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click

        Dim mRange As C1.Win.C1FlexGrid.CellRange
        ' 指定範囲のbool値設定
        mRange = FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)

        If sender Is TButtonAllSelect Then
            mRange.Data = True
        Else
            mRange.Data = False
        End If

    End Sub
    '************************************************************************************************
    '
    '   関数名：TButtonEnd_Click
    '
    '   機能：終了ボタン
    '
    '   備考：
    '
    '   修正：
    '
    '   -----------------------------------------------------------------------------------------------
    '   作成日：2010/01/06
    '************************************************************************************************
    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub ToolButtonEnabled(ByVal Status As Boolean)

        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status

        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status

    End Sub

    ''' <summary>
    ''' Builds one summary query, then for each result row runs a second query to collect service
    ''' type names, and fills one grid row per result. Print buttons stay disabled unless at least
    ''' one row is added.
    ''' </summary>
    Private Sub ShowList()
        Dim YYYYMM As String
        Dim ComProc As YDComProc.ClassComProc
        Dim ComSQL As YDComMbsd.ClassComSQL
        Dim ReadDs As OleDb.OleDbDataReader
        Dim ReadDs2 As OleDb.OleDbDataReader
        Dim JigyoCD As String
        Dim CityCD As String
        Dim SQLtxt As String
        Dim RowIndex As Integer
        Dim SvcSyuruiMei As String
        Dim wStyle As String

        If GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス年月を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateSvcMonth.Focus()
            Exit Sub
        End If
        YYYYMM = Format(GcDateSvcMonth.Value, "yyyyMM")

        ' Single quotes are doubled because these codes are placed inside quoted SQL string
        ' literals.
        JigyoCD = Replace(LabelJigyoCD.Text, "'", "''")
        CityCD = Replace(LabelCityCD.Text, "'", "''")

        FGridList.Rows.Count = 1

        ToolButtonEnabled(False)

        ComSQL = New YDComMbsd.ClassComSQL
        '検索条件追加
        SQLtxt = " WHERE FromDay <= " & YYYYMM & "31"
        SQLtxt = SQLtxt & " AND ToDay >= " & YYYYMM & "01"

        '利用者履歴の最大開始年月日を持つレコードをJkyID毎に抜き出す
        Dim SQLT022 As String
        SQLT022 = "SELECT T022.JkyID,T022.JkySei,T022.JkyNa,T022.JkySeiKana"
        SQLT022 = SQLT022 & ",T022.JkyNaKana,T022.JkySex,T022.JidouFlg,T022.JidouSei"
        SQLT022 = SQLT022 & ",T022.JidouNa,T022.JidouSeiKana,T022.JidouNaKana"
        SQLT022 = SQLT022 & ",T022.JidouSex"
        SQLT022 = SQLT022 & " FROM (" & ComSQL.T022NewSQL(SQLtxt) & ") AS T022NewID"
        SQLT022 = SQLT022 & " INNER JOIN T022_JkyBase AS T022"
        SQLT022 = SQLT022 & " ON (T022NewID.JkyID = T022.JkyID"
        SQLT022 = SQLT022 & " AND T022NewID.FromDayMax = T022.FromDay)"

        '支給管理台帳の最大開始年月日を持つレコードを取り出す
        Dim SQLT024 As String
        SQLT024 = "SELECT T024.ShikyuuKanriID,T024.JkyID,T024.TodoufukenCD"
        SQLT024 = SQLT024 & ",T024.JkySyoNo,T024.ShiharaiHouhou"
        SQLT024 = SQLT024 & " FROM (" & ComSQL.T024NewSQL(SQLtxt) & ") AS T024NewID"
        SQLT024 = SQLT024 & " INNER JOIN T024_Shikyuu AS T024"
        SQLT024 = SQLT024 & " ON (T024NewID.ShikyuuKanriID = T024.ShikyuuKanriID"
        SQLT024 = SQLT024 & " AND T024NewID.FromDayMax = T024.FromDay)"

        '各支給管理のレコードを持つ受給者の受給者履歴から受給者情報を取り出し、
        '事業所番号と都道府県CDが一致するものを抜き出す
        SQLtxt = "SELECT T022New.JkySei,T022New.JkyNa,T022New.JkySeiKana,T022New.JkyNaKana"
        SQLtxt = SQLtxt & ",T022New.JkySex,T022New.JidouFlg,T022New.JidouSei,T022New.JidouNa"
        SQLtxt = SQLtxt & ",T022New.JidouSeiKana,T022New.JidouNaKana,T022New.JidouSex"
        SQLtxt = SQLtxt & ",T024New.ShikyuuKanriID,T024New.JkySyoNo"
        '集計履歴
        SQLtxt = SQLtxt & ",T201.Sm_HiyouSum,T201.Sm_SeikyuuGaku,T201.Sm_TkTaiSeikyuu"
        SQLtxt = SQLtxt & ",T201.Sm_DecRyoFtn,T201.Sm_JoseiSeikyuu"
        ' Combines each summary record for the month with the latest payment record and the latest
        ' recipient history, then filters by office, prefecture and month. Results are sorted by
        ' kana surname, kana given name and certificate number.
        SQLtxt = SQLtxt & " FROM (T201_SM_Kihon AS T201"
        SQLtxt = SQLtxt & " INNER JOIN (" & SQLT024 & ") AS T024New"
        SQLtxt = SQLtxt & " ON (T201.ShikyuuKanriID = T024New.ShikyuuKanriID))"
        SQLtxt = SQLtxt & " INNER JOIN (" & SQLT022 & ") AS T022New"
        SQLtxt = SQLtxt & " ON (T024New.JkyID = T022New.JkyID)"
        SQLtxt = SQLtxt & " WHERE T201.JgyNo = '" & JigyoCD & "'"
        SQLtxt = SQLtxt & " AND T024New.TodoufukenCD = '" & CityCD & "'"
        SQLtxt = SQLtxt & " AND T201.Month = " & YYYYMM
        SQLtxt = SQLtxt & " ORDER BY T022New.JkySeiKana,T022New.JkyNaKana,T024New.JkySyoNo"
        ComSQL = Nothing
        '接続処理
        If ComDB.OpenConnection() = False Then
            Exit Sub
        End If
        'データセットオープン
        ReadDs = Nothing
        If ComDB.OpenReader(ReadDs, SQLtxt, False) = False Then
            ComDB.CloseConnection()
            Exit Sub
        End If
        ReadDs2 = Nothing
        ComProc = New YDComProc.ClassComProc

        RowIndex = 0
        While ReadDs.Read()

            '種類別サービス費情報（サービス種類CD、金額）
            SQLtxt = "SELECT T204.SvcSyuruiCD,M102.SvcSyuruiMei"
            SQLtxt = SQLtxt & " FROM T204_SM_Syukei AS T204"
            SQLtxt = SQLtxt & " INNER JOIN M102_SvcSyurui AS M102"
            SQLtxt = SQLtxt & " ON (T204.SvcSyuruiCD = M102.SvcSyuruiCD)"
            SQLtxt = SQLtxt & " WHERE T204.Month = " & YYYYMM
            SQLtxt = SQLtxt & " AND T204.JgyNo = '" & JigyoCD & "'"
            ' ShikyuuKanriID is added without quotes, so it is compared as a number, unlike JgyNo.
            SQLtxt = SQLtxt & " AND T204.ShikyuuKanriID = " & ReadDs!ShikyuuKanriID
            SQLtxt = SQLtxt & " GROUP BY T204.SvcSyuruiCD,M102.SvcSyuruiMei"
            SQLtxt = SQLtxt & " ORDER BY T204.SvcSyuruiCD"
            If ComDB.OpenReader(ReadDs2, SQLtxt, False) = False Then
                ComDB.CloseConnection()
                Exit Sub
            End If
            SvcSyuruiMei = ""
            ' Names are joined with "・" and each gets "費", so types A and B give "A費・B費", and no
            ' rows give an empty string.
            While ReadDs2.Read()
                'サービス種類名を"・"で連結
                If SvcSyuruiMei <> "" Then
                    SvcSyuruiMei = SvcSyuruiMei & "・"
                End If
                SvcSyuruiMei = SvcSyuruiMei & ReadDs2!SvcSyuruiMei & "費"
            End While
            ReadDs2.Close()
            ReadDs2 = Nothing

            FGridList.Rows.Add()
            ' RowIndex always equals the number of rows added, because the grid was reset to its
            ' header row only.
            RowIndex = RowIndex + 1
            ' チェック欄
            FGridList(RowIndex, 0) = False
            ' 左端証番号
            FGridList(RowIndex, 1) = ReadDs!JkySyoNo
            ' 受給者名
            FGridList(RowIndex, 2) = ReadDs!JkySei & "　" & ReadDs!JkyNa
            FGridList(RowIndex, 3) = ReadDs!JkySeiKana & " " & ReadDs!JkyNaKana
            ' By default the colour follows the recipient's sex. When JidouFlg is 1, the child's
            ' names fill columns 4 and 5 and the child's sex decides the colour instead.
            wStyle = IIf(ReadDs!JkySex = 0, "M", "W")

            If ReadDs!JidouFlg = 1 Then
                FGridList(RowIndex, 4) = ReadDs!JidouSei & "　" & ReadDs!JidouNa
                FGridList(RowIndex, 5) = ReadDs!JidouSeiKana & " " & ReadDs!JidouNaKana
                wStyle = IIf(ReadDs!JidouSex = 0, "M", "W")
            End If

            ' DBNullToZero turns missing amounts into 0 so the sums and differences below still
            ' work.
            FGridList(RowIndex, 6) = ComProc.DBNullToZero(ReadDs!Sm_HiyouSum)                               '費用額
            ' The billed amount is the sum of the two billing fields, for example 8000 + 1000 =
            ' 9000.
            FGridList(RowIndex, 7) = ComProc.DBNullToZero(ReadDs!Sm_SeikyuuGaku) + ComProc.DBNullToZero(ReadDs!Sm_TkTaiSeikyuu)   '請求額
            FGridList(RowIndex, 8) = 0
            FGridList(RowIndex, 9) = ComProc.DBNullToZero(ReadDs!Sm_JoseiSeikyuu)                           '助成請求額
            ' The held amount is Sm_DecRyoFtn minus Sm_JoseiSeikyuu, for example 5000 − 2000 =
            ' 3000.
            FGridList(RowIndex, 10) = ComProc.DBNullToZero(ReadDs!Sm_DecRyoFtn) - ComProc.DBNullToZero(ReadDs!Sm_JoseiSeikyuu)     '保留額

            FGridList(RowIndex, 12) = SvcSyuruiMei
            FGridList.Rows(RowIndex).Style = FGridList.Styles(wStyle)

        End While
        ReadDs.Close()
        ReadDs = Nothing
        ' 切断処理
        ComDB.CloseConnection()
        ComProc = Nothing

        ' With no matching rows the buttons stay disabled, so nothing can be selected or printed.
        If RowIndex = 0 Then
            MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ToolButtonEnabled(True)

        Exit Sub

    End Sub

    '************************************************************************************************
    '
    '   機能：事業所情報の設定
    '   引数：なし
    '   戻値：True  - 正常   False - エラー
    '   解説：
    '
    '************************************************************************************************
    Private Function SelectJigyoInfoSet() As Boolean
        ' Copies the selected office row into the ClassComSelJgInfo fields and lets OutputJgInfo
        ' write them out. The index is shared with the combo, as in the change handler.
        Dim ComSel As New YDComProc.ClassComSelJgInfo
        Dim wRow As DataRow

        wRow = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)
        ComSel.JgyNo = wRow("JgyNo").ToString
        ComSel.JgyMei = wRow("JgyMei").ToString
        ComSel.PostCD = wRow("PostCD").ToString
        ComSel.Address = wRow("Address").ToString
        ' Telephone and fax are stored together in one field, separated by a comma.
        ComSel.TelNo = wRow("Telephone").ToString & "," & wRow("Fax").ToString
        ComSel.KanriPost = wRow("KanriPost").ToString
        ComSel.KanriMei = wRow("KanriMei").ToString
        wRow = Nothing

        ' 事業所情報出力
        If ComSel.OutputJgInfo() = False Then
            Return False
        End If

        ComSel = Nothing

        Return True

    End Function

    '************************************************************************************************
    '
    '   機能：一覧データの設定
    '   引数：なし
    '   戻値：True  - 正常   False - エラー
    '   解説：
    '
    '************************************************************************************************
    Private Function SelectInfoSet() As Boolean
        ' Writes one comma-joined line per checked grid row and counts them in SelectCount. It
        ' returns False when the file can't be opened or written, or when nothing is checked.
        Dim ComProc As New YDComProc.ClassComProc
        Dim wFileName As String
        Dim fs As System.IO.TextWriter
        Dim wWriteData() As String
        Dim RowIndex As Integer

        ' ファイルオープン
        wFileName = TempPath & "YDJkySel.txt"
        Try
            ' Append is False, so each print run replaces the previous selection file.
            fs = My.Computer.FileSystem.OpenTextFileWriter(wFileName, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        ' Upper bound 8 gives nine fields, indexes 0 to 8, written in the order the print side
        ' reads them.
        ReDim wWriteData(8)

        SelectCount = 0
        Try
            ' 一覧データ設定
            For RowIndex = 1 To FGridList.Rows.Count - 1
                ' Column 0 is the check column that ShowList and TButtonAll_Click set to True or
                ' False.
                If FGridList(RowIndex, 0) = True Then
                    ' 選択された受給者を出力
                    wWriteData(0) = FGridList(RowIndex, 1)      ' 支給証番号
                    wWriteData(1) = FGridList(RowIndex, 2)      ' 受給者名
                    wWriteData(2) = FGridList(RowIndex, 4)      ' 児童名
                    wWriteData(3) = FGridList(RowIndex, 6)      ' 費用額
                    wWriteData(4) = FGridList(RowIndex, 7)      ' 請求額
                    wWriteData(5) = FGridList(RowIndex, 8)      ' 過誤申請額
                    wWriteData(6) = FGridList(RowIndex, 9)      ' 助成請求額
                    wWriteData(7) = FGridList(RowIndex, 10)     ' 上限管理他機関支払額
                    wWriteData(8) = FGridList(RowIndex, 12)     ' 請求タイトル
                    ' Fields are joined with commas exactly as they are, without quoting.
                    fs.WriteLine(Join(wWriteData, ","))
                    SelectCount = SelectCount + 1
                End If
            Next
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            fs.Close()
            Return False
        End Try
        fs.Close()
        ComProc = Nothing

        ' When nothing is checked the selection file has already been written empty, but returning
        ' False stops the caller before it writes the option file or starts printing.
        If (SelectCount = 0) Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        Else
            Return True
        End If


    End Function
End Class
