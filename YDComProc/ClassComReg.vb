Imports Microsoft.Win32

'************************************************************************************************
'   機能：レジストリアクセスクラス（現在のユーザーの Software\YD\<セクション> を読む）
'************************************************************************************************
Public Class ClassComReg

    Private Const RegRoot As String = "Software\YD\"

    '************************************************************************************************
    '   機能：レジストリ値の取得
    '   引数：Section - セクション名   KeyName - 値の名前
    '   戻値：値の文字列（ないときは空文字）
    '************************************************************************************************
    Public Function ReadRegValue(ByVal Section As String, ByVal KeyName As String) As String
        ' OpenSubKey opens the key read-only and gives Nothing when the section is missing.
        ' Section "COMMON" reads HKEY_CURRENT_USER\Software\YD\COMMON, and Using closes the key on
        ' every return.
        Using RegKey As RegistryKey = Registry.CurrentUser.OpenSubKey(RegRoot & Section)
            If RegKey Is Nothing Then
                Return ""
            End If
            ' A missing value also gives "", and CStr turns a value that is not a string into
            ' text. Callers therefore cannot tell a missing setting from one that is set to empty
            ' text.
            Return CStr(RegKey.GetValue(KeyName, ""))
        End Using
    End Function

End Class
