' Loads a Word document into RichTextBox1 in one of two ways: as plain text, one line per
' paragraph, or with its formatting, by copying it through the clipboard as RTF. Each load starts
' its own Word instance and quits it in a Finally block, whether or not the load succeeds. The
' menu handlers run clipboard commands on RichTextBox3 and RichTextBox1, so they can work with
' text placed on the clipboard by the formatted load.
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses in any part of Form1 bind to these controls' events.
    ''' </summary>
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents FlowLayoutPanel15 As FlowLayoutPanel
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents Label15 As Label
    Friend WithEvents CheckBox1 As CheckBox

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        Try

            ' On Cancel nothing else runs and Word is never started.
            If result = DialogResult.OK Then

                Dim sFilename As String = OpenFileDialog1.FileName
                Dim wApp As Word._Application = New Word.Application()
                ' Word is quit even when the document cannot be opened or read; the error then
                ' reaches the message below.
                Try
                    Dim wDocs As Word.Documents = wApp.Documents
                    Dim lines() As String
                    Dim wDoc As Word._Document = wDocs.Open(sFilename)
                    ' Each paragraph's Range.Text ends with its paragraph mark, and Trim removes
                    ' it along with outer spaces, so "  Ciao\r" becomes the line "Ciao"; only text
                    ' is kept, with no formatting.
                    lines = wDoc.Paragraphs.Cast(Of Word.Paragraph).Select(Function(x) x.Range.Text.Trim()).ToArray()
                    RichTextBox1.Lines = lines 'nur der Text
                    ' Closing without saving leaves the file on disk as it was before Word is
                    ' quit.
                    wDoc.Close(SaveChanges:=False)
                Finally
                    wApp.Quit()
                End Try

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Dim op As New OpenFileDialog
        op.ValidateNames = True
        op.Multiselect = False
        op.Filter = "Word|*.doc;*.docx"

        With op
            If (.ShowDialog() = DialogResult.OK) Then

                Dim Filepath As Object = op.FileName
                Dim MyWord As New Word.Application()
                ' Word stays hidden, so the user never sees the document window.
                MyWord.Visible = False

                ' As in Button1, an error shows in a message box and Word is quit once, in any case.
                Try
                    Dim MyDocs As Word.Documents = MyWord.Documents
                    Dim oData As IDataObject
                    ' ConfirmConversions may ask the user which converter to use for a file that
                    ' is not in Word format, and ReadOnly keeps Word from writing to the source.
                    Dim MyDoc As Word.Document = MyDocs.Open(Filepath, ConfirmConversions:=True, ReadOnly:=True)
                    ' WholeStory selects the document's whole main text, and Copy puts it on the
                    ' system clipboard, replacing whatever the user had there.
                    MyDoc.ActiveWindow.Selection.WholeStory()
                    MyDoc.ActiveWindow.Selection.Copy()

                    oData = Clipboard.GetDataObject()

                    ' The RTF format keeps the document's formatting when it is shown in
                    ' RichTextBox1.
                    RichTextBox1.Rtf = oData.GetData(DataFormats.Rtf)

                    ' Clears RichTextBox2, so it keeps nothing from before this load.
                    If RichTextBox2.Text <> Nothing Then
                        RichTextBox2.Text = ""
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    ' Quit is called through _Application because Word.Application also exposes a
                    ' Quit event, which would make the name ambiguous.
                    Dim application As Word._Application = MyWord

                    application.Quit()
                End Try

            End If
        End With
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem1, 2, 3 and 7 act on RichTextBox3, and items 4, 5 and 6 act on
    ''' RichTextBox1.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        RichTextBox3.Copy()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        RichTextBox3.Cut()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' Paste inserts the clipboard contents at the caret and replaces any selection, so after a
        ' formatted load it inserts that Word document.
        RichTextBox3.Paste()
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        RichTextBox3.SelectAll()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        RichTextBox1.Paste()
    End Sub

End Class
