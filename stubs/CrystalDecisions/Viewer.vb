' Stand-in for the Crystal Reports Windows Forms viewer (CrystalDecisions.Windows.Forms), which
' no registry serves. It renders no report layout: it shows the report's name and, in a grid, the
' rows that were handed to the report with SetDataSource.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Friend ReadOnly ReportName As New System.Windows.Forms.Label
        Friend ReadOnly Grid As New System.Windows.Forms.DataGridView
        Private source As Object

        Public Sub New()
            Grid.Dock = System.Windows.Forms.DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            ReportName.Dock = System.Windows.Forms.DockStyle.Top
            Controls.Add(Grid)
            Controls.Add(ReportName)
        End Sub

        Public Property ShowRefreshButton() As Boolean

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Exit Property
                Dim name As String = If(report.ReportFile, "")
                ReportName.Text = name.Substring(name.LastIndexOfAny(New Char() {"/"c, "\"c}) + 1)
                Grid.DataSource = report.Rows
            End Set
        End Property
    End Class

End Namespace
