Imports System.Globalization
Imports System.IO

'************************************************************************************************
'   機能：共通処理クラス
'************************************************************************************************
Public Class ClassComProc

    ' 日付の表示形式
    Public Enum DateFormat
        Common1     ' 和暦 ggy年M月d日（年月だけのときは ggy年M月）
    End Enum

    '************************************************************************************************
    '   機能：印刷処理のチェック
    '   戻値：True  - 印刷プロセスなし、または終了済み   False - 印刷処理中
    '************************************************************************************************
    Public Function ReportProcCheck(ByVal hProc As Process) As Boolean
        ' Nothing counts as no print run, so the check passes before any print program has been
        ' started. A process still running blocks the caller with a warning.
        If hProc IsNot Nothing AndAlso Not hProc.HasExited Then
            MsgBox("印刷処理中です。終了してから操作してください。", MsgBoxStyle.Exclamation)
            Return False
        End If
        Return True
    End Function

    '************************************************************************************************
    '   機能：フォームサイズを画面の作業領域に収める
    '************************************************************************************************
    Public Sub FormSizeInitialize(ByVal fm As Form)
        ' The form only shrinks, and its position is left as it is. On a 1280×984 working area,
        ' 1400×700 becomes 1280×700 and 800×600 stays as it is.
        Dim Area As Rectangle = Screen.FromControl(fm).WorkingArea
        fm.Size = New Size(Math.Min(fm.Width, Area.Width), Math.Min(fm.Height, Area.Height))
    End Sub

    '************************************************************************************************
    '   機能：アプリケーションと同じフォルダのプログラムを起動する
    '   戻値：プロセス（エラー時は Nothing）
    '************************************************************************************************
    Public Function ProcessStart(ByVal ProgramName As String, ByVal Argument As String) As Process
        Try
            ' ProgramName is given without its extension and must be an .exe in the application's
            ' base folder; "Abc" starts Abc.exe there. The Process returned can be passed to
            ' ReportProcCheck.
            Return Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ProgramName & ".exe"), Argument)
        Catch ex As Exception
            ' On failure the user sees a message and the caller gets Nothing, which
            ' ReportProcCheck treats as no printing in progress.
            SystemErrMsgShow("プログラム起動エラー", ex.Message)
            Return Nothing
        End Try
    End Function

    '************************************************************************************************
    '   機能：DBNull（または Nothing）を 0 に置き換える
    '************************************************************************************************
    Public Function DBNullToZero(ByVal Value As Object) As Object
        ' The replacement is an Integer 0 whatever the column's type, and any other value passes
        ' through unchanged.
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return 0
        End If
        Return Value
    End Function

    '************************************************************************************************
    '   機能：システムエラーメッセージの表示
    '************************************************************************************************
    Public Sub SystemErrMsgShow(ByVal Title As String, ByVal Message As String)
        MsgBox(Message, MsgBoxStyle.Critical, Title)
    End Sub

    '************************************************************************************************
    '   機能：yyyyMMdd（または yyyyMM）の文字列を和暦の日付文字列にする
    '   引数：ZeroPad - 年月日を２桁で表示   WeekDay - 曜日を付ける（年月日のときだけ）
    '   戻値：和暦の日付文字列（日付でないときは空文字）
    '************************************************************************************************
    Public Function LongDateToString(ByVal DateText As String, ByVal Format As DateFormat, _
        ByVal ZeroPad As Boolean, ByVal WeekDay As Boolean) As String

        Dim Japanese As New CultureInfo("ja-JP")
        Dim wDate As Date
        ' Length alone picks the form. Eight characters are read as yyyyMMdd and any other length
        ' as yyyyMM, so text of 7 or 9 characters fails to parse and gives "".
        Dim HasDay As Boolean = (Len(DateText) = 8)
        Dim Pattern As String

        ' The invariant culture reads the digits as a Gregorian date whatever the machine's
        ' settings. An impossible date, such as one with month 13, fails and gives "".
        If Not Date.TryParseExact(DateText, IIf(HasDay, "yyyyMMdd", "yyyyMM"), _
            CultureInfo.InvariantCulture, DateTimeStyles.None, wDate) Then
            Return ""
        End If

        ' The Japanese calendar has to be set on this culture object, because only then do gg (era
        ' name) and y (era year) give era-based output.
        Japanese.DateTimeFormat.Calendar = New JapaneseCalendar
        ' ZeroPad pads the era year, month and day to two digits: era year 5 month 3 shows as
        ' 05年03月 with it and as 5年3月 without it.
        Pattern = IIf(ZeroPad, "ggyy年MM月", "ggy年M月")
        If HasDay Then
            ' The day and the weekday are only added for an 8-character text, so WeekDay has no
            ' effect on a yyyyMM text. ddd gives the short Japanese weekday name in brackets.
            Pattern = Pattern & IIf(ZeroPad, "dd日", "d日") & IIf(WeekDay, "(ddd)", "")
        End If
        Return wDate.ToString(Pattern, Japanese)

    End Function

End Class
