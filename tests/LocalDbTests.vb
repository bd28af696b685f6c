''' <summary>
''' The local database (DalreTro104.MDB) as the program uses it: through OleDbHelper, clsParam, the
''' table adapters of the DS_* datasets and the forms and modules that join them.
''' </summary>
Public Class LocalDbTests

    Private Const OFFICE As String = "19010"
    ' OleDbSchemaGuid.Indexes (the name is both in System.Data and in the program's OleDb stand-in).
    Private Shared ReadOnly SCHEMA_INDEXES As New Guid("c8b5222e-5cf3-11ce-ade5-00aa0044773d")

    ' Closes the message boxes a path under test opens, and keeps their texts.
    Private ReadOnly m_Messages As New List(Of String)
    Private WithEvents m_Closer As Timer

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs) Handles m_Closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fText As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                m_Messages.Add(If(fText Is Nothing, f.Text, CStr(fText.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    Private Sub StartClosingMessageBoxes()
        m_Messages.Clear()
        m_Closer = New Timer With {.Interval = 200}
        m_Closer.Start()
    End Sub

    Private Sub StopClosingMessageBoxes()
        m_Closer.Stop()
        m_Closer.Dispose()
    End Sub

    ' Runs one statement on the local database with its "?" values, on an adapter's connection
    ' (the OleDb type names are ambiguous here, see above).
    Private Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim ta As New DS_CLTableAdapters.cl_totalTableAdapter
        Dim conn = ta.Connection
        conn.Open()
        Try
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For Each v As Object In values
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            Return cmd.ExecuteScalar()
        Finally
            conn.Close()
        End Try
    End Function

    ' The login reads the version of the file it is pointed at (a path as the login form builds it,
    ' with its password) before anything else, and the header shows it through clsParam.
    <Test> Public Sub LoginReadsLocalDatabaseVersion()
        Dim sPath As String = Application.StartupPath & "\DalreTro104.MDB"
        Dim sVers As String = Utils.NzStr(OleDbHelper.ExecuteScalar( _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sPath & ";Jet OLEDB:Database Password=;", _
            CommandType.Text, "SELECT PARDECODE FROM TABNASTR WHERE PARCOD = 'VERS'"))
        Check.Equal("1.04", sVers, "version read by the login")
        Dim oParam As New clsParam
        Check.Equal("1.04", CStr(oParam(mdlConst.enTAB_NASTR.PAR_BD_VERSION)), "version read through clsParam")
    End Sub

    ' A setting that has no row yet in TABNASTR gets one, and reads back.
    <Test> Public Sub ClsParamStoresAMissingSetting()
        Dim oParam As New clsParam
        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, "DELETE FROM TABNASTR WHERE ParCod = 'UOZ'")
        Try
            Check.That(String.IsNullOrEmpty(CStr(oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ))), "no office before it is set")
            oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ) = "19011"
            Check.Equal("19011", CStr(oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ)), "office after it is set")
            Check.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TABNASTR WHERE ParCod = 'UOZ'")), "one row for the setting")
        Finally
            oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ) = OFFICE
        End Try
    End Sub

    ' The office settings window saves what is typed into CL_TOTAL ($90 rows of the office).
    <Test> Public Sub OfficeSettingsAreSavedIntoClTotal()
        ' The window's save writes the header, which names the service's host.
        Dim oService As DalreTroService.DalreTro = obj_Shared.oService
        obj_Shared.oService = New DalreTroService.DalreTro
        obj_Shared.oService.Url = "http://localhost:8085/DalreTro.asmx"
        Dim f As New frmUO_Settings_local
        StartClosingMessageBoxes()
        Try
            f.Show()
            Application.DoEvents()
            Dim cmb As ComboBox = CType(f.Controls.Find("cmbELNOLIN", True)(0), ComboBox)
            cmb.SelectedValue = "19011"
            CType(f.Controls.Find("txtDir", True)(0), TextBox).Text = "Директор Сарыарки"
            CType(f.Controls.Find("txtEmail", True)(0), TextBox).Text = "cz@saryarka.kz"
            CType(f.Controls.Find("bSave", True)(0), Button).PerformClick()
            Application.DoEvents()
            Check.Equal("Директор Сарыарки", Utils.NzStr(Scalar("SELECT NAME_RUS FROM CL_TOTAL WHERE COD = ?", "19011$90DIR")), "director saved; messages: " & String.Join("; ", m_Messages))
            Check.Equal("cz@saryarka.kz", Utils.NzStr(Scalar("SELECT NAME_RUS FROM CL_TOTAL WHERE COD = ?", "19011$90EMAIL")), "e-mail saved")
            Check.Equal("19011", obj_Shared.DefaultSettings_CODUOZ, "office chosen in the window")
            Check.That(m_Messages.Any(Function(m) m.Contains("Сохранено")), "the window says it has saved: " & String.Join("; ", m_Messages))
        Finally
            StopClosingMessageBoxes()
            f.Close()
            obj_Shared.oService = oService
            obj_Shared.DefaultSettings_CODUOZ = OFFICE
            Scalar("DELETE FROM CL_TOTAL WHERE CODUOZ = ?", "19011")
            obj_Shared.RefreshCL_TOTALCache()
        End Try
    End Sub

    ' The reindex drops and makes again the keys and indexes of the local tables.
    <Test> Public Sub ReindexRebuildsKeysAndIndexes()
        Dim ta As New DS_CLTableAdapters.cl_totalTableAdapter
        Dim conn = ta.Connection
        conn.Open()
        Try
            Check.That(Utils.DoReindex(conn), "reindex succeeds")
            Dim dt As DataTable = conn.GetOleDbSchemaTable(SCHEMA_INDEXES, New Object() {Nothing, Nothing, Nothing, Nothing, "KARTPOU"})
            Dim pk As DataRow = dt.Select("INDEX_NAME = 'PK_KARTPOU'").FirstOrDefault()
            Check.That(pk IsNot Nothing AndAlso CBool(pk("PRIMARY_KEY")), "KARTPOU has its primary key again")
            Check.Equal(2, dt.Select("INDEX_NAME = 'KARTPOU_COD'").Length, "KARTPOU_COD covers NUMPOU and COD_CZ")
            Check.That(CBool(dt.Select("INDEX_NAME = 'KARTPOU_COD'")(0)("UNIQUE")), "KARTPOU_COD is unique")
        Finally
            conn.Close()
        End Try
    End Sub

    ' A key the data breaks is reported, written into the message report, and the reindex says so.
    <Test> Public Sub ReindexReportsAKeyTheDataBreaks()
        Scalar("ALTER TABLE [CLOKED_SEC] DROP CONSTRAINT PK_CLOKED_SEC")
        Scalar("INSERT INTO CLOKED_SEC (SEC, name_sec) VALUES ('A', 'Повтор')")
        Dim ta As New DS_CLTableAdapters.cl_totalTableAdapter
        Dim conn = ta.Connection
        conn.Open()
        StartClosingMessageBoxes()
        Try
            Dim lMemos As Integer = CInt(Scalar("SELECT COUNT(*) FROM REPORTMEMO"))
            Check.That(Not Utils.DoReindex(conn), "reindex fails")
            Check.That(m_Messages.Any(Function(m) m.Contains("CLOKED_SEC")), "the failed table is shown: " & String.Join("; ", m_Messages))
            Check.Equal(lMemos + 1, CInt(Scalar("SELECT COUNT(*) FROM REPORTMEMO")), "one message written")
            Check.That(Utils.NzStr(Scalar("SELECT [TEXT] FROM REPORTMEMO WHERE NAME = 'Переиндексация БД' ORDER BY CODREP DESC")).Contains("PK_CLOKED_SEC"), "the message names the key")
            Check.That(conn.GetOleDbSchemaTable(SCHEMA_INDEXES, New Object() {Nothing, Nothing, Nothing, Nothing, "SPRPRF"}).Select("INDEX_NAME = 'PK_SPRPRF'").Length = 1, "the other tables are reindexed")
        Finally
            StopClosingMessageBoxes()
            conn.Close()
            Scalar("DELETE FROM CLOKED_SEC WHERE name_sec = 'Повтор'")
            Scalar("ALTER TABLE [CLOKED_SEC] ADD CONSTRAINT [PK_CLOKED_SEC] PRIMARY KEY (SEC)")
        End Try
    End Sub

    ' New messages of the message report get their keys from the database when saved.
    <Test> Public Sub MessageReportSaveGivesNewRowsTheirKeys()
        Dim dt As DS_TORTEDEX.REPORTMEMODataTable = TestService.REPORTMEMOFillFree("SELECT * FROM REPORTMEMO")
        For Each sName As String In New String() {"Первое", "Второе"}
            Dim r As DS_TORTEDEX.REPORTMEMORow = dt.NewREPORTMEMORow()
            r.CODUOZ = OFFICE
            r.NAME = sName
            r.DATEIZ = Now
            r.TEXT = "Сообщение " & sName
            dt.AddREPORTMEMORow(r)
        Next
        Dim sMessage As String = Nothing
        Dim saved As DS_TORTEDEX.REPORTMEMODataTable = TestService.REPORTMEMOTableUpdate(CType(dt.GetChanges(), DS_TORTEDEX.REPORTMEMODataTable), sMessage)
        Try
            For Each sName As String In New String() {"Первое", "Второе"}
                Dim r As DS_TORTEDEX.REPORTMEMORow = saved.Select("NAME = '" & sName & "'")(0)
                Check.Equal(CInt(Scalar("SELECT CODREP FROM REPORTMEMO WHERE NAME = ?", sName)), r.CODREP, "key of " & sName)
            Next
            Dim back As DS_TORTEDEX.REPORTMEMODataTable = TestService.REPORTMEMOFillFree("SELECT * FROM REPORTMEMO WHERE NAME = 'Второе'")
            Check.Equal("Сообщение Второе", back(0).TEXT, "text read back")
        Finally
            Scalar("DELETE FROM REPORTMEMO WHERE NAME IN ('Первое', 'Второе')")
        End Try
    End Sub

    ' The classifier lists the windows bind to come from the local classifiers.
    <Test> Public Sub ClassifierCachesReadTheLocalClassifiers()
        obj_Shared.RefreshCL_TOTALCache()
        Check.Equal(7, obj_Shared.CL_TOTAL("$91").Count, "storage periods")
        Check.Equal("1 неделя", CStr(obj_Shared.CL_TOTAL("$91")(0)("NAME_RUS")), "first storage period")
        Check.That(obj_Shared.CL_ELNOLIN().Cast(Of DataRowView)().Any(Function(r) CStr(r("CODUOZ")) = OFFICE), "the office is in the offices list")
        Check.Equal("ЦЗ г. Астана", Utils.Get_CODUOZ_Name(OFFICE), "office name")
        Check.That(obj_Shared.CL_OKED().FindByCodOKED("62.01") IsNot Nothing, "activity 62.01")
        Check.That(obj_Shared.CL_STRAN().Cast(Of DataRowView)().Any(Function(r) CStr(r("name_rus")) = "Казахстан"), "countries")
    End Sub

    ' The classifiers window lists the classes a user may browse, labelled with their number.
    <Test> Public Sub ClassifiersWindowListsTheClasses()
        Dim f As New frmCL_TOTAL
        Try
            f.Show()
            Application.DoEvents()
            Dim cmb As ComboBox = CType(f.Controls.Find("cmbClass", True)(0), ComboBox)
            Dim labels As List(Of String) = cmb.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("deCl_RNAME"))).ToList()
            Check.That(labels.Contains("Пол  (04)"), "class $04 labelled: " & String.Join(", ", labels))
            Check.That(Not labels.Any(Function(l) l.StartsWith("Параметры")), "classes without V are not offered")
        Finally
            f.Close()
        End Try
    End Sub

    ' The activity picker's search finds names whatever the case of the letters typed.
    <Test> Public Sub ActivityPickerSearchIgnoresCase()
        Dim ta As New DS_CLTableAdapters.clokedTableAdapter
        Dim dt As New DS_CL.clokedDataTable
        ta.FillByName(dt, "%ПРОГРАММИРОВАНИЕ%")
        Check.That(dt.Rows.Count >= 2 AndAlso dt.FindByCodOKED("62.01") IsNot Nothing, "activities found: " & dt.Rows.Count)
    End Sub

    ' Every register group's search window offers the fields of its central table.
    <Test> Public Sub SearchWindowOffersFieldsForEveryGroup()
        For Each sGroup As String In New String() {"POU", "POU1", "POU2", "POU3", "VAK", "SOISK", "SOISK1", "SOISK2", "SOISK3", "RES"}
            Dim f As frmSearch = SearchTests.NewSearch(sGroup)
            Try
                f.Show()
                Application.DoEvents()
                Check.That(f.fgQ.Rows - f.fgQ.FixedRows >= 3, sGroup & " offers its fields: " & (f.fgQ.Rows - f.fgQ.FixedRows))
            Finally
                f.Close()
            End Try
        Next
        Check.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM ZAPRDATA WHERE NOT EXISTS (SELECT * FROM DB_FIELD WHERE DB_FIELD.DBLINK_COD = ZAPRDATA.BASE_ALIAS AND DB_FIELD.NAME_FIELD = ZAPRDATA.NAME_FIELD)")), "every condition row names a field")
    End Sub

    ' The employer's Excel form is read as a database (its clcz sheet) for the office recoding.
    <Test> Public Sub ExcelFormSheetIsReadAsATable()
        Dim dt As DataTable = Utils.LoadExcelTable(IO.Path.Combine(Application.StartupPath, "..", "..", "data", "excelform.xls"), "clcz", "Microsoft.Jet.OLEDB.4.0", "Excel 8.0;IMEX=1;HDR=YES;")
        Check.That(dt IsNot Nothing AndAlso dt.Columns.Contains("COD"), "sheet with its header row")
        Check.Equal("19010", CStr(dt.Rows(0)("COD")), "first office code")
    End Sub

End Class
