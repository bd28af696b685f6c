' Defines typed DataTable classes nested in the DS_CL DataSet, plus the XML schema provider for
' cl_totalDataTable. clokedDataTable holds rows keyed by the string CodOKED with a byte-array
' upsize_ts column, and MonthDataTable holds rows keyed by the integer NMonth. Each table builds
' its columns and primary-key constraint in InitClass when constructed directly. After
' deserialization or Clone, it re-reads its cached column fields by name in InitVars, so the typed
' column properties keep pointing at the table's own columns. Row notifications from the base
' DataTable are re-raised as typed events carrying the typed row, and the shared
' GetTypedTableSchema methods describe each table to XML serialization while registering the
' DataSet schema in the caller's schema set at most once per identical copy.
Option Strict Off
Option Explicit On

Partial Public Class DS_CL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cl_totalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a complex type whose content is zero or more elements from the XML Schema
        ''' namespace followed by one required diffgram element, and tags it with fixed attributes
        ''' for the DataSet namespace and the table type name. It then adds the DataSet's schema to
        ''' xs, unless a schema written to the same bytes is already registered under the same
        ''' target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DS_CL is created only to read its Namespace and its serializable schema; it
            ' holds no rows.
            Dim ds As DS_CL = New DS_CL()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded maxOccurs is expressed in the schema object
            ' model.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching elements when a schema for them is known and skips
            ' validation otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' MinOccurs of 1 makes the diffgram element mandatory, while the preceding schema
            ' elements may be absent.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cl_totalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace;
            ' otherwise control falls straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema already stored under the target namespace is serialized into s2
                    ' in turn and compared with the serialized DataSet schema in s1.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write so bytes left from the previous
                        ' candidate don't inflate its length or take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths mean the serialized forms differ, so the byte loop is
                        ' skipped for that candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step; the loop ends either when
                            ' s1 is exhausted or when a pair of bytes read together differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding the DataSet schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the method returns from
                    ' inside the loop or leaves it normally.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema compared equal, so the
            ' DataSet schema is registered for the type's content to resolve against.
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
    Partial Public Class clokedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are assigned by InitClass for a new table and by name lookup in InitVars
        ''' after deserialization or Clone; the ...Column properties return them as they stand.
        ''' </summary>
        Private columnCodOKED As Global.System.Data.DataColumn
        
        Private columnSEC As Global.System.Data.DataColumn
        
        Private columnname_oked As Global.System.Data.DataColumn
        
        Private columnname_kaz As Global.System.Data.DataColumn
        
        Private columnupsize_ts As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name to "cloked" and wraps InitClass in BeginInit/EndInit so the columns
        ''' and the key constraint are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cloked"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns.
        ''' table.DataSet is dereferenced, so the source table must belong to a DataSet.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the DataSet's
        ''' values, otherwise the new table keeps its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores columns and rows from info, and because
        ''' InitClass doesn't run, InitVars must bind the typed column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_okedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_oked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_kazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_kaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property upsize_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupsize_ts
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates every row of this table as a clokedRow;
        ''' an index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clokedRow
            Get
                Return CType(Me.Rows(index),clokedRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On... overrides below, after the base
        ''' handling, wrapping the row and its DataRowAction in a clokedRowChangeEvent.
        ''' </summary>
        Public Event clokedRowChanging As clokedRowChangeEventHandler
        
        Public Event clokedRowChanged As clokedRowChangeEventHandler
        
        Public Event clokedRowDeleting As clokedRowChangeEventHandler
        
        Public Event clokedRowDeleted As clokedRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewclokedRow; Rows.Add rejects a row that belongs to another
        ''' table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddclokedRow(ByVal row As clokedRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in positionally through ItemArray, so the argument order must match the column
        ''' order built in InitClass: CodOKED, SEC, name_oked, name_kaz, upsize_ts. A missing or
        ''' duplicate CodOKED, or a string longer than its column's MaxLength, makes the add fail
        ''' instead of leaving a bad row in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddclokedRow(ByVal CodOKED As String, ByVal SEC As String, ByVal name_oked As String, ByVal name_kaz As String, ByVal upsize_ts() As Byte) As clokedRow
            Dim rowclokedRow As clokedRow = CType(Me.NewRow,clokedRow)
            Dim columnValuesArray() As Object = New Object() {CodOKED, SEC, name_oked, name_kaz, upsize_ts}
            rowclokedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclokedRow)
            Return rowclokedRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set up by Constraint1, so this looks up CodOKED
        ''' only and returns Nothing when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodOKED(ByVal CodOKED As String) As clokedRow
            Return CType(Me.Rows.Find(New Object() {CodOKED}),clokedRow)
        End Function
        
        ''' <summary>
        ''' For Each over the table yields the rows of Rows, each of which is a clokedRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance and may replace
        ''' the columns that constructor built, so InitVars re-reads the fields from the clone's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clokedDataTable = CType(MyBase.Clone,clokedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy build a clokedDataTable rather than a plain DataTable,
        ''' which is what makes the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clokedDataTable
        End Function
        
        ''' <summary>
        ''' Lookups are by column name, and a name that isn't present leaves its field Nothing, so
        ''' these names must match the ones used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodOKED = MyBase.Columns("CodOKED")
            Me.columnSEC = MyBase.Columns("SEC")
            Me.columnname_oked = MyBase.Columns("name_oked")
            Me.columnname_kaz = MyBase.Columns("name_kaz")
            Me.columnupsize_ts = MyBase.Columns("upsize_ts")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add fixes the ItemArray positions used by AddclokedRow. Length
        ''' limits are CodOKED 6, SEC 2 and both name columns 255; upsize_ts is a byte array with no
        ''' MaxLength set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodOKED = New Global.System.Data.DataColumn("CodOKED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOKED)
            Me.columnSEC = New Global.System.Data.DataColumn("SEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEC)
            Me.columnname_oked = New Global.System.Data.DataColumn("name_oked", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_oked)
            Me.columnname_kaz = New Global.System.Data.DataColumn("name_kaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_kaz)
            Me.columnupsize_ts = New Global.System.Data.DataColumn("upsize_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupsize_ts)
            ' The True argument makes CodOKED the primary key, which FindByCodOKED relies on, in
            ' addition to the non-null and unique settings that follow.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodOKED}, true))
            Me.columnCodOKED.AllowDBNull = false
            Me.columnCodOKED.Unique = true
            Me.columnCodOKED.MaxLength = 6
            Me.columnSEC.MaxLength = 2
            Me.columnname_oked.MaxLength = 255
            Me.columnname_kaz.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying this table's columns; it isn't part of Rows until passed
        ''' to AddclokedRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewclokedRow() As clokedRow
            Return CType(Me.NewRow,clokedRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates goes through this hook, which is what lets Item,
        ''' NewclokedRow and the event overrides cast rows to clokedRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clokedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clokedRow)
        End Function
        
        ''' <summary>
        ''' The base runs first so ordinary RowChanged handlers see the change before the typed
        ''' event. The typed event is raised only when a handler is attached, checked through the
        ''' event's backing field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.clokedRowChangedEvent) Is Nothing) Then
                RaiseEvent clokedRowChanged(Me, New clokedRowChangeEvent(CType(e.Row,clokedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging, which fires before the change is committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.clokedRowChangingEvent) Is Nothing) Then
                RaiseEvent clokedRowChanging(Me, New clokedRowChangeEvent(CType(e.Row,clokedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted, after the row has been marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.clokedRowDeletedEvent) Is Nothing) Then
                RaiseEvent clokedRowDeleted(Me, New clokedRowChangeEvent(CType(e.Row,clokedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting, before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.clokedRowDeletingEvent) Is Nothing) Then
                RaiseEvent clokedRowDeleting(Me, New clokedRowChangeEvent(CType(e.Row,clokedRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no deleted-row state is left for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveclokedRow(ByVal row As clokedRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema construction and once-only registration as for cl_totalDataTable above; only
        ''' the fixed tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_CL = New DS_CL()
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
            ' This fixed value names the table class in the produced type, distinguishing it from
            ' the other tables that share the DataSet namespace.
            attribute2.FixedValue = "clokedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' As above, a stored schema whose written bytes match is taken as already
                    ' present, and the method returns before adding the DataSet schema again.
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
            ' No equal schema was found, so the DataSet schema is added to the caller's set.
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
    Partial Public Class MonthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Like clokedDataTable, these fields are filled by InitClass or InitVars and returned as
        ''' they stand by the ...Column properties.
        ''' </summary>
        Private columnNMonth As Global.System.Data.DataColumn
        
        Private columnMonthName As Global.System.Data.DataColumn
        
        Private columnMonthName1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name to "Month" and builds the columns and key inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Month"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, the same way as clokedDataTable's Friend constructor;
        ''' the source table must belong to a DataSet because its DataSet is dereferenced.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base restores the table from serialized data, InitVars binds the three column
        ''' fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthName1
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast is valid because NewRowFromBuilder makes every row a MonthRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MonthRow
            Get
                Return CType(Me.Rows(index),MonthRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the On... overrides after base handling, each carrying the MonthRow and its
        ''' action.
        ''' </summary>
        Public Event MonthRowChanging As MonthRowChangeEventHandler
        
        Public Event MonthRowChanged As MonthRowChangeEventHandler
        
        Public Event MonthRowDeleting As MonthRowChangeEventHandler
        
        Public Event MonthRowDeleted As MonthRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMonthRow(ByVal row As MonthRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Arguments map positionally to NMonth, MonthName and MonthName1. For example,
        ''' AddMonthRow(3, a, b) stores a row that FindByNMonth(3) then returns, and a second call
        ''' with NMonth 3 fails on the unique key. No range check is made, so values such as 0 or 13
        ''' are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMonthRow(ByVal NMonth As Integer, ByVal MonthName As String, ByVal MonthName1 As String) As MonthRow
            Dim rowMonthRow As MonthRow = CType(Me.NewRow,MonthRow)
            Dim columnValuesArray() As Object = New Object() {NMonth, MonthName, MonthName1}
            rowMonthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonthRow)
            Return rowMonthRow
        End Function
        
        ''' <summary>
        ''' Searches the primary key from Constraint1 and returns Nothing when no row has that
        ''' NMonth.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNMonth(ByVal NMonth As Integer) As MonthRow
            Return CType(Me.Rows.Find(New Object() {NMonth}),MonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the column fields to the clone's own columns after the base copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonthDataTable = CType(MyBase.Clone,MonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonthDataTable
        End Function
        
        ''' <summary>
        ''' Names must match those used in InitClass; an absent name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNMonth = MyBase.Columns("NMonth")
            Me.columnMonthName = MyBase.Columns("MonthName")
            Me.columnMonthName1 = MyBase.Columns("MonthName1")
        End Sub
        
        ''' <summary>
        ''' Column order sets the ItemArray positions. NMonth is a non-null, unique Integer primary
        ''' key; MonthName is limited to 8 characters and MonthName1 to 50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNMonth = New Global.System.Data.DataColumn("NMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMonth)
            Me.columnMonthName = New Global.System.Data.DataColumn("MonthName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName)
            Me.columnMonthName1 = New Global.System.Data.DataColumn("MonthName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNMonth}, true))
            Me.columnNMonth.AllowDBNull = false
            Me.columnNMonth.Unique = true
            Me.columnMonthName.MaxLength = 8
            Me.columnMonthName1.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The returned row is detached until passed to AddMonthRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMonthRow() As MonthRow
            Return CType(Me.NewRow,MonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Creating each row as a MonthRow is what the casts in Item, NewMonthRow and the event
            ' overrides rely on.
            Return New MonthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonthRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event is raised only when something is subscribed to
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MonthRowChangedEvent) Is Nothing) Then
                RaiseEvent MonthRowChanged(Me, New MonthRowChangeEvent(CType(e.Row,MonthRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MonthRowChangingEvent) Is Nothing) Then
                RaiseEvent MonthRowChanging(Me, New MonthRowChangeEvent(CType(e.Row,MonthRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after a row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MonthRowDeletedEvent) Is Nothing) Then
                RaiseEvent MonthRowDeleted(Me, New MonthRowChangeEvent(CType(e.Row,MonthRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MonthRowDeletingEvent) Is Nothing) Then
                RaiseEvent MonthRowDeleting(Me, New MonthRowChangeEvent(CType(e.Row,MonthRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows immediately rather than marking it Deleted, so no pending
        ''' deletion remains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMonthRow(ByVal row As MonthRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
