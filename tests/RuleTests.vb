Imports Xunit
Imports YDComProc

' The rules that the jobs rest on.
Public Class RuleTests

    ' The era dates themselves are checked on the printed notices.
    <Fact>
    Public Sub LongDateToStringGivesNothingForWhatIsNoDate()
        ' "2024-03" has no day, so it is not a date, and the result is an empty string rather than
        ' an exception.
        Assert.Equal("", New ClassComProc().LongDateToString("2024-03", ClassComProc.DateFormat.Common1, False, False))
    End Sub

    <Fact>
    Public Sub TelNoFormatDropsSpaces()
        ' TelNoFormat is found by reflection in the YDdrjt01 assembly; it is invoked with Nothing
        ' as a module method, which has no instance.
        Dim TelNoFormat As Reflection.MethodInfo = Type.GetType("YDdrjt01.ModuleYDdrjt01, YDdrjt01").GetMethod("TelNoFormat")
        Assert.Equal("03-1234", TelNoFormat.Invoke(Nothing, {" 03-1234 "}))
    End Sub

    <Fact>
    Public Sub ProviderFileIsReadBackOrWritingGivesMessage()
        ' Called only for its fresh folder and registry values; the returned path is not needed.
        NewWork()
        Dim Written As New ClassComSelJgInfo With {.JgyNo = "1", .JgyMei = "名", .PostCD = "2", .Address = "所", .TelNo = "3,4", .KanriPost = "職", .KanriMei = "氏"}
        Assert.True(Written.OutputJgInfo())
        Dim Read As New ClassComSelJgInfo
        Assert.True(Read.InputJgInfo())
        Assert.Equal("1|名|2|所|3,4|職|氏", String.Join("|", Read.JgyNo, Read.JgyMei, Read.PostCD, Read.Address, Read.TelNo, Read.KanriPost, Read.KanriMei))

        ' Pointing TempPath at a folder that does not exist makes OutputJgInfo return False and
        ' show one message.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\YD\COMMON").SetValue("TempPath", "/nonexistent/")
        Assert.Single(Answer(Sub() Assert.False(Written.OutputJgInfo())))
    End Sub

End Class
