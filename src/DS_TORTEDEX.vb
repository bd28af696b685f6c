' Defines two strongly typed DataTable classes nested in the DS_TORTEDEX DataSet. The resume table
' is keyed by an auto-numbered NPP column and holds text, date, integer and decimal columns. The
' IMP_GAZET table is keyed by a string id and holds string columns. Each table builds its columns,
' key and length limits in InitClass, and IMP_GAZET rebinds its column fields by name in InitVars
' after cloning or deserialization so its typed properties stay valid. Rows are built through
' NewRowFromBuilder as the typed row classes, and each of the four row events is raised as a typed
' event after the base handling. GetTypedTableSchema supplies the XML schema type for resume and
' registers the DataSet schema in the caller's schema set unless the comparison finds it already
' there.
Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet

    Partial Public Class resumeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the resume schema: twenty-five columns are added in this order, which fixes their
        ''' positions (NPP first, CODREG second, up to LINE_VER last), and then the key,
        ''' auto-numbering, length limits and table metadata are applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' Each column uses MappingType.Element, so it is written as a child element rather
            ' than an attribute when the table goes to XML; the Nothing expression means values
            ' are stored, not computed.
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
            ' DATEIZ, DATEBEG and DATEEND are Date columns, so a string put into them must convert
            ' to a date or the assignment throws.
            Me.columnDATEIZ = New Global.System.Data.DataColumn("DATEIZ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEIZ)
            Me.columnDATEBEG = New Global.System.Data.DataColumn("DATEBEG", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEBEG)
            Me.columnDATEEND = New Global.System.Data.DataColumn("DATEEND", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEEND)
            Me.columnREGION = New Global.System.Data.DataColumn("REGION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' REGION is the only column in this table that carries these naming entries in
            ' ExtendedProperties; they are copied along with the column when the table is cloned.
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
            Me.columnLINE_VER = New Global.System.Data.DataColumn("LINE_VER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINE_VER)
            ' The True argument makes this constraint the primary key on NPP, so Rows.Find can
            ' look rows up by NPP and a second row with the same NPP fails with a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNPP}, True))
            ' NPP is filled in automatically for new rows; with the default seed 0 and step 1,
            ' three rows added to an empty table get 0, 1 and 2.
            Me.columnNPP.AutoIncrement = True
            Me.columnNPP.AllowDBNull = False
            Me.columnNPP.Unique = True
            ' Length limits are checked on assignment: putting the seven-character string
            ' "ABCDEFG" into COD, which is limited to 6, raises an ArgumentException.
            Me.columnUTPROF.MaxLength = 100
            Me.columnCOD.MaxLength = 6
            Me.columnMANY.MaxLength = 8
            Me.columnPLACEOE.MaxLength = 2
            Me.columnTYPEJ.MaxLength = 13
            Me.columnSHEDULE.MaxLength = 13
            ' TEXTRES gets a far larger limit than the other text columns, so long text is
            ' accepted there.
            Me.columnTEXTRES.MaxLength = 536870910
            Me.columnKEEPING.MaxLength = 2
            Me.columnREGION.MaxLength = 2
            Me.columngroup.MaxLength = 100
            Me.columnpgroup.MaxLength = 100
            Me.columnprof.MaxLength = 100
            Me.columnCOD_SPEC.MaxLength = 10
            Me.columnCOD_KVAL.MaxLength = 10
            Me.columnNAME_SUBSP.MaxLength = 255
            Me.columnNAME_KVAL.MaxLength = 255
            ' These table-level entries store the typed class and event names in
            ' ExtendedProperties, which are copied with the table when it is cloned.
            Me.ExtendedProperties.Add("Generator_RowClassName", "resumeRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "resumeRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "resumeRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "resumeDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableresume")
            Me.ExtendedProperties.Add("Generator_UserTableName", "resume")
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; the cast holds because NewRow builds rows through
        ''' NewRowFromBuilder, but the row is not in Rows until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewresumeRow() As resumeRow
            Return CType(Me.NewRow, resumeRow)
        End Function

        ''' <summary>
        ''' The base class builds every row through this override, so each row in the table is a
        ''' resumeRow and the casts in the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New resumeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(resumeRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, so handlers of the untyped RowChanged event see the change
        ''' before resumeRowChanged is raised with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent resumeRowChanged(Me, New resumeRowChangeEvent(CType(e.Row, resumeRow), e.Action))
        End Sub

        ''' <summary>
        ''' The changing notification fires before the change is committed, and an exception thrown
        ''' by a handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent resumeRowChanging(Me, New resumeRowChangeEvent(CType(e.Row, resumeRow), e.Action))
        End Sub

        ''' <summary>
        ''' By this point the row is already deleted, so a handler that reads its current values
        ''' gets an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent resumeRowDeleted(Me, New resumeRowChangeEvent(CType(e.Row, resumeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion is applied, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent resumeRowDeleting(Me, New resumeRowChangeEvent(CType(e.Row, resumeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once and leaves it Detached rather
        ''' than Deleted, so the removal is not kept for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveresumeRow(ByVal row As resumeRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own and, as a
        ''' side effect, makes sure the DataSet's schema is in xs. The returned type lists no
        ''' columns: it accepts XML Schema elements and one diffgram element, and fixes two
        ''' attributes that name the DataSet namespace and this table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DS_TORTEDEX is created only to get its schema and its Namespace.
            Dim ds As DS_TORTEDEX = New DS_TORTEDEX()
            ' Allows zero to unbounded elements from the XML Schema namespace with lax processing,
            ' so inline schema content is validated only where a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Exactly one diffgram element is required, because MinOccurs is 1 and MaxOccurs stays
            ' at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed values pin the namespace attribute to that of a fresh DS_TORTEDEX and the
            ' table type name to resumeDataTable, so readers of the schema can tell which table
            ' class it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "resumeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is added to xs at the end unless xs already holds a schema with the same
            ' target namespace that passes the byte comparison below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory streams so they are compared by content
                ' rather than by object identity.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so each one is written to s2
                    ' in turn and compared with s1.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 makes each candidate start from an empty stream; without
                        ' it, Write would append after the previous candidate's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes; for
                        ' example, if s1 holds 4,000 bytes and the candidate 3,990, the loop moves
                        ' on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step, and each ReadByte advances its position;
                            ' AndAlso stops any read once s1 is exhausted.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding dsSchema, so the same schema is not added to xs a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block runs on every exit, including the early Return inside the
                    ' loop, so both streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs had no schema for that namespace or no candidate matched; this
            ' registers the DataSet schema in the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class IMP_GAZETDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Holds the ID_REC column; this field and the column fields below are set by InitClass at
        ''' construction and reset by InitVars after Clone or deserialization.
        ''' </summary>
        Private columnID_REC As Global.System.Data.DataColumn

        Private columnid As Global.System.Data.DataColumn

        Private columnvac As Global.System.Data.DataColumn

        Private columnrecord_text As Global.System.Data.DataColumn

        Private columngor_tel As Global.System.Data.DataColumn

        Private columnsot_tel As Global.System.Data.DataColumn

        Private columnemail As Global.System.Data.DataColumn

        Private columnrub As Global.System.Data.DataColumn

        Private columnregion As Global.System.Data.DataColumn

        Private columnrecord_type As Global.System.Data.DataColumn

        Private columnpaper As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty IMP_GAZET table with its full schema; BeginInit and EndInit keep the
        ''' table in initialization mode while InitClass adds the columns and the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "IMP_GAZET"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns and binds no
        ''' column fields. CaseSensitive, Locale and Namespace are copied only where the source
        ''' differs from its DataSet, so in other cases this table keeps following the DataSet it
        ''' joins; table.DataSet is read without a check, so the source table must belong to a
        ''' DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two separate CultureInfo objects for the same
            ' culture name count as equal and nothing is copied.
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
        ''' In the serialization path the base constructor restores the columns and rows, so only
        ''' InitVars is needed to point the fields at them; running InitClass here would try to add
        ''' columns that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The column properties return the fields set by InitClass or InitVars, and a property is
        ''' Nothing if InitVars found no column with that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ID_RECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_REC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property vacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvac
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property record_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_text
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property gor_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngor_tel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sot_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsot_tel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrub
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property record_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property paperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaper
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted, so it
        ''' can be larger than the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position; the cast holds because every row is built as IMP_GAZETRow,
        ''' and an index outside 0 to Count - 1 fails in Rows(index).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IMP_GAZETRow
            Get
                Return CType(Me.Rows(index), IMP_GAZETRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised by the four row-event overrides below, each one after the matching
        ''' untyped DataTable event.
        ''' </summary>
        Public Event IMP_GAZETRowChanging As IMP_GAZETRowChangeEventHandler

        Public Event IMP_GAZETRowChanged As IMP_GAZETRowChangeEventHandler

        Public Event IMP_GAZETRowDeleting As IMP_GAZETRowChangeEventHandler

        Public Event IMP_GAZETRowDeleted As IMP_GAZETRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewIMP_GAZETRow; Rows.Add rejects, with an exception, a row that
        ''' already belongs to a table or whose id repeats an existing one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddIMP_GAZETRow(ByVal row As IMP_GAZETRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The first array slot is Nothing, so ID_REC at
        ''' position 0 keeps its auto-number, and the arguments fill positions 1 to 10 in InitClass
        ''' order. For example, two calls on a fresh table give rows with ID_REC 0 and 1. A Nothing
        ''' id leaves the column null, and then, like a repeated id, makes Rows.Add throw so the row
        ''' is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddIMP_GAZETRow( _
                    ByVal id As String, _
                    ByVal vac As String, _
                    ByVal record_text As String, _
                    ByVal gor_tel As String, _
                    ByVal sot_tel As String, _
                    ByVal email As String, _
                    ByVal rub As String, _
                    ByVal _region As String, _
                    ByVal record_type As String, _
                    ByVal paper As String) As IMP_GAZETRow
            Dim rowIMP_GAZETRow As IMP_GAZETRow = CType(Me.NewRow, IMP_GAZETRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id, vac, record_text, gor_tel, sot_tel, email, rub, _region, record_type, paper}
            rowIMP_GAZETRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIMP_GAZETRow)
            Return rowIMP_GAZETRow
        End Function

        ''' <summary>
        ''' Looks a row up by the primary key on id set in InitClass and returns Nothing when no row
        ''' has that id; string matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid(ByVal id As String) As IMP_GAZETRow
            Return CType(Me.Rows.Find(New Object() {id}), IMP_GAZETRow)
        End Function

        ''' <summary>
        ''' Lets For Each iterate the table directly; the items are the entries of Rows, which are
        ''' IMP_GAZETRow objects at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone returns an instance made by CreateInstance that has the schema but no
        ''' rows; InitVars then rebinds the column fields by name so the typed properties point at
        ''' the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IMP_GAZETDataTable = CType(MyBase.Clone, IMP_GAZETDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new table of the same kind, as in Clone, so
        ''' copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IMP_GAZETDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name, using the same names as InitClass; a name missing
        ''' from Columns leaves its field Nothing, so a column renamed in InitClass must also be
        ''' renamed here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID_REC = MyBase.Columns("ID_REC")
            Me.columnid = MyBase.Columns("id")
            Me.columnvac = MyBase.Columns("vac")
            Me.columnrecord_text = MyBase.Columns("record_text")
            Me.columngor_tel = MyBase.Columns("gor_tel")
            Me.columnsot_tel = MyBase.Columns("sot_tel")
            Me.columnemail = MyBase.Columns("email")
            Me.columnrub = MyBase.Columns("rub")
            Me.columnregion = MyBase.Columns("region")
            Me.columnrecord_type = MyBase.Columns("record_type")
            Me.columnpaper = MyBase.Columns("paper")
        End Sub

        ''' <summary>
        ''' Defines the schema: eleven columns in the order that AddIMP_GAZETRow's value array
        ''' depends on, then the primary key on id, auto-numbering on ID_REC and the string length
        ''' limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID_REC = New Global.System.Data.DataColumn("ID_REC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_REC)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnvac = New Global.System.Data.DataColumn("vac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvac)
            Me.columnrecord_text = New Global.System.Data.DataColumn("record_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_text)
            Me.columngor_tel = New Global.System.Data.DataColumn("gor_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngor_tel)
            Me.columnsot_tel = New Global.System.Data.DataColumn("sot_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsot_tel)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnrub = New Global.System.Data.DataColumn("rub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrub)
            Me.columnregion = New Global.System.Data.DataColumn("region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "regionColumn")
            Me.columnregion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnregion")
            Me.columnregion.ExtendedProperties.Add("Generator_UserColumnName", "region")
            MyBase.Columns.Add(Me.columnregion)
            Me.columnrecord_type = New Global.System.Data.DataColumn("record_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_type)
            Me.columnpaper = New Global.System.Data.DataColumn("paper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaper)
            ' True makes id the primary key that FindByid uses, and a duplicate id fails with a
            ' ConstraintException; ID_REC has no uniqueness constraint even though it is
            ' auto-numbered.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            ' With the default seed 0 and step 1, ID_REC counts 0, 1, 2 for new rows; the column
            ' keeps the counter, so a row created and never added still uses up a value.
            Me.columnID_REC.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.Unique = True
            ' Limits are checked on assignment: an id of 101 characters, or a rub value of four
            ' characters such as "ABCD", raises an ArgumentException.
            Me.columnid.MaxLength = 100
            Me.columnvac.MaxLength = 255
            Me.columnrecord_text.MaxLength = 536870910
            Me.columngor_tel.MaxLength = 60
            Me.columnsot_tel.MaxLength = 60
            Me.columnemail.MaxLength = 60
            Me.columnrub.MaxLength = 3
            Me.columnregion.MaxLength = 15
            Me.columnrecord_type.MaxLength = 3
            Me.columnpaper.MaxLength = 3
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that becomes part of the table only once it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewIMP_GAZETRow() As IMP_GAZETRow
            Return CType(Me.NewRow, IMP_GAZETRow)
        End Function

        ''' <summary>
        ''' The base class builds every row through this override, which is why the casts in Item,
        ''' NewIMP_GAZETRow and the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMP_GAZETRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMP_GAZETRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first; the typed event then carries the same row and
        ''' DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IMP_GAZETRowChanged(Me, New IMP_GAZETRowChangeEvent(CType(e.Row, IMP_GAZETRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing notifications come before the change, and an exception from a handler of either
        ''' event stops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IMP_GAZETRowChanging(Me, New IMP_GAZETRowChangeEvent(CType(e.Row, IMP_GAZETRow), e.Action))
        End Sub

        ''' <summary>
        ''' When this runs the row is already deleted, so IMP_GAZETRowDeleted handlers cannot read
        ''' its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IMP_GAZETRowDeleted(Me, New IMP_GAZETRowChangeEvent(CType(e.Row, IMP_GAZETRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion is applied, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IMP_GAZETRowDeleting(Me, New IMP_GAZETRowChangeEvent(CType(e.Row, IMP_GAZETRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once and leaves it Detached rather than Deleted, so the
        ''' removal is not kept for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveIMP_GAZETRow(ByVal row As IMP_GAZETRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
