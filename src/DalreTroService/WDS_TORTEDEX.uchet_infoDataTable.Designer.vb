Option Strict Off
Option Explicit On

Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class uchet_infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnnamepol As Global.System.Data.DataColumn
        
        Private columnnamekr As Global.System.Data.DataColumn
        
        Private columnviddejt As Global.System.Data.DataColumn
        
        Private columnregion As Global.System.Data.DataColumn
        
        Private columngorod As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnfamilyk As Global.System.Data.DataColumn
        
        Private columnnamek As Global.System.Data.DataColumn
        
        Private columnotchk As Global.System.Data.DataColumn
        
        Private columnphonek As Global.System.Data.DataColumn
        
        Private columnmobilk As Global.System.Data.DataColumn
        
        Private columnemailk As Global.System.Data.DataColumn
        
        Private columnrnn As Global.System.Data.DataColumn
        
        Private columnoutnum As Global.System.Data.DataColumn
        
        Private columnadrwww As Global.System.Data.DataColumn
        
        Private columndescript As Global.System.Data.DataColumn
        
        Private columndateiz As Global.System.Data.DataColumn
        
        Private columndatebeg As Global.System.Data.DataColumn
        
        Private columnpou_type As Global.System.Data.DataColumn
        
        Private columnicq As Global.System.Data.DataColumn
        
        Private columnagent As Global.System.Data.DataColumn
        
        Private columnskype As Global.System.Data.DataColumn
        
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnavatar As Global.System.Data.DataColumn
        
        Private columnfairgrounds As Global.System.Data.DataColumn
        
        Private columnfl_visible As Global.System.Data.DataColumn
        
        Private columnistochnpp As Global.System.Data.DataColumn
        
        Private columnistochpol As Global.System.Data.DataColumn
        
        Private columnistochkr As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "uchet_info"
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
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namepolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamepol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namekrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamekr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property viddejtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviddejt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gorodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngorod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property familykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property namekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property otchkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotchk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phonekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphonek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobilkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobilk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrnn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adrwwwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadrwww
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datebegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatebeg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_type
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
        Public ReadOnly Property urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avatarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavatar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fairgroundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfairgrounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fl_visibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochnppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochnpp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochpolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochpol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istochkrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistochkr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As uchet_infoRow
            Get
                Return CType(Me.Rows(index),uchet_infoRow)
            End Get
        End Property
        
        Public Event uchet_infoRowChanging As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowChanged As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowDeleting As uchet_infoRowChangeEventHandler
        
        Public Event uchet_infoRowDeleted As uchet_infoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adduchet_infoRow(ByVal row As uchet_infoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adduchet_infoRow(ByVal uid As Integer, ByVal namepol As String, ByVal namekr As String, ByVal viddejt As String, ByVal _region As String, ByVal gorod As String, ByVal address As String, ByVal fax As String, ByVal familyk As String, ByVal namek As String, ByVal otchk As String, ByVal phonek As String, ByVal mobilk As String, ByVal emailk As String, ByVal rnn As String, ByVal outnum As Integer, ByVal adrwww As String, ByVal descript As String, ByVal dateiz As Date, ByVal datebeg As Date, ByVal pou_type As String, ByVal icq As String, ByVal agent As String, ByVal skype As String, ByVal LINE_VER As Long, ByVal url As String, ByVal avatar As String, ByVal fairgrounds As Long, ByVal fl_visible As Long, ByVal istochnpp As Integer, ByVal istochpol As String, ByVal istochkr As String, ByVal FL_SEL As Long) As uchet_infoRow
            Dim rowuchet_infoRow As uchet_infoRow = CType(Me.NewRow,uchet_infoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, uid, namepol, namekr, viddejt, _region, gorod, address, fax, familyk, namek, otchk, phonek, mobilk, emailk, rnn, outnum, adrwww, descript, dateiz, datebeg, pou_type, icq, agent, skype, LINE_VER, url, avatar, fairgrounds, fl_visible, istochnpp, istochpol, istochkr, FL_SEL}
            rowuchet_infoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowuchet_infoRow)
            Return rowuchet_infoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As Integer) As uchet_infoRow
            Return CType(Me.Rows.Find(New Object() {NPP}),uchet_infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As uchet_infoDataTable = CType(MyBase.Clone,uchet_infoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New uchet_infoDataTable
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
            Me.columnurl = MyBase.Columns("url")
            Me.columnavatar = MyBase.Columns("avatar")
            Me.columnfairgrounds = MyBase.Columns("fairgrounds")
            Me.columnfl_visible = MyBase.Columns("fl_visible")
            Me.columnistochnpp = MyBase.Columns("istochnpp")
            Me.columnistochpol = MyBase.Columns("istochpol")
            Me.columnistochkr = MyBase.Columns("istochkr")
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
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnavatar = New Global.System.Data.DataColumn("avatar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavatar)
            Me.columnfairgrounds = New Global.System.Data.DataColumn("fairgrounds", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfairgrounds)
            Me.columnfl_visible = New Global.System.Data.DataColumn("fl_visible", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl_visible)
            Me.columnistochnpp = New Global.System.Data.DataColumn("istochnpp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochnpp)
            Me.columnistochpol = New Global.System.Data.DataColumn("istochpol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochpol)
            Me.columnistochkr = New Global.System.Data.DataColumn("istochkr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistochkr)
            Me.columnFL_SEL = New Global.System.Data.DataColumn("FL_SEL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL_SEL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, true))
            Me.columnNPP.AutoIncrement = true
            Me.columnNPP.AutoIncrementSeed = -1
            Me.columnNPP.AutoIncrementStep = -1
            Me.columnNPP.AllowDBNull = false
            Me.columnNPP.Unique = true
            Me.columnnamepol.MaxLength = 150
            Me.columnnamekr.MaxLength = 70
            Me.columnviddejt.MaxLength = 6
            Me.columnregion.MaxLength = 5
            Me.columngorod.MaxLength = 5
            Me.columnaddress.MaxLength = 100
            Me.columnfax.MaxLength = 20
            Me.columnfamilyk.MaxLength = 20
            Me.columnnamek.MaxLength = 20
            Me.columnotchk.MaxLength = 20
            Me.columnphonek.MaxLength = 60
            Me.columnmobilk.MaxLength = 60
            Me.columnemailk.MaxLength = 60
            Me.columnrnn.MaxLength = 100
            Me.columnadrwww.MaxLength = 200
            Me.columndescript.MaxLength = 21845
            Me.columnpou_type.MaxLength = 1
            Me.columnicq.MaxLength = 50
            Me.columnagent.MaxLength = 50
            Me.columnskype.MaxLength = 50
            Me.columnLINE_VER.AllowDBNull = false
            Me.columnurl.MaxLength = 21845
            Me.columnavatar.MaxLength = 255
            Me.columnfairgrounds.AllowDBNull = false
            Me.columnfl_visible.AllowDBNull = false
            Me.columnistochpol.MaxLength = 150
            Me.columnistochkr.MaxLength = 70
            Me.columnFL_SEL.AllowDBNull = false
            Me.columnFL_SEL.DefaultValue = CType(0,Long)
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
            attribute2.FixedValue = "uchet_infoDataTable"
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
    
End Class
End Namespace
