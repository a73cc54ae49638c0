' Offers a fixed list of inventory reports and runs the one chosen. The view button compares the
' list box text with the four entries added on load, so the strings must match exactly. List by
' Name delegates to the main form's menu item and Filter By Domain opens frmreportfilter. The
' other two read a whole table from the database named in frmmain.txtpath into a Crystal report
' shown in frmreports. With nothing selected, no branch runs.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmreportlist

    Private Sub frmreportlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'List of reports to choose from is entered into the listbox
        ListBox1.Items.Add("List by Name")
        ListBox1.Items.Add("List by Domain")
        ListBox1.Items.Add("Filter By Domain")
        ListBox1.Items.Add("List All Drivers")

    End Sub

    Private Sub cmdview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdview.Click
        'Access connection to pc inventory database
        'Run the selected report
        If ListBox1.Text = "List by Name" Then
            ' The same report as Reports -> Group By Name: all the pcs sorted by name
            frmmain.GroupByNameToolStripMenuItem.PerformClick()
        ElseIf ListBox1.Text = "List by Domain" Then
            'Run rptdomain.rpt
            ' List all the pcs sorted by domain
            frmmain.statuslabel1.Text = "Creating your report"
            Dim MyDataAdapter As OleDbDataAdapter
            Dim Sqlselect As String
            Dim MyDataSet As New DataSet
            Dim MyReport As ReportDocument
            ' DbConnection4 is shared by both report branches. Its connection string is set each
            ' time while the connection is closed, and it is closed again once the rows are in the
            ' DataSet.
            DbConnection4.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
            DbConnection4.Open()
            Sqlselect = "SELECT * FROM pcinventory"
            MyDataAdapter = New OleDbDataAdapter(Sqlselect, DbConnection4)
            MyDataAdapter.Fill(MyDataSet, "pcinventory")
            DbConnection4.Close()
            MyReport = New ReportDocument
            MyReport.Load(Application.StartupPath & "\rptdomain.rpt")
            ' Tables(0) is the pcinventory table just filled, the only table in this DataSet.
            ' rptdomain.rpt is the same report the domain filter form uses, here with every pc.
            MyReport.SetDataSource(MyDataSet.Tables(0))
            frmreports.Viewer1.ShowRefreshButton = False
            frmreports.Viewer1.ReportSource = MyReport
            frmmain.statuslabel1.Text = ""
            frmreports.Show()
        ElseIf ListBox1.Text = "Filter By Domain" Then
            ' Choose a domain, then list the pcs in it
            frmreportfilter.Show()
        ElseIf ListBox1.Text = "List All Drivers" Then
            'Run rptdrivers.rpt
            frmmain.statuslabel1.Text = "Creating your report"
            Dim MyDataAdapter As OleDbDataAdapter
            Dim Sqlselect As String
            Dim MyDataSet As New DataSet
            Dim MyReport As ReportDocument
            DbConnection4.ConnectionString = "PROVIDER=Microsoft.jet.OLEDB.4.0;DATA SOURCE =" & frmmain.txtpath.Text
            DbConnection4.Open()
            Sqlselect = "SELECT * FROM pcdrivers"
            MyDataAdapter = New OleDbDataAdapter(Sqlselect, DbConnection4)
            MyDataAdapter.Fill(MyDataSet, "pcdrivers")
            DbConnection4.Close()
            MyReport = New ReportDocument
            MyReport.Load(Application.StartupPath & "\rptdrivers.rpt")
            MyReport.SetDataSource(MyDataSet.Tables(0))
            frmreports.Viewer1.ShowRefreshButton = False
            frmreports.Viewer1.ReportSource = MyReport
            frmmain.statuslabel1.Text = ""
            ' Unlike the filter form, this form stays open after the viewer is shown, so another
            ' report can be chosen.
            frmreports.Show()
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
