Option Strict Off
Option Explicit On

Namespace DS_RPTTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tmpKARTPOUTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.PelreTec.My.MySettings.Default.tortedex_elnolinConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT COD_CZ, NUMPOU, FL_SEL FROM tmpKARTPOU"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_RPT.tmpKARTPOUDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = CType(Me.Adapter,Global.System.Data.Common.DbDataAdapter).Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal COD_CZ As String,  _
                    ByVal NUMPOU As Integer,  _
                    ByVal _REGION As String,  _
                    ByVal CODVDEJAT1 As String,  _
                    ByVal CODVDEJAT2 As String,  _
                    ByVal CODVDEJAT3 As String,  _
                    ByVal CODVPOU As String,  _
                    ByVal CHISL As Integer,  _
                    ByVal CHISL_RAB As Global.System.Nullable(Of Integer),  _
                    ByVal NAME_KR As String,  _
                    ByVal NAME_POL As String,  _
                    ByVal POSTIND As String,  _
                    ByVal ADRESPOU As String,  _
                    ByVal PROOTDKAD As String,  _
                    ByVal CODVIDOL1 As String,  _
                    ByVal FAMELY1 As String,  _
                    ByVal IME1 As String,  _
                    ByVal OTCHES1 As String,  _
                    ByVal PHONE1A As String,  _
                    ByVal PHONE1B As String,  _
                    ByVal CODVIDOL2 As String,  _
                    ByVal FAMELY2 As String,  _
                    ByVal IME2 As String,  _
                    ByVal OTCHES2 As String,  _
                    ByVal PHONE2A As String,  _
                    ByVal PHONE2B As String,  _
                    ByVal FAX As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal PRIM As String,  _
                    ByVal DATEIZ As Global.System.Nullable(Of Date),  _
                    ByVal RNN As String,  _
                    ByVal INFO As Global.System.Nullable(Of Byte),  _
                    ByVal PR_AUTO As Global.System.Nullable(Of Byte),  _
                    ByVal INET As Global.System.Nullable(Of Byte),  _
                    ByVal LOGIN As String,  _
                    ByVal PW As String,  _
                    ByVal DATE_START As Date,  _
                    ByVal DATE_END As Global.System.Nullable(Of Date),  _
                    ByVal SYS As String,  _
                    ByVal url As String,  _
                    ByVal DOP_INFO As String,  _
                    ByVal CODCAT As String,  _
                    ByVal CODATE As String,  _
                    ByVal CODUCH As String,  _
                    ByVal CODCAT_UZ As String,  _
                    ByVal LINE_VER As ULong,  _
                    ByVal CODAB As String,  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_COD_CZ As String,  _
                    ByVal Original_NUMPOU As Integer,  _
                    ByVal Original_REGION As String,  _
                    ByVal Original_CODVDEJAT1 As String,  _
                    ByVal Original_CODVDEJAT2 As String,  _
                    ByVal Original_CODVDEJAT3 As String,  _
                    ByVal Original_CODVPOU As String,  _
                    ByVal Original_CHISL As Integer,  _
                    ByVal Original_CHISL_RAB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NAME_KR As String,  _
                    ByVal Original_POSTIND As String,  _
                    ByVal Original_ADRESPOU As String,  _
                    ByVal Original_PROOTDKAD As String,  _
                    ByVal Original_CODVIDOL1 As String,  _
                    ByVal Original_FAMELY1 As String,  _
                    ByVal Original_IME1 As String,  _
                    ByVal Original_OTCHES1 As String,  _
                    ByVal Original_PHONE1A As String,  _
                    ByVal Original_PHONE1B As String,  _
                    ByVal Original_CODVIDOL2 As String,  _
                    ByVal Original_FAMELY2 As String,  _
                    ByVal Original_IME2 As String,  _
                    ByVal Original_OTCHES2 As String,  _
                    ByVal Original_PHONE2A As String,  _
                    ByVal Original_PHONE2B As String,  _
                    ByVal Original_FAX As String,  _
                    ByVal Original_E_MAIL As String,  _
                    ByVal Original_DATEIZ As Global.System.Nullable(Of Date),  _
                    ByVal Original_RNN As String,  _
                    ByVal Original_INFO As Global.System.Nullable(Of Byte),  _
                    ByVal Original_PR_AUTO As Global.System.Nullable(Of Byte),  _
                    ByVal Original_INET As Global.System.Nullable(Of Byte),  _
                    ByVal Original_LOGIN As String,  _
                    ByVal Original_PW As String,  _
                    ByVal Original_DATE_START As Date,  _
                    ByVal Original_DATE_END As Global.System.Nullable(Of Date),  _
                    ByVal Original_SYS As String,  _
                    ByVal Original_url As String,  _
                    ByVal Original_CODCAT As String,  _
                    ByVal Original_CODATE As String,  _
                    ByVal Original_CODUCH As String,  _
                    ByVal Original_CODCAT_UZ As String,  _
                    ByVal Original_LINE_VER As ULong,  _
                    ByVal Original_CODAB As String) As Integer
            If (COD_CZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(COD_CZ,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NUMPOU,Integer)
            If (_REGION Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(_REGION,String)
            End If
            If (CODVDEJAT1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CODVDEJAT1")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CODVDEJAT1,String)
            End If
            If (CODVDEJAT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CODVDEJAT2,String)
            End If
            If (CODVDEJAT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CODVDEJAT3,String)
            End If
            If (CODVPOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CODVPOU,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CHISL,Integer)
            If (CHISL_RAB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CHISL_RAB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NAME_KR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAME_KR")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(NAME_KR,String)
            End If
            If (NAME_POL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAME_POL")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NAME_POL,String)
            End If
            If (POSTIND Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(POSTIND,String)
            End If
            If (ADRESPOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ADRESPOU,String)
            End If
            If (PROOTDKAD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PROOTDKAD,String)
            End If
            If (CODVIDOL1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CODVIDOL1,String)
            End If
            If (FAMELY1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FAMELY1,String)
            End If
            If (IME1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IME1")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(IME1,String)
            End If
            If (OTCHES1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(OTCHES1,String)
            End If
            If (PHONE1A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PHONE1A,String)
            End If
            If (PHONE1B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PHONE1B,String)
            End If
            If (CODVIDOL2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CODVIDOL2,String)
            End If
            If (FAMELY2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(FAMELY2,String)
            End If
            If (IME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(IME2,String)
            End If
            If (OTCHES2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(OTCHES2,String)
            End If
            If (PHONE2A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PHONE2A,String)
            End If
            If (PHONE2B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PHONE2B,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(FAX,String)
            End If
            If (E_MAIL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(E_MAIL,String)
            End If
            If (PRIM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PRIM,String)
            End If
            If (DATEIZ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DATEIZ.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RNN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(RNN,String)
            End If
            If (INFO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(INFO.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PR_AUTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PR_AUTO.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (INET.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(INET.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LOGIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(LOGIN,String)
            End If
            If (PW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PW,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DATE_START,Date)
            If (DATE_END.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DATE_END.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SYS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SYS")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(SYS,String)
            End If
            If (url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(url,String)
            End If
            If (DOP_INFO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DOP_INFO,String)
            End If
            If (CODCAT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(CODCAT,String)
            End If
            If (CODATE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CODATE")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CODATE,String)
            End If
            If (CODUCH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CODUCH,String)
            End If
            If (CODCAT_UZ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(CODCAT_UZ,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(LINE_VER,ULong)
            If (CODAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CODAB,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ID,Integer)
            If (Original_COD_CZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_COD_CZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_COD_CZ,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_NUMPOU,Integer)
            If (Original_REGION Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_REGION,String)
            End If
            If (Original_CODVDEJAT1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CODVDEJAT1")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_CODVDEJAT1,String)
            End If
            If (Original_CODVDEJAT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_CODVDEJAT2,String)
            End If
            If (Original_CODVDEJAT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_CODVDEJAT3,String)
            End If
            If (Original_CODVPOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CODVPOU,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_CHISL,Integer)
            If (Original_CHISL_RAB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_CHISL_RAB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_NAME_KR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NAME_KR")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_NAME_KR,String)
            End If
            If (Original_POSTIND Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_POSTIND,String)
            End If
            If (Original_ADRESPOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ADRESPOU,String)
            End If
            If (Original_PROOTDKAD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_PROOTDKAD,String)
            End If
            If (Original_CODVIDOL1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CODVIDOL1,String)
            End If
            If (Original_FAMELY1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_FAMELY1,String)
            End If
            If (Original_IME1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IME1")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_IME1,String)
            End If
            If (Original_OTCHES1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_OTCHES1,String)
            End If
            If (Original_PHONE1A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_PHONE1A,String)
            End If
            If (Original_PHONE1B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_PHONE1B,String)
            End If
            If (Original_CODVIDOL2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_CODVIDOL2,String)
            End If
            If (Original_FAMELY2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_FAMELY2,String)
            End If
            If (Original_IME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_IME2,String)
            End If
            If (Original_OTCHES2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_OTCHES2,String)
            End If
            If (Original_PHONE2A Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_PHONE2A,String)
            End If
            If (Original_PHONE2B Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_PHONE2B,String)
            End If
            If (Original_FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_FAX,String)
            End If
            If (Original_E_MAIL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_E_MAIL,String)
            End If
            If (Original_DATEIZ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DATEIZ.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_RNN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_RNN,String)
            End If
            If (Original_INFO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_INFO.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_PR_AUTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_PR_AUTO.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_INET.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_INET.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_LOGIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_LOGIN,String)
            End If
            If (Original_PW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_PW,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DATE_START,Date)
            If (Original_DATE_END.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DATE_END.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_SYS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SYS")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_SYS,String)
            End If
            If (Original_url Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_url,String)
            End If
            If (Original_CODCAT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_CODCAT,String)
            End If
            If (Original_CODATE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CODATE")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_CODATE,String)
            End If
            If (Original_CODUCH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_CODUCH,String)
            End If
            If (Original_CODCAT_UZ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_CODCAT_UZ,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_LINE_VER,ULong)
            If (Original_CODAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_CODAB,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
