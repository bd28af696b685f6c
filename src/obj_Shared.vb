Imports System.Data.OleDb
''' <summary>
''' State shared by every window: the local database connection, the web service client, the
''' signed-in user and office, and the classifiers read once from the local database.
''' </summary>
Module obj_Shared

    Public Enum WEB_SERVICE
        [No] = 0
        [Yes] = 1
    End Enum

    Public Enum CLIENT_REGIME
        RAB = 0
        TEST = 1
    End Enum

    Public g_WEB_SERVICE As WEB_SERVICE = WEB_SERVICE.Yes
    Public g_CLIENT_REGIME As CLIENT_REGIME = CLIENT_REGIME.RAB
    Public g_iCommandTimeout As Integer = My.Settings.CommandTimeoutSetting

    Public sLANG As String = "ru"

    ' Masks of an empty date (dd.MM.yyyy) and time (HH:mm) field; spaces stand for the digits.
    Public Const EMPTY_DATEMASK As String = "  .  .    "
    Public Const EMPTY_TIMEMASK As String = "  :  "
    Public Const S_MIN_TIME As String = "00:00:00"

    Public oService As DalreTroService.DalreTro

    Public DefaultSettings_UID As String
    Public IsFullAccess As Boolean

    Private m_CL_TOTAL As DataTable
    Private m_CLCZ As DataTable
    Private m_CL_OKED As DS_CL.clokedDataTable
    Private m_CL_SPEC As DataTable
    Private m_CL_SPHERE As DataTable
    Private m_CLPOU_TYPE As DataTable
    Private m_CLKPU_TYPE As DataTable
    Private m_CL_STRAN As DataTable
    Private m_TB_ATE As DataTable

    ''' <summary>The local database (Jet file) connection string.</summary>
    Public ReadOnly Property ConnectionString() As String
        Get
            Return My.Settings.DalreTroConnectionString
        End Get
    End Property

    ''' <summary>Office code, kept in the local TABNASTR (clsParam PAR_NUM_CZ).</summary>
    Public Property DefaultSettings_CODUOZ() As String
        Get
            Dim oParam As New clsParam
            Return CStr(oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ))
        End Get
        Set(ByVal value As String)
            Dim oParam As New clsParam
            oParam(mdlConst.enTAB_NASTR.PAR_NUM_CZ) = value
        End Set
    End Property

    Public ReadOnly Property DefaultSettings_CODUOZ_Name() As String
        Get
            Return Utils.Get_CODUOZ_Name(DefaultSettings_CODUOZ)
        End Get
    End Property

    Public Function get_RegSetting(ByVal sKey As String, Optional ByVal sDefault As String = Nothing) As String
        Return Utils.RegSetting(sKey, sDefault)
    End Function

    Public Sub set_RegSetting(ByVal sKey As String, Optional ByVal sDefault As String = Nothing, Optional ByVal sValue As String = Nothing)
        Utils.RegSetting(sKey, sDefault) = sValue
    End Sub

    ''' <summary>
    ''' Opens the local database with the user's password, and drops the cached classifiers so
    ''' that they are read again from this database.
    ''' </summary>
    Public Sub Login(ByVal sUser As String, ByVal sPassword As String)
        Dim csBuilder As New System.Data.Common.DbConnectionStringBuilder
        csBuilder.ConnectionString = ConnectionString
        csBuilder("Jet OLEDB:Database Password") = sPassword
        My.Settings.Set_DalreTro_ConnectionString = csBuilder.ConnectionString
        Using oConn As New OleDbConnection(ConnectionString)
            oConn.Open()
        End Using
        RefreshCL_TOTALCache()
        m_CLCZ = Nothing
        m_CL_OKED = Nothing
        m_CL_SPEC = Nothing
        m_CL_SPHERE = Nothing
        m_CLPOU_TYPE = Nothing
        m_CLKPU_TYPE = Nothing
        m_CL_STRAN = Nothing
    End Sub

    Private Function ReadTable(ByVal sSQL As String) As DataTable
        Return OleDbHelper.ExecuteDataset(ConnectionString, CommandType.Text, sSQL).Tables(0)
    End Function

    Public Sub RefreshCL_TOTALCache()
        m_CL_TOTAL = Nothing
        m_TB_ATE = Nothing
    End Sub

    ''' <summary>The whole local CL_TOTAL.</summary>
    Public ReadOnly Property g_adoCL_Total() As DataTable
        Get
            If m_CL_TOTAL Is Nothing Then m_CL_TOTAL = ReadTable("SELECT * FROM CL_TOTAL ORDER BY PREFIX, ORDERNUM, COD")
            Return m_CL_TOTAL
        End Get
    End Property

    ''' <summary>One classifier of CL_TOTAL; a new view each call, so two lists never share a position.</summary>
    Public Function CL_TOTAL(ByVal sPrefix As String) As DataView
        Return New DataView(g_adoCL_Total, "PREFIX = '" & Replace(sPrefix, "'", "''") & "'", "ORDERNUM, COD", DataViewRowState.CurrentRows)
    End Function

    ''' <summary>Administrative-territorial units: the "$01" classifier.</summary>
    Public ReadOnly Property TB_ATE() As DataTable
        Get
            If m_TB_ATE Is Nothing Then m_TB_ATE = CL_TOTAL("$01").ToTable()
            Return m_TB_ATE
        End Get
    End Property

    Private ReadOnly Property CLCZ() As DataTable
        Get
            If m_CLCZ Is Nothing Then m_CLCZ = ReadTable("SELECT * FROM CLCZ ORDER BY CODUOZ")
            Return m_CLCZ
        End Get
    End Property

    ''' <summary>Offices (CLCZ: CODUOZ, NAME_RUS, NAME_KR_R).</summary>
    Public Function CL_ELNOLIN() As DataView
        Return New DataView(CLCZ)
    End Function

    Public ReadOnly Property g_adoCZRS() As DataView
        Get
            Return New DataView(CLCZ)
        End Get
    End Property

    Public Function CL_OKED() As DS_CL.clokedDataTable
        If m_CL_OKED Is Nothing Then
            m_CL_OKED = New DS_CL.clokedDataTable
            m_CL_OKED.Merge(ReadTable("SELECT * FROM CLOKED ORDER BY CODOKED"))
        End If
        Return m_CL_OKED
    End Function

    Public Function CL_SPEC() As DataView
        If m_CL_SPEC Is Nothing Then m_CL_SPEC = ReadTable("SELECT * FROM CL_SPEC ORDER BY CODSPEC")
        Return New DataView(m_CL_SPEC)
    End Function

    ''' <summary>Spheres of activity (SPRPRF: COD, NAME_KR_R).</summary>
    Public Function CL_SPHERE() As DataTable
        If m_CL_SPHERE Is Nothing Then m_CL_SPHERE = ReadTable("SELECT COD, NAME_KR_R FROM SPRPRF ORDER BY COD")
        Return m_CL_SPHERE
    End Function

    Public Function CLPOU_TYPE() As DataTable
        If m_CLPOU_TYPE Is Nothing Then m_CLPOU_TYPE = ReadTable("SELECT * FROM CLPOU_TYPE ORDER BY COD")
        Return m_CLPOU_TYPE
    End Function

    Public Function CLKPU_TYPE() As DataTable
        If m_CLKPU_TYPE Is Nothing Then m_CLKPU_TYPE = ReadTable("SELECT * FROM CLKPU_TYPE ORDER BY COD")
        Return m_CLKPU_TYPE
    End Function

    ''' <summary>Countries (CLSTRAN: loid, name_rus).</summary>
    Public Function CL_STRAN() As DataView
        If m_CL_STRAN Is Nothing Then m_CL_STRAN = ReadTable("SELECT * FROM CLSTRAN ORDER BY name_rus")
        Return New DataView(m_CL_STRAN)
    End Function

End Module
