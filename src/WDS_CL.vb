' Declares an assembly-scoped class whose only member is an empty parameterless constructor.
Option Strict Off
Option Explicit On

Friend Class WDS_CL
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>  _
    Public Sub New()
    End Sub
    
End Class
