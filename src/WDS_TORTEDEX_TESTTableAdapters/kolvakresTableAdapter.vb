Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table kolvakres in the central table kolvakres.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class kolvakresTableAdapter
        Inherits MySqlTableAdapter

        Public Sub New()
            MyBase.New("kolvakres", "kolvakres", "ID_VAKRES", true, _
                "ID_VAKRES NPP REC_TYPE DATE_SVED KOLVAK KOLRES CODPROF PRIM DATEIZ LINE_VER")
        End Sub

        Public Sub EnlistKOLVAKRESInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
