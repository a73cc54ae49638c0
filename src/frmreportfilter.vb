' Lets the user pick a domain and shows the domain report for the pc inventory rows in it. Loading
' the form fills the domain combo box with the distinct pcdomain values. The report button then
' queries the same database file, named by frmmain.txtpath, and feeds the matching rows to
' rptdomain.rpt. It hands the report to the frmreports viewer and closes this form.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmreportfilter

    Private Sub frmreportfilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Access connection to pc inventory database
        'Populate the combo box with the a list of domains to report by
        DbConnection1.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnection1.Open()
        Dim MyDomainAdapter As OleDbDataAdapter
        Dim MyDomainDataset As New DataSet
        Dim Sqldomains As String
        Sqldomains = "SELECT DISTINCT (pcdomain) FROM pcinventory"
        MyDomainAdapter = New OleDbDataAdapter(Sqldomains, DbConnection1)
        MyDomainAdapter.Fill(MyDomainDataset, "pcinventory")
        DbConnection1.Close()
        ' The combo box lists each distinct pcdomain once, and its Text is the value the report
        ' button filters on.
        txtdomain.DataSource = MyDomainDataset.Tables("pcinventory")
        txtdomain.DisplayMember = "pcdomain"
    End Sub

    Private Sub cmdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreport.Click
        'Access connection to pc inventory database
        'Populate the report from the domain selection
        frmmain.statuslabel1.Text = "Creating your report"
        Dim MyDomainDataAdapter As OleDbDataAdapter
        Dim Sqldomain As String
        Dim MyDataSet As New DataSet
        Dim MyReport As ReportDocument
        DbConnect3.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
        DbConnect3.Open()
        Sqldomain = "SELECT * FROM pcinventory WHERE pcdomain LIKE ?;"
        MyDomainDataAdapter = New OleDbDataAdapter(Sqldomain, DbConnect3)
        ' OleDb matches ? parameters by position, not by name. The trailing % makes a prefix
        ' match: CORP finds CORP and CORPNET, and an empty box gives %, which matches every
        ' non-null domain.
        MyDomainDataAdapter.SelectCommand.Parameters.AddWithValue("@pcdomain", txtdomain.Text & "%")
        MyDomainDataAdapter.Fill(MyDataSet, "pcinventory")
        DbConnect3.Close()
        BindingSource1.DataSource = MyDataSet.Tables("pcinventory")
        MyReport = New ReportDocument
        MyReport.Load(Application.StartupPath & "\rptdomain.rpt")
        MyReport.SetDataSource(BindingSource1.DataSource)
        frmreports.Viewer1.ShowRefreshButton = False
        frmreports.Viewer1.ReportSource = MyReport
        frmmain.statuslabel1.Text = ""
        frmreports.Show()
        Me.Close()

    End Sub

End Class
