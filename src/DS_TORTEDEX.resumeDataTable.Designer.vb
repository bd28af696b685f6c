Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class modresregDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPP)
            Me.columnFAM = New Global.System.Data.DataColumn("FAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM)
            Me.columnIM = New Global.System.Data.DataColumn("IM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT)
            Me.columnPOL = New Global.System.Data.DataColumn("POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOL)
            Me.columnDATERG = New Global.System.Data.DataColumn("DATERG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATERG)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
            Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
            MyBase.Columns.Add(Me.columnREGION)
            Me.columnGOROD = New Global.System.Data.DataColumn("GOROD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOROD)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnMOBIL = New Global.System.Data.DataColumn("MOBIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBIL)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnEDUCAT = New Global.System.Data.DataColumn("EDUCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDUCAT)
            Me.columnUCHSTEP = New Global.System.Data.DataColumn("UCHSTEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCHSTEP)
            Me.columnPRIVATE = New Global.System.Data.DataColumn("PRIVATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "PRIVATEColumn")
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPRIVATE")
            Me.columnPRIVATE.ExtendedProperties.Add("Generator_UserColumnName", "PRIVATE")
            MyBase.Columns.Add(Me.columnPRIVATE)
            Me.columnHABITSOFW = New Global.System.Data.DataColumn("HABITSOFW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHABITSOFW)
            Me.columnDOCUMENT = New Global.System.Data.DataColumn("DOCUMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT)
            Me.columnLOGIN = New Global.System.Data.DataColumn("LOGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN)
            Me.columnPASSWD = New Global.System.Data.DataColumn("PASSWD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWD)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnDATEBEG = New Global.System.Data.DataColumn("DATEBEG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEBEG)
            Me.columnuid = New Global.System.Data.DataColumn("uid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuid)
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
            Me.columnicq = New Global.System.Data.DataColumn("icq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicq)
            Me.columnagent = New Global.System.Data.DataColumn("agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagent)
            Me.columnskype = New Global.System.Data.DataColumn("skype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskype)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnfl_show_sex_age = New Global.System.Data.DataColumn("fl_show_sex_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_show_sex_age)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnFAM.MaxLength = 30
            Me.columnIM.MaxLength = 30
            Me.columnOT.MaxLength = 30
            Me.columnPOL.MaxLength = 13
            Me.columnREGION.MaxLength = 5
            Me.columnGOROD.MaxLength = 5
            Me.columnADDRESS.MaxLength = 100
            Me.columnTEL.MaxLength = 60
            Me.columnMOBIL.MaxLength = 60
            Me.columnEMAIL.MaxLength = 60
            Me.columnFAX.MaxLength = 30
            Me.columnEDUCAT.MaxLength = 10
            Me.columnUCHSTEP.MaxLength = 2
            Me.columnPRIVATE.MaxLength = 536870910
            Me.columnHABITSOFW.MaxLength = 536870910
            Me.columnDOCUMENT.MaxLength = 536870910
            Me.columnLOGIN.MaxLength = 30
            Me.columnPASSWD.MaxLength = 30
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_KVAL.MaxLength = 255
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnicq.MaxLength = 255
            Me.columnagent.MaxLength = 255
            Me.columnskype.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewmodresregRow() As modresregRow
            Return CType(Me.NewRow,modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New modresregRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(modresregRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent modresregRowChanged(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent modresregRowChanging(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent modresregRowDeleted(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent modresregRowDeleting(Me, New modresregRowChangeEvent(CType(e.Row,modresregRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovemodresregRow(ByVal row As modresregRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_TORTEDEX = New DS_TORTEDEX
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
            attribute2.FixedValue = "modresregDataTable"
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
    Partial Public Class resumeDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "resume"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UTPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PLACEOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACEOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TYPEJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPEJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SHEDULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHEDULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property STAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TEXTRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXTRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KEEPINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEEPING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DATEBEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEBEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DATEENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property REGIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property pgroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpgroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property profColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COD_SPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SPEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COD_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NAME_SUBSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_SUBSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NAME_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FL_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LINE_VERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_VER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As resumeRow
            Get
                Return CType(Me.Rows(index),resumeRow)
            End Get
        End Property
        
        Public Event resumeRowChanging As resumeRowChangeEventHandler
        
        Public Event resumeRowChanged As resumeRowChangeEventHandler
        
        Public Event resumeRowDeleting As resumeRowChangeEventHandler
        
        Public Event resumeRowDeleted As resumeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddresumeRow(ByVal row As resumeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddresumeRow(ByVal CODREG As Integer, ByVal UTPROF As String, ByVal COD As String, ByVal MANY As String, ByVal PLACEOE As String, ByVal TYPEJ As String, ByVal SHEDULE As String, ByVal STAG As Integer, ByVal TEXTRES As String, ByVal KEEPING As String, ByVal DATEIZ As Date, ByVal DATEBEG As Date, ByVal DATEEND As Date, ByVal _REGION As String, ByVal group As String, ByVal pgroup As String, ByVal prof As String, ByVal uid As Integer, ByVal COD_SPEC As String, ByVal COD_KVAL As String, ByVal NAME_SUBSP As String, ByVal NAME_KVAL As String, ByVal FL_VO As Integer, ByVal LINE_VER As Decimal) As resumeRow
            Dim rowresumeRow As resumeRow = CType(Me.NewRow,resumeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CODREG, UTPROF, COD, MANY, PLACEOE, TYPEJ, SHEDULE, STAG, TEXTRES, KEEPING, DATEIZ, DATEBEG, DATEEND, _REGION, group, pgroup, prof, uid, COD_SPEC, COD_KVAL, NAME_SUBSP, NAME_KVAL, FL_VO, LINE_VER}
            rowresumeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowresumeRow)
            Return rowresumeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByNPP(ByVal NPP As Integer) As resumeRow
            Return CType(Me.Rows.Find(New Object() {NPP}),resumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As resumeDataTable = CType(MyBase.Clone,resumeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnCODREG = MyBase.Columns("CODREG")
            Me.columnUTPROF = MyBase.Columns("UTPROF")
            Me.columnCOD = MyBase.Columns("COD")
            Me.columnMANY = MyBase.Columns("MANY")
            Me.columnPLACEOE = MyBase.Columns("PLACEOE")
            Me.columnTYPEJ = MyBase.Columns("TYPEJ")
            Me.columnSHEDULE = MyBase.Columns("SHEDULE")
            Me.columnSTAG = MyBase.Columns("STAG")
            Me.columnTEXTRES = MyBase.Columns("TEXTRES")
            Me.columnKEEPING = MyBase.Columns("KEEPING")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnDATEBEG = MyBase.Columns("DATEBEG")
            Me.columnDATEEND = MyBase.Columns("DATEEND")
            Me.columnREGION = MyBase.Columns("REGION")
            Me.columngroup = MyBase.Columns("group")
            Me.columnpgroup = MyBase.Columns("pgroup")
            Me.columnprof = MyBase.Columns("prof")
            Me.columnuid = MyBase.Columns("uid")
            Me.columnCOD_SPEC = MyBase.Columns("COD_SPEC")
            Me.columnCOD_KVAL = MyBase.Columns("COD_KVAL")
            Me.columnNAME_SUBSP = MyBase.Columns("NAME_SUBSP")
            Me.columnNAME_KVAL = MyBase.Columns("NAME_KVAL")
            Me.columnFL_VO = MyBase.Columns("FL_VO")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
        End Sub
        
    End Class
    
End Class
