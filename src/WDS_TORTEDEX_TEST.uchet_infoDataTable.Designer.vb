Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kolvakresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_VAKRES = New Global.System.Data.DataColumn("ID_VAKRES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_VAKRES)
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPP)
            Me.columnREC_TYPE = New Global.System.Data.DataColumn("REC_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREC_TYPE)
            Me.columnDATE_SVED = New Global.System.Data.DataColumn("DATE_SVED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_SVED)
            Me.columnKOLVAK = New Global.System.Data.DataColumn("KOLVAK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLVAK)
            Me.columnKOLRES = New Global.System.Data.DataColumn("KOLRES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOLRES)
            Me.columnCODPROF = New Global.System.Data.DataColumn("CODPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODPROF)
            Me.columnPROF_NAME = New Global.System.Data.DataColumn("PROF_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROF_NAME)
            Me.columnPRIM = New Global.System.Data.DataColumn("PRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIM)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_VAKRES}, true))
            Me.columnID_VAKRES.AutoIncrement = true
            Me.columnID_VAKRES.AllowDBNull = false
            Me.columnID_VAKRES.Unique = true
            Me.columnNPP.AllowDBNull = false
            Me.columnREC_TYPE.AllowDBNull = false
            Me.columnCODPROF.MaxLength = 6
            Me.columnPROF_NAME.MaxLength = 255
            Me.columnPRIM.MaxLength = 21845
            Me.columnLINE_VER.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkolvakresRow() As kolvakresRow
            Return CType(Me.NewRow,kolvakresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kolvakresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kolvakresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kolvakresRowChangedEvent) Is Nothing) Then
                RaiseEvent kolvakresRowChanged(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kolvakresRowChangingEvent) Is Nothing) Then
                RaiseEvent kolvakresRowChanging(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kolvakresRowDeletedEvent) Is Nothing) Then
                RaiseEvent kolvakresRowDeleted(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kolvakresRowDeletingEvent) Is Nothing) Then
                RaiseEvent kolvakresRowDeleting(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekolvakresRow(ByVal row As kolvakresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WDS_TORTEDEX_TEST = New WDS_TORTEDEX_TEST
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
            attribute2.FixedValue = "kolvakresDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class uchet_infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnnamepol As Global.System.Data.DataColumn
        
        Private columnnamekr As Global.System.Data.DataColumn
        
        Private columnviddejt As Global.System.Data.DataColumn
        
        Private columnregion As Global.System.Data.DataColumn
        
        Private columngorod As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnfamilyk As Global.System.Data.DataColumn
        
        Private columnnamek As Global.System.Data.DataColumn
        
        Private columnotchk As Global.System.Data.DataColumn
        
        Private columnphonek As Global.System.Data.DataColumn
        
        Private columnmobilk As Global.System.Data.DataColumn
        
        Private columnemailk As Global.System.Data.DataColumn
        
        Private columnrnn As Global.System.Data.DataColumn
        
        Private columnoutnum As Global.System.Data.DataColumn
        
        Private columnadrwww As Global.System.Data.DataColumn
        
        Private columndescript As Global.System.Data.DataColumn
        
        Private columndateiz As Global.System.Data.DataColumn
        
        Private columndatebeg As Global.System.Data.DataColumn
        
        Private columnpou_type As Global.System.Data.DataColumn
        
        Private columnicq As Global.System.Data.DataColumn
        
        Private columnagent As Global.System.Data.DataColumn
        
        Private columnskype As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnfairgrounds As Global.System.Data.DataColumn
        
        Private columnfl_visible As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columnistochnpp As Global.System.Data.DataColumn
        
        Private columnistochkr As Global.System.Data.DataColumn
        
        Private columnistochpol As Global.System.Data.DataColumn
        
        Private columnavatar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "uchet_info"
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
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namepolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamepol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namekrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamekr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property viddejtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviddejt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gorodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngorod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property familykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property otchkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotchk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phonekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphonek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobilkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobilk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrnn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adrwwwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadrwww
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datebegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatebeg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property icqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property skypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINE_VERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_VER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fairgroundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfairgrounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fl_visibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochnppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochnpp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochkrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochkr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochpolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochpol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avatarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavatar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As uchet_infoRow
            Get
                Return CType(Me.Rows(index),uchet_infoRow)
            End Get
        End Property
        
        Public Event uchet_infoRowChanging As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowChanged As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowDeleting As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowDeleted As uchet_infoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adduchet_infoRow(ByVal row As uchet_infoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adduchet_infoRow( _
                    ByVal uid As Integer,  _
                    ByVal namepol As String,  _
                    ByVal namekr As String,  _
                    ByVal viddejt As String,  _
                    ByVal _region As String,  _
                    ByVal gorod As String,  _
                    ByVal address As String,  _
                    ByVal fax As String,  _
                    ByVal familyk As String,  _
                    ByVal namek As String,  _
                    ByVal otchk As String,  _
                    ByVal phonek As String,  _
                    ByVal mobilk As String,  _
                    ByVal emailk As String,  _
                    ByVal rnn As String,  _
                    ByVal outnum As Integer,  _
                    ByVal adrwww As String,  _
                    ByVal descript As String,  _
                    ByVal dateiz As Date,  _
                    ByVal datebeg As Date,  _
                    ByVal pou_type As String,  _
                    ByVal icq As String,  _
                    ByVal agent As String,  _
                    ByVal skype As String,  _
                    ByVal LINE_VER As Long,  _
                    ByVal url As String,  _
                    ByVal fairgrounds As Long,  _
                    ByVal fl_visible As Long,  _
                    ByVal FL_SEL As Long,  _
                    ByVal istochnpp As Integer,  _
                    ByVal istochkr As String,  _
                    ByVal istochpol As String,  _
                    ByVal avatar As String) As uchet_infoRow
            Dim rowuchet_infoRow As uchet_infoRow = CType(Me.NewRow,uchet_infoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, uid, namepol, namekr, viddejt, _region, gorod, address, fax, familyk, namek, otchk, phonek, mobilk, emailk, rnn, outnum, adrwww, descript, dateiz, datebeg, pou_type, icq, agent, skype, LINE_VER, url, fairgrounds, fl_visible, FL_SEL, istochnpp, istochkr, istochpol, avatar}
            rowuchet_infoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowuchet_infoRow)
            Return rowuchet_infoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As uchet_infoRow
            Return CType(Me.Rows.Find(New Object() {NPP}),uchet_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As uchet_infoDataTable = CType(MyBase.Clone,uchet_infoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New uchet_infoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnuid = MyBase.Columns("uid")
            Me.columnnamepol = MyBase.Columns("namepol")
            Me.columnnamekr = MyBase.Columns("namekr")
            Me.columnviddejt = MyBase.Columns("viddejt")
            Me.columnregion = MyBase.Columns("region")
            Me.columngorod = MyBase.Columns("gorod")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnfamilyk = MyBase.Columns("familyk")
            Me.columnnamek = MyBase.Columns("namek")
            Me.columnotchk = MyBase.Columns("otchk")
            Me.columnphonek = MyBase.Columns("phonek")
            Me.columnmobilk = MyBase.Columns("mobilk")
            Me.columnemailk = MyBase.Columns("emailk")
            Me.columnrnn = MyBase.Columns("rnn")
            Me.columnoutnum = MyBase.Columns("outnum")
            Me.columnadrwww = MyBase.Columns("adrwww")
            Me.columndescript = MyBase.Columns("descript")
            Me.columndateiz = MyBase.Columns("dateiz")
            Me.columndatebeg = MyBase.Columns("datebeg")
            Me.columnpou_type = MyBase.Columns("pou_type")
            Me.columnicq = MyBase.Columns("icq")
            Me.columnagent = MyBase.Columns("agent")
            Me.columnskype = MyBase.Columns("skype")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnurl = MyBase.Columns("url")
            Me.columnfairgrounds = MyBase.Columns("fairgrounds")
            Me.columnfl_visible = MyBase.Columns("fl_visible")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columnistochnpp = MyBase.Columns("istochnpp")
            Me.columnistochkr = MyBase.Columns("istochkr")
            Me.columnistochpol = MyBase.Columns("istochpol")
            Me.columnavatar = MyBase.Columns("avatar")
        End Sub
        
    End Class
    
End Class
