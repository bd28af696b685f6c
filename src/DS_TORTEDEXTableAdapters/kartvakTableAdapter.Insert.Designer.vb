Option Strict Off
Option Explicit On

Namespace DS_TORTEDEXTableAdapters
    
    Partial Public Class kartvakTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal COD_OCZ As String, ByVal NUMPOU As Integer, ByVal NUMZAP As Global.System.Nullable(Of Integer), ByVal COD_CZ As String, ByVal DATPOU As Global.System.Nullable(Of Date), ByVal CODPROF As String, ByVal DOLG As String, ByVal UTPROF As String, ByVal ZRPL_MIN As String, ByVal ZRPL_MAX As String, ByVal ZRPL_SR As String, ByVal CODFOROPL As String, ByVal CODUSLTR As String, ByVal VAKTVSEGO As Integer, ByVal VAKTMUG As Global.System.Nullable(Of Integer), ByVal VAKTGEN As Global.System.Nullable(Of Integer), ByVal NACH_RAB As Global.System.Nullable(Of Date), ByVal KON_RAB As Global.System.Nullable(Of Date), ByVal POSTRAB As String, ByVal TYPEVAK As String, ByVal SPECRAB As String, ByVal SMENRAB As Global.System.Nullable(Of Integer), ByVal UROBR As String, ByVal STAGPROF As Global.System.Nullable(Of Integer), ByVal VOZR_MIN As String, ByVal VOZR_MAX As String, ByVal NAV As String, ByVal JAZ As String, ByVal VL_JAZ As String, ByVal PRIM As String, ByVal DATEIZTVAK As Global.System.Nullable(Of Date), ByVal DATEIZ As Global.System.Nullable(Of Date), ByVal GR_PRF As String, ByVal PR_AUTO As Global.System.Nullable(Of Byte), ByVal INET As Global.System.Nullable(Of Byte), ByVal DATE_START As Global.System.Nullable(Of Date), ByVal DATE_END As Global.System.Nullable(Of Date), ByVal SROKCOD As Global.System.Nullable(Of Byte), ByVal NEWCOD As String, ByVal SYS As String, ByVal LINE_VER As ULong, ByVal CODGIL As String, ByVal RAZRAB As Global.System.Nullable(Of Integer), ByVal DOLG_OB As String, ByVal CODAB As String) As Integer
            If (COD_OCZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(COD_OCZ,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(NUMPOU,Integer)
            If (NUMZAP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NUMZAP.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (COD_CZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("COD_CZ")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(COD_CZ,String)
            End If
            If (DATPOU.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DATPOU.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CODPROF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CODPROF")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CODPROF,String)
            End If
            If (DOLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DOLG,String)
            End If
            If (UTPROF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(UTPROF,String)
            End If
            If (ZRPL_MIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ZRPL_MIN,String)
            End If
            If (ZRPL_MAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ZRPL_MAX,String)
            End If
            If (ZRPL_SR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ZRPL_SR,String)
            End If
            If (CODFOROPL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CODFOROPL,String)
            End If
            If (CODUSLTR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CODUSLTR,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(VAKTVSEGO,Integer)
            If (VAKTMUG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VAKTMUG.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (VAKTGEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VAKTGEN.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (NACH_RAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(NACH_RAB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (KON_RAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(KON_RAB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (POSTRAB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("POSTRAB")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(POSTRAB,String)
            End If
            If (TYPEVAK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TYPEVAK")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TYPEVAK,String)
            End If
            If (SPECRAB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SPECRAB,String)
            End If
            If (SMENRAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SMENRAB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (UROBR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(UROBR,String)
            End If
            If (STAGPROF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(STAGPROF.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VOZR_MIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VOZR_MIN,String)
            End If
            If (VOZR_MAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VOZR_MAX,String)
            End If
            If (NAV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NAV,String)
            End If
            If (JAZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(JAZ,String)
            End If
            If (VL_JAZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(VL_JAZ,String)
            End If
            If (PRIM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PRIM,String)
            End If
            If (DATEIZTVAK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DATEIZTVAK.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DATEIZ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DATEIZ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (GR_PRF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(GR_PRF,String)
            End If
            If (PR_AUTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PR_AUTO.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (INET.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(INET.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DATE_START.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DATE_START.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DATE_END.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DATE_END.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SROKCOD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SROKCOD.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (NEWCOD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(NEWCOD,String)
            End If
            If (SYS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SYS,String)
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(LINE_VER,ULong)
            If (CODGIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CODGIL,String)
            End If
            If (RAZRAB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RAZRAB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DOLG_OB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DOLG_OB,String)
            End If
            If (CODAB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CODAB,String)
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
