Option Strict Off
Option Explicit On

Partial Public Class technodataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pcinventoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnpcname As Global.System.Data.DataColumn
        
        Private columnpcdomain As Global.System.Data.DataColumn
        
        Private columnpcsitename As Global.System.Data.DataColumn
        
        Private columnpcrole As Global.System.Data.DataColumn
        
        Private columnpcdescription As Global.System.Data.DataColumn
        
        Private columnpcos As Global.System.Data.DataColumn
        
        Private columnpcManufacturer As Global.System.Data.DataColumn
        
        Private columnpcmake As Global.System.Data.DataColumn
        
        Private columnpcserial As Global.System.Data.DataColumn
        
        Private columnpcassettag As Global.System.Data.DataColumn
        
        Private columnpcprocessor As Global.System.Data.DataColumn
        
        Private columnpcpromake As Global.System.Data.DataColumn
        
        Private columnpcmemory As Global.System.Data.DataColumn
        
        Private columnpcharddrive As Global.System.Data.DataColumn
        
        Private columnpcdisplay As Global.System.Data.DataColumn
        
        Private columnpcbios As Global.System.Data.DataColumn
        
        Private columnpcusername As Global.System.Data.DataColumn
        
        Private columnpcmfgdate As Global.System.Data.DataColumn
        
        Private columnpcwarranty As Global.System.Data.DataColumn
        
        Private columnpcwarrexpire As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pcinventory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcdomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcdomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcsitenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcsitename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcrole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcdescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcdescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcmakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcmake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcserialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcserial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcassettagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcassettag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcprocessorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcprocessor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcpromakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcpromake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcmemoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcmemory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcharddriveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcharddrive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcdisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcdisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcbiosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcbios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcusernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcmfgdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcmfgdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcwarrantyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcwarranty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcwarrexpireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcwarrexpire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pcinventoryRow
            Get
                Return CType(Me.Rows(index),pcinventoryRow)
            End Get
        End Property
        
        Public Event pcinventoryRowChanging As pcinventoryRowChangeEventHandler
        
        Public Event pcinventoryRowChanged As pcinventoryRowChangeEventHandler
        
        Public Event pcinventoryRowDeleting As pcinventoryRowChangeEventHandler
        
        Public Event pcinventoryRowDeleted As pcinventoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpcinventoryRow(ByVal row As pcinventoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpcinventoryRow( _
                    ByVal pcname As String,  _
                    ByVal pcdomain As String,  _
                    ByVal pcsitename As String,  _
                    ByVal pcrole As String,  _
                    ByVal pcdescription As String,  _
                    ByVal pcos As String,  _
                    ByVal pcManufacturer As String,  _
                    ByVal pcmake As String,  _
                    ByVal pcserial As String,  _
                    ByVal pcassettag As String,  _
                    ByVal pcprocessor As String,  _
                    ByVal pcpromake As String,  _
                    ByVal pcmemory As String,  _
                    ByVal pcharddrive As String,  _
                    ByVal pcdisplay As String,  _
                    ByVal pcbios As String,  _
                    ByVal pcusername As String,  _
                    ByVal pcmfgdate As String,  _
                    ByVal pcwarranty As String,  _
                    ByVal pcwarrexpire As String) As pcinventoryRow
            Dim rowpcinventoryRow As pcinventoryRow = CType(Me.NewRow,pcinventoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, pcname, pcdomain, pcsitename, pcrole, pcdescription, pcos, pcManufacturer, pcmake, pcserial, pcassettag, pcprocessor, pcpromake, pcmemory, pcharddrive, pcdisplay, pcbios, pcusername, pcmfgdate, pcwarranty, pcwarrexpire}
            rowpcinventoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpcinventoryRow)
            Return rowpcinventoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pcinventoryDataTable = CType(MyBase.Clone,pcinventoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pcinventoryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnpcname = MyBase.Columns("pcname")
            Me.columnpcdomain = MyBase.Columns("pcdomain")
            Me.columnpcsitename = MyBase.Columns("pcsitename")
            Me.columnpcrole = MyBase.Columns("pcrole")
            Me.columnpcdescription = MyBase.Columns("pcdescription")
            Me.columnpcos = MyBase.Columns("pcos")
            Me.columnpcManufacturer = MyBase.Columns("pcManufacturer")
            Me.columnpcmake = MyBase.Columns("pcmake")
            Me.columnpcserial = MyBase.Columns("pcserial")
            Me.columnpcassettag = MyBase.Columns("pcassettag")
            Me.columnpcprocessor = MyBase.Columns("pcprocessor")
            Me.columnpcpromake = MyBase.Columns("pcpromake")
            Me.columnpcmemory = MyBase.Columns("pcmemory")
            Me.columnpcharddrive = MyBase.Columns("pcharddrive")
            Me.columnpcdisplay = MyBase.Columns("pcdisplay")
            Me.columnpcbios = MyBase.Columns("pcbios")
            Me.columnpcusername = MyBase.Columns("pcusername")
            Me.columnpcmfgdate = MyBase.Columns("pcmfgdate")
            Me.columnpcwarranty = MyBase.Columns("pcwarranty")
            Me.columnpcwarrexpire = MyBase.Columns("pcwarrexpire")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpcname = New Global.System.Data.DataColumn("pcname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcname)
            Me.columnpcdomain = New Global.System.Data.DataColumn("pcdomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcdomain)
            Me.columnpcsitename = New Global.System.Data.DataColumn("pcsitename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcsitename)
            Me.columnpcrole = New Global.System.Data.DataColumn("pcrole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcrole)
            Me.columnpcdescription = New Global.System.Data.DataColumn("pcdescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcdescription)
            Me.columnpcos = New Global.System.Data.DataColumn("pcos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcos)
            Me.columnpcManufacturer = New Global.System.Data.DataColumn("pcManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcManufacturer)
            Me.columnpcmake = New Global.System.Data.DataColumn("pcmake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcmake)
            Me.columnpcserial = New Global.System.Data.DataColumn("pcserial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcserial)
            Me.columnpcassettag = New Global.System.Data.DataColumn("pcassettag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcassettag)
            Me.columnpcprocessor = New Global.System.Data.DataColumn("pcprocessor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcprocessor)
            Me.columnpcpromake = New Global.System.Data.DataColumn("pcpromake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcpromake)
            Me.columnpcmemory = New Global.System.Data.DataColumn("pcmemory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcmemory)
            Me.columnpcharddrive = New Global.System.Data.DataColumn("pcharddrive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcharddrive)
            Me.columnpcdisplay = New Global.System.Data.DataColumn("pcdisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcdisplay)
            Me.columnpcbios = New Global.System.Data.DataColumn("pcbios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcbios)
            Me.columnpcusername = New Global.System.Data.DataColumn("pcusername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcusername)
            Me.columnpcmfgdate = New Global.System.Data.DataColumn("pcmfgdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcmfgdate)
            Me.columnpcwarranty = New Global.System.Data.DataColumn("pcwarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcwarranty)
            Me.columnpcwarrexpire = New Global.System.Data.DataColumn("pcwarrexpire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcwarrexpire)
            Me.columnID.AutoIncrement = true
            Me.columnpcname.MaxLength = 255
            Me.columnpcdomain.MaxLength = 255
            Me.columnpcsitename.MaxLength = 255
            Me.columnpcrole.MaxLength = 255
            Me.columnpcdescription.MaxLength = 255
            Me.columnpcos.MaxLength = 255
            Me.columnpcManufacturer.MaxLength = 255
            Me.columnpcmake.MaxLength = 255
            Me.columnpcserial.MaxLength = 255
            Me.columnpcassettag.MaxLength = 255
            Me.columnpcprocessor.MaxLength = 255
            Me.columnpcpromake.MaxLength = 255
            Me.columnpcmemory.MaxLength = 255
            Me.columnpcharddrive.MaxLength = 255
            Me.columnpcdisplay.MaxLength = 255
            Me.columnpcbios.MaxLength = 255
            Me.columnpcusername.MaxLength = 255
            Me.columnpcmfgdate.MaxLength = 30
            Me.columnpcwarranty.MaxLength = 30
            Me.columnpcwarrexpire.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpcinventoryRow() As pcinventoryRow
            Return CType(Me.NewRow,pcinventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pcinventoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pcinventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pcinventoryRowChangedEvent) Is Nothing) Then
                RaiseEvent pcinventoryRowChanged(Me, New pcinventoryRowChangeEvent(CType(e.Row,pcinventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pcinventoryRowChangingEvent) Is Nothing) Then
                RaiseEvent pcinventoryRowChanging(Me, New pcinventoryRowChangeEvent(CType(e.Row,pcinventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pcinventoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent pcinventoryRowDeleted(Me, New pcinventoryRowChangeEvent(CType(e.Row,pcinventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pcinventoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent pcinventoryRowDeleting(Me, New pcinventoryRowChangeEvent(CType(e.Row,pcinventoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepcinventoryRow(ByVal row As pcinventoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As technodataDataSet = New technodataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pcinventoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pcdriversDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columndrmodel As Global.System.Data.DataColumn
        
        Private columndrhardware As Global.System.Data.DataColumn
        
        Private columndrlocation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pcdrivers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drmodelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drhardwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrhardware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drlocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrlocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pcdriversRow
            Get
                Return CType(Me.Rows(index),pcdriversRow)
            End Get
        End Property
        
        Public Event pcdriversRowChanging As pcdriversRowChangeEventHandler
        
        Public Event pcdriversRowChanged As pcdriversRowChangeEventHandler
        
        Public Event pcdriversRowDeleting As pcdriversRowChangeEventHandler
        
        Public Event pcdriversRowDeleted As pcdriversRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpcdriversRow(ByVal row As pcdriversRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpcdriversRow(ByVal drmodel As String, ByVal drhardware As String, ByVal drlocation As String) As pcdriversRow
            Dim rowpcdriversRow As pcdriversRow = CType(Me.NewRow,pcdriversRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, drmodel, drhardware, drlocation}
            rowpcdriversRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpcdriversRow)
            Return rowpcdriversRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As pcdriversRow
            Return CType(Me.Rows.Find(New Object() {ID}),pcdriversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pcdriversDataTable = CType(MyBase.Clone,pcdriversDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pcdriversDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columndrmodel = MyBase.Columns("drmodel")
            Me.columndrhardware = MyBase.Columns("drhardware")
            Me.columndrlocation = MyBase.Columns("drlocation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columndrmodel = New Global.System.Data.DataColumn("drmodel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrmodel)
            Me.columndrhardware = New Global.System.Data.DataColumn("drhardware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrhardware)
            Me.columndrlocation = New Global.System.Data.DataColumn("drlocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrlocation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columndrmodel.MaxLength = 255
            Me.columndrhardware.MaxLength = 255
            Me.columndrlocation.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpcdriversRow() As pcdriversRow
            Return CType(Me.NewRow,pcdriversRow)
        End Function
        
    End Class
    
End Class
