Namespace technodataDataSetTableAdapters

    ''' <summary>
    ''' Writes the added, changed and deleted rows of one technodataDataSet table to the table of the
    ''' same name in the database file that frmmain.txtpath names, as every query of the program does.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim connection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmmain.txtpath.Text)
            Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM " & dataTable.TableName, connection)
            Dim builder As New OleDb.OleDbCommandBuilder(adapter)
            Return adapter.Update(dataTable)
        End Function
    End Class

    Public Class pcinventoryTableAdapter
        Inherits TableAdapter
    End Class

    Public Class pcdriversTableAdapter
        Inherits TableAdapter
    End Class

    Public Class knowledgeTableAdapter
        Inherits TableAdapter
    End Class

    Public Class PerlistTableAdapter
        Inherits TableAdapter
    End Class

    Public Class settingsTableAdapter
        Inherits TableAdapter
    End Class

End Namespace
