Imports System.IO
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports Xunit
Imports YDdrjt00

' FormSelect shown with its real libraries, over a database made from the shipped schema.
Public Class FormSelectTests

    ''' <summary>
    ''' Each test instance gets its own work folder, database and registry values from NewWork.
    ''' TempPath ends in "temp/", so the database sits one level up at TempPath &amp;
    ''' "../YukaidrDB.mdb".
    ''' </summary>
    Private ReadOnly TempPath As String = NewWork()

    ''' <summary>
    ''' Searches the whole control tree (the True argument) and casts the first match to T. A
    ''' missing name throws on index 0 and a wrong type throws on the cast, so a renamed control
    ''' fails the test.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal Form As Form, ByVal Name As String) As T
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' Toolbar buttons are ToolStripItems, not Controls, so Controls.Find cannot reach them; they
    ''' are looked up by name inside the strip called ToolStrip1.
    ''' </summary>
    Private Shared Function Tool(ByVal Form As Form, ByVal Name As String) As ToolStripItem
        Return Find(Of ToolStrip)(Form, "ToolStrip1").Items(Name)
    End Function

    ''' <summary>
    ''' PerformClick raises the button's Click event as a user click would, so the form's own show
    ''' handler runs.
    ''' </summary>
    Private Shared Sub ClickShow(ByVal Form As Form)
        Find(Of Button)(Form, "ButtonShow").PerformClick()
    End Sub

    ''' <summary>
    ''' Show followed by one DoEvents pass lets the form's start-up handlers run before controls are
    ''' read. The form is not disposed here, so each caller uses Using or ends it itself.
    ''' </summary>
    Private Shared Function ShowForm() As FormSelect
        Dim Form As New FormSelect
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>
    ''' Joins columns 1 to 12 of one row with "|", so one string comparison checks a whole data row.
    ''' Column 0 holds the tick and is left out.
    ''' </summary>
    Private Shared Function Cells(ByVal Grid As C1FlexGrid, ByVal Row As Integer) As String
        Return String.Join("|", Enumerable.Range(1, 12).Select(Function(Col) CStr(Grid(Row, Col))))
    End Function

    ''' <summary>
    ''' Takes the 1-based row number used with the grid, where row 0 is the header, and reads the
    ''' row at index Row - 1.
    ''' </summary>
    Private Shared Function RowColor(ByVal Grid As DataGridView, ByVal Row As Integer) As Color
        Return Grid.Rows(Row - 1).DefaultCellStyle.ForeColor
    End Function

    <Fact>
    Public Sub StartFillsTheScreen()
        Using Form As FormSelect = ShowForm()
            Assert.Equal("ゆう！ケア／支援費・請求（障害児）　代理受領通知書作成", Form.Text)
            Assert.Equal(2, Find(Of ComboBox)(Form, "ComboJigyoMei").Items.Count)
            Assert.Equal("1310000001", Find(Of Label)(Form, "LabelJigyoCD").Text)
            Assert.Equal("東京都", Find(Of ComboBox)(Form, "ComboCityMei").Text)
            Assert.Equal("13", Find(Of Label)(Form, "LabelCityCD").Text)
            ' Only year and month are compared, since the value also carries a day and time; for
            ' example, a run in March 2024 expects "202401".
            Assert.Equal(Format(DateAdd(DateInterval.Month, -2, Now), "yyyyMM"), Format(Find(Of GcDate)(Form, "GcDateSvcMonth").Value, "yyyyMM"))
            Assert.Equal(Today, Find(Of GcDate)(Form, "GcDateTuutiDay").Value.Value.Date)
            Assert.True(Find(Of CheckBox)(Form, "CheckMongon").Checked)
            ' A count of 1 is the header row alone, so nothing is listed before Show is pressed.
            Assert.Equal(1, Find(Of C1FlexGrid)(Form, "FGridList").Rows.Count)

            ' The box with the focus takes the focus colour, then its own again.
            Dim Month As GcDate = Find(Of GcDate)(Form, "GcDateSvcMonth")
            ' The colour is saved first so the test can check that the box returns to its own
            ' colour rather than to a fixed one.
            Dim OwnColor As Color = Month.BackColor
            Month.Select()
            ' Lets the focus change and its handlers finish before the colour is read.
            Application.DoEvents()
            Assert.Equal(Color.SandyBrown, Month.BackColor)
            Find(Of CheckBox)(Form, "CheckMongon").Select()
            Application.DoEvents()
            Assert.Equal(OwnColor, Month.BackColor)
            Assert.Equal(Color.LightCoral, Find(Of CheckBox)(Form, "CheckMongon").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutDatabaseShowsMessageAndCloses()
        ' NewWork created this file. The OleDb connection opens with FailIfMissing=True, so
        ' start-up fails here instead of creating an empty database.
        File.Delete(TempPath & "../YukaidrDB.mdb")
        Dim Form As FormSelect = Nothing
        ' Form is assigned inside the lambda so it can be checked after Answer has closed the
        ' start-up message.
        Dim Messages As List(Of String) = Answer(Sub() Form = ShowForm())
        Assert.Single(Messages)
        ' Both a disposed form and a merely hidden one are accepted.
        Assert.True(Form.IsDisposed OrElse Not Form.Visible)
    End Sub

    <Fact>
    Public Sub ShowListsTheRecipientsOfProviderMonthAndPrefecture()
        Using Form As FormSelect = ShowForm()
            Dim Grid As C1FlexGrid = Find(Of C1FlexGrid)(Form, "FGridList")
            ClickShow(Form)

            ' Four rows are the header plus three recipients, in the order checked below.
            Assert.Equal(4, Grid.Rows.Count)
            ' Billed = SeikyuuGaku + TkTaiSeikyuu; column 10 = DecRyoFtn - JoseiSeikyuu (Null as 0);
            ' each service kind once, with 費, joined by ・.
            Assert.Equal("1300000011|鈴木　一郎|スズキ イチロウ|鈴木　健太|スズキ ケンタ|50000|45000|0|0|5000||児童発達支援費・放課後等デイサービス費", Cells(Grid, 1))
            Assert.Equal("1300000033|高橋　優子|タカハシ ユウコ|||20000|18000|0|0|2000||", Cells(Grid, 2))
            Assert.Equal("1300000022|田中　美咲|タナカ ミサキ|田中　さくら|タナカ サクラ|30000|27000|0|1000|2000||放課後等デイサービス費", Cells(Grid, 3))
            ' A man with a boy is black; a woman, with or without a girl, red.
            Assert.Equal(Color.Black, RowColor(Grid, 1))
            Assert.Equal(Color.Red, RowColor(Grid, 2))
            Assert.Equal(Color.Red, RowColor(Grid, 3))
            Assert.True(Tool(Form, "TButtonPrint").Enabled)

            ' Another provider turns printing off; a man with a girl is red.
            Find(Of ComboBox)(Form, "ComboJigyoMei").SelectedIndex = 1
            ' Changing the provider alone turns printing off before Show is pressed again, since
            ' the listed rows belong to the earlier choice.
            Assert.False(Tool(Form, "TButtonPrint").Enabled)
            Find(Of ComboBox)(Form, "ComboCityMei").SelectedIndex = 1
            ClickShow(Form)
            ' With the second prefecture the grid holds the header plus a single recipient.
            Assert.Equal(2, Grid.Rows.Count)
            Assert.Equal("1400000044", Grid(1, 1))
            Assert.Equal(Color.Red, RowColor(Grid, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ShowWithNoneFoundOrNoMonthGivesMessage()
        Using Form As FormSelect = ShowForm()
            ' Index 2 of the prefecture list matches no recipient in the seed data, so Show gives
            ' the message and leaves printing off.
            Find(Of ComboBox)(Form, "ComboCityMei").SelectedIndex = 2
            Assert.Equal({"対象となる受給者がいません。"}, Answer(Sub() ClickShow(Form)))
            Assert.False(Tool(Form, "TButtonPrint").Enabled)

            ' An empty service month gives its own message, different from that for an empty
            ' result.
            Find(Of GcDate)(Form, "GcDateSvcMonth").Text = ""
            Assert.Equal({"サービス年月を指定してください。"}, Answer(Sub() ClickShow(Form)))
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllAndCancelAllTickEveryRow()
        Using Form As FormSelect = ShowForm()
            Dim Grid As C1FlexGrid = Find(Of C1FlexGrid)(Form, "FGridList")
            ClickShow(Form)
            Tool(Form, "TButtonAllSelect").PerformClick()
            ' Rows 1 to 3 are the three listed recipients; column 0 holds a Boolean tick, compared
            ' as a boxed value.
            Assert.All(Enumerable.Range(1, 3), Sub(Row) Assert.Equal(True, Grid(Row, 0)))
            Tool(Form, "TButtonAllCancel").PerformClick()
            Assert.All(Enumerable.Range(1, 3), Sub(Row) Assert.Equal(False, Grid(Row, 0)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintAndPreviewWriteTheFilesAndStartThePrintProgram()
        ' No Using here: the form must stay open while the preview process runs, and TButtonEnd
        ' disposes it at the end.
        Dim Form As FormSelect = ShowForm()
        Dim Grid As C1FlexGrid = Find(Of C1FlexGrid)(Form, "FGridList")
        ' hPrintProc is private, so it is read by reflection; Nothing means no print program has
        ' been started.
        Dim PrintProc As Reflection.FieldInfo = GetType(FormSelect).GetField("hPrintProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ClickShow(Form)

        ' Rows are listed but none is ticked, so printing gives a message and starts nothing.
        Assert.Equal({"出力する受給者を選択してください。"}, Answer(Sub() Tool(Form, "TButtonPrint").PerformClick()))
        Assert.Null(PrintProc.GetValue(Form))
        Find(Of GcDate)(Form, "GcDateJuryouDay").Text = ""
        Assert.Equal({"受領年月日を入力してください。"}, Answer(Sub() Tool(Form, "TButtonPrint").PerformClick()))
        ' This receipt date reappears as "20240305" in the options file below.
        Find(Of GcDate)(Form, "GcDateJuryouDay").Text = "2024年3月5日"

        Grid(3, 0) = True
        ' An options file that cannot be written gives a message, and nothing is started.
        Directory.CreateDirectory(TempPath & "YDPrtInfo.txt")
        Assert.Single(Answer(Sub() Tool(Form, "TButtonPrint").PerformClick()))
        Assert.Null(PrintProc.GetValue(Form))
        Directory.Delete(TempPath & "YDPrtInfo.txt")

        ' Only ticked rows are written, in the order the print program reads them.
        Tool(Form, "TButtonPrint").PerformClick()
        ' Waits for the started print program to finish before its input files are checked and
        ' then rewritten by the preview.
        CType(PrintProc.GetValue(Form), Process).WaitForExit()
        ' The grid row "1300000022|…|30000|27000|0|1000|2000||…" becomes this line without the two
        ' kana columns and the blank column 11.
        Assert.Equal({"1300000022,田中　美咲,田中　さくら,30000,27000,0,1000,2000,放課後等デイサービス費"}, File.ReadAllLines(TempPath & "YDJkySel.txt"))
        Dim PrintInfo() As String = File.ReadAllLines(TempPath & "YDPrtInfo.txt")
        ' The lines hold prefecture, service month, receipt date, notice date, wording box,
        ' preview flag and a last value. That value is 1 here with one ticked row and 2 below with
        ' two.
        Assert.Equal({"東京都", Format(DateAdd(DateInterval.Month, -2, Now), "yyyyMM"), "20240305", Format(Now, "yyyyMMdd"), "True", "False", "1"}, PrintInfo)
        ' Printing also writes the provider file; read back, it gives telephone and fax joined by
        ' a comma.
        Dim Provider As New YDComProc.ClassComSelJgInfo
        Assert.True(Provider.InputJgInfo())
        Assert.Equal("03-1234-5678,03-1234-5679", Provider.TelNo)

        Grid(1, 0) = True
        Find(Of CheckBox)(Form, "CheckMongon").Checked = False
        Tool(Form, "TButtonPreview").PerformClick()
        Assert.Equal(2, File.ReadAllLines(TempPath & "YDJkySel.txt").Length)
        ' Skip(4) leaves the last three lines: wording False since the box was cleared, preview
        ' True, and 2 for the two ticked rows.
        Assert.Equal({"False", "True", "2"}, File.ReadAllLines(TempPath & "YDPrtInfo.txt").Skip(4))

        ' The preview stays open: no second start and no closing until it ends.
        Dim Preview As Process = CType(PrintProc.GetValue(Form), Process)
        Assert.Single(Answer(Sub() Tool(Form, "TButtonPreview").PerformClick()))
        Assert.Same(Preview, PrintProc.GetValue(Form))
        Assert.Single(Answer(Sub() Tool(Form, "TButtonEnd").PerformClick()))
        Assert.True(Form.Visible)
        ' The process is killed and awaited so the form sees the preview end; only then does End
        ' dispose the form.
        Preview.Kill()
        Preview.WaitForExit()
        Tool(Form, "TButtonEnd").PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

End Class
