Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartvakDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event kartvakRowChanged As kartvakRowChangeEventHandler
        
        Public Event kartvakRowDeleting As kartvakRowChangeEventHandler
        
        Public Event kartvakRowDeleted As kartvakRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkartvakRow(ByVal row As kartvakRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkartvakRow( _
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
                    ByVal CODAB As String) As kartvakRow
            Dim rowkartvakRow As kartvakRow = CType(Me.NewRow,kartvakRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, COD_OCZ, NUMPOU, NUMZAP, COD_CZ, DATPOU, CODPROF, DOLG, UTPROF, ZRPL_MIN, ZRPL_MAX, ZRPL_SR, CODFOROPL, CODUSLTR, VAKTVSEGO, VAKTMUG, VAKTGEN, NACH_RAB, KON_RAB, POSTRAB, TYPEVAK, SPECRAB, SMENRAB, UROBR, STAGPROF, VOZR_MIN, VOZR_MAX, NAV, JAZ, VL_JAZ, PRIM, DATEIZTVAK, DATEIZ, GR_PRF, PR_AUTO, INET, DATE_START, DATE_END, SROKCOD, NEWCOD, SYS, LINE_VER, CODGIL, RAZRAB, DOLG_OB, CODAB}
            rowkartvakRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkartvakRow)
            Return rowkartvakRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As kartvakRow
            Return CType(Me.Rows.Find(New Object() {ID}),kartvakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kartvakDataTable = CType(MyBase.Clone,kartvakDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kartvakDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnCOD_OCZ = Me.Columns("COD_OCZ")
            Me.columnNUMPOU = Me.Columns("NUMPOU")
            Me.columnNUMZAP = Me.Columns("NUMZAP")
            Me.columnCOD_CZ = Me.Columns("COD_CZ")
            Me.columnDATPOU = Me.Columns("DATPOU")
            Me.columnCODPROF = Me.Columns("CODPROF")
            Me.columnDOLG = Me.Columns("DOLG")
            Me.columnUTPROF = Me.Columns("UTPROF")
            Me.columnZRPL_MIN = Me.Columns("ZRPL_MIN")
            Me.columnZRPL_MAX = Me.Columns("ZRPL_MAX")
            Me.columnZRPL_SR = Me.Columns("ZRPL_SR")
            Me.columnCODFOROPL = Me.Columns("CODFOROPL")
            Me.columnCODUSLTR = Me.Columns("CODUSLTR")
            Me.columnVAKTVSEGO = Me.Columns("VAKTVSEGO")
            Me.columnVAKTMUG = Me.Columns("VAKTMUG")
            Me.columnVAKTGEN = Me.Columns("VAKTGEN")
            Me.columnNACH_RAB = Me.Columns("NACH_RAB")
            Me.columnKON_RAB = Me.Columns("KON_RAB")
            Me.columnPOSTRAB = Me.Columns("POSTRAB")
            Me.columnTYPEVAK = Me.Columns("TYPEVAK")
            Me.columnSPECRAB = Me.Columns("SPECRAB")
            Me.columnSMENRAB = Me.Columns("SMENRAB")
            Me.columnUROBR = Me.Columns("UROBR")
            Me.columnSTAGPROF = Me.Columns("STAGPROF")
            Me.columnVOZR_MIN = Me.Columns("VOZR_MIN")
            Me.columnVOZR_MAX = Me.Columns("VOZR_MAX")
            Me.columnNAV = Me.Columns("NAV")
            Me.columnJAZ = Me.Columns("JAZ")
            Me.columnVL_JAZ = Me.Columns("VL_JAZ")
            Me.columnPRIM = Me.Columns("PRIM")
            Me.columnDATEIZTVAK = Me.Columns("DATEIZTVAK")
            Me.columnDATEIZ = Me.Columns("DATEIZ")
            Me.columnGR_PRF = Me.Columns("GR_PRF")
            Me.columnPR_AUTO = Me.Columns("PR_AUTO")
            Me.columnINET = Me.Columns("INET")
            Me.columnDATE_START = Me.Columns("DATE_START")
            Me.columnDATE_END = Me.Columns("DATE_END")
            Me.columnSROKCOD = Me.Columns("SROKCOD")
            Me.columnNEWCOD = Me.Columns("NEWCOD")
            Me.columnSYS = Me.Columns("SYS")
            Me.columnLINE_VER = Me.Columns("LINE_VER")
            Me.columnCODGIL = Me.Columns("CODGIL")
            Me.columnRAZRAB = Me.Columns("RAZRAB")
            Me.columnDOLG_OB = Me.Columns("DOLG_OB")
            Me.columnCODAB = Me.Columns("CODAB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnCOD_OCZ = New Global.System.Data.DataColumn("COD_OCZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOD_OCZ)
            Me.columnNUMPOU = New Global.System.Data.DataColumn("NUMPOU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNUMPOU)
            Me.columnNUMZAP = New Global.System.Data.DataColumn("NUMZAP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNUMZAP)
            Me.columnCOD_CZ = New Global.System.Data.DataColumn("COD_CZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOD_CZ)
            Me.columnDATPOU = New Global.System.Data.DataColumn("DATPOU", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATPOU)
            Me.columnCODPROF = New Global.System.Data.DataColumn("CODPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODPROF)
            Me.columnDOLG = New Global.System.Data.DataColumn("DOLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDOLG)
            Me.columnUTPROF = New Global.System.Data.DataColumn("UTPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUTPROF)
            Me.columnZRPL_MIN = New Global.System.Data.DataColumn("ZRPL_MIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZRPL_MIN)
            Me.columnZRPL_MAX = New Global.System.Data.DataColumn("ZRPL_MAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZRPL_MAX)
            Me.columnZRPL_SR = New Global.System.Data.DataColumn("ZRPL_SR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZRPL_SR)
            Me.columnCODFOROPL = New Global.System.Data.DataColumn("CODFOROPL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODFOROPL)
            Me.columnCODUSLTR = New Global.System.Data.DataColumn("CODUSLTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODUSLTR)
            Me.columnVAKTVSEGO = New Global.System.Data.DataColumn("VAKTVSEGO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVAKTVSEGO)
            Me.columnVAKTMUG = New Global.System.Data.DataColumn("VAKTMUG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVAKTMUG)
            Me.columnVAKTGEN = New Global.System.Data.DataColumn("VAKTGEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVAKTGEN)
            Me.columnNACH_RAB = New Global.System.Data.DataColumn("NACH_RAB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNACH_RAB)
            Me.columnKON_RAB = New Global.System.Data.DataColumn("KON_RAB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKON_RAB)
            Me.columnPOSTRAB = New Global.System.Data.DataColumn("POSTRAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPOSTRAB)
            Me.columnTYPEVAK = New Global.System.Data.DataColumn("TYPEVAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTYPEVAK)
            Me.columnSPECRAB = New Global.System.Data.DataColumn("SPECRAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSPECRAB)
            Me.columnSMENRAB = New Global.System.Data.DataColumn("SMENRAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSMENRAB)
            Me.columnUROBR = New Global.System.Data.DataColumn("UROBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUROBR)
            Me.columnSTAGPROF = New Global.System.Data.DataColumn("STAGPROF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSTAGPROF)
            Me.columnVOZR_MIN = New Global.System.Data.DataColumn("VOZR_MIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVOZR_MIN)
            Me.columnVOZR_MAX = New Global.System.Data.DataColumn("VOZR_MAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVOZR_MAX)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNAV)
            Me.columnJAZ = New Global.System.Data.DataColumn("JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJAZ)
            Me.columnVL_JAZ = New Global.System.Data.DataColumn("VL_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVL_JAZ)
            Me.columnPRIM = New Global.System.Data.DataColumn("PRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPRIM)
            Me.columnDATEIZTVAK = New Global.System.Data.DataColumn("DATEIZTVAK", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATEIZTVAK)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATEIZ)
            Me.columnGR_PRF = New Global.System.Data.DataColumn("GR_PRF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGR_PRF)
            Me.columnPR_AUTO = New Global.System.Data.DataColumn("PR_AUTO", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPR_AUTO)
            Me.columnINET = New Global.System.Data.DataColumn("INET", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnINET)
            Me.columnDATE_START = New Global.System.Data.DataColumn("DATE_START", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATE_START)
            Me.columnDATE_END = New Global.System.Data.DataColumn("DATE_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDATE_END)
            Me.columnSROKCOD = New Global.System.Data.DataColumn("SROKCOD", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSROKCOD)
            Me.columnNEWCOD = New Global.System.Data.DataColumn("NEWCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNEWCOD)
            Me.columnSYS = New Global.System.Data.DataColumn("SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYS)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLINE_VER)
            Me.columnCODGIL = New Global.System.Data.DataColumn("CODGIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODGIL)
            Me.columnRAZRAB = New Global.System.Data.DataColumn("RAZRAB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRAZRAB)
            Me.columnDOLG_OB = New Global.System.Data.DataColumn("DOLG_OB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDOLG_OB)
            Me.columnCODAB = New Global.System.Data.DataColumn("CODAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODAB)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkartvakRow() As kartvakRow
            Return CType(Me.NewRow,kartvakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kartvakRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kartvakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kartvakRowChangedEvent) Is Nothing) Then
                RaiseEvent kartvakRowChanged(Me, New kartvakRowChangeEvent(CType(e.Row,kartvakRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kartvakRowChangingEvent) Is Nothing) Then
                RaiseEvent kartvakRowChanging(Me, New kartvakRowChangeEvent(CType(e.Row,kartvakRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kartvakRowDeletedEvent) Is Nothing) Then
                RaiseEvent kartvakRowDeleted(Me, New kartvakRowChangeEvent(CType(e.Row,kartvakRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kartvakRowDeletingEvent) Is Nothing) Then
                RaiseEvent kartvakRowDeleting(Me, New kartvakRowChangeEvent(CType(e.Row,kartvakRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekartvakRow(ByVal row As kartvakRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "kartvakDataTable"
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
        
    End Class
    
End Class
