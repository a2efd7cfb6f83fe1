' Button3 con Button9, Button10 e Button11: il salvataggio del post nella cartella corrente.
Public Class SalvataggioTest

    ''' <summary>
    ''' Each test gets a fresh temporary directory as the process working directory, because Button3
    ''' reads and writes relative paths such as annus.txt and idpost. The directory is not restored
    ''' afterwards, which is workable only because tests do not run in parallel.
    ''' </summary>
    Private Shared Function NuovaCartellaCorrente() As String
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Return Environment.CurrentDirectory
    End Function

    <Fact>
    Sub Button3SalvaIPostEOrdinaIMenu()
        Dim cartella = NuovaCartellaCorrente()
        ' annus.txt lists the years. Without this file, the third test expects the "Errore
        ' nell'annualità" message.
        File.WriteAllLines("annus.txt", {"2025", "2026"})
        Dim documento = Path.Combine(cartella, "post.docx")
        File.WriteAllText(documento, "documento")
        Dim documenti = Directory.CreateDirectory(Path.Combine(cartella, "documenti")).FullName
        Dim descrizioni = Directory.CreateDirectory(Path.Combine(cartella, "descrizioni")).FullName
        Using f = NuovoForm()
            ScegliFile(documento)
            ' Each browse button opens a modal dialog, so its answer handler is armed before the
            ' click. For the folder dialogs, SelectedPath is set first, so confirming accepts the
            ' intended folder.
            f.Button9.PerformClick()
            f.FolderBrowserDialog1.SelectedPath = documenti
            ConfermaCartella()
            f.Button10.PerformClick()
            f.FolderBrowserDialog1.SelectedPath = descrizioni
            ConfermaCartella()
            f.Button11.PerformClick()
            Assert.Equal({documento, documenti, descrizioni}, {f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})

            Dim messaggi As New List(Of String)
            ' The posts are saved out of date order, March before January. This checks that the
            ' menus are sorted by date while the chronology keeps the order of saving.
            For Each post In {("05/03/2026", "17"), ("12/01/2026", "18")}
                f.MaskedTextBox1.Text = post.Item1
                f.TextBox2.Text = post.Item2
                f.RichTextBox3.Text = "descrizione " & post.Item2
                messaggi.AddRange(AlMessaggioDopo(AddressOf f.Button3.PerformClick))
            Next
            Assert.Equal({"Procedura Completata", "Procedura Completata"}, messaggi)
            Assert.False(f.ProgressBar1.Visible)
        End Using
        ' Relative paths resolve against the directory set as current at the start of the test.
        Assert.Equal("descrizione 17", File.ReadAllText("idpost/desc17.txt"))
        ' The chronology stores day/Italian month name/year/descN in the order of saving. The two
        ' menu files list posts by ascending date, with "/" written as "&sol;" inside the date,
        ' while the definitive menu keeps a raw "/" before descN.
        Assert.Equal({"05/Marzo/2026/desc17", "12/Gennaio/2026/desc18"}, File.ReadAllLines("cronologiapost.txt"))
        Assert.Equal({"12&sol;Gennaio&sol;2026", "05&sol;Marzo&sol;2026"}, File.ReadAllLines("menu_post.txt"))
        Assert.Equal({"12&sol;Gennaio&sol;2026/desc18", "05&sol;Marzo&sol;2026/desc17"}, File.ReadAllLines("menu_post_definitivo.txt"))
        ' The chosen document is expected to be copied under its own name into documenti, and the
        ' last description to appear in descrizioni as descN.txt.
        Assert.Equal("documento", File.ReadAllText(Path.Combine(documenti, "post.docx")))
        Assert.Equal("descrizione 18", File.ReadAllText(Path.Combine(descrizioni, "desc18.txt")))
    End Sub

    <Fact>
    Sub Button3OrdinaUnMeseConPiuDi51Post()
        NuovaCartellaCorrente()
        File.WriteAllLines("annus.txt", {"2026"})
        ' There are 52 existing entries, all in March 2026. With the new post, the definitive menu
        ' must contain all 53 lines, so none are dropped when a month holds more than 51 posts.
        File.WriteAllLines("cronologiapost.txt", Enumerable.Range(1, 52).Select(Function(n) "01/Marzo/2026/desc" & n))
        Using f = NuovoForm()
            f.MaskedTextBox1.Text = "05/03/2026"
            f.TextBox2.Text = "100"
            Assert.Equal({"Procedura Completata"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))
        End Using
        Assert.Equal(53, File.ReadAllLines("menu_post_definitivo.txt").Length)
    End Sub

    <Fact>
    Sub Button3RifiutaDataIdentificativoEAnnualitaMancanti()
        NuovaCartellaCorrente()
        Using f = NuovoForm()
            f.MaskedTextBox1.Text = "32/01/2026"
            f.TextBox2.Text = "17"
            Assert.Equal({"Data non corretta o mancante"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))
            Assert.Equal(Color.Red, f.MaskedTextBox1.BackColor)
            f.MaskedTextBox1.Text = "05/03/20"
            Assert.Equal({"Data non corretta o mancante"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))

            f.MaskedTextBox1.Text = "05/03/2026"
            f.TextBox2.Text = ""
            Assert.Equal({"Identificativo Post non digitato o già presente in memoria"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))
            ' Once the date is accepted, its colour is reset to white, and the ID check then turns
            ' TextBox2 red.
            Assert.Equal(Color.White, f.MaskedTextBox1.BackColor)
            Assert.Equal(Color.Red, f.TextBox2.BackColor)

            ' Senza annus.txt la descrizione e la cronologia sono già scritte, i menu no.
            f.TextBox2.Text = "17"
            ' The description and chronology are written before annus.txt is read. A failure here
            ' therefore leaves idpost/desc17.txt on disk but no menu_post.txt.
            Assert.Equal({"Errore nell'annualità"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))
            Assert.True(File.Exists("idpost/desc17.txt"))
            Assert.False(File.Exists("menu_post.txt"))

            File.WriteAllLines("annus.txt", {"2026"})
            ' The retry is refused because the failed attempt already recorded ID 17 in the
            ' chronology, which still holds that single line.
            Assert.Equal({"Identificativo Post non digitato o già presente in memoria"}, AlMessaggioDopo(AddressOf f.Button3.PerformClick))
            Assert.Single(File.ReadAllLines("cronologiapost.txt"))
        End Using
    End Sub

End Class
