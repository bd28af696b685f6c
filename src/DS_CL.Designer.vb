'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_CL"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_CL
    Inherits Global.System.Data.DataSet
    
    Private tableCL_CLASS As CL_CLASSDataTable
    
    Private tablecl_total As cl_totalDataTable
    
    Private tablecloked As clokedDataTable
    
    Private tableMonth As MonthDataTable
    
    Private tableCL_SPEC As CL_SPECDataTable
    
    Private tablecldolj As cldoljDataTable
    
    Private tablesprprf As sprprfDataTable
    
    Private tableCLPOU_TYPE As CLPOU_TYPEDataTable
    
    Private tableCL_IRR_RES As CL_IRR_RESDataTable
    
    Private tableCL_IRR_VAK As CL_IRR_VAKDataTable
    
    Private tableCLKPU_TYPE As CLKPU_TYPEDataTable
    
    Private tableCL_RS As CL_RSDataTable
    
    Private tableCL_VAO_VAK As CL_VAO_VAKDataTable
    
    Private tableCL_OK_VAK As CL_OK_VAKDataTable
    
    Private tableclcz As clczDataTable
    
    Private tableclstran As clstranDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CL_CLASS")) Is Nothing) Then
                MyBase.Tables.Add(New CL_CLASSDataTable(ds.Tables("CL_CLASS")))
            End If
            If (Not (ds.Tables("cl_total")) Is Nothing) Then
                MyBase.Tables.Add(New cl_totalDataTable(ds.Tables("cl_total")))
            End If
            If (Not (ds.Tables("cloked")) Is Nothing) Then
                MyBase.Tables.Add(New clokedDataTable(ds.Tables("cloked")))
            End If
            If (Not (ds.Tables("Month")) Is Nothing) Then
                MyBase.Tables.Add(New MonthDataTable(ds.Tables("Month")))
            End If
            If (Not (ds.Tables("CL_SPEC")) Is Nothing) Then
                MyBase.Tables.Add(New CL_SPECDataTable(ds.Tables("CL_SPEC")))
            End If
            If (Not (ds.Tables("cldolj")) Is Nothing) Then
                MyBase.Tables.Add(New cldoljDataTable(ds.Tables("cldolj")))
            End If
            If (Not (ds.Tables("sprprf")) Is Nothing) Then
                MyBase.Tables.Add(New sprprfDataTable(ds.Tables("sprprf")))
            End If
            If (Not (ds.Tables("CLPOU_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New CLPOU_TYPEDataTable(ds.Tables("CLPOU_TYPE")))
            End If
            If (Not (ds.Tables("CL_IRR_RES")) Is Nothing) Then
                MyBase.Tables.Add(New CL_IRR_RESDataTable(ds.Tables("CL_IRR_RES")))
            End If
            If (Not (ds.Tables("CL_IRR_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_IRR_VAKDataTable(ds.Tables("CL_IRR_VAK")))
            End If
            If (Not (ds.Tables("CLKPU_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New CLKPU_TYPEDataTable(ds.Tables("CLKPU_TYPE")))
            End If
            If (Not (ds.Tables("CL_RS")) Is Nothing) Then
                MyBase.Tables.Add(New CL_RSDataTable(ds.Tables("CL_RS")))
            End If
            If (Not (ds.Tables("CL_VAO_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_VAO_VAKDataTable(ds.Tables("CL_VAO_VAK")))
            End If
            If (Not (ds.Tables("CL_OK_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_OK_VAKDataTable(ds.Tables("CL_OK_VAK")))
            End If
            If (Not (ds.Tables("clcz")) Is Nothing) Then
                MyBase.Tables.Add(New clczDataTable(ds.Tables("clcz")))
            End If
            If (Not (ds.Tables("clstran")) Is Nothing) Then
                MyBase.Tables.Add(New clstranDataTable(ds.Tables("clstran")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_CLASS() As CL_CLASSDataTable
        Get
            Return Me.tableCL_CLASS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cl_total() As cl_totalDataTable
        Get
            Return Me.tablecl_total
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cloked() As clokedDataTable
        Get
            Return Me.tablecloked
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Month() As MonthDataTable
        Get
            Return Me.tableMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_SPEC() As CL_SPECDataTable
        Get
            Return Me.tableCL_SPEC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cldolj() As cldoljDataTable
        Get
            Return Me.tablecldolj
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sprprf() As sprprfDataTable
        Get
            Return Me.tablesprprf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLPOU_TYPE() As CLPOU_TYPEDataTable
        Get
            Return Me.tableCLPOU_TYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_IRR_RES() As CL_IRR_RESDataTable
        Get
            Return Me.tableCL_IRR_RES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_IRR_VAK() As CL_IRR_VAKDataTable
        Get
            Return Me.tableCL_IRR_VAK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLKPU_TYPE() As CLKPU_TYPEDataTable
        Get
            Return Me.tableCLKPU_TYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_RS() As CL_RSDataTable
        Get
            Return Me.tableCL_RS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_VAO_VAK() As CL_VAO_VAKDataTable
        Get
            Return Me.tableCL_VAO_VAK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CL_OK_VAK() As CL_OK_VAKDataTable
        Get
            Return Me.tableCL_OK_VAK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clcz() As clczDataTable
        Get
            Return Me.tableclcz
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clstran() As clstranDataTable
        Get
            Return Me.tableclstran
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_CL = CType(MyBase.Clone,DS_CL)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CL_CLASS")) Is Nothing) Then
                MyBase.Tables.Add(New CL_CLASSDataTable(ds.Tables("CL_CLASS")))
            End If
            If (Not (ds.Tables("cl_total")) Is Nothing) Then
                MyBase.Tables.Add(New cl_totalDataTable(ds.Tables("cl_total")))
            End If
            If (Not (ds.Tables("cloked")) Is Nothing) Then
                MyBase.Tables.Add(New clokedDataTable(ds.Tables("cloked")))
            End If
            If (Not (ds.Tables("Month")) Is Nothing) Then
                MyBase.Tables.Add(New MonthDataTable(ds.Tables("Month")))
            End If
            If (Not (ds.Tables("CL_SPEC")) Is Nothing) Then
                MyBase.Tables.Add(New CL_SPECDataTable(ds.Tables("CL_SPEC")))
            End If
            If (Not (ds.Tables("cldolj")) Is Nothing) Then
                MyBase.Tables.Add(New cldoljDataTable(ds.Tables("cldolj")))
            End If
            If (Not (ds.Tables("sprprf")) Is Nothing) Then
                MyBase.Tables.Add(New sprprfDataTable(ds.Tables("sprprf")))
            End If
            If (Not (ds.Tables("CLPOU_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New CLPOU_TYPEDataTable(ds.Tables("CLPOU_TYPE")))
            End If
            If (Not (ds.Tables("CL_IRR_RES")) Is Nothing) Then
                MyBase.Tables.Add(New CL_IRR_RESDataTable(ds.Tables("CL_IRR_RES")))
            End If
            If (Not (ds.Tables("CL_IRR_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_IRR_VAKDataTable(ds.Tables("CL_IRR_VAK")))
            End If
            If (Not (ds.Tables("CLKPU_TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New CLKPU_TYPEDataTable(ds.Tables("CLKPU_TYPE")))
            End If
            If (Not (ds.Tables("CL_RS")) Is Nothing) Then
                MyBase.Tables.Add(New CL_RSDataTable(ds.Tables("CL_RS")))
            End If
            If (Not (ds.Tables("CL_VAO_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_VAO_VAKDataTable(ds.Tables("CL_VAO_VAK")))
            End If
            If (Not (ds.Tables("CL_OK_VAK")) Is Nothing) Then
                MyBase.Tables.Add(New CL_OK_VAKDataTable(ds.Tables("CL_OK_VAK")))
            End If
            If (Not (ds.Tables("clcz")) Is Nothing) Then
                MyBase.Tables.Add(New clczDataTable(ds.Tables("clcz")))
            End If
            If (Not (ds.Tables("clstran")) Is Nothing) Then
                MyBase.Tables.Add(New clstranDataTable(ds.Tables("clstran")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCL_CLASS = CType(MyBase.Tables("CL_CLASS"),CL_CLASSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_CLASS) Is Nothing) Then
                Me.tableCL_CLASS.InitVars
            End If
        End If
        Me.tablecl_total = CType(MyBase.Tables("cl_total"),cl_totalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecl_total) Is Nothing) Then
                Me.tablecl_total.InitVars
            End If
        End If
        Me.tablecloked = CType(MyBase.Tables("cloked"),clokedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecloked) Is Nothing) Then
                Me.tablecloked.InitVars
            End If
        End If
        Me.tableMonth = CType(MyBase.Tables("Month"),MonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonth) Is Nothing) Then
                Me.tableMonth.InitVars
            End If
        End If
        Me.tableCL_SPEC = CType(MyBase.Tables("CL_SPEC"),CL_SPECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_SPEC) Is Nothing) Then
                Me.tableCL_SPEC.InitVars
            End If
        End If
        Me.tablecldolj = CType(MyBase.Tables("cldolj"),cldoljDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecldolj) Is Nothing) Then
                Me.tablecldolj.InitVars
            End If
        End If
        Me.tablesprprf = CType(MyBase.Tables("sprprf"),sprprfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesprprf) Is Nothing) Then
                Me.tablesprprf.InitVars
            End If
        End If
        Me.tableCLPOU_TYPE = CType(MyBase.Tables("CLPOU_TYPE"),CLPOU_TYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLPOU_TYPE) Is Nothing) Then
                Me.tableCLPOU_TYPE.InitVars
            End If
        End If
        Me.tableCL_IRR_RES = CType(MyBase.Tables("CL_IRR_RES"),CL_IRR_RESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_IRR_RES) Is Nothing) Then
                Me.tableCL_IRR_RES.InitVars
            End If
        End If
        Me.tableCL_IRR_VAK = CType(MyBase.Tables("CL_IRR_VAK"),CL_IRR_VAKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_IRR_VAK) Is Nothing) Then
                Me.tableCL_IRR_VAK.InitVars
            End If
        End If
        Me.tableCLKPU_TYPE = CType(MyBase.Tables("CLKPU_TYPE"),CLKPU_TYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLKPU_TYPE) Is Nothing) Then
                Me.tableCLKPU_TYPE.InitVars
            End If
        End If
        Me.tableCL_RS = CType(MyBase.Tables("CL_RS"),CL_RSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_RS) Is Nothing) Then
                Me.tableCL_RS.InitVars
            End If
        End If
        Me.tableCL_VAO_VAK = CType(MyBase.Tables("CL_VAO_VAK"),CL_VAO_VAKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_VAO_VAK) Is Nothing) Then
                Me.tableCL_VAO_VAK.InitVars
            End If
        End If
        Me.tableCL_OK_VAK = CType(MyBase.Tables("CL_OK_VAK"),CL_OK_VAKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCL_OK_VAK) Is Nothing) Then
                Me.tableCL_OK_VAK.InitVars
            End If
        End If
        Me.tableclcz = CType(MyBase.Tables("clcz"),clczDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclcz) Is Nothing) Then
                Me.tableclcz.InitVars
            End If
        End If
        Me.tableclstran = CType(MyBase.Tables("clstran"),clstranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclstran) Is Nothing) Then
                Me.tableclstran.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_CL"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_CL.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCL_CLASS = New CL_CLASSDataTable()
        MyBase.Tables.Add(Me.tableCL_CLASS)
        Me.tablecl_total = New cl_totalDataTable()
        MyBase.Tables.Add(Me.tablecl_total)
        Me.tablecloked = New clokedDataTable()
        MyBase.Tables.Add(Me.tablecloked)
        Me.tableMonth = New MonthDataTable()
        MyBase.Tables.Add(Me.tableMonth)
        Me.tableCL_SPEC = New CL_SPECDataTable()
        MyBase.Tables.Add(Me.tableCL_SPEC)
        Me.tablecldolj = New cldoljDataTable()
        MyBase.Tables.Add(Me.tablecldolj)
        Me.tablesprprf = New sprprfDataTable()
        MyBase.Tables.Add(Me.tablesprprf)
        Me.tableCLPOU_TYPE = New CLPOU_TYPEDataTable()
        MyBase.Tables.Add(Me.tableCLPOU_TYPE)
        Me.tableCL_IRR_RES = New CL_IRR_RESDataTable()
        MyBase.Tables.Add(Me.tableCL_IRR_RES)
        Me.tableCL_IRR_VAK = New CL_IRR_VAKDataTable()
        MyBase.Tables.Add(Me.tableCL_IRR_VAK)
        Me.tableCLKPU_TYPE = New CLKPU_TYPEDataTable()
        MyBase.Tables.Add(Me.tableCLKPU_TYPE)
        Me.tableCL_RS = New CL_RSDataTable()
        MyBase.Tables.Add(Me.tableCL_RS)
        Me.tableCL_VAO_VAK = New CL_VAO_VAKDataTable()
        MyBase.Tables.Add(Me.tableCL_VAO_VAK)
        Me.tableCL_OK_VAK = New CL_OK_VAKDataTable()
        MyBase.Tables.Add(Me.tableCL_OK_VAK)
        Me.tableclcz = New clczDataTable()
        MyBase.Tables.Add(Me.tableclcz)
        Me.tableclstran = New clstranDataTable()
        MyBase.Tables.Add(Me.tableclstran)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_CLASS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecl_total() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecloked() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMonth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_SPEC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecldolj() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesprprf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLPOU_TYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_IRR_RES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_IRR_VAK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLKPU_TYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_RS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_VAO_VAK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCL_OK_VAK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclcz() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclstran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_CL = New DS_CL()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CL_CLASSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCl_PREFIX As Global.System.Data.DataColumn
        
        Private columnCl_NAME As Global.System.Data.DataColumn
        
        Private columnCl_RNAME As Global.System.Data.DataColumn
        
        Private columnCl_KNAME As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnSYSNAME As Global.System.Data.DataColumn
        
        Private columnupsize_ts As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CL_CLASS"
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
        
        Public Event CL_CLASSRowChanging As CL_CLASSRowChangeEventHandler
        
        Public Event CL_CLASSRowChanged As CL_CLASSRowChangeEventHandler
        
        Public Event CL_CLASSRowDeleting As CL_CLASSRowChangeEventHandler
        
        Public Event CL_CLASSRowDeleted As CL_CLASSRowChangeEventHandler
        
    End Class
    
End Class
