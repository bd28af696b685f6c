Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table archiv_res in the central table archiv_res.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class archiv_resTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' The key NPP is not autoKey, so INSERT writes the row's own NPP and nothing is read back.
        ''' </summary>
        Public Sub New()
            ' The column group works in SQL because the base class wraps every column name in
            ' backticks.
            MyBase.New("archiv_res", "archiv_res", "NPP", false, _
                "NPP CODREG UTPROF COD MANY PLACEOE TYPEJ SHEDULE STAG TEXTRES KEEPING DATEIZ DATEBEG " & _
                "DATEEND REGION group pgroup prof uid COD_SPEC COD_KVAL NAME_SUBSP NAME_KVAL FL_VO " & _
                "LINE_VER url kolres show_count")
        End Sub

        ''' <summary>
        ''' Only forwards to EnlistInTransaction. The caller still commits or rolls back.
        ''' </summary>
        Public Sub Enlistarchiv_resInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
