Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table archiv_vac in the central table archiv_vac.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class archiv_vacTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' Uses the same column list as kadrvacTableAdapter, but idvacansy is not autoKey here.
        ''' INSERT sends the row's own idvacansy, and UPDATE or DELETE find the row by its original
        ''' value.
        ''' </summary>
        Public Sub New()
            MyBase.New("archiv_vac", "archiv_vac", "idvacansy", false, _
                "idvacansy uid NPP unid codprof utprof viddejt graf doljnost placerab zan oplatafrom " & _
                "oplatato kolvak obraz stag nac pol vozrastfrom vozrastto dolg_obyaz dolg_znat treb_kval " & _
                "date_add date_end fl_bolashak oldspec_gr oldspec_pgr oldspec_sp COD_SPEC COD_KVAL " & _
                "NAME_KVAL NAME_SUBSP FL_VO stagspec notinquiry urobr LINE_VER url DATEIZ show_count")
        End Sub

        ''' <summary>
        ''' Forwards to EnlistInTransaction, which moves all three commands onto the transaction's
        ''' connection.
        ''' </summary>
        Public Sub EnlistARCHIV_VACInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
