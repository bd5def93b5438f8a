<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPreview
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ViewerReport = New DataDynamics.ActiveReports.Viewer.Viewer()
        Me.SuspendLayout()
        '
        'ViewerReport
        '
        Me.ViewerReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViewerReport.Name = "ViewerReport"
        '
        'FormPreview
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ViewerReport)
        Me.Name = "FormPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ViewerReport As DataDynamics.ActiveReports.Viewer.Viewer
End Class
