Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartorgDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event kartorgRowDeleting As kartorgRowChangeEventHandler
        
        Public Event kartorgRowDeleted As kartorgRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkartorgRow(ByVal row As kartorgRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkartorgRow( _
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
                    ByVal fairgrounds As Long,  _
                    ByVal fl_visible As Long,  _
                    ByVal deVIDDEJT As String,  _
                    ByVal FL_SEL As Long) As kartorgRow
            Dim rowkartorgRow As kartorgRow = CType(Me.NewRow,kartorgRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, uid, namepol, namekr, viddejt, _region, gorod, address, fax, familyk, namek, otchk, phonek, mobilk, emailk, rnn, outnum, adrwww, descript, dateiz, datebeg, pou_type, icq, agent, skype, LINE_VER, fairgrounds, fl_visible, deVIDDEJT, FL_SEL}
            rowkartorgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkartorgRow)
            Return rowkartorgRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As kartorgRow
            Return CType(Me.Rows.Find(New Object() {NPP}),kartorgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kartorgDataTable = CType(MyBase.Clone,kartorgDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kartorgDataTable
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
            Me.columnfairgrounds = MyBase.Columns("fairgrounds")
            Me.columnfl_visible = MyBase.Columns("fl_visible")
            Me.columndeVIDDEJT = MyBase.Columns("deVIDDEJT")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
        End Sub
        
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
            Me.columnfairgrounds = New Global.System.Data.DataColumn("fairgrounds", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfairgrounds)
            Me.columnfl_visible = New Global.System.Data.DataColumn("fl_visible", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_visible)
            Me.columndeVIDDEJT = New Global.System.Data.DataColumn("deVIDDEJT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeVIDDEJT)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnnamepol.MaxLength = 150
            Me.columnnamekr.MaxLength = 70
            Me.columnviddejt.MaxLength = 6
            Me.columnregion.MaxLength = 2
            Me.columngorod.MaxLength = 5
            Me.columnaddress.MaxLength = 50
            Me.columnfax.MaxLength = 20
            Me.columnfamilyk.MaxLength = 20
            Me.columnnamek.MaxLength = 20
            Me.columnotchk.MaxLength = 20
            Me.columnphonek.MaxLength = 20
            Me.columnmobilk.MaxLength = 20
            Me.columnemailk.MaxLength = 50
            Me.columnrnn.MaxLength = 20
            Me.columnadrwww.MaxLength = 200
            Me.columndescript.MaxLength = 21845
            Me.columnpou_type.MaxLength = 1
            Me.columnicq.MaxLength = 50
            Me.columnagent.MaxLength = 50
            Me.columnskype.MaxLength = 50
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnfairgrounds.AllowDBNull = false
            Me.columnfl_visible.AllowDBNull = false
            Me.columndeVIDDEJT.MaxLength = 255
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnFL_SEL.DefaultValue = CType(0,Long)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkartorgRow() As kartorgRow
            Return CType(Me.NewRow,kartorgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kartorgRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kartorgRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.kartorgRowChangedEvent) Is Nothing) Then
                RaiseEvent kartorgRowChanged(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kartorgRowChangingEvent) Is Nothing) Then
                RaiseEvent kartorgRowChanging(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kartorgRowDeletedEvent) Is Nothing) Then
                RaiseEvent kartorgRowDeleted(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kartorgRowDeletingEvent) Is Nothing) Then
                RaiseEvent kartorgRowDeleting(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekartorgRow(ByVal row As kartorgRow)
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
            attribute2.FixedValue = "kartorgDataTable"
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
    Partial Public Class kolvakresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_VAKRES As Global.System.Data.DataColumn
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnREC_TYPE As Global.System.Data.DataColumn
        
        Private columnDATE_SVED As Global.System.Data.DataColumn
        
        Private columnKOLVAK As Global.System.Data.DataColumn
        
        Private columnKOLRES As Global.System.Data.DataColumn
        
        Private columnCODPROF As Global.System.Data.DataColumn
        
        Private columnPROF_NAME As Global.System.Data.DataColumn
        
        Private columnPRIM As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kolvakres"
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
        Public ReadOnly Property ID_VAKRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_VAKRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_SVEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_SVED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOLVAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOLVAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOLRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOLRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODPROFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODPROF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROF_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROF_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kolvakresRow
            Get
                Return CType(Me.Rows(index),kolvakresRow)
            End Get
        End Property
        
        Public Event kolvakresRowChanging As kolvakresRowChangeEventHandler
        
        Public Event kolvakresRowChanged As kolvakresRowChangeEventHandler
        
        Public Event kolvakresRowDeleting As kolvakresRowChangeEventHandler
        
        Public Event kolvakresRowDeleted As kolvakresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkolvakresRow(ByVal row As kolvakresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkolvakresRow(ByVal NPP As Integer, ByVal REC_TYPE As Integer, ByVal DATE_SVED As Date, ByVal KOLVAK As Integer, ByVal KOLRES As Integer, ByVal CODPROF As String, ByVal PROF_NAME As String, ByVal PRIM As String, ByVal DATEIZ As Date, ByVal LINE_VER As Long) As kolvakresRow
            Dim rowkolvakresRow As kolvakresRow = CType(Me.NewRow,kolvakresRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NPP, REC_TYPE, DATE_SVED, KOLVAK, KOLRES, CODPROF, PROF_NAME, PRIM, DATEIZ, LINE_VER}
            rowkolvakresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkolvakresRow)
            Return rowkolvakresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_VAKRES(ByVal ID_VAKRES As Integer) As kolvakresRow
            Return CType(Me.Rows.Find(New Object() {ID_VAKRES}),kolvakresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kolvakresDataTable = CType(MyBase.Clone,kolvakresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kolvakresDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_VAKRES = MyBase.Columns("ID_VAKRES")
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnREC_TYPE = MyBase.Columns("REC_TYPE")
            Me.columnDATE_SVED = MyBase.Columns("DATE_SVED")
            Me.columnKOLVAK = MyBase.Columns("KOLVAK")
            Me.columnKOLRES = MyBase.Columns("KOLRES")
            Me.columnCODPROF = MyBase.Columns("CODPROF")
            Me.columnPROF_NAME = MyBase.Columns("PROF_NAME")
            Me.columnPRIM = MyBase.Columns("PRIM")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
        End Sub
        
    End Class
    
End Class
