Option Strict Off
Option Explicit On

Module ModuleYDdrjt00

    ' 一時処理中作業フォルダ名（区切り文字で終わる）
    Public TempPath As String

    <STAThread()> _
    Sub Main()
        Application.EnableVisualStyles()
        ' Application.Run shows the selection form as the main window, and the process ends when
        ' that form closes.
        Application.Run(New FormSelect)
    End Sub

End Module
