'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WDS_TORTEDEX_TEST"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Private tableinyaz As inyazDataTable
    
    Private tableinyazres As inyazresDataTable
    
    Private tablekartpou As kartpouDataTable
    
    Private tablekartorg As kartorgDataTable
    
    Private tablekolvakres As kolvakresDataTable
    
    Private tableuchet_info As uchet_infoDataTable
    
    Private tablekadrvac As kadrvacDataTable
    
    Private tablemodresreg As modresregDataTable
    
    Private tabletabresume As tabresumeDataTable
    
    Private tablearchiv_res As archiv_resDataTable
    
    Private tablearchiv_vac As archiv_vacDataTable
    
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
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
            If (Not (ds.Tables("inyaz")) Is Nothing) Then
                MyBase.Tables.Add(New inyazDataTable(ds.Tables("inyaz")))
            End If
            If (Not (ds.Tables("inyazres")) Is Nothing) Then
                MyBase.Tables.Add(New inyazresDataTable(ds.Tables("inyazres")))
            End If
            If (Not (ds.Tables("kartpou")) Is Nothing) Then
                MyBase.Tables.Add(New kartpouDataTable(ds.Tables("kartpou")))
            End If
            If (Not (ds.Tables("kartorg")) Is Nothing) Then
                MyBase.Tables.Add(New kartorgDataTable(ds.Tables("kartorg")))
            End If
            If (Not (ds.Tables("kolvakres")) Is Nothing) Then
                MyBase.Tables.Add(New kolvakresDataTable(ds.Tables("kolvakres")))
            End If
            If (Not (ds.Tables("uchet_info")) Is Nothing) Then
                MyBase.Tables.Add(New uchet_infoDataTable(ds.Tables("uchet_info")))
            End If
            If (Not (ds.Tables("kadrvac")) Is Nothing) Then
                MyBase.Tables.Add(New kadrvacDataTable(ds.Tables("kadrvac")))
            End If
            If (Not (ds.Tables("modresreg")) Is Nothing) Then
                MyBase.Tables.Add(New modresregDataTable(ds.Tables("modresreg")))
            End If
            If (Not (ds.Tables("tabresume")) Is Nothing) Then
                MyBase.Tables.Add(New tabresumeDataTable(ds.Tables("tabresume")))
            End If
            If (Not (ds.Tables("archiv_res")) Is Nothing) Then
                MyBase.Tables.Add(New archiv_resDataTable(ds.Tables("archiv_res")))
            End If
            If (Not (ds.Tables("archiv_vac")) Is Nothing) Then
                MyBase.Tables.Add(New archiv_vacDataTable(ds.Tables("archiv_vac")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.XmlResolver = Nothing})
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inyaz() As inyazDataTable
        Get
            Return Me.tableinyaz
        End Get
    End Property

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inyazres() As inyazresDataTable
        Get
            Return Me.tableinyazres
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
    Public ReadOnly Property kartorg() As kartorgDataTable
        Get
            Return Me.tablekartorg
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
    Public ReadOnly Property kadrvac() As kadrvacDataTable
        Get
            Return Me.tablekadrvac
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
    Public ReadOnly Property tabresume() As tabresumeDataTable
        Get
            Return Me.tabletabresume
        End Get
    End Property

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property archiv_res() As archiv_resDataTable
        Get
            Return Me.tablearchiv_res
        End Get
    End Property

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property archiv_vac() As archiv_vacDataTable
        Get
            Return Me.tablearchiv_vac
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
        Dim cln As WDS_TORTEDEX_TEST = CType(MyBase.Clone,WDS_TORTEDEX_TEST)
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
            If (Not (ds.Tables("inyaz")) Is Nothing) Then
                MyBase.Tables.Add(New inyazDataTable(ds.Tables("inyaz")))
            End If
            If (Not (ds.Tables("inyazres")) Is Nothing) Then
                MyBase.Tables.Add(New inyazresDataTable(ds.Tables("inyazres")))
            End If
            If (Not (ds.Tables("kartpou")) Is Nothing) Then
                MyBase.Tables.Add(New kartpouDataTable(ds.Tables("kartpou")))
            End If
            If (Not (ds.Tables("kartorg")) Is Nothing) Then
                MyBase.Tables.Add(New kartorgDataTable(ds.Tables("kartorg")))
            End If
            If (Not (ds.Tables("kolvakres")) Is Nothing) Then
                MyBase.Tables.Add(New kolvakresDataTable(ds.Tables("kolvakres")))
            End If
            If (Not (ds.Tables("uchet_info")) Is Nothing) Then
                MyBase.Tables.Add(New uchet_infoDataTable(ds.Tables("uchet_info")))
            End If
            If (Not (ds.Tables("kadrvac")) Is Nothing) Then
                MyBase.Tables.Add(New kadrvacDataTable(ds.Tables("kadrvac")))
            End If
            If (Not (ds.Tables("modresreg")) Is Nothing) Then
                MyBase.Tables.Add(New modresregDataTable(ds.Tables("modresreg")))
            End If
            If (Not (ds.Tables("tabresume")) Is Nothing) Then
                MyBase.Tables.Add(New tabresumeDataTable(ds.Tables("tabresume")))
            End If
            If (Not (ds.Tables("archiv_res")) Is Nothing) Then
                MyBase.Tables.Add(New archiv_resDataTable(ds.Tables("archiv_res")))
            End If
            If (Not (ds.Tables("archiv_vac")) Is Nothing) Then
                MyBase.Tables.Add(New archiv_vacDataTable(ds.Tables("archiv_vac")))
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
        Me.tableinyaz = CType(MyBase.Tables("inyaz"),inyazDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinyaz) Is Nothing) Then
                Me.tableinyaz.InitVars
            End If
        End If
        Me.tableinyazres = CType(MyBase.Tables("inyazres"),inyazresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinyazres) Is Nothing) Then
                Me.tableinyazres.InitVars
            End If
        End If
        Me.tablekartpou = CType(MyBase.Tables("kartpou"),kartpouDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartpou) Is Nothing) Then
                Me.tablekartpou.InitVars
            End If
        End If
        Me.tablekartorg = CType(MyBase.Tables("kartorg"),kartorgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartorg) Is Nothing) Then
                Me.tablekartorg.InitVars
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
        Me.tablekadrvac = CType(MyBase.Tables("kadrvac"),kadrvacDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekadrvac) Is Nothing) Then
                Me.tablekadrvac.InitVars
            End If
        End If
        Me.tablemodresreg = CType(MyBase.Tables("modresreg"),modresregDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodresreg) Is Nothing) Then
                Me.tablemodresreg.InitVars
            End If
        End If
        Me.tabletabresume = CType(MyBase.Tables("tabresume"),tabresumeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabresume) Is Nothing) Then
                Me.tabletabresume.InitVars
            End If
        End If
        Me.tablearchiv_res = CType(MyBase.Tables("archiv_res"),archiv_resDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearchiv_res) Is Nothing) Then
                Me.tablearchiv_res.InitVars
            End If
        End If
        Me.tablearchiv_vac = CType(MyBase.Tables("archiv_vac"),archiv_vacDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearchiv_vac) Is Nothing) Then
                Me.tablearchiv_vac.InitVars
            End If
        End If
    End Sub

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "WDS_TORTEDEX_TEST"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WDS_TORTEDEX_TEST.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableinyaz = New inyazDataTable()
        MyBase.Tables.Add(Me.tableinyaz)
        Me.tableinyazres = New inyazresDataTable()
        MyBase.Tables.Add(Me.tableinyazres)
        Me.tablekartpou = New kartpouDataTable()
        MyBase.Tables.Add(Me.tablekartpou)
        Me.tablekartorg = New kartorgDataTable()
        MyBase.Tables.Add(Me.tablekartorg)
        Me.tablekolvakres = New kolvakresDataTable()
        MyBase.Tables.Add(Me.tablekolvakres)
        Me.tableuchet_info = New uchet_infoDataTable()
        MyBase.Tables.Add(Me.tableuchet_info)
        Me.tablekadrvac = New kadrvacDataTable()
        MyBase.Tables.Add(Me.tablekadrvac)
        Me.tablemodresreg = New modresregDataTable()
        MyBase.Tables.Add(Me.tablemodresreg)
        Me.tabletabresume = New tabresumeDataTable()
        MyBase.Tables.Add(Me.tabletabresume)
        Me.tablearchiv_res = New archiv_resDataTable()
        MyBase.Tables.Add(Me.tablearchiv_res)
        Me.tablearchiv_vac = New archiv_vacDataTable()
        MyBase.Tables.Add(Me.tablearchiv_vac)
    End Sub

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinyaz() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinyazres() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekartpou() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekartorg() As Boolean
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
    Private Function ShouldSerializekadrvac() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemodresreg() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabresume() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializearchiv_res() As Boolean
        Return false
    End Function

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializearchiv_vac() As Boolean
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
        Dim ds As WDS_TORTEDEX_TEST = New WDS_TORTEDEX_TEST()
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
    Partial Public Class inyazDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnCODVAC As Global.System.Data.DataColumn
        
        Private columnLANG As Global.System.Data.DataColumn
        
        Private columnLEVEL As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnDATEBEG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "inyaz"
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
        Public ReadOnly Property CODVACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODVAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLEVEL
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As inyazRow
            Get
                Return CType(Me.Rows(index),inyazRow)
            End Get
        End Property
        
        Public Event inyazRowChanging As inyazRowChangeEventHandler

        Public Event inyazRowChanged As inyazRowChangeEventHandler

        Public Event inyazRowDeleting As inyazRowChangeEventHandler

        Public Event inyazRowDeleted As inyazRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddinyazRow(ByVal row As inyazRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddinyazRow(ByVal NPP As UInteger, ByVal CODVAC As UInteger, ByVal LANG As String, ByVal LEVEL As String, ByVal DATEIZ As Date, ByVal DATEBEG As Date) As inyazRow
            Dim rowinyazRow As inyazRow = CType(Me.NewRow,inyazRow)
            Dim columnValuesArray() As Object = New Object() {NPP, CODVAC, LANG, LEVEL, DATEIZ, DATEBEG}
            rowinyazRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinyazRow)
            Return rowinyazRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNPP(ByVal NPP As UInteger) As inyazRow
            Return CType(Me.Rows.Find(New Object() {NPP}),inyazRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As inyazDataTable = CType(MyBase.Clone,inyazDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New inyazDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnCODVAC = MyBase.Columns("CODVAC")
            Me.columnLANG = MyBase.Columns("LANG")
            Me.columnLEVEL = MyBase.Columns("LEVEL")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnDATEBEG = MyBase.Columns("DATEBEG")
        End Sub

    End Class

End Class
