' Stand-in for the VB6 compatibility library's PrintDialogArray, which is not to be had here.
' Form1 only declares a field of this type; no member of it is called.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class PrintDialogArray
    End Class
End Namespace
