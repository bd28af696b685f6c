Imports System.Text
Imports System.Security.Cryptography
Imports System.IO 'import directories and such
Imports System.Text.RegularExpressions 'regex validation string
Imports System.Data.OleDb
Imports System.Globalization
Module Utils
    Public Const sConcurrencyErr As String = "Запись была измененена другим пользователем." + vbCrLf + _
    "Запись не сохранена! Загружена новая версия строки"

    Public Enum VAK_ANALOG
        [No] = 0
        [Yes] = 1
    End Enum

    Public Enum MAY_SELECT_GROUP_IN_CLASS
        [No] = 0
        [Yes] = 1
    End Enum

    Public Enum enUR_OBRAZ
        All = 0
        Sred = 1
        Vys = 2
    End Enum

    Public Enum END_EDIT
        FormClosing = 0
        NavigatorMove = 1
    End Enum

    Public Enum DB_LOCATION
        WEB = 0
        OBL = 1
    End Enum

    Public Enum GETPOU_CALLED_FROM
        frmMain = 0
        NOT_frmMain = 1
    End Enum

    Public Enum IndexUnique
        No = 0
        Yes = 1
    End Enum

    Public Enum IndexPrimary
        No = 0
        Yes = 1
    End Enum

    ''' <summary>
    ''' Describes one index to create: its name, its columns in key order, and whether it is a
    ''' primary key or unique.
    ''' </summary>
    Public Structure IndexStruct
        Public sIndexName As String
        Public aFieldNames() As String
        Public enIndexPrimary As IndexPrimary
        Public enIndexUnique As IndexUnique
        Public Sub New(ByVal spIndexName As String, ByVal apFieldNames() As String, ByVal enpIndexPrimary As IndexPrimary, ByVal enpIndexUnique As IndexUnique)
            sIndexName = spIndexName
            aFieldNames = apFieldNames
            enIndexPrimary = enpIndexPrimary
            enIndexUnique = enpIndexUnique
        End Sub
    End Structure
    ''' <summary>
    ''' One failed index creation: iError holds Err.Number, and sQuery holds the text logged to
    ''' REPORTMEMO.
    ''' </summary>
    Public Structure ErrorIndexStruct
        Public sTableName As String
        Public sIndexName As String
        Public iError As Integer
        Public sQuery As String
        Public Sub New(ByVal spTableName As String, ByVal spIndexName As String, ByVal ipError As Integer, ByVal spQuery As String)
            sTableName = spTableName
            sIndexName = spIndexName
            iError = ipError
            sQuery = spQuery
        End Sub
    End Structure

    Public Function MD5(ByVal number As String) As String 'Md5 for the DB
        Dim ue As New ASCIIEncoding
        Dim ByteSourceText As Byte()
        Dim ByteHash As Byte()
        Dim oMd5 As Security.Cryptography.MD5CryptoServiceProvider
        Dim Result As String = Nothing
        ' ASCIIEncoding turns every non-ASCII character, for example Cyrillic, into "?". Strings
        ' that differ only in such characters give the same hash. The result is 32 lowercase hex
        ' digits.
        ByteSourceText = ue.GetBytes(number)
        oMd5 = New Security.Cryptography.MD5CryptoServiceProvider()
        ByteHash = oMd5.ComputeHash(ByteSourceText)
        Dim b As Byte
        For Each b In ByteHash
            Result += b.ToString("x2")
        Next
        Return Result
    End Function

    Private Function TextParam(ByVal sName As String, ByVal sValue As String, Optional ByVal enType As OleDbType = OleDbType.VarWChar) As OleDbParameter
        ' text parameter for queries; Nothing is passed as an empty string
        Dim oParam As New OleDbParameter(sName, enType)
        ' Nothing is stored as an empty string, never as DBNull, so such columns receive "" rather
        ' than NULL.
        oParam.Value = If(sValue, String.Empty)
        Return oParam
    End Function

    Public Sub CreateIndexes(ByVal sTabl As String, ByVal aIndexes() As IndexStruct, ByVal AccessConnection As OleDb.OleDbConnection, ByRef iError As Integer, _
                             ByRef aIndError As ArrayList, ByVal sTablRus As String)
        ' Any failure, including one in building the field list, jumps to L0. L0 logs the index at
        ' the current j and then resumes.
        On Error GoTo L0
        Dim i, j As Integer
        Dim aFields() As String
        Dim sQuery, sQueryIns As String
        Dim enIndexPrimary As IndexPrimary
        Dim enIndexUnique As IndexUnique
        Dim sFields As String

        For j = 0 To UBound(aIndexes)
            aFields = aIndexes(j).aFieldNames
            sFields = aFields(0)
            For i = 1 To UBound(aFields)
                sFields = sFields + "," + aFields(i)
            Next
            enIndexPrimary = aIndexes(j).enIndexPrimary
            enIndexUnique = aIndexes(j).enIndexUnique

            If enIndexPrimary = IndexPrimary.Yes Then      ' p-key
                sQuery = "ALTER TABLE [" + sTabl + "] ADD CONSTRAINT [" + aIndexes(j).sIndexName + "]" + " PRIMARY KEY " + _
                         "(" + sFields + ") "
            Else
                sQuery = "CREATE " + IIf(enIndexUnique = IndexUnique.Yes, "UNIQUE ", "") + "INDEX " + aIndexes(j).sIndexName + " ON [" + _
                         sTabl + "] " + "(" + sFields + ") "
            End If
            ' Primary keys are added as a named constraint and other indexes by CREATE INDEX. For
            ' a primary key, enIndexUnique is not used.
            OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, sQuery.ToString)
        Next
        Exit Sub
' The handler reads j, sFields and the two flags of the index being processed. They must stay
' assigned before the ExecuteNonQuery call.
L0:     iError += 1
        ' The unique flag is tested before the primary flag, so an index marked both is reported
        ' as unique.
        sQuery = "  Таблица " + sTabl + " <" + sTablRus + ">. " + IIf(enIndexUnique = IndexUnique.Yes, "Уникальный индекс ", IIf(enIndexPrimary = IndexPrimary.Yes, "Ключевой индекс ", "Индекс ")) + _
            aIndexes(j).sIndexName + _
        ": " & sFields & ". " + """" + Replace(Err.Description, "'", "''") + """"
        MsgBox("Таблица: " + UCase(sTablRus) + "." + vbCrLf + IIf(enIndexUnique = IndexUnique.Yes, "Уникальный индекс: ", IIf(enIndexPrimary = IndexPrimary.Yes, "Ключевой индекс: ", "Индекс: ")) + sFields + "." + vbCrLf + vbCrLf & Err.Description, MsgBoxStyle.Exclamation, " Ошибка создания индекса ")
        aIndError.Add(New ErrorIndexStruct(sTabl, aIndexes(j).sIndexName, Err.Number, sQuery))
        sQueryIns = "insert into REPORTMEMO(CODUOZ,NAME,[TEXT],DATEIZ) values(?, 'Переиндексация БД', ?, CDATE('" + CStr(Now()) + "'))"
        OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, sQueryIns.ToString, _
                                    TextParam("CODUOZ", obj_Shared.DefaultSettings_CODUOZ), _
                                    TextParam("TEXT", sQuery, OleDbType.LongVarWChar))
        ' Resumes at the statement after the one that failed, which is the end of the loop body.
        ' One failed index is logged and the remaining indexes of the table are still attempted.
        Resume Next
    End Sub

    Public Function DoReindex(ByVal AccessConnection As OleDb.OleDbConnection) As Boolean
        Dim iError As Integer
        Dim aIndError As New ArrayList
        Dim sQuery As String
        Try
            frmMain.ToolStripProgressBar1.Visible = True
            frmMain.ToolStripProgressBar1.Value = 0
            frmMain.ToolStripProgressBar1.Maximum = 26
            frmMain.ToolStripStatusLabel1.Text = "Переиндексация"
            ' Lets the status label and progress bar repaint before the long run of schema changes
            ' blocks the UI thread.
            Application.DoEvents()
            ' A table's indexes are recreated only if all of its old ones were dropped. Otherwise
            ' the failure is already counted in iError and logged.
            If DeleteIndexes("CL_CLASS", iError, "CL_CLASS", AccessConnection) Then
                Call CreateIndexes( _
                            "CL_CLASS", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_CL_CLASS", New String() {"Cl_PREFIX"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "CL_CLASS")
            End If
            ' Advanced once per table whether or not its rebuild succeeded.
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("CL_TOTAL", iError, "CL_TOTAL", AccessConnection) Then
                Call CreateIndexes( _
                            "CL_TOTAL", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_CL_TOTAL", New String() {"COD"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "CL_TOTAL")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("clcz", iError, "clcz", AccessConnection) Then
                Call CreateIndexes( _
                            "clcz", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_clcz", New String() {"CODUOZ"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "clcz")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("CLOKED", iError, "CLOKED", AccessConnection) Then
                Call CreateIndexes( _
                            "CLOKED", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_CLOKED", New String() {"CODOKED"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "CLOKED")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("CLOKED_SEC", iError, "CLOKED_SEC", AccessConnection) Then
                Call CreateIndexes( _
                            "CLOKED_SEC", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_CLOKED_SEC", New String() {"SEC"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "CLOKED_SEC")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("DB_FIELD", iError, "DB_FIELD", AccessConnection) Then
                Call CreateIndexes( _
                            "DB_FIELD", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_DB_FIELD", New String() {"DBLINK_COD", "NAME_FIELD"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "DB_FIELD")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("DB_LINK", iError, "DB_LINK", AccessConnection) Then
                Call CreateIndexes( _
                            "DB_LINK", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_DB_LINK", New String() {"BASE_ALIAS", "LINK_BASE", "COD_GROUP"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "DB_LINK")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("DB_LIST", iError, "DB_LIST", AccessConnection) Then
                Call CreateIndexes( _
                            "DB_LIST", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_DB_LIST", New String() {"BASE_ALIAS"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "DB_LIST")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            If DeleteIndexes("KARTPOU", iError, "KARTPOU", AccessConnection) Then
                Call CreateIndexes( _
                            "KARTPOU", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_KARTPOU", New String() {"ID"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                              , New IndexStruct("KARTPOU_COD", New String() {"NUMPOU", "COD_CZ"}, Utils.IndexPrimary.No, Utils.IndexUnique.Yes) _
                              , New IndexStruct("NAME_KR", New String() {"NAME_KR"}, Utils.IndexPrimary.No, Utils.IndexUnique.No) _
                              , New IndexStruct("PRIM", New String() {"PRIM"}, Utils.IndexPrimary.No, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "KARTPOU")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("KARTVAK", iError, "KARTVAK", AccessConnection) Then
                Call CreateIndexes( _
                            "KARTVAK", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_KARTVAK", New String() {"ID"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                              , New IndexStruct("KARTVAK_NUMPOU", New String() {"NUMPOU", "COD_CZ", "NUMZAP", "ID"}, Utils.IndexPrimary.No, Utils.IndexUnique.Yes) _
                              , New IndexStruct("UTPROF", New String() {"UTPROF"}, Utils.IndexPrimary.No, Utils.IndexUnique.No) _
                              , New IndexStruct("PRIM", New String() {"PRIM"}, Utils.IndexPrimary.No, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "KARTVAK")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("REPORTMEMO", iError, "REPORTMEMO", AccessConnection) Then
                Call CreateIndexes( _
                            "REPORTMEMO", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_REPORTMEMO", New String() {"CODREP", "CODUOZ"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "REPORTMEMO")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("SHEMA", iError, "SHEMA", AccessConnection) Then
                Call CreateIndexes( _
                            "SHEMA", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_SHEMA", New String() {"CODINSP", "COD_GROUP", "NUMSHEM"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "SHEMA")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("SHEMDATA", iError, "SHEMDATA", AccessConnection) Then
                Call CreateIndexes( _
                            "SHEMDATA", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_SHEMDATA", New String() {"COD_GROUP", "NUMSHEM", "NUMRAZDEL", "NPPRAZDEL"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "SHEMDATA")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("SORT", iError, "SORT", AccessConnection) Then
                Call CreateIndexes( _
                            "SORT", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_SORT", New String() {"CODISP", "COD_GROUP", "NUMSORT"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "SORT")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("SORTDATA", iError, "SORTDATA", AccessConnection) Then
                Call CreateIndexes( _
                            "SORTDATA", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_SORTDATA", New String() {"CODINSP", "COD_GROUP", "NUMSORT", "NPPSORT"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "SORTDATA")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("SPRPRF", iError, "SPRPRF", AccessConnection) Then
                Call CreateIndexes( _
                            "SPRPRF", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_SPRPRF", New String() {"COD"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                              , New IndexStruct("iNAME_KR", New String() {"NAME_KR_R"}, Utils.IndexPrimary.No, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "SPRPRF")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("TABNASTR", iError, "TABNASTR", AccessConnection) Then
                Call CreateIndexes( _
                            "TABNASTR", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_TABNASTR", New String() {"ParCod"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "TABNASTR")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("ZAPROS", iError, "ZAPROS", AccessConnection) Then
                Call CreateIndexes( _
                            "ZAPROS", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_ZAPROS", New String() {"CODINSP", "COD_GROUP", "NUMZAP"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "ZAPROS")
            End If
            frmMain.ToolStripProgressBar1.Value += 1
            If DeleteIndexes("ZAPRDATA", iError, "ZAPRDATA", AccessConnection) Then
                Call CreateIndexes( _
                            "ZAPRDATA", _
                            New IndexStruct() _
                            { _
                              New IndexStruct("PK_ZAPRDATA", New String() {"CODINSP", "COD_GROUP", "NUMZAP", "NPPZAPR", "BASE_ALIAS", "NAME_FIELD"}, Utils.IndexPrimary.Yes, Utils.IndexUnique.No) _
                            }, _
                            AccessConnection, iError, aIndError, "ZAPRDATA")
            End If
            frmMain.ToolStripProgressBar1.Value += 1

            ' True only if no drop failed (iError) and no create failed (aIndError). Creates also
            ' add to iError, so either count alone would do.
            If aIndError.Count = 0 And iError = 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            DoReindex = False
            MsgBox(ex.Message)
            ' Failures are logged into REPORTMEMO, which is itself one of the rebuilt tables.
            sQuery = "insert into REPORTMEMO(CODUOZ,NAME,[TEXT],DATEIZ) values(?, 'Переиндексация БД', ?, CDATE('" + CStr(Now()) + "'))"
            OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, sQuery, _
                                        TextParam("CODUOZ", obj_Shared.DefaultSettings_CODUOZ), _
                                        TextParam("TEXT", Err.Description, OleDbType.LongVarWChar))
        Finally
            ' Runs on success, failure and early Return alike, so the progress bar is always
            ' hidden again.
            frmMain.ToolStripProgressBar1.Visible = False
            frmMain.ToolStripStatusLabel1.Text = Nothing
        End Try
    End Function

    Public Function DeleteIndexes(ByVal sTableName As String, ByRef iError As Integer, ByVal sTablRus As String, ByVal AccessConnection As OleDb.OleDbConnection) As Boolean
        On Error GoTo L1
        Dim sQuery As String
        Dim IndexList As DataTable
        Dim fields As DataRowView
        ' The fifth restriction of the OLE DB Indexes schema is TABLE_NAME, so only this table's
        ' indexes are listed. A table without indexes returns True.
        DeleteIndexes = False
        ' get table for PRIMARY keys and INDEXES
        IndexList = AccessConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Indexes, New Object() {Nothing, Nothing, Nothing, Nothing, sTableName})

        ' take only the first column of each index
        IndexList.DefaultView.RowFilter = "ORDINAL_POSITION = 1"
        ' Schema rows come one per index column. With the ORDINAL_POSITION filter, a multi-column
        ' index is visited once and dropped once.
        For Each fields In IndexList.DefaultView
            If fields.Item("PRIMARY_KEY") Then
                ' drop primary key
                OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, "ALTER TABLE [" & sTableName & "] DROP CONSTRAINT  " & fields.Item("INDEX_NAME"))
            Else
                ' Drop current index 
                OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, "DROP INDEX " & fields.Item("INDEX_NAME") & " ON [" & sTableName & "]")
            End If
        Next

        DeleteIndexes = True
L0:     Exit Function
L1:     DeleteIndexes = False
        iError += 1
        MsgBox("Таблица " + UCase(sTablRus) + ": " + _
            vbCrLf + vbCrLf + Err.Description, MsgBoxStyle.Exclamation, " Ошибка удаления индексов ")
        sQuery = "insert into REPORTMEMO(CODUOZ,NAME,[TEXT],DATEIZ) values(?, 'Ошибка удаления индексов', ?, CDATE('" + CStr(Now()) + "'))"
        OleDbHelper.ExecuteNonQuery(AccessConnection, CommandType.Text, sQuery, _
                                    TextParam("CODUOZ", obj_Shared.DefaultSettings_CODUOZ), _
                                    TextParam("TEXT", "Таблица " + UCase(sTablRus) + ": " + Err.Description, OleDbType.LongVarWChar))
        ' Any drop failure abandons the remaining drops for this table. The function returns
        ' False, so DoReindex skips recreating its indexes.
        Resume L0
    End Function

    Public Function ConstrName() As String
        Randomize()
        ' Rnd is in [0, 1), so the number runs from 1 to 10000000. Example: Rnd = 0.25 gives
        ' "i2500001".
        ConstrName = "i" + CStr(Int((10000000 * Rnd()) + 1)) ' Generate random value between 1 and 10000000.
    End Function

    Public Function DirExists(ByVal strDirName As String) As Boolean
        'checks if directory exists
        DirExists = System.IO.Directory.Exists(strDirName)
    End Function

    Public Function FileExists(ByVal strFileName As String) As Boolean
        'checks if file exists
        FileExists = System.IO.File.Exists(strFileName)
    End Function

    Public Function GetValidPath(ByVal strPathString As String) As String
        'returns a validated path
        Dim strPath As String
        strPath = Trim(strPathString)
        ' A blank path stays "", with no backslash added. Example: " C:\Data " becomes "C:\Data\".
        If Len(strPath) <> 0 Then
            If Right(strPath, 1) <> S_SEP_DIR Then strPath = strPath & S_SEP_DIR   'adds the trailing backslash if missing
        End If
        GetValidPath = strPath
    End Function

    Public Function GetDirFromPath(ByRef sPath As String) As String
        Dim sDir As String
        ' GetDirectoryName returns "" for a bare file name and Nothing for a root path. Both come
        ' back as "\".
        sDir = CheckDirSep(System.IO.Path.GetDirectoryName(sPath))
        GetDirFromPath = sDir
    End Function
    Public Function GetFileFromPath(ByRef sPath As String, Optional ByRef bWithoutExt As Boolean = False) As String
        Dim sFile As String
        If bWithoutExt Then
            sFile = System.IO.Path.GetFileNameWithoutExtension(sPath)
        Else
            sFile = System.IO.Path.GetFileName(sPath)
        End If
        GetFileFromPath = sFile
    End Function
    Public Function CheckDirSep(ByRef sPath As String) As String
        CheckDirSep = sPath
        ' Not trimmed, unlike GetValidPath. An empty string or Nothing becomes "\".
        If Right(sPath, 1) <> S_SEP_DIR Then  'adds the trailing backslash if missing
            CheckDirSep = sPath & S_SEP_DIR
        End If
    End Function

    Public Property RegSetting(ByVal sKey As String, Optional ByVal sDefault As String = Nothing) As String
        ' user settings kept in the registry
        Get
            ' GetSetting and SaveSetting use the per-user registry area for VB program settings.
            ' The section is the assembly name, so renaming the assembly loses the stored values.
            RegSetting = GetSetting(System.Reflection.Assembly.GetExecutingAssembly.GetName.Name, "Settings", sKey, sDefault)
        End Get
        Set(ByVal sValue As String)
            SaveSetting(System.Reflection.Assembly.GetExecutingAssembly.GetName.Name, "Settings", sKey, sValue)
        End Set
    End Property

    Public Sub WriteCL_UOZtoHeader()
        Dim oParam As clsParam
        Dim sUOZCODE As String

        ' Before sign-in (office settings opened from the login) there is no service yet; the
        ' login writes the header once signed in.
        If obj_Shared.oService Is Nothing Then Exit Sub
        ' The Uri constructor throws UriFormatException if the service URL is not absolute.
        Dim oHostUri As New Uri(obj_Shared.oService.Url)
        sUOZCODE = obj_Shared.DefaultSettings_CODUOZ + "   " + obj_Shared.DefaultSettings_CODUOZ_Name
        oParam = New clsParam
        Dim cap As String = oHostUri.Host & " Вакансии и резюме Online 1.04 " & CStr(oParam(mdlConst.enTAB_NASTR.PAR_BD_VERSION)) & " Пользователь: " & obj_Shared.DefaultSettings_UID & "." & My.Settings.Service_Connection_user & " Регион: " & sUOZCODE
        frmMain.Text = cap
        oParam = Nothing
    End Sub

    Public Function GetPathValid(ByVal sPath As String) As String
        'гарантированно возвращает валидный путь, в конце которого есть '\'
        Dim strPath As String
        strPath = Trim(sPath)
        If Len(strPath) <> 0 Then
            If Right(strPath, 1) <> S_SEP_DIR Then strPath = strPath & S_SEP_DIR   'adds the trailing backslash if missing
        End If
        GetPathValid = strPath
    End Function

    Public Function IsEmptyString(ByVal sString As String) As Boolean
        ' In VB "" = Nothing is True, so Nothing, "" and whitespace-only strings all count as
        ' empty. OrElse keeps Trim from being called on Nothing.
        IsEmptyString = (sString = Nothing) OrElse (sString.Trim.Length = 0)
    End Function

    Public Sub CloseRS(ByVal objReader As OleDb.OleDbDataReader)
        If objReader Is Nothing Then Exit Sub
        ' objReader is passed ByVal, so setting it to Nothing does not clear the caller's
        ' variable.
        objReader.Close()
        objReader = Nothing
    End Sub
    Public Sub CloseRS(ByVal objReader As DataSet)
        If objReader Is Nothing Then Exit Sub
        objReader.Dispose()
        objReader = Nothing
    End Sub
    Public Sub CloseRS(ByVal objDataView As DataView)
        If objDataView Is Nothing Then Exit Sub
        objDataView.Dispose()
        objDataView = Nothing
    End Sub
    Public Sub CloseRS(ByVal objDataTable As DataTable)
        If objDataTable Is Nothing Then Exit Sub
        objDataTable.Dispose()
        objDataTable = Nothing
    End Sub

    Public Function IsItemList(ByRef key As String, ByRef curLvw As ListView) As Boolean

        ' Purpose :         Checks to see if the string passed in, exists in
        '                   the Listview Collection (or whatever curLvw is).
        ' Inputs  :         key as a string (key to look for), curLvw (The listview
        '                   in question.
        ' Outputs :         True or False

        Try
            ' Items(key) yields Nothing when the key is absent. Any exception, such as a Nothing
            ' list, also gives False.
            IsItemList = (Not (curLvw.Items(key) Is Nothing))
        Catch e As Exception
            IsItemList = False
        End Try
    End Function

    Public Function PushToDot(ByRef strDotString As String) As String
        Dim iDot As Integer
        Dim iPoint As Integer
        Dim strRet As String

        Dim ssep As String = Utils.NumberDecimalSeparator

        iPoint = InStr(1, strDotString, ssep)
        Dim strSpace As String = Replace(strDotString, " ", Nothing)
        iDot = InStr(1, strSpace, ssep)

        strRet = Space(Len(strDotString))
        ' Spaces are removed, and the text is shifted right so the decimal separator keeps its
        ' column and the total width stays the same. Example with ",": "1 234,5" has the separator
        ' at 6 and "1234,5" at 5. The text is written from column 2, giving " 1234,5". Without a
        ' separator both positions are 0, and the text is left-aligned.
        Mid(strRet, iPoint - iDot + 1) = strSpace
        PushToDot = strRet
    End Function

    Public Function CountOccurrences(ByVal strText As String, ByVal strFind As String, ByVal lngCompare As CompareMethod) As Integer
        ' PURPOSE: Counts number of times find text appears in a string.

        Dim lngCharPos As Integer
        Dim lngOccurs As Integer

        lngCharPos = 1

        Do
            ' Matches do not overlap because the search resumes after each match. Example: "aaaa"
            ' with "aa" counts 2. strFind must be non-empty, because the position advances by its
            ' length.
            lngCharPos = InStr(lngCharPos, strText, strFind, lngCompare)
            Select Case lngCharPos
                Case Is > 0
                    lngOccurs = lngOccurs + 1
                    lngCharPos = lngCharPos + Len(strFind)
                Case 0
                    Exit Do
            End Select
        Loop
        CountOccurrences = lngOccurs
    End Function

    Public Function IsValidDate(ByRef strDate As String) As Boolean
        IsValidDate = False

        ' An empty or blank value counts as a valid date.
        If IsEmptyString(strDate) = True Then
            ' Empty date considered valid date
            IsValidDate = True
        Else
            Try
                ' IsDate parses with the current culture, so the accepted day and month order
                ' follows the user's settings.
                If IsDate(strDate) = False Then
                    IsValidDate = False
                    Exit Function
                End If
                ' (1 Jan 1753 .. ) manual range check to make SqlServer2005 happy
                If CDate(strDate) < #1/1/1753# Then
                    IsValidDate = False
                    Exit Function
                End If
                ' Details also manually checked:
                '   "1900-10-01 12:50 AM"
                '   "1900-10-01 00:50"
                '   "1900-10-01 12:95 AM" ... invalid minutes
                '   "1900-15-01 12:50" ... invalid month
                '   "1900-10-35 12:50" ... invalid date
                IsValidDate = True
            Catch ex As Exception
                ' On any exception the message is shown and the function returns False.
                MessageBox.Show(ex.Message)
                Exit Function
            End Try
        End If

        ' by default return value will be 'False' if function exits not via Else branch
    End Function

    Public Function ValidateDateTime(ByVal sDateTime As String) As String
        Dim sDATE As String = Left(sDateTime, 10)
        ' The date must fill the first 10 characters and the time start at character 12. The time
        ' is right-padded with "0" to 8 characters, and inner spaces become zeros. Example: "12:
        ' 5: 0" becomes "12:05:00".
        Dim sTime As String = Padr(Mid(sDateTime, 12), 8, "0"c)
        ValidateDateTime = sDATE & " " & Replace(sTime, " ", "0")
    End Function

    Public Function IsValidDate(ByRef strDate As String, ByVal strDateType As String) As Boolean
        ' strDateType could be:
        '   "dd.mm.yyyy HH:mm"
        '   "dd.mm.yyyy"
        Return IsValidDate(strDate)
    End Function

    Public Function Padc(ByVal sString As String, ByVal totalWidth As Integer, Optional ByVal paddlingChar As Char = " "c) As String
        'padding the string (centre)
        If sString = Nothing Then
            ' Nothing and "" both compare equal to Nothing, so either yields totalWidth pad
            ' characters.
            Return StrDup(totalWidth, paddlingChar)
        End If
        ' "/" gives a Double, and assigning it to an Integer rounds to even. Example: "ab" in
        ' width 7 gives (7-2)/2 = 2.5, rounded to 2, so the result is "  ab   ". In width 9, 3.5
        ' becomes 4, so the result is "    ab   ". A longer string is returned unchanged, not
        ' truncated.
        Dim padAmount As Integer = (totalWidth - Len(Trim(str:=sString))) / 2
        Return sString.PadLeft(padAmount + Len(Trim(str:=sString)), paddlingChar).PadRight(totalWidth, paddlingChar)
    End Function

    Public Function Padl(ByVal sString As String, ByVal totalWidth As Integer, Optional ByVal paddlingChar As Char = " "c) As String
        'padding the string (left)
        If sString = Nothing Then
            Return StrDup(totalWidth, paddlingChar)
        End If
        ' A string longer than totalWidth is returned unchanged.
        Return sString.PadLeft(totalWidth, paddlingChar)
    End Function

    Public Function Padr(ByVal sString As String, ByVal totalWidth As Integer, Optional ByVal paddlingChar As Char = " "c) As String
        'padding the string (right)
        If sString = Nothing Then
            Return StrDup(totalWidth, paddlingChar)
        End If
        Return sString.PadRight(totalWidth, paddlingChar)
    End Function

    Public Function IsValidEmail(ByVal strIn As String) As Boolean
        ' Return false if email is incorrect format
        Return Regex.IsMatch(strIn, _
           "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
    End Function

    Public Function Get_CODUOZ_Name(ByVal sCODUOZ As String) As String
        'вытаскиваем имя УОЗ по его коду
        Dim sCommand As String
        Dim sELNOLINName As String
        sCommand = "Select NAME_RUS FROM clcz WHERE CODUOZ=?"
        ' No matching row, DBNull and a blank name all give Nothing.
        sELNOLINName = NzStr(OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, sCommand, TextParam("CODUOZ", sCODUOZ)))
        Return sELNOLINName
    End Function

    Public Function BindingSourceCurrentRow(ByVal BS As System.Windows.Forms.BindingSource) As DataRow
        If BS.Position >= 0 AndAlso Not BS.Current Is Nothing Then
            ' Current must be a DataRowView, or the cast throws. A BindingSource with no current
            ' item gives Nothing.
            Return CType(BS.Current, DataRowView).Row
        Else
            Return Nothing
        End If
    End Function

    Public ReadOnly Property COLOR_BUFFER() As Color
        Get
            COLOR_BUFFER = Color.LightSteelBlue
        End Get
    End Property

    Public Sub SetBindToRow(ByVal BS As System.Windows.Forms.BindingSource, ByVal sSelectExpr As String)
        Dim aRowFind() As DataRow
        Dim i As Integer
        With BS.SyncRoot
            ' SyncRoot is cast to DataView, so the DataSource must be a DataTable or DataView. An
            ' empty view leaves the position unchanged.
            If CType(BS.SyncRoot, DataView).Count = 0 Then Exit Sub
            ' The search runs over the whole table and ignores the view's filter and sort. Only
            ' the first match is looked for in the view. If that row is filtered out, the position
            ' stays where it was.
            aRowFind = CType(BS.SyncRoot, DataView).Table.Select(sSelectExpr)
            If aRowFind.Length = 0 Then Exit Sub
            For i = 0 To CType(BS.SyncRoot, DataView).Count - 1
                If CType(BS.SyncRoot, DataView).Item(i).Row Is aRowFind(0) Then
                    BS.Position = i
                    Exit Sub
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Mono's DataGridViewComboBoxCell never looks its value up in its list: it shows the code the
    ''' row holds, opens its list on the first item and hands the name shown back to the row. Here
    ''' the grid's combo columns show the DisplayMember of the code, open the list on it, and the
    ''' name chosen reaches the grid's table as its ValueMember (no choice as DBNull).
    ''' </summary>
    Public Sub ComboColumnsByCode(ByVal dgv As DataGridView)
        Dim table As DataTable = CType(CType(dgv.DataSource, BindingSource).List, DataView).Table
        Dim toCode As DataColumnChangeEventHandler = Sub(s, e) ComboNameToCode(dgv, e)
        AddHandler dgv.CellFormatting, AddressOf ComboCellFormatting
        AddHandler dgv.EditingControlShowing, AddressOf ComboEditingControlShowing
        AddHandler table.ColumnChanging, toCode
        AddHandler dgv.Disposed, Sub(s, e) RemoveHandler table.ColumnChanging, toCode
    End Sub

    ''' <summary>
    ''' Mono's grid adds a row started on its blank new row through AddNew, which starts further
    ''' rows and shows the row twice once committed. When the user enters that row (the grid has the
    ''' focus, which FocusOnMouseDown gives a click; a grid rebinding as it is first shown has not),
    ''' a row is added to the table instead, the new row off meanwhile, and made current. True when
    ''' a row was added.
    ''' </summary>
    Public Function AddRowOnNewRow(ByVal dgv As DataGridView, ByVal table As DataTable, ByVal bs As BindingSource) As Boolean
        If Not dgv.ContainsFocus OrElse dgv.CurrentCell Is Nothing OrElse dgv.CurrentCell.RowIndex <> dgv.NewRowIndex Then Return False
        dgv.AllowUserToAddRows = False
        table.Rows.Add(table.NewRow())
        dgv.AllowUserToAddRows = True
        bs.Position = bs.Count - 1
        Return True
    End Function

    ''' <summary>
    ''' After a message box Mono leaves the keys with no control while the form still counts the grid
    ''' as its active one, so a click on the grid gives it no focus and Delete goes nowhere. The click
    ''' gives the grid the focus. Entering its new row, Mono's grid first sets the list's position to
    ''' it, which the list holds on its last row: from a row above, the current cell moves there, so
    ''' AddRowOnNewRow sees no new row and the grid starts one through AddNew. A click on a cell of the
    ''' new row makes that move before the grid enters it.
    ''' </summary>
    Public Sub FocusOnMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If Not dgv.ContainsFocus Then dgv.Focus()
        Dim hit As DataGridView.HitTestInfo = dgv.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.Cell AndAlso hit.RowIndex = dgv.NewRowIndex Then CType(dgv.DataSource, BindingSource).Position = dgv.NewRowIndex
    End Sub

    ''' <summary>
    ''' Deleting the row its current cell is on, Mono's grid moves that cell on to the next row,
    ''' from the last one to its blank new row, and starts a row there (or AddRowOnNewRow adds one):
    ''' the row deleted seems to come back. Delete takes the new row off till the deletion is over.
    ''' </summary>
    Public Sub NewRowOffOnDelete(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim dgv As DataGridView = CType(sender, DataGridView)
        If e.KeyCode <> Keys.Delete OrElse Not dgv.AllowUserToAddRows Then Exit Sub
        dgv.AllowUserToAddRows = False
        dgv.BeginInvoke(New MethodInvoker(Sub() dgv.AllowUserToAddRows = True))
    End Sub

    Private Function ComboListItem(ByVal col As DataGridViewComboBoxColumn, ByVal sMember As String, ByVal oValue As Object) As DataRowView
        If oValue Is Nothing OrElse IsDBNull(oValue) Then Return Nothing
        For Each item As DataRowView In If(TypeOf col.DataSource Is DataTable, CType(col.DataSource, DataTable).DefaultView, CType(col.DataSource, DataView))
            If item(sMember).ToString = oValue.ToString Then Return item
        Next
        Return Nothing
    End Function

    Private Sub ComboCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim col As DataGridViewComboBoxColumn = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        Dim item As DataRowView = If(col Is Nothing, Nothing, ComboListItem(col, col.ValueMember, e.Value))
        If Not item Is Nothing Then
            e.Value = item(col.DisplayMember)
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub ComboEditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        Dim cb As ComboBox = TryCast(e.Control, ComboBox)
        If cb Is Nothing Then Exit Sub
        ' Leaving an item for none, a bound list falls back to its first item; asked twice, it shows none.
        cb.SelectedIndex = -1
        cb.SelectedIndex = -1
        If Not CType(sender, DataGridView).CurrentCell.Value Is Nothing Then cb.SelectedValue = CType(sender, DataGridView).CurrentCell.Value
    End Sub

    Private Sub ComboNameToCode(ByVal dgv As DataGridView, ByVal e As DataColumnChangeEventArgs)
        For Each col As DataGridViewComboBoxColumn In dgv.Columns.OfType(Of DataGridViewComboBoxColumn)()
            If col.DataPropertyName = e.Column.ColumnName AndAlso TypeOf e.ProposedValue Is String Then
                Dim item As DataRowView = ComboListItem(col, col.DisplayMember, e.ProposedValue)
                If Not item Is Nothing Then
                    e.ProposedValue = item(col.ValueMember)
                ElseIf CStr(e.ProposedValue) = "" Then
                    e.ProposedValue = DBNull.Value
                End If
            End If
        Next
    End Sub

    Public ReadOnly Property NumberDecimalSeparator() As String
        Get
            NumberDecimalSeparator = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator()
        End Get
    End Property

    Public ReadOnly Property DateSeparator() As String
        Get
            DateSeparator = CultureInfo.CurrentCulture.DateTimeFormat.DateSeparator()
        End Get
    End Property

    Public Function dmYDateFormat() As String
        ' Example with "." as the separator: "'%d.%m.%Y'", quotes included.
        dmYDateFormat = "'%d" + DateSeparator + "%m" + DateSeparator + "%Y'"
    End Function

    Public Function ZeroDate() As String
        ' Example with "." as the separator: "'00.00.0000'", quotes included.
        ZeroDate = "'00" + DateSeparator + "00" + DateSeparator + "0000'"
    End Function

    Public Function Nz(ByVal obj1 As Object, ByVal obj2 As Object) As Object
        If Not IsDBNull(obj1) Then
            If IsNothing(obj1) Then GoTo RetObj2
            ' Blank means the text form trims to "". A non-blank obj1 is returned as is, without
            ' trimming.
            If obj1.ToString.Trim = Nothing Then GoTo RetObj2
        Else
RetObj2:    Return obj2
        End If
        Return obj1
    End Function

    Public Function NzStr(ByVal obj As Object) As String
        If Not IsDBNull(obj) Then
            If IsNothing(obj) Then GoTo RetObj2
            If obj.ToString.Trim = Nothing Then GoTo RetObj2
        Else
RetObj2:    NzStr = Nothing
            Exit Function
        End If
        ' Any non-blank value is converted by CStr, so dates and numbers follow the current
        ' culture. A blank value gives Nothing, not "".
        NzStr = obj
    End Function

    Public Function NzDate(ByVal obj As Object) As Date
        If Not IsDBNull(obj) Then
            If IsNothing(obj) Then GoTo RetObj2
            If obj.ToString.Trim = Nothing Then GoTo RetObj2
            If Not IsDate(obj) Then GoTo RetObj2
        Else
' Nothing for a Date is its minimum value (year 1), not a null.
RetObj2:    NzDate = Nothing
            Exit Function
        End If
        NzDate = obj
    End Function

    Public Function NzInt(ByVal obj As Object) As Integer
        If Not IsDBNull(obj) Then
            If IsNothing(obj) Then GoTo RetObj2
            If obj.ToString.Trim = Nothing Then GoTo RetObj2
        Else
RetObj2:    NzInt = 0
            Exit Function
        End If
        ' Text that is not numeric throws InvalidCastException. Fractional values are rounded to
        ' even, so 2.5 becomes 2.
        NzInt = obj
    End Function

    Public Function NzDec(ByVal obj As Object) As Decimal
        If Not IsDBNull(obj) Then
            If IsNothing(obj) Then GoTo RetObj2
            If obj.ToString.Trim = Nothing Then GoTo RetObj2
        Else
RetObj2:    NzDec = 0
            Exit Function
        End If
        ' Text that is not numeric throws InvalidCastException. It is parsed with the current
        ' culture's decimal separator.
        NzDec = obj
    End Function

    Public Function ManualTable(ByVal aData()() As Object) As DataTable
        Dim oTable As DataTable
        Dim oRow As DataRow
        Dim aField() As Object
        Dim dcCOD As DataColumn
        Dim dcName As DataColumn
        oTable = New DataTable()
        dcCOD = New DataColumn("COD", Type.GetType("System.String"))
        dcName = New DataColumn("NAME_KR", Type.GetType("System.String"))
        oTable.Columns.Add(dcCOD)
        oTable.Columns.Add(dcName)
        ' Each inner array needs at least two elements: 0 goes to COD and 1 to NAME_KR. Further
        ' elements are ignored, and a shorter array throws IndexOutOfRangeException.
        For Each aField In aData
            oRow = oTable.NewRow
            oRow("COD") = aField(0)
            oRow("NAME_KR") = aField(1)
            oTable.Rows.Add(oRow)
        Next
        Return oTable
    End Function

    '-------------------------------------------------------------------------------
    Public Function Token(ByRef sTarget As String, _
                          ByRef sSeps As String, _
                          Optional ByRef iNumber As Short = 0) As String
        '-------------------------------------------------------------------------------
        ' Purpose:      Returns pieces of a string
        '               Similar to VFP STRTOKEN function
        ' Inputs:       sTarget     - string to be examined and broken in pieces
        '               sSeps       - separator characters; NOT A STRING TO SEPARATE!!!
        '               iNumber     - number of the desired token
        ' 
        ' Returns:      The requested token
        ' Example:      Dim s As String,  sSeps As String,  iNumb as Integer
        '               s = "one/two/three/four"
        '               sSeps = "-/"    '(hyphen and forward slash)
        '               iNumb = 0
        '               Debug.Print Token(s, sSeps, iNumb)      ' one
        '               Debug.Print Token(s, sSeps, 3)          ' three
        ' 
        ' * The sTarget string should be self-initialized (setting to "empty")
        '   for repeated calls (even with different sTarget strings)
        '-------------------------------------------------------------------------------
        ' *** The following variables are static - initialized only once ***
        Static iSize As Short, sTemp As String, iLast As Short
        ' (sTemp will hold intact cTarget, iSize - its length, iLast - last char examined)
        Dim iStart As Short, iEnd As Short, iIndex As Short 'indexes
        Dim sResult As String                               'result string
        '-----------------------------------------------------------------------------
        Token = sResult
        ' A non-empty sTarget restarts tokenizing from its first character. Nothing or ""
        ' continues through the string kept in the Static variables. These variables are shared by
        ' every caller of Token.
        If sTarget <> vbNullString Then             ' *** Initialize first call
            iLast = 1                               ' programmatically start from the
            sTemp = sTarget                         ' beginning of input string
            ' The string length must fit in a Short (at most 32767), or CShort overflows.
            iSize = CShort((Len(sTemp)))            ' Get the string length
        ElseIf sTemp = vbNullString Then            ' No more pieces, get out!
            Exit Function
        End If                                          ' *** Get a new piece
        ' Leading separators are skipped. After the last token this returns 0, so every further
        ' continuing call returns Nothing.
        iStart = StrSpan(sTemp, iLast, sSeps)           ' Find separator in sTemp
        If (iStart <> 0) Then                           ' Found! So:
            iLast = iStart                              ' store it for further use
            iEnd = StrBreak(sTemp, iLast, sSeps)        ' and find next separator
            If iEnd = 0 Then iEnd = iSize + 1           ' There are unseparated fragments at str.end
            sResult = Mid(sTemp, iLast, iEnd - iLast)   ' Get the piece betw. first and next separator
            iLast = iEnd                                ' Store the last examined position
            ' iNumber is a Short, so IsNothing is always False here and this branch is always
            ' entered. An iNumber of 0 or 1 returns the first token.
            If Not IsNothing(iNumber) Then
                ' a token number is given: skip the pieces up to it
                If iNumber > 1 Then
                    ' Each recursive call continues the same string and returns the next token. If
                    ' there are fewer tokens than iNumber, the result is Nothing.
                    For iIndex = 1 To iNumber - 1
                        sResult = Token(vbNullString, sSeps, CShort(0))
                    Next
                End If
            End If
        End If
        Return sResult
    End Function

    Private Function StrSpan(ByRef sTarget As String, _
                             ByVal iStart As Short, _
                             ByRef sSeps As String) As Short
        '----------------------------------------------------------------------------
        ' Purpose:      Seeks `set span' in string, from starting
        '               offset `iStart'.  Returns index into sTarget beyond which the
        '               span ends at char before end of string.
        '               Returns zero if no match is found.
        '----------------------------------------------------------------------------
        Dim iHay As Short 'index to the target str
        Const iNDX = 1  'initial offset: 1 for VB (0 for C)
        '----------------------------------------------------------------------------
        iHay = Len(sTarget)                             ' Estimate max length of source
        ' The end-of-string stop relies on InStr returning 1 for an empty needle. Past the last
        ' character, Mid gives "", which counts as a separator, and the check below then returns
        ' 0. sSeps must be non-empty for this to hold.
        Do While InStr(sSeps, Mid(sTarget, iStart, iNDX)) ' One separator
            If iStart > iHay Then                       ' Too long - out!
                StrSpan = 0                             ' Return 0 if reached string end
                Exit Function
            End If
            iStart = iStart + 1
        Loop
        StrSpan = iStart
    End Function

    Private Function StrBreak(ByRef sTarget As String, _
                              ByVal iStart As Short, _
                              ByRef sSeps As String) As Short
        '-------------------------------------------------------------------------------
        ' Purpose:      Seeks `break set' in string, from starting offset `iStart'
        '               Returns index into sTarget beyond which break set begins.
        '               Returns zero if none found.
        ' Notes:        iStart - Hay index
        '               iNdx   - Needle index (if 0 = beginning; 1 = 1 char; etc...)
        '-------------------------------------------------------------------------------
        Dim iHay As Short 'index to the target str
        Const iNDX = 1  'initial offset: 1 for VB (0 for C)
        '-------------------------------------------------------------------------------
        iHay = Len(sTarget)                              ' Estimate length
        ' Past the last character Mid gives "", and InStr finds it at position 1. So the end of
        ' the string ends a token just as a separator would, and the result is then iSize + 1.
        Do While InStr(sSeps, Mid(sTarget, iStart, iNDX)) = 0 ' One separator
            If iStart > iHay Then                        ' Past the end - out!
                StrBreak = 0
                Exit Function
            End If
            iStart = iStart + 1                          ' continue checking for sSeps
        Loop
        StrBreak = iStart
    End Function

    '-------------------------------------------------------------------------------
    Public Function MsgBoxRK(ByVal RusPrompt As Object _
                           , ByVal KazPrompt As Object _
                           , Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly _
                           , Optional ByVal RusTitle As Object = Nothing _
                           , Optional ByVal KazTitle As Object = Nothing _
                            ) As MsgBoxResult
        '-------------------------------------------------------------------------------
        ' Purpose:      Multilingual MsgBox
        ' Inputs:       The following are similar to inside the native MsgBox:
        '                   RusPrompt  - message text in Russian language
        '                   KazPrompt  - message text in Kazakh language
        '                   Buttons    - as in MsgBox
        '                   RusTitle   - the window Caption in Russian language
        '                   KazTitle   - the window Caption in Kazakh language
        ' Output:       Returns one of the native MsgBox return values.
        '-------------------------------------------------------------------------------
        If obj_Shared.sLANG = "kk-KZ" Then
            ' Only the exact "kk-KZ" selects Kazakh; every other language gets Russian.
            MsgBoxRK = MsgBox(KazPrompt, Buttons, KazTitle)
        Else
            MsgBoxRK = MsgBox(RusPrompt, Buttons, RusTitle)
        End If
    End Function

    Public Sub StrToUnicodeBytes(ByRef ab() As Byte, ByRef s As String)
        Dim i As Integer
        If IsArrayEmpty(ab) Then
            ' UTF-16 little-endian, two bytes per character; ab is replaced by a new array.
            ab = System.Text.Encoding.Unicode.GetBytes(s)
        Else    ' keep the existing array
            i = UBound(ab) - LBound(ab) + 1              ' number of bytes in it
            ' Copies exactly as many bytes as ab already holds. Example: a 4-byte ab with s =
            ' "abc" (6 bytes in UTF-16) keeps only "ab". If s encodes to fewer bytes than ab
            ' holds, BlockCopy throws ArgumentException.
            Buffer.BlockCopy(System.Text.Encoding.Unicode.GetBytes(s), 0, ab, 0, i)
        End If
    End Sub

    Public Function IsArrayEmpty(ByRef ab() As Byte) As Boolean
        ' The only way to check whether a byte array
        ' has been filled is with On Error Resume Next
        On Error Resume Next
        ' Nothing makes LBound raise an error, and a zero-length array makes ab(0) out of range.
        ' Both leave Err set, so both count as empty.
        Dim b As Object = ab(LBound(ab))
        IsArrayEmpty = (Err.Number <> 0)  ' no error means the array is already assigned
    End Function

    Public Function GetFileName(ByVal strFullPath As String) As String
        GetFileName = System.IO.Path.GetFileName(strFullPath)
    End Function

    Public Sub DeleteFile(ByVal strFileName As String)
        'deletes the specified file 
        File.Delete(strFileName)
    End Sub

    Public Function USDate(ByVal dDate As Date) As String
        ' The en-US short date pattern is M/d/yyyy, whatever the current culture is.
        Return dDate.GetDateTimeFormats("d"c, New System.Globalization.CultureInfo("en-US", True))(0).ToString
    End Function

    Public Function deDejat(ByVal codDejat As String) As String
        Dim sSqlStr As String
        sSqlStr = "Select name_oked from cloked where codoked = ?"
        ' No matching code gives Nothing.
        deDejat = OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, sSqlStr, TextParam("codoked", codDejat))
    End Function

    Public Function IsMaskedTextEmpty(ByVal MTB As MaskedTextBox) As Boolean
        'returns True if empty, False if filled
        Dim bIsEmpty As Boolean = False
        Dim maskCheck As System.Windows.Forms.MaskedTextBox
        ' A separate copy is used so that changing TextMaskFormat does not touch the caller's
        ' control. With prompts and literals excluded, a box showing only its mask counts as
        ' empty.
        maskCheck = New System.Windows.Forms.MaskedTextBox(MTB.Mask)
        maskCheck.Text = MTB.Text
        maskCheck.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
        If maskCheck.Text = String.Empty Then
            'empty
            bIsEmpty = True
        End If
        maskCheck.Dispose()
        Return bIsEmpty
    End Function

    '-------------------------------------------------------------------------------
    Public Function LoadExcelTable(ByVal sPath As String, _
                          ByVal sSheet As String, _
                          ByVal sProvider As String, _
                          ByVal sExtProperties As String) As DataTable
        '-------------------------------------------------------------------------------
        ' Purpose:      Loads the Excel table
        ' Inputs:       sPath     - path to the Excel file
        '               sSheet    - name of the datasheet
        ' Returns:      Loads data from a sheet of the Excel file to an in-memory DataTable   
        '------------------------------------------------------------------------------- 
        Dim DT As DataTable = Nothing
        Dim db As System.Data.OleDb.OleDbConnection            ' the workbook as a database
        Dim da As System.Data.OleDb.OleDbDataAdapter           ' data adapter to read the sheet
        Dim ds As DataSet                           ' dataset to receive the sheet
        Try
            ' The path is single-quoted so paths with spaces work. The extended properties are
            ' double-quoted because they contain semicolon-separated items such as HDR=YES.
            db = New System.Data.OleDb.OleDbConnection( _
                "Provider=" + sProvider + ";" _
                       & "Data Source='" & sPath & "';" _
                       & "Extended Properties=""" & sExtProperties & """")
            ' Jet/ACE address a worksheet as its name followed by "$". The first table of the
            ' filled DataSet holds that sheet.
            da = New System.Data.OleDb.OleDbDataAdapter("select * from [" & sSheet & "$]", db)

            ds = New DataSet
            ' Fill opens the closed connection itself and closes it again when done.
            da.Fill(ds)

            DT = ds.Tables.Item(0)
            db.Close()
        Catch ex As Exception
            ' On any failure the message is shown and Nothing is returned.
            MsgBox(ex.Message)
        End Try
        Return DT
    End Function

End Module
