Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table inyazres in the central table inyazres.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class inyazresTableAdapter
        Inherits MySqlTableAdapter

        Public Sub New()
            MyBase.New("inyazres", "inyazres", "NPP", true, _
                "NPP CODRES LANG LEVEL DATEIZ DATEBEG uid")
        End Sub

        Public Sub EnlistinyazresInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
