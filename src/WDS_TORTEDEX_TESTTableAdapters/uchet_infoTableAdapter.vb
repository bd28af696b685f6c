Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table uchet_info in the central table uchet_info.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class uchet_infoTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' NPP is autoKey. Compared with kartorgTableAdapter, this list also carries url,
        ''' istochnpp, istochkr, istochpol and avatar, so saves through it write those columns too.
        ''' </summary>
        Public Sub New()
            MyBase.New("uchet_info", "uchet_info", "NPP", true, _
                "NPP uid namepol namekr viddejt region gorod address fax familyk namek otchk phonek mobilk " & _
                "emailk rnn outnum adrwww descript dateiz datebeg pou_type icq agent skype LINE_VER url " & _
                "fairgrounds fl_visible istochnpp istochkr istochpol avatar")
        End Sub

        ''' <summary>
        ''' Forwards to EnlistInTransaction. The caller commits or rolls back.
        ''' </summary>
        Public Sub EnlistUCHET_INFOInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
