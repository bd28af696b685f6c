''' <summary>
''' Declares a class visible only within the assembly that contains it.
''' </summary>
Friend Class frmDOCORG

End Class
