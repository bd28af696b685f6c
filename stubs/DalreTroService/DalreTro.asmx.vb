' Stand-in for the DalreTro web service (DalreTro.asmx) that the program's client
' src/DalreTroService/DalreTro.vb calls: the same web methods, names and parameters, working on the
' central MariaDB database. Where the program's module TestService holds the server-side work, the
' web method calls it. HelloWorld is a plain sign-in stand-in: it checks the user and password
' against the central users table and answers the service version, the user's id, the office whose
' login is the user's (none: the program keeps its own), the database version and the report-server
' address of this host.
Imports System.Web.Services
Imports PelreTec
Imports PelreTec.DalreTroService
Imports PelreTec.WDS_TORTEDEX_TESTTableAdapters
Imports MySqlConnection = MySql.Data.MySqlClient.MySqlConnection
Imports MySqlParameter = MySql.Data.MySqlClient.MySqlParameter

<WebService(Namespace:="http://www.tortedex.gov.kz/")> _
Public Class DalreTro
    Inherits WebService

    Private ReadOnly Property ConnectionString() As String
        Get
            Return Global.PelreTec.My.MySettings.Default.kadinternetConnectionString1
        End Get
    End Property

    <WebMethod()> _
    Public Function HelloWorld(ByRef Param1 As String, ByVal Param2 As String, ByRef Param3 As String, ByRef Param4 As String, ByRef sReportServerURL As String) As String
        Dim uid As Object = MySqlHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT uid FROM users WHERE name = @name AND pass = MD5(@pass) AND status = 1", New MySqlParameter("@name", Param1), New MySqlParameter("@pass", Param2))
        If uid Is Nothing Then Return "Param1"
        Param3 = Utils.NzStr(MySqlHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT CODUOZ FROM clcz WHERE LOGIN = @login", New MySqlParameter("@login", Param1)))
        Param1 = uid.ToString
        Param4 = TestService.ReturnScalar("SELECT ParDecode from tabnastr WHERE ParCod = 'VERS'")
        sReportServerURL = "http://" & Context.Request.Url.Authority & "/ReportServer/Pages/ReportViewer.aspx?"
        Return "1.04"
    End Function

    <WebMethod()> _
    Public Function ReturnScalar(ByVal sSqlExpression As String) As String
        Return TestService.ReturnScalar(sSqlExpression)
    End Function

    ' The Fill methods: the caller's SELECT, or the rows of one key, in the named table.

    Private Function Fill(ByVal commandType As CommandType, ByVal sql As String, ByVal tableNames() As String, ByVal ParamArray params() As MySqlParameter) As WDS_TORTEDEX
        Dim DS As New WDS_TORTEDEX
        DS.EnforceConstraints = False
        MySqlHelper.FillDataset(ConnectionString, commandType, sql, DS, tableNames, params)
        Return DS
    End Function

    Private Function FillTable(ByVal commandType As CommandType, ByVal sql As String, ByVal tableName As String, ByVal ParamArray params() As MySqlParameter) As DataTable
        Dim DS As WDS_TORTEDEX = Fill(commandType, sql, New String() {tableName}, params)
        Dim table As DataTable = DS.Tables(tableName)
        DS.Tables.Remove(table)
        Return table
    End Function

    <WebMethod()> _
    Public Function uchet_infoFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
        Return TestService.uchet_infoFillFree(sSqlExpresion)
    End Function

    <WebMethod()> _
    Public Function kadrvacFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
        Return TestService.kadrvacFillFree(sSqlExpresion)
    End Function

    <WebMethod()> _
    Public Function modresregFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
        Return TestService.modresregFillFree(sSqlExpresion)
    End Function

    <WebMethod()> _
    Public Function tabresumeFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
        Return TestService.tabresumeFillFree(sSqlExpresion)
    End Function

    <WebMethod()> _
    Public Function SprprfFillFree(ByVal sSqlExpresion As String) As DalreTroService.WDS_CL
        If Not sSqlExpresion.ToUpper.Substring(0, 6) = "SELECT" Then Return Nothing
        Dim DS As New DalreTroService.WDS_CL
        DS.EnforceConstraints = False
        MySqlHelper.FillDataset(ConnectionString, CommandType.Text, sSqlExpresion, DS, New String() {"sprprf"})
        Return DS
    End Function

    <WebMethod()> _
    Public Function uchet_infoFillByNPP(ByVal pkNPP As Integer) As WDS_TORTEDEX.uchet_infoDataTable
        Return FillTable(CommandType.StoredProcedure, "crud_uchet_info_sel_by_NPP", "uchet_info", New MySqlParameter("pkNPP", pkNPP))
    End Function

    <WebMethod()> _
    Public Function uchet_infoFillByName(ByVal sNAMEKR As String, ByVal puid As Integer) As WDS_TORTEDEX.uchet_infoDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM v_uchet_info WHERE namekr LIKE @namekr AND (@uid = 0 OR uid = @uid) ORDER BY namekr", "uchet_info", New MySqlParameter("@namekr", sNAMEKR), New MySqlParameter("@uid", puid))
    End Function

    <WebMethod()> _
    Public Function uchet_infoFillByVIDDEJT(ByVal sVIDDEJT As String, ByVal puid As Integer) As WDS_TORTEDEX.uchet_infoDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM v_uchet_info WHERE viddejt = @viddejt AND (@uid = 0 OR uid = @uid) ORDER BY namekr", "uchet_info", New MySqlParameter("@viddejt", sVIDDEJT), New MySqlParameter("@uid", puid))
    End Function

    <WebMethod()> _
    Public Function kadrvacFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.kadrvacDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM v_kadrvac WHERE NPP = @NPP", "kadrvac", New MySqlParameter("@NPP", iNPP))
    End Function

    <WebMethod()> _
    Public Function kadrvacFillbyidvacansy(ByVal iidvacansy As Integer) As WDS_TORTEDEX.kadrvacDataTable
        Return FillTable(CommandType.StoredProcedure, "crud_kadrvac_sel_by_idvacansy", "kadrvac", New MySqlParameter("p_idvacansy", iidvacansy))
    End Function

    <WebMethod()> _
    Public Function archiv_vacFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.archiv_vacDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM v_archiv_vac WHERE NPP = @NPP", "archiv_vac", New MySqlParameter("@NPP", iNPP))
    End Function

    <WebMethod()> _
    Public Function inyazFillByCODVAC(ByVal iCODVAC As Integer) As WDS_TORTEDEX.inyazDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM inyaz WHERE CODVAC = @CODVAC", "inyaz", New MySqlParameter("@CODVAC", iCODVAC))
    End Function

    <WebMethod()> _
    Public Function modresregFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.modresregDataTable
        Return FillTable(CommandType.StoredProcedure, "crud_modresreg_sel_by_NPP", "modresreg", New MySqlParameter("pNPP", iNPP))
    End Function

    <WebMethod()> _
    Public Function tabresumeFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.tabresumeDataTable
        Return FillTable(CommandType.StoredProcedure, "crud_resume_sel_by_NPP", "tabresume", New MySqlParameter("pNPP", iNPP))
    End Function

    <WebMethod()> _
    Public Function archiv_resFillbyCODREG(ByVal iCODREG As Integer) As WDS_TORTEDEX.archiv_resDataTable
        Return FillTable(CommandType.Text, "SELECT * FROM v_archiv_res WHERE CODREG = @CODREG", "archiv_res", New MySqlParameter("@CODREG", iCODREG))
    End Function

    <WebMethod()> _
    Public Function resume_inyazres_sel_by_CODREG(ByVal iCODREG As Integer) As WDS_TORTEDEX
        Return Fill(CommandType.StoredProcedure, "resume_inyazres_sel_by_CODREG", New String() {"tabresume", "inyazres"}, New MySqlParameter("pCODREG", iCODREG))
    End Function

    ' The table updates: the caller's changes (deletions) to one table, in one transaction; before a
    ' row is deleted, sDeleteWith (a statement on @key, the row's sKey) removes what goes with it.

    Private Function SaveTable(ByVal ta As MySqlTableAdapter, ByVal table As DataTable, ByRef sErrorMessage As String, Optional ByVal sKey As String = Nothing, Optional ByVal sDeleteWith As String = Nothing) As DataTable
        Using connection As New MySqlConnection(ta.Connection.ConnectionString)
            connection.Open()
            Dim transaction As MySql.Data.MySqlClient.MySqlTransaction = connection.BeginTransaction
            Try
                ta.EnlistInTransaction(transaction)
                For Each r As DataRow In table.Select("", "", DataViewRowState.Deleted)
                    If sDeleteWith IsNot Nothing Then MySqlHelper.ExecuteNonQuery(transaction, CommandType.Text, sDeleteWith, New MySqlParameter("@key", r(sKey, DataRowVersion.Original)))
                Next
                ta.MyUpdate(table)
                transaction.Commit()
                Return table
            Catch ex As Exception
                sErrorMessage = ex.Message
                transaction.Rollback()
                Throw
            End Try
        End Using
    End Function

    <WebMethod()> _
    Public Function uchet_infoTableUpdate(ByVal table As WDS_TORTEDEX.uchet_infoDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.uchet_infoDataTable
        Return SaveTable(New uchet_infoTableAdapter, table, sErrorMessage, "NPP", "CALL crud_kadrvac_del_by_NPP(@key)")
    End Function

    <WebMethod()> _
    Public Function KadrvacTableUpdate(ByVal table As WDS_TORTEDEX.kadrvacDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.kadrvacDataTable
        Return SaveTable(New kadrvacTableAdapter, table, sErrorMessage, "idvacansy", "DELETE FROM inyaz WHERE CODVAC = @key")
    End Function

    <WebMethod()> _
    Public Function tabresumeTableUpdate(ByVal table As WDS_TORTEDEX.tabresumeDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.tabresumeDataTable
        Return SaveTable(New tabresumeTableAdapter, table, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function modresregTableUpdate(ByVal table As WDS_TORTEDEX.modresregDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.modresregDataTable
        Return TestService.modresregTableUpdate(table, sErrorMessage)
    End Function

    ' The dataset updates: TestService saves the rows and returns them with their new keys.

    <WebMethod()> _
    Public Function KadrvacUpdate(ByVal dsVAK As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.KadrvacUpdate(dsVAK, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function uchet_infoHeaderUpdate(ByVal dsPOU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.uchet_infoHeaderUpdate(dsPOU, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function uchet_infoUpdate(ByVal dsPOU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.uchet_infoUpdate(dsPOU, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function modresregHeaderUpdate(ByVal dsKPU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.modresregHeaderUpdate(dsKPU, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function modresregUpdate(ByVal dsKPU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.modresregUpdate(dsKPU, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function TabResumeUpdate(ByVal dsRESUME As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.TabResumeUpdate(dsRESUME, sErrorMessage)
    End Function

    <WebMethod()> _
    Public Function UpdateUchetModRes(ByVal oDS As WDS_TORTEDEX, ByVal bMustSync_uchet_info_modresreg As Boolean, ByRef sErrorMessage As String) As WDS_TORTEDEX
        Return TestService.UpdateUchetModRes(oDS, bMustSync_uchet_info_modresreg, sErrorMessage)
    End Function

End Class
