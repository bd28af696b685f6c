Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_resDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.archiv_resRowChangedEvent) Is Nothing) Then
                RaiseEvent archiv_resRowChanged(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.archiv_resRowChangingEvent) Is Nothing) Then
                RaiseEvent archiv_resRowChanging(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.archiv_resRowDeletedEvent) Is Nothing) Then
                RaiseEvent archiv_resRowDeleted(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.archiv_resRowDeletingEvent) Is Nothing) Then
                RaiseEvent archiv_resRowDeleting(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removearchiv_resRow(ByVal row As archiv_resRow)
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
            attribute2.FixedValue = "archiv_resDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class archiv_vacDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidvacansy As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnNPP As Global.System.Data.DataColumn
        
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
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnshow_count As Global.System.Data.DataColumn
        
        Private columnpou_name As Global.System.Data.DataColumn
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        Private columnstag_let As Global.System.Data.DataColumn
        
        Private columnstag_mes As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columndeKVAL As Global.System.Data.DataColumn
        
        Private columndeSPEC As Global.System.Data.DataColumn
        
        Private columnprod_hran As Global.System.Data.DataColumn
        
        Private columnpou_gorod As Global.System.Data.DataColumn
        
        Private columnpou_region As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "archiv_vac"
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
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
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
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As archiv_vacRow
            Get
                Return CType(Me.Rows(index),archiv_vacRow)
            End Get
        End Property
        
        Public Event archiv_vacRowChanging As archiv_vacRowChangeEventHandler
        
        Public Event archiv_vacRowChanged As archiv_vacRowChangeEventHandler
        
        Public Event archiv_vacRowDeleting As archiv_vacRowChangeEventHandler
        
        Public Event archiv_vacRowDeleted As archiv_vacRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addarchiv_vacRow(ByVal row As archiv_vacRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addarchiv_vacRow( _
                    ByVal idvacansy As Integer,  _
                    ByVal uid As Integer,  _
                    ByVal NPP As Integer,  _
                    ByVal unid As String,  _
                    ByVal codprof As String,  _
                    ByVal utprof As String,  _
                    ByVal viddejt As String,  _
                    ByVal graf As String,  _
                    ByVal doljnost As String,  _
                    ByVal placerab As String,  _
                    ByVal zan As String,  _
                    ByVal oplatafrom As Integer,  _
                    ByVal oplatato As Integer,  _
                    ByVal kolvak As Integer,  _
                    ByVal obraz As String,  _
                    ByVal stag As String,  _
                    ByVal nac As String,  _
                    ByVal pol As Integer,  _
                    ByVal vozrastfrom As Integer,  _
                    ByVal vozrastto As Integer,  _
                    ByVal dolg_obyaz As String,  _
                    ByVal dolg_znat As String,  _
                    ByVal treb_kval As String,  _
                    ByVal date_add As Date,  _
                    ByVal date_end As Date,  _
                    ByVal fl_bolashak As Integer,  _
                    ByVal oldspec_gr As String,  _
                    ByVal oldspec_pgr As String,  _
                    ByVal oldspec_sp As String,  _
                    ByVal COD_SPEC As String,  _
                    ByVal COD_KVAL As String,  _
                    ByVal NAME_KVAL As String,  _
                    ByVal NAME_SUBSP As String,  _
                    ByVal FL_VO As Integer,  _
                    ByVal stagspec As Integer,  _
                    ByVal notinquiry As String,  _
                    ByVal urobr As String,  _
                    ByVal LINE_VER As Long,  _
                    ByVal url As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal show_count As Integer,  _
                    ByVal pou_name As String,  _
                    ByVal prof_name As String,  _
                    ByVal stag_let As Long,  _
                    ByVal stag_mes As Long,  _
                    ByVal FL_SEL As Long,  _
                    ByVal deKVAL As String,  _
                    ByVal deSPEC As String,  _
                    ByVal prod_hran As String,  _
                    ByVal pou_gorod As String,  _
                    ByVal pou_region As String) As archiv_vacRow
            Dim rowarchiv_vacRow As archiv_vacRow = CType(Me.NewRow,archiv_vacRow)
            Dim columnValuesArray() As Object = New Object() {idvacansy, uid, NPP, unid, codprof, utprof, viddejt, graf, doljnost, placerab, zan, oplatafrom, oplatato, kolvak, obraz, stag, nac, pol, vozrastfrom, vozrastto, dolg_obyaz, dolg_znat, treb_kval, date_add, date_end, fl_bolashak, oldspec_gr, oldspec_pgr, oldspec_sp, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP, FL_VO, stagspec, notinquiry, urobr, LINE_VER, url, DATEIZ, show_count, pou_name, prof_name, stag_let, stag_mes, FL_SEL, deKVAL, deSPEC, prod_hran, pou_gorod, pou_region}
            rowarchiv_vacRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowarchiv_vacRow)
            Return rowarchiv_vacRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidvacansy(ByVal idvacansy As Integer) As archiv_vacRow
            Return CType(Me.Rows.Find(New Object() {idvacansy}),archiv_vacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As archiv_vacDataTable = CType(MyBase.Clone,archiv_vacDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New archiv_vacDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidvacansy = MyBase.Columns("idvacansy")
            Me.columnuid = MyBase.Columns("uid")
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnunid = MyBase.Columns("unid")
            Me.columncodprof = MyBase.Columns("codprof")
            Me.columnutprof = MyBase.Columns("utprof")
            Me.columnviddejt = MyBase.Columns("viddejt")
            Me.columngraf = MyBase.Columns("graf")
            Me.columndoljnost = MyBase.Columns("doljnost")
            Me.columnplacerab = MyBase.Columns("placerab")
            Me.columnzan = MyBase.Columns("zan")
            Me.columnoplatafrom = MyBase.Columns("oplatafrom")
            Me.columnoplatato = MyBase.Columns("oplatato")
            Me.columnkolvak = MyBase.Columns("kolvak")
            Me.columnobraz = MyBase.Columns("obraz")
            Me.columnstag = MyBase.Columns("stag")
            Me.columnnac = MyBase.Columns("nac")
            Me.columnpol = MyBase.Columns("pol")
            Me.columnvozrastfrom = MyBase.Columns("vozrastfrom")
            Me.columnvozrastto = MyBase.Columns("vozrastto")
            Me.columndolg_obyaz = MyBase.Columns("dolg_obyaz")
            Me.columndolg_znat = MyBase.Columns("dolg_znat")
            Me.columntreb_kval = MyBase.Columns("treb_kval")
            Me.columndate_add = MyBase.Columns("date_add")
            Me.columndate_end = MyBase.Columns("date_end")
            Me.columnfl_bolashak = MyBase.Columns("fl_bolashak")
            Me.columnoldspec_gr = MyBase.Columns("oldspec_gr")
            Me.columnoldspec_pgr = MyBase.Columns("oldspec_pgr")
            Me.columnoldspec_sp = MyBase.Columns("oldspec_sp")
            Me.columnCOD_SPEC = MyBase.Columns("COD_SPEC")
            Me.columnCOD_KVAL = MyBase.Columns("COD_KVAL")
            Me.columnNAME_KVAL = MyBase.Columns("NAME_KVAL")
            Me.columnNAME_SUBSP = MyBase.Columns("NAME_SUBSP")
            Me.columnFL_VO = MyBase.Columns("FL_VO")
            Me.columnstagspec = MyBase.Columns("stagspec")
            Me.columnnotinquiry = MyBase.Columns("notinquiry")
            Me.columnurobr = MyBase.Columns("urobr")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnurl = MyBase.Columns("url")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnshow_count = MyBase.Columns("show_count")
            Me.columnpou_name = MyBase.Columns("pou_name")
            Me.columnprof_name = MyBase.Columns("prof_name")
            Me.columnstag_let = MyBase.Columns("stag_let")
            Me.columnstag_mes = MyBase.Columns("stag_mes")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columndeKVAL = MyBase.Columns("deKVAL")
            Me.columndeSPEC = MyBase.Columns("deSPEC")
            Me.columnprod_hran = MyBase.Columns("prod_hran")
            Me.columnpou_gorod = MyBase.Columns("pou_gorod")
            Me.columnpou_region = MyBase.Columns("pou_region")
        End Sub
        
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
            Me.columnoldspec_gr.MaxLength = 255
            Me.columnoldspec_pgr.MaxLength = 255
            Me.columnoldspec_sp.MaxLength = 255
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_KVAL.MaxLength = 255
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnnotinquiry.MaxLength = 255
            Me.columnurobr.MaxLength = 13
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnurl.MaxLength = 21845
            Me.columnpou_name.MaxLength = 70
            Me.columnprof_name.AllowDBNull = false
            Me.columnprof_name.MaxLength = 144
            Me.columnFL_SEL.AllowDBNull = false
            Me.columndeKVAL.AllowDBNull = false
            Me.columndeKVAL.MaxLength = 522
            Me.columndeSPEC.AllowDBNull = false
            Me.columndeSPEC.MaxLength = 267
            Me.columnprod_hran.MaxLength = 10
            Me.columnpou_gorod.MaxLength = 5
            Me.columnpou_region.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newarchiv_vacRow() As archiv_vacRow
            Return CType(Me.NewRow,archiv_vacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New archiv_vacRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(archiv_vacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.archiv_vacRowChangedEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowChanged(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.archiv_vacRowChangingEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowChanging(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.archiv_vacRowDeletedEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowDeleted(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.archiv_vacRowDeletingEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowDeleting(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removearchiv_vacRow(ByVal row As archiv_vacRow)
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
            attribute2.FixedValue = "archiv_vacDataTable"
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
        
    End Class
    
End Class
