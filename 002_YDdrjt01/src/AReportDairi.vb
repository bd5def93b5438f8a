' Fills a notice page with one record, sizing the page so that one detail section fills it. Each
' detail format event clears the fields, then refills them from CSVItem, ComSelJg and date and
' flag values that are not declared here, so these values must be set before each record is
' formatted. Dates pass through LongDateToString, and most text is widened with StrConv.
Option Explicit On

Public Class AReportDairi
    ''' <summary>
    ''' The bottom margin is the paper height minus the top margin, the detail height and dMargin.
    ''' For example, 29.7 - 1.0 - 27.0 - 0.01 gives 1.69, so only one detail section fits on each
    ''' page.
    ''' </summary>
    Private Sub AReportDairi_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '第２引数：余白
        Dim dMargin As Double = 0.01
        'XXcm=29.7cm - BottomMargin - Detail-Height
        Dim dBottomMargin As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - Me.Detail.Height
        'XXcm=29.7cm - BottomMargin - Detail-Height
        Me.PageSettings.Margins.Bottom = CSng(dBottomMargin - dMargin)
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Blanking every fld control first stops the previous record's text from staying where
        ' this record sets nothing, such as fldJidouMei when CSVItem(2) is empty.
        For Each ctl As Object In Me.Detail.Controls
            If Mid(ctl.Name, 1, 3) = "fld" Then
                ctl.Text = ""
            End If
   
        Next

        Dim clsComProc As New YDComProc.ClassComProc

        '通知日
        Me.fldTsuuchibi.Text = clsComProc.LongDateToString(TuutiDate, YDComProc.ClassComProc.DateFormat.Common1, False, False)
        Me.fldTsuuchibi.Text = StrConv(Me.fldTsuuchibi.Text, vbWide)

        '事業者
        Me.fldJkyMei1.Text = CSVItem(1) & "　様"
        Me.fldJgyNo.Text = StrConv(ComSelJg.JgyNo, vbWide)
        Me.fldJgyMei.Text = ComSelJg.JgyMei
        Me.fldKanriPost.Text = ComSelJg.KanriPost
        Me.fldKanrisyaName.Text = ComSelJg.KanriMei

        Dim strSplit() As String

        ' TelNo must hold the phone number, then a comma, then the fax number; without a comma,
        ' index 1 is out of range.
        strSplit = Split(ComSelJg.TelNo, ",")
        Me.fldTelephone.Text = TelNoFormat(strSplit(0))
        Me.fldFax.Text = TelNoFormat(strSplit(1))


        '市町村
        Me.fldSCMei.Text = CityMei

        '受給者
        Me.fldJkyNo.Text = StrConv(CSVItem(0), vbWide)
        Me.fldJkyMei2.Text = CSVItem(1) & "　様"
        If CSVItem(2) <> "" Then
            Me.fldJidouMei.Text = CSVItem(2) & "　様"
        End If
        Me.fldTeikyouMonth.Text = clsComProc.LongDateToString(SvcMonth, YDComProc.ClassComProc.DateFormat.Common1, False, False)
        Me.fldTeikyouMonth.Text = StrConv(Me.fldTeikyouMonth.Text, vbWide)
        Me.fldShienhiMei2.Text = Mid(CSVItem(8), 1, 48)
        Me.fldJuryoubi.Text = clsComProc.LongDateToString(JuryouDate, YDComProc.ClassComProc.DateFormat.Common1, False, False)
        Me.fldJuryoubi.Text = StrConv(Me.fldJuryoubi.Text, vbWide)

        ' Setting Value lets the field format the number, and that Text is then widened and given
        ' 円. Val gives 0 for empty or non-numeric text.
        Me.fldJuryouGaku.Value = Val(CSVItem(4))
        Me.fldJuryouGaku.Text = StrConv(Me.fldJuryouGaku.Text, vbWide) & "円"
        Me.fldSvcGaku.Value = Val(CSVItem(3))
        Me.fldSvcGaku.Text = StrConv(Me.fldSvcGaku.Text, vbWide) & "円"
        Me.lblString.Visible = Mongon
        Me.fldRyoFtn.Value = Val(CSVItem(7))
        Me.fldRyoFtn.Text = StrConv(Me.fldRyoFtn.Text, vbWide) & "円"
        Me.fldAGenmen.Value = Val(CSVItem(5))
        Me.fldAGenmen.Text = StrConv(Me.fldAGenmen.Text, vbWide) & "円"

        Me.fldJoseiGaku.Value = Val(CSVItem(6))
        Me.fldJoseiGaku.Text = StrConv(Me.fldJoseiGaku.Text, vbWide) & "円"
        Me.fldKyufuGaku.Value = Val(CSVItem(4))
        Me.fldKyufuGaku.Text = StrConv(Me.fldKyufuGaku.Text, vbWide) & "円"


        clsComProc = Nothing

    End Sub
End Class
