' Button1 e Button2: caricamento di un documento Word scelto nel dialogo.
Public Class CaricamentoTest

    <Fact>
    Sub Button1CaricaUnaRigaPerParagrafo()
        ' Each inner array is one paragraph. The empty middle one produces the blank second line
        ' expected below, and the "l" run sits inside a hyperlink whose text must still appear
        ' inline.
        Dim documento = CreaDocx({("Primo paragrafo ", ""), ("in grassetto", "b")},
                                 {},
                                 {("Vedi ", ""), ("il collegamento", "l"), (" qui", "")})
        Using f = NuovoForm()
            ScegliFile(documento)
            f.Button1.PerformClick()
            ' Button1 is expected to keep plain text only: run boundaries and the hyperlink
            ' disappear, leaving one line per paragraph.
            Assert.Equal({"Primo paragrafo in grassetto", "", "Vedi il collegamento qui"}, f.RichTextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Sub Button1EButton2MostranoLErroreDiUnFileCheNonEWord()
        ' A plain text file with a .docx extension, so the chosen path looks like a Word file but
        ' cannot be opened as a Word package.
        Dim testo = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".docx")
        File.WriteAllText(testo, "non sono un documento Word")
        Using f = NuovoForm()
            f.RichTextBox1.Text = "prima"
            ScegliFile(testo)
            ' Exactly one non-empty message is expected. The unchanged "prima" shows that a failed
            ' load leaves the previous text in place.
            Dim messaggi = AlMessaggioDopo(AddressOf f.Button1.PerformClick)
            Assert.Single(messaggi)
            Assert.NotEmpty(messaggi(0))
            Assert.Equal("prima", f.RichTextBox1.Text)
            ' The dialog handler is one-shot, so it must be armed again before Button2 opens the
            ' dialog.
            ScegliFile(testo)
            Assert.Single(AlMessaggioDopo(AddressOf f.Button2.PerformClick))
            Assert.Equal("prima", f.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub Button2CaricaIlTestoConGliStiliESvuotaRichTextBox2()
        Dim documento = CreaDocx({("Città ", ""), ("grassetto", "b"), (" e ", ""), ("corsivo", "i"), (" poi ", ""), ("entrambi", "bi"), (" €", "")},
                                 {("Perché", "i")})
        Using f = NuovoForm()
            f.RichTextBox2.Text = "vecchio"
            ScegliFile(documento)
            f.Button2.PerformClick()
            ' TrimEnd drops trailing line feeds after the last paragraph, and the two paragraphs
            ' must be joined by a single LF. The accented letters and the euro sign check that
            ' characters outside ASCII survive the load.
            Assert.Equal("Città grassetto e corsivo poi entrambi €" & vbLf & "Perché", f.RichTextBox1.Text.TrimEnd(ChrW(10)))
            Assert.Equal("", f.RichTextBox2.Text)
            For Each atteso In {("Città", FontStyle.Regular), ("grassetto", FontStyle.Bold), ("corsivo", FontStyle.Italic),
                                ("entrambi", FontStyle.Bold Or FontStyle.Italic), ("Perché", FontStyle.Italic)}
                ' Selecting one character at offset +1 reads the font inside each word rather than
                ' at the boundary with the previous run. For example, "Città" at index 0 selects
                ' the "i" at index 1.
                f.RichTextBox1.Select(f.RichTextBox1.Text.IndexOf(atteso.Item1) + 1, 1)
                Assert.Equal(atteso.Item2, f.RichTextBox1.SelectionFont.Style)
            Next
        End Using
    End Sub

End Class
