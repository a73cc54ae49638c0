Option Strict Off
Option Explicit On

Partial Public Class technodataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pcdriversRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepcdrivers = CType(Me.Table,pcdriversDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepcdrivers.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepcdrivers.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drmodel() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcdrivers.drmodelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drmodel' in table 'pcdrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcdrivers.drmodelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drhardware() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcdrivers.drhardwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drhardware' in table 'pcdrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcdrivers.drhardwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drlocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcdrivers.drlocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drlocation' in table 'pcdrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepcdrivers.drlocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrmodelNull() As Boolean
            Return Me.IsNull(Me.tablepcdrivers.drmodelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrmodelNull()
            Me(Me.tablepcdrivers.drmodelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrhardwareNull() As Boolean
            Return Me.IsNull(Me.tablepcdrivers.drhardwareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrhardwareNull()
            Me(Me.tablepcdrivers.drhardwareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrlocationNull() As Boolean
            Return Me.IsNull(Me.tablepcdrivers.drlocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrlocationNull()
            Me(Me.tablepcdrivers.drlocationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class knowledgeRow
        Inherits Global.System.Data.DataRow
        
        Private tableknowledge As knowledgeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableknowledge = CType(Me.Table,knowledgeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property knownum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableknowledge.knownumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'knownum' in table 'knowledge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableknowledge.knownumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property knowdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableknowledge.knowdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'knowdate' in table 'knowledge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableknowledge.knowdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property knowtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableknowledge.knowtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'knowtype' in table 'knowledge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableknowledge.knowtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property knowtitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableknowledge.knowtitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'knowtitle' in table 'knowledge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableknowledge.knowtitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property knowdescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableknowledge.knowdescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'knowdescription' in table 'knowledge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableknowledge.knowdescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsknownumNull() As Boolean
            Return Me.IsNull(Me.tableknowledge.knownumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetknownumNull()
            Me(Me.tableknowledge.knownumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsknowdateNull() As Boolean
            Return Me.IsNull(Me.tableknowledge.knowdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetknowdateNull()
            Me(Me.tableknowledge.knowdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsknowtypeNull() As Boolean
            Return Me.IsNull(Me.tableknowledge.knowtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetknowtypeNull()
            Me(Me.tableknowledge.knowtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsknowtitleNull() As Boolean
            Return Me.IsNull(Me.tableknowledge.knowtitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetknowtitleNull()
            Me(Me.tableknowledge.knowtitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsknowdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableknowledge.knowdescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetknowdescriptionNull()
            Me(Me.tableknowledge.knowdescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PerlistRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerlist As PerlistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerlist = CType(Me.Table,PerlistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permanu() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.permanuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permanu' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.permanuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permodel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.permodelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permodel' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.permodelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perclass() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.perclassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perclass' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.perclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perlocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.perlocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perlocation' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.perlocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perassigned() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.perassignedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perassigned' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.perassignedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perserial() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerlist.perserialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perserial' in table 'Perlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerlist.perserialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablePerlist.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspermanuNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.permanuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpermanuNull()
            Me(Me.tablePerlist.permanuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspermodelNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.permodelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpermodelNull()
            Me(Me.tablePerlist.permodelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperclassNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.perclassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperclassNull()
            Me(Me.tablePerlist.perclassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperlocationNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.perlocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperlocationNull()
            Me(Me.tablePerlist.perlocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperassignedNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.perassignedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperassignedNull()
            Me(Me.tablePerlist.perassignedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperserialNull() As Boolean
            Return Me.IsNull(Me.tablePerlist.perserialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperserialNull()
            Me(Me.tablePerlist.perserialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vendorsRow
        Inherits Global.System.Data.DataRow
        
        Private tablevendors As vendorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevendors = CType(Me.Table,vendorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property venum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendors.venumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'venum' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.venumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vename() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.venameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vename' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.venameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vecontact() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vecontactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vecontact' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vecontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property veaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.veaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'veaddress' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.veaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vecity() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vecityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vecity' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vecityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vestate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vestateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vestate' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vestateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vezip() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vezipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vezip' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vezipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vephone' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vecell() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vecellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vecell' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vecellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vefax() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vefaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vefax' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vefaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vesite() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vesiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vesite' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vesiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vesiteuser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vesiteuserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vesiteuser' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vesiteuserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vesitepass() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vesitepassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vesitepass' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vesitepassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property veproduct() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.veproductColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'veproduct' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.veproductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvenumNull() As Boolean
            Return Me.IsNull(Me.tablevendors.venumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvenumNull()
            Me(Me.tablevendors.venumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvenameNull() As Boolean
            Return Me.IsNull(Me.tablevendors.venameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvenameNull()
            Me(Me.tablevendors.venameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvecontactNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vecontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvecontactNull()
            Me(Me.tablevendors.vecontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsveaddressNull() As Boolean
            Return Me.IsNull(Me.tablevendors.veaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetveaddressNull()
            Me(Me.tablevendors.veaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvecityNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vecityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvecityNull()
            Me(Me.tablevendors.vecityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvestateNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vestateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvestateNull()
            Me(Me.tablevendors.vestateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvezipNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vezipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvezipNull()
            Me(Me.tablevendors.vezipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvephoneNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvephoneNull()
            Me(Me.tablevendors.vephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvecellNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vecellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvecellNull()
            Me(Me.tablevendors.vecellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvefaxNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vefaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvefaxNull()
            Me(Me.tablevendors.vefaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvesiteNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vesiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvesiteNull()
            Me(Me.tablevendors.vesiteColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
