''' <summary>
''' A Crystal report class whose ResourceName always reads "rptdomain.rpt" and silently ignores any
''' value assigned to it.
''' </summary>
Public Class rptdomain
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptdomain.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
End Class
