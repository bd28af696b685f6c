Partial Public Class DS_CL

    Partial Public Class CL_CLASSDataTable
    End Class

End Class
