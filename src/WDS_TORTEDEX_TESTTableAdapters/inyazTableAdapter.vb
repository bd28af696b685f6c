Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Saves the rows of the dataset table inyaz in the central table inyaz.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class inyazTableAdapter
        Inherits MySqlTableAdapter

        Public Sub New()
            MyBase.New("inyaz", "inyaz", "NPP", true, _
                "NPP CODVAC LANG LEVEL DATEIZ DATEBEG")
        End Sub

        Public Sub EnlistinyazInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.EnlistInTransaction(transaction)
        End Sub

    End Class

End Namespace
