Option Strict Off
Option Explicit On

Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal  e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kartpouRowChangedEvent) Is Nothing) Then
                RaiseEvent kartpouRowChanged(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal  e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kartpouRowChangingEvent) Is Nothing) Then
                RaiseEvent kartpouRowChanging(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal  e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kartpouRowDeletedEvent) Is Nothing) Then
                RaiseEvent kartpouRowDeleted(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal  e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kartpouRowDeletingEvent) Is Nothing) Then
                RaiseEvent kartpouRowDeleting(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekartpouRow(ByVal row As kartpouRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_RPT = New DS_RPT()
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
            attribute2.FixedValue = "kartpouDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CardVak_POU_VAKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCOD_OCZ As Global.System.Data.DataColumn
        
        Private columnNUMPOU As Global.System.Data.DataColumn
        
        Private columnNUMZAP As Global.System.Data.DataColumn
        
        Private columnCOD_CZ As Global.System.Data.DataColumn
        
        Private columnDATPOU As Global.System.Data.DataColumn
        
        Private columnCODPROF As Global.System.Data.DataColumn
        
        Private columnDOLG As Global.System.Data.DataColumn
        
        Private columnUTPROF As Global.System.Data.DataColumn
        
        Private columnZRPL_MIN As Global.System.Data.DataColumn
        
        Private columnZRPL_MAX As Global.System.Data.DataColumn
        
        Private columnZRPL_SR As Global.System.Data.DataColumn
        
        Private columnCODFOROPL As Global.System.Data.DataColumn
        
        Private columnCODUSLTR As Global.System.Data.DataColumn
        
        Private columnVAKTVSEGO As Global.System.Data.DataColumn
        
        Private columnVAKTMUG As Global.System.Data.DataColumn
        
        Private columnVAKTGEN As Global.System.Data.DataColumn
        
        Private columnNACH_RAB As Global.System.Data.DataColumn
        
        Private columnKON_RAB As Global.System.Data.DataColumn
        
        Private columnPOSTRAB As Global.System.Data.DataColumn
        
        Private columnTYPEVAK As Global.System.Data.DataColumn
        
        Private columnSPECRAB As Global.System.Data.DataColumn
        
        Private columnSMENRAB As Global.System.Data.DataColumn
        
        Private columnUROBR As Global.System.Data.DataColumn
        
        Private columnSTAGPROF As Global.System.Data.DataColumn
        
        Private columnVOZR_MIN As Global.System.Data.DataColumn
        
        Private columnVOZR_MAX As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnJAZ As Global.System.Data.DataColumn
        
        Private columnVL_JAZ As Global.System.Data.DataColumn
        
        Private columnPRIM As Global.System.Data.DataColumn
        
        Private columnDATEIZTVAK As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnGR_PRF As Global.System.Data.DataColumn
        
        Private columnPR_AUTO As Global.System.Data.DataColumn
        
        Private columnINET As Global.System.Data.DataColumn
        
        Private columnDATE_START As Global.System.Data.DataColumn
        
        Private columnDATE_END As Global.System.Data.DataColumn
        
        Private columnSROKCOD As Global.System.Data.DataColumn
        
        Private columnNEWCOD As Global.System.Data.DataColumn
        
        Private columnSYS As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnCODGIL As Global.System.Data.DataColumn
        
        Private columnRAZRAB As Global.System.Data.DataColumn
        
        Private columnDOLG_OB As Global.System.Data.DataColumn
        
        Private columnCODAB As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        Private columnDECODOBL As Global.System.Data.DataColumn
        
        Private columnELNOLIN_NAME As Global.System.Data.DataColumn
        
        Private columnpou_name As Global.System.Data.DataColumn
        
        Private columnpou_adres As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CardVak_POU_VAK"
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
        Public ReadOnly Property COD_OCZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_OCZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMPOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMPOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMZAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMZAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_CZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_CZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATPOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATPOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZRPL_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZRPL_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZRPL_MAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZRPL_MAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZRPL_SRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZRPL_SR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODFOROPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODFOROPL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODUSLTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODUSLTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VAKTVSEGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAKTVSEGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VAKTMUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAKTMUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VAKTGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAKTGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NACH_RABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNACH_RAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KON_RABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKON_RAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSTRABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTRAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPEVAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPEVAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPECRABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPECRAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMENRABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMENRAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UROBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUROBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STAGPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAGPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOZR_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOZR_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOZR_MAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOZR_MAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VL_JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVL_JAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZTVAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZTVAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GR_PRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGR_PRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_AUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_AUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SROKCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSROKCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEWCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEWCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINE_VERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_VER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODGILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODGIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAZRABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAZRAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOLG_OBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOLG_OB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prof_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DECODOBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDECODOBL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ELNOLIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELNOLIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_adresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_adres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CardVak_POU_VAKRow
            Get
                Return CType(Me.Rows(index),CardVak_POU_VAKRow)
            End Get
        End Property
        
        Public Event CardVak_POU_VAKRowChanging As CardVak_POU_VAKRowChangeEventHandler
        
        Public Event CardVak_POU_VAKRowChanged As CardVak_POU_VAKRowChangeEventHandler
        
        Public Event CardVak_POU_VAKRowDeleting As CardVak_POU_VAKRowChangeEventHandler
        
        Public Event CardVak_POU_VAKRowDeleted As CardVak_POU_VAKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCardVak_POU_VAKRow(ByVal row As CardVak_POU_VAKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCardVak_POU_VAKRow( _
                    ByVal COD_OCZ As String,  _
                    ByVal NUMPOU As Integer,  _
                    ByVal NUMZAP As Integer,  _
                    ByVal COD_CZ As String,  _
                    ByVal DATPOU As Date,  _
                    ByVal CODPROF As String,  _
                    ByVal DOLG As String,  _
                    ByVal UTPROF As String,  _
                    ByVal ZRPL_MIN As Decimal,  _
                    ByVal ZRPL_MAX As Decimal,  _
                    ByVal ZRPL_SR As Decimal,  _
                    ByVal CODFOROPL As String,  _
                    ByVal CODUSLTR As String,  _
                    ByVal VAKTVSEGO As Integer,  _
                    ByVal VAKTMUG As Integer,  _
                    ByVal VAKTGEN As Integer,  _
                    ByVal NACH_RAB As Date,  _
                    ByVal KON_RAB As Date,  _
                    ByVal POSTRAB As String,  _
                    ByVal TYPEVAK As String,  _
                    ByVal SPECRAB As String,  _
                    ByVal SMENRAB As Integer,  _
                    ByVal UROBR As String,  _
                    ByVal STAGPROF As Integer,  _
                    ByVal VOZR_MIN As String,  _
                    ByVal VOZR_MAX As String,  _
                    ByVal NAV As String,  _
                    ByVal JAZ As String,  _
                    ByVal VL_JAZ As String,  _
                    ByVal PRIM As String,  _
                    ByVal DATEIZTVAK As Date,  _
                    ByVal DATEIZ As Date,  _
                    ByVal GR_PRF As String,  _
                    ByVal PR_AUTO As Byte,  _
                    ByVal INET As SByte,  _
                    ByVal DATE_START As Date,  _
                    ByVal DATE_END As Date,  _
                    ByVal SROKCOD As SByte,  _
                    ByVal NEWCOD As String,  _
                    ByVal SYS As String,  _
                    ByVal LINE_VER As ULong,  _
                    ByVal CODGIL As String,  _
                    ByVal RAZRAB As Integer,  _
                    ByVal DOLG_OB As String,  _
                    ByVal CODAB As String,  _
                    ByVal FL_SEL As Boolean,  _
                    ByVal prof_name As String,  _
                    ByVal DECODOBL As String,  _
                    ByVal ELNOLIN_NAME As String,  _
                    ByVal pou_name As String,  _
                    ByVal pou_adres As String,  _
                    ByVal PHONE As String) As CardVak_POU_VAKRow
            Dim rowCardVak_POU_VAKRow As CardVak_POU_VAKRow = CType(Me.NewRow,CardVak_POU_VAKRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COD_OCZ, NUMPOU, NUMZAP, COD_CZ, DATPOU, CODPROF, DOLG, UTPROF, ZRPL_MIN, ZRPL_MAX, ZRPL_SR, CODFOROPL, CODUSLTR, VAKTVSEGO, VAKTMUG, VAKTGEN, NACH_RAB, KON_RAB, POSTRAB, TYPEVAK, SPECRAB, SMENRAB, UROBR, STAGPROF, VOZR_MIN, VOZR_MAX, NAV, JAZ, VL_JAZ, PRIM, DATEIZTVAK, DATEIZ, GR_PRF, PR_AUTO, INET, DATE_START, DATE_END, SROKCOD, NEWCOD, SYS, LINE_VER, CODGIL, RAZRAB, DOLG_OB, CODAB, FL_SEL, prof_name, DECODOBL, ELNOLIN_NAME, pou_name, pou_adres, PHONE}
            rowCardVak_POU_VAKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCardVak_POU_VAKRow)
            Return rowCardVak_POU_VAKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CardVak_POU_VAKRow
            Return CType(Me.Rows.Find(New Object() {ID}),CardVak_POU_VAKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CardVak_POU_VAKDataTable = CType(MyBase.Clone,CardVak_POU_VAKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CardVak_POU_VAKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCOD_OCZ = MyBase.Columns("COD_OCZ")
            Me.columnNUMPOU = MyBase.Columns("NUMPOU")
            Me.columnNUMZAP = MyBase.Columns("NUMZAP")
            Me.columnCOD_CZ = MyBase.Columns("COD_CZ")
            Me.columnDATPOU = MyBase.Columns("DATPOU")
            Me.columnCODPROF = MyBase.Columns("CODPROF")
            Me.columnDOLG = MyBase.Columns("DOLG")
            Me.columnUTPROF = MyBase.Columns("UTPROF")
            Me.columnZRPL_MIN = MyBase.Columns("ZRPL_MIN")
            Me.columnZRPL_MAX = MyBase.Columns("ZRPL_MAX")
            Me.columnZRPL_SR = MyBase.Columns("ZRPL_SR")
            Me.columnCODFOROPL = MyBase.Columns("CODFOROPL")
            Me.columnCODUSLTR = MyBase.Columns("CODUSLTR")
            Me.columnVAKTVSEGO = MyBase.Columns("VAKTVSEGO")
            Me.columnVAKTMUG = MyBase.Columns("VAKTMUG")
            Me.columnVAKTGEN = MyBase.Columns("VAKTGEN")
            Me.columnNACH_RAB = MyBase.Columns("NACH_RAB")
            Me.columnKON_RAB = MyBase.Columns("KON_RAB")
            Me.columnPOSTRAB = MyBase.Columns("POSTRAB")
            Me.columnTYPEVAK = MyBase.Columns("TYPEVAK")
            Me.columnSPECRAB = MyBase.Columns("SPECRAB")
            Me.columnSMENRAB = MyBase.Columns("SMENRAB")
            Me.columnUROBR = MyBase.Columns("UROBR")
            Me.columnSTAGPROF = MyBase.Columns("STAGPROF")
            Me.columnVOZR_MIN = MyBase.Columns("VOZR_MIN")
            Me.columnVOZR_MAX = MyBase.Columns("VOZR_MAX")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnJAZ = MyBase.Columns("JAZ")
            Me.columnVL_JAZ = MyBase.Columns("VL_JAZ")
            Me.columnPRIM = MyBase.Columns("PRIM")
            Me.columnDATEIZTVAK = MyBase.Columns("DATEIZTVAK")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnGR_PRF = MyBase.Columns("GR_PRF")
            Me.columnPR_AUTO = MyBase.Columns("PR_AUTO")
            Me.columnINET = MyBase.Columns("INET")
            Me.columnDATE_START = MyBase.Columns("DATE_START")
            Me.columnDATE_END = MyBase.Columns("DATE_END")
            Me.columnSROKCOD = MyBase.Columns("SROKCOD")
            Me.columnNEWCOD = MyBase.Columns("NEWCOD")
            Me.columnSYS = MyBase.Columns("SYS")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnCODGIL = MyBase.Columns("CODGIL")
            Me.columnRAZRAB = MyBase.Columns("RAZRAB")
            Me.columnDOLG_OB = MyBase.Columns("DOLG_OB")
            Me.columnCODAB = MyBase.Columns("CODAB")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columnprof_name = MyBase.Columns("prof_name")
            Me.columnDECODOBL = MyBase.Columns("DECODOBL")
            Me.columnELNOLIN_NAME = MyBase.Columns("ELNOLIN_NAME")
            Me.columnpou_name = MyBase.Columns("pou_name")
            Me.columnpou_adres = MyBase.Columns("pou_adres")
            Me.columnPHONE = MyBase.Columns("PHONE")
        End Sub
        
    End Class
    
End Class
