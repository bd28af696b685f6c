' Defines typed tables inside the WDS_TORTEDEX DataSet. archiv_resDataTable builds its columns and
' NPP primary key in InitClass, and rebinds its column fields by name in InitVars after cloning.
' It wraps the base DataTable with typed add, find, remove, enumeration and row-event members.
' Every row is created through NewRow and NewRowFromBuilder, so casts to archiv_resRow hold, and
' each typed event fires after the base class's untyped one. GetTypedTableSchema describes the
' table for XML serialization and registers the DataSet schema in the caller's schema set.
' modresregDataTable keeps its column objects in private fields that its constructors set up and
' read-only properties return.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    Partial Public Class WDS_TORTEDEX
        Inherits System.Data.DataSet
        
        Partial Public Class archiv_resDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handlers run, carrying the changed row
            ''' already cast to archiv_resRow together with the DataRowAction.
            ''' </summary>
            Public Event archiv_resRowChanged As archiv_resRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers still see
            ''' its current values.
            ''' </summary>
            Public Event archiv_resRowDeleting As archiv_resRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state; reading current
            ''' values of such a row throws, so handlers must ask for the Original version.
            ''' </summary>
            Public Event archiv_resRowDeleted As archiv_resRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by this table (usually through Newarchiv_resRow). Rows.Add throws
            ''' if the row already belongs to a table, if its NPP duplicates an existing one, or if
            ''' a non-null column such as FIO is left empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub Addarchiv_resRow(ByVal row As archiv_resRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it. Parameters follow the
            ''' column order that InitClass creates, because they are copied positionally into
            ''' ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function Addarchiv_resRow( _
                        ByVal NPP As Integer,  _
                        ByVal CODREG As Integer,  _
                        ByVal UTPROF As String,  _
                        ByVal COD As String,  _
                        ByVal MANY As String,  _
                        ByVal PLACEOE As String,  _
                        ByVal TYPEJ As String,  _
                        ByVal SHEDULE As String,  _
                        ByVal STAG As Integer,  _
                        ByVal TEXTRES As String,  _
                        ByVal KEEPING As String,  _
                        ByVal DATEIZ As Date,  _
                        ByVal DATEBEG As Date,  _
                        ByVal DATEEND As Date,  _
                        ByVal _REGION As String,  _
                        ByVal group As String,  _
                        ByVal pgroup As String,  _
                        ByVal prof As String,  _
                        ByVal uid As Integer,  _
                        ByVal COD_SPEC As String,  _
                        ByVal COD_KVAL As String,  _
                        ByVal NAME_SUBSP As String,  _
                        ByVal NAME_KVAL As String,  _
                        ByVal FL_VO As Integer,  _
                        ByVal LINE_VER As Long,  _
                        ByVal url As String,  _
                        ByVal kolres As Integer,  _
                        ByVal show_count As Integer,  _
                        ByVal prof_name As String,  _
                        ByVal FL_SEL As Long,  _
                        ByVal stag_let As Long,  _
                        ByVal stag_mes As Long,  _
                        ByVal deKVAL As String,  _
                        ByVal deSPEC As String,  _
                        ByVal prod_hran As String,  _
                        ByVal FIO As String,  _
                        ByVal modresreg_gorod As String,  _
                        ByVal modresreg_region As String) As archiv_resRow
                ' NewRow goes through NewRowFromBuilder, so the object really is an archiv_resRow
                ' and this cast cannot fail.
                Dim rowarchiv_resRow As archiv_resRow = CType(Me.NewRow,archiv_resRow)
                ' Array positions must match the column order set in InitClass. For example, index
                ' 0 goes to NPP, index 14 (_REGION) goes to REGION and index 37 goes to
                ' modresreg_region. Reordering either list silently puts values into the wrong
                ' columns or makes the ItemArray assignment throw on a type mismatch.
                Dim columnValuesArray() As Object = New Object() {NPP, CODREG, UTPROF, COD, MANY, PLACEOE, TYPEJ, SHEDULE, STAG, TEXTRES, KEEPING, DATEIZ, DATEBEG, DATEEND, _REGION, group, pgroup, prof, uid, COD_SPEC, COD_KVAL, NAME_SUBSP, NAME_KVAL, FL_VO, LINE_VER, url, kolres, show_count, prof_name, FL_SEL, stag_let, stag_mes, deKVAL, deSPEC, prod_hran, FIO, modresreg_gorod, modresreg_region}
                ' ItemArray converts each value to its column type and enforces MaxLength. A
                ' string longer than its limit, such as a COD of seven characters against a limit
                ' of 6, throws here, before the row reaches the table.
                rowarchiv_resRow.ItemArray = columnValuesArray
                ' The add is where the NPP uniqueness and the non-null rules are checked. A
                ' failure here leaves the detached row unused and the table unchanged.
                Me.Rows.Add(rowarchiv_resRow)
                Return rowarchiv_resRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the primary key that InitClass declares on NPP; without that
            ''' key Rows.Find would throw MissingPrimaryKeyException. For example, FindByNPP(5)
            ''' returns the row whose NPP is 5, or Nothing when no row has that value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByNPP(ByVal NPP As Integer) As archiv_resRow
                Return CType(Me.Rows.Find(New Object() {NPP}),archiv_resRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the Rows collection directly, so items come back as Object and need a
            ''' cast to archiv_resRow. Rows marked Deleted but not yet accepted are still in the
            ''' sequence.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ''' which makes the CType safe.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As archiv_resDataTable = CType(MyBase.Clone,archiv_resDataTable)
                ' Re-points every typed column field at the clone's own columns, found by name.
                ' Without this the clone's fields would not refer to its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same type (Clone,
            ''' Copy), so those results are archiv_resDataTable and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New archiv_resDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields to columns that already exist, looking each one up by its
            ''' exact name. A missing name yields Nothing for that field rather than an error, so
            ''' these strings must stay identical to the names used in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
                ' The column is named REGION even though the Addarchiv_resRow parameter is
                ' _REGION; only this name string ties them together.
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
                Me.columnshow_count = MyBase.Columns("show_count")
                Me.columnprof_name = MyBase.Columns("prof_name")
                Me.columnFL_SEL = MyBase.Columns("FL_SEL")
                Me.columnstag_let = MyBase.Columns("stag_let")
                Me.columnstag_mes = MyBase.Columns("stag_mes")
                Me.columndeKVAL = MyBase.Columns("deKVAL")
                Me.columndeSPEC = MyBase.Columns("deSPEC")
                Me.columnprod_hran = MyBase.Columns("prod_hran")
                Me.columnFIO = MyBase.Columns("FIO")
                Me.columnmodresreg_gorod = MyBase.Columns("modresreg_gorod")
                Me.columnmodresreg_region = MyBase.Columns("modresreg_region")
            End Sub
            
            ''' <summary>
            ''' Creates every column once, in the order that fixes ItemArray positions, then applies
            ''' the key, null rules, defaults and length limits. Unlike InitVars it builds new
            ''' DataColumn objects, so it runs only on a table that has no columns yet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' Columns use MappingType.Element, so each value is written as a child element,
                ' not an attribute, when the table is serialized to XML.
                Me.columnNPP = New System.Data.DataColumn("NPP", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNPP)
                Me.columnCODREG = New System.Data.DataColumn("CODREG", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCODREG)
                Me.columnUTPROF = New System.Data.DataColumn("UTPROF", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTPROF)
                Me.columnCOD = New System.Data.DataColumn("COD", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOD)
                Me.columnMANY = New System.Data.DataColumn("MANY", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMANY)
                Me.columnPLACEOE = New System.Data.DataColumn("PLACEOE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLACEOE)
                Me.columnTYPEJ = New System.Data.DataColumn("TYPEJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTYPEJ)
                Me.columnSHEDULE = New System.Data.DataColumn("SHEDULE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHEDULE)
                Me.columnSTAG = New System.Data.DataColumn("STAG", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTAG)
                Me.columnTEXTRES = New System.Data.DataColumn("TEXTRES", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXTRES)
                Me.columnKEEPING = New System.Data.DataColumn("KEEPING", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKEEPING)
                Me.columnDATEIZ = New System.Data.DataColumn("DATEIZ", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEIZ)
                Me.columnDATEBEG = New System.Data.DataColumn("DATEBEG", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEBEG)
                Me.columnDATEEND = New System.Data.DataColumn("DATEEND", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATEEND)
                Me.columnREGION = New System.Data.DataColumn("REGION", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' These extended properties store the accessor and field names for REGION. They
                ' are kept on the column and are written out with the schema.
                Me.columnREGION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "REGIONColumn")
                Me.columnREGION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnREGION")
                Me.columnREGION.ExtendedProperties.Add("Generator_UserColumnName", "REGION")
                MyBase.Columns.Add(Me.columnREGION)
                Me.columngroup = New System.Data.DataColumn("group", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngroup)
                Me.columnpgroup = New System.Data.DataColumn("pgroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpgroup)
                Me.columnprof = New System.Data.DataColumn("prof", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnprof)
                Me.columnuid = New System.Data.DataColumn("uid", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuid)
                Me.columnCOD_SPEC = New System.Data.DataColumn("COD_SPEC", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOD_SPEC)
                Me.columnCOD_KVAL = New System.Data.DataColumn("COD_KVAL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOD_KVAL)
                Me.columnNAME_SUBSP = New System.Data.DataColumn("NAME_SUBSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_SUBSP)
                Me.columnNAME_KVAL = New System.Data.DataColumn("NAME_KVAL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_KVAL)
                Me.columnFL_VO = New System.Data.DataColumn("FL_VO", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFL_VO)
                Me.columnLINE_VER = New System.Data.DataColumn("LINE_VER", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLINE_VER)
                Me.columnurl = New System.Data.DataColumn("url", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnurl)
                Me.columnkolres = New System.Data.DataColumn("kolres", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnkolres)
                Me.columnshow_count = New System.Data.DataColumn("show_count", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnshow_count)
                Me.columnprof_name = New System.Data.DataColumn("prof_name", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnprof_name)
                Me.columnFL_SEL = New System.Data.DataColumn("FL_SEL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFL_SEL)
                Me.columnstag_let = New System.Data.DataColumn("stag_let", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstag_let)
                Me.columnstag_mes = New System.Data.DataColumn("stag_mes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstag_mes)
                Me.columndeKVAL = New System.Data.DataColumn("deKVAL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndeKVAL)
                Me.columndeSPEC = New System.Data.DataColumn("deSPEC", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndeSPEC)
                Me.columnprod_hran = New System.Data.DataColumn("prod_hran", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnprod_hran)
                Me.columnFIO = New System.Data.DataColumn("FIO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIO)
                Me.columnmodresreg_gorod = New System.Data.DataColumn("modresreg_gorod", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmodresreg_gorod)
                Me.columnmodresreg_region = New System.Data.DataColumn("modresreg_region", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmodresreg_region)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which FindByNPP and Rows.Find depend on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnNPP}, true))
                ' NPP may not be null and must be unique, so every added row needs a distinct NPP.
                Me.columnNPP.AllowDBNull = false
                Me.columnNPP.Unique = true
                ' MaxLength limits apply to string columns only. Assigning a longer value throws
                ' rather than truncating.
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
                ' FL_VO defaults to 0 only for rows from Newarchiv_resRow that never set it; the
                ' many-parameter Addarchiv_resRow always supplies its own value.
                Me.columnFL_VO.DefaultValue = CType(0,Integer)
                Me.columnurl.MaxLength = 21845
                ' prof_name, deKVAL, deSPEC and FIO disallow nulls and have no default, so a row
                ' started with Newarchiv_resRow must have them set before it is added.
                Me.columnprof_name.AllowDBNull = false
                Me.columnprof_name.MaxLength = 144
                ' FL_SEL disallows nulls but defaults to 0 as a Long, so a new row satisfies the
                ' rule without being set.
                Me.columnFL_SEL.AllowDBNull = false
                Me.columnFL_SEL.DefaultValue = CType(0,Long)
                Me.columndeKVAL.AllowDBNull = false
                Me.columndeKVAL.MaxLength = 522
                Me.columndeSPEC.AllowDBNull = false
                Me.columndeSPEC.MaxLength = 267
                Me.columnprod_hran.MaxLength = 10
                Me.columnFIO.AllowDBNull = false
                Me.columnFIO.MaxLength = 162
                Me.columnmodresreg_gorod.MaxLength = 5
                Me.columnmodresreg_region.MaxLength = 5
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that carries the column defaults. It is not part of the
            ''' table until it is passed to Addarchiv_resRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Newarchiv_resRow() As archiv_resRow
                Return CType(Me.NewRow,archiv_resRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every new row, which is why NewRow always yields
            ''' archiv_resRow objects here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New archiv_resRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use, for example when it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(archiv_resRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so generic RowChanged handlers always run before the typed
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the event's hidden backing field, so that no event-argument object is
                ' built when nobody listens.
                If (Not (Me.archiv_resRowChangedEvent) Is Nothing) Then
                    ' Wraps the same row and action in the typed argument type. The cast holds
                    ' because all rows of this table are archiv_resRow.
                    RaiseEvent archiv_resRowChanged(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed to the row. An exception from a handler of the
            ''' base or typed event stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.archiv_resRowChangingEvent) Is Nothing) Then
                    RaiseEvent archiv_resRowChanging(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged: base handlers first, then the typed event only if it
            ''' has subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.archiv_resRowDeletedEvent) Is Nothing) Then
                    RaiseEvent archiv_resRowDeleted(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion. Throwing from a handler here aborts the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.archiv_resRowDeletingEvent) Is Nothing) Then
                    RaiseEvent archiv_resRowDeleting(Me, New archiv_resRowChangeEvent(CType(e.Row,archiv_resRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row
            ''' remains for a later data adapter update to send to the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub Removearchiv_resRow(ByVal row As archiv_resRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table, consumed through
            ''' XmlSchemaProvider-style lookup. It returns a complex type that allows any schema
            ''' content plus a diffgram, and makes sure the DataSet's full schema is in the supplied
            ''' set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is built only to read its Namespace and serializable
                ' schema.
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX()
                ' The first wildcard allows zero or more inline schema elements, validated laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element. MaxOccurs is not
                ' set, so it allows at most one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a reader can match the data to this
                ' DataSet's namespace and to the archiv_resDataTable type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "archiv_resDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is added below unless a byte-identical copy with the same target
                ' namespace is already in the set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema; s2 is reused for each candidate
                    ' already in the set.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas sharing the DataSet's target namespace are candidates.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes of an earlier, longer
                            ' candidate from mixing into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first because schemas of different sizes
                            ' cannot be identical, which skips the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while bytes match. For two 10-byte streams
                                ' that first differ at byte 4, the loop stops with Position 5,
                                ' which is not 10, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding a duplicate schema, and Finally still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally runs on every exit, including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for this namespace or no candidate matched
                ' byte for byte. In the second case the set then holds more than one schema for
                ' that namespace.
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
        Partial Public Class modresregDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each private field holds one DataColumn of the modresreg table and is returned
            ''' unchanged by the matching read-only property below.
            ''' </summary>
            Private columnNPP As System.Data.DataColumn
            
            Private columnFAM As System.Data.DataColumn
            
            Private columnIM As System.Data.DataColumn
            
            Private columnOT As System.Data.DataColumn
            
            Private columnPOL As System.Data.DataColumn
            
            Private columnDATERG As System.Data.DataColumn
            
            Private columnREGION As System.Data.DataColumn
            
            Private columnGOROD As System.Data.DataColumn
            
            Private columnADDRESS As System.Data.DataColumn
            
            Private columnTEL As System.Data.DataColumn
            
            Private columnMOBIL As System.Data.DataColumn
            
            Private columnEMAIL As System.Data.DataColumn
            
            Private columnFAX As System.Data.DataColumn
            
            Private columnEDUCAT As System.Data.DataColumn
            
            Private columnUCHSTEP As System.Data.DataColumn
            
            Private columnPRIVATE As System.Data.DataColumn
            
            Private columnHABITSOFW As System.Data.DataColumn
            
            Private columnDOCUMENT As System.Data.DataColumn
            
            Private columnLOGIN As System.Data.DataColumn
            
            Private columnPASSWD As System.Data.DataColumn
            
            Private columnDATEIZ As System.Data.DataColumn
            
            Private columnDATEBEG As System.Data.DataColumn
            
            Private columnuid As System.Data.DataColumn
            
            Private columnCOD_SPEC As System.Data.DataColumn
            
            Private columnCOD_KVAL As System.Data.DataColumn
            
            Private columnNAME_KVAL As System.Data.DataColumn
            
            Private columnNAME_SUBSP As System.Data.DataColumn
            
            Private columnFL_VO As System.Data.DataColumn
            
            Private columnicq As System.Data.DataColumn
            
            Private columnagent As System.Data.DataColumn
            
            Private columnskype As System.Data.DataColumn
            
            Private columnLINE_VER As System.Data.DataColumn
            
            Private columnurl As System.Data.DataColumn
            
            Private columnnamepol As System.Data.DataColumn
            
            Private columnnamekr As System.Data.DataColumn
            
            Private columnuchet_npp As System.Data.DataColumn
            
            Private columndescript As System.Data.DataColumn
            
            Private columnadrwww As System.Data.DataColumn
            
            Private columnavatar As System.Data.DataColumn
            
            Private columnistochnpp As System.Data.DataColumn
            
            Private columnfl_show_sex_age As System.Data.DataColumn
            
            Private columnFL_SEL As System.Data.DataColumn
            
            Private columndeKVAL As System.Data.DataColumn
            
            Private columndeSPEC As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty modresreg table with its full column set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass, so the table is already called modresreg while
                ' its columns are being set up.
                Me.TableName = "modresreg"
                ' BeginInit and EndInit bracket the setup as one initialization batch, which the
                ' table finishes at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table and adds no columns itself.
            ''' The source table must belong to a DataSet, because its DataSet properties are read
            ''' without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet. Otherwise the new table keeps following whatever DataSet
                ' it later joins. For example, a table with en-US inside a de-DE DataSet gets
                ' en-US here, while a table matching its DataSet gets nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture-name strings, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since the DataSet has
                ' nothing to inherit them from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base class restores the columns and rows from the
            ''' serialized data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The restored columns are new objects, so the typed fields must be looked up
                ' again by name before any property is used.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column properties let callers index rows, build expressions or set constraints
            ''' without repeating name strings. They return whatever the field holds, with no
            ''' lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NPPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNPP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property POLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPOL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATERGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATERG
                End Get
            End Property
            
            ''' <summary>
            ''' REGION has the same name as the archiv_res column but belongs to this table; the two
            ''' are separate DataColumn objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property REGIONColumn() As System.Data.DataColumn
                Get
                    Return Me.columnREGION
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property GORODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGOROD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ADDRESSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnADDRESS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TELColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOBILColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMOBIL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property EMAILColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEMAIL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFAX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property EDUCATColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEDUCAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property UCHSTEPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUCHSTEP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PRIVATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPRIVATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property HABITSOFWColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHABITSOFW
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOCUMENTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDOCUMENT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LOGINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLOGIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PASSWDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPASSWD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATEIZColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATEIZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATEBEGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATEBEG
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the uid column object, not a value. Row values are read through a row
            ''' indexed by this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property uidColumn() As System.Data.DataColumn
                Get
                    Return Me.columnuid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property COD_SPECColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCOD_SPEC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property COD_KVALColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCOD_KVAL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAME_KVALColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAME_KVAL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAME_SUBSPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAME_SUBSP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FL_VOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFL_VO
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column properties, this is read-only: the column can be configured
            ''' through the returned object, but the field itself cannot be replaced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property icqColumn() As System.Data.DataColumn
                Get
                    Return Me.columnicq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property agentColumn() As System.Data.DataColumn
                Get
                    Return Me.columnagent
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
