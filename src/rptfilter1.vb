''' <summary>
''' Exposes a Crystal Reports report, loaded from the embedded resource named by ResourceName, with
''' typed accessors for its seven sections. Cachedrptfilter1.CreateReport creates an instance and
''' copies its own Site onto it before handing it to the report source. Each section property reads
''' ReportDefinition.Sections by position, so the accessors stay correct only while the section
''' order in the .rpt file stays the same. Here the group header and footer sit at positions 2 and
''' 4, with Section3 at position 3 between them.
''' </summary>
Public Class rptfilter1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    ''' <summary>
    ''' The getter returns a fixed name and the setter discards any value, so the report loaded from
    ''' resources stays the same whatever a caller or designer assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptfilter1.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) and Hidden keep these accessors out of the property grid and out of
    ''' designer-generated code, since they are read from the loaded definition and not stored.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Inserting a section ahead of this one in the report file would shift this index and
            ' every later one.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class
