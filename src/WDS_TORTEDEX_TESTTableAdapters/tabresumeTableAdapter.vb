Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table tabresume in the central table resume.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class tabresumeTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' The dataset table tabresume maps to the database table resume. The column list matches
        ''' archiv_resTableAdapter's, but NPP is autoKey here: it is left out of the INSERT and
        ''' filled from LAST_INSERT_ID.
        ''' </summary>
        Public Sub New()
            MyBase.New("tabresume", "resume", "NPP", true, _
                "NPP CODREG UTPROF COD MANY PLACEOE TYPEJ SHEDULE STAG TEXTRES KEEPING DATEIZ DATEBEG " & _
                "DATEEND REGION group pgroup prof uid COD_SPEC COD_KVAL NAME_SUBSP NAME_KVAL FL_VO " & _
                "LINE_VER url kolres show_count")
        End Sub

        ''' <summary>
        ''' Forwards to EnlistInTransaction.
        ''' </summary>
        Public Sub EnlisttabresumeInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
