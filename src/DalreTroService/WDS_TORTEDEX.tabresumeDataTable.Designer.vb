Option Strict Off
Option Explicit On

Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kadrvacDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidvacansy = New Global.System.Data.DataColumn("idvacansy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidvacansy)
            Me.columnuid = New Global.System.Data.DataColumn("uid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuid)
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPP)
            Me.columnunid = New Global.System.Data.DataColumn("unid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunid)
            Me.columncodprof = New Global.System.Data.DataColumn("codprof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprof)
            Me.columnutprof = New Global.System.Data.DataColumn("utprof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnutprof)
            Me.columnviddejt = New Global.System.Data.DataColumn("viddejt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnviddejt)
            Me.columngraf = New Global.System.Data.DataColumn("graf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngraf)
            Me.columndoljnost = New Global.System.Data.DataColumn("doljnost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoljnost)
            Me.columnplacerab = New Global.System.Data.DataColumn("placerab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplacerab)
            Me.columnzan = New Global.System.Data.DataColumn("zan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzan)
            Me.columnoplatafrom = New Global.System.Data.DataColumn("oplatafrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoplatafrom)
            Me.columnoplatato = New Global.System.Data.DataColumn("oplatato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoplatato)
            Me.columnkolvak = New Global.System.Data.DataColumn("kolvak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolvak)
            Me.columnobraz = New Global.System.Data.DataColumn("obraz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobraz)
            Me.columnstag = New Global.System.Data.DataColumn("stag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstag)
            Me.columnnac = New Global.System.Data.DataColumn("nac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnac)
            Me.columnpol = New Global.System.Data.DataColumn("pol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpol)
            Me.columnvozrastfrom = New Global.System.Data.DataColumn("vozrastfrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozrastfrom)
            Me.columnvozrastto = New Global.System.Data.DataColumn("vozrastto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvozrastto)
            Me.columndolg_obyaz = New Global.System.Data.DataColumn("dolg_obyaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndolg_obyaz)
            Me.columndolg_znat = New Global.System.Data.DataColumn("dolg_znat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndolg_znat)
            Me.columntreb_kval = New Global.System.Data.DataColumn("treb_kval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntreb_kval)
            Me.columndate_add = New Global.System.Data.DataColumn("date_add", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_add)
            Me.columndate_end = New Global.System.Data.DataColumn("date_end", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_end)
            Me.columnfl_bolashak = New Global.System.Data.DataColumn("fl_bolashak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_bolashak)
            Me.columnoldspec_gr = New Global.System.Data.DataColumn("oldspec_gr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldspec_gr)
            Me.columnoldspec_pgr = New Global.System.Data.DataColumn("oldspec_pgr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldspec_pgr)
            Me.columnoldspec_sp = New Global.System.Data.DataColumn("oldspec_sp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldspec_sp)
            Me.columnCOD_SPEC = New Global.System.Data.DataColumn("COD_SPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SPEC)
            Me.columnCOD_KVAL = New Global.System.Data.DataColumn("COD_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_KVAL)
            Me.columnNAME_KVAL = New Global.System.Data.DataColumn("NAME_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_KVAL)
            Me.columnNAME_SUBSP = New Global.System.Data.DataColumn("NAME_SUBSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_SUBSP)
            Me.columnFL_VO = New Global.System.Data.DataColumn("FL_VO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_VO)
            Me.columnstagspec = New Global.System.Data.DataColumn("stagspec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstagspec)
            Me.columnnotinquiry = New Global.System.Data.DataColumn("notinquiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotinquiry)
            Me.columnurobr = New Global.System.Data.DataColumn("urobr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurobr)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnshow_count = New Global.System.Data.DataColumn("show_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_count)
            Me.columnpou_name = New Global.System.Data.DataColumn("pou_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_name)
            Me.columnprof_name = New Global.System.Data.DataColumn("prof_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_name)
            Me.columnstag_let = New Global.System.Data.DataColumn("stag_let", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstag_let)
            Me.columnstag_mes = New Global.System.Data.DataColumn("stag_mes", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstag_mes)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.columndeKVAL = New Global.System.Data.DataColumn("deKVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeKVAL)
            Me.columndeSPEC = New Global.System.Data.DataColumn("deSPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeSPEC)
            Me.columnprod_hran = New Global.System.Data.DataColumn("prod_hran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_hran)
            Me.columnpou_gorod = New Global.System.Data.DataColumn("pou_gorod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_gorod)
            Me.columnpou_region = New Global.System.Data.DataColumn("pou_region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_region)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidvacansy}, true))
            Me.columnidvacansy.AutoIncrement = true
            Me.columnidvacansy.AutoIncrementSeed = -1
            Me.columnidvacansy.AutoIncrementStep = -1
            Me.columnidvacansy.AllowDBNull = false
            Me.columnidvacansy.Unique = true
            Me.columnunid.MaxLength = 13
            Me.columncodprof.MaxLength = 6
            Me.columnutprof.MaxLength = 255
            Me.columnviddejt.MaxLength = 5
            Me.columngraf.MaxLength = 13
            Me.columndoljnost.MaxLength = 6
            Me.columnplacerab.MaxLength = 45
            Me.columnzan.MaxLength = 13
            Me.columnkolvak.AllowDBNull = false
            Me.columnobraz.MaxLength = 13
            Me.columnstag.MaxLength = 13
            Me.columnnac.MaxLength = 13
            Me.columndolg_obyaz.MaxLength = 21845
            Me.columndolg_znat.MaxLength = 21845
            Me.columntreb_kval.MaxLength = 21845
            Me.columnfl_bolashak.DefaultValue = CType(0,Integer)
            Me.columnoldspec_gr.MaxLength = 255
            Me.columnoldspec_pgr.MaxLength = 255
            Me.columnoldspec_sp.MaxLength = 255
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_KVAL.MaxLength = 255
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnFL_VO.DefaultValue = CType(0,Integer)
            Me.columnnotinquiry.MaxLength = 255
            Me.columnurobr.MaxLength = 13
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnurl.MaxLength = 21845
            Me.columnpou_name.MaxLength = 70
            Me.columnprof_name.MaxLength = 144
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnFL_SEL.DefaultValue = CType(0,Long)
            Me.columndeKVAL.MaxLength = 522
            Me.columndeSPEC.MaxLength = 267
            Me.columnprod_hran.MaxLength = 10
            Me.columnpou_gorod.MaxLength = 5
            Me.columnpou_region.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkadrvacRow() As kadrvacRow
            Return CType(Me.NewRow,kadrvacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kadrvacRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kadrvacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kadrvacRowChangedEvent) Is Nothing) Then
                RaiseEvent kadrvacRowChanged(Me, New kadrvacRowChangeEvent(CType(e.Row,kadrvacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kadrvacRowChangingEvent) Is Nothing) Then
                RaiseEvent kadrvacRowChanging(Me, New kadrvacRowChangeEvent(CType(e.Row,kadrvacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kadrvacRowDeletedEvent) Is Nothing) Then
                RaiseEvent kadrvacRowDeleted(Me, New kadrvacRowChangeEvent(CType(e.Row,kadrvacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kadrvacRowDeletingEvent) Is Nothing) Then
                RaiseEvent kadrvacRowDeleting(Me, New kadrvacRowChangeEvent(CType(e.Row,kadrvacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekadrvacRow(ByVal row As kadrvacRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX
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
            attribute2.FixedValue = "kadrvacDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tabresumeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnCODREG As Global.System.Data.DataColumn
        
        Private columnUTPROF As Global.System.Data.DataColumn
        
        Private columnCOD As Global.System.Data.DataColumn
        
        Private columnMANY As Global.System.Data.DataColumn
        
        Private columnPLACEOE As Global.System.Data.DataColumn
        
        Private columnTYPEJ As Global.System.Data.DataColumn
        
        Private columnSHEDULE As Global.System.Data.DataColumn
        
        Private columnSTAG As Global.System.Data.DataColumn
        
        Private columnTEXTRES As Global.System.Data.DataColumn
        
        Private columnKEEPING As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnDATEBEG As Global.System.Data.DataColumn
        
        Private columnDATEEND As Global.System.Data.DataColumn
        
        Private columnREGION As Global.System.Data.DataColumn
        
        Private columngroup As Global.System.Data.DataColumn
        
        Private columnpgroup As Global.System.Data.DataColumn
        
        Private columnprof As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnCOD_SPEC As Global.System.Data.DataColumn
        
        Private columnCOD_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_SUBSP As Global.System.Data.DataColumn
        
        Private columnNAME_KVAL As Global.System.Data.DataColumn
        
        Private columnFL_VO As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnkolres As Global.System.Data.DataColumn
        
        Private columnshow_count As Global.System.Data.DataColumn
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columnstag_let As Global.System.Data.DataColumn
        
        Private columnstag_mes As Global.System.Data.DataColumn
        
        Private columndeKVAL As Global.System.Data.DataColumn
        
        Private columndeSPEC As Global.System.Data.DataColumn
        
        Private columnprod_hran As Global.System.Data.DataColumn
        
        Private columnFIO As Global.System.Data.DataColumn
        
        Private columnmodresreg_gorod As Global.System.Data.DataColumn
        
        Private columnmodresreg_region As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tabresume"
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
        Public ReadOnly Property CODREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACEOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACEOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPEJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPEJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHEDULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHEDULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXTRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXTRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEEPINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEEPING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEBEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEBEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pgroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpgroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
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
        Public ReadOnly Property NAME_SUBSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_SUBSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_VO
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
        Public ReadOnly Property kolresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prof_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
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
        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modresreg_gorodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodresreg_gorod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modresreg_regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodresreg_region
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabresumeRow
            Get
                Return CType(Me.Rows(index),tabresumeRow)
            End Get
        End Property
        
        Public Event tabresumeRowChanging As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowChanged As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowDeleting As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowDeleted As tabresumeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtabresumeRow(ByVal row As tabresumeRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
