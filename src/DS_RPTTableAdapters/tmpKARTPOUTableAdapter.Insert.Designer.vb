Option Strict Off
Option Explicit On

Namespace DS_RPTTableAdapters
    
    Partial Public Class tmpKARTPOUTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal COD_CZ As String, ByVal NUMPOU As Integer, ByVal _REGION As String, ByVal CODVDEJAT1 As String, ByVal CODVDEJAT2 As String, ByVal CODVDEJAT3 As String, ByVal CODVPOU As String, ByVal CHISL As Integer, ByVal CHISL_RAB As Global.System.Nullable(Of Integer), ByVal NAME_KR As String, ByVal NAME_POL As String, ByVal POSTIND As String, ByVal ADRESPOU As String, ByVal PROOTDKAD As String, ByVal CODVIDOL1 As String, ByVal FAMELY1 As String, ByVal IME1 As String, ByVal OTCHES1 As String, ByVal PHONE1A As String, ByVal PHONE1B As String, ByVal CODVIDOL2 As String, ByVal FAMELY2 As String, ByVal IME2 As String, ByVal OTCHES2 As String, ByVal PHONE2A As String, ByVal PHONE2B As String, ByVal FAX As String, ByVal E_MAIL As String, ByVal PRIM As String, ByVal DATEIZ As Global.System.Nullable(Of Date), ByVal RNN As String, ByVal INFO As Global.System.Nullable(Of Byte), ByVal PR_AUTO As Global.System.Nullable(Of Byte), ByVal INET As Global.System.Nullable(Of Byte), ByVal LOGIN As String, ByVal PW As String, ByVal DATE_START As Date, ByVal DATE_END As Global.System.Nullable(Of Date), ByVal SYS As String, ByVal url As String, ByVal DOP_INFO As String, ByVal CODCAT As String, ByVal CODATE As String, ByVal CODUCH As String, ByVal CODCAT_UZ As String, ByVal LINE_VER As ULong, ByVal CODAB As String) As Integer
            If (COD_CZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CZ")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(COD_CZ,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(NUMPOU,Integer)
            If (_REGION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(_REGION,String)
            End If
            If (CODVDEJAT1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CODVDEJAT1")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CODVDEJAT1,String)
            End If
            If (CODVDEJAT2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CODVDEJAT2,String)
            End If
            If (CODVDEJAT3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CODVDEJAT3,String)
            End If
            If (CODVPOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CODVPOU,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CHISL,Integer)
            If (CHISL_RAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CHISL_RAB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NAME_KR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAME_KR")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(NAME_KR,String)
            End If
            If (NAME_POL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NAME_POL")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NAME_POL,String)
            End If
            If (POSTIND Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(POSTIND,String)
            End If
            If (ADRESPOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ADRESPOU,String)
            End If
            If (PROOTDKAD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PROOTDKAD,String)
            End If
            If (CODVIDOL1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CODVIDOL1,String)
            End If
            If (FAMELY1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FAMELY1,String)
            End If
            If (IME1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IME1")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(IME1,String)
            End If
            If (OTCHES1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(OTCHES1,String)
            End If
            If (PHONE1A Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PHONE1A,String)
            End If
            If (PHONE1B Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PHONE1B,String)
            End If
            If (CODVIDOL2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CODVIDOL2,String)
            End If
            If (FAMELY2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FAMELY2,String)
            End If
            If (IME2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IME2,String)
            End If
            If (OTCHES2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(OTCHES2,String)
            End If
            If (PHONE2A Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PHONE2A,String)
            End If
            If (PHONE2B Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PHONE2B,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FAX,String)
            End If
            If (E_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(E_MAIL,String)
            End If
            If (PRIM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PRIM,String)
            End If
            If (DATEIZ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DATEIZ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RNN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RNN,String)
            End If
            If (INFO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(INFO.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PR_AUTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PR_AUTO.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (INET.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(INET.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LOGIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(LOGIN,String)
            End If
            If (PW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PW,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(DATE_START,Date)
            If (DATE_END.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DATE_END.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SYS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SYS")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SYS,String)
            End If
            If (url Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(url,String)
            End If
            If (DOP_INFO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DOP_INFO,String)
            End If
            If (CODCAT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CODCAT,String)
            End If
            If (CODATE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CODATE")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CODATE,String)
            End If
            If (CODUCH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CODUCH,String)
            End If
            If (CODCAT_UZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CODCAT_UZ,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(LINE_VER,ULong)
            If (CODAB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CODAB,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
