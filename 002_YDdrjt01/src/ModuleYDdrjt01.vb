' Runs a batch of reports and then previews or prints them as one document. Main checks the
' command-line argument and reads the temp folder path from the registry. ReadPrintInfo then fills
' the shared settings fields, and InputJgInfo must succeed before any report runs. Main then reads
' the selection file one line at a time through SelectInfoReadLine, which sets CSVItem just before
' each AReportDairi is created and run. Each report's pages are appended to rptMain, which is
' previewed or printed according to the Preview setting.
Option Strict Off
Option Explicit On

Imports System.IO
Imports YDComProc
Imports YDComWait
Imports DataDynamics.ActiveReports
Imports YDComPreview

Module ModuleYDdrjt01

    Public rptMain As New ActiveReport
    Public ComSelJg As New ClassComSelJgInfo
    Public Preview As Boolean
    Public CityMei As String
    Public SvcMonth As String
    Public JuryouDate As String
    Public TuutiDate As String
    Public Mongon As Boolean
    Public ReportCount As Integer

    ''' <summary>
    ''' Opened and closed by Main, read by SelectInfoReadLine; it must be open before that function
    ''' is called.
    ''' </summary>
    Public trCSV As TextReader
    ''' <summary>
    ''' Overwritten for every line read, so it holds only the record for the report currently being
    ''' run.
    ''' </summary>
    Public CSVItem() As String

    <STAThread()> _
    Sub Main(ByVal ComandLine() As String)
        Dim rpt As AReportDairi
        Dim iCnt As Integer
        Dim wrkFileNa As String
        Dim fm As FormPreview

        Dim ClsComReg As New ClassComReg              'レジストリアクセスクラス
        Dim WinTmpPath As String

        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' The check is a case-sensitive prefix match: "YD01" passes, while "yd01" or "XY"
            ' stops the program.
            If Mid(ComandLine(0), 1, 2) <> "YD" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        ' File names are appended to this value directly, so it must already end with a path
        ' separator.
        WinTmpPath = ClsComReg.ReadRegValue("COMMON", "TempPath")
        ClsComReg = Nothing

        If Not ReadPrintInfo(WinTmpPath) Then
            End
        End If

        If Not ComSelJg.InputJgInfo Then
            End
        End If

        wrkFileNa = WinTmpPath & "YDJkySel.txt"

        'ファイルオープン
        Try
            trCSV = My.Computer.FileSystem.OpenTextFileReader(wrkFileNa, System.Text.Encoding.Default)
        Catch ex As System.Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            End
        End Try

        Dim Wait As New FormWait
        With Wait
            ' The bar maximum comes from the seventh line of the print info file, not from the
            ' number of lines in the selection file.
            .BarMaxValue = ReportCount
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        Wait.Show()
        Application.DoEvents()

        iCnt = 0

        ' Each selection line gives one report run, and all of its pages are added to rptMain.
        Do While SelectInfoReadLine()
            rpt = New AReportDairi
            rpt.Run()
            '----------
            rptMain.Document.Pages.AddRange(rpt.Document.Pages)
            '----------
            rpt.Dispose()
            rpt = Nothing

            iCnt = iCnt + 1
            Wait.BarValue = iCnt
        Loop

        trCSV.Close()
        ComSelJg = Nothing

        Wait.Close()
        Wait = Nothing

        rptMain.Document.Name = "代理受領通知書"

        ' Preview comes from the sixth line of the print info file.
        If Preview Then
            fm = New FormPreview
            fm.ViewReport = rptMain
            fm.ShowDialog()
            fm = Nothing
        Else
            rptMain.Document.Print(True, True, False)
        End If

        rptMain = Nothing

    End Sub

    'プリンタ情報の取得
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        Dim FileExist As Boolean
        Dim PrintInfoArray() As String
        Dim i As Integer
        Dim TextlineReader As TextReader

        FilePath = FilePath & "YDPrtInfo.txt"

        '帳票出力情報ファイルの存在チェック
        FileExist = My.Computer.FileSystem.FileExists(FilePath)
        If FileExist = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Try
            TextlineReader = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        ReDim PrintInfoArray(6)
        i = 0
        '行の取り込み
        Try
            Do While TextlineReader.Peek <> -1
                PrintInfoArray(i) = TextlineReader.ReadLine()
                i = i + 1
            Loop

            TextlineReader.Close()
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            TextlineReader.Close()
            Return False
        End Try

        CityMei = PrintInfoArray(0)
        SvcMonth = PrintInfoArray(1)
        JuryouDate = PrintInfoArray(2)
        TuutiDate = PrintInfoArray(3)
        Mongon = CBool(PrintInfoArray(4))
        Preview = CBool(PrintInfoArray(5))
        ReportCount = CInt(PrintInfoArray(6))

        Return True

    End Function

    'テキストファイルから1行読み込み
    Private Function SelectInfoReadLine() As Boolean

        Dim wkstr As String

        ' Peek returns -1 at the end of the file, which ends the loop in Main.
        If trCSV.Peek = -1 Then
            Return False
        End If

        wkstr = trCSV.ReadLine

        ' All double quotes are removed before splitting on commas. So "A","B,C" gives three
        ' items: A, B and C.
        CSVItem = Split(Replace(wkstr, """", ""), ",")

        Return True

    End Function

    '電話番号の置き換え ADD 2013/11/7
    Public Function TelNoFormat(ByVal TelNo As String) As String

        Dim wkstr As String

        wkstr = Replace(TelNo, " ", "")
        ' Spaces are removed first, so " - - " becomes "--" and returns an empty string. A value
        ' such as "03-1234" is returned unchanged.
        If wkstr = "--" Then
            Return ""
        Else
            Return wkstr
        End If

    End Function

End Module
