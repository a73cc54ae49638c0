Imports System.IO
Imports Mono.Data.Sqlite
Imports draletix.My

''' <summary>
''' Starts the program as a user does: a database made from src/technodata.sql in a new folder, its
''' path in datapath.ini beside the program, the trial key in the registry, then the main window.
''' </summary>
Friend Module App
    Public Database As String

    Public Function Forms() As MyProject.MyForms
        Return MyProject.Forms
    End Function

    Public Function Start(ByVal located As Boolean, ByVal ParamArray seed() As String) As frmmain
        For Each field As Reflection.FieldInfo In GetType(MyProject.MyForms).GetFields()
            Dim open As Form = TryCast(field.GetValue(Forms()), Form)
            If open IsNot Nothing Then open.Dispose()
            field.SetValue(Forms(), Nothing)
        Next
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Database = Path.Combine(folder, "technodata.mdb")
        Using connection As New SqliteConnection("Data Source=" & Database)
            connection.Open()
            Dim schema As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "technodata.sql")), connection)
            schema.ExecuteNonQuery()
        End Using
        For Each sql As String In seed
            Execute(sql)
        Next
        File.Delete(Ini)
        If located Then File.WriteAllText(Ini, Database & vbLf)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\draletix", "serialkey", "3trial5")
        Messages.Clear()
        Forms.frmmain.Show()
        Return Forms.frmmain
    End Function

    Public ReadOnly Property Ini() As String
        Get
            Return Path.Combine(Windows.Forms.Application.StartupPath, "datapath.ini")
        End Get
    End Property

    Public Function Rows(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using adapter As New SqliteDataAdapter(sql, "Data Source=" & Database)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' The first column of each row the query returns.
    Public Function Column(ByVal sql As String) As Object()
        Return Rows(sql).Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray()
    End Function

    Public Sub Execute(ByVal sql As String)
        Using connection As New SqliteConnection("Data Source=" & Database)
            connection.Open()
            Dim command As New SqliteCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' The values of one column in the rows of a grid.
    Public Function Cells(ByVal grid As DataGridView, ByVal column As String) As Object()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column).Value).ToArray()
    End Function

    ' Raises a control's Click or MouseClick event as a click of the user does.
    Public Sub Click(ByVal control As Control, Optional ByVal button As MouseButtons = MouseButtons.None)
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If button = MouseButtons.None Then
            GetType(Control).GetMethod("OnClick", flags).Invoke(control, New Object() {EventArgs.Empty})
        Else
            GetType(Control).GetMethod("OnMouseClick", flags).Invoke(control, New Object() {New MouseEventArgs(button, 1, 5, 5, 0)})
        End If
    End Sub

    ' Makes a row of a grid the current one, as a click on it does, then clicks the grid.
    Public Sub ClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.CurrentCell = grid.Rows(index).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Click(grid)
    End Sub
End Module
