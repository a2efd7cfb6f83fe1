' Stand-in for Microsoft Word (Microsoft.Office.Interop.Word), which cannot run here. It holds
' only the members that Form1 calls and reads .docx files through DocumentFormat.OpenXml; any
' other file is refused with the exception that OpenXml raises.
Imports System.Text
Imports System.Windows.Forms
Imports DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing

Public Class _Application
    Public Property Visible As Boolean
    Public ReadOnly Property Documents As New Documents

    ' Documents are read whole on Open, so there is no running host to end.
    Public Sub Quit(Optional SaveChanges As Object = Nothing, Optional OriginalFormat As Object = Nothing, Optional RouteDocument As Object = Nothing)
    End Sub
End Class

Public Class Application
    Inherits _Application
End Class

Public Class Documents
    Public Function Open(FileName As Object, Optional ConfirmConversions As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Document
        Return New Document(CStr(FileName))
    End Function
End Class

Public Class _Document
    Public ReadOnly Property Paragraphs As New List(Of Paragraph)
    Public ReadOnly Property ActiveWindow As Window

    Friend Sub New(path As String)
        Using file = WordprocessingDocument.Open(path, False)
            For Each p In file.MainDocumentPart.Document.Body.Descendants(Of W.Paragraph)()
                Paragraphs.Add(New Paragraph(CType(p.CloneNode(True), W.Paragraph)))
            Next
        End Using
        ActiveWindow = New Window With {.Selection = New Selection(Me)}
    End Sub

    ' The file was opened read-only and is already closed, so nothing is saved.
    Public Sub Close(Optional SaveChanges As Object = Nothing, Optional OriginalFormat As Object = Nothing, Optional RouteDocument As Object = Nothing)
    End Sub
End Class

Public Class Document
    Inherits _Document

    Friend Sub New(path As String)
        MyBase.New(path)
    End Sub
End Class

Public Class Paragraph
    Friend ReadOnly Element As W.Paragraph
    Public ReadOnly Property Range As New Range

    Friend Sub New(element As W.Paragraph)
        Me.Element = element
        ' Text of every run, those inside hyperlinks included, then the paragraph mark.
        Range.Text = String.Concat(element.Descendants(Of W.Text)().Select(Function(t) t.Text)) & vbCr
    End Sub
End Class

Public Class Range
    Public Property Text As String
End Class

Public Class Window
    Public Property Selection As Selection
End Class

Public Class Selection
    Private ReadOnly document As _Document
    Private selected As New List(Of Paragraph)

    Friend Sub New(document As _Document)
        Me.document = document
    End Sub

    Public Sub WholeStory()
        selected = document.Paragraphs.ToList()
    End Sub

    ' Puts the selected paragraphs on the clipboard as RTF, with each run's bold and italic.
    Public Sub Copy()
        Dim rtf As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}")
        For Each p In selected
            For Each r In p.Element.Descendants(Of W.Run)()
                Dim rp = r.RunProperties
                rtf.Append(If(rp IsNot Nothing AndAlso IsOn(rp.Bold), "\b ", "\b0 "))
                rtf.Append(If(rp IsNot Nothing AndAlso IsOn(rp.Italic), "\i ", "\i0 "))
                For Each c In String.Concat(r.Elements(Of W.Text)().Select(Function(t) t.Text))
                    If c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                        rtf.Append("\"c).Append(c)
                    ElseIf AscW(c) > 127 Then
                        ' \u takes a signed 16-bit value; "?" is what a reader without Unicode shows.
                        rtf.Append("\u").Append(AscW(c) - If(AscW(c) > 32767, 65536, 0)).Append("?")
                    Else
                        rtf.Append(c)
                    End If
                Next
            Next
            rtf.Append("\par" & vbCrLf)
        Next
        Clipboard.SetData(DataFormats.Rtf, rtf.Append("}").ToString())
    End Sub

    Private Shared Function IsOn(value As W.OnOffType) As Boolean
        Return value IsNot Nothing AndAlso (value.Val Is Nothing OrElse value.Val.Value)
    End Function
End Class
