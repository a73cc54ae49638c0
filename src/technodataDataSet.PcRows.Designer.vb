Partial Public Class technodataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class settingsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As technodataDataSet = New technodataDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "settingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pcfixRow
        Inherits Global.System.Data.DataRow
        
        Private tablepcfix As pcfixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepcfix = CType(Me.Table,pcfixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepcfix.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepcfix.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcfix.pcidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcid' in table 'pcfix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcfix.pcidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fixdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepcfix.fixdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fixdate' in table 'pcfix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcfix.fixdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fixissue() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcfix.fixissueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fixissue' in table 'pcfix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcfix.fixissueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fixnotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcfix.fixnotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fixnotes' in table 'pcfix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcfix.fixnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcidNull() As Boolean
            Return Me.IsNull(Me.tablepcfix.pcidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcidNull()
            Me(Me.tablepcfix.pcidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfixdateNull() As Boolean
            Return Me.IsNull(Me.tablepcfix.fixdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfixdateNull()
            Me(Me.tablepcfix.fixdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfixissueNull() As Boolean
            Return Me.IsNull(Me.tablepcfix.fixissueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfixissueNull()
            Me(Me.tablepcfix.fixissueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfixnotesNull() As Boolean
            Return Me.IsNull(Me.tablepcfix.fixnotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfixnotesNull()
            Me(Me.tablepcfix.fixnotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pcinventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablepcinventory As pcinventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepcinventory = CType(Me.Table,pcinventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcname() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcname' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcdomain() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcdomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcdomain' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcdomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcsitename() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcsitenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcsitename' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcsitenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcrole() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcroleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcrole' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcroleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcdescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcdescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcdescription' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcdescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcos() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcos' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcManufacturer' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcmake() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcmakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcmake' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcmakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcserial() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcserialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcserial' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcserialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcassettag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcassettagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcassettag' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcassettagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcprocessor() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcprocessorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcprocessor' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcprocessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcpromake() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcpromakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcpromake' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcpromakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcmemory() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcmemoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcmemory' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcmemoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcharddrive() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcharddriveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcharddrive' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcharddriveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcdisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcdisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcdisplay' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcdisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcbios() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcbiosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcbios' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcbiosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcusername() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcusernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcusername' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcusernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcmfgdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcmfgdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcmfgdate' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcmfgdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcwarranty() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcwarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcwarranty' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcwarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcwarrexpire() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcinventory.pcwarrexpireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcwarrexpire' in table 'pcinventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcinventory.pcwarrexpireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablepcinventory.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcnameNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcnameNull()
            Me(Me.tablepcinventory.pcnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcdomainNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcdomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcdomainNull()
            Me(Me.tablepcinventory.pcdomainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcsitenameNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcsitenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcsitenameNull()
            Me(Me.tablepcinventory.pcsitenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcroleNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcroleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcroleNull()
            Me(Me.tablepcinventory.pcroleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcdescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcdescriptionNull()
            Me(Me.tablepcinventory.pcdescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcosNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcosNull()
            Me(Me.tablepcinventory.pcosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcManufacturerNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcManufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcManufacturerNull()
            Me(Me.tablepcinventory.pcManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcmakeNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcmakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcmakeNull()
            Me(Me.tablepcinventory.pcmakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcserialNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcserialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcserialNull()
            Me(Me.tablepcinventory.pcserialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcassettagNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcassettagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcassettagNull()
            Me(Me.tablepcinventory.pcassettagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcprocessorNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcprocessorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcprocessorNull()
            Me(Me.tablepcinventory.pcprocessorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcpromakeNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcpromakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcpromakeNull()
            Me(Me.tablepcinventory.pcpromakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcmemoryNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcmemoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcmemoryNull()
            Me(Me.tablepcinventory.pcmemoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcharddriveNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcharddriveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcharddriveNull()
            Me(Me.tablepcinventory.pcharddriveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcdisplayNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcdisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcdisplayNull()
            Me(Me.tablepcinventory.pcdisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcbiosNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcbiosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcbiosNull()
            Me(Me.tablepcinventory.pcbiosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcusernameNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcusernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcusernameNull()
            Me(Me.tablepcinventory.pcusernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcmfgdateNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcmfgdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcmfgdateNull()
            Me(Me.tablepcinventory.pcmfgdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcwarrantyNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcwarrantyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcwarrantyNull()
            Me(Me.tablepcinventory.pcwarrantyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcwarrexpireNull() As Boolean
            Return Me.IsNull(Me.tablepcinventory.pcwarrexpireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcwarrexpireNull()
            Me(Me.tablepcinventory.pcwarrexpireColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class pcdriversRow
        Inherits Global.System.Data.DataRow
        
        Private tablepcdrivers As pcdriversDataTable
        
    End Class
    
End Class
