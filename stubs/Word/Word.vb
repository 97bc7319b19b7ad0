' Stand-in for Microsoft Word's interop types: Word can't run here. A plain host that holds each
' document's paragraphs; made visible, it writes every open document's text to a plain-text file
' named after the document in the temporary folder and prints that file's path, so that a report
' can be read. Only the members the program calls.
Imports System.IO
Imports System.Linq

Namespace Microsoft.Office.Interop.Word

    <Global.System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Private _visible As Boolean

        Public ReadOnly Property Documents As New Documents

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If value Then
                    For Each doc In Documents
                        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), doc.Name & ".txt")
                        doc.SaveAs2(path)
                        Console.WriteLine(path)
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Documents
        Inherits List(Of Document)

        Private Shared Count As Integer

        Public Shadows Function Add() As Document
            Count += 1
            Dim doc As New Document With {.Name = "Relazione" & Process.GetCurrentProcess().Id & "_" & Count}
            MyBase.Add(doc)
            Return doc
        End Function
    End Class

    Public Class Document
        Public Property Name As String
        Public ReadOnly Property Paragraphs As New Paragraphs

        ''' <summary>Writes the document's text, a paragraph a line.</summary>
        Public Sub SaveAs2(FileName As Object)
            File.WriteAllLines(CStr(FileName), Paragraphs.Select(Function(p) p.Range.Text))
        End Sub
    End Class

    Public Class Paragraphs
        Inherits List(Of Paragraph)

        Public Shadows Function Add() As Paragraph
            Dim paragraph As New Paragraph
            MyBase.Add(paragraph)
            Return paragraph
        End Function
    End Class

    Public Class Paragraph
        Public ReadOnly Property Range As New Range
    End Class

    Public Class Range
        Public Property Text As String = ""
        Public ReadOnly Property Font As New Font
    End Class

    Public Class Font
        Public Property Bold As Integer
        Public Property Size As Single
    End Class

End Namespace
