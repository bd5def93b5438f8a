'************************************************************************************************
'   機能：処理中の待ち画面（メッセージと進捗バー）
'************************************************************************************************
Public Class FormWait

    ' 進捗バーの最大値
    Public Property BarMaxValue() As Integer
        Get
            Return ProgressBarWait.Maximum
        End Get
        Set(ByVal value As Integer)
            ProgressBarWait.Maximum = value
        End Set
    End Property

    ' 進捗バーの現在値（最大値を超えない）
    Public Property BarValue() As Integer
        Get
            Return ProgressBarWait.Value
        End Get
        Set(ByVal value As Integer)
            ' The value is clamped to the maximum, so a count past the end does not throw. Refresh
            ' repaints at once, so the bar moves even while a long loop on the UI thread holds
            ' back normal painting.
            ProgressBarWait.Value = Math.Min(value, ProgressBarWait.Maximum)
            Me.Refresh()
        End Set
    End Property

    ' 待ちメッセージ
    Public Property WaitMessage() As String
        Get
            Return LabelMessage.Text
        End Get
        Set(ByVal value As String)
            LabelMessage.Text = value
        End Set
    End Property

End Class
