Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_TORTEDEX"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Private tableREPORTMEMO As REPORTMEMODataTable
    
    Private tablekartpou As kartpouDataTable
    
    Private tablekartvak As kartvakDataTable
    
    Private tablekadrvac As kadrvacDataTable
    
    Private tablekolvakres As kolvakresDataTable
    
    Private tableuchet_info As uchet_infoDataTable
    
    Private tablemodresreg As modresregDataTable
    
    Private tableresume As resumeDataTable
    
    Private tableIMP_GAZET As IMP_GAZETDataTable
    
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
            If (Not (ds.Tables("REPORTMEMO")) Is Nothing) Then
                MyBase.Tables.Add(New REPORTMEMODataTable(ds.Tables("REPORTMEMO")))
            End If
            If (Not (ds.Tables("kartpou")) Is Nothing) Then
                MyBase.Tables.Add(New kartpouDataTable(ds.Tables("kartpou")))
            End If
            If (Not (ds.Tables("kartvak")) Is Nothing) Then
                MyBase.Tables.Add(New kartvakDataTable(ds.Tables("kartvak")))
            End If
            If (Not (ds.Tables("kadrvac")) Is Nothing) Then
                MyBase.Tables.Add(New kadrvacDataTable(ds.Tables("kadrvac")))
            End If
            If (Not (ds.Tables("kolvakres")) Is Nothing) Then
                MyBase.Tables.Add(New kolvakresDataTable(ds.Tables("kolvakres")))
            End If
            If (Not (ds.Tables("uchet_info")) Is Nothing) Then
                MyBase.Tables.Add(New uchet_infoDataTable(ds.Tables("uchet_info")))
            End If
            If (Not (ds.Tables("modresreg")) Is Nothing) Then
                MyBase.Tables.Add(New modresregDataTable(ds.Tables("modresreg")))
            End If
            If (Not (ds.Tables("resume")) Is Nothing) Then
                MyBase.Tables.Add(New resumeDataTable(ds.Tables("resume")))
            End If
            If (Not (ds.Tables("IMP_GAZET")) Is Nothing) Then
                MyBase.Tables.Add(New IMP_GAZETDataTable(ds.Tables("IMP_GAZET")))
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
    Public ReadOnly Property REPORTMEMO() As REPORTMEMODataTable
        Get
            Return Me.tableREPORTMEMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartpou() As kartpouDataTable
        Get
            Return Me.tablekartpou
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartvak() As kartvakDataTable
        Get
            Return Me.tablekartvak
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kadrvac() As kadrvacDataTable
        Get
            Return Me.tablekadrvac
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kolvakres() As kolvakresDataTable
        Get
            Return Me.tablekolvakres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property uchet_info() As uchet_infoDataTable
        Get
            Return Me.tableuchet_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modresreg() As modresregDataTable
        Get
            Return Me.tablemodresreg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _resume() As resumeDataTable
        Get
            Return Me.tableresume
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IMP_GAZET() As IMP_GAZETDataTable
        Get
            Return Me.tableIMP_GAZET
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
        Dim cln As DS_TORTEDEX = CType(MyBase.Clone,DS_TORTEDEX)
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
            If (Not (ds.Tables("REPORTMEMO")) Is Nothing) Then
                MyBase.Tables.Add(New REPORTMEMODataTable(ds.Tables("REPORTMEMO")))
            End If
            If (Not (ds.Tables("kartpou")) Is Nothing) Then
                MyBase.Tables.Add(New kartpouDataTable(ds.Tables("kartpou")))
            End If
            If (Not (ds.Tables("kartvak")) Is Nothing) Then
                MyBase.Tables.Add(New kartvakDataTable(ds.Tables("kartvak")))
            End If
            If (Not (ds.Tables("kadrvac")) Is Nothing) Then
                MyBase.Tables.Add(New kadrvacDataTable(ds.Tables("kadrvac")))
            End If
            If (Not (ds.Tables("kolvakres")) Is Nothing) Then
                MyBase.Tables.Add(New kolvakresDataTable(ds.Tables("kolvakres")))
            End If
            If (Not (ds.Tables("uchet_info")) Is Nothing) Then
                MyBase.Tables.Add(New uchet_infoDataTable(ds.Tables("uchet_info")))
            End If
            If (Not (ds.Tables("modresreg")) Is Nothing) Then
                MyBase.Tables.Add(New modresregDataTable(ds.Tables("modresreg")))
            End If
            If (Not (ds.Tables("resume")) Is Nothing) Then
                MyBase.Tables.Add(New resumeDataTable(ds.Tables("resume")))
            End If
            If (Not (ds.Tables("IMP_GAZET")) Is Nothing) Then
                MyBase.Tables.Add(New IMP_GAZETDataTable(ds.Tables("IMP_GAZET")))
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
        Me.tableREPORTMEMO = CType(MyBase.Tables("REPORTMEMO"),REPORTMEMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPORTMEMO) Is Nothing) Then
                Me.tableREPORTMEMO.InitVars
            End If
        End If
        Me.tablekartpou = CType(MyBase.Tables("kartpou"),kartpouDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartpou) Is Nothing) Then
                Me.tablekartpou.InitVars
            End If
        End If
        Me.tablekartvak = CType(MyBase.Tables("kartvak"),kartvakDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartvak) Is Nothing) Then
                Me.tablekartvak.InitVars
            End If
        End If
        Me.tablekadrvac = CType(MyBase.Tables("kadrvac"),kadrvacDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekadrvac) Is Nothing) Then
                Me.tablekadrvac.InitVars
            End If
        End If
        Me.tablekolvakres = CType(MyBase.Tables("kolvakres"),kolvakresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekolvakres) Is Nothing) Then
                Me.tablekolvakres.InitVars
            End If
        End If
        Me.tableuchet_info = CType(MyBase.Tables("uchet_info"),uchet_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuchet_info) Is Nothing) Then
                Me.tableuchet_info.InitVars
            End If
        End If
        Me.tablemodresreg = CType(MyBase.Tables("modresreg"),modresregDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodresreg) Is Nothing) Then
                Me.tablemodresreg.InitVars
            End If
        End If
        Me.tableresume = CType(MyBase.Tables("resume"),resumeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresume) Is Nothing) Then
                Me.tableresume.InitVars
            End If
        End If
        Me.tableIMP_GAZET = CType(MyBase.Tables("IMP_GAZET"),IMP_GAZETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMP_GAZET) Is Nothing) Then
                Me.tableIMP_GAZET.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_TORTEDEX"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_TORTEDEX.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableREPORTMEMO = New REPORTMEMODataTable()
        MyBase.Tables.Add(Me.tableREPORTMEMO)
        Me.tablekartpou = New kartpouDataTable()
        MyBase.Tables.Add(Me.tablekartpou)
        Me.tablekartvak = New kartvakDataTable()
        MyBase.Tables.Add(Me.tablekartvak)
        Me.tablekadrvac = New kadrvacDataTable()
        MyBase.Tables.Add(Me.tablekadrvac)
        Me.tablekolvakres = New kolvakresDataTable()
        MyBase.Tables.Add(Me.tablekolvakres)
        Me.tableuchet_info = New uchet_infoDataTable()
        MyBase.Tables.Add(Me.tableuchet_info)
        Me.tablemodresreg = New modresregDataTable()
        MyBase.Tables.Add(Me.tablemodresreg)
        Me.tableresume = New resumeDataTable()
        MyBase.Tables.Add(Me.tableresume)
        Me.tableIMP_GAZET = New IMP_GAZETDataTable()
        MyBase.Tables.Add(Me.tableIMP_GAZET)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREPORTMEMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekartpou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekartvak() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekadrvac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekolvakres() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeuchet_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemodresreg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_resume() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIMP_GAZET() As Boolean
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
        Dim ds As DS_TORTEDEX = New DS_TORTEDEX()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REPORTMEMODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODUOZ As Global.System.Data.DataColumn
        
        Private columnCODREP As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnCODAB As Global.System.Data.DataColumn
        
        Private columnTEXT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REPORTMEMO"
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
        Public ReadOnly Property CODUOZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODUOZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODREPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODREP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As REPORTMEMORow
            Get
                Return CType(Me.Rows(index),REPORTMEMORow)
            End Get
        End Property
        
        Public Event REPORTMEMORowChanging As REPORTMEMORowChangeEventHandler
        
        Public Event REPORTMEMORowChanged As REPORTMEMORowChangeEventHandler
        
        Public Event REPORTMEMORowDeleting As REPORTMEMORowChangeEventHandler
        
        Public Event REPORTMEMORowDeleted As REPORTMEMORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREPORTMEMORow(ByVal row As REPORTMEMORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREPORTMEMORow( _
                    ByVal CODUOZ As String,  _
                    ByVal NAME As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal CODAB As String,  _
                    ByVal TEXT As String) As REPORTMEMORow
            Dim rowREPORTMEMORow As REPORTMEMORow = CType(Me.NewRow,REPORTMEMORow)
            Dim columnValuesArray() As Object = New Object() {CODUOZ, Nothing, NAME, DATEIZ, CODAB, TEXT}
            rowREPORTMEMORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREPORTMEMORow)
            Return rowREPORTMEMORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODUOZCODREP(ByVal CODUOZ As String, ByVal CODREP As Integer) As REPORTMEMORow
            Return CType(Me.Rows.Find(New Object() {CODUOZ, CODREP}),REPORTMEMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REPORTMEMODataTable = CType(MyBase.Clone,REPORTMEMODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REPORTMEMODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODUOZ = MyBase.Columns("CODUOZ")
            Me.columnCODREP = MyBase.Columns("CODREP")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnCODAB = MyBase.Columns("CODAB")
            Me.columnTEXT = MyBase.Columns("TEXT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODUOZ = New Global.System.Data.DataColumn("CODUOZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODUOZ)
            Me.columnCODREP = New Global.System.Data.DataColumn("CODREP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODREP)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnCODAB = New Global.System.Data.DataColumn("CODAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODAB)
            Me.columnTEXT = New Global.System.Data.DataColumn("TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODUOZ, Me.columnCODREP}, true))
            Me.columnCODUOZ.AllowDBNull = false
            Me.columnCODUOZ.MaxLength = 5
            Me.columnCODREP.AutoIncrement = true
            Me.columnCODREP.AutoIncrementSeed = -1
            Me.columnCODREP.AutoIncrementStep = -1
            Me.columnCODREP.AllowDBNull = false
            Me.columnNAME.MaxLength = 50
            Me.columnCODAB.MaxLength = 13
            Me.columnTEXT.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREPORTMEMORow() As REPORTMEMORow
            Return CType(Me.NewRow,REPORTMEMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REPORTMEMORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REPORTMEMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent REPORTMEMORowChanged(Me, New REPORTMEMORowChangeEvent(CType(e.Row,REPORTMEMORow), e.Action))
        End Sub
        
    End Class
    
End Class
