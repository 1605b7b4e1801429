' Stand-in for Microsoft Word (Microsoft.Office.Interop.Word): a host program that is not to be had here.
Namespace Microsoft.Office.Interop.Word
    <System.Runtime.InteropServices.ProgId("Word.Application")> Public Class Application : End Class
    Public Class Document : End Class
End Namespace
