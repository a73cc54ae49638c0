''' <summary>
''' Builds a new rptbyname on every call. Whether a built report is reused is left to the report
''' source, through the members below.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class Cachedrptbyname
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim oRpt As New rptbyname
        
        ' Gives the report the same site as this component, so both sit in one container.
        oRpt.Site = Me.Site
        Return oRpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        '
        ' The following is the default implementation
        ' provided by Crystal Reports. If you need to
        ' customize the cache key (for example, based on 
        ' a value in EPParameterFields, you should
        ' write custom code here to generate a string value
        ' which will be used by the report source to 
        ' uniquely identity a particular instance of this 
        ' report 
        '
        key = Nothing
        ' Nothing means no custom key, so no value from the request goes into it.
        Return key
    End Function
    
    ''' <summary>
    ''' This is fixed at True, and the setter keeps nothing.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' This is fixed at False, and assignments are dropped.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' This is always the library's default timeout, and setting it has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class
