' Button4, Button6, Button7, la tavolozza e i menu contestuali.
Public Class ConversioneTest

    ''' <summary>
    ''' In the expected output this marker line is wrapped in bold and preceded by &lt;br /&gt;, and
    ''' the URL after it becomes a link whose text is "Facebook" instead of a number.
    ''' </summary>
    Private Const Facebook = "Per il post di ICT - Information and Comunications Technology su Facebook:"

    ' RTF con \b e \i come lo porta Button2 dagli appunti.
    Private Shared Function Rtf(corpo As String) As String
        Return "{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}" & corpo & "}"
    End Function

    <Fact>
    Sub Button4ConverteInHtmlConFontiEFacebook()
        Using f = NuovoForm()
            f.RichTextBox1.Rtf = Rtf("Citt\u224? \i bella\i0  e \b forte\b0  e \b\i tutto\b0\i0 !\par " &
                                     "\b Fonti:\b0\par https://a.example/uno\par https://b.example/due\par " &
                                     Facebook & "\par https://www.facebook.com/example.page\par ")
            f.Button4.PerformClick()
            ' Lines are joined with CR. Each URL after "Fonti:" becomes an anchor numbered by its
            ' position. When italic and bold start together, em wraps b. Punctuation such as "!"
            ' and ":" becomes named entities.
            Assert.Equal("Citt&agrave; <em>bella</em> e <b>forte</b> e <em><b>tutto</b></em>&excl;" & vbCr &
                         "<b>Fonti&colon;</b><br />" & vbCr &
                         "<a href=""https://a.example/uno"">1</a><br />" & vbCr &
                         "<a href=""https://b.example/due"">2</a><br />" & vbCr &
                         "<br /><b>Per il post di ICT &dash; Information and Comunications Technology su Facebook&colon;</b><br />" & vbCr &
                         "<a href=""https://www.facebook.com/example.page"">Facebook</a>", f.RichTextBox3.Text)
        End Using
    End Sub

    ' Passaggi diretti fra stili e caratteri sostituiti in ogni fase della tabella di modificatesto.
    <Fact>
    Sub Button4StatiDeiTagEdEscape()
        Using f = NuovoForm()
            ' The text steps through every transition between plain, italic, bold and both, so
            ' each tag state is entered from each other state. The underlined "ss" is expected to
            ' vanish from the output.
            f.RichTextBox1.Rtf = Rtf("\i aa\b bb\i0 cc\i dd\b0 ee\i0\b ff\i gg\b0 hh\b jj\i0 kk ll\b0\i mm\i0\ul ss\ul0 ..\par " &
                                     "x=1, (y) ""z"" 5% a_b: c-d & e;\par \b Fonti:\b0\par https://a.example/\par " &
                                     Facebook & " https://facebook.com/example.page\par ")
            f.Button4.PerformClick()
            ' Un carattere sottolineato non ha ramo e non viene copiato.
            Const Stili = "<em>aa<b>bb</b></em><b>cc</b><em><b>dd</b>ee</em><b>ff</b><em><b>gg</b>hh<b>jj</b></em><b>kk ll</b><em>mm</em>.."
            ' After CRLF is normalized to LF, the first paragraph is expected to end in LF and the
            ' second to begin with <br />. The comparison therefore does not depend on how line
            ' ends were written.
            Assert.StartsWith(Stili & vbLf & "<br />x&equals;1&comma; &lpar;y&rpar; " &
                              "&quot;z&quot; 5&percnt; a&lowbar;b&colon; c&dash;d &amp; e&semi;" & vbCr & "<b>Fonti&colon;</b>",
                              f.RichTextBox3.Text.Replace(vbCrLf, vbLf))
        End Using
    End Sub

    ' Un testo senza fonti né Facebook, poi uno con 17 fonti.
    <Fact>
    Sub Button4SenzaFontiEConMolteFonti()
        Using f = NuovoForm()
            f.RichTextBox1.Text = "solo testo"
            f.Button4.PerformClick()
            ' Even with no "Fonti:" line, the bold heading is expected to appear, followed by an
            ' empty <br /> line.
            Assert.StartsWith("solo testo" & vbCr & "<b>Fonti&colon;</b><br />" & vbCr & "<br />", f.RichTextBox3.Text)
            ' Seventeen sources end with anchor text "17", showing that numbering continues past
            ' single digits.
            f.RichTextBox1.Text = "Fonti:" & String.Concat(Enumerable.Range(1, 17).Select(Function(n) vbLf & "https://a.example/" & n)) &
                                  vbLf & Facebook & vbLf & "https://facebook.com/example.page"
            f.Button4.PerformClick()
            Assert.Contains("<a href=""https://a.example/17"">17</a>", f.RichTextBox3.Text)
        End Using
    End Sub

    <Fact>
    Sub Button6MostraLeFontiEButton7IlCodiceDelCarattere()
        Using f = NuovoForm()
            ' Senza fonti, o con meno di tre, non c'è nulla da mostrare.
            For Each testo In {"solo testo", "Fonti:" & vbLf & "https://a.example/1" & vbLf & Facebook & vbLf & "https://facebook.com/example.page"}
                f.RichTextBox1.Text = testo
                f.Button6.PerformClick()
            Next
            f.RichTextBox1.Text = "Perché" & vbLf & "Fonti:" & vbLf & "https://a.example/1" & vbLf & "https://b.example/2" & vbLf &
                                  "https://c.example/3" & vbLf & Facebook & vbLf & "https://www.facebook.com/example.page"
            f.Button6.PerformClick()
            ' Splitting on both spaces and LF keeps the check independent of the separator Button6
            ' puts between URLs.
            Assert.Equal({"https://a.example/1", "https://b.example/2", "https://c.example/3"},
                         f.TextBox1.Text.Split({" "c, ChrW(10)}, StringSplitOptions.RemoveEmptyEntries))
            ' Index 5 of "Perché" is "é", so Button7 is expected to show its decimal code, 233.
            f.RichTextBox1.Select(5, 1)
            f.Button7.PerformClick()
            Assert.Equal("233", f.TextBox1.Text)
        End Using
    End Sub

    ' Ogni immagine della tavolozza inserisce al cursore un riferimento diverso da tutte le altre.
    <Fact>
    Sub LaTavolozzaInserisceAlCursore()
        Using f = NuovoForm()
            f.RichTextBox3.Text = "ab"
            ' The caret sits between "a" and "b" with an empty selection. Each click inserts at
            ' the caret and moves it past the insertion, so the result is "a" followed by the
            ' first insertion, then the second, then "b".
            f.RichTextBox3.Select(1, 0)
            Clic(f.PictureBox1)
            Clic(f.PictureBox384)
            Assert.Equal("a&#128512;&lpar;b", f.RichTextBox3.Text)
            Dim inseriti As New List(Of String)
            ' Every PictureBox numbered 1 to 552 except 45 is clicked on an emptied box. Find with
            ' True searches nested panels, and Single fails if a name is missing or duplicated.
            For n = 1 To 552
                If n = 45 Then Continue For
                f.RichTextBox3.Text = ""
                Clic(f.Controls.Find("PictureBox" & n, True).Single())
                inseriti.Add(f.RichTextBox3.Text)
            Next
            ' Each insertion must be exactly one numeric or named entity, and the next assertion
            ' requires all of them to be pairwise distinct.
            Assert.All(inseriti, Sub(testo) Assert.Matches("^&(#[0-9]+|[A-Za-z0-9]+);$", testo))
            Assert.Equal(inseriti.Count, inseriti.Distinct().Count())
        End Using
    End Sub

    <Fact>
    Sub IMenuContestualiModificanoLaLoroCasella()
        Using f = NuovoForm()
            f.RichTextBox3.Text = "uno due"
            f.RichTextBox3.Select(0, 3)
            ' The menu items act in sequence on shared state: copy "uno", select all (length 7),
            ' cut, then paste the cut text back.
            f.ToolStripMenuItem1.PerformClick()
            Assert.Equal("uno", Clipboard.GetText())
            f.ToolStripMenuItem7.PerformClick()
            Assert.Equal(7, f.RichTextBox3.SelectionLength)
            f.ToolStripMenuItem2.PerformClick()
            Assert.Equal("", f.RichTextBox3.Text)
            f.ToolStripMenuItem3.PerformClick()
            Assert.Equal("uno due", f.RichTextBox3.Text.TrimEnd(ChrW(10)))

            f.RichTextBox1.Text = "tre"
            f.RichTextBox1.SelectAll()
            f.ToolStripMenuItem4.PerformClick()
            Assert.Equal("tre", Clipboard.GetText())
            f.ToolStripMenuItem5.PerformClick()
            Assert.Equal("", f.RichTextBox1.Text)
            f.ToolStripMenuItem6.PerformClick()
            ' The second paste inserts again at the caret, which now sits after the first "tre",
            ' giving "tretre".
            f.ToolStripMenuItem6.PerformClick()
            Assert.Equal("tretre", f.RichTextBox1.Text.TrimEnd(ChrW(10)))
        End Using
    End Sub

End Class
