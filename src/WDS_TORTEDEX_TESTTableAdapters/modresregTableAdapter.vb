Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table modresreg in the central table modresreg.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class modresregTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' NPP is autoKey, so a new row gets the number MySQL assigns. Every other column is sent
        ''' on both INSERT and UPDATE, so a null field in the row overwrites the stored value with
        ''' NULL.
        ''' </summary>
        Public Sub New()
            MyBase.New("modresreg", "modresreg", "NPP", true, _
                "NPP FAM IM OT POL DATERG REGION GOROD ADDRESS TEL MOBIL EMAIL FAX EDUCAT UCHSTEP PRIVATE " & _
                "HABITSOFW DOCUMENT LOGIN PASSWD DATEIZ DATEBEG uid COD_SPEC COD_KVAL NAME_KVAL NAME_SUBSP " & _
                "FL_VO icq agent skype LINE_VER url namepol namekr uchet_npp descript fl_show_sex_age " & _
                "istochnpp adrwww avatar")
        End Sub

        ''' <summary>
        ''' Forwards to EnlistInTransaction. Call it before Update so the save runs inside the
        ''' caller's transaction.
        ''' </summary>
        Public Sub EnlistmodresregInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
