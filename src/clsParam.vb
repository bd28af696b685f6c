' Reads and writes named settings stored as rows of TABNASTR. NameParam turns an enum code into a
' stored code whose first character selects the value type and whose remainder is the ParCod key.
' The default property uses that code both ways: on read it converts ParDecode, and on write it
' formats the value, makes sure the row exists, then updates it.
Imports System.Data.OleDb
Friend Class clsParam
    Private Const PAR_NUM_CZ As String = "TUOZ"

    Private Const PAR_BD_VERSION As String = "TVERS"

    ''' <summary>
    ''' Codes outside the two cases reach no Return, so the function yields Nothing.
    ''' </summary>
    Private Function NameParam(ByVal pCOD As mdlConst.enTAB_NASTR) As String
        Select Case pCOD
            Case mdlConst.enTAB_NASTR.PAR_NUM_CZ : Return PAR_NUM_CZ

            Case mdlConst.enTAB_NASTR.PAR_BD_VERSION : Return PAR_BD_VERSION
        End Select
    End Function

    Default Public Property Value(ByVal pCOD As mdlConst.enTAB_NASTR) As Object
        Get
            Dim lstrCOD As String = NameParam(pCOD)
            ' Drops the type character, so "TUOZ" becomes the key "UOZ".
            Dim lstrCODSQL As String = Mid(lstrCOD, 2)
            Dim lstrVAL As String = Utils.NzStr(OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, "SELECT ParDecode FROM TABNASTR WHERE ParCod = '" & lstrCODSQL & "'"))

            ' A prefix matching no case leaves the getter returning Nothing.
            Select Case Left(lstrCOD, 1)
                Case PAR_TYPE_NUMBER : Return Utils.NzInt(lstrVAL)

                Case PAR_TYPE_DATE : Return Utils.NzDate(lstrVAL)

                Case PAR_TYPE_TEXT : Return lstrVAL

                Case PAR_TYPE_BOOL : Return CBool(Utils.Nz(lstrVAL, 0))

                Case PAR_TYPE_PATH : Return Utils.GetPathValid(lstrVAL)

            End Select
        End Get

        Set(ByVal Value As Object)
            Dim lstrCOD As String = NameParam(pCOD)
            Dim lstrCODSQL As String = Mid(lstrCOD, 2)
            Dim lstrVAL As String

            Select Case Left(lstrCOD, 1)
                Case PAR_TYPE_NUMBER, PAR_TYPE_TEXT, PAR_TYPE_BOOL : lstrVAL = Value

                ' Dates are stored as text in day.month.year form.
                Case PAR_TYPE_DATE : lstrVAL = Format(Value, "dd.MM.yyyy")

                Case PAR_TYPE_PATH : lstrVAL = Utils.GetPathValid(Value)

            End Select

            ' Creates the row first if it is missing, so the following UPDATE always has a row to
            ' change.
            If Utils.NzInt(OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, "SELECT count(*) FROM TABNASTR WHERE ParCod = '" & lstrCODSQL & "'")) = 0 Then
                OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, "INSERT INTO TABNASTR (ParCod) VALUES ('" & lstrCODSQL & "')")
            End If

            OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, "UPDATE TABNASTR SET ParDecode = ? WHERE ParCod = '" & lstrCODSQL & "';", New OleDbParameter() {New OleDbParameter("@ParDecode", CObj(If(lstrVAL, String.Empty)))})
        End Set
    End Property

End Class
