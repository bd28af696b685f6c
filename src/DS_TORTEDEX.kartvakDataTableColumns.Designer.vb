Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCOD_CZ = New Global.System.Data.DataColumn("COD_CZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_CZ)
            Me.columnNUMPOU = New Global.System.Data.DataColumn("NUMPOU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMPOU)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
            Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
            MyBase.Columns.Add(Me.columnREGION)
            Me.columnCODVDEJAT1 = New Global.System.Data.DataColumn("CODVDEJAT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT1)
            Me.columnCODVDEJAT2 = New Global.System.Data.DataColumn("CODVDEJAT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT2)
            Me.columnCODVDEJAT3 = New Global.System.Data.DataColumn("CODVDEJAT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVDEJAT3)
            Me.columnCODVPOU = New Global.System.Data.DataColumn("CODVPOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVPOU)
            Me.columnCHISL = New Global.System.Data.DataColumn("CHISL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHISL)
            Me.columnCHISL_RAB = New Global.System.Data.DataColumn("CHISL_RAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHISL_RAB)
            Me.columnNAME_KR = New Global.System.Data.DataColumn("NAME_KR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_KR)
            Me.columnNAME_POL = New Global.System.Data.DataColumn("NAME_POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_POL)
            Me.columnPOSTIND = New Global.System.Data.DataColumn("POSTIND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTIND)
            Me.columnADRESPOU = New Global.System.Data.DataColumn("ADRESPOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESPOU)
            Me.columnPROOTDKAD = New Global.System.Data.DataColumn("PROOTDKAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROOTDKAD)
            Me.columnCODVIDOL1 = New Global.System.Data.DataColumn("CODVIDOL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVIDOL1)
            Me.columnFAMELY1 = New Global.System.Data.DataColumn("FAMELY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMELY1)
            Me.columnIME1 = New Global.System.Data.DataColumn("IME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME1)
            Me.columnOTCHES1 = New Global.System.Data.DataColumn("OTCHES1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTCHES1)
            Me.columnPHONE1A = New Global.System.Data.DataColumn("PHONE1A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE1A)
            Me.columnPHONE1B = New Global.System.Data.DataColumn("PHONE1B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE1B)
            Me.columnCODVIDOL2 = New Global.System.Data.DataColumn("CODVIDOL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODVIDOL2)
            Me.columnFAMELY2 = New Global.System.Data.DataColumn("FAMELY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMELY2)
            Me.columnIME2 = New Global.System.Data.DataColumn("IME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIME2)
            Me.columnOTCHES2 = New Global.System.Data.DataColumn("OTCHES2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTCHES2)
            Me.columnPHONE2A = New Global.System.Data.DataColumn("PHONE2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE2A)
            Me.columnPHONE2B = New Global.System.Data.DataColumn("PHONE2B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE2B)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnPRIM = New Global.System.Data.DataColumn("PRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIM)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnRNN = New Global.System.Data.DataColumn("RNN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNN)
            Me.columnINFO = New Global.System.Data.DataColumn("INFO", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFO)
            Me.columnPR_AUTO = New Global.System.Data.DataColumn("PR_AUTO", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_AUTO)
            Me.columnINET = New Global.System.Data.DataColumn("INET", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINET)
            Me.columnLOGIN = New Global.System.Data.DataColumn("LOGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN)
            Me.columnPW = New Global.System.Data.DataColumn("PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW)
            Me.columnDATE_START = New Global.System.Data.DataColumn("DATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_START)
            Me.columnDATE_END = New Global.System.Data.DataColumn("DATE_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_END)
            Me.columnSYS = New Global.System.Data.DataColumn("SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnDOP_INFO = New Global.System.Data.DataColumn("DOP_INFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOP_INFO)
            Me.columnCODCAT = New Global.System.Data.DataColumn("CODCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODCAT)
            Me.columnCODATE = New Global.System.Data.DataColumn("CODATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODATE)
            Me.columnCODUCH = New Global.System.Data.DataColumn("CODUCH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODUCH)
            Me.columnCODCAT_UZ = New Global.System.Data.DataColumn("CODCAT_UZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODCAT_UZ)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnCODAB = New Global.System.Data.DataColumn("CODAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODAB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCOD_CZ.AllowDBNull = false
            Me.columnCOD_CZ.MaxLength = 5
            Me.columnNUMPOU.AllowDBNull = false
            Me.columnREGION.MaxLength = 2
            Me.columnCODVDEJAT1.AllowDBNull = false
            Me.columnCODVDEJAT1.MaxLength = 7
            Me.columnCODVDEJAT2.MaxLength = 3
            Me.columnCODVDEJAT3.MaxLength = 3
            Me.columnCODVPOU.MaxLength = 13
            Me.columnCHISL.AllowDBNull = false
            Me.columnNAME_KR.AllowDBNull = false
            Me.columnNAME_KR.MaxLength = 70
            Me.columnNAME_POL.AllowDBNull = false
            Me.columnNAME_POL.MaxLength = 21845
            Me.columnPOSTIND.MaxLength = 6
            Me.columnADRESPOU.MaxLength = 50
            Me.columnPROOTDKAD.MaxLength = 60
            Me.columnCODVIDOL1.MaxLength = 5
            Me.columnFAMELY1.MaxLength = 30
            Me.columnIME1.AllowDBNull = false
            Me.columnIME1.MaxLength = 30
            Me.columnOTCHES1.MaxLength = 30
            Me.columnPHONE1A.MaxLength = 30
            Me.columnPHONE1B.MaxLength = 30
            Me.columnCODVIDOL2.MaxLength = 5
            Me.columnFAMELY2.MaxLength = 20
            Me.columnIME2.MaxLength = 15
            Me.columnOTCHES2.MaxLength = 15
            Me.columnPHONE2A.MaxLength = 12
            Me.columnPHONE2B.MaxLength = 12
            Me.columnFAX.MaxLength = 12
            Me.columnE_MAIL.MaxLength = 50
            Me.columnPRIM.MaxLength = 21845
            Me.columnRNN.MaxLength = 12
            Me.columnLOGIN.MaxLength = 30
            Me.columnPW.MaxLength = 30
            Me.columnDATE_START.AllowDBNull = false
            Me.columnSYS.AllowDBNull = false
            Me.columnSYS.MaxLength = 1
            Me.columnurl.MaxLength = 255
            Me.columnDOP_INFO.MaxLength = 21845
            Me.columnCODCAT.MaxLength = 13
            Me.columnCODATE.AllowDBNull = false
            Me.columnCODATE.MaxLength = 13
            Me.columnCODUCH.MaxLength = 13
            Me.columnCODCAT_UZ.MaxLength = 13
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnCODAB.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkartpouRow() As kartpouRow
            Return CType(Me.NewRow,kartpouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kartpouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kartpouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent kartpouRowChanged(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent kartpouRowChanging(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent kartpouRowDeleted(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent kartpouRowDeleting(Me, New kartpouRowChangeEvent(CType(e.Row,kartpouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekartpouRow(ByVal row As kartpouRow)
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kartvakDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kartvak"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kartvakRow
            Get
                Return CType(Me.Rows(index),kartvakRow)
            End Get
        End Property
        
        Public Event kartvakRowChanging As kartvakRowChangeEventHandler
        
    End Class
    
End Class
