Option Strict Off
Option Explicit On

Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CardVak_POU_VAKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCOD_OCZ = New Global.System.Data.DataColumn("COD_OCZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OCZ)
            Me.columnNUMPOU = New Global.System.Data.DataColumn("NUMPOU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMPOU)
            Me.columnNUMZAP = New Global.System.Data.DataColumn("NUMZAP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMZAP)
            Me.columnCOD_CZ = New Global.System.Data.DataColumn("COD_CZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_CZ)
            Me.columnDATPOU = New Global.System.Data.DataColumn("DATPOU", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATPOU)
            Me.columnCODPROF = New Global.System.Data.DataColumn("CODPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODPROF)
            Me.columnDOLG = New Global.System.Data.DataColumn("DOLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOLG)
            Me.columnUTPROF = New Global.System.Data.DataColumn("UTPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTPROF)
            Me.columnZRPL_MIN = New Global.System.Data.DataColumn("ZRPL_MIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZRPL_MIN)
            Me.columnZRPL_MAX = New Global.System.Data.DataColumn("ZRPL_MAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZRPL_MAX)
            Me.columnZRPL_SR = New Global.System.Data.DataColumn("ZRPL_SR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZRPL_SR)
            Me.columnCODFOROPL = New Global.System.Data.DataColumn("CODFOROPL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODFOROPL)
            Me.columnCODUSLTR = New Global.System.Data.DataColumn("CODUSLTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODUSLTR)
            Me.columnVAKTVSEGO = New Global.System.Data.DataColumn("VAKTVSEGO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAKTVSEGO)
            Me.columnVAKTMUG = New Global.System.Data.DataColumn("VAKTMUG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAKTMUG)
            Me.columnVAKTGEN = New Global.System.Data.DataColumn("VAKTGEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAKTGEN)
            Me.columnNACH_RAB = New Global.System.Data.DataColumn("NACH_RAB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNACH_RAB)
            Me.columnKON_RAB = New Global.System.Data.DataColumn("KON_RAB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKON_RAB)
            Me.columnPOSTRAB = New Global.System.Data.DataColumn("POSTRAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTRAB)
            Me.columnTYPEVAK = New Global.System.Data.DataColumn("TYPEVAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPEVAK)
            Me.columnSPECRAB = New Global.System.Data.DataColumn("SPECRAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPECRAB)
            Me.columnSMENRAB = New Global.System.Data.DataColumn("SMENRAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMENRAB)
            Me.columnUROBR = New Global.System.Data.DataColumn("UROBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUROBR)
            Me.columnSTAGPROF = New Global.System.Data.DataColumn("STAGPROF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAGPROF)
            Me.columnVOZR_MIN = New Global.System.Data.DataColumn("VOZR_MIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOZR_MIN)
            Me.columnVOZR_MAX = New Global.System.Data.DataColumn("VOZR_MAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOZR_MAX)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnJAZ = New Global.System.Data.DataColumn("JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAZ)
            Me.columnVL_JAZ = New Global.System.Data.DataColumn("VL_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVL_JAZ)
            Me.columnPRIM = New Global.System.Data.DataColumn("PRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIM)
            Me.columnDATEIZTVAK = New Global.System.Data.DataColumn("DATEIZTVAK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZTVAK)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnGR_PRF = New Global.System.Data.DataColumn("GR_PRF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGR_PRF)
            Me.columnPR_AUTO = New Global.System.Data.DataColumn("PR_AUTO", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_AUTO)
            Me.columnINET = New Global.System.Data.DataColumn("INET", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINET)
            Me.columnDATE_START = New Global.System.Data.DataColumn("DATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_START)
            Me.columnDATE_END = New Global.System.Data.DataColumn("DATE_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_END)
            Me.columnSROKCOD = New Global.System.Data.DataColumn("SROKCOD", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSROKCOD)
            Me.columnNEWCOD = New Global.System.Data.DataColumn("NEWCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEWCOD)
            Me.columnSYS = New Global.System.Data.DataColumn("SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnCODGIL = New Global.System.Data.DataColumn("CODGIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODGIL)
            Me.columnRAZRAB = New Global.System.Data.DataColumn("RAZRAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAZRAB)
            Me.columnDOLG_OB = New Global.System.Data.DataColumn("DOLG_OB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOLG_OB)
            Me.columnCODAB = New Global.System.Data.DataColumn("CODAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODAB)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.columnprof_name = New Global.System.Data.DataColumn("prof_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_name)
            Me.columnDECODOBL = New Global.System.Data.DataColumn("DECODOBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECODOBL)
            Me.columnELNOLIN_NAME = New Global.System.Data.DataColumn("ELNOLIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELNOLIN_NAME)
            Me.columnpou_name = New Global.System.Data.DataColumn("pou_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_name)
            Me.columnpou_adres = New Global.System.Data.DataColumn("pou_adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpou_adres)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCOD_OCZ.MaxLength = 5
            Me.columnNUMPOU.AllowDBNull = false
            Me.columnCOD_CZ.AllowDBNull = false
            Me.columnCOD_CZ.MaxLength = 5
            Me.columnCODPROF.AllowDBNull = false
            Me.columnCODPROF.MaxLength = 6
            Me.columnDOLG.MaxLength = 13
            Me.columnUTPROF.MaxLength = 71
            Me.columnCODFOROPL.MaxLength = 13
            Me.columnCODUSLTR.MaxLength = 13
            Me.columnVAKTVSEGO.AllowDBNull = false
            Me.columnNACH_RAB.AllowDBNull = false
            Me.columnPOSTRAB.AllowDBNull = false
            Me.columnPOSTRAB.MaxLength = 13
            Me.columnTYPEVAK.AllowDBNull = false
            Me.columnTYPEVAK.MaxLength = 13
            Me.columnSPECRAB.MaxLength = 13
            Me.columnUROBR.MaxLength = 13
            Me.columnVOZR_MIN.MaxLength = 2
            Me.columnVOZR_MAX.MaxLength = 2
            Me.columnNAV.MaxLength = 21845
            Me.columnJAZ.MaxLength = 20
            Me.columnVL_JAZ.MaxLength = 13
            Me.columnPRIM.MaxLength = 21845
            Me.columnGR_PRF.MaxLength = 3
            Me.columnNEWCOD.MaxLength = 6
            Me.columnSYS.MaxLength = 1
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnCODGIL.MaxLength = 13
            Me.columnDOLG_OB.MaxLength = 21845
            Me.columnCODAB.MaxLength = 15
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnprof_name.MaxLength = 70
            Me.columnDECODOBL.ReadOnly = true
            Me.columnDECODOBL.Caption = "OBL"
            Me.columnDECODOBL.MaxLength = 40
            Me.columnELNOLIN_NAME.Caption = "NAME_KR_R"
            Me.columnELNOLIN_NAME.MaxLength = 45
            Me.columnpou_name.Caption = "NAME_POL"
            Me.columnpou_name.MaxLength = 21845
            Me.columnpou_adres.Caption = "ADRESPOU"
            Me.columnpou_adres.MaxLength = 50
            Me.columnPHONE.Caption = "PHONE1A"
            Me.columnPHONE.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCardVak_POU_VAKRow() As CardVak_POU_VAKRow
            Return CType(Me.NewRow,CardVak_POU_VAKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CardVak_POU_VAKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CardVak_POU_VAKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CardVak_POU_VAKRowChangedEvent) Is Nothing) Then
                RaiseEvent CardVak_POU_VAKRowChanged(Me, New CardVak_POU_VAKRowChangeEvent(CType(e.Row,CardVak_POU_VAKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CardVak_POU_VAKRowChangingEvent) Is Nothing) Then
                RaiseEvent CardVak_POU_VAKRowChanging(Me, New CardVak_POU_VAKRowChangeEvent(CType(e.Row,CardVak_POU_VAKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CardVak_POU_VAKRowDeletedEvent) Is Nothing) Then
                RaiseEvent CardVak_POU_VAKRowDeleted(Me, New CardVak_POU_VAKRowChangeEvent(CType(e.Row,CardVak_POU_VAKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CardVak_POU_VAKRowDeletingEvent) Is Nothing) Then
                RaiseEvent CardVak_POU_VAKRowDeleting(Me, New CardVak_POU_VAKRowChangeEvent(CType(e.Row,CardVak_POU_VAKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCardVak_POU_VAKRow(ByVal row As CardVak_POU_VAKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_RPT = New DS_RPT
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
            attribute2.FixedValue = "CardVak_POU_VAKDataTable"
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
        
        Private Sub CardVak_POU_VAKDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.ZRPL_MAXColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tmpKARTPOURow
        Inherits Global.System.Data.DataRow
        
        Private tabletmpKARTPOU As tmpKARTPOUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmpKARTPOU = CType(Me.Table,tmpKARTPOUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_CZ() As String
            Get
                Return CType(Me(Me.tabletmpKARTPOU.COD_CZColumn),String)
            End Get
            Set
                Me(Me.tabletmpKARTPOU.COD_CZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPOU() As Integer
            Get
                Return CType(Me(Me.tabletmpKARTPOU.NUMPOUColumn),Integer)
            End Get
            Set
                Me(Me.tabletmpKARTPOU.NUMPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Boolean
            Get
                Return CType(Me(Me.tabletmpKARTPOU.FL_SELColumn),Boolean)
            End Get
            Set
                Me(Me.tabletmpKARTPOU.FL_SELColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kartpouRow
        Inherits Global.System.Data.DataRow
        
        Private tablekartpou As kartpouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekartpou = CType(Me.Table,kartpouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablekartpou.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_CZ() As String
            Get
                Return CType(Me(Me.tablekartpou.COD_CZColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.COD_CZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPOU() As Integer
            Get
                Return CType(Me(Me.tablekartpou.NUMPOUColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.NUMPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT1() As String
            Get
                Return CType(Me(Me.tablekartpou.CODVDEJAT1Column),String)
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVDEJAT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVDEJAT2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT3() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVDEJAT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVDEJAT3' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVPOU() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVPOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVPOU' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHISL() As Integer
            Get
                Return CType(Me(Me.tablekartpou.CHISLColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.CHISLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHISL_RAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CHISL_RABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHISL_RAB' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CHISL_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KR() As String
            Get
                Return CType(Me(Me.tablekartpou.NAME_KRColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.NAME_KRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_POL() As String
            Get
                Return CType(Me(Me.tablekartpou.NAME_POLColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.NAME_POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSTIND() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.POSTINDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTIND' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.POSTINDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESPOU() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.ADRESPOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESPOU' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.ADRESPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROOTDKAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PROOTDKADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROOTDKAD' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PROOTDKADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVIDOL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVIDOL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVIDOL1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVIDOL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAMELY1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.FAMELY1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMELY1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.FAMELY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME1() As String
            Get
                Return CType(Me(Me.tablekartpou.IME1Column),String)
            End Get
            Set
                Me(Me.tablekartpou.IME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTCHES1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.OTCHES1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTCHES1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.OTCHES1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
