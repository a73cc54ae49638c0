' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), a report
' engine that no package registry serves. It reads no .rpt file: a report keeps the name of the
' file it was loaded from and the rows handed to SetDataSource, and the stand-in viewer shows them.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Friend ReportFile As String
        Friend Rows As Object

        Public Sub Load(ByVal filename As String)
            ReportFile = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSource As Object)
            Rows = dataSource
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private ReadOnly definition As New ReportDefinition

        Public Overridable Property ResourceName() As String

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return definition
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Sections As New System.Collections.Generic.List(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace
