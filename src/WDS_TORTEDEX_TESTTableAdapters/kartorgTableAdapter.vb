Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table kartorg in the central table uchet_info.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class kartorgTableAdapter
        Inherits MySqlTableAdapter

        ''' <summary>
        ''' Writes to uchet_info but lists fewer columns than uchet_infoTableAdapter. url,
        ''' istochnpp, istochkr, istochpol and avatar are never in its INSERT or SET, so saves
        ''' through it leave them untouched.
        ''' </summary>
        Public Sub New()
            MyBase.New("kartorg", "uchet_info", "NPP", true, _
                "NPP uid namepol namekr viddejt region gorod address fax familyk namek otchk phonek mobilk " & _
                "emailk rnn outnum adrwww descript dateiz datebeg pou_type icq agent skype LINE_VER " & _
                "fairgrounds fl_visible")
        End Sub

        ''' <summary>
        ''' Forwards to EnlistInTransaction.
        ''' </summary>
        Public Sub EnlistKARTORGInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
