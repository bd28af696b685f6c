Namespace DS_RPTTableAdapters
    
    Partial Public Class tmpKARTPOUTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_COD_CZ, Original_NUMPOU, _REGION, CODVDEJAT1, CODVDEJAT2, CODVDEJAT3, CODVPOU, CHISL, CHISL_RAB, NAME_KR, NAME_POL, POSTIND, ADRESPOU, PROOTDKAD, CODVIDOL1, FAMELY1, IME1, OTCHES1, PHONE1A, PHONE1B, CODVIDOL2, FAMELY2, IME2, OTCHES2, PHONE2A, PHONE2B, FAX, E_MAIL, PRIM, DATEIZ, RNN, INFO, PR_AUTO, INET, LOGIN, PW, DATE_START, DATE_END, SYS, url, DOP_INFO, CODCAT, CODATE, CODUCH, CODCAT_UZ, LINE_VER, CODAB, Original_ID, Original_COD_CZ, Original_NUMPOU, Original_REGION, Original_CODVDEJAT1, Original_CODVDEJAT2, Original_CODVDEJAT3, Original_CODVPOU, Original_CHISL, Original_CHISL_RAB, Original_NAME_KR, Original_POSTIND, Original_ADRESPOU, Original_PROOTDKAD, Original_CODVIDOL1, Original_FAMELY1, Original_IME1, Original_OTCHES1, Original_PHONE1A, Original_PHONE1B, Original_CODVIDOL2, Original_FAMELY2, Original_IME2, Original_OTCHES2, Original_PHONE2A, Original_PHONE2B, Original_FAX, Original_E_MAIL, Original_DATEIZ, Original_RNN, Original_INFO, Original_PR_AUTO, Original_INET, Original_LOGIN, Original_PW, Original_DATE_START, Original_DATE_END, Original_SYS, Original_url, Original_CODCAT, Original_CODATE, Original_CODUCH, Original_CODCAT_UZ, Original_LINE_VER, Original_CODAB)
        End Function
    End Class
    
End Namespace
