Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class uchet_infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPP)
            Me.columnuid = New Global.System.Data.DataColumn("uid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuid)
            Me.columnnamepol = New Global.System.Data.DataColumn("namepol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamepol)
            Me.columnnamekr = New Global.System.Data.DataColumn("namekr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamekr)
            Me.columnviddejt = New Global.System.Data.DataColumn("viddejt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnviddejt)
            Me.columnregion = New Global.System.Data.DataColumn("region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "regionColumn")
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnregion")
            Me.columnregion.ExtendedProperties.Add("Generator_UserColumnName", "region")
            MyBase.Columns.Add(Me.columnregion)
            Me.columngorod = New Global.System.Data.DataColumn("gorod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngorod)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columnfamilyk = New Global.System.Data.DataColumn("familyk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilyk)
            Me.columnnamek = New Global.System.Data.DataColumn("namek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamek)
            Me.columnotchk = New Global.System.Data.DataColumn("otchk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotchk)
            Me.columnphonek = New Global.System.Data.DataColumn("phonek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphonek)
            Me.columnmobilk = New Global.System.Data.DataColumn("mobilk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobilk)
            Me.columnemailk = New Global.System.Data.DataColumn("emailk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailk)
            Me.columnrnn = New Global.System.Data.DataColumn("rnn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrnn)
            Me.columnoutnum = New Global.System.Data.DataColumn("outnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutnum)
            Me.columnadrwww = New Global.System.Data.DataColumn("adrwww", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadrwww)
            Me.columndescript = New Global.System.Data.DataColumn("descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescript)
            Me.columndateiz = New Global.System.Data.DataColumn("dateiz", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateiz)
            Me.columndatebeg = New Global.System.Data.DataColumn("datebeg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatebeg)
            Me.columnpou_type = New Global.System.Data.DataColumn("pou_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_type)
            Me.columnicq = New Global.System.Data.DataColumn("icq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicq)
            Me.columnagent = New Global.System.Data.DataColumn("agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagent)
            Me.columnskype = New Global.System.Data.DataColumn("skype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskype)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnfairgrounds = New Global.System.Data.DataColumn("fairgrounds", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfairgrounds)
            Me.columnfl_visible = New Global.System.Data.DataColumn("fl_visible", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_visible)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.columnistochnpp = New Global.System.Data.DataColumn("istochnpp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochnpp)
            Me.columnistochkr = New Global.System.Data.DataColumn("istochkr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochkr)
            Me.columnistochpol = New Global.System.Data.DataColumn("istochpol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochpol)
            Me.columnavatar = New Global.System.Data.DataColumn("avatar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavatar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnnamepol.MaxLength = 150
            Me.columnnamekr.MaxLength = 70
            Me.columnviddejt.MaxLength = 6
            Me.columnregion.MaxLength = 5
            Me.columngorod.MaxLength = 5
            Me.columnaddress.MaxLength = 50
            Me.columnfax.MaxLength = 20
            Me.columnfamilyk.MaxLength = 20
            Me.columnnamek.MaxLength = 20
            Me.columnotchk.MaxLength = 20
            Me.columnphonek.MaxLength = 60
            Me.columnmobilk.MaxLength = 60
            Me.columnemailk.MaxLength = 60
            Me.columnrnn.MaxLength = 100
            Me.columnadrwww.MaxLength = 200
            Me.columndescript.MaxLength = 21845
            Me.columnpou_type.MaxLength = 1
            Me.columnicq.MaxLength = 50
            Me.columnagent.MaxLength = 50
            Me.columnskype.MaxLength = 50
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnurl.MaxLength = 21845
            Me.columnfairgrounds.AllowDBNull = false
            Me.columnfl_visible.AllowDBNull = false
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnistochkr.MaxLength = 70
            Me.columnistochpol.ReadOnly = true
            Me.columnistochpol.MaxLength = 150
            Me.columnavatar.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newuchet_infoRow() As uchet_infoRow
            Return CType(Me.NewRow,uchet_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New uchet_infoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(uchet_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent uchet_infoRowChanged(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent uchet_infoRowChanging(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent uchet_infoRowDeleted(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent uchet_infoRowDeleting(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeuchet_infoRow(ByVal row As uchet_infoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WDS_TORTEDEX_TEST = New WDS_TORTEDEX_TEST()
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
            attribute2.FixedValue = "uchet_infoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        
        Private Sub uchet_infoDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.istochkrColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kadrvacDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidvacansy As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnunid As Global.System.Data.DataColumn
        
        Private columncodprof As Global.System.Data.DataColumn
        
        Private columnutprof As Global.System.Data.DataColumn
        
        Private columnviddejt As Global.System.Data.DataColumn
        
        Private columngraf As Global.System.Data.DataColumn
        
        Private columndoljnost As Global.System.Data.DataColumn
        
        Private columnplacerab As Global.System.Data.DataColumn
        
        Private columnzan As Global.System.Data.DataColumn
        
        Private columnoplatafrom As Global.System.Data.DataColumn
        
        Private columnoplatato As Global.System.Data.DataColumn
        
        Private columnkolvak As Global.System.Data.DataColumn
        
        Private columnobraz As Global.System.Data.DataColumn
        
        Private columnstag As Global.System.Data.DataColumn
        
        Private columnnac As Global.System.Data.DataColumn
        
        Private columnpol As Global.System.Data.DataColumn
        
        Private columnvozrastfrom As Global.System.Data.DataColumn
        
        Private columnvozrastto As Global.System.Data.DataColumn
        
        Private columndolg_obyaz As Global.System.Data.DataColumn
        
        Private columndolg_znat As Global.System.Data.DataColumn
        
        Private columntreb_kval As Global.System.Data.DataColumn
        
        Private columndate_add As Global.System.Data.DataColumn
        
        Private columndate_end As Global.System.Data.DataColumn
        
        Private columnfl_bolashak As Global.System.Data.DataColumn
        
        Private columnoldspec_gr As Global.System.Data.DataColumn
        
        Private columnoldspec_pgr As Global.System.Data.DataColumn
        
        Private columnoldspec_sp As Global.System.Data.DataColumn
        
        Private columnCOD_SPEC As Global.System.Data.DataColumn
        
        Private columnCOD_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_SUBSP As Global.System.Data.DataColumn
        
        Private columnFL_VO As Global.System.Data.DataColumn
        
        Private columnstagspec As Global.System.Data.DataColumn
        
        Private columnnotinquiry As Global.System.Data.DataColumn
        
        Private columnurobr As Global.System.Data.DataColumn
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnpou_name As Global.System.Data.DataColumn
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        Private columnstag_let As Global.System.Data.DataColumn
        
        Private columnstag_mes As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columndeKVAL As Global.System.Data.DataColumn
        
        Private columndeSPEC As Global.System.Data.DataColumn
        
        Private columnprod_hran As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnshow_count As Global.System.Data.DataColumn
        
        Private columnpou_gorod As Global.System.Data.DataColumn
        
        Private columnpou_region As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kadrvac"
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
        Public ReadOnly Property idvacansyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidvacansy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codprofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property utprofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnutprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property viddejtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviddejt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngraf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doljnostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoljnost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placerabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplacerab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oplatafromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoplatafrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oplatatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoplatato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kolvakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolvak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobraz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property polColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vozrastfromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozrastfrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vozrasttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozrastto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dolg_obyazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolg_obyaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dolg_znatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolg_znat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property treb_kvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntreb_kval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_end
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fl_bolashakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_bolashak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_grColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_gr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_pgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_pgr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_spColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_sp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_SPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_SUBSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_SUBSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stagspecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstagspec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notinquiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotinquiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urobrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurobr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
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
        Public ReadOnly Property pou_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prof_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stag_letColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstag_let
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stag_mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstag_mes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deKVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeKVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deSPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeSPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prod_hranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprod_hran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_gorodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_gorod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_region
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As kadrvacRow
            Get
                Return CType(Me.Rows(index),kadrvacRow)
            End Get
        End Property
        
        Public Event kadrvacRowChanging As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowChanged As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowDeleting As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowDeleted As kadrvacRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkadrvacRow(ByVal row As kadrvacRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
