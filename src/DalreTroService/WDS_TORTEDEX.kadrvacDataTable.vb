' Gives typed access to a DataTable named kadrvac that lives inside the WDS_TORTEDEX DataSet.
' Fifty-one private fields cache the table's DataColumn objects, and one read-only property per
' field hands them out. InitVars fills those fields by looking each column up by name, and it must
' run whenever the column set is built or rebuilt, which is why the deserialization constructor
' and Clone both call it. Rows go in through AddkadrvacRow, either as a ready kadrvacRow or as
' fifty values copied by position into a new row. They come back out through the indexer,
' FindByidvacansy or enumeration over Rows.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kadrvacDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column reference for idvacansy, the only value FindByidvacansy searches on and the only
        ''' column AddkadrvacRow never takes a value for. Its slot in the value array is always
        ''' Nothing.
        ''' </summary>
        Private columnidvacansy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field and the ones below stay Nothing until InitVars assigns them. InitVars only
        ''' runs from the serialization constructor and Clone, so after the public constructor they
        ''' depend on InitClass having set them.
        ''' </summary>
        Private columnuid As Global.System.Data.DataColumn
        
        Private columnNPP As Global.System.Data.DataColumn
        
        Private columnunid As Global.System.Data.DataColumn
        
        Private columncodprof As Global.System.Data.DataColumn
        
        Private columnutprof As Global.System.Data.DataColumn
        
        Private columnviddejt As Global.System.Data.DataColumn
        
        Private columngraf As Global.System.Data.DataColumn
        
        Private columndoljnost As Global.System.Data.DataColumn
        
        Private columnplacerab As Global.System.Data.DataColumn
        
        Private columnzan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' In AddkadrvacRow this column and oplatato are both typed Integer. Nothing in this class
        ''' checks how the two values relate to each other.
        ''' </summary>
        Private columnoplatafrom As Global.System.Data.DataColumn
        
        Private columnoplatato As Global.System.Data.DataColumn
        
        Private columnkolvak As Global.System.Data.DataColumn
        
        Private columnobraz As Global.System.Data.DataColumn
        
        Private columnstag As Global.System.Data.DataColumn
        
        Private columnnac As Global.System.Data.DataColumn
        
        Private columnpol As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' As with oplatafrom and oplatato, this column and vozrastto are Integer parameters of
        ''' AddkadrvacRow, and no check here ties one value to the other.
        ''' </summary>
        Private columnvozrastfrom As Global.System.Data.DataColumn
        
        Private columnvozrastto As Global.System.Data.DataColumn
        
        Private columndolg_obyaz As Global.System.Data.DataColumn
        
        Private columndolg_znat As Global.System.Data.DataColumn
        
        Private columntreb_kval As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This column and date_end are Date parameters of AddkadrvacRow, so a caller must always
        ''' supply a concrete date for each. Passing Nothing from Visual Basic gives Date.MinValue,
        ''' not a database null.
        ''' </summary>
        Private columndate_add As Global.System.Data.DataColumn
        
        Private columndate_end As Global.System.Data.DataColumn
        
        Private columnfl_bolashak As Global.System.Data.DataColumn
        
        Private columnoldspec_gr As Global.System.Data.DataColumn
        
        Private columnoldspec_pgr As Global.System.Data.DataColumn
        
        Private columnoldspec_sp As Global.System.Data.DataColumn
        
        Private columnCOD_SPEC As Global.System.Data.DataColumn
        
        Private columnCOD_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_KVAL As Global.System.Data.DataColumn
        
        Private columnNAME_SUBSP As Global.System.Data.DataColumn
        
        Private columnFL_VO As Global.System.Data.DataColumn
        
        Private columnstagspec As Global.System.Data.DataColumn
        
        Private columnnotinquiry As Global.System.Data.DataColumn
        
        Private columnurobr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LINE_VER is typed Long in AddkadrvacRow, unlike the Integer fields around it. Values
        ''' above Integer range therefore reach the row unchanged.
        ''' </summary>
        Private columnLINE_VER As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnDATEIZ As Global.System.Data.DataColumn
        
        Private columnshow_count As Global.System.Data.DataColumn
        
        Private columnpou_name As Global.System.Data.DataColumn
        
        Private columnprof_name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This column, stag_mes and FL_SEL are the other Long-typed values passed to
        ''' AddkadrvacRow.
        ''' </summary>
        Private columnstag_let As Global.System.Data.DataColumn
        
        Private columnstag_mes As Global.System.Data.DataColumn
        
        Private columnFL_SEL As Global.System.Data.DataColumn
        
        Private columndeKVAL As Global.System.Data.DataColumn
        
        Private columndeSPEC As Global.System.Data.DataColumn
        
        Private columnprod_hran As Global.System.Data.DataColumn
        
        Private columnpou_gorod As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last column in the list. AddkadrvacRow puts pou_region in the last slot of its value
        ''' array, so the array length must stay equal to the column count, which is 51.
        ''' </summary>
        Private columnpou_region As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Builds an empty table with a fixed name rather than copying one. The later steps
            ' define its schema.
            MyBase.New
            Me.TableName = "kadrvac"
            ' BeginInit and EndInit bracket InitClass, so the table treats the column setup as one
            ' initialization block instead of a series of separate edits.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over table-level settings from an existing table but no columns or rows. Reading
        ''' table.DataSet means a table that belongs to no DataSet fails here with a
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when the source table differs from its DataSet. When the
            ' two agree, this table keeps following whatever DataSet it later joins instead of
            ' pinning a value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, so two CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when it overrides the DataSet's
            ' value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization path: the base constructor restores the schema and data from info.
        ''' InitVars then binds the cached fields to the restored columns; without that call every
        ''' column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property only returns its cached field, so it reflects the last InitVars or
        ''' InitClass run. It also returns Nothing if the named column was absent when InitVars
        ''' looked it up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idvacansyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidvacansy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codprofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property utprofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnutprof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property viddejtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviddejt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngraf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doljnostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoljnost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placerabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplacerab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oplatafromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoplatafrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oplatatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoplatato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kolvakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolvak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobraz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property polColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vozrastfromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozrastfrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vozrasttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvozrastto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dolg_obyazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolg_obyaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dolg_znatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolg_znat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property treb_kvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntreb_kval
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the DataColumn for date_add. Filtering or sorting code can use its ColumnName and
        ''' DataType instead of hard-coding the string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_end
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fl_bolashakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfl_bolashak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_grColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_gr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_pgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_pgr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oldspec_spColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoldspec_sp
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
        Public ReadOnly Property NAME_KVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_KVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_SUBSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_SUBSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FL_VOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_VO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stagspecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstagspec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notinquiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotinquiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urobrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurobr
            End Get
        End Property
        
        ''' <summary>
        ''' Same lookup as the other column properties. The column's storage type is whatever the
        ''' table schema defines, and AddkadrvacRow converts its Long argument into that type.
        ''' </summary>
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
        Public ReadOnly Property DATEIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEIZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prof_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_name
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
        Public ReadOnly Property FL_SELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL_SEL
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
        Public ReadOnly Property pou_gorodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_gorod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pou_regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpou_region
            End Get
        End Property
        
        ''' <summary>
        ''' Same number as Rows.Count, exposed directly on the table. Browsable(false) keeps it out
        ''' of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) returns the i-th row in Rows order. An index outside 0 to
        ''' Count - 1 throws from the Rows indexer, and a row that is not a kadrvacRow makes the
        ''' CType throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kadrvacRow
            Get
                Return CType(Me.Rows(index),kadrvacRow)
            End Get
        End Property
        
        ''' <summary>
        ''' One event per row change phase: changing, changed, deleting and deleted. All four share
        ''' the kadrvacRowChangeEventHandler delegate, and this class only declares them.
        ''' </summary>
        Public Event kadrvacRowChanging As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowChanged As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowDeleting As kadrvacRowChangeEventHandler
        
        Public Event kadrvacRowDeleted As kadrvacRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkadrvacRow(ByVal row As kadrvacRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from fifty separate values, one per column except idvacansy. The
        ''' parameter order is the column order, so inserting a column in the schema means inserting
        ''' a parameter and an array slot at the same position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkadrvacRow( _
                    ByVal uid As Integer,  _
                    ByVal NPP As Integer,  _
                    ByVal unid As String,  _
                    ByVal codprof As String,  _
                    ByVal utprof As String,  _
                    ByVal viddejt As String,  _
                    ByVal graf As String,  _
                    ByVal doljnost As String,  _
                    ByVal placerab As String,  _
                    ByVal zan As String,  _
                    ByVal oplatafrom As Integer,  _
                    ByVal oplatato As Integer,  _
                    ByVal kolvak As Integer,  _
                    ByVal obraz As String,  _
                    ByVal stag As String,  _
                    ByVal nac As String,  _
                    ByVal pol As Integer,  _
                    ByVal vozrastfrom As Integer,  _
                    ByVal vozrastto As Integer,  _
                    ByVal dolg_obyaz As String,  _
                    ByVal dolg_znat As String,  _
                    ByVal treb_kval As String,  _
                    ByVal date_add As Date,  _
                    ByVal date_end As Date,  _
                    ByVal fl_bolashak As Integer,  _
                    ByVal oldspec_gr As String,  _
                    ByVal oldspec_pgr As String,  _
                    ByVal oldspec_sp As String,  _
                    ByVal COD_SPEC As String,  _
                    ByVal COD_KVAL As String,  _
                    ByVal NAME_KVAL As String,  _
                    ByVal NAME_SUBSP As String,  _
                    ByVal FL_VO As Integer,  _
                    ByVal stagspec As Integer,  _
                    ByVal notinquiry As String,  _
                    ByVal urobr As String,  _
                    ByVal LINE_VER As Long,  _
                    ByVal url As String,  _
                    ByVal DATEIZ As Date,  _
                    ByVal show_count As Integer,  _
                    ByVal pou_name As String,  _
                    ByVal prof_name As String,  _
                    ByVal stag_let As Long,  _
                    ByVal stag_mes As Long,  _
                    ByVal FL_SEL As Long,  _
                    ByVal deKVAL As String,  _
                    ByVal deSPEC As String,  _
                    ByVal prod_hran As String,  _
                    ByVal pou_gorod As String,  _
                    ByVal pou_region As String) As kadrvacRow
            ' NewRow gives a detached row that already carries each column's default value. The
            ' CType succeeds only because this table's rows are created as kadrvacRow instances.
            Dim rowkadrvacRow As kadrvacRow = CType(Me.NewRow,kadrvacRow)
            ' Values are placed by position, not by name. Slot 0 is Nothing for idvacansy, slot 1
            ' is uid, slot 11 is oplatafrom, and slot 50 is pou_region, which gives 51 entries for
            ' 51 columns. A Nothing entry means no value is given, so idvacansy keeps what NewRow
            ' put there.
            Dim columnValuesArray() As Object = New Object() {Nothing, uid, NPP, unid, codprof, utprof, viddejt, graf, doljnost, placerab, zan, oplatafrom, oplatato, kolvak, obraz, stag, nac, pol, vozrastfrom, vozrastto, dolg_obyaz, dolg_znat, treb_kval, date_add, date_end, fl_bolashak, oldspec_gr, oldspec_pgr, oldspec_sp, COD_SPEC, COD_KVAL, NAME_KVAL, NAME_SUBSP, FL_VO, stagspec, notinquiry, urobr, LINE_VER, url, DATEIZ, show_count, pou_name, prof_name, stag_let, stag_mes, FL_SEL, deKVAL, deSPEC, prod_hran, pou_gorod, pou_region}
            ' Each value is converted to its column's type on assignment. A value that cannot be
            ' stored throws ArgumentException here, before the row is added, so the table stays
            ' unchanged.
            rowkadrvacRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so key and constraint checks see the
            ' complete row.
            Me.Rows.Add(rowkadrvacRow)
            ' The added row is returned so the caller can read values it did not pass in, such as
            ' idvacansy.
            Return rowkadrvacRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidvacansy(ByVal idvacansy As Integer) As kadrvacRow
            ' Searches by primary key through Rows.Find, so the table must have a primary key or
            ' MissingPrimaryKeyException is thrown. The one-element key array means the key is
            ' expected to be the single idvacansy column. For example, FindByidvacansy(7) returns
            ' the row whose key is 7, or Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {idvacansy}),kadrvacRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows in collection order and yields each item as Object. A For Each over
            ' the table therefore needs a cast to kadrvacRow to reach typed members.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, building the new table through
            ' CreateInstance. InitVars then re-reads the column references from the clone's own
            ' Columns collection, so its properties point at the clone's columns.
            Dim cln As kadrvacDataTable = CType(MyBase.Clone,kadrvacDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table of the same kind, as in
            ' Clone. Returning kadrvacDataTable keeps the copy typed, so the CType in Clone
            ' succeeds.
            Return New kadrvacDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. Columns(name) returns Nothing for a name that is not
            ' present instead of throwing, so a renamed or missing column shows up later as a
            ' Nothing property, not as an error here.
            Me.columnidvacansy = MyBase.Columns("idvacansy")
            Me.columnuid = MyBase.Columns("uid")
            Me.columnNPP = MyBase.Columns("NPP")
            Me.columnunid = MyBase.Columns("unid")
            Me.columncodprof = MyBase.Columns("codprof")
            Me.columnutprof = MyBase.Columns("utprof")
            Me.columnviddejt = MyBase.Columns("viddejt")
            Me.columngraf = MyBase.Columns("graf")
            Me.columndoljnost = MyBase.Columns("doljnost")
            Me.columnplacerab = MyBase.Columns("placerab")
            Me.columnzan = MyBase.Columns("zan")
            Me.columnoplatafrom = MyBase.Columns("oplatafrom")
            Me.columnoplatato = MyBase.Columns("oplatato")
            Me.columnkolvak = MyBase.Columns("kolvak")
            Me.columnobraz = MyBase.Columns("obraz")
            Me.columnstag = MyBase.Columns("stag")
            Me.columnnac = MyBase.Columns("nac")
            Me.columnpol = MyBase.Columns("pol")
            Me.columnvozrastfrom = MyBase.Columns("vozrastfrom")
            Me.columnvozrastto = MyBase.Columns("vozrastto")
            Me.columndolg_obyaz = MyBase.Columns("dolg_obyaz")
            Me.columndolg_znat = MyBase.Columns("dolg_znat")
            Me.columntreb_kval = MyBase.Columns("treb_kval")
            Me.columndate_add = MyBase.Columns("date_add")
            Me.columndate_end = MyBase.Columns("date_end")
            Me.columnfl_bolashak = MyBase.Columns("fl_bolashak")
            Me.columnoldspec_gr = MyBase.Columns("oldspec_gr")
            Me.columnoldspec_pgr = MyBase.Columns("oldspec_pgr")
            Me.columnoldspec_sp = MyBase.Columns("oldspec_sp")
            Me.columnCOD_SPEC = MyBase.Columns("COD_SPEC")
            Me.columnCOD_KVAL = MyBase.Columns("COD_KVAL")
            Me.columnNAME_KVAL = MyBase.Columns("NAME_KVAL")
            Me.columnNAME_SUBSP = MyBase.Columns("NAME_SUBSP")
            Me.columnFL_VO = MyBase.Columns("FL_VO")
            Me.columnstagspec = MyBase.Columns("stagspec")
            Me.columnnotinquiry = MyBase.Columns("notinquiry")
            Me.columnurobr = MyBase.Columns("urobr")
            Me.columnLINE_VER = MyBase.Columns("LINE_VER")
            Me.columnurl = MyBase.Columns("url")
            Me.columnDATEIZ = MyBase.Columns("DATEIZ")
            Me.columnshow_count = MyBase.Columns("show_count")
            Me.columnpou_name = MyBase.Columns("pou_name")
            Me.columnprof_name = MyBase.Columns("prof_name")
            Me.columnstag_let = MyBase.Columns("stag_let")
            Me.columnstag_mes = MyBase.Columns("stag_mes")
            Me.columnFL_SEL = MyBase.Columns("FL_SEL")
            Me.columndeKVAL = MyBase.Columns("deKVAL")
            Me.columndeSPEC = MyBase.Columns("deSPEC")
            Me.columnprod_hran = MyBase.Columns("prod_hran")
            Me.columnpou_gorod = MyBase.Columns("pou_gorod")
            Me.columnpou_region = MyBase.Columns("pou_region")
        End Sub
        
    End Class
    
End Class
End Namespace
