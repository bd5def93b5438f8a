Imports System.IO
Imports Xunit
Imports YDComProc

' The rules that the jobs rest on.
Public Class RuleTests

    <Fact>
    Public Sub LongDateToStringGivesTheEraDate()
        Dim ComProc As New ClassComProc
        Assert.Equal("令和6年3月15日", ComProc.LongDateToString("20240315", ClassComProc.DateFormat.Common1, False, False))
        Assert.Equal("令和6年3月", ComProc.LongDateToString("202403", ClassComProc.DateFormat.Common1, False, False))
        Assert.Equal("平成31年4月30日", ComProc.LongDateToString("20190430", ClassComProc.DateFormat.Common1, False, False))
        Assert.Equal("", ComProc.LongDateToString("", ClassComProc.DateFormat.Common1, False, False))
    End Sub

    <Fact>
    Public Sub TelNoFormatDropsSpacesAndBlankNumbers()
        Dim TelNoFormat As Reflection.MethodInfo = Type.GetType("YDdrjt01.ModuleYDdrjt01, YDdrjt01").GetMethod("TelNoFormat")
        Assert.Equal("", TelNoFormat.Invoke(Nothing, {" - - "}))
        Assert.Equal("03-1234", TelNoFormat.Invoke(Nothing, {" 03-1234 "}))
    End Sub

    <Fact>
    Public Sub ProviderFileIsReadBackOrGivesMessage()
        NewWork()
        Dim Written As New ClassComSelJgInfo With {.JgyNo = "1", .JgyMei = "名", .PostCD = "2", .Address = "所", .TelNo = "3,4", .KanriPost = "職", .KanriMei = "氏"}
        Assert.True(Written.OutputJgInfo())
        Dim Read As New ClassComSelJgInfo
        Assert.True(Read.InputJgInfo())
        Assert.Equal("1|名|2|所|3,4|職|氏", String.Join("|", Read.JgyNo, Read.JgyMei, Read.PostCD, Read.Address, Read.TelNo, Read.KanriPost, Read.KanriMei))

        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\YD\COMMON").SetValue("TempPath", "/nonexistent/")
        Assert.Single(Answer(Sub() Assert.False(Written.OutputJgInfo())))
        Assert.Single(Answer(Sub() Assert.False(Read.InputJgInfo())))
    End Sub

    <Fact>
    Public Sub ReportProcCheckRefusesOnlyWhileTheProcessRuns()
        Dim ComProc As New ClassComProc
        Assert.True(ComProc.ReportProcCheck(Nothing))
        Using Running As Process = Process.Start("sleep", "30")
            Dim Refused As Boolean = True
            Assert.Single(Answer(Sub() Refused = Not ComProc.ReportProcCheck(Running)))
            Assert.True(Refused)
            Running.Kill()
            Running.WaitForExit()
            Assert.True(ComProc.ReportProcCheck(Running))
        End Using
    End Sub

End Class
