' Stand-in for Microsoft Word's interop types (Word can't run here): a plain host that holds
' the document text. Only what the program calls.
Namespace Microsoft.Office.Interop.Word

    <Global.System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
    End Class

    Public Class Document
    End Class

End Namespace
