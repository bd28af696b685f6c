''' <summary>
''' Provides the data-access layer of a service over typed DataSets: guarded free-text SELECT
''' helpers that fill tables or return scalars, and save routines that write pending row changes to
''' MySQL (two routines use OleDb) inside one transaction per call. Each public save routine follows
''' the same path: it opens a new connection from a table adapter's connection string and points
''' every adapter it uses at it. It begins a transaction and runs a *Null or *Check helper that
''' turns blank strings into DBNull. A *DoUpdate helper or an inline block then applies deletes,
''' updates and inserts in parent/child order, rewriting child foreign keys after parent inserts,
''' and the routine commits and usually reloads the saved rows through a stored procedure. The
''' module keeps no state between calls, so every call owns its connection and transaction. A login
''' routine checks credentials over HTTP and reads a few settings with the scalar helper.
''' </summary>
Module TestService
    Const MAX_TRY As Integer = 50

    ''' <summary>
    ''' Returns the first column of the first result row as a String, so callers get one value
    ''' rather than a table. The uchet_info adapter is created only to borrow its connection string;
    ''' MySqlHelper opens its own connection from that string, outside any transaction a caller
    ''' holds.
    ''' </summary>
    Public Function ReturnScalar(ByVal sSqlExpression As String) As String
        ' The guard upper-cases the text and compares its first six characters. "select id from t"
        ' passes, while "  SELECT ..." with leading spaces is refused with the fixed message. Text
        ' shorter than six characters makes Substring throw ArgumentOutOfRangeException, and
        ' Nothing throws NullReferenceException, before any query runs.
        If Not sSqlExpression.ToUpper.Substring(0, 6) = "SELECT" Then Return "Запрещено"
        Dim oTa As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        ' Assigning to the function name sets the return value. ExecuteScalar's Object result is
        ' narrowed to String implicitly, which compiles only with Option Strict off.
        ReturnScalar = MySqlHelper.ExecuteScalar(oTa.Connection.ConnectionString, CommandType.Text, sSqlExpression)
        oTa.Dispose()
    End Function

    ''' <summary>
    ''' Parameterised twin of ReturnScalar with no SELECT guard. Only UchetModResDoUpdate calls it,
    ''' with fixed count queries whose variable parts travel as MySqlParameter values. It runs on
    ''' its own connection, not on the transaction of the save that calls it.
    ''' </summary>
    Private Function ReturnScalarWithParams(ByVal sSqlExpression As String, ByVal ParamArray aParams() As MySql.Data.MySqlClient.MySqlParameter) As String
        Dim oTa As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        ReturnScalarWithParams = MySqlHelper.ExecuteScalar(oTa.Connection.ConnectionString, CommandType.Text, sSqlExpression, aParams)
        oTa.Dispose()
    End Function

    ''' <summary>
    ''' Fills a fresh cloked typed table from any SELECT text, through an OleDb adapter built on the
    ''' cloked table adapter's connection string. Text that does not start with SELECT returns
    ''' Nothing rather than an empty table, so callers must test for Nothing.
    ''' </summary>
    Public Function ClokedFillFree(ByVal sSqlExpresion As String) As DS_CL.clokedDataTable
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing
        Dim ta As New DS_CLTableAdapters.clokedTableAdapter
        ' An OleDbDataAdapter built from SQL text and a connection string creates its own
        ' connection. Fill opens that connection and closes it again, so nothing stays open after
        ' this method.
        Dim da As New OleDb.OleDbDataAdapter(sSqlExpresion, ta.Connection.ConnectionString)
        ClokedFillFree = New DS_CL.clokedDataTable
        ' Fill maps result columns onto the typed table by name. Columns the query does not return
        ' are left at their defaults or DBNull in each loaded row.
        da.Fill(ClokedFillFree)
        da.Dispose()
        ta.Dispose()
    End Function

    ''' <summary>
    ''' Runs a SELECT through OleDbHelper on obj_Shared.ConnectionString and merges the first result
    ''' table into the REPORTMEMO table of a new DS_TORTEDEX.
    ''' </summary>
    Public Function REPORTMEMOFillFree(ByVal sSqlExpresion As String) As DS_TORTEDEX.REPORTMEMODataTable
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing
        Dim DS As New DS_TORTEDEX
        ' Constraints are switched off on the container dataset so the merge does not throw when
        ' the query yields partial columns, nulls in key columns or rows whose related parents are
        ' not loaded.
        DS.EnforceConstraints = False
        ' Merge uses the default MissingSchemaAction.Add. Any result column that REPORTMEMO lacks
        ' is appended to its schema instead of being dropped, so the returned table's shape can
        ' vary with the query text.
        DS.REPORTMEMO.Merge(OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sSqlExpresion).Tables(0))
        ' The returned table still belongs to DS, with EnforceConstraints left False.
        Return DS.REPORTMEMO
    End Function

    ''' <summary>
    ''' Writes a REPORTMEMO table's pending changes in one OleDb transaction. Modified and deleted
    ''' rows go first in one adapter call, then each added row is inserted on its own so its
    ''' generated CODREP can be read back and written into the caller's table. Any error rolls back
    ''' and is rethrown; sErrorMessage is never assigned here.
    ''' </summary>
    Public Function REPORTMEMOTableUpdate(ByVal table As DS_TORTEDEX.REPORTMEMODataTable, ByRef sErrorMessage As String) As DS_TORTEDEX.REPORTMEMODataTable
        Dim ta As New DS_TORTEDEXTableAdapters.REPORTMEMOTableAdapter

        Dim oClonedConnection As OleDb.OleDbConnection = Nothing
        Dim oTransaction As OleDb.OleDbTransaction = Nothing
        ' A dedicated connection is built from the adapter's connection string so that this method
        ' owns the transaction it opens and can close it in Finally.
        oClonedConnection = New OleDb.OleDbConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ' The adapter is pointed at the new connection before BeginTransaction, so every adapter
        ' command and the identity query below run on the connection that holds the transaction.
        ta.Connection = oClonedConnection
        oTransaction = oClonedConnection.BeginTransaction

        ' The transaction is handed to the adapter before any Update. OleDb refuses to run a
        ' command on a connection with a pending transaction unless that command's Transaction
        ' property is set.
        ta.EnlistREPORTMEMOInTransaction(oTransaction)


        ' GetChanges returns copies, or Nothing when no row has the requested state. Updating the
        ' copies leaves the caller's rows pending until AcceptChanges after the commit.
        Dim AddedDT As DS_TORTEDEX.REPORTMEMODataTable = table.GetChanges(DataRowState.Added)
        ' The flags are combined bitwise: Deleted (8) Or Modified (16) = 24, so both kinds land in
        ' one copy and one Update call. The adapter picks its DELETE or UPDATE command per row
        ' state.
        Dim ModifedDT As DS_TORTEDEX.REPORTMEMODataTable = table.GetChanges(DataRowState.Deleted Or DataRowState.Modified)

        Try
            If Not ModifedDT Is Nothing Then ta.Update(ModifedDT)

            If Not AddedDT Is Nothing Then
                ' SELECT @@IDENTITY returns the last identity generated on the same connection.
                ' The command is therefore bound to the cloned connection and transaction and
                ' executed right after each single-row insert.
                Dim com As New OleDb.OleDbCommand("SELECT @@IDENTITY", oClonedConnection, oTransaction)
                For Each r As DS_TORTEDEX.REPORTMEMORow In AddedDT
                    ' Rows are inserted one at a time so that each @@IDENTITY read belongs to
                    ' exactly one row. A batched insert would leave only the last identity
                    ' readable.
                    ta.Update(r)
                    Dim i As Integer = CInt(com.ExecuteScalar())
                    ' Example: the caller adds a row with CODUOZ 5 and CODREP -1; after its insert
                    ' @@IDENTITY returns 812, FindByCODUOZCODREP(5, -1) finds the caller's row and
                    ' its CODREP becomes 812. The lookup uses r's key values, so it finds the row
                    ' only while r still holds the pre-insert key. If nothing matches, Find
                    ' returns Nothing, the assignment throws and the transaction is rolled back.
                    table.FindByCODUOZCODREP(r.CODUOZ, r.CODREP).CODREP = i
                Next
            End If

            ' Commit comes before AcceptChanges, so if the commit throws, the caller's table keeps
            ' its pending states and can be saved again.
            oTransaction.Commit()
            ' AcceptChanges makes every row Unchanged and drops deleted rows, so the returned
            ' table reflects what was written, including the new CODREP values.
            table.AcceptChanges()
            Return table
        Catch ex As Exception
            oTransaction.Rollback()
            Throw ex
        Finally
            ' Finally runs after Return table as well as after the rethrow, so the transaction and
            ' the connection are released on both paths.
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Saves a dataset's kadrvac rows and their inyaz child rows in one MySQL transaction. It
    ''' normalises blank strings, applies the changes through KADRVACDoUpdate, accepts and commits
    ''' them, then reloads kadrvac through a stored procedure. It returns Nothing when the pre-check
    ''' fails; database errors roll back and are rethrown.
    ''' </summary>
    Public Function KadrvacUpdate(ByVal dsVAK As DalreTroService.WDS_TORTEDEX, _
                            ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX
        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter
        Dim taJaz As New WDS_TORTEDEX_TESTTableAdapters.inyazTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        ' One connection is shared by both adapters so their commands can run under the single
        ' transaction begun below.
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ta.Connection = oClonedConnection
        taJaz.Connection = oClonedConnection

        oTransaction = oClonedConnection.BeginTransaction
        ' The normalisation issues no SQL even though it receives the transaction. When it returns
        ' False, the transaction is rolled back and Nothing is returned, with sErrorMessage as the
        ' check left it.
        If Not kadrvacNull(dsVAK, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return Nothing
        End If

        ' Both adapters are given the transaction only after normalisation, just before the first
        ' adapter Update.
        ta.EnlistKADRVACInTransaction(oTransaction)
        taJaz.EnlistinyazInTransaction(oTransaction)
        Dim bCommitted As Boolean = False


        Try
            ' VB names are not case-sensitive, so this call reaches KADRVACDoUpdate. Its Boolean
            ' result is not read; failures arrive as exceptions.
            kadrvacDoUpdate(dsVAK, ta, taJaz, oClonedConnection, oTransaction)
            ' AcceptChanges makes all rows Unchanged and removes deleted rows, so the returned
            ' dataset carries no pending changes once the commit succeeds.
            dsVAK.AcceptChanges()
            oTransaction.Commit()
            ' The flag marks that the transaction is finished. A failure in the reload after this
            ' point is rethrown without calling Rollback on a committed transaction.
            bCommitted = True
            ' The reload reads kadrvac again through crud_kadrvac_sel_by_idvacansy, keyed by the
            ' first row's idvacansy, on the same connection after the commit, so it sees the
            ' committed values.
            If dsVAK.kadrvac.Rows.Count > 0 Then MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_kadrvac_sel_by_idvacansy", dsVAK, New String() {"kadrvac"}, New MySql.Data.MySqlClient.MySqlParameter("p_idvacansy", dsVAK.kadrvac(0).idvacansy))
            Return dsVAK
        Catch ex As Exception
            If Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Prepares a kadrvac dataset for saving. kadrvac rows go through kadrvacCheck, which can veto
    ''' the save, and inyaz rows get the same blank-to-DBNull pass here. The result is False only
    ''' when kadrvacCheck returns False.
    ''' </summary>
    Private Function kadrvacNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                            ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                            ByRef sErrorMessage As String) As Boolean
        ' kadrvacCheck runs only when the kadrvac table has rows. An inyaz-only save skips
        ' straight to normalising the inyaz rows.
        If DS.kadrvac.Rows.Count > 0 Then
            If Not kadrvacCheck(DS, oTransaction, sErrorMessage) Then Return False
        End If

        Dim r As DalreTroService.WDS_TORTEDEX.inyazRow
        For Each r In DS.inyaz.Rows
            ' Deleted rows are skipped because reading their current values throws
            ' DeletedRowInaccessibleException.
            If Not (r.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.inyaz.Columns
                    ' Each String cell that is blank after Trim becomes DBNull: "   " becomes
                    ' DBNull, while "abc " keeps its trailing space because Trim only feeds the
                    ' test. DBNull.ToString gives "", so the IsDBNull test is what keeps cells
                    ' that are already null untouched. Writing DBNull into an Unchanged row makes
                    ' it Modified, so normalisation alone can cause that row to be written.
                    If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        kadrvacNull = True
    End Function

    ''' <summary>
    ''' Walks the non-deleted kadrvac rows: it cross-checks each row, then normalises its blank
    ''' String cells to DBNull. It returns False as soon as one cross-check fails, leaving later
    ''' rows unnormalised.
    ''' </summary>
    Private Function kadrvacCheck(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                         ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                         ByRef sErrorMessage As String) As Boolean
        Dim oKADRVACDataTable As DalreTroService.WDS_TORTEDEX.kadrvacDataTable
        oKADRVACDataTable = DS.kadrvac
        For Each oKADRVACRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In oKADRVACDataTable.Rows
            If Not (oKADRVACRow.RowState = DataRowState.Deleted) Then
                ' The cross-check runs before the row's blanks are nulled, so it sees the row's
                ' strings as the client sent them.
                If kadrvacCheckCross(oKADRVACRow, DS, oTransaction, sErrorMessage) = False Then 'таблица одна
                    Return False
                End If
                For Each c As DataColumn In oKADRVACDataTable.Columns
                    If c.DataType Is GetType(String) AndAlso oKADRVACRow.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(oKADRVACRow.Item(c.ColumnName)) Then oKADRVACRow.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns True for every row and does not touch sErrorMessage, so kadrvacCheck never vetoes a
    ''' save through this call.
    ''' </summary>
    Private Function kadrvacCheckCross(ByVal kadrvac_Row As DalreTroService.WDS_TORTEDEX.kadrvacRow, _
                     ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Applies kadrvac and inyaz changes from change copies in an order the foreign keys can
    ''' accept: child deletes, then parent deletes, then parent updates and inserts, then child
    ''' updates and inserts. Between these steps, inyaz rows added with a new vacancy get that
    ''' vacancy's key in CODVAC. The Boolean result is never assigned, so it is always False.
    ''' </summary>
    Private Function KADRVACDoUpdate(ByVal oDS_VAK As DalreTroService.WDS_TORTEDEX, _
                        ByVal daKADRVAC As WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter, _
                        ByVal daJAZ As WDS_TORTEDEX_TESTTableAdapters.inyazTableAdapter, _
                        ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                        ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        ' All six change copies are taken before any write, so the later Clear and Merge on the
        ' dataset do not alter what each step sends.
        Dim JAZ_Deleted As DalreTroService.WDS_TORTEDEX.inyazDataTable = oDS_VAK.inyaz.GetChanges(DataRowState.Deleted)
        Dim JAZ_Updated As DalreTroService.WDS_TORTEDEX.inyazDataTable = oDS_VAK.inyaz.GetChanges(DataRowState.Modified)
        Dim JAZ_Added As DalreTroService.WDS_TORTEDEX.inyazDataTable = oDS_VAK.inyaz.GetChanges(DataRowState.Added)
        Dim KADRVAC_Deleted As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_VAK.kadrvac.GetChanges(DataRowState.Deleted)
        Dim KADRVAC_Updated As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_VAK.kadrvac.GetChanges(DataRowState.Modified)
        Dim KADRVAC_Added As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_VAK.kadrvac.GetChanges(DataRowState.Added)
        Try 'Update POU
            If Not JAZ_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                ' After a row is deleted successfully, the adapter calls AcceptChanges on it,
                ' which removes it from the copy. Index 0 therefore moves to the next row, and the
                ' loop ends once the copy is empty.
                Do While JAZ_Deleted.Rows.Count <> 0
                    daJAZ.Update(JAZ_Deleted(0))
                Loop
            End If
            ' inyaz deletes run before kadrvac deletes so that no child row still points at a
            ' vacancy when the vacancy is removed.
            If Not KADRVAC_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While KADRVAC_Deleted.Rows.Count <> 0
                    daKADRVAC.Update(KADRVAC_Deleted(0))
                Loop
            End If


            If Not KADRVAC_Updated Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Updated
                    daKADRVAC.Update(r)
                    ' After each kadrvac row is updated, crud_uchet_info_upd_namekr receives the
                    ' row's NPP and pou_name. This mirrors the name into the related uchet_info
                    ' record as part of the same save.
                    MySqlHelper.ExecuteNonQuery(oConnection, CommandType.StoredProcedure, "crud_uchet_info_upd_namekr", New MySql.Data.MySqlClient.MySqlParameter("p_NPP", r.Item(KADRVAC_Updated.NPPColumn)), New MySql.Data.MySqlClient.MySqlParameter("p_namekr", r.Item(KADRVAC_Updated.pou_nameColumn)))
                Next

                ' The updated copies, made Unchanged by the adapter, are merged back into the
                ' dataset by primary key so its rows take any values the adapter wrote back.
                oDS_VAK.kadrvac.Merge(KADRVAC_Updated)
            End If
            If Not KADRVAC_Added Is Nothing Then
                Dim kjaz() As DalreTroService.WDS_TORTEDEX.inyazRow
                For Each r As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Added.Rows
                    kjaz = Nothing

                    ' The child rows are captured before the parent insert, while the parent still
                    ' has its client-side key. Example: a new vacancy with idvacansy -3 matches
                    ' inyaz rows whose CODVAC is 3; Math.Abs is used because CODVAC is filled
                    ' through CUInt and cannot hold -3.
                    If Not JAZ_Added Is Nothing Then kjaz = JAZ_Added.Select("CODVAC = " & Math.Abs(r.idvacansy))

                    ' After Update, the dataset's kadrvac table is cleared and refilled from
                    ' KADRVAC_Added on every pass. When rows were added, the table therefore ends
                    ' up holding just the added rows, including any rows merged from
                    ' KADRVAC_Updated above.
                    daKADRVAC.Update(r)
                    oDS_VAK.kadrvac.Clear()
                    oDS_VAK.kadrvac.Merge(KADRVAC_Added)
                    If Not kjaz Is Nothing Then
                        For Each jaz_row As DalreTroService.WDS_TORTEDEX.inyazRow In kjaz
                            ' Each captured child receives r.idvacansy as it stands after the
                            ' insert. Example: if the adapter wrote back 120, CODVAC goes from 3
                            ' to 120 before the child insert runs.
                            jaz_row.CODVAC = CUInt(r.idvacansy)
                        Next
                    End If
                Next
            End If
            ' Child updates and inserts run last, after every parent insert, so their CODVAC
            ' values point at rows that already exist.
            If Not JAZ_Updated Is Nothing Then
                For Each jaz_Row As DalreTroService.WDS_TORTEDEX.inyazRow In JAZ_Updated
                    daJAZ.Update(jaz_Row)
                Next
            End If
            If Not JAZ_Added Is Nothing Then
                For Each jaz_Row As DalreTroService.WDS_TORTEDEX.inyazRow In JAZ_Added
                    daJAZ.Update(jaz_Row)
                Next
            End If


        Catch ex As Exception
            Throw ex
        Finally
            ' Finally disposes the change copies whether the steps succeeded or threw. The dataset
            ' itself is left to the caller.
            If Not JAZ_Added Is Nothing Then JAZ_Added.Dispose()
            If Not JAZ_Deleted Is Nothing Then JAZ_Deleted.Dispose()
            If Not JAZ_Updated Is Nothing Then JAZ_Updated.Dispose()
            If Not KADRVAC_Added Is Nothing Then KADRVAC_Added.Dispose()
            If Not KADRVAC_Deleted Is Nothing Then KADRVAC_Deleted.Dispose()
            If Not KADRVAC_Updated Is Nothing Then KADRVAC_Updated.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Applies modresreg changes together with three child tables: inyazres, tabresume and
    ''' archiv_res. Child deletes come first, then modresreg deletes, modresreg updates, modresreg
    ''' inserts with child keys rewritten, and finally child updates and inserts. Deleted archiv_res
    ''' rows go to a stored procedure instead of an adapter. The Boolean result is never assigned.
    ''' </summary>
    Private Function modresregDoUpdate(ByVal oDS_KPU As DalreTroService.WDS_TORTEDEX, _
                        ByVal daModresreg As WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter, _
                        ByVal daJAZ As WDS_TORTEDEX_TESTTableAdapters.inyazresTableAdapter, _
                        ByVal daRESUME As WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter, _
                        ByVal daARCHIV_RES As WDS_TORTEDEX_TESTTableAdapters.archiv_resTableAdapter, _
                        ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                        ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        ' All twelve change copies are taken up front, before any write or any Clear/Merge on the
        ' dataset.
        Dim JAZ_Deleted As DalreTroService.WDS_TORTEDEX.inyazresDataTable = oDS_KPU.inyazres.GetChanges(DataRowState.Deleted)
        Dim JAZ_Updated As DalreTroService.WDS_TORTEDEX.inyazresDataTable = oDS_KPU.inyazres.GetChanges(DataRowState.Modified)
        Dim JAZ_Added As DalreTroService.WDS_TORTEDEX.inyazresDataTable = oDS_KPU.inyazres.GetChanges(DataRowState.Added)
        Dim MODRESREG_Deleted As DalreTroService.WDS_TORTEDEX.modresregDataTable = oDS_KPU.modresreg.GetChanges(DataRowState.Deleted)
        Dim MODRESREG_Updated As DalreTroService.WDS_TORTEDEX.modresregDataTable = oDS_KPU.modresreg.GetChanges(DataRowState.Modified)
        Dim MODRESREG_Added As DalreTroService.WDS_TORTEDEX.modresregDataTable = oDS_KPU.modresreg.GetChanges(DataRowState.Added)

        Dim RESUME_Deleted As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_KPU.tabresume.GetChanges(DataRowState.Deleted)
        Dim RESUME_Updated As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_KPU.tabresume.GetChanges(DataRowState.Modified)
        Dim RESUME_Added As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_KPU.tabresume.GetChanges(DataRowState.Added)

        Dim ARCHIV_RESUME_Deleted As DalreTroService.WDS_TORTEDEX.archiv_resDataTable = oDS_KPU.archiv_res.GetChanges(DataRowState.Deleted)
        Dim ARCHIV_RESUME_Updated As DalreTroService.WDS_TORTEDEX.archiv_resDataTable = oDS_KPU.archiv_res.GetChanges(DataRowState.Modified)
        Dim ARCHIV_RESUME_Added As DalreTroService.WDS_TORTEDEX.archiv_resDataTable = oDS_KPU.archiv_res.GetChanges(DataRowState.Added)
        Try 'Update POU
            If Not JAZ_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While JAZ_Deleted.Rows.Count <> 0
                    daJAZ.Update(JAZ_Deleted(0))
                Loop
            End If
            If Not RESUME_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While RESUME_Deleted.Rows.Count <> 0
                    daRESUME.Update(RESUME_Deleted(0))
                Loop
            End If

            ' Deleted archiv_res rows are not deleted through daARCHIV_RES. For each one,
            ' crud_resume_ins_from_archiv_res_by_NPP runs with the row's NPP, so removing an
            ' archive entry here means handing its NPP to that procedure.
            If Not ARCHIV_RESUME_Deleted Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.archiv_resRow In ARCHIV_RESUME_Deleted
                    ' The Original version is read because a deleted row has no Current version;
                    ' reading it would throw DeletedRowInaccessibleException. The copies are
                    ' iterated with For Each because no adapter call removes rows from them.
                    MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_resume_ins_from_archiv_res_by_NPP", New MySql.Data.MySqlClient.MySqlParameter("pNPP", r.Item(ARCHIV_RESUME_Deleted.NPPColumn, DataRowVersion.Original)))
                Next
            End If

            ' modresreg rows are deleted only after their inyazres and tabresume children and the
            ' archive procedure calls.
            If Not MODRESREG_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While MODRESREG_Deleted.Rows.Count <> 0
                    daModresreg.Update(MODRESREG_Deleted(0))
                Loop
            End If

            If Not MODRESREG_Updated Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.modresregRow In MODRESREG_Updated
                    daModresreg.Update(r)
                Next
                ' The updated copies are merged back by primary key so the dataset holds the
                ' written values.
                oDS_KPU.modresreg.Merge(MODRESREG_Updated)
            End If
            If Not MODRESREG_Added Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.modresregRow In MODRESREG_Added.Rows
                    Dim kjaz() As DalreTroService.WDS_TORTEDEX.inyazresRow = Nothing
                    ' Child rows are matched with the parent's pre-insert NPP. Only inyazres uses
                    ' Math.Abs, because CODRES is assigned through CUInt. Example: NPP -7 selects
                    ' inyazres rows with CODRES 7 but tabresume and archiv_res rows with CODREG
                    ' -7.
                    If Not JAZ_Added Is Nothing Then kjaz = JAZ_Added.Select("CODRES = " & Math.Abs(r.NPP))

                    Dim kres() As DalreTroService.WDS_TORTEDEX.tabresumeRow = Nothing
                    If Not RESUME_Added Is Nothing Then kres = RESUME_Added.Select("CODREG = " & r.NPP)

                    Dim karLa() As DalreTroService.WDS_TORTEDEX.archiv_resRow = Nothing
                    If Not ARCHIV_RESUME_Added Is Nothing Then karLa = ARCHIV_RESUME_Added.Select("CODREG = " & r.NPP)

                    ' The insert happens after the three child sets are captured, so the filters
                    ' above used the client-side NPP.
                    daModresreg.Update(r)

                    ' The dataset's modresreg table is cleared and refilled from the inserted
                    ' copies on each pass. After any insert it holds just the added rows.
                    oDS_KPU.modresreg.Clear()
                    oDS_KPU.modresreg.Merge(MODRESREG_Added)

                    If Not kjaz Is Nothing Then
                        For Each jaz_row As DalreTroService.WDS_TORTEDEX.inyazresRow In kjaz
                            ' Children are re-pointed at r.NPP as it stands after the insert.
                            ' CODRES goes through CUInt, so a negative NPP left in r would throw
                            ' OverflowException.
                            jaz_row.CODRES = CUInt(r.NPP)
                        Next
                    End If

                    If Not kres Is Nothing Then
                        For Each Resume_row As DalreTroService.WDS_TORTEDEX.tabresumeRow In kres
                            Resume_row.CODREG = r.NPP
                        Next
                    End If

                    If Not karLa Is Nothing Then
                        For Each ArchResume_row As DalreTroService.WDS_TORTEDEX.archiv_resRow In karLa
                            ArchResume_row.CODREG = r.NPP
                        Next
                    End If
                Next
            End If

            ' Child updates and inserts run after all parent inserts, so the rewritten CODRES and
            ' CODREG values refer to existing modresreg rows.
            If Not JAZ_Updated Is Nothing Then
                For Each jaz_Row As DalreTroService.WDS_TORTEDEX.inyazresRow In JAZ_Updated
                    daJAZ.Update(jaz_Row)
                Next
            End If
            If Not JAZ_Added Is Nothing Then
                For Each jaz_Row As DalreTroService.WDS_TORTEDEX.inyazresRow In JAZ_Added
                    daJAZ.Update(jaz_Row)
                Next
            End If
            If Not RESUME_Updated Is Nothing Then
                For Each Resume_row As DalreTroService.WDS_TORTEDEX.tabresumeRow In RESUME_Updated
                    daRESUME.Update(Resume_row)
                Next
            End If
            If Not RESUME_Added Is Nothing Then
                For Each Resume_row As DalreTroService.WDS_TORTEDEX.tabresumeRow In RESUME_Added
                    daRESUME.Update(Resume_row)
                Next
            End If
            If Not ARCHIV_RESUME_Updated Is Nothing Then
                For Each ArchResume_row As DalreTroService.WDS_TORTEDEX.archiv_resRow In ARCHIV_RESUME_Updated
                    daARCHIV_RES.Update(ArchResume_row)
                Next
            End If
            If Not ARCHIV_RESUME_Added Is Nothing Then
                For Each ArchResume_row As DalreTroService.WDS_TORTEDEX.archiv_resRow In ARCHIV_RESUME_Added
                    daARCHIV_RES.Update(ArchResume_row)
                Next
            End If


        Catch ex As Exception
            Throw ex
        Finally
            ' The change copies are disposed in Finally so they are released on both the success
            ' path and the rethrow path.
            If Not JAZ_Added Is Nothing Then JAZ_Added.Dispose()
            If Not JAZ_Deleted Is Nothing Then JAZ_Deleted.Dispose()
            If Not JAZ_Updated Is Nothing Then JAZ_Updated.Dispose()

            If Not RESUME_Added Is Nothing Then RESUME_Added.Dispose()
            If Not RESUME_Deleted Is Nothing Then RESUME_Deleted.Dispose()
            If Not RESUME_Updated Is Nothing Then RESUME_Updated.Dispose()

            If Not ARCHIV_RESUME_Added Is Nothing Then ARCHIV_RESUME_Added.Dispose()
            If Not ARCHIV_RESUME_Deleted Is Nothing Then ARCHIV_RESUME_Deleted.Dispose()
            If Not ARCHIV_RESUME_Updated Is Nothing Then ARCHIV_RESUME_Updated.Dispose()

            If Not MODRESREG_Added Is Nothing Then MODRESREG_Added.Dispose()
            If Not MODRESREG_Deleted Is Nothing Then MODRESREG_Deleted.Dispose()
            If Not MODRESREG_Updated Is Nothing Then MODRESREG_Updated.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Normalises blank String cells of non-deleted modresreg rows to DBNull and returns True. It
    ''' has no veto path, so modresregNull goes on to the child tables every time.
    ''' </summary>
    Private Function modresregCheck(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean
        Dim oDatatable As DalreTroService.WDS_TORTEDEX.modresregDataTable
        oDatatable = DS.modresreg
        For Each oRow As DalreTroService.WDS_TORTEDEX.modresregRow In oDatatable.Rows
            If Not (oRow.RowState = DataRowState.Deleted) Then
                For Each c As DataColumn In oDatatable.Columns
                    If c.DataType Is GetType(String) AndAlso oRow.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(oRow.Item(c.ColumnName)) Then oRow.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next


        Return True
    End Function

    ''' <summary>
    ''' Saves a single uchet_info header, choosing the action from the first row's state. A deleted
    ''' header removes every matching uchet_info record along with its kadrvac rows. An added one
    ''' goes through the adapter's MyUpdate. A modified one is written with an UPDATE built here and
    ''' then reloaded. Concurrency errors are wrapped in SecondLevelException; other errors set
    ''' sErrorMessage and are rethrown.
    ''' </summary>
    Public Function uchet_infoHeaderUpdate(ByVal dsPOU As DalreTroService.WDS_TORTEDEX, _
                                       ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Dim uchet_infoDT As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = dsPOU.uchet_info
        Dim bCommitted As Boolean = False

        Dim r As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Dim c As DataColumn

        Try
            oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection
            oClonedConnection.ConnectionString = ta.Connection.ConnectionString
            oClonedConnection.Open()
            ta.Connection = oClonedConnection
            oTransaction = oClonedConnection.BeginTransaction

            ' Blank strings are nulled in every non-deleted row before the branch, so the values
            ' bound below and those sent through MyUpdate carry DBNull instead of "".
            For Each r In uchet_infoDT.Rows
                If Not (r.RowState = DataRowState.Deleted) Then
                    For Each c In uchet_infoDT.Columns
                        If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                    Next
                End If
            Next

            ' Only Rows(0) decides the branch. An empty table throws IndexOutOfRangeException
            ' here, and a table whose first row is Unchanged reaches Case Else.
            Select Case uchet_infoDT.Rows(0).RowState
                Case DataRowState.Deleted
                    Dim oDS As DataSet
                    Dim oDR As DataRow
                    Dim sSQLExpression As String = "SELECT uchet_info.NPP " & _
                        " FROM uchet_info " & _
                        " WHERE uchet_info.pou_type = @pou_type" & _
                            " AND uchet_info.uid = @uid" & _
                            " AND uchet_info.region = @region" & _
                            " AND uchet_info.istochpol = @istochpol"


                    ' Original values are used because the row is deleted. All four keys are
                    ' required: CStr on a DBNull original throws InvalidCastException, which rolls
                    ' the transaction back.
                    oDS = MySqlHelper.ExecuteDataset(oTransaction, CommandType.Text, sSQLExpression, _
                        New MySql.Data.MySqlClient.MySqlParameter("@pou_type", CStr(uchet_infoDT.Rows(0).Item(uchet_infoDT.pou_typeColumn, DataRowVersion.Original))), _
                        New MySql.Data.MySqlClient.MySqlParameter("@uid", CStr(uchet_infoDT.Rows(0).Item(uchet_infoDT.uidColumn, DataRowVersion.Original))), _
                        New MySql.Data.MySqlClient.MySqlParameter("@region", CStr(uchet_infoDT.Rows(0).Item(uchet_infoDT.regionColumn, DataRowVersion.Original))), _
                        New MySql.Data.MySqlClient.MySqlParameter("@istochpol", CStr(uchet_infoDT.Rows(0).Item(uchet_infoDT.istochpolColumn, DataRowVersion.Original))))

                    ' More than one uchet_info record can share these four values. Each match is
                    ' deleted together with its kadrvac rows, not just the record the client
                    ' loaded.
                    For Each oDR In oDS.Tables(0).Rows
                        ' kadrvac rows are removed by the crud_kadrvac_del_by_NPP procedure before
                        ' their uchet_info record. This call passes the connection, not the
                        ' transaction object.
                        MySqlHelper.ExecuteNonQuery(oClonedConnection, CommandType.StoredProcedure, "crud_kadrvac_del_by_NPP", New MySql.Data.MySqlClient.MySqlParameter("pNPP", oDR.Item("NPP")))
                        sSQLExpression = "DELETE " & _
                            " FROM uchet_info " & _
                            " WHERE uchet_info.NPP = " & oDR.Item("NPP")
                        MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.Text, sSQLExpression)
                    Next
                    oTransaction.Commit()

                Case DataRowState.Added
                    ' The Added branch gives the transaction to the adapter and lets MyUpdate
                    ' write the whole table, not just Rows(0).
                    ta.EnlistUCHET_INFOInTransaction(oTransaction)
                    ta.MyUpdate(uchet_infoDT)
                    oTransaction.Commit()
                Case DataRowState.Modified
                    Dim sSQL As String = "UPDATE uchet_info SET "
                    Dim oParams As New List(Of MySql.Data.MySqlClient.MySqlParameter)
                    Dim [oR] As DalreTroService.WDS_TORTEDEX.uchet_infoRow
                    [oR] = uchet_infoDT.Rows(0)

                    ' The SET list is built one column at a time, each clause ending in a comma.
                    ' Nullable columns get a literal NULL instead of a parameter, so the parameter
                    ' list only holds non-null values.
                    sSQL = sSQL & "pou_type = @pou_type,"
                    oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@pou_type", [oR].pou_type))

                    sSQL = sSQL & "istochpol = @istochpol,"
                    oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@istochpol", [oR].istochpol))

                    If Not [oR].IsistochkrNull Then
                        sSQL = sSQL & "istochkr = @istochkr,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@istochkr", [oR].istochkr))
                    Else
                        sSQL = sSQL & "istochkr = NULL,"
                    End If

                    sSQL = sSQL & "region = @region,"
                    oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@region", [oR]._region))

                    If Not [oR].IsdescriptNull Then
                        sSQL = sSQL & "descript = @descript,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@descript", [oR].descript))
                    Else
                        sSQL = sSQL & "descript = NULL,"
                    End If
                    ' Mid drops the final character, which is always the trailing comma from the
                    ' last clause. Example: "UPDATE uchet_info SET pou_type = @pou_type,descript =
                    ' NULL," becomes "... descript = NULL".
                    sSQL = Mid(sSQL, 1, Len(sSQL) - 1)
                    ' If any original uid, region or istochpol value comes back from Utils.NzStr
                    ' as an empty string, the update targets just this record by NPP.
                    If Utils.NzStr([oR].Item(uchet_infoDT.uidColumn, DataRowVersion.Original)) = vbNullString Or _
                       Utils.NzStr([oR].Item(uchet_infoDT.regionColumn, DataRowVersion.Original)) = vbNullString Or _
                       Utils.NzStr([oR].Item(uchet_infoDT.istochpolColumn, DataRowVersion.Original)) = vbNullString Then
                        sSQL = sSQL & " WHERE NPP = " & dsPOU.uchet_info(0).NPP
                    Else
                        ' Otherwise the update is keyed on the original values and pou_type '3',
                        ' not on NPP. Example: two records with pou_type 3, uid 10, region 5 and
                        ' the same istochpol would both receive the new values.
                        sSQL = sSQL & " WHERE pou_type = '3' AND uid = @old_uid AND REGION = @old_region AND istochpol = @old_istochpol;"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_uid", Utils.NzStr([oR].Item(uchet_infoDT.uidColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_region", Utils.NzStr([oR].Item(uchet_infoDT.regionColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_istochpol", Utils.NzStr([oR].Item(uchet_infoDT.istochpolColumn, DataRowVersion.Original))))
                    End If
                    MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.Text, sSQL, oParams.ToArray())
                    oTransaction.Commit()
                    bCommitted = True
                    ' The row is reloaded through crud_uchet_info_sel_by_NPP on the same
                    ' connection after the commit, so the returned dataset shows the stored
                    ' values.
                    If dsPOU.uchet_info.Rows.Count > 0 Then MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_uchet_info_sel_by_NPP", dsPOU, New String() {"uchet_info"}, New MySql.Data.MySqlClient.MySqlParameter("pkNPP", dsPOU.uchet_info(0).NPP))
                Case Else
                    ' The enum is joined as its number. An Unchanged first row produces the
                    ' message followed by "2", a Detached one by "1". Return Nothing still runs
                    ' Finally, which disposes the transaction without an explicit Commit or
                    ' Rollback.
                    sErrorMessage = "Неожиданная ошибка. DataRowState.Added = " & uchet_infoDT.Rows(0).RowState
                    Return Nothing
            End Select
            Return dsPOU

        Catch ex As Data.DBConcurrencyException
            ' A concurrency conflict from the adapter is rolled back and rethrown as
            ' SecondLevelException with a fixed message, keeping the original exception as
            ' InnerException.
            oTransaction.Rollback()
            Throw New SecondLevelException("Запись была измененена другим пользователем.", ex)
        Catch ex As Exception
            ' The message is stored in sErrorMessage before the rethrow, so callers that catch the
            ' exception can also read it from the ByRef argument.
            sErrorMessage = ex.Message
            ' Rollback is skipped when the transaction is Nothing, meaning the failure came before
            ' BeginTransaction, or when it has already committed.
            If Not oTransaction Is Nothing AndAlso Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            ' The transaction can be Nothing if opening the connection failed, hence the check
            ' before Dispose.
            If Not oTransaction Is Nothing Then oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves a single modresreg header the same way uchet_infoHeaderUpdate does for uchet_info. The
    ''' first row's state selects between cascading delete, MyUpdate insert and a hand-built UPDATE.
    ''' PASSWD "2" versus any other value decides whether GOROD or REGION identifies the record and
    ''' which columns are written.
    ''' </summary>
    Public Function modresregHeaderUpdate(ByVal dsKPU As DalreTroService.WDS_TORTEDEX, _
                                       ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Dim modresregDT As DalreTroService.WDS_TORTEDEX.modresregDataTable = dsKPU.modresreg
        Dim bCommitted As Boolean = False

        Dim r As DalreTroService.WDS_TORTEDEX.modresregRow
        Dim c As DataColumn

        Try
            oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection
            oClonedConnection.ConnectionString = ta.Connection.ConnectionString
            oClonedConnection.Open()
            ta.Connection = oClonedConnection
            oTransaction = oClonedConnection.BeginTransaction

            ' Blank strings in non-deleted rows become DBNull before any branch binds or sends
            ' them.
            For Each r In modresregDT.Rows
                If Not (r.RowState = DataRowState.Deleted) Then
                    For Each c In modresregDT.Columns
                        If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                    Next
                End If
            Next

            Select Case modresregDT.Rows(0).RowState
                Case DataRowState.Deleted
                    Dim oDS As DataSet
                    Dim oDR As DataRow
                    Dim sSQLExpression As String
                    Dim oParams As New List(Of MySql.Data.MySqlClient.MySqlParameter)
                    ' The original PASSWD picks the lookup: "2" matches on GOROD, any other value
                    ' on REGION. Both lookups also match PASSWD, uid and namepol.
                    If CStr(modresregDT.Rows(0).Item(modresregDT.PASSWDColumn, DataRowVersion.Original)) = "2" Then
                        sSQLExpression = "SELECT modresreg.NPP " & _
                        " FROM modresreg " & _
                        " WHERE modresreg.PASSWD = @PASSWD" & _
                            " AND modresreg.uid = @uid" & _
                            " AND modresreg.GOROD = @GOROD" & _
                            " AND modresreg.namepol = @namepol"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@PASSWD", CStr(modresregDT.Rows(0).Item(modresregDT.PASSWDColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@uid", CStr(modresregDT.Rows(0).Item(modresregDT.uidColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@GOROD", CStr(modresregDT.Rows(0).Item(modresregDT.GORODColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namepol", CStr(modresregDT.Rows(0).Item(modresregDT.namepolColumn, DataRowVersion.Original))))
                    Else
                        sSQLExpression = "SELECT modresreg.NPP " & _
                           " FROM modresreg " & _
                           " WHERE modresreg.PASSWD = @PASSWD" & _
                               " AND modresreg.uid = @uid" & _
                               " AND modresreg.REGION = @REGION" & _
                               " AND modresreg.namepol = @namepol"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@PASSWD", CStr(modresregDT.Rows(0).Item(modresregDT.PASSWDColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@uid", CStr(modresregDT.Rows(0).Item(modresregDT.uidColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@REGION", CStr(modresregDT.Rows(0).Item(modresregDT.REGIONColumn, DataRowVersion.Original))))
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namepol", CStr(modresregDT.Rows(0).Item(modresregDT.namepolColumn, DataRowVersion.Original))))
                    End If

                    ' Every modresreg record sharing the original key values is found. Each one is
                    ' removed together with its inyazres and resume rows.
                    oDS = MySqlHelper.ExecuteDataset(oTransaction, CommandType.Text, sSQLExpression, oParams.ToArray())

                    For Each oDR In oDS.Tables(0).Rows
                        ' Child rows go first: inyazres by CODRES, then resume rows by CODREG,
                        ' then the modresreg record itself, all on the transaction.
                        MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_inyazres_del_by_codres", New MySql.Data.MySqlClient.MySqlParameter("pCODRES", oDR.Item("NPP")))
                        MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_resume_del_by_CODREG", New MySql.Data.MySqlClient.MySqlParameter("pCODREG", oDR.Item("NPP")))
                        sSQLExpression = "DELETE " & _
                               " FROM modresreg " & _
                               " WHERE modresreg.NPP = " & oDR.Item("NPP")
                        MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.Text, sSQLExpression)
                    Next
                    oTransaction.Commit()

                Case DataRowState.Added
                    ta.EnlistmodresregInTransaction(oTransaction)
                    ' MyUpdate receives the whole table inside the transaction. The commit follows
                    ' directly, and bCommitted is set so a failing reload does not try to roll
                    ' back.
                    ta.MyUpdate(modresregDT)
                    oTransaction.Commit()
                    bCommitted = True
                    ' The reload uses dsKPU.modresreg(0).NPP as it stands after MyUpdate, so it
                    ' fetches the inserted record only if that value is the stored key.
                    MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_modresreg_sel_by_NPP", dsKPU, New String() {"modresreg"}, New MySql.Data.MySqlClient.MySqlParameter("pNPP", dsKPU.modresreg(0).NPP))
                Case DataRowState.Modified
                    Dim sSQL As String = "UPDATE modresreg SET "
                    Dim oParams As New List(Of MySql.Data.MySqlClient.MySqlParameter)
                    Dim [oR] As DalreTroService.WDS_TORTEDEX.modresregRow
                    [oR] = modresregDT.Rows(0)

                    ' The current PASSWD selects the column set: "2" writes the full personal and
                    ' contact set including GOROD, and any other value writes the short set with
                    ' REGION.
                    If [oR].PASSWD = "2" Then
                        sSQL = sSQL & "PASSWD = @PASSWD,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@PASSWD", [oR].PASSWD))
                        sSQL = sSQL & "namepol = @namepol,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namepol", [oR].namepol))
                        If Not [oR].IsnamekrNull Then
                            sSQL = sSQL & "namekr = @namekr,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namekr", [oR].namekr))
                        Else
                            sSQL = sSQL & "namekr = NULL,"
                        End If


                        sSQL = sSQL & "FAM = @FAM,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@FAM", [oR].FAM))
                        sSQL = sSQL & "IM = @IM,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@IM", [oR].IM))
                        If Not [oR].IsOTNull Then
                            sSQL = sSQL & "OT = @OT,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@OT", [oR].OT))
                        Else
                            sSQL = sSQL & "OT = NULL,"
                        End If

                        If Not [oR].IsDATERGNull Then
                            sSQL = sSQL & "DATERG = @DATERG,"
                            ' The date is bound as a "yyyy-MM-dd" string. Example: 5 March of a
                            ' year is sent as "YYYY-03-05" with that year's digits.
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@DATERG", [oR].DATERG.ToString("yyyy-MM-dd")))
                        Else
                            sSQL = sSQL & "DATERG = NULL,"
                        End If

                        If Not [oR].IsPOLNull Then
                            sSQL = sSQL & "POL = @POL,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@POL", [oR].POL))
                        Else
                            sSQL = sSQL & "POL = NULL,"
                        End If

                        sSQL = sSQL & "GOROD = @GOROD,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@GOROD", [oR].GOROD))

                        If Not [oR].IsADDRESSNull Then
                            sSQL = sSQL & "ADDRESS = @ADDRESS,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@ADDRESS", [oR].ADDRESS))
                        Else
                            sSQL = sSQL & "ADDRESS = NULL,"
                        End If

                        If Not [oR].IsicqNull Then
                            sSQL = sSQL & "icq = @icq,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@icq", [oR].icq))
                        Else
                            sSQL = sSQL & "icq = NULL,"
                        End If

                        If Not [oR].IsagentNull Then
                            sSQL = sSQL & "agent = @agent,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@agent", [oR].agent))
                        Else
                            sSQL = sSQL & "agent = NULL,"
                        End If

                        If Not [oR].IsskypeNull Then
                            sSQL = sSQL & "skype = @skype,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@skype", [oR].skype))
                        Else
                            sSQL = sSQL & "skype = NULL,"
                        End If

                        If Not [oR].IsadrwwwNull Then
                            sSQL = sSQL & "adrwww = @adrwww,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@adrwww", [oR].adrwww))
                        Else
                            sSQL = sSQL & "adrwww = NULL,"
                        End If

                        If Not [oR].IsTELNull Then
                            sSQL = sSQL & "TEL = @TEL,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@TEL", [oR].TEL))
                        Else
                            sSQL = sSQL & "TEL = NULL,"
                        End If

                        If Not [oR].IsMOBILNull Then
                            sSQL = sSQL & "MOBIL = @MOBIL,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@MOBIL", [oR].MOBIL))
                        Else
                            sSQL = sSQL & "MOBIL = NULL,"
                        End If

                        If Not [oR].IsFAXNull Then
                            sSQL = sSQL & "FAX = @FAX,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@FAX", [oR].FAX))
                        Else
                            sSQL = sSQL & "FAX = NULL,"
                        End If

                        If Not [oR].IsdescriptNull Then
                            sSQL = sSQL & "descript = @descript,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@descript", [oR].descript))
                        Else
                            sSQL = sSQL & "descript = NULL,"
                        End If

                        ' Mid removes the trailing comma left by the last SET clause.
                        sSQL = Mid(sSQL, 1, Len(sSQL) - 1)
                        ' If any original key is empty after Utils.NzStr, the update targets the
                        ' single record by NPP.
                        If Utils.NzStr([oR].Item(modresregDT.uidColumn, DataRowVersion.Original)) = vbNullString Or _
                           Utils.NzStr([oR].Item(modresregDT.GORODColumn, DataRowVersion.Original)) = vbNullString Or _
                           Utils.NzStr([oR].Item(modresregDT.namepolColumn, DataRowVersion.Original)) = vbNullString Then
                            sSQL = sSQL & " WHERE NPP = " & dsKPU.modresreg(0).NPP
                        Else
                            ' With all original keys present, the WHERE matches PASSWD '2' plus
                            ' the old uid, GOROD and namepol, so every record sharing them is
                            ' updated.
                            sSQL = sSQL & " WHERE PASSWD = '2'" & " AND uid = @old_uid AND GOROD = @old_GOROD AND namepol = @old_namepol;"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_uid", Utils.NzStr([oR].Item(modresregDT.uidColumn, DataRowVersion.Original))))
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_GOROD", Utils.NzStr([oR].Item(modresregDT.GORODColumn, DataRowVersion.Original))))
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_namepol", Utils.NzStr([oR].Item(modresregDT.namepolColumn, DataRowVersion.Original))))
                        End If
                    Else
                        sSQL = sSQL & "PASSWD = @PASSWD,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@PASSWD", [oR].PASSWD))
                        sSQL = sSQL & "namepol = @namepol,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namepol", [oR].namepol))
                        If Not [oR].IsnamekrNull Then
                            sSQL = sSQL & "namekr = @namekr,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@namekr", [oR].namekr))
                        Else
                            sSQL = sSQL & "namekr = NULL,"
                        End If

                        sSQL = sSQL & "REGION = @REGION,"
                        oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@REGION", [oR]._REGION))
                        If Not [oR].IsdescriptNull Then
                            sSQL = sSQL & "descript = @descript,"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@descript", [oR].descript))
                        Else
                            sSQL = sSQL & "descript = NULL,"
                        End If
                        sSQL = Mid(sSQL, 1, Len(sSQL) - 1)
                        If Utils.NzStr([oR].Item(modresregDT.uidColumn, DataRowVersion.Original)) = vbNullString Or _
                           Utils.NzStr([oR].Item(modresregDT.REGIONColumn, DataRowVersion.Original)) = vbNullString Or _
                           Utils.NzStr([oR].Item(modresregDT.namepolColumn, DataRowVersion.Original)) = vbNullString Then
                            sSQL = sSQL & " WHERE NPP = " & dsKPU.modresreg(0).NPP
                        Else
                            ' The non-"2" branch matches the literal PASSWD '3' with the old uid,
                            ' REGION and namepol. A record whose stored PASSWD is some other value
                            ' is not reached by this WHERE.
                            sSQL = sSQL & " WHERE PASSWD = '3'" & " AND uid = @old_uid AND REGION = @old_REGION AND namepol = @old_namepol;"
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_uid", Utils.NzStr([oR].Item(modresregDT.uidColumn, DataRowVersion.Original))))
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_REGION", Utils.NzStr([oR].Item(modresregDT.REGIONColumn, DataRowVersion.Original))))
                            oParams.Add(New MySql.Data.MySqlClient.MySqlParameter("@old_namepol", Utils.NzStr([oR].Item(modresregDT.namepolColumn, DataRowVersion.Original))))
                        End If
                    End If

                    MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.Text, sSQL, oParams.ToArray())

                    oTransaction.Commit()
                    bCommitted = True
                    ' After the commit the record is reloaded by NPP through
                    ' crud_modresreg_sel_by_NPP so the returned dataset shows stored values.
                    If dsKPU.modresreg.Rows.Count > 0 Then MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_modresreg_sel_by_NPP", dsKPU, New String() {"modresreg"}, New MySql.Data.MySqlClient.MySqlParameter("pNPP", dsKPU.modresreg(0).NPP))
                Case Else
                    sErrorMessage = "Неожиданная ошибка. DataRowState.Added = " & modresregDT.Rows(0).RowState
                    Return Nothing
            End Select
            Return dsKPU

        Catch ex As Data.DBConcurrencyException
            oTransaction.Rollback()
            Throw New SecondLevelException("Запись была измененена другим пользователем.", ex)
        Catch ex As Exception
            sErrorMessage = ex.Message
            If Not oTransaction Is Nothing AndAlso Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            If Not oTransaction Is Nothing Then oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves a dataset's modresreg rows with their inyazres, tabresume and archiv_res children in
    ''' one transaction. It runs modresregNull, then modresregDoUpdate, accepts and commits, and
    ''' reloads modresreg by the first row's NPP.
    ''' </summary>
    Public Function modresregUpdate(ByVal dsKPU As DalreTroService.WDS_TORTEDEX, _
                                    ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter
        Dim taJAZ As New WDS_TORTEDEX_TESTTableAdapters.inyazresTableAdapter
        Dim taRESUME As New WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter
        Dim taARCHIV_RES As New WDS_TORTEDEX_TESTTableAdapters.archiv_resTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ' All four adapters share the cloned connection so their commands can run under one
        ' transaction.
        ta.Connection = oClonedConnection
        taJAZ.Connection = oClonedConnection
        taRESUME.Connection = oClonedConnection
        taARCHIV_RES.Connection = oClonedConnection

        oTransaction = oClonedConnection.BeginTransaction

        ' modresregNull can return False only through modresregCheck. In that case the transaction
        ' is rolled back and Nothing is returned.
        If Not modresregNull(dsKPU, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return Nothing
        End If

        ta.EnlistmodresregInTransaction(oTransaction)
        taJAZ.EnlistinyazresInTransaction(oTransaction)
        taRESUME.EnlisttabresumeInTransaction(oTransaction)
        taARCHIV_RES.Enlistarchiv_resInTransaction(oTransaction)
        Dim bCommitted As Boolean = False


        Try
            ' modresregDoUpdate's Boolean result is not used; failures reach the Catch below as
            ' exceptions.
            modresregDoUpdate(dsKPU, ta, taJAZ, taRESUME, taARCHIV_RES, oClonedConnection, oTransaction)
            dsKPU.AcceptChanges()
            oTransaction.Commit()
            bCommitted = True
            ' The reload runs after the commit and only when modresreg still has rows.
            ' modresregDoUpdate may have cleared and refilled that table with the inserted rows.
            If dsKPU.modresreg.Rows.Count > 0 Then MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_modresreg_sel_by_NPP", dsKPU, New String() {"modresreg"}, New MySql.Data.MySqlClient.MySqlParameter("pNPP", dsKPU.modresreg(0).NPP))
            Return dsKPU
        Catch ex As Exception
            If Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Normalises blank strings to DBNull in modresreg (through modresregCheck), inyazres and
    ''' tabresume before a save. archiv_res rows are not part of this pass.
    ''' </summary>
    Private Function modresregNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean
        If DS.modresreg.Rows.Count > 0 Then
            If modresregCheck(DS, oTransaction, sErrorMessage) = False Then Return False
        End If

        Dim r As DalreTroService.WDS_TORTEDEX.inyazresRow
        For Each r In DS.inyazres.Rows
            If Not (r.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.inyazres.Columns
                    If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        Dim rr As DalreTroService.WDS_TORTEDEX.tabresumeRow
        For Each rr In DS.tabresume.Rows
            If Not (rr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.tabresume.Columns
                    If c.DataType Is GetType(String) AndAlso rr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rr.Item(c.ColumnName)) Then rr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next


        modresregNull = True
    End Function

    ''' <summary>
    ''' Normalises blank String cells of non-deleted uchet_info rows to DBNull. It always returns
    ''' True.
    ''' </summary>
    Private Function uchet_infoNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean
        Dim r As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        For Each r In DS.uchet_info.Rows
            If Not (r.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.uchet_info.Columns
                    If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next
        uchet_infoNull = True
    End Function

    ''' <summary>
    ''' Saves a uchet_info dataset with its kadrvac and archiv_vac rows. It runs uchet_infoNull and
    ''' uchet_infoDoUpdate, accepts and commits, then reloads uchet_info by the first row's NPP with
    ''' constraints switched off.
    ''' </summary>
    Public Function uchet_infoUpdate(ByVal dsPOU As DalreTroService.WDS_TORTEDEX, _
                                    ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX
        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        Dim taKADRVAC As New WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter
        Dim taARCHIV_VAC As New WDS_TORTEDEX_TESTTableAdapters.archiv_vacTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ta.Connection = oClonedConnection


        oTransaction = oClonedConnection.BeginTransaction
        ' uchet_infoNull has no failure path, so this rollback branch is not taken as the code
        ' stands.
        If Not uchet_infoNull(dsPOU, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return Nothing
        End If

        ta.EnlistUCHET_INFOInTransaction(oTransaction)
        taKADRVAC.EnlistKADRVACInTransaction(oTransaction)
        taARCHIV_VAC.EnlistARCHIV_VACInTransaction(oTransaction)
        Dim bCommitted As Boolean = False

        Try
            ' The Boolean result is not read; errors propagate as exceptions to the Catch, which
            ' rolls back unless committed.
            uchet_infoDoUpdate(dsPOU, ta, taKADRVAC, taARCHIV_VAC, oClonedConnection, oTransaction)
            dsPOU.AcceptChanges()
            oTransaction.Commit()
            ' Once set, this flag stops a failing reload from calling Rollback on an already
            ' committed transaction.
            bCommitted = True
            If dsPOU.uchet_info.Rows.Count > 0 Then
                dsPOU.EnforceConstraints = False ' MUST  to REFRESH everything
                MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_uchet_info_sel_by_NPP", dsPOU, New String() {"uchet_info"}, New MySql.Data.MySqlClient.MySqlParameter("pkNPP", dsPOU.uchet_info(0).NPP))
            End If
            Return dsPOU
        Catch ex As Exception
            If Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Applies uchet_info, kadrvac and archiv_vac changes: deletes first, then restores from
    ''' archiv_vac through a procedure, then inserts and updates, merging each written copy back
    ''' into the dataset. The Boolean result is never assigned.
    ''' </summary>
    Private Function uchet_infoDoUpdate(ByVal oDS_POU As DalreTroService.WDS_TORTEDEX, _
                        ByVal dauchet_info As WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter, _
                        ByVal dakadrvac As WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter, _
                        ByVal daarchiv_vac As WDS_TORTEDEX_TESTTableAdapters.archiv_vacTableAdapter, _
                        ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                        ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        Dim ARCHIV_VAC_Deleted As DalreTroService.WDS_TORTEDEX.archiv_vacDataTable = oDS_POU.archiv_vac.GetChanges(DataRowState.Deleted)
        Dim ARCHIV_VAC_Updated As DalreTroService.WDS_TORTEDEX.archiv_vacDataTable = oDS_POU.archiv_vac.GetChanges(DataRowState.Modified)
        Dim ARCHIV_VAC_Added As DalreTroService.WDS_TORTEDEX.archiv_vacDataTable = oDS_POU.archiv_vac.GetChanges(DataRowState.Added)

        Dim KADRVAC_Deleted As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_POU.kadrvac.GetChanges(DataRowState.Deleted)
        Dim KADRVAC_Updated As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_POU.kadrvac.GetChanges(DataRowState.Modified)
        Dim KADRVAC_Added As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS_POU.kadrvac.GetChanges(DataRowState.Added)

        Dim uchet_info_Deleted As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS_POU.uchet_info.GetChanges(DataRowState.Deleted)
        Dim uchet_info_Updated As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS_POU.uchet_info.GetChanges(DataRowState.Modified)
        Dim uchet_info_Added As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS_POU.uchet_info.GetChanges(DataRowState.Added)
        Try 'Update POU
            ' uchet_info rows are deleted here before kadrvac rows. The database must accept that
            ' order for a record and its vacancies to be removed in one save.
            If Not uchet_info_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While uchet_info_Deleted.Rows.Count <> 0
                    dauchet_info.Update(uchet_info_Deleted(0))
                Loop
            End If
            If Not KADRVAC_Deleted Is Nothing Then 'Just delete these. NoProcessing is needed
                Do While KADRVAC_Deleted.Rows.Count <> 0
                    dakadrvac.Update(KADRVAC_Deleted(0))
                Loop
            End If

            ' Deleting an archiv_vac row calls crud_kadrvac_ins_from_archiv_vac_by_idvacansy with
            ' the row's original idvacansy instead of sending a DELETE. The Original version is
            ' needed because a deleted row's Current values cannot be read.
            If Not ARCHIV_VAC_Deleted Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.archiv_vacRow In ARCHIV_VAC_Deleted
                    MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_kadrvac_ins_from_archiv_vac_by_idvacansy", New MySql.Data.MySqlClient.MySqlParameter("p_idvacansy", r.Item(ARCHIV_VAC_Deleted.idvacansyColumn, DataRowVersion.Original)))
                Next
            End If

            If Not uchet_info_Added Is Nothing Then
                ' The dataset's uchet_info table is cleared once, before the inserts. Afterwards
                ' it holds what the merges bring back, not the client's rows.
                oDS_POU.uchet_info.Clear()
                For Each r As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Added
                    dauchet_info.Update(r)
                    ' Merge runs inside the loop, once per inserted row, with the whole copy each
                    ' time. With a primary key, later merges overwrite the same rows; without one,
                    ' each pass would append the copies again.
                    oDS_POU.uchet_info.Merge(uchet_info_Added)
                Next
            End If
            If Not KADRVAC_Added Is Nothing Then
                ' Added kadrvac rows are inserted after the uchet_info inserts, and each pass
                ' merges the whole copy back without clearing the dataset first.
                For Each r As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Added
                    dakadrvac.Update(r)
                    oDS_POU.kadrvac.Merge(KADRVAC_Added)
                Next
            End If
            If Not ARCHIV_VAC_Added Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.archiv_vacRow In ARCHIV_VAC_Added
                    daarchiv_vac.Update(r)
                    oDS_POU.archiv_vac.Merge(ARCHIV_VAC_Added)
                Next
            End If
            ' Updates run after the inserts. Each updated copy is merged back by primary key once
            ' its loop ends.
            If Not uchet_info_Updated Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Updated
                    dauchet_info.Update(r)
                Next
                oDS_POU.uchet_info.Merge(uchet_info_Updated)
            End If
            If Not KADRVAC_Updated Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Updated
                    dakadrvac.Update(r)
                Next
                oDS_POU.kadrvac.Merge(KADRVAC_Updated)
            End If
            If Not ARCHIV_VAC_Updated Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.archiv_vacRow In ARCHIV_VAC_Updated
                    daarchiv_vac.Update(r)
                Next
                oDS_POU.archiv_vac.Merge(ARCHIV_VAC_Updated)
            End If

        Catch ex As Exception
            Throw ex
        Finally
            If Not uchet_info_Added Is Nothing Then uchet_info_Added.Dispose()
            If Not uchet_info_Deleted Is Nothing Then uchet_info_Deleted.Dispose()
            If Not uchet_info_Updated Is Nothing Then uchet_info_Updated.Dispose()
            If Not KADRVAC_Added Is Nothing Then KADRVAC_Added.Dispose()
            If Not KADRVAC_Deleted Is Nothing Then KADRVAC_Deleted.Dispose()
            If Not KADRVAC_Updated Is Nothing Then KADRVAC_Updated.Dispose()
            If Not ARCHIV_VAC_Added Is Nothing Then ARCHIV_VAC_Added.Dispose()
            If Not ARCHIV_VAC_Deleted Is Nothing Then ARCHIV_VAC_Deleted.Dispose()
            If Not ARCHIV_VAC_Updated Is Nothing Then ARCHIV_VAC_Updated.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Counts kadrvac rows whose uid equals vUID. If any exist, it sets an error naming vNAMEKR and
    ''' returns False; otherwise it returns True. The query runs on the caller's transaction.
    ''' </summary>
    Private Function uchet_infoCheckDelete(ByVal vUID As Integer, ByVal vNAMEKR As String, ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, ByRef sErrorMessage As String) As Boolean
        Dim Total As Int32

        Dim sSelect As String
        Dim sWhere As String

        ' vUID is an Integer and is concatenated as digits, for example "  uid = 17".
        sWhere = "  uid = " & vUID.ToString
        sSelect = "SELECT COUNT(*) AS TOTAL_REC FROM kadrvac WHERE " & sWhere

        ' The COUNT(*) result arrives as Object and is converted to Int32 implicitly.
        Total = MySqlHelper.ExecuteScalar(oTransaction, CommandType.Text, sSelect)
        If Total > 0 Then
            ' Example: three kadrvac rows with uid 17 make Total 3, so the message with vNAMEKR is
            ' stored and False is returned.
            sErrorMessage = "УДАЛЕНИЕ НЕВОЗМОЖНО!" & vbCrLf & vNAMEKR & " используется в Картотеке Вакансий " & vbCrLf
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the first row of a uchet_info table through the kartpou adapter inside a transaction,
    ''' after nulling blank strings in every non-deleted row. Concurrency conflicts become
    ''' SecondLevelException; other errors roll back and are rethrown.
    ''' </summary>
    Public Function kartpouUpdate(ByVal table As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable, ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable
        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.kartpouTableAdapter
        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Try
            oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection
            oClonedConnection.ConnectionString = ta.Connection.ConnectionString
            oClonedConnection.Open()
            ta.Connection = oClonedConnection
            oTransaction = oClonedConnection.BeginTransaction

            For Each r As DalreTroService.WDS_TORTEDEX.uchet_infoRow In table.Rows
                If Not (r.RowState = DataRowState.Deleted) Then
                    For Each c As DataColumn In table.Columns
                        If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                    Next
                End If
            Next
            ta.EnlistKARTPOUInTransaction(oTransaction)
            ' Only table(0) is passed to Update, so pending changes in any later rows are not
            ' written by this call.
            ta.Update(table(0))
            oTransaction.Commit()
            ' The caller's table is returned with the first row as the adapter left it after
            ' Update.
            Return table
        Catch ex As Data.DBConcurrencyException
            oTransaction.Rollback()
            Throw New SecondLevelException("Запись была измененена другим пользователем.", ex)
        Catch ex As Exception
            If Not oTransaction Is Nothing Then oTransaction.Rollback()
            Throw ex
        Finally
            If Not oTransaction Is Nothing Then oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Writes every pending change of a kartorg table in one transaction after nulling blank
    ''' strings. The changes are sent row by row from a copy, so the returned table still carries
    ''' its pending row states.
    ''' </summary>
    Public Function KartorgTableUpdate(ByVal table As DalreTroService.WDS_TORTEDEX.kartorgDataTable, _
                              ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX.kartorgDataTable
        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.kartorgTableAdapter
        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Try
            oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection
            oClonedConnection.ConnectionString = ta.Connection.ConnectionString
            oClonedConnection.Open()
            ta.Connection = oClonedConnection
            oTransaction = oClonedConnection.BeginTransaction

            For Each r As DalreTroService.WDS_TORTEDEX.kartorgRow In table.Rows
                If Not (r.RowState = DataRowState.Deleted) Then
                    For Each c As DataColumn In table.Columns
                        If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                    Next
                End If
            Next

            ta.EnlistKARTORGInTransaction(oTransaction)

            ' Not DataRowState.Unchanged flips every bit of the value 2, so the filter covers
            ' Detached, Added, Deleted and Modified. The copy is Nothing when no row is pending.
            Dim myDT As DalreTroService.WDS_TORTEDEX.kartorgDataTable = table.GetChanges(Not DataRowState.Unchanged)
            If Not myDT Is Nothing Then
                ' The rows are copied into an array before the loop. Updating a deleted row
                ' removes it from myDT, which would break a For Each over myDT.Rows.
                Dim aRows(myDT.Rows.Count - 1) As DalreTroService.WDS_TORTEDEX.kartorgRow
                myDT.Rows.CopyTo(aRows, 0)
                For Each r As DalreTroService.WDS_TORTEDEX.kartorgRow In aRows
                    ta.Update(r)
                Next
            End If
            oTransaction.Commit()
            ' The returned table is the caller's own, untouched by the copy's AcceptChanges, so
            ' its rows keep their Added, Modified or Deleted states after the commit.
            Return table
        Catch ex As Exception
            If Not oTransaction Is Nothing Then oTransaction.Rollback()
            Throw ex
        Finally
            If Not oTransaction Is Nothing Then oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Normalises blank String cells of non-deleted uchet_info and kolvakres rows to DBNull before
    ''' an UpdateUchetVakRes save. It always returns True.
    ''' </summary>
    Private Function UchetVakResNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                 ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                 ByRef sErrorMessage As String) As Boolean
        Dim rr As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        For Each rr In DS.uchet_info.Rows
            If Not (rr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.uchet_info.Columns
                    If c.DataType Is GetType(String) AndAlso rr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rr.Item(c.ColumnName)) Then rr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        Dim rrr As DalreTroService.WDS_TORTEDEX.kolvakresRow
        For Each rrr In DS.kolvakres.Rows
            If Not (rrr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.kolvakres.Columns
                    If c.DataType Is GetType(String) AndAlso rrr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rrr.Item(c.ColumnName)) Then rrr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        UchetVakResNull = True
    End Function

    ''' <summary>
    ''' Applies kolvakres and uchet_info changes: kolvakres deletes before uchet_info deletes,
    ''' uchet_info updates and inserts, then kolvakres updates and inserts. kolvakres rows added
    ''' with a new uchet_info record take that record's NPP. It returns True when every step
    ''' succeeds.
    ''' </summary>
    Private Function UchetVakResDoUpdate(ByVal oDS As DalreTroService.WDS_TORTEDEX, _
                    ByVal daUCHET_INFO As WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter, _
                    ByVal daKOLVAKRES As WDS_TORTEDEX_TESTTableAdapters.kolvakresTableAdapter, _
                    ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                    ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        Dim VAKRES_Deleted As DalreTroService.WDS_TORTEDEX.kolvakresDataTable = oDS.kolvakres.GetChanges(DataRowState.Deleted)
        Dim VAKRES_Updated As DalreTroService.WDS_TORTEDEX.kolvakresDataTable = oDS.kolvakres.GetChanges(DataRowState.Modified)
        Dim VAKRES_Added As DalreTroService.WDS_TORTEDEX.kolvakresDataTable = oDS.kolvakres.GetChanges(DataRowState.Added)

        Dim uchet_info_Deleted As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Deleted)
        Dim uchet_info_Updated As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Modified)
        Dim uchet_info_Added As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Added)

        Try
            If Not VAKRES_Deleted Is Nothing Then
                Do While VAKRES_Deleted.Rows.Count <> 0
                    daKOLVAKRES.Update(VAKRES_Deleted(0))
                Loop
            End If
            If Not uchet_info_Deleted Is Nothing Then
                Do While uchet_info_Deleted.Rows.Count <> 0
                    daUCHET_INFO.Update(uchet_info_Deleted(0))
                Loop
            End If

            If Not uchet_info_Updated Is Nothing Then
                For Each UchetInfo_Row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Updated
                    daUCHET_INFO.Update(UchetInfo_Row)
                Next
            End If

            If Not uchet_info_Added Is Nothing Then
                For Each UchetInfo_Row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Added.Rows
                    Dim kolvak() As DalreTroService.WDS_TORTEDEX.kolvakresRow = Nothing
                    ' The matching kolvakres rows are captured by the client-side NPP before the
                    ' insert. Example: a new record with NPP -2 selects added kolvakres rows with
                    ' NPP -2.
                    If Not VAKRES_Added Is Nothing Then kolvak = VAKRES_Added.Select("NPP = " & UchetInfo_Row.NPP)

                    daUCHET_INFO.Update(UchetInfo_Row)
                    ' The dataset's uchet_info table is emptied after each insert and is not
                    ' refilled. After any insert, the caller's reload check in UpdateUchetVakRes
                    ' therefore sees zero rows.
                    oDS.uchet_info.Clear()

                    If Not kolvak Is Nothing Then
                        For Each kolvak_Row As DalreTroService.WDS_TORTEDEX.kolvakresRow In kolvak
                            ' Each captured kolvakres row takes the record's NPP as it stands
                            ' after Update, before the kolvakres inserts below run.
                            kolvak_Row.NPP = UchetInfo_Row.NPP
                        Next
                    End If
                Next
            End If
            If Not VAKRES_Updated Is Nothing Then
                For Each kolvak_Row As DalreTroService.WDS_TORTEDEX.kolvakresRow In VAKRES_Updated
                    daKOLVAKRES.Update(kolvak_Row)
                Next
            End If
            ' kolvakres inserts run last so their NPP values refer to uchet_info records written
            ' above.
            If Not VAKRES_Added Is Nothing Then
                For Each kolvak_Row As DalreTroService.WDS_TORTEDEX.kolvakresRow In VAKRES_Added
                    daKOLVAKRES.Update(kolvak_Row)
                Next
            End If

            UchetVakResDoUpdate = True
        Catch ex As Exception
            Throw ex
        Finally
            If Not VAKRES_Added Is Nothing Then VAKRES_Added.Dispose()
            If Not VAKRES_Deleted Is Nothing Then VAKRES_Deleted.Dispose()
            If Not VAKRES_Updated Is Nothing Then VAKRES_Updated.Dispose()
            If Not uchet_info_Added Is Nothing Then uchet_info_Added.Dispose()
            If Not uchet_info_Deleted Is Nothing Then uchet_info_Deleted.Dispose()
            If Not uchet_info_Updated Is Nothing Then uchet_info_Updated.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves uchet_info and kolvakres changes in one transaction, then reloads both tables for the
    ''' first record's NPP. The two dates are passed to the reload procedure. It returns False only
    ''' when the normalisation step fails; errors are rethrown after rollback.
    ''' </summary>
    Public Function UpdateUchetVakRes(ByVal oDS As DalreTroService.WDS_TORTEDEX, ByVal dDateVakSved As Date, ByVal dDateResSved As Date, _
                                   ByRef sErrorMessage As String) As Boolean

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        Dim taKOLVAKRES As New WDS_TORTEDEX_TESTTableAdapters.kolvakresTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ta.Connection = oClonedConnection
        ' The kolvakres adapter shares the cloned connection with the uchet_info adapter so both
        ' can use the one transaction.
        taKOLVAKRES.Connection = oClonedConnection

        oTransaction = oClonedConnection.BeginTransaction
        If Not UchetVakResNull(oDS, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return False
        End If
        ta.EnlistUCHET_INFOInTransaction(oTransaction)
        taKOLVAKRES.EnlistKOLVAKRESInTransaction(oTransaction)
        Dim bCommitted As Boolean = False

        Try
            UchetVakResDoUpdate(oDS, ta, taKOLVAKRES, oClonedConnection, oTransaction)
            oDS.AcceptChanges()
            oTransaction.Commit()
            bCommitted = True
            ' The reload happens only if uchet_info still holds rows. When records were added,
            ' UchetVakResDoUpdate has cleared that table, so the reload is skipped.
            If oDS.uchet_info.Rows.Count > 0 Then
                Dim kodELNOLIN As Integer = 0
                ' NPP is read before oDS.Clear empties every table; it is the only value the
                ' reload needs from the old contents.
                kodELNOLIN = oDS.uchet_info(0).NPP
                oDS.Clear()

                ' One procedure call fills two tables, uchet_info and kolvakres in that order.
                ' Both dates are sent as "yyyy-MM-dd" strings.
                MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_uchet_info_kolvakres_sel_by_NPP", _
                                                               oDS, New String() {"uchet_info", "kolvakres"}, _
                                                               New MySql.Data.MySqlClient.MySqlParameter("pkNPP", kodELNOLIN), _
                                                               New MySql.Data.MySqlClient.MySqlParameter("kv_vakDATE_SVED", dDateVakSved.ToString("yyyy-MM-dd")), _
                                                               New MySql.Data.MySqlClient.MySqlParameter("kv_resDATE_SVED", dDateResSved.ToString("yyyy-MM-dd")))
            End If
            Return True
        Catch ex As Exception
            If Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Signs a user in and returns session details through ByRef arguments. Param1/Param2 are
    ''' checked over HTTP, and a user id of 0 returns the literal "Param1" with the arguments
    ''' untouched. On success Param1 receives the user id, Param3 a CODUOZ value looked up by login
    ''' (or a uchet_info gorod as fallback), and Param4 the VERS setting. The function returns
    ''' "1.00"; sReportServerURL is not assigned.
    ''' </summary>
    Public Function HelloWorld(ByRef Param1 As String, ByVal Param2 As String, ByRef Param3 As String, ByRef Param4 As String, ByRef sReportServerURL As String) As String
        Dim userdID As Int32 = CheckDrupalPassword(Param1, Param2)
        ' The failure result is the literal text "Param1", so callers must compare against that
        ' string rather than test for Nothing.
        If userdID = 0 Then Return "Param1"
        'Param1 - в Param1 вернули userid
        'Param2 - passwod
        'Param3 - login
        Param1 = userdID

        Dim ta As New DS_CLTableAdapters.clczTableAdapter

        ' The login is bound as a parameter on the clcz adapter's connection string. Utils.NzStr
        ' turns the scalar result into the String that the next line tests for emptiness.
        Param3 = Utils.NzStr(MySqlHelper.ExecuteScalar(ta.Connection.ConnectionString, CommandType.Text, "SELECT CODUOZ from clcz where LOGIN = @login", New MySql.Data.MySqlClient.MySqlParameter("@login", Param3)))
        ' If no CODUOZ was found, gorod is read from the uchet_info record whose uid is the
        ' signed-in user's id. The id is an Integer, so it is concatenated as digits.
        If Param3 = vbNullString Then Param3 = ReturnScalar("SELECT gorod FROM uchet_info WHERE uid = " & userdID)
        ' The parameter row coded 'VERS' supplies Param4 through the same SELECT-guarded helper.
        Param4 = ReturnScalar("SELECT ParDecode from tabnastr WHERE ParCod = 'VERS'")

        Return "1.00"
    End Function
    ''' <summary>
    ''' Sends the login and password as query parameters in an HTTP GET and reads the response body
    ''' as UTF-8. It strips markup tags and converts the rest to an Int32 user id.
    ''' </summary>
    Private Function CheckDrupalPassword(ByVal sUser As String, ByVal sPassword As String) As Int32
        Dim myHttpWebRequest As System.Net.HttpWebRequest
        Dim myHttpWebResponse As System.Net.HttpWebResponse
        Dim myWebStream As System.IO.Stream
        Dim myStream As System.IO.StreamReader
        ' Uri.EscapeDataString percent-encodes both values, so a password containing "&" or a
        ' space becomes "%26" or "%20" and cannot split or end the query string.
        Dim sUrl As String = "http://www.jobportal.example/user_exist.php" & _
        "?login=" & Uri.EscapeDataString(sUser) & _
        "&pass=" & Uri.EscapeDataString(sPassword)
        myHttpWebRequest = System.Net.HttpWebRequest.Create(New System.Uri(sUrl))
        myHttpWebRequest.MaximumAutomaticRedirections = 4
        ' MaximumResponseHeadersLength is measured in kilobytes, so response headers are capped at
        ' 4 KB. Redirects are limited to four hops by the line above.
        myHttpWebRequest.MaximumResponseHeadersLength = 4
        myHttpWebRequest.Method = "GET"
        ' GetResponse runs before the Try block. A connection failure or an error status surfaces
        ' as a WebException with nothing yet to close.
        myHttpWebResponse = myHttpWebRequest.GetResponse
        Try

            myWebStream = myHttpWebResponse.GetResponseStream()


            myStream = New System.IO.StreamReader(myWebStream, System.Text.Encoding.UTF8)


            ' Example: a body of "<p>57</p>" becomes "57" after StripTags, giving 57. A body that
            ' is not numeric after stripping makes CInt throw InvalidCastException.
            CheckDrupalPassword = CInt(StripTags(myStream.ReadToEnd()))
        Finally
            ' myStream is still Nothing if GetResponseStream or the reader constructor threw,
            ' hence the check. The response is closed in every case.
            If Not myStream Is Nothing Then myStream.Close()
            myHttpWebResponse.Close()
        End Try
    End Function
    ''' <summary>
    ''' The pattern "&lt;.*?&gt;" is non-greedy, so each tag is removed on its own:
    ''' "&lt;b&gt;7&lt;/b&gt;" gives "7". Because "." does not match a newline, a tag split across
    ''' lines is left in the text.
    ''' </summary>
    Function StripTags(ByVal html As String) As String
        ' Удаляем все теги
        Return System.Text.RegularExpressions.Regex.Replace(html, "<.*?>", "")
    End Function

    ''' <summary>
    ''' Normalises blank String cells to DBNull in non-deleted rows of uchet_info, kadrvac,
    ''' modresreg and tabresume before an UpdateUchetModRes save. It always returns True.
    ''' </summary>
    Private Function UchetModResNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean

        Dim rr As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        For Each rr In DS.uchet_info.Rows
            If Not (rr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.uchet_info.Columns
                    If c.DataType Is GetType(String) AndAlso rr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rr.Item(c.ColumnName)) Then rr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        Dim rrr As DalreTroService.WDS_TORTEDEX.kadrvacRow
        For Each rrr In DS.kadrvac.Rows
            If Not (rrr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.kadrvac.Columns
                    If c.DataType Is GetType(String) AndAlso rrr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rrr.Item(c.ColumnName)) Then rrr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        Dim rrrr As DalreTroService.WDS_TORTEDEX.modresregRow
        For Each rrrr In DS.modresreg.Rows
            If Not (rrrr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.modresreg.Columns
                    If c.DataType Is GetType(String) AndAlso rrrr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rrrr.Item(c.ColumnName)) Then rrrr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        Dim rrrrr As DalreTroService.WDS_TORTEDEX.tabresumeRow
        For Each rrrrr In DS.tabresume.Rows
            If Not (rrrrr.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.tabresume.Columns
                    If c.DataType Is GetType(String) AndAlso rrrrr.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(rrrrr.Item(c.ColumnName)) Then rrrrr.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next

        UchetModResNull = True
    End Function

    ''' <summary>
    ''' Applies changes to four tables: uchet_info, kadrvac, modresreg and tabresume. Deletes come
    ''' first (kadrvac, tabresume, uchet_info, modresreg), then uchet_info updates and inserts, then
    ''' modresreg updates and inserts, then kadrvac and tabresume updates and inserts. A new
    ''' uchet_info or modresreg record whose city and key already own child rows in the database is
    ''' not inserted, and its pending children are dropped. The flag optionally copies the
    ''' uchet_info NPP into the first modresreg row.
    ''' </summary>
    Private Function UchetModResDoUpdate(ByVal oDS As DalreTroService.WDS_TORTEDEX, _
                    ByVal dauchet_info As WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter, _
                    ByVal dakadrvac As WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter, _
                    ByVal damodresreg As WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter, _
                    ByVal databresume As WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter, _
                    ByVal bMustSync_uchet_info_modresreg As Boolean, _
                    ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                    ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        Dim KADRVAC_Deleted As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS.kadrvac.GetChanges(DataRowState.Deleted)
        Dim KADRVAC_Updated As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS.kadrvac.GetChanges(DataRowState.Modified)
        Dim KADRVAC_Added As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = oDS.kadrvac.GetChanges(DataRowState.Added)

        Dim modresreg_Deleted As DalreTroService.WDS_TORTEDEX.modresregDataTable = oDS.modresreg.GetChanges(DataRowState.Deleted)
        ' These two copies are taken only after the uchet_info phase, so a uchet_npp value written
        ' into modresreg(0) there is part of what gets saved.
        Dim modresreg_Updated As DalreTroService.WDS_TORTEDEX.modresregDataTable
        Dim modresreg_Added As DalreTroService.WDS_TORTEDEX.modresregDataTable

        Dim RESUME_Deleted As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS.tabresume.GetChanges(DataRowState.Deleted)
        Dim RESUME_Updated As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS.tabresume.GetChanges(DataRowState.Modified)
        Dim RESUME_Added As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS.tabresume.GetChanges(DataRowState.Added)

        Dim uchet_info_Deleted As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Deleted)
        Dim uchet_info_Updated As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Modified)
        Dim uchet_info_Added As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = oDS.uchet_info.GetChanges(DataRowState.Added)

        Try
            ' Children go before parents: kadrvac and tabresume rows are deleted before the
            ' uchet_info and modresreg records they belong to.
            If Not KADRVAC_Deleted Is Nothing Then
                Do While KADRVAC_Deleted.Rows.Count <> 0
                    dakadrvac.Update(KADRVAC_Deleted(0))
                Loop
            End If
            If Not RESUME_Deleted Is Nothing Then
                Do While RESUME_Deleted.Rows.Count <> 0
                    databresume.Update(RESUME_Deleted(0))
                Loop
            End If
            If Not uchet_info_Deleted Is Nothing Then
                Do While uchet_info_Deleted.Rows.Count <> 0
                    dauchet_info.Update(uchet_info_Deleted(0))
                Loop
            End If
            If Not modresreg_Deleted Is Nothing Then
                Do While modresreg_Deleted.Rows.Count <> 0
                    damodresreg.Update(modresreg_Deleted(0))
                Loop
            End If

            If Not uchet_info_Updated Is Nothing Then
                For Each UchetInfo_Row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Updated
                    dauchet_info.Update(UchetInfo_Row)
                    If bMustSync_uchet_info_modresreg Then
                        ' With the flag set, the first modresreg row is linked to the updated
                        ' record's NPP. This needs at least one modresreg row in the dataset,
                        ' otherwise indexing (0) throws.
                        oDS.modresreg(0).uchet_npp = UchetInfo_Row.NPP
                    End If
                Next
            End If

            If Not uchet_info_Added Is Nothing Then
                ' The dataset's uchet_info table is emptied before the inserts and is not refilled
                ' here.
                oDS.uchet_info.Clear()
                For Each UchetInfo_Row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In uchet_info_Added.Rows
                    Dim ExistingData() As DalreTroService.WDS_TORTEDEX.kadrvacRow
                    ' Counts kadrvac rows already joined to a pou_type 3 uchet_info record with
                    ' the same gorod and rnn. The count runs through ReturnScalarWithParams on a
                    ' separate connection, outside this transaction.
                    If Utils.NzInt(ReturnScalarWithParams("SELECT count(*) AS total FROM " & _
                                   "  kadrvac INNER JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP" & _
                                   " WHERE (uchet_info.pou_type = 3)" & _
                                           " AND   (uchet_info.gorod = @gorod)" & _
                                           "   AND   (uchet_info.rnn = @rnn) ", _
                                   New MySql.Data.MySqlClient.MySqlParameter("@gorod", UchetInfo_Row.gorod), _
                                   New MySql.Data.MySqlClient.MySqlParameter("@rnn", UchetInfo_Row.rnn))) = 0 Then
                        ExistingData = Nothing
                        ' A zero count allows the insert. The kadrvac rows added with this record
                        ' are captured by its client-side NPP before the insert changes it.
                        If Not KADRVAC_Added Is Nothing Then ExistingData = KADRVAC_Added.Select("NPP = " & UchetInfo_Row.NPP)
                        dauchet_info.Update(UchetInfo_Row)
                        If bMustSync_uchet_info_modresreg Then oDS.modresreg(0).uchet_npp = UchetInfo_Row.NPP
                        If Not ExistingData Is Nothing Then
                            For Each myRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In ExistingData
                                ' Captured vacancies are re-pointed at the NPP the record has
                                ' after Update, before the kadrvac inserts near the end run.
                                myRow.NPP = UchetInfo_Row.NPP
                            Next
                        End If
                    ElseIf Not KADRVAC_Added Is Nothing Then
                        ' A non-zero count skips the record. Its added vacancies are found in a
                        ' copy and removed from KADRVAC_Added by idvacansy, so the later insert
                        ' loop does not send them. Example: a count of 2 for the same gorod and
                        ' rnn drops every pending vacancy whose NPP matches the skipped record.
                        Dim aData() As DalreTroService.WDS_TORTEDEX.kadrvacRow = KADRVAC_Added.Copy.Select("(NPP = " & UchetInfo_Row.NPP & ")")
                        If aData.Length > 0 Then
                            For Each myRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In aData
                                KADRVAC_Added.Rows.Remove(KADRVAC_Added.FindByidvacansy(myRow.idvacansy))
                            Next
                        End If
                    End If
                Next
            End If

            ' Taken after the uchet_info phase; see the declarations above for why this order
            ' matters.
            modresreg_Updated = oDS.modresreg.GetChanges(DataRowState.Modified)
            modresreg_Added = oDS.modresreg.GetChanges(DataRowState.Added)

            If Not modresreg_Updated Is Nothing Then
                For Each modresreg_Row As DalreTroService.WDS_TORTEDEX.modresregRow In modresreg_Updated
                    damodresreg.Update(modresreg_Row)
                Next
            End If

            If Not modresreg_Added Is Nothing Then
                ' The dataset's modresreg table is emptied before the inserts and is not refilled
                ' here.
                oDS.modresreg.Clear()
                For Each modresreg_Row As DalreTroService.WDS_TORTEDEX.modresregRow In modresreg_Added.Rows
                    Dim ExistingData() As DalreTroService.WDS_TORTEDEX.tabresumeRow
                    ' Counts resume rows already joined to a modresreg record with PASSWD 3 and
                    ' the same GOROD and LOGIN, again outside the transaction.
                    If Utils.NzInt(ReturnScalarWithParams("SELECT count(*) as total FROM " & _
                                   "  resume  as tabresume INNER JOIN modresreg " & _
                                   "  ON modresreg.NPP = tabresume.CODREG" & _
                                   " WHERE " & _
                                   " (modresreg.PASSWD = 3)" & _
                                           " AND   (modresreg.GOROD = @GOROD)" & _
                                           "   AND (modresreg.LOGIN = @LOGIN) ", _
                                   New MySql.Data.MySqlClient.MySqlParameter("@GOROD", modresreg_Row.GOROD), _
                                   New MySql.Data.MySqlClient.MySqlParameter("@LOGIN", modresreg_Row.LOGIN))) = 0 Then
                        ExistingData = Nothing
                        ' A zero count allows the insert. Resume rows added for this record are
                        ' captured by its client-side NPP through CODREG.
                        If Not RESUME_Added Is Nothing Then ExistingData = RESUME_Added.Select("CODREG = " & modresreg_Row.NPP)
                        damodresreg.Update(modresreg_Row)
                        If Not ExistingData Is Nothing Then
                            For Each myRow As DalreTroService.WDS_TORTEDEX.tabresumeRow In ExistingData
                                myRow.CODREG = modresreg_Row.NPP
                            Next
                        End If
                    ElseIf Not RESUME_Added Is Nothing Then
                        ' A non-zero count skips the record. Its pending resume rows are removed
                        ' from RESUME_Added by NPP, so they are not inserted below.
                        Dim aData() As DalreTroService.WDS_TORTEDEX.tabresumeRow = RESUME_Added.Copy.Select("(CODREG = " & modresreg_Row.NPP & ")")
                        If aData.Length > 0 Then
                            For Each myRow As DalreTroService.WDS_TORTEDEX.tabresumeRow In aData
                                RESUME_Added.Rows.Remove(RESUME_Added.FindByNPP(myRow.NPP))
                            Next
                        End If
                    End If
                Next
            End If

            If Not KADRVAC_Updated Is Nothing Then
                For Each myRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Updated
                    dakadrvac.Update(myRow)
                Next
            End If
            If Not RESUME_Updated Is Nothing Then
                For Each myRow As DalreTroService.WDS_TORTEDEX.tabresumeRow In RESUME_Updated
                    databresume.Update(myRow)
                Next
            End If
            ' kadrvac and tabresume inserts come last, after every parent they may reference has
            ' been inserted or skipped.
            If Not KADRVAC_Added Is Nothing Then
                For Each myRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In KADRVAC_Added
                    dakadrvac.Update(myRow)
                Next
            End If
            If Not RESUME_Added Is Nothing Then
                For Each myRow As DalreTroService.WDS_TORTEDEX.tabresumeRow In RESUME_Added
                    databresume.Update(myRow)
                Next
            End If

            UchetModResDoUpdate = True
        Catch ex As Exception
            Throw ex
        Finally
            If Not KADRVAC_Added Is Nothing Then KADRVAC_Added.Dispose()
            If Not KADRVAC_Deleted Is Nothing Then KADRVAC_Deleted.Dispose()
            If Not KADRVAC_Updated Is Nothing Then KADRVAC_Updated.Dispose()
            If Not uchet_info_Added Is Nothing Then uchet_info_Added.Dispose()
            If Not uchet_info_Deleted Is Nothing Then uchet_info_Deleted.Dispose()
            If Not uchet_info_Updated Is Nothing Then uchet_info_Updated.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves uchet_info, kadrvac, modresreg and tabresume changes in one transaction through
    ''' UchetModResNull and UchetModResDoUpdate. The flag passes straight to UchetModResDoUpdate.
    ''' After the commit the dataset is emptied and returned, so callers must reload anything they
    ''' want to show.
    ''' </summary>
    Public Function UpdateUchetModRes(ByVal oDS As DalreTroService.WDS_TORTEDEX, _
                                    ByVal bMustSync_uchet_info_modresreg As Boolean, _
                                    ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        Dim taKADRVAC As New WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter
        Dim taMODRESREG As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter
        Dim taRESUME As New WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter


        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ta.Connection = oClonedConnection
        taKADRVAC.Connection = oClonedConnection
        taMODRESREG.Connection = oClonedConnection
        taRESUME.Connection = oClonedConnection

        oTransaction = oClonedConnection.BeginTransaction
        ' UchetModResNull has no failure path, so this rollback-and-return branch is not taken as
        ' the code stands.
        If Not UchetModResNull(oDS, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return Nothing
        End If
        ta.EnlistUCHET_INFOInTransaction(oTransaction)
        taKADRVAC.EnlistKADRVACInTransaction(oTransaction)
        taMODRESREG.EnlistmodresregInTransaction(oTransaction)
        taRESUME.EnlisttabresumeInTransaction(oTransaction)


        Try
            UchetModResDoUpdate(oDS, ta, taKADRVAC, taMODRESREG, taRESUME, bMustSync_uchet_info_modresreg, oClonedConnection, oTransaction)
            oDS.AcceptChanges()
            oTransaction.Commit()
            ' Clear runs after the commit, so the returned dataset keeps its schema but holds no
            ' rows.
            oDS.Clear()
            Return oDS
        Catch ex As Exception
            ' This Rollback runs for any failure in the Try block, including one raised after
            ' Commit has already completed.
            oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Loads the result of any SELECT into the uchet_info table of a new dataset with constraints
    ''' off, so partial or duplicate rows load without constraint errors. Text that does not start
    ''' with SELECT, after upper-casing, returns Nothing.
    ''' </summary>
    Public Function uchet_infoFillFree(ByVal sSqlExpresion As String) As DalreTroService.WDS_TORTEDEX
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.uchet_infoTableAdapter
        Dim DS As New DalreTroService.WDS_TORTEDEX
        DS.EnforceConstraints = False
        ' The result set fills the table named in the array. The adapter only supplies the
        ' connection string and is disposed right after.
        MySqlHelper.FillDataset(ta.Connection.ConnectionString, CommandType.Text, sSqlExpresion, DS, New String() {"uchet_info"})
        ta.Dispose()
        Return DS
    End Function
    ''' <summary>
    ''' Same pattern for kadrvac: a guarded SELECT fills just the kadrvac table of a fresh,
    ''' constraint-free dataset; other tables stay empty.
    ''' </summary>
    Public Function kadrvacFillFree(ByVal sSqlExpresion As String) As DalreTroService.WDS_TORTEDEX
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.kadrvacTableAdapter
        Dim DS As New DalreTroService.WDS_TORTEDEX
        DS.EnforceConstraints = False
        MySqlHelper.FillDataset(ta.Connection.ConnectionString, CommandType.Text, sSqlExpresion, DS, New String() {"kadrvac"})
        ta.Dispose()
        Return DS
    End Function
    ''' <summary>
    ''' Same pattern for tabresume. TabResumeDoUpdate's sibling modresregFillFree is the variant
    ''' used inside a save, on its own connection.
    ''' </summary>
    Public Function tabresumeFillFree(ByVal sSqlExpresion As String) As DalreTroService.WDS_TORTEDEX
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter
        Dim DS As New DalreTroService.WDS_TORTEDEX
        DS.EnforceConstraints = False
        MySqlHelper.FillDataset(ta.Connection.ConnectionString, CommandType.Text, sSqlExpresion, DS, New String() {"tabresume"})
        ta.Dispose()
        Return DS
    End Function
    ''' <summary>
    ''' Same pattern for modresreg. TabResumeDoUpdate calls it with a concatenated uchet_npp filter
    ''' to find the record tied to a uchet_info NPP.
    ''' </summary>
    Public Function modresregFillFree(ByVal sSqlExpresion As String) As DalreTroService.WDS_TORTEDEX
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter
        Dim DS As New DalreTroService.WDS_TORTEDEX
        DS.EnforceConstraints = False
        MySqlHelper.FillDataset(ta.Connection.ConnectionString, CommandType.Text, sSqlExpresion, DS, New String() {"modresreg"})
        ta.Dispose()
        Return DS
    End Function
    ''' <summary>
    ''' Writes a modresreg table through MyUpdate in one transaction. When the first row is deleted,
    ''' its inyazres and resume children are removed first by the row's original NPP. Concurrency
    ''' conflicts become SecondLevelException; other errors set sErrorMessage, roll back and are
    ''' rethrown.
    ''' </summary>
    Public Function modresregTableUpdate(ByVal table As DalreTroService.WDS_TORTEDEX.modresregDataTable, _
                                       ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX.modresregDataTable
        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter
        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Try
            oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection
            oClonedConnection.ConnectionString = ta.Connection.ConnectionString
            oClonedConnection.Open()
            ta.Connection = oClonedConnection
            oTransaction = oClonedConnection.BeginTransaction

            For Each r As DalreTroService.WDS_TORTEDEX.modresregRow In table.Rows
                If Not (r.RowState = DataRowState.Deleted) Then
                    For Each c As DataColumn In table.Columns
                        If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                    Next
                End If
            Next

            ' Only Rows(0) is tested, so child rows are removed for the first deleted record
            ' alone; an empty table throws IndexOutOfRangeException here.
            If table.Rows(0).RowState = DataRowState.Deleted Then
                ' The procedures run on the transaction before the adapter deletes the parent, so
                ' the parent is no longer referenced when MyUpdate removes it.
                MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_inyazres_del_by_codres", New MySql.Data.MySqlClient.MySqlParameter("pCODRES", table.Rows(0).Item(table.NPPColumn, DataRowVersion.Original)))
                MySqlHelper.ExecuteNonQuery(oTransaction, CommandType.StoredProcedure, "crud_resume_del_by_CODREG", New MySql.Data.MySqlClient.MySqlParameter("pCODREG", table.Rows(0).Item(table.NPPColumn, DataRowVersion.Original)))
            End If

            ta.EnlistmodresregInTransaction(oTransaction)
            ' MyUpdate receives the whole table, so every pending row is sent, not just Rows(0).
            ta.MyUpdate(table)
            oTransaction.Commit()
            Return table
        Catch ex As Data.DBConcurrencyException
            oTransaction.Rollback()
            Throw New SecondLevelException("Запись была измененена другим пользователем.", ex)
        Catch ex As Exception
            sErrorMessage = ex.Message
            If Not oTransaction Is Nothing Then oTransaction.Rollback()
            Throw ex
        Finally
            If Not oTransaction Is Nothing Then oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves tabresume changes and, when the dataset has a uchet_info row of pou_type 2 or 3,
    ''' creates or refreshes the linked modresreg record so new resumes can point at it. After the
    ''' commit it reloads the first resume by NPP.
    ''' </summary>
    Public Function TabResumeUpdate(ByVal dsRESUME As DalreTroService.WDS_TORTEDEX, _
                                    ByRef sErrorMessage As String) As DalreTroService.WDS_TORTEDEX

        Dim ta As New WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter
        Dim taMODRESREG As New WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter

        Dim oClonedConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim oTransaction As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        oClonedConnection = New MySql.Data.MySqlClient.MySqlConnection

        oClonedConnection.ConnectionString = ta.Connection.ConnectionString
        oClonedConnection.Open()
        ta.Connection = oClonedConnection

        oTransaction = oClonedConnection.BeginTransaction
        ' TabResumeNull has no failure path, so this rollback branch is not taken as the code
        ' stands.
        If Not TabResumeNull(dsRESUME, oTransaction, sErrorMessage) Then
            oTransaction.Rollback()
            Return Nothing
        End If
        ta.EnlisttabresumeInTransaction(oTransaction)
        taMODRESREG.EnlistmodresregInTransaction(oTransaction)
        Dim bCommitted As Boolean = False

        Try
            TabResumeDoUpdate(dsRESUME, ta, taMODRESREG, oClonedConnection, oTransaction)
            dsRESUME.AcceptChanges()
            oTransaction.Commit()
            bCommitted = True
            If dsRESUME.tabresume.Rows.Count > 0 Then
                Dim kod As Integer
                kod = dsRESUME.tabresume(0).NPP
                dsRESUME.EnforceConstraints = False
                ' The name "TabResume" differs from the table's name only in case. DataSet table
                ' lookup ignores case when just one table matches, so this fills the tabresume
                ' table.
                MySqlHelper.FillDataset(oClonedConnection, CommandType.StoredProcedure, "crud_resume_sel_by_NPP", dsRESUME, New String() {"TabResume"}, New MySql.Data.MySqlClient.MySqlParameter("pNPP", kod))
            End If
            Return dsRESUME
        Catch ex As Exception
            If Not bCommitted Then oTransaction.Rollback()
            Throw ex
        Finally
            oTransaction.Dispose()
            oClonedConnection.Close()
            oClonedConnection.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Writes tabresume deletes and updates, ensures a modresreg record exists for the dataset's
    ''' first uchet_info row when its pou_type is 2 or 3, then inserts new resumes with CODREG set
    ''' to that record's NPP. The Boolean result is never assigned.
    ''' </summary>
    Private Function TabResumeDoUpdate(ByVal oDS_RESUME As DalreTroService.WDS_TORTEDEX, _
                       ByVal daTabResume As WDS_TORTEDEX_TESTTableAdapters.tabresumeTableAdapter, _
                       ByVal daModresreg As WDS_TORTEDEX_TESTTableAdapters.modresregTableAdapter, _
                       ByVal oConnection As MySql.Data.MySqlClient.MySqlConnection, _
                       ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction) As Boolean

        Dim DELETED As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_RESUME.tabresume.GetChanges(DataRowState.Deleted)
        Dim UPDATED As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_RESUME.tabresume.GetChanges(DataRowState.Modified)
        Dim ADDED As DalreTroService.WDS_TORTEDEX.tabresumeDataTable = oDS_RESUME.tabresume.GetChanges(DataRowState.Added)

        Try
            If Not DELETED Is Nothing Then
                ' Each successful delete removes row 0 from the copy, which is what moves the loop
                ' forward.
                Do While DELETED.Rows.Count <> 0
                    daTabResume.Update(DELETED(0))
                Loop
            End If

            If Not UPDATED Is Nothing Then
                For Each r As DalreTroService.WDS_TORTEDEX.tabresumeRow In UPDATED
                    daTabResume.Update(r)
                Next
                ' The updated copies are merged back by primary key so the dataset shows the
                ' written values.
                oDS_RESUME.tabresume.Merge(UPDATED)
            End If

            Dim resume_modresreg_Row As DalreTroService.WDS_TORTEDEX.modresregRow = Nothing
            If Not oDS_RESUME.uchet_info Is Nothing AndAlso oDS_RESUME.uchet_info.Rows.Count > 0 Then
                Dim pou_type As Integer = 0
                Dim uchet_info_Row As DalreTroService.WDS_TORTEDEX.uchet_infoRow = oDS_RESUME.uchet_info(0)
                ' pou_type stays 0 when the column is DBNull. A missing type therefore skips the
                ' modresreg step, and new resumes keep their CODREG.
                If Not uchet_info_Row.Ispou_typeNull Then pou_type = uchet_info_Row.pou_type

                Select Case pou_type
                    Case 2, 3
                        ' The lookup goes through modresregFillFree on its own connection, so it
                        ' sees only committed modresreg data. The NPP is concatenated as digits,
                        ' for example "... uchet_npp = 42".
                        Dim myd As DalreTroService.WDS_TORTEDEX = modresregFillFree("select * from modresreg where uchet_npp = " & uchet_info_Row.NPP)
                        If myd.modresreg.Rows.Count = 0 Then
                            ' A new modresreg row starts with LINE_VER 0 and FL_SEL 0. The rest of
                            ' its values are copied from the uchet_info row before it is added to
                            ' the table.
                            resume_modresreg_Row = myd.modresreg.NewRow()
                            resume_modresreg_Row.LINE_VER = 0
                            resume_modresreg_Row.FL_SEL = 0
                            If Not UpdateModResRegRow(resume_modresreg_Row, uchet_info_Row) Then Exit Function
                            myd.modresreg.AddmodresregRow(resume_modresreg_Row)
                        Else
                            resume_modresreg_Row = myd.modresreg(0)
                            ' An existing record is refreshed from the uchet_info row, which marks
                            ' it Modified so the adapter writes an UPDATE.
                            If Not UpdateModResRegRow(resume_modresreg_Row, uchet_info_Row) Then Exit Function
                        End If
                        ' The adapter inserts or updates the record depending on the row state set
                        ' above. The NPP it holds afterwards is what new resumes receive.
                        daModresreg.Update(resume_modresreg_Row)
                End Select
            End If

            If Not ADDED Is Nothing Then
                ' The dataset's tabresume table is emptied before the inserts. The merges inside
                ' the loop then bring back the inserted rows.
                oDS_RESUME.tabresume.Clear()
                For Each r As DalreTroService.WDS_TORTEDEX.tabresumeRow In ADDED
                    ' When no modresreg record was produced, the resume keeps the CODREG it
                    ' arrived with.
                    If Not resume_modresreg_Row Is Nothing Then r.CODREG = resume_modresreg_Row.NPP
                    daTabResume.Update(r)
                    oDS_RESUME.tabresume.Merge(ADDED)
                Next
            End If

        Catch ex As Exception
            Throw ex
        Finally
            If Not ADDED Is Nothing Then ADDED.Dispose()
            If Not DELETED Is Nothing Then DELETED.Dispose()
            If Not UPDATED Is Nothing Then UPDATED.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Copies a uchet_info row's fields onto a modresreg row inside one BeginEdit/EndEdit block. A
    ''' null source field leaves the target's current value in place. Some values move between
    ''' differently named columns, for example rnn to LOGIN, familyk to FAM, emailk to EMAIL and
    ''' adrwww to url. It returns True in every case.
    ''' </summary>
    Private Function UpdateModResRegRow(ByVal omodresregRow As DalreTroService.WDS_TORTEDEX.modresregRow, ByVal ouchet_infoRow As DalreTroService.WDS_TORTEDEX.uchet_infoRow) As Boolean
        omodresregRow.BeginEdit()
        omodresregRow.uchet_npp = ouchet_infoRow.NPP
        ' DATEIZ always ends as today's date. The test only skips the assignment when it already
        ' holds today.
        If omodresregRow.IsDATEIZNull OrElse omodresregRow.DATEIZ <> Date.Today Then omodresregRow.DATEIZ = Date.Today
        If Not ouchet_infoRow.IsuidNull Then omodresregRow.uid = ouchet_infoRow.uid
        If Not ouchet_infoRow.Is_regionNull Then omodresregRow._REGION = ouchet_infoRow._region
        If Not ouchet_infoRow.IsgorodNull Then omodresregRow.GOROD = ouchet_infoRow.gorod
        If Not ouchet_infoRow.IsnamepolNull Then omodresregRow.namepol = ouchet_infoRow.namepol
        If Not ouchet_infoRow.IsnamekrNull Then omodresregRow.namekr = ouchet_infoRow.namekr
        If Not ouchet_infoRow.IsrnnNull Then omodresregRow.LOGIN = ouchet_infoRow.rnn
        ' PASSWD is copied from pou_type without a null check. A DBNull pou_type makes the typed
        ' accessor throw StrongTypingException.
        omodresregRow.PASSWD = ouchet_infoRow.pou_type
        If Not ouchet_infoRow.IsdatebegNull Then omodresregRow.DATEBEG = ouchet_infoRow.datebeg
        If Not ouchet_infoRow.IsfamilykNull Then omodresregRow.FAM = ouchet_infoRow.familyk
        If Not ouchet_infoRow.IsnamekNull Then omodresregRow.IM = ouchet_infoRow.namek
        If Not ouchet_infoRow.IsotchkNull Then omodresregRow.OT = ouchet_infoRow.otchk
        If Not ouchet_infoRow.IsmobilkNull Then omodresregRow.MOBIL = ouchet_infoRow.mobilk
        If Not ouchet_infoRow.IsaddressNull Then omodresregRow.ADDRESS = ouchet_infoRow.address
        If Not ouchet_infoRow.IsskypeNull Then omodresregRow.skype = ouchet_infoRow.skype
        If Not ouchet_infoRow.IsicqNull Then omodresregRow.icq = ouchet_infoRow.icq
        If Not ouchet_infoRow.IsagentNull Then omodresregRow.agent = ouchet_infoRow.agent
        If Not ouchet_infoRow.IsemailkNull Then omodresregRow.EMAIL = ouchet_infoRow.emailk
        If Not ouchet_infoRow.IsadrwwwNull Then omodresregRow.url = ouchet_infoRow.adrwww
        If Not ouchet_infoRow.IsphonekNull Then omodresregRow.TEL = ouchet_infoRow.phonek
        If Not ouchet_infoRow.IsfaxNull Then omodresregRow.FAX = ouchet_infoRow.fax
        If Not ouchet_infoRow.IsdescriptNull Then omodresregRow.descript = ouchet_infoRow.descript
        ' EndEdit commits the batched changes to the row at once; the row becomes Modified or
        ' stays Added, depending on where it came from.
        omodresregRow.EndEdit()
        Return True
    End Function
    ''' <summary>
    ''' Normalises blank String cells of non-deleted tabresume rows to DBNull before a
    ''' TabResumeUpdate save. It always returns True.
    ''' </summary>
    Private Function TabResumeNull(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                     ByVal oTransaction As MySql.Data.MySqlClient.MySqlTransaction, _
                     ByRef sErrorMessage As String) As Boolean
        Dim r As DalreTroService.WDS_TORTEDEX.tabresumeRow
        For Each r In DS.tabresume.Rows
            If Not (r.RowState = DataRowState.Deleted) Then
                Dim c As DataColumn
                For Each c In DS.tabresume.Columns
                    If c.DataType Is GetType(String) AndAlso r.Item(c.ColumnName).ToString.Trim = vbNullString And Not IsDBNull(r.Item(c.ColumnName)) Then r.Item(c.ColumnName) = DBNull.Value
                Next
            End If
        Next
        TabResumeNull = True
    End Function

    ''' <summary>
    ''' Exception used to wrap a lower-level error, here a concurrency conflict, with a fixed
    ''' HResult shown in hex at the start of its message. The original exception stays available as
    ''' InnerException.
    ''' </summary>
    Public Class SecondLevelException
        Inherits Exception

        Private Const SecondLevelHResult As Integer = &H81234567
        Public Sub New(ByVal message As String, _
                       ByVal inner As Exception)
            ' Example: message "m" with this constant gives "(HRESULT:0x81234567) m". X8 prints
            ' the Integer's bits as eight hex digits, even though its high bit makes the value
            ' negative.
            MyBase.New(String.Format("(HRESULT:0x{1:X8}) {0}", _
                                     message, SecondLevelHResult), _
                       inner)
            ' HResult is set as well, so code that checks the number instead of parsing the
            ' message sees the same constant.
            HResult = SecondLevelHResult
        End Sub
    End Class

End Module
