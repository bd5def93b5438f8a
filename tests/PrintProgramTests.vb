Imports System.IO
Imports Xunit

' YDdrjt01 run as a child process (it ends with End) over the files that YDdrjt00 writes.
Public Class PrintProgramTests

    ''' <summary>
    ''' A fresh work folder for each test; the input files of the print program are written under
    ''' it.
    ''' </summary>
    Private ReadOnly TempPath As String = NewWork()

    ''' <summary>
    ''' The provider file is written through OutputJgInfo, and the options file has seven lines with
    ''' the wording and preview flags passed in. The second selection line has a quoted name, no
    ''' child, zero amounts and no service kind.
    ''' </summary>
    Private Sub WriteFiles(ByVal Mongon As String, ByVal Preview As String)
        Dim Provider As New YDComProc.ClassComSelJgInfo With {
            .JgyNo = "1410000002", .JgyMei = "あおぞら", .PostCD = "", .Address = "",
            .TelNo = " - - ,045-987-6543", .KanriPost = "施設長", .KanriMei = "佐藤　花子"}
        Assert.True(Provider.OutputJgInfo())
        File.WriteAllLines(TempPath & "YDPrtInfo.txt", {"神奈川県", "201904", "20190430", "20190501", Mongon, Preview, "2"})
        File.WriteAllLines(TempPath & "YDJkySel.txt", {
            "1400000044,伊藤　誠,伊藤　陽菜,40000,36000,0,500,4000,児童発達支援費",
            "1400000055,""小林　愛"",,12345,10000,0,0,0,"})
    End Sub

    ' Each page as name -> text.
    Private Shared Function Pages(ByVal Output As String) As List(Of Dictionary(Of String, String))
        ' Splits the output at "--- " marks and drops the text before the first one. In each page
        ' it skips the mark's own line and splits every other line at a tab. For example,
        ' "fldFax<Tab>045-987-6543" gives key fldFax, and a line without a tab maps to "".
        Return Output.Split({"--- "}, StringSplitOptions.None).Skip(1).Select(
            Function(Page) Page.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Skip(1).Select(
                Function(Line) Line.TrimEnd(ChrW(13)).Split(vbTab(0))).ToDictionary(
                Function(Item) Item(0), Function(Item) If(Item.Length > 1, Item(1), ""))).ToList()
    End Function

    <Fact>
    Public Sub PrintsOneNoticePerSelectedRecipient()
        WriteFiles("False", "False")
        ' "YDdrjt00" is the one start argument the print program accepts;
        ' WrongStartOrMissingPrintInfoEndsWithMessage shows others refused.
        Dim Output As String = RunPrintProgram("YDdrjt00")
        Assert.StartsWith("代理受領通知書", Output)
        Dim Printed As List(Of Dictionary(Of String, String)) = Pages(Output)
        Assert.Equal(2, Printed.Count)
        Dim First As Dictionary(Of String, String) = Printed(0)
        ' The notice date 20190501 and receipt date 20190430 fall on either side of the era
        ' change, so they print under different era names.
        Assert.Equal("令和１年５月１日", First("fldTsuuchibi"))
        Assert.Equal("平成３１年４月３０日", First("fldJuryoubi"))
        Assert.Equal("平成３１年４月", First("fldTeikyouMonth"))
        Assert.Equal("１４１００００００２", First("fldJgyNo"))
        ' The telephone part " - - " holds only dashes and spaces and prints empty, while the fax
        ' part after the comma is kept.
        Assert.Equal("", First("fldTelephone"))
        Assert.Equal("045-987-6543", First("fldFax"))
        Assert.Equal("神奈川県", First("fldSCMei"))
        Assert.Equal("１４００００００４４", First("fldJkyNo"))
        Assert.Equal("伊藤　誠　様", First("fldJkyMei2"))
        Assert.Equal("伊藤　陽菜　様", First("fldJidouMei"))
        Assert.Equal("児童発達支援費", First("fldShienhiMei2"))
        ' Amounts print in full-width digits with a comma and a yen sign: 36000 becomes ３６，０００円.
        Assert.Equal("３６，０００円", First("fldJuryouGaku"))
        Assert.Equal("４０，０００円", First("fldSvcGaku"))
        Assert.Equal("４，０００円", First("fldRyoFtn"))
        Assert.Equal("５００円", First("fldJoseiGaku"))
        ' With the wording flag False, the page has no lblString entry at all.
        Assert.False(First.ContainsKey("lblString"))
        ' Quotes are dropped; no child leaves the designer's sample text off.
        Assert.Equal("小林　愛　様", Printed(1)("fldJkyMei1"))
        Assert.Equal("", Printed(1)("fldJidouMei"))
        Assert.Equal("１２，３４５円", Printed(1)("fldSvcGaku"))
    End Sub

    <Fact>
    Public Sub PreviewShowsTheSamePagesWithTheWording()
        WriteFiles("True", "True")
        Dim Output As String = RunPrintProgram("YDdrjt00")
        ' Carriage returns are removed first. In preview the title never stands on a line of its
        ' own, unlike print output, which starts with it.
        Assert.DoesNotContain(vbLf & "代理受領通知書" & vbLf, Output.Replace(vbCr, ""))
        Dim Shown As List(Of Dictionary(Of String, String)) = Pages(Output.Replace(vbCr, ""))
        Assert.Equal(2, Shown.Count)
        Assert.Equal("（別紙明細書のとおり）", Shown(0)("lblString"))
        Assert.Equal("３６，０００円", Shown(0)("fldJuryouGaku"))
    End Sub

    <Fact>
    Public Sub WrongStartOrMissingPrintInfoEndsWithMessage()
        ' No argument and a wrong argument give the same message. A right argument without the
        ' options file gives another, and without the provider file the output names that file.
        Assert.Equal("不正な起動です。", RunPrintProgram().Trim())
        Assert.Equal("不正な起動です。", RunPrintProgram("XYdrjt00").Trim())
        Assert.Equal("帳票出力情報ファイルがありません。", RunPrintProgram("YDdrjt00").Trim())
        File.WriteAllLines(TempPath & "YDPrtInfo.txt", {"東京都", "202410", "20241201", "20241201", "True", "False", "1"})
        Assert.Contains("YDJgyInfo.txt", RunPrintProgram("YDdrjt00"))
    End Sub

End Class
