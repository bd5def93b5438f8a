'************************************************************************************************
'   機能：帳票のプレビュー画面
'************************************************************************************************
Public Class FormPreview

    ' 表示する帳票（そのドキュメントをビューアに表示する）
    Public WriteOnly Property ViewReport() As DataDynamics.ActiveReports.ActiveReport
        Set(ByVal value As DataDynamics.ActiveReports.ActiveReport)
            ' Only the report's document is shown, so the report should be run before it is set
            ' here; the window title takes the document's name.
            ViewerReport.Document = value.Document
            Me.Text = value.Document.Name
        End Set
    End Property

End Class
