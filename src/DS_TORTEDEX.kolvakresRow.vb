' Gives typed access to rows of three tables in the DS_TORTEDEX dataset. kadrvac rows get only a
' null test and a null setter per column. kolvakres rows get typed properties plus those null
' pairs, and uchet_info rows get typed properties. Every member indexes the underlying DataRow
' through column objects from a table reference cached when the row is built, so reads and writes
' use the row's current version and its change tracking. Getters convert the stored object with
' CType, and most of them turn the InvalidCastException that DBNull causes into a
' StrongTypingException. Callers should therefore test Is…Null before reading, and use Set…Null to
' clear a column, since the Integer and Date setters cannot carry a null.
Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet

    Partial Public Class kadrvacRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Storing Convert.DBNull through the DataRow indexer runs the column's own checks, so a
        ''' column whose AllowDBNull is False rejects the write with an exception. On an attached
        ''' row in the Unchanged state, a successful write moves RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetviddejtNull()
            Me(Me.tablekadrvac.viddejtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DataRow.IsNull with a column reads the current version of the row and returns True
        ''' exactly when DBNull is stored there, which is what SetgrafNull writes. On a deleted row
        ''' it throws instead of answering, because that row has no current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgrafNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.grafColumn)
        End Function

        ''' <summary>
        ''' Only the graf column is touched; every other column of the row keeps its value, so
        ''' clearing several columns takes one Set…Null call for each.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgrafNull()
            Me(Me.tablekadrvac.grafColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The test and the setter below use the same doljnostColumn object, so a value cleared by
        ''' SetdoljnostNull is seen by IsdoljnostNull on the same row at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdoljnostNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.doljnostColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull raises the table's ColumnChanging and ColumnChanged events like any other
        ''' assignment, so handlers on those events also see null-clearing writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdoljnostNull()
            Me(Me.tablekadrvac.doljnostColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsplacerabNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.placerabColumn)
        End Function

        ''' <summary>
        ''' Clearing placerab does not remove the row or change other fields; the row stays in its
        ''' table with this one cell set to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetplacerabNull()
            Me(Me.tablekadrvac.placerabColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IszanNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.zanColumn)
        End Function

        ''' <summary>
        ''' The null write goes into the current version only; the original version keeps its old
        ''' value until AcceptChanges, and RejectChanges would restore it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetzanNull()
            Me(Me.tablekadrvac.zanColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' oplatafrom and oplatato each have their own pair, and no code here links them: clearing
        ''' one leaves the other as it was, and nothing checks one against the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsoplatafromNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oplatafromColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetoplatafromNull()
            Me(Me.tablekadrvac.oplatafromColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsoplatatoNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oplatatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetoplatatoNull()
            Me(Me.tablekadrvac.oplatatoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Calling SetkolvakNull when the cell already holds DBNull stores DBNull again; the result
        ''' is the same, but the change events still fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IskolvakNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.kolvakColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetkolvakNull()
            Me(Me.tablekadrvac.kolvakColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsobrazNull returns False for any stored non-null value, including an empty string or
        ''' zero, because only DBNull counts as null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsobrazNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.obrazColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetobrazNull()
            Me(Me.tablekadrvac.obrazColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstagNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstagNull()
            Me(Me.tablekadrvac.stagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnacNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.nacColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnacNull()
            Me(Me.tablekadrvac.nacColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspolNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.polColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpolNull()
            Me(Me.tablekadrvac.polColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' vozrastfrom and vozrastto are tested and cleared one at a time, like the oplata pair;
        ''' keeping them consistent is left to the calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvozrastfromNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.vozrastfromColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvozrastfromNull()
            Me(Me.tablekadrvac.vozrastfromColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvozrasttoNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.vozrasttoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvozrasttoNull()
            Me(Me.tablekadrvac.vozrasttoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The names with underscores, such as dolg_obyaz, are used as they stand; each name picks
        ''' its own column object on the kadrvac table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdolg_obyazNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.dolg_obyazColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdolg_obyazNull()
            Me(Me.tablekadrvac.dolg_obyazColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdolg_znatNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.dolg_znatColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdolg_znatNull()
            Me(Me.tablekadrvac.dolg_znatColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istreb_kvalNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.treb_kvalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settreb_kvalNull()
            Me(Me.tablekadrvac.treb_kvalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' date_add and date_end are independent cells: Setdate_endNull leaves date_add intact, and
        ''' Isdate_addNull ignores date_end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_addNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.date_addColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_addNull()
            Me(Me.tablekadrvac.date_addColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_endNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.date_endColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_endNull()
            Me(Me.tablekadrvac.date_endColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isfl_bolashakNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.fl_bolashakColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setfl_bolashakNull()
            Me(Me.tablekadrvac.fl_bolashakColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The oldspec_gr, oldspec_pgr and oldspec_sp pairs follow the same pattern, each reading
        ''' and writing only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isoldspec_grNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_grColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setoldspec_grNull()
            Me(Me.tablekadrvac.oldspec_grColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isoldspec_pgrNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_pgrColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setoldspec_pgrNull()
            Me(Me.tablekadrvac.oldspec_pgrColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isoldspec_spNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_spColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setoldspec_spNull()
            Me(Me.tablekadrvac.oldspec_spColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The upper-case names such as COD_SPEC, COD_KVAL and NAME_KVAL are kept as they stand;
        ''' what the pair accesses depends only on the column object the name selects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.COD_SPECColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_SPECNull()
            Me(Me.tablekadrvac.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.COD_KVALColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_KVALNull()
            Me(Me.tablekadrvac.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NAME_KVALColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNAME_KVALNull()
            Me(Me.tablekadrvac.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NAME_SUBSPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tablekadrvac.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A DBNull in FL_VO is a third state apart from any stored value, and IsFL_VONull is the
        ''' way to tell it from a stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.FL_VOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFL_VONull()
            Me(Me.tablekadrvac.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstagspecNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stagspecColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstagspecNull()
            Me(Me.tablekadrvac.stagspecColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnotinquiryNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.notinquiryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnotinquiryNull()
            Me(Me.tablekadrvac.notinquiryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsurobrNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.urobrColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeturobrNull()
            Me(Me.tablekadrvac.urobrColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This IsNPPNull checks the NPP column of the kadrvac table only; kolvakresRow and
        ''' uchet_infoRow have NPP columns of their own on other tables, so the checks never affect
        ''' each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NPPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNPPNull()
            Me(Me.tablekadrvac.NPPColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' LINE_VER ends the kadrvac pairs; like all the others it works on the current version
        ''' through the cached kadrvac table reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.LINE_VERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLINE_VERNull()
            Me(Me.tablekadrvac.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class kolvakresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set once in the constructor and only read afterwards; every property and null helper of
        ''' this row takes its column objects from it, which avoids casting Me.Table on each access.
        ''' </summary>
        Private tablekolvakres As kolvakresDataTable

        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot build a row; rows come
        ''' into being through a DataRowBuilder supplied by the table's row-creation path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType fails with an InvalidCastException if the row's table is not a
            ' kolvakresDataTable, so a kolvakresRow only works inside that table type.
            Me.tablekolvakres = CType(Me.Table, kolvakresDataTable)
        End Sub

        ''' <summary>
        ''' This getter has no Try block: if ID_VAKRES holds DBNull, the InvalidCastException from
        ''' CType reaches the caller directly rather than as a StrongTypingException, and no
        ''' IsID_VAKRESNull helper exists on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID_VAKRES() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.ID_VAKRESColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablekolvakres.ID_VAKRESColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For NPP the cast runs inside Try. Stored 7 returns 7. After SetNPPNull the cast of
        ''' DBNull throws InvalidCastException, which is rethrown as StrongTypingException naming
        ''' column and table, with the original kept as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NPP() As Integer
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.NPPColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPP' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Because the setter takes an Integer, it can never store DBNull; to clear the
                ' column a caller must use SetNPPNull.
                Me(Me.tablekolvakres.NPPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' REC_TYPE uses the same wrap. Callers that may meet missing values should call
        ''' IsREC_TYPENull first, because reading the property is the only way here to see the
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REC_TYPE() As Integer
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.REC_TYPEColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REC_TYPE' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablekolvakres.REC_TYPEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a Date column, CType unboxes the stored DateTime; on DBNull it fails and is reported
        ''' as StrongTypingException, so IsDATE_SVEDNull must be checked before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DATE_SVED() As Date
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.DATE_SVEDColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_SVED' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Assigning a Date always stores a concrete value, including Date.MinValue if the
                ' caller passes an unset variable; only SetDATE_SVEDNull stores DBNull.
                Me(Me.tablekolvakres.DATE_SVEDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' With KOLVAK holding 5, reading returns 5. SetKOLVAKNull then makes IsKOLVAKNull True,
        ''' and reading KOLVAK again throws StrongTypingException until a new Integer is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KOLVAK() As Integer
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.KOLVAKColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLVAK' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablekolvakres.KOLVAKColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' KOLRES behaves like KOLVAK. The two columns are read and cleared independently, and no
        ''' code here relates one to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KOLRES() As Integer
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.KOLRESColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLRES' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablekolvakres.KOLRESColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For String columns, Visual Basic's CType of a DBNull also throws InvalidCastException,
        ''' so a missing CODPROF is reported the same way as a missing number rather than as Nothing
        ''' or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CODPROF() As String
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.CODPROFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODPROF' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablekolvakres.CODPROFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PROF_NAME follows the CODPROF pattern: a stored string comes back as is, and DBNull
        ''' surfaces as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PROF_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.PROF_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROF_NAME' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablekolvakres.PROF_NAMEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PRIM is read the same way; an empty string stored in the cell is a real value and is
        ''' returned, and only DBNull triggers the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PRIM() As String
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.PRIMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablekolvakres.PRIMColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DATEIZ repeats the DATE_SVED pattern, and the error text names 'DATEIZ' so the failing
        ''' column can be told apart in logs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DATEIZ() As Date
            Get
                Try
                    Return CType(Me(Me.tablekolvakres.DATEIZColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablekolvakres.DATEIZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The null helpers below cover the columns whose getters wrap DBNull. Each tests or clears
        ''' one column through the cached kolvakres table reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.NPPColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull here is subject to the column's AllowDBNull setting. If it succeeds, the
        ''' NPP getter throws until a value is stored again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNPPNull()
            Me(Me.tablekolvakres.NPPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsREC_TYPENull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.REC_TYPEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetREC_TYPENull()
            Me(Me.tablekolvakres.REC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking IsDATE_SVEDNull before reading DATE_SVED is the way to avoid the
        ''' StrongTypingException for rows whose date is missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDATE_SVEDNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATE_SVEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDATE_SVEDNull()
            Me(Me.tablekolvakres.DATE_SVEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKOLVAKNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLVAKColumn)
        End Function

        ''' <summary>
        ''' SetKOLVAKNull and SetKOLRESNull are separate, so a row can hold one count and DBNull in
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKOLVAKNull()
            Me(Me.tablekolvakres.KOLVAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKOLRESNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLRESColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKOLRESNull()
            Me(Me.tablekolvakres.KOLRESColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCODPROFNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.CODPROFColumn)
        End Function

        ''' <summary>
        ''' Clearing CODPROF leaves PROF_NAME untouched; the two string columns never change
        ''' together through these members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCODPROFNull()
            Me(Me.tablekolvakres.CODPROFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPROF_NAMENull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PROF_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPROF_NAMENull()
            Me(Me.tablekolvakres.PROF_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PRIMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPRIMNull()
            Me(Me.tablekolvakres.PRIMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATEIZColumn)
        End Function

        ''' <summary>
        ''' SetDATEIZNull is the last helper; like the others, it changes the current version and
        ''' marks an attached unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDATEIZNull()
            Me(Me.tablekolvakres.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class uchet_infoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The constructor is Friend and caches the typed table like kolvakresRow does; the cast
        ''' fails if the row's table is not a uchet_infoDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuchet_info = CType(Me.Table, uchet_infoDataTable)
        End Sub

        ''' <summary>
        ''' NPP here has no Try block, so DBNull in this column raises the plain
        ''' InvalidCastException from CType, not the StrongTypingException the other properties
        ''' below use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tableuchet_info.NPPColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' The Integer setter always stores a concrete number; an unset Integer variable
                ' stores 0, not DBNull.
                Me(Me.tableuchet_info.NPPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' uid wraps a failed cast in StrongTypingException whose message names column 'uid' and
        ''' table 'uchet_info', keeping the cast error as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property uid() As Integer
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.uidColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableuchet_info.uidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' namepol and namekr are separate String columns; each is read with CType and reports
        ''' DBNull as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property namepol() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.namepolColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namepol' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.namepolColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property namekr() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.namekrColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namekr' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.namekrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' viddejt here belongs to uchet_info; it is a different column object from the viddejt
        ''' column that kadrvacRow clears with SetviddejtNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property viddejt() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.viddejtColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.viddejtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The property _region reads and writes regionColumn, and its error message names the
        ''' column 'region', so messages and column lookups use that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _region() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.regionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'region' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.regionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' gorod, address and fax share the same String pattern, each bound to its own column
        ''' object on the uchet_info table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gorod() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.gorodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorod' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.gorodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property address() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.addressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.addressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fax() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.faxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.faxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' familyk is the last property of the row; reading it when the cell is DBNull throws
        ''' StrongTypingException, like the other String properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property familyk() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.familykColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familyk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.familykColumn) = value
            End Set
        End Property

    End Class

End Class
