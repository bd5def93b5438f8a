<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportDairi
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        'このコード呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()
    End Sub

    'ActiveReport は Dispose を上書きして、コンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
     MyBase.Dispose(disposing)
    End Sub
    
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportDairi))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.fldTsuuchibi = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyMei1 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei = New DataDynamics.ActiveReports.TextBox
        Me.fldKanriPost = New DataDynamics.ActiveReports.TextBox
        Me.fldKanrisyaName = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.fldTelephone = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.fldFax = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.fldJgyNo = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.fldSCMei = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyMei2 = New DataDynamics.ActiveReports.TextBox
        Me.fldJidouMei = New DataDynamics.ActiveReports.TextBox
        Me.fldTeikyouMonth = New DataDynamics.ActiveReports.TextBox
        Me.fldShienhiMei2 = New DataDynamics.ActiveReports.TextBox
        Me.fldJuryoubi = New DataDynamics.ActiveReports.TextBox
        Me.fldJuryouGaku = New DataDynamics.ActiveReports.TextBox
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.lblKoumokuTitle = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.fldSvcGaku = New DataDynamics.ActiveReports.TextBox
        Me.lblString = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtn = New DataDynamics.ActiveReports.TextBox
        Me.fldAGenmen = New DataDynamics.ActiveReports.TextBox
        Me.fldJoseiGaku = New DataDynamics.ActiveReports.TextBox
        Me.fldKyufuGaku = New DataDynamics.ActiveReports.TextBox
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTsuuchibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKanriPost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKanrisyaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSCMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTeikyouMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldShienhiMei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJuryoubi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJuryouGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoumokuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAGenmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyufuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.fldTsuuchibi, Me.fldJkyMei1, Me.fldJgyMei, Me.fldKanriPost, Me.fldKanrisyaName, Me.Label3, Me.fldTelephone, Me.Label4, Me.fldFax, Me.Label5, Me.fldJgyNo, Me.Label7, Me.Label32, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label51, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.fldSCMei, Me.fldJkyNo, Me.fldJkyMei2, Me.fldJidouMei, Me.fldTeikyouMonth, Me.fldShienhiMei2, Me.fldJuryoubi, Me.fldJuryouGaku, Me.Label16, Me.Label17, Me.lblKoumokuTitle, Me.Label34, Me.Label52, Me.fldSvcGaku, Me.lblString, Me.fldRyoFtn, Me.fldAGenmen, Me.fldJoseiGaku, Me.fldKyufuGaku, Me.Label58, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label2, Me.Label6})
        Me.Detail.Height = 9.770833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.557481!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label1.Text = "代理受領通知書"
        Me.Label1.Top = 0.01653544!
        Me.Label1.Width = 1.574306!
        '
        'fldTsuuchibi
        '
        Me.fldTsuuchibi.CanGrow = False
        Me.fldTsuuchibi.Height = 0.1979167!
        Me.fldTsuuchibi.Left = 4.897244!
        Me.fldTsuuchibi.Name = "fldTsuuchibi"
        Me.fldTsuuchibi.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.fldTsuuchibi.Text = "平成２２年２２月２２日"
        Me.fldTsuuchibi.Top = 0.3098425!
        Me.fldTsuuchibi.Width = 1.811024!
        '
        'fldJkyMei1
        '
        Me.fldJkyMei1.CanGrow = False
        Me.fldJkyMei1.Height = 0.8267716!
        Me.fldJkyMei1.Left = 0.01889764!
        Me.fldJkyMei1.Name = "fldJkyMei1"
        Me.fldJkyMei1.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: top"
        Me.fldJkyMei1.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５"
        Me.fldJkyMei1.Top = 0.507874!
        Me.fldJkyMei1.Width = 1.96875!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.39375!
        Me.fldJgyMei.Left = 4.25!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJgyMei.Top = 0.9023623!
        Me.fldJgyMei.Width = 2.458333!
        '
        'fldKanriPost
        '
        Me.fldKanriPost.CanGrow = False
        Me.fldKanriPost.Height = 0.1979167!
        Me.fldKanriPost.Left = 4.25!
        Me.fldKanriPost.MultiLine = False
        Me.fldKanriPost.Name = "fldKanriPost"
        Me.fldKanriPost.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldKanriPost.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７" & _
            "８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldKanriPost.Top = 1.291732!
        Me.fldKanriPost.Width = 1.072917!
        '
        'fldKanrisyaName
        '
        Me.fldKanrisyaName.CanGrow = False
        Me.fldKanrisyaName.Height = 0.1979167!
        Me.fldKanrisyaName.Left = 5.322835!
        Me.fldKanrisyaName.MultiLine = False
        Me.fldKanrisyaName.Name = "fldKanrisyaName"
        Me.fldKanrisyaName.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldKanrisyaName.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７" & _
            "８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldKanrisyaName.Top = 1.291732!
        Me.fldKanrisyaName.Width = 1.385417!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.25!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label3.Text = "電話番号"
        Me.Label3.Top = 1.489764!
        Me.Label3.Width = 0.7480315!
        '
        'fldTelephone
        '
        Me.fldTelephone.CanGrow = False
        Me.fldTelephone.Height = 0.1979167!
        Me.fldTelephone.Left = 5.0!
        Me.fldTelephone.Name = "fldTelephone"
        Me.fldTelephone.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldTelephone.Text = "12345-1234-1234"
        Me.fldTelephone.Top = 1.489764!
        Me.fldTelephone.Width = 1.708662!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.251969!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 0, 0, 0)
        Me.Label4.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label4.Text = "ＦＡＸ"
        Me.Label4.Top = 1.687402!
        Me.Label4.Width = 0.7480315!
        '
        'fldFax
        '
        Me.fldFax.CanGrow = False
        Me.fldFax.Height = 0.1979167!
        Me.fldFax.Left = 5.0!
        Me.fldFax.Name = "fldFax"
        Me.fldFax.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldFax.Text = "12345-1234-1234"
        Me.fldFax.Top = 1.687402!
        Me.fldFax.Width = 1.708662!
        '
        'Label5
        '
        Me.Label5.Height = 0.6875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.02086614!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 11.5pt"
        Me.Label5.Text = "　あなたに提供した下記のサービスに要した費用について、市町村から下記のとおり支払いを受けましたので、お知らせします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  このお知らせの内容に疑義がある場合は、当事業所もしくは受給者証に記載された市町" & _
            "村にお問い合わせください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.Top = 2.165354!
        Me.Label5.Width = 6.698032!
        '
        'fldJgyNo
        '
        Me.fldJgyNo.CanGrow = False
        Me.fldJgyNo.Height = 0.1979167!
        Me.fldJgyNo.Left = 4.25!
        Me.fldJgyNo.Name = "fldJgyNo"
        Me.fldJgyNo.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldJgyNo.Text = "１２３４５６７８９●"
        Me.fldJgyNo.Top = 0.7043307!
        Me.fldJgyNo.Width = 1.653543!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.266667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label7.Text = "記"
        Me.Label7.Top = 3.049305!
        Me.Label7.Width = 0.1972222!
        '
        'Label32
        '
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label32.Height = 0.3958333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.02086614!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label32.Text = "    市町村"
        Me.Label32.Top = 3.437402!
        Me.Label32.Width = 2.760417!
        '
        'Label36
        '
        Me.Label36.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label36.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.3958333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.02086614!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label36.Text = "    受給者証番号"
        Me.Label36.Top = 3.833071!
        Me.Label36.Width = 2.760417!
        '
        'Label37
        '
        Me.Label37.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label37.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.3958333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.02086614!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label37.Text = "    支給決定者　氏名"
        Me.Label37.Top = 4.228741!
        Me.Label37.Width = 2.760417!
        '
        'Label38
        '
        Me.Label38.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label38.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.3958333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.02086614!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label38.Text = "    支給決定児童　氏名"
        Me.Label38.Top = 4.62441!
        Me.Label38.Width = 2.760417!
        '
        'Label39
        '
        Me.Label39.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label39.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.3958333!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.02086614!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label39.Text = "    サービス提供年月"
        Me.Label39.Top = 5.020079!
        Me.Label39.Width = 2.760417!
        '
        'Label40
        '
        Me.Label40.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label40.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.3958333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.02086614!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label40.Text = "    受領した給付費名"
        Me.Label40.Top = 5.415749!
        Me.Label40.Width = 2.760417!
        '
        'Label41
        '
        Me.Label41.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label41.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.3958333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.02086614!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label41.Text = "    受領日"
        Me.Label41.Top = 5.811418!
        Me.Label41.Width = 2.760417!
        '
        'Label42
        '
        Me.Label42.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label42.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.3958333!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.02086614!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label42.Text = "    受領金額"
        Me.Label42.Top = 6.208268!
        Me.Label42.Width = 2.760417!
        '
        'Label43
        '
        Me.Label43.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label43.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label43.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 3.145833!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.02086614!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.Label43.Text = "内訳"
        Me.Label43.Top = 6.603938!
        Me.Label43.Width = 1.375!
        '
        'Label51
        '
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Height = 0.3958333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.781103!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label51.Text = Nothing
        Me.Label51.Top = 3.437402!
        Me.Label51.Width = 0.2083333!
        '
        'Label44
        '
        Me.Label44.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.3958333!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 2.781103!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label44.Text = Nothing
        Me.Label44.Top = 3.833071!
        Me.Label44.Width = 0.2083333!
        '
        'Label45
        '
        Me.Label45.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.3958333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.781103!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label45.Text = Nothing
        Me.Label45.Top = 4.228741!
        Me.Label45.Width = 0.2083333!
        '
        'Label46
        '
        Me.Label46.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.3958333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.781103!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label46.Text = Nothing
        Me.Label46.Top = 4.62441!
        Me.Label46.Width = 0.2083333!
        '
        'Label47
        '
        Me.Label47.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.3958333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 2.781103!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label47.Text = Nothing
        Me.Label47.Top = 5.020079!
        Me.Label47.Width = 0.2083333!
        '
        'Label48
        '
        Me.Label48.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.3958333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 2.781103!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label48.Text = Nothing
        Me.Label48.Top = 5.415749!
        Me.Label48.Width = 0.2083333!
        '
        'Label49
        '
        Me.Label49.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.3958333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 2.781103!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label49.Text = Nothing
        Me.Label49.Top = 5.812599!
        Me.Label49.Width = 0.2083333!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.3958333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.781103!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label50.Text = Nothing
        Me.Label50.Top = 6.208268!
        Me.Label50.Width = 0.2083333!
        '
        'fldSCMei
        '
        Me.fldSCMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSCMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSCMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSCMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSCMei.CanGrow = False
        Me.fldSCMei.Height = 0.3958333!
        Me.fldSCMei.Left = 2.989764!
        Me.fldSCMei.Name = "fldSCMei"
        Me.fldSCMei.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldSCMei.Text = Nothing
        Me.fldSCMei.Top = 3.437402!
        Me.fldSCMei.Width = 3.71875!
        '
        'fldJkyNo
        '
        Me.fldJkyNo.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyNo.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo.CanGrow = False
        Me.fldJkyNo.Height = 0.3958333!
        Me.fldJkyNo.Left = 2.989764!
        Me.fldJkyNo.Name = "fldJkyNo"
        Me.fldJkyNo.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldJkyNo.Text = Nothing
        Me.fldJkyNo.Top = 3.833071!
        Me.fldJkyNo.Width = 3.71875!
        '
        'fldJkyMei2
        '
        Me.fldJkyMei2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJkyMei2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyMei2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyMei2.CanGrow = False
        Me.fldJkyMei2.Height = 0.3958333!
        Me.fldJkyMei2.Left = 2.989764!
        Me.fldJkyMei2.Name = "fldJkyMei2"
        Me.fldJkyMei2.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldJkyMei2.Text = resources.GetString("fldJkyMei2.Text")
        Me.fldJkyMei2.Top = 4.228741!
        Me.fldJkyMei2.Width = 3.71875!
        '
        'fldJidouMei
        '
        Me.fldJidouMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJidouMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJidouMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJidouMei.CanGrow = False
        Me.fldJidouMei.Height = 0.3958333!
        Me.fldJidouMei.Left = 2.989764!
        Me.fldJidouMei.Name = "fldJidouMei"
        Me.fldJidouMei.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldJidouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldJidouMei.Top = 4.62441!
        Me.fldJidouMei.Width = 3.71875!
        '
        'fldTeikyouMonth
        '
        Me.fldTeikyouMonth.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTeikyouMonth.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTeikyouMonth.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTeikyouMonth.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTeikyouMonth.CanGrow = False
        Me.fldTeikyouMonth.Height = 0.3958333!
        Me.fldTeikyouMonth.Left = 2.989764!
        Me.fldTeikyouMonth.Name = "fldTeikyouMonth"
        Me.fldTeikyouMonth.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldTeikyouMonth.Text = Nothing
        Me.fldTeikyouMonth.Top = 5.020079!
        Me.fldTeikyouMonth.Width = 3.71875!
        '
        'fldShienhiMei2
        '
        Me.fldShienhiMei2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldShienhiMei2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldShienhiMei2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldShienhiMei2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldShienhiMei2.CanGrow = False
        Me.fldShienhiMei2.Height = 0.3958333!
        Me.fldShienhiMei2.Left = 2.989764!
        Me.fldShienhiMei2.Name = "fldShienhiMei2"
        Me.fldShienhiMei2.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle"
        Me.fldShienhiMei2.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.fldShienhiMei2.Top = 5.415749!
        Me.fldShienhiMei2.Width = 3.71875!
        '
        'fldJuryoubi
        '
        Me.fldJuryoubi.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJuryoubi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJuryoubi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJuryoubi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJuryoubi.CanGrow = False
        Me.fldJuryoubi.Height = 0.3958333!
        Me.fldJuryoubi.Left = 2.989764!
        Me.fldJuryoubi.Name = "fldJuryoubi"
        Me.fldJuryoubi.Style = "font-family: ＭＳ ゴシック; font-size: 11.5pt; vertical-align: middle"
        Me.fldJuryoubi.Text = Nothing
        Me.fldJuryoubi.Top = 5.812599!
        Me.fldJuryoubi.Width = 3.71875!
        '
        'fldJuryouGaku
        '
        Me.fldJuryouGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJuryouGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJuryouGaku.CanGrow = False
        Me.fldJuryouGaku.Height = 0.3958333!
        Me.fldJuryouGaku.Left = 2.989764!
        Me.fldJuryouGaku.Name = "fldJuryouGaku"
        Me.fldJuryouGaku.OutputFormat = resources.GetString("fldJuryouGaku.OutputFormat")
        Me.fldJuryouGaku.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldJuryouGaku.Text = Nothing
        Me.fldJuryouGaku.Top = 6.208268!
        Me.fldJuryouGaku.Width = 2.833333!
        '
        'Label16
        '
        Me.Label16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.7708333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.395669!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.Label16.Text = "サービス金額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ａ）"
        Me.Label16.Top = 6.603938!
        Me.Label16.Width = 1.385417!
        '
        'Label17
        '
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.59375!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.395669!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.Label17.Text = "利用者負担額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ｂ）"
        Me.Label17.Top = 7.374804!
        Me.Label17.Width = 1.385417!
        '
        'lblKoumokuTitle
        '
        Me.lblKoumokuTitle.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKoumokuTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKoumokuTitle.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKoumokuTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKoumokuTitle.Height = 0.59375!
        Me.lblKoumokuTitle.HyperLink = Nothing
        Me.lblKoumokuTitle.Left = 1.395669!
        Me.lblKoumokuTitle.Name = "lblKoumokuTitle"
        Me.lblKoumokuTitle.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.lblKoumokuTitle.Text = "Ａ型事業者減免額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ｃ）"
        Me.lblKoumokuTitle.Top = 7.968504!
        Me.lblKoumokuTitle.Width = 1.385417!
        '
        'Label34
        '
        Me.Label34.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.59375!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.395669!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.Label34.Text = "自治体助成額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ｄ）"
        Me.Label34.Top = 8.562205!
        Me.Label34.Width = 1.385417!
        '
        'Label52
        '
        Me.Label52.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.59375!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 1.395669!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 11.5pt; text-align: center; vertical-align: middle"
        Me.Label52.Text = "給付費額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ａ)-(Ｂ)-(Ｃ)-(Ｄ)"
        Me.Label52.Top = 9.155906!
        Me.Label52.Width = 1.385417!
        '
        'fldSvcGaku
        '
        Me.fldSvcGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcGaku.CanGrow = False
        Me.fldSvcGaku.Height = 0.4791667!
        Me.fldSvcGaku.Left = 2.781103!
        Me.fldSvcGaku.Name = "fldSvcGaku"
        Me.fldSvcGaku.OutputFormat = resources.GetString("fldSvcGaku.OutputFormat")
        Me.fldSvcGaku.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: bott" & _
            "om"
        Me.fldSvcGaku.Text = Nothing
        Me.fldSvcGaku.Top = 6.603938!
        Me.fldSvcGaku.Width = 3.041667!
        '
        'lblString
        '
        Me.lblString.Height = 0.2916665!
        Me.lblString.HyperLink = Nothing
        Me.lblString.Left = 4.13504!
        Me.lblString.Name = "lblString"
        Me.lblString.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.lblString.Text = "（別紙明細書のとおり）"
        Me.lblString.Top = 7.083071!
        Me.lblString.Width = 1.68773!
        '
        'fldRyoFtn
        '
        Me.fldRyoFtn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.CanGrow = False
        Me.fldRyoFtn.Height = 0.59375!
        Me.fldRyoFtn.Left = 2.781103!
        Me.fldRyoFtn.Name = "fldRyoFtn"
        Me.fldRyoFtn.OutputFormat = resources.GetString("fldRyoFtn.OutputFormat")
        Me.fldRyoFtn.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldRyoFtn.Text = Nothing
        Me.fldRyoFtn.Top = 7.374804!
        Me.fldRyoFtn.Width = 3.041667!
        '
        'fldAGenmen
        '
        Me.fldAGenmen.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAGenmen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAGenmen.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAGenmen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAGenmen.CanGrow = False
        Me.fldAGenmen.Height = 0.59375!
        Me.fldAGenmen.Left = 2.781103!
        Me.fldAGenmen.Name = "fldAGenmen"
        Me.fldAGenmen.OutputFormat = resources.GetString("fldAGenmen.OutputFormat")
        Me.fldAGenmen.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldAGenmen.Text = Nothing
        Me.fldAGenmen.Top = 7.968504!
        Me.fldAGenmen.Width = 3.041667!
        '
        'fldJoseiGaku
        '
        Me.fldJoseiGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoseiGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJoseiGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJoseiGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJoseiGaku.CanGrow = False
        Me.fldJoseiGaku.Height = 0.59375!
        Me.fldJoseiGaku.Left = 2.781103!
        Me.fldJoseiGaku.Name = "fldJoseiGaku"
        Me.fldJoseiGaku.OutputFormat = resources.GetString("fldJoseiGaku.OutputFormat")
        Me.fldJoseiGaku.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldJoseiGaku.Text = Nothing
        Me.fldJoseiGaku.Top = 8.562205!
        Me.fldJoseiGaku.Width = 3.041667!
        '
        'fldKyufuGaku
        '
        Me.fldKyufuGaku.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyufuGaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyufuGaku.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyufuGaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyufuGaku.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyufuGaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyufuGaku.CanGrow = False
        Me.fldKyufuGaku.Height = 0.59375!
        Me.fldKyufuGaku.Left = 2.781103!
        Me.fldKyufuGaku.Name = "fldKyufuGaku"
        Me.fldKyufuGaku.OutputFormat = resources.GetString("fldKyufuGaku.OutputFormat")
        Me.fldKyufuGaku.Style = "font-family: ＭＳ ゴシック; font-size: 14.5pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.fldKyufuGaku.Text = Nothing
        Me.fldKyufuGaku.Top = 9.155906!
        Me.fldKyufuGaku.Width = 3.041667!
        '
        'Label58
        '
        Me.Label58.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label58.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.3958333!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 5.823229!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label58.Text = Nothing
        Me.Label58.Top = 6.208268!
        Me.Label58.Width = 0.8854167!
        '
        'Label53
        '
        Me.Label53.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label53.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.7708333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.823229!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label53.Text = Nothing
        Me.Label53.Top = 6.603938!
        Me.Label53.Width = 0.8854167!
        '
        'Label54
        '
        Me.Label54.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label54.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.59375!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.823229!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label54.Text = Nothing
        Me.Label54.Top = 7.374804!
        Me.Label54.Width = 0.8854167!
        '
        'Label55
        '
        Me.Label55.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label55.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.59375!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.823229!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label55.Text = Nothing
        Me.Label55.Top = 7.968504!
        Me.Label55.Width = 0.8854167!
        '
        'Label56
        '
        Me.Label56.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label56.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.59375!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.823229!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label56.Text = Nothing
        Me.Label56.Top = 8.562205!
        Me.Label56.Width = 0.8854167!
        '
        'Label57
        '
        Me.Label57.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label57.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label57.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.59375!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 5.823229!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 11.5pt; vertical-align: middle"
        Me.Label57.Text = Nothing
        Me.Label57.Top = 9.155906!
        Me.Label57.Width = 0.8854167!
        '
        'Label2
        '
        Me.Label2.Height = 0.1965278!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.437402!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.Label2.Text = "介護給付費・訓練等給付費"
        Me.Label2.Top = 0.01653543!
        Me.Label2.Width = 1.937402!
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2916667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.781103!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.Label6.Text = ""
        Me.Label6.Top = 7.083071!
        Me.Label6.Width = 1.354331!
        '
        'AReportDairi
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.9055118!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.9448819!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.729167!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: " & _
                    "bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTsuuchibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKanriPost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKanrisyaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSCMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTeikyouMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldShienhiMei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJuryoubi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJuryouGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoumokuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAGenmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyufuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTsuuchibi As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyMei1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKanriPost As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKanrisyaName As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents fldFax As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSCMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyMei2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTeikyouMonth As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldShienhiMei2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJuryoubi As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJuryouGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKoumokuTitle As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSvcGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblString As DataDynamics.ActiveReports.Label
    Private WithEvents fldRyoFtn As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAGenmen As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJoseiGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyufuGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
End Class
