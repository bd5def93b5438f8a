<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelect
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField3 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelect))
        Dim DateDayField15 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateYearField As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField16 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateYearField4 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ComboJigyoMei = New System.Windows.Forms.ComboBox()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GcDateSvcMonth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton()
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GcDateJuryouDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckMongon = New System.Windows.Forms.CheckBox()
        Me.ComboCityMei = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GcDateTuutiDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateJuryouDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GcDateTuutiDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboJigyoMei
        '
        Me.ComboJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyoMei.FormattingEnabled = True
        Me.ComboJigyoMei.Location = New System.Drawing.Point(245, 65)
        Me.ComboJigyoMei.Name = "ComboJigyoMei"
        Me.ComboJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.ComboJigyoMei.TabIndex = 3
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(139, 65)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 2
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "サービス年月："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "都道府県　　："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "事業者　　　："
        '
        'GcDateSvcMonth
        '
        Me.GcDateSvcMonth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcMonth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcMonth.DefaultActiveField = DateMonthField3
        Me.GcDateSvcMonth.DropDown.AllowDrop = False
        Me.GcDateSvcMonth.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField7.Text = "年"
        DateLiteralField8.Text = "月"
        Me.GcDateSvcMonth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField3, DateLiteralField7, DateMonthField3, DateLiteralField8})
        Me.GcDateSvcMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcMonth.Location = New System.Drawing.Point(139, 125)
        Me.GcDateSvcMonth.Name = "GcDateSvcMonth"
        Me.GcDateSvcMonth.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcMonth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateSvcMonth.Size = New System.Drawing.Size(114, 24)
        Me.GcDateSvcMonth.TabIndex = 8
        Me.GcDateSvcMonth.Value = New Date(2011, 1, 7, 0, 0, 0, 0)
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "通知年月日　："
        '
        'ButtonShow
        '
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(304, 177)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(152, 32)
        Me.ButtonShow.TabIndex = 13
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator2, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator1, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TButtonPreview
        '
        Me.TButtonPreview.AutoSize = False
        Me.TButtonPreview.AutoToolTip = False
        Me.TButtonPreview.Image = CType(resources.GetObject("TButtonPreview.Image"), System.Drawing.Image)
        Me.TButtonPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPreview.Name = "TButtonPreview"
        Me.TButtonPreview.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPreview.Text = "プレビュー"
        Me.TButtonPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPreview.ToolTipText = "選択された受給者の代理受領通知書をプレビュー表示します"
        '
        'TButtonPrint
        '
        Me.TButtonPrint.AutoSize = False
        Me.TButtonPrint.AutoToolTip = False
        Me.TButtonPrint.Image = CType(resources.GetObject("TButtonPrint.Image"), System.Drawing.Image)
        Me.TButtonPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPrint.Name = "TButtonPrint"
        Me.TButtonPrint.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPrint.Text = "印刷"
        Me.TButtonPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPrint.ToolTipText = "選択された受給者の代理受領通知書を印刷します"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonAllSelect
        '
        Me.TButtonAllSelect.AutoSize = False
        Me.TButtonAllSelect.AutoToolTip = False
        Me.TButtonAllSelect.Image = CType(resources.GetObject("TButtonAllSelect.Image"), System.Drawing.Image)
        Me.TButtonAllSelect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAllSelect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAllSelect.Name = "TButtonAllSelect"
        Me.TButtonAllSelect.Size = New System.Drawing.Size(65, 50)
        Me.TButtonAllSelect.Text = "すべて選択"
        Me.TButtonAllSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAllSelect.ToolTipText = "一覧をすべてチェックします"
        '
        'TButtonAllCancel
        '
        Me.TButtonAllCancel.AutoSize = False
        Me.TButtonAllCancel.AutoToolTip = False
        Me.TButtonAllCancel.Image = CType(resources.GetObject("TButtonAllCancel.Image"), System.Drawing.Image)
        Me.TButtonAllCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAllCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAllCancel.Name = "TButtonAllCancel"
        Me.TButtonAllCancel.Size = New System.Drawing.Size(65, 50)
        Me.TButtonAllCancel.Text = "すべて解除"
        Me.TButtonAllCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAllCancel.ToolTipText = "一覧のチェックをすべて解除します"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonEnd
        '
        Me.TButtonEnd.AutoSize = False
        Me.TButtonEnd.AutoToolTip = False
        Me.TButtonEnd.Image = CType(resources.GetObject("TButtonEnd.Image"), System.Drawing.Image)
        Me.TButtonEnd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonEnd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonEnd.Name = "TButtonEnd"
        Me.TButtonEnd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonEnd.Text = "戻る"
        Me.TButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonEnd.ToolTipText = "前の画面へ戻ります"
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.Lavender
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridList.Location = New System.Drawing.Point(24, 221)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 30
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.Size = New System.Drawing.Size(965, 451)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 15
        '
        'GcDateJuryouDay
        '
        Me.GcDateJuryouDay.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateJuryouDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateJuryouDay.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateJuryouDay.DefaultActiveField = DateDayField15
        Me.GcDateJuryouDay.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateJuryouDay.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateJuryouDay.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateJuryouDay.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateJuryouDay.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateJuryouDay.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateJuryouDay.DropDownCalendar.ShowTodayMark = False
        Me.GcDateJuryouDay.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateJuryouDay.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateJuryouDay.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateJuryouDay.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField9.Text = "年"
        DateLiteralField10.Text = "月"
        DateLiteralField11.Text = "日"
        Me.GcDateJuryouDay.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField, DateLiteralField9, DateMonthField, DateLiteralField10, DateDayField15, DateLiteralField11})
        Me.GcDateJuryouDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateJuryouDay.Location = New System.Drawing.Point(139, 155)
        Me.GcDateJuryouDay.Name = "GcDateJuryouDay"
        Me.GcDateJuryouDay.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateJuryouDay.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateJuryouDay.Size = New System.Drawing.Size(146, 24)
        Me.GcDateJuryouDay.TabIndex = 10
        Me.GcDateJuryouDay.Value = New Date(2011, 1, 7, 0, 0, 0, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckMongon)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(765, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 45)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'CheckMongon
        '
        Me.CheckMongon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckMongon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckMongon.Location = New System.Drawing.Point(10, 10)
        Me.CheckMongon.Name = "CheckMongon"
        Me.CheckMongon.Size = New System.Drawing.Size(160, 30)
        Me.CheckMongon.TabIndex = 0
        Me.CheckMongon.Text = "（別紙明細書のとおり）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　の文言を表示する"
        Me.CheckMongon.UseVisualStyleBackColor = True
        '
        'ComboCityMei
        '
        Me.ComboCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboCityMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCityMei.FormattingEnabled = True
        Me.ComboCityMei.Location = New System.Drawing.Point(213, 95)
        Me.ComboCityMei.Name = "ComboCityMei"
        Me.ComboCityMei.Size = New System.Drawing.Size(245, 24)
        Me.ComboCityMei.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "受領年月日　："
        '
        'GcDateTuutiDay
        '
        Me.GcDateTuutiDay.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateTuutiDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTuutiDay.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTuutiDay.DefaultActiveField = DateDayField16
        Me.GcDateTuutiDay.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateTuutiDay.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTuutiDay.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateTuutiDay.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateTuutiDay.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTuutiDay.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTuutiDay.DropDownCalendar.ShowTodayMark = False
        Me.GcDateTuutiDay.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTuutiDay.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateTuutiDay.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateTuutiDay.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField12.Text = "年"
        DateLiteralField13.Text = "月"
        DateLiteralField14.Text = "日"
        Me.GcDateTuutiDay.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField4, DateLiteralField12, DateMonthField4, DateLiteralField13, DateDayField16, DateLiteralField14})
        Me.GcDateTuutiDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTuutiDay.Location = New System.Drawing.Point(139, 185)
        Me.GcDateTuutiDay.Name = "GcDateTuutiDay"
        Me.GcDateTuutiDay.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTuutiDay.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateTuutiDay.Size = New System.Drawing.Size(146, 24)
        Me.GcDateTuutiDay.TabIndex = 12
        Me.GcDateTuutiDay.Value = New Date(2011, 1, 7, 0, 0, 0, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(139, 95)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(68, 24)
        Me.LabelCityCD.TabIndex = 5
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.LabelCityCD)
        Me.Controls.Add(Me.GcDateTuutiDay)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboCityMei)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GcDateJuryouDay)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GcDateSvcMonth)
        Me.Controls.Add(Me.ComboJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "代理受領通知書作成"
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateJuryouDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GcDateTuutiDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GcDateSvcMonth As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcDateJuryouDay As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckMongon As System.Windows.Forms.CheckBox
    Friend WithEvents ComboCityMei As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GcDateTuutiDay As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
End Class
