' Typed DataSet container whose nested typed tables each build a fixed column schema, hand out
' strongly typed rows and re-raise row events in typed form. A new table builds its columns and
' key constraints in InitClass, between BeginInit and EndInit. Clone and the deserialization
' constructor instead rebind the cached column fields by name through InitVars. Rows come from
' NewRow, which reaches NewRowFromBuilder, so every row cast to the typed row class succeeds. The
' shared GetTypedTableSchema methods give XmlSerializer a wrapper type and add the dataset's
' schema to the caller's schema set, skipping the add when a byte-identical schema is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace DalreTroService
    
    Partial Public Class WDS_TORTEDEX
        Inherits DataSet
        
        Partial Public Class kartorgDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Builds the row through NewRow, so NewRowFromBuilder makes it a kartorgRow, fills it
            ''' from ItemArray and attaches it; the caller supplies only the address.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddkartorgRow(ByVal address As String) As kartorgRow
                Dim rowkartorgRow As kartorgRow = CType(Me.NewRow,kartorgRow)
                ' Slot order must match the column order set in InitClass: NPP, then address.
                ' Nothing for NPP lets the auto-increment assign it, so the first row added gets
                ' -1 and the next -2. An address longer than 255 characters is rejected by
                ' MaxLength.
                Dim columnValuesArray() As Object = New Object() {Nothing, address}
                rowkartorgRow.ItemArray = columnValuesArray
                ' Rows.Add checks the NPP unique constraint and raises the changing and changed
                ' events; if it throws, the row stays detached.
                Me.Rows.Add(rowkartorgRow)
                Return rowkartorgRow
            End Function
            
            ''' <summary>
            ''' Looks up by primary key; NPP is that key because InitClass adds its UniqueConstraint
            ''' with isPrimaryKey set to true. Returns Nothing when no row has that NPP.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByNPP(ByVal NPP As Integer) As kartorgRow
                Return CType(Me.Rows.Find(New Object() {NPP}),kartorgRow)
            End Function
            
            ''' <summary>
            ''' Yields the table's DataRow objects; each one can be cast to kartorgRow because every
            ''' row is created by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into an instance made by CreateInstance, but that
            ''' copy's column fields start empty; InitVars fills them so the typed column properties
            ''' work on the clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As kartorgDataTable = CType(MyBase.Clone,kartorgDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets Clone and other base methods produce this subclass instead of a plain
            ''' DataTable, which the CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New kartorgDataTable
            End Function
            
            ''' <summary>
            ''' Rebinds the cached column fields by name on a table whose columns already exist; a
            ''' missing column name leaves its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnNPP = Me.Columns("NPP")
                Me.columnaddress = Me.Columns("address")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and constraints for a newly built table; their order fixes the
            ''' ItemArray layout that AddkartorgRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnNPP = New DataColumn("NPP", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNPP)
                Me.columnaddress = New DataColumn("address", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaddress)
                ' The final true makes NPP the table's primary key, which Rows.Find in FindByNPP
                ' requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnNPP}, true))
                Me.columnNPP.AutoIncrement = true
                ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on, keeping them apart
                ' from any positive NPP values loaded into the table.
                Me.columnNPP.AutoIncrementSeed = -1
                Me.columnNPP.AutoIncrementStep = -1
                ' NPP may never be DBNull, and a duplicate value raises a constraint error when
                ' the row is added or changed.
                Me.columnNPP.AllowDBNull = false
                Me.columnNPP.Unique = true
                Me.columnaddress.MaxLength = 255
            End Sub
            
            ''' <summary>
            ''' Returns a detached row; FindByNPP and enumeration see it only after it is added to
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewkartorgRow() As kartorgRow
                Return CType(Me.NewRow,kartorgRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow; this is the single place where typed rows are created, which is
            ''' why the casts elsewhere are valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New kartorgRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(kartorgRow)
            End Function
            
            ''' <summary>
            ''' The base call raises the untyped RowChanged event first, so typed handlers run after
            ''' untyped ones and see the row already changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent kartorgRowChanged(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed; an exception thrown from a handler of either
            ''' event aborts the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent kartorgRowChanging(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' At this point the row is in the Deleted state, so handlers can read only its
            ''' original values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent kartorgRowDeleted(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect; a handler that throws stops the deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent kartorgRowDeleting(Me, New kartorgRowChangeEvent(CType(e.Row,kartorgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ''' deletion remains in the table's change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemovekartorgRow(ByVal row As kartorgRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProviderAttribute and called during XML serialization.
            ''' Describes the table as a sequence of any XSD elements followed by a diffgram
            ''' element, plus two fixed attributes. It also makes sure the dataset's schema ends up
            ''' in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' First particle: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly, so an inline schema may appear or be absent.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' Second particle: at least one element from the DataSet diffgram namespace, which
                ' carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' A throwaway dataset is created only to read its namespace and schema; its tables
                ' are never used.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "kartorgDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable form of the whole dataset schema; its target namespace decides
                ' whether xs may already hold it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is already registered, each schema under it is compared byte
                ' by byte with dsSchema so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once; s2 is emptied with SetLength(0) before each
                        ' candidate so bytes from a longer earlier candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter; a 1200-byte s1
                            ' against a 1180-byte candidate skips the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first unequal
                                ' byte pair or when s1 is exhausted; the AndAlso keeps ReadByte
                                ' from being called once s1 is at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read to its end, the candidate counts as the same
                                ' schema and the type is returned without adding dsSchema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally runs on every exit, including the early Return inside the
                        ' loop, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; dsSchema is added
                ' and the same wrapper type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class kolvakresDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields cached by InitClass or InitVars and handed out by the matching Column
            ''' properties; each stays Nothing until one of them runs.
            ''' </summary>
            Private columnID_VAKRES As DataColumn
            
            Private columnNPP As DataColumn
            
            Private columnREC_TYPE As DataColumn
            
            Private columnDATE_SVED As DataColumn
            
            Private columnKOLVAK As DataColumn
            
            Private columnKOLRES As DataColumn
            
            Private columnCODPROF As DataColumn
            
            Private columnPROF_NAME As DataColumn
            
            Private columnPRIM As DataColumn
            
            Private columnDATEIZ As DataColumn
            
            Private columnLINE_VER As DataColumn
            
            ''' <summary>
            ''' Names the table and builds its schema between BeginInit and EndInit, the table's
            ''' initialization pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "kolvakres"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings but no columns or rows. CaseSensitive, Locale and
            ''' Namespace are set only when they differ from the source's DataSet, otherwise they
            ''' are inherited; the source table must belong to a DataSet because that DataSet is
            ''' read directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' The base constructor restores columns and rows from serialized data; InitVars must
            ''' follow so the column fields point at those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which lets callers refer to it without a string lookup by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_VAKRESColumn() As DataColumn
                Get
                    Return Me.columnID_VAKRES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NPPColumn() As DataColumn
                Get
                    Return Me.columnNPP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property REC_TYPEColumn() As DataColumn
                Get
                    Return Me.columnREC_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_SVEDColumn() As DataColumn
                Get
                    Return Me.columnDATE_SVED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOLVAKColumn() As DataColumn
                Get
                    Return Me.columnKOLVAK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOLRESColumn() As DataColumn
                Get
                    Return Me.columnKOLRES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CODPROFColumn() As DataColumn
                Get
                    Return Me.columnCODPROF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROF_NAMEColumn() As DataColumn
                Get
                    Return Me.columnPROF_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PRIMColumn() As DataColumn
                Get
                    Return Me.columnPRIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATEIZColumn() As DataColumn
                Get
                    Return Me.columnDATEIZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LINE_VERColumn() As DataColumn
                Get
                    Return Me.columnLINE_VER
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count; Browsable(false) keeps it out of designer property lists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at that position; an index outside 0 to Count-1 throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As kolvakresRow
                Get
                    Return CType(Me.Rows(index),kolvakresRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised from the On overrides below
            ''' after the base events.
            ''' </summary>
            Public Event kolvakresRowChanging As kolvakresRowChangeEventHandler
            
            Public Event kolvakresRowChanged As kolvakresRowChangeEventHandler
            
            Public Event kolvakresRowDeleting As kolvakresRowChangeEventHandler
            
            Public Event kolvakresRowDeleted As kolvakresRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewkolvakresRow on this table; a row already in a table or
            ''' taken from another table is rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddkolvakresRow(ByVal row As kolvakresRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row from field values; ID_VAKRES is not a parameter because
            ''' the auto-increment assigns it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddkolvakresRow(ByVal NPP As Integer, ByVal REC_TYPE As Integer, ByVal DATE_SVED As Date, ByVal KOLVAK As Integer, ByVal KOLRES As Integer, ByVal CODPROF As String, ByVal PROF_NAME As String, ByVal PRIM As String, ByVal DATEIZ As Date, ByVal LINE_VER As Long) As kolvakresRow
                Dim rowkolvakresRow As kolvakresRow = CType(Me.NewRow,kolvakresRow)
                ' Order must match InitClass: ID_VAKRES, NPP, REC_TYPE, DATE_SVED, KOLVAK, KOLRES,
                ' CODPROF, PROF_NAME, PRIM, DATEIZ, LINE_VER. A CODPROF longer than 6 characters
                ' or a PROF_NAME over 255 fails the MaxLength check.
                Dim columnValuesArray() As Object = New Object() {Nothing, NPP, REC_TYPE, DATE_SVED, KOLVAK, KOLRES, CODPROF, PROF_NAME, PRIM, DATEIZ, LINE_VER}
                rowkolvakresRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowkolvakresRow)
                Return rowkolvakresRow
            End Function
            
            ''' <summary>
            ''' Primary-key lookup on ID_VAKRES; returns Nothing when there is no match, including
            ''' for rows not yet added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID_VAKRES(ByVal ID_VAKRES As Integer) As kolvakresRow
                Return CType(Me.Rows.Find(New Object() {ID_VAKRES}),kolvakresRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Same pattern as the other tables: the base clone is built through CreateInstance,
            ''' and InitVars rebinds the eleven column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As kolvakresDataTable = CType(MyBase.Clone,kolvakresDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies the subclass instance the base Clone needs so the cast in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New kolvakresDataTable
            End Function
            
            ''' <summary>
            ''' Rebinds by name, so renaming a column in InitClass without changing the name used
            ''' here leaves that field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID_VAKRES = Me.Columns("ID_VAKRES")
                Me.columnNPP = Me.Columns("NPP")
                Me.columnREC_TYPE = Me.Columns("REC_TYPE")
                Me.columnDATE_SVED = Me.Columns("DATE_SVED")
                Me.columnKOLVAK = Me.Columns("KOLVAK")
                Me.columnKOLRES = Me.Columns("KOLRES")
                Me.columnCODPROF = Me.Columns("CODPROF")
                Me.columnPROF_NAME = Me.Columns("PROF_NAME")
                Me.columnPRIM = Me.Columns("PRIM")
                Me.columnDATEIZ = Me.Columns("DATEIZ")
                Me.columnLINE_VER = Me.Columns("LINE_VER")
            End Sub
            
            ''' <summary>
            ''' Adds eleven columns in the fixed order used by the AddkolvakresRow ItemArray, then
            ''' the key and column limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID_VAKRES = New DataColumn("ID_VAKRES", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_VAKRES)
                Me.columnNPP = New DataColumn("NPP", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNPP)
                Me.columnREC_TYPE = New DataColumn("REC_TYPE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREC_TYPE)
                Me.columnDATE_SVED = New DataColumn("DATE_SVED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_SVED)
                Me.columnKOLVAK = New DataColumn("KOLVAK", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOLVAK)
                Me.columnKOLRES = New DataColumn("KOLRES", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOLRES)
                Me.columnCODPROF = New DataColumn("CODPROF", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCODPROF)
                Me.columnPROF_NAME = New DataColumn("PROF_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROF_NAME)
                Me.columnPRIM = New DataColumn("PRIM", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRIM)
                Me.columnDATEIZ = New DataColumn("DATEIZ", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEIZ)
                Me.columnLINE_VER = New DataColumn("LINE_VER", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLINE_VER)
                ' ID_VAKRES becomes the primary key used by FindByID_VAKRES; new keys count down
                ' from -1.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID_VAKRES}, true))
                Me.columnID_VAKRES.AutoIncrement = true
                Me.columnID_VAKRES.AutoIncrementSeed = -1
                Me.columnID_VAKRES.AutoIncrementStep = -1
                Me.columnID_VAKRES.AllowDBNull = false
                Me.columnID_VAKRES.Unique = true
                ' NPP, REC_TYPE and LINE_VER must be set on every row; the remaining non-key
                ' columns accept DBNull.
                Me.columnNPP.AllowDBNull = false
                Me.columnREC_TYPE.AllowDBNull = false
                Me.columnCODPROF.MaxLength = 6
                Me.columnPROF_NAME.MaxLength = 255
                ' PRIM allows up to 21845 characters, far more than the other text columns.
                Me.columnPRIM.MaxLength = 21845
                Me.columnLINE_VER.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with ID_VAKRES already assigned by the auto-increment; add it
            ''' with AddkolvakresRow(row).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewkolvakresRow() As kolvakresRow
                Return CType(Me.NewRow,kolvakresRow)
            End Function
            
            ''' <summary>
            ''' Every kolvakres row is created here, so the casts to kolvakresRow in the indexer and
            ''' events hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New kolvakresRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports kolvakresRow as the row class to the base table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(kolvakresRow)
            End Function
            
            ''' <summary>
            ''' The base event fires first, then the typed event carries the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent kolvakresRowChanged(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Either event's handler can throw to stop the change before it is committed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent kolvakresRowChanging(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row is already marked Deleted, so only its original values are readable here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent kolvakresRowDeleted(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Handlers run before deletion and may throw to keep the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent kolvakresRowDeleting(Me, New kolvakresRowChangeEvent(CType(e.Row,kolvakresRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Detaches immediately, so the row does not remain as a pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemovekolvakresRow(ByVal row As kolvakresRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema procedure as kartorgDataTable; only the fixed tableTypeName value
            ''' differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This fixed value is the only difference from the other tables' schema types.
                attribute2.FixedValue = "kolvakresDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' An identical schema already present under the namespace ends the method without
                ' adding another copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
                ' Reached when no byte-equal schema was found under the namespace, or the
                ' namespace was absent.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class datesvedDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Names the table datesved and builds its columns between BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "datesved"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, prefix, capacity and any settings that differ from the source's
            ''' DataSet; the source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' After the base restores the serialized schema, InitVars points the column fields at
            ''' the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Cached column lookups for datesved, filled by InitClass or InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FL_SELColumn() As DataColumn
                Get
                    Return Me.columnFL_SEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_SVEDColumn() As DataColumn
                Get
                    Return Me.columnDATE_SVED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOLColumn() As DataColumn
                Get
                    Return Me.columnKOL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property REC_TYPEColumn() As DataColumn
                Get
                    Return Me.columnREC_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the SELBUTTON column cached for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SELBUTTONColumn() As DataColumn
                Get
                    Return Me.columnSELBUTTON
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
