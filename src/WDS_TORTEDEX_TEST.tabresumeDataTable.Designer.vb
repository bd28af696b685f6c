Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columnstag_let As Global.System.Data.DataColumn
        
        Private columnstag_mes As Global.System.Data.DataColumn
        
        Private columndeKVAL As Global.System.Data.DataColumn
        
        Private columndeSPEC As Global.System.Data.DataColumn
        
        Private columnprod_hran As Global.System.Data.DataColumn
        
        Private columnFIO As Global.System.Data.DataColumn
        
        Private columnshow_count As Global.System.Data.DataColumn
        
        Public Event tabresumeRowChanging As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowChanged As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowDeleting As tabresumeRowChangeEventHandler
        
        Public Event tabresumeRowDeleted As tabresumeRowChangeEventHandler
        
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
        Public ReadOnly Property show_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_count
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtabresumeRow(ByVal row As tabresumeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtabresumeRow(ByVal CODREG As Integer, ByVal UTPROF As String, ByVal COD As String, ByVal MANY As String, ByVal PLACEOE As String, ByVal TYPEJ As String, ByVal SHEDULE As String, ByVal STAG As Integer, ByVal TEXTRES As String, ByVal KEEPING As String, ByVal DATEIZ As Date, ByVal DATEBEG As Date, ByVal DATEEND As Date, ByVal _REGION As String, ByVal group As String, ByVal pgroup As String, ByVal prof As String, ByVal uid As Integer, ByVal COD_SPEC As String, ByVal COD_KVAL As String, ByVal NAME_SUBSP As String, ByVal NAME_KVAL As String, ByVal FL_VO As Integer, ByVal LINE_VER As Long, ByVal url As String, ByVal kolres As Integer, ByVal prof_name As String, ByVal FL_SEL As Long, ByVal stag_let As Long, ByVal stag_mes As Long, ByVal deKVAL As String, ByVal deSPEC As String, ByVal prod_hran As String, ByVal FIO As String, ByVal show_count As Integer) As tabresumeRow
            Dim rowtabresumeRow As tabresumeRow = CType(Me.NewRow,tabresumeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CODREG, UTPROF, COD, MANY, PLACEOE, TYPEJ, SHEDULE, STAG, TEXTRES, KEEPING, DATEIZ, DATEBEG, DATEEND, _REGION, group, pgroup, prof, uid, COD_SPEC, COD_KVAL, NAME_SUBSP, NAME_KVAL, FL_VO, LINE_VER, url, kolres, prof_name, FL_SEL, stag_let, stag_mes, deKVAL, deSPEC, prod_hran, FIO, show_count}
            rowtabresumeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtabresumeRow)
            Return rowtabresumeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As tabresumeRow
            Return CType(Me.Rows.Find(New Object() {NPP}),tabresumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tabresumeDataTable = CType(MyBase.Clone,tabresumeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tabresumeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnurl = MyBase.Columns("url")
            Me.columnkolres = MyBase.Columns("kolres")
            Me.columnprof_name = MyBase.Columns("prof_name")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columnstag_let = MyBase.Columns("stag_let")
            Me.columnstag_mes = MyBase.Columns("stag_mes")
            Me.columndeKVAL = MyBase.Columns("deKVAL")
            Me.columndeSPEC = MyBase.Columns("deSPEC")
            Me.columnprod_hran = MyBase.Columns("prod_hran")
            Me.columnFIO = MyBase.Columns("FIO")
            Me.columnshow_count = MyBase.Columns("show_count")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNPP = New Global.System.Data.DataColumn("NPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPP)
            Me.columnCODREG = New Global.System.Data.DataColumn("CODREG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODREG)
            Me.columnUTPROF = New Global.System.Data.DataColumn("UTPROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTPROF)
            Me.columnCOD = New Global.System.Data.DataColumn("COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD)
            Me.columnMANY = New Global.System.Data.DataColumn("MANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANY)
            Me.columnPLACEOE = New Global.System.Data.DataColumn("PLACEOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACEOE)
            Me.columnTYPEJ = New Global.System.Data.DataColumn("TYPEJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPEJ)
            Me.columnSHEDULE = New Global.System.Data.DataColumn("SHEDULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHEDULE)
            Me.columnSTAG = New Global.System.Data.DataColumn("STAG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAG)
            Me.columnTEXTRES = New Global.System.Data.DataColumn("TEXTRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXTRES)
            Me.columnKEEPING = New Global.System.Data.DataColumn("KEEPING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEEPING)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnDATEBEG = New Global.System.Data.DataColumn("DATEBEG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEBEG)
            Me.columnDATEEND = New Global.System.Data.DataColumn("DATEEND", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEEND)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
            Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
            Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
            MyBase.Columns.Add(Me.columnREGION)
            Me.columngroup = New Global.System.Data.DataColumn("group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup)
            Me.columnpgroup = New Global.System.Data.DataColumn("pgroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpgroup)
            Me.columnprof = New Global.System.Data.DataColumn("prof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof)
            Me.columnuid = New Global.System.Data.DataColumn("uid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuid)
            Me.columnCOD_SPEC = New Global.System.Data.DataColumn("COD_SPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SPEC)
            Me.columnCOD_KVAL = New Global.System.Data.DataColumn("COD_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_KVAL)
            Me.columnNAME_SUBSP = New Global.System.Data.DataColumn("NAME_SUBSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_SUBSP)
            Me.columnNAME_KVAL = New Global.System.Data.DataColumn("NAME_KVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_KVAL)
            Me.columnFL_VO = New Global.System.Data.DataColumn("FL_VO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_VO)
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnkolres = New Global.System.Data.DataColumn("kolres", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolres)
            Me.columnprof_name = New Global.System.Data.DataColumn("prof_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_name)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.columnstag_let = New Global.System.Data.DataColumn("stag_let", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstag_let)
            Me.columnstag_mes = New Global.System.Data.DataColumn("stag_mes", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstag_mes)
            Me.columndeKVAL = New Global.System.Data.DataColumn("deKVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeKVAL)
            Me.columndeSPEC = New Global.System.Data.DataColumn("deSPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeSPEC)
            Me.columnprod_hran = New Global.System.Data.DataColumn("prod_hran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprod_hran)
            Me.columnFIO = New Global.System.Data.DataColumn("FIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIO)
            Me.columnshow_count = New Global.System.Data.DataColumn("show_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_count)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnUTPROF.MaxLength = 255
            Me.columnCOD.MaxLength = 6
            Me.columnMANY.MaxLength = 8
            Me.columnPLACEOE.MaxLength = 2
            Me.columnTYPEJ.MaxLength = 13
            Me.columnSHEDULE.MaxLength = 13
            Me.columnTEXTRES.MaxLength = 21845
            Me.columnKEEPING.MaxLength = 2
            Me.columnREGION.MaxLength = 2
            Me.columngroup.MaxLength = 100
            Me.columnpgroup.MaxLength = 100
            Me.columnprof.MaxLength = 100
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnNAME_KVAL.MaxLength = 255
            Me.columnurl.MaxLength = 21845
            Me.columnprof_name.AllowDBNull = false
            Me.columnprof_name.MaxLength = 329
            Me.columnFL_SEL.AllowDBNull = false
            Me.columndeKVAL.AllowDBNull = false
            Me.columndeKVAL.MaxLength = 522
            Me.columndeSPEC.AllowDBNull = false
            Me.columndeSPEC.MaxLength = 267
            Me.columnprod_hran.MaxLength = 10
            Me.columnFIO.AllowDBNull = false
            Me.columnFIO.MaxLength = 162
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtabresumeRow() As tabresumeRow
            Return CType(Me.NewRow,tabresumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tabresumeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tabresumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tabresumeRowChangedEvent) Is Nothing) Then
                RaiseEvent tabresumeRowChanged(Me, New tabresumeRowChangeEvent(CType(e.Row,tabresumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tabresumeRowChangingEvent) Is Nothing) Then
                RaiseEvent tabresumeRowChanging(Me, New tabresumeRowChangeEvent(CType(e.Row,tabresumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tabresumeRowDeletedEvent) Is Nothing) Then
                RaiseEvent tabresumeRowDeleted(Me, New tabresumeRowChangeEvent(CType(e.Row,tabresumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tabresumeRowDeletingEvent) Is Nothing) Then
                RaiseEvent tabresumeRowDeleting(Me, New tabresumeRowChangeEvent(CType(e.Row,tabresumeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetabresumeRow(ByVal row As tabresumeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
