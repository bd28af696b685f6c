Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class uchet_infoDataTable
        Inherits Global.System.Data.DataTable
        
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
            Me.columnfairgrounds = New Global.System.Data.DataColumn("fairgrounds", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfairgrounds)
            Me.columnicq = New Global.System.Data.DataColumn("icq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicq)
            Me.columnagent = New Global.System.Data.DataColumn("agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagent)
            Me.columnskype = New Global.System.Data.DataColumn("skype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskype)
            Me.columnfl_visible = New Global.System.Data.DataColumn("fl_visible", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_visible)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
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
            Me.columnrnn.MaxLength = 20
            Me.columnadrwww.MaxLength = 200
            Me.columndescript.MaxLength = 536870910
            Me.columnpou_type.MaxLength = 1
            Me.columnicq.MaxLength = 50
            Me.columnagent.MaxLength = 50
            Me.columnskype.MaxLength = 50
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
            If (Not (Me.uchet_infoRowChangedEvent) Is Nothing) Then
                RaiseEvent uchet_infoRowChanged(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.uchet_infoRowChangingEvent) Is Nothing) Then
                RaiseEvent uchet_infoRowChanging(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.uchet_infoRowDeletedEvent) Is Nothing) Then
                RaiseEvent uchet_infoRowDeleted(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.uchet_infoRowDeletingEvent) Is Nothing) Then
                RaiseEvent uchet_infoRowDeleting(Me, New uchet_infoRowChangeEvent(CType(e.Row,uchet_infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeuchet_infoRow(ByVal row As uchet_infoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_TORTEDEX = New DS_TORTEDEX()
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class modresregDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnFAM As Global.System.Data.DataColumn
        
        Private columnIM As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnPOL As Global.System.Data.DataColumn
        
        Private columnDATERG As Global.System.Data.DataColumn
        
        Private columnREGION As Global.System.Data.DataColumn
        
        Private columnGOROD As Global.System.Data.DataColumn
        
        Private columnADDRESS As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnMOBIL As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnEDUCAT As Global.System.Data.DataColumn
        
        Private columnUCHSTEP As Global.System.Data.DataColumn
        
        Private columnPRIVATE As Global.System.Data.DataColumn
        
        Private columnHABITSOFW As Global.System.Data.DataColumn
        
        Private columnDOCUMENT As Global.System.Data.DataColumn
        
        Private columnLOGIN As Global.System.Data.DataColumn
        
        Private columnPASSWD As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnDATEBEG As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnCOD_SPEC As Global.System.Data.DataColumn
        
        Private columnCOD_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_SUBSP As Global.System.Data.DataColumn
        
        Private columnFL_VO As Global.System.Data.DataColumn
        
        Private columnicq As Global.System.Data.DataColumn
        
        Private columnagent As Global.System.Data.DataColumn
        
        Private columnskype As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnfl_show_sex_age As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "modresreg"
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
        Public ReadOnly Property FAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATERGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATERG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GORODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOROD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOBILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOBIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDUCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDUCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCHSTEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCHSTEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIVATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIVATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HABITSOFWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHABITSOFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOCUMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASSWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWD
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
        Public ReadOnly Property fl_show_sex_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_show_sex_age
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As modresregRow
            Get
                Return CType(Me.Rows(index),modresregRow)
            End Get
        End Property
        
        Public Event modresregRowChanging As modresregRowChangeEventHandler
        
        Public Event modresregRowChanged As modresregRowChangeEventHandler
        
        Public Event modresregRowDeleting As modresregRowChangeEventHandler
        
        Public Event modresregRowDeleted As modresregRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmodresregRow(ByVal row As modresregRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmodresregRow( _
                    ByVal FAM As String,  _
                    ByVal IM As String,  _
                    ByVal OT As String,  _
                    ByVal POL As String,  _
                    ByVal DATERG As Date,  _
                    ByVal _REGION As String,  _
                    ByVal GOROD As String,  _
                    ByVal ADDRESS As String,  _
                    ByVal TEL As String,  _
                    ByVal MOBIL As String,  _
                    ByVal EMAIL As String,  _
                    ByVal FAX As String,  _
                    ByVal EDUCAT As String,  _
                    ByVal UCHSTEP As String,  _
                    ByVal _PRIVATE As String,  _
                    ByVal HABITSOFW As String,  _
                    ByVal DOCUMENT As String,  _
                    ByVal LOGIN As String,  _
                    ByVal PASSWD As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal DATEBEG As Date,  _
                    ByVal uid As Integer,  _
                    ByVal COD_SPEC As String,  _
                    ByVal COD_KVAL As String,  _
                    ByVal NAME_KVAL As String,  _
                    ByVal NAME_SUBSP As String,  _
                    ByVal FL_VO As Integer,  _
                    ByVal icq As String,  _
                    ByVal agent As String,  _
                    ByVal skype As String,  _
                    ByVal LINE_VER As Decimal,  _
                    ByVal fl_show_sex_age As Integer) As modresregRow
            Dim rowmodresregRow As modresregRow = CType(Me.NewRow,modresregRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FAM, IM, OT, POL, DATERG, _REGION, GOROD, ADDRESS, TEL, MOBIL, EMAIL, FAX, EDUCAT, UCHSTEP, _PRIVATE, HABITSOFW, DOCUMENT, LOGIN, PASSWD, DATEIZ, DATEBEG, uid, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP, FL_VO, icq, agent, skype, LINE_VER, fl_show_sex_age}
            rowmodresregRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmodresregRow)
            Return rowmodresregRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As modresregRow
            Return CType(Me.Rows.Find(New Object() {NPP}),modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As modresregDataTable = CType(MyBase.Clone,modresregDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New modresregDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnFAM = MyBase.Columns("FAM")
            Me.columnIM = MyBase.Columns("IM")
            Me.columnOT = MyBase.Columns("OT")
            Me.columnPOL = MyBase.Columns("POL")
            Me.columnDATERG = MyBase.Columns("DATERG")
            Me.columnREGION = MyBase.Columns("REGION")
            Me.columnGOROD = MyBase.Columns("GOROD")
            Me.columnADDRESS = MyBase.Columns("ADDRESS")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnMOBIL = MyBase.Columns("MOBIL")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnEDUCAT = MyBase.Columns("EDUCAT")
            Me.columnUCHSTEP = MyBase.Columns("UCHSTEP")
            Me.columnPRIVATE = MyBase.Columns("PRIVATE")
            Me.columnHABITSOFW = MyBase.Columns("HABITSOFW")
            Me.columnDOCUMENT = MyBase.Columns("DOCUMENT")
            Me.columnLOGIN = MyBase.Columns("LOGIN")
            Me.columnPASSWD = MyBase.Columns("PASSWD")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnDATEBEG = MyBase.Columns("DATEBEG")
            Me.columnuid = MyBase.Columns("uid")
            Me.columnCOD_SPEC = MyBase.Columns("COD_SPEC")
            Me.columnCOD_KVAL = MyBase.Columns("COD_KVAL")
            Me.columnNAME_KVAL = MyBase.Columns("NAME_KVAL")
            Me.columnNAME_SUBSP = MyBase.Columns("NAME_SUBSP")
            Me.columnFL_VO = MyBase.Columns("FL_VO")
            Me.columnicq = MyBase.Columns("icq")
            Me.columnagent = MyBase.Columns("agent")
            Me.columnskype = MyBase.Columns("skype")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnfl_show_sex_age = MyBase.Columns("fl_show_sex_age")
        End Sub
        
    End Class
    
End Class
