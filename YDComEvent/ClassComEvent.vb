'************************************************************************************************
'   機能：入力コントロールのイベントクラス
'         フォーカスがある間、コントロールの背景色を指定色にする
'************************************************************************************************
Public Class ClassComEvent

    ''' <summary>
    ''' WithEvents ties the Enter and Leave handlers below to whichever control BindControl stored
    ''' last.
    ''' </summary>
    Private WithEvents BindCtl As Control
    Private FocusColor As Color
    ''' <summary>
    ''' The back colour the control had when it gained focus, which Leave puts back.
    ''' </summary>
    Private OwnColor As Color

    '************************************************************************************************
    '   機能：コントロールをバインドする
    '   引数：ctl - 入力コントロール   FocusBackColor - フォーカスがある間の背景色
    '************************************************************************************************
    Public Sub BindControl(ByVal ctl As Control, ByVal FocusBackColor As Color)
        BindCtl = ctl
        FocusColor = FocusBackColor
    End Sub

    Private Sub BindCtl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindCtl.Enter
        ' The colour is saved again on every Enter, so a colour set on the control while it had no
        ' focus is still the one restored.
        OwnColor = BindCtl.BackColor
        BindCtl.BackColor = FocusColor
    End Sub

    Private Sub BindCtl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindCtl.Leave
        BindCtl.BackColor = OwnColor
    End Sub

End Class
