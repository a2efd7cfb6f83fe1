' Saves one post entry and rebuilds the chronological menu files that list every saved post. The
' save handler first checks the date in MaskedTextBox1 and the post ID in TextBox2. It then writes
' the RichTextBox3 text to idpost\desc<ID>.txt and appends a day/Month/year/desc<ID> line to
' cronologiapost.txt. Next it reads each year from annus.txt, sorts that year's days per month
' through the twelve month list boxes, and appends them to menu_post.txt. It then matches those
' menu lines back against cronologiapost.txt to write menu_post_definitivo.txt in date order.
' Finally it copies the file named in TextBox3 and the new description file into the folders in
' TextBox4 and TextBox5, which the three browse handlers fill in. The fixed-name files all resolve
' against the process current directory, and ListBox1, ListBox2 and ListBox3 serve only as scratch
' buffers that a completed save leaves empty.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The save handler reads fields 0, 1 and 2 of this text split on "/", so the text must hold at
    ''' least two slashes. The fields are used as day, month and year.
    ''' </summary>
    Friend WithEvents MaskedTextBox1 As MaskedTextBox
    ''' <summary>
    ''' Its whole text becomes the content of the idpost\desc&lt;ID&gt;.txt file that the save
    ''' handler writes for a new post.
    ''' </summary>
    Friend WithEvents RichTextBox3 As RichTextBox

    ''' <summary>
    ''' Runs the save as one pass with no rollback: validation, then file writes, the menu rebuild
    ''' and the copies, with ProgressBar1 stepping through 20, 40, 60, 80 and 100. A bad date or
    ''' post ID stops it before anything is written, turns that field red and moves focus to it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The flag starts False and ends True only if the date passes every check below. After the
        ' three non-empty tests, each later check can only keep the flag or clear it; none can set
        ' it again after a failure.
        Dim altetixmessaggio As Boolean = False
        Dim altetixrecord() As String = Split(MaskedTextBox1.Text, "/")

        'controllo coi array
        If Not altetixrecord(0) = "" Then
            ' Any non-empty field arms the flag. The range checks that follow decide whether it
            ' stays armed.
            altetixmessaggio = True
        End If
        If Not altetixrecord(1) = "" Then
            altetixmessaggio = True
        End If
        If Not altetixrecord(2) = "" Then
            altetixmessaggio = True
        End If
        ' The day must be one of the exact two-character strings 01 to 31, so "5" or " 5" fails
        ' even though it is a valid number. Example: "05/03/2024" splits into "05", "03" and
        ' "2024" and passes all three checks, while "32/03/2024" clears the flag here.
        If altetixrecord(0) = "01" Or altetixrecord(0) = "02" Or altetixrecord(0) = "03" _
                    Or altetixrecord(0) = "04" Or altetixrecord(0) = "05" Or altetixrecord(0) = "06" _
                    Or altetixrecord(0) = "07" Or altetixrecord(0) = "08" Or altetixrecord(0) = "09" _
                    Or altetixrecord(0) = "10" Or altetixrecord(0) = "11" Or altetixrecord(0) = "12" _
                    Or altetixrecord(0) = "13" Or altetixrecord(0) = "14" Or altetixrecord(0) = "15" _
                    Or altetixrecord(0) = "16" Or altetixrecord(0) = "17" Or altetixrecord(0) = "18" _
                    Or altetixrecord(0) = "19" Or altetixrecord(0) = "20" Or altetixrecord(0) = "21" _
                    Or altetixrecord(0) = "22" Or altetixrecord(0) = "23" Or altetixrecord(0) = "24" _
                    Or altetixrecord(0) = "25" Or altetixrecord(0) = "26" Or altetixrecord(0) = "27" _
                    Or altetixrecord(0) = "28" Or altetixrecord(0) = "29" Or altetixrecord(0) = "30" _
                    Or altetixrecord(0) = "31" Then
            ' Assigning True again only keeps the current value, so a pass here never revives a
            ' flag cleared earlier.
            If altetixmessaggio Then
                altetixmessaggio = True
            End If
        Else
            ' Any day outside the list, including a blank field, clears the flag whatever the
            ' earlier checks set.
            altetixmessaggio = False
        End If
        ' The month must likewise be the exact text 01 to 12. This guarantees that the month-name
        ' mapping further on always finds a name.
        If altetixrecord(1) = "01" Or altetixrecord(1) = "02" Or altetixrecord(1) = "03" _
                    Or altetixrecord(1) = "04" Or altetixrecord(1) = "05" Or altetixrecord(1) = "06" _
                    Or altetixrecord(1) = "07" Or altetixrecord(1) = "08" Or altetixrecord(1) = "09" _
                    Or altetixrecord(1) = "10" Or altetixrecord(1) = "11" Or altetixrecord(1) = "12" Then
            If altetixmessaggio Then
                altetixmessaggio = True
            End If
        Else
            altetixmessaggio = False
        End If
        ' The year is compared as a number, so a year typed only in part, e.g. "20", is out of
        ' range.
        If Val(altetixrecord(2)) >= 1994 And Val(altetixrecord(2)) <= 2150 Then
            ' Val reads leading digits and ignores what follows, so "2024x" counts as 2024. The
            ' accepted span runs from 1994 to 2150 inclusive.
            If altetixmessaggio Then
                altetixmessaggio = True
            End If
        Else
            ' Years outside the span fail here, and so does non-numeric text, for which Val gives
            ' 0.
            altetixmessaggio = False
        End If

        ' Only a fully valid date reaches the post-ID checks; any other date turns the date field
        ' red.
        If altetixmessaggio Then
            MaskedTextBox1.BackColor = Color.White ' original color
            'inserimento dell'idpost
            If TextBox2.TextLength > 0 And Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\idpost\desc" + Trim(TextBox2.Text) + ".txt") Then
                TextBox2.BackColor = Color.White ' original color

                ' The idpost folder is created on first use so the writer below has a folder to
                ' write into.
                If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.CurrentDirectory + "\idpost") Then
                    My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory + "\idpost")
                End If
                Dim altetixfile As System.IO.TextWriter
                ' A StreamWriter on a path creates the file, which the check above ensured is new,
                ' and writes UTF-8 by default. Closing it flushes the text to disk before the
                ' final copy to the TextBox5 folder reads the file back.
                altetixfile = New System.IO.StreamWriter(My.Computer.FileSystem.CurrentDirectory + "\idpost\desc" + Trim(TextBox2.Text) + ".txt")
                altetixfile.Write(RichTextBox3.Text)
                altetixfile.Close()
                'Creato il file con descrizione
                ProgressBar1.Visible = True
                ProgressBar1.Value = 20
                'caricare il file cronologiapost
                Dim altetixrecord1() As String = MaskedTextBox1.Text.Split("/")
                Dim altetixmese As String
                ' The history file stores months by their Italian names, and the month dispatch
                ' further down matches these exact names, so the spelling must agree in both
                ' places.
                If altetixrecord1(1) = "01" Then altetixmese = "Gennaio"
                If altetixrecord1(1) = "02" Then altetixmese = "Febbraio"
                If altetixrecord1(1) = "03" Then altetixmese = "Marzo"
                If altetixrecord1(1) = "04" Then altetixmese = "Aprile"
                If altetixrecord1(1) = "05" Then altetixmese = "Maggio"
                If altetixrecord1(1) = "06" Then altetixmese = "Giugno"
                If altetixrecord1(1) = "07" Then altetixmese = "Luglio"
                If altetixrecord1(1) = "08" Then altetixmese = "Agosto"
                If altetixrecord1(1) = "09" Then altetixmese = "Settembre"
                If altetixrecord1(1) = "10" Then altetixmese = "Ottobre"
                If altetixrecord1(1) = "11" Then altetixmese = "Novembre"
                If altetixrecord1(1) = "12" Then altetixmese = "Dicembre"
                ' The relative name resolves against the current directory, so this is the same
                ' cronologiapost.txt that is read back by full path below. The True argument
                ' appends, and the first save creates the file.
                altetixfile = My.Computer.FileSystem.OpenTextFileWriter("cronologiapost.txt", True)
                ' Each history line has four "/"-separated fields: day, month name, year and
                ' desc<ID>. Example: date "05/03/2024" with ID "17" appends
                ' "05/Marzo/2024/desc17".
                altetixfile.WriteLine(altetixrecord1(0) + "/" + altetixmese + "/" + altetixrecord1(2) + "/desc" + Trim(TextBox2.Text))
                altetixfile.Close()
                ProgressBar1.Value = 40

                '------------------testare se il file cronologiapost.txt contiene il file di annualità corrente

                Dim altetixrecord2() As String
                ' Each month gets a string array of 51 slots (indexes 0 to 50), a scratch string
                ' for building menu lines and a counter for the next free slot. Each array holds
                ' the same day strings that go into that month's list box.
                Dim altetixdescrizionegennaio(50) As String
                Dim altetixvariabilegennaio As String
                Dim altetixconta_gennaio As Integer = 0
                Dim altetixdescrizionefebbraio(50) As String
                Dim altetixvariabilefebbraio As String
                Dim altetixconta_febbraio As Integer = 0
                Dim altetixdescrizionemarzo(50) As String
                Dim altetixvariabilemarzo As String
                Dim altetixconta_marzo As Integer = 0
                Dim altetixdescrizioneaprile(50) As String
                Dim altetixvariabileaprile As String
                Dim altetixconta_aprile As Integer = 0
                Dim altetixdescrizionemaggio(50) As String
                Dim altetixvariabilemaggio As String
                Dim altetixconta_maggio As Integer = 0
                Dim altetixdescrizionegiugno(50) As String
                Dim altetixvariabilegiugno As String
                Dim altetixconta_giugno As Integer = 0
                Dim altetixdescrizioneluglio(50) As String
                Dim altetixvariabileluglio As String
                Dim altetixconta_luglio As Integer = 0
                Dim altetixdescrizioneagosto(50) As String
                Dim altetixvariabileagosto As String
                Dim altetixconta_agosto As Integer = 0
                Dim altetixdescrizionesettembre(50) As String
                Dim altetixvariabilesettembre As String
                Dim altetixconta_settembre As Integer = 0
                Dim altetixdescrizioneottobre(50) As String
                Dim altetixvariabileottobre As String
                Dim altetixconta_ottobre As Integer = 0
                Dim altetixdescrizionenovembre(50) As String
                Dim altetixvariabilenovembre As String
                Dim altetixconta_novembre As Integer = 0
                Dim altetixdescrizionedicembre(50) As String
                Dim altetixvariabiledicembre As String
                Dim altetixconta_dicembre As Integer = 0

                'prendi l'annualità corrente dal file che si chiama annus.txt
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\annus.txt") Then
                    'memorizzare il file che contiene l'annualità
                    Dim altetixtextannus As System.IO.StreamReader
                    ' annus.txt lists one year per line. These years, in file order, decide which
                    ' history lines reach the menus and the order in which the years appear.
                    altetixtextannus = My.Computer.FileSystem.OpenTextFileReader(My.Computer.FileSystem.CurrentDirectory + "\annus.txt")
                    ' cronologiapost.txt was just appended to, so this branch is normally taken.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\cronologiapost.txt") Then
                        'verificare la presenza e cancellare il menu_post se trovato
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\menu_post.txt") Then
                            ' menu_post.txt is opened in append mode once per year below, so it is
                            ' deleted first; this rebuilds it from scratch on every save instead
                            ' of letting it grow.
                            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\menu_post.txt")
                        End If
                        ' Each year line gets one pass, and the whole history file is re-read for
                        ' every year, so the work grows with the number of years times the number
                        ' of history lines.
                        While altetixtextannus.Peek() <> -1
                            Dim altetixriga_annualita = altetixtextannus.ReadLine
                            ' The counters restart each year because the month arrays and list
                            ' boxes were emptied at the end of the previous pass.
                            altetixconta_gennaio = 0
                            altetixconta_febbraio = 0
                            altetixconta_marzo = 0
                            altetixconta_aprile = 0
                            altetixconta_maggio = 0
                            altetixconta_giugno = 0
                            altetixconta_luglio = 0
                            altetixconta_agosto = 0
                            altetixconta_settembre = 0
                            altetixconta_ottobre = 0
                            altetixconta_novembre = 0
                            altetixconta_dicembre = 0
                            Dim altetixtextcronologiapost As System.IO.StreamReader
                            altetixtextcronologiapost = My.Computer.FileSystem.OpenTextFileReader(My.Computer.FileSystem.CurrentDirectory + "\cronologiapost.txt")
                            While altetixtextcronologiapost.Peek() <> -1
                                ' Field 0 is the day, field 1 the month name and field 2 the year,
                                ' as written above. Every history line must therefore hold at
                                ' least three fields.
                                altetixrecord2 = altetixtextcronologiapost.ReadLine().Split("/")
                                ' The year must equal the annus.txt line as exact text. History
                                ' lines from years not listed there, or a year line with stray
                                ' spaces, never reach any menu.
                                If altetixrecord2(2) = altetixriga_annualita Then
                                    If altetixrecord2(1) = "Gennaio" Then
                                        ' When the counter passes the last index, ReDim Preserve
                                        ' grows the array to exactly that index and keeps the
                                        ' earlier days. Example: the 52nd January entry (counter
                                        ' 51) extends the array from 0..50 to 0..51.
                                        If altetixconta_gennaio > UBound(altetixdescrizionegennaio) Then ReDim Preserve altetixdescrizionegennaio(altetixconta_gennaio)
                                        ' Only the day text is stored and added to the month list
                                        ' box. Two posts on the same date therefore give two
                                        ' identical items, and each yields its own menu line
                                        ' later.
                                        altetixdescrizionegennaio(altetixconta_gennaio) = altetixrecord2(0)

                                        'riempire la listBox
                                        GennaioListbox1.Items.Add(altetixdescrizionegennaio(altetixconta_gennaio))

                                        'incrementare l'indice
                                        altetixconta_gennaio += 1
                                    Else
                                        ' The other months repeat the January steps, each with its
                                        ' own array, counter and list box. A month name that
                                        ' matches none of the twelve is skipped.
                                        If altetixrecord2(1) = "Febbraio" Then
                                            If altetixconta_febbraio > UBound(altetixdescrizionefebbraio) Then ReDim Preserve altetixdescrizionefebbraio(altetixconta_febbraio)
                                            altetixdescrizionefebbraio(altetixconta_febbraio) = altetixrecord2(0)

                                            'riempire la listBox
                                            FebbraioListBox1.Items.Add(altetixdescrizionefebbraio(altetixconta_febbraio))

                                            'incrementare l'indice
                                            altetixconta_febbraio += 1
                                        Else
                                            If altetixrecord2(1) = "Marzo" Then
                                                If altetixconta_marzo > UBound(altetixdescrizionemarzo) Then ReDim Preserve altetixdescrizionemarzo(altetixconta_marzo)
                                                altetixdescrizionemarzo(altetixconta_marzo) = altetixrecord2(0)

                                                'riempire la listBox
                                                MarzoListBox1.Items.Add(altetixdescrizionemarzo(altetixconta_marzo))

                                                'incrementare l'indice
                                                altetixconta_marzo += 1
                                            Else
                                                If altetixrecord2(1) = "Aprile" Then
                                                    If altetixconta_aprile > UBound(altetixdescrizioneaprile) Then ReDim Preserve altetixdescrizioneaprile(altetixconta_aprile)
                                                    altetixdescrizioneaprile(altetixconta_aprile) = altetixrecord2(0)

                                                    'riempire la listBox
                                                    AprileListBox1.Items.Add(altetixdescrizioneaprile(altetixconta_aprile))

                                                    'incrementare l'indice
                                                    altetixconta_aprile += 1
                                                Else
                                                    If altetixrecord2(1) = "Maggio" Then
                                                        If altetixconta_maggio > UBound(altetixdescrizionemaggio) Then ReDim Preserve altetixdescrizionemaggio(altetixconta_maggio)
                                                        altetixdescrizionemaggio(altetixconta_maggio) = altetixrecord2(0)
                                                        'riempire la listBox
                                                        MaggioListBox1.Items.Add(altetixdescrizionemaggio(altetixconta_maggio))
                                                        'incrementare l'indice
                                                        altetixconta_maggio += 1
                                                    Else
                                                        If altetixrecord2(1) = "Giugno" Then
                                                            If altetixconta_giugno > UBound(altetixdescrizionegiugno) Then ReDim Preserve altetixdescrizionegiugno(altetixconta_giugno)
                                                            altetixdescrizionegiugno(altetixconta_giugno) = altetixrecord2(0)
                                                            'riempire la listBox
                                                            GiugnoListBox1.Items.Add(altetixdescrizionegiugno(altetixconta_giugno))
                                                            'incrementare l'indice
                                                            altetixconta_giugno += 1
                                                        Else
                                                            If altetixrecord2(1) = "Luglio" Then
                                                                If altetixconta_luglio > UBound(altetixdescrizioneluglio) Then ReDim Preserve altetixdescrizioneluglio(altetixconta_luglio)
                                                                altetixdescrizioneluglio(altetixconta_luglio) = altetixrecord2(0)
                                                                'riempire la listBox
                                                                LuglioListBox1.Items.Add(altetixdescrizioneluglio(altetixconta_luglio))
                                                                'incrementare l'indice
                                                                altetixconta_luglio += 1
                                                            Else
                                                                If altetixrecord2(1) = "Agosto" Then
                                                                    If altetixconta_agosto > UBound(altetixdescrizioneagosto) Then ReDim Preserve altetixdescrizioneagosto(altetixconta_agosto)
                                                                    altetixdescrizioneagosto(altetixconta_agosto) = altetixrecord2(0)
                                                                    'riempire la listBox
                                                                    AgostoListBox1.Items.Add(altetixdescrizioneagosto(altetixconta_agosto))
                                                                    'incrementare l'indice
                                                                    altetixconta_agosto += 1
                                                                Else
                                                                    If altetixrecord2(1) = "Settembre" Then
                                                                        If altetixconta_settembre > UBound(altetixdescrizionesettembre) Then ReDim Preserve altetixdescrizionesettembre(altetixconta_settembre)
                                                                        altetixdescrizionesettembre(altetixconta_settembre) = altetixrecord2(0)
                                                                        'riempire la listBox
                                                                        SettembreListBox1.Items.Add(altetixdescrizionesettembre(altetixconta_settembre))
                                                                        'incrementare l'indice
                                                                        altetixconta_settembre += 1
                                                                    Else
                                                                        If altetixrecord2(1) = "Ottobre" Then
                                                                            If altetixconta_ottobre > UBound(altetixdescrizioneottobre) Then ReDim Preserve altetixdescrizioneottobre(altetixconta_ottobre)
                                                                            altetixdescrizioneottobre(altetixconta_ottobre) = altetixrecord2(0)
                                                                            'riempire la listBox
                                                                            OttobreListBox1.Items.Add(altetixdescrizioneottobre(altetixconta_ottobre))
                                                                            'incrementare l'indice
                                                                            altetixconta_ottobre += 1
                                                                        Else
                                                                            If altetixrecord2(1) = "Novembre" Then
                                                                                If altetixconta_novembre > UBound(altetixdescrizionenovembre) Then ReDim Preserve altetixdescrizionenovembre(altetixconta_novembre)
                                                                                altetixdescrizionenovembre(altetixconta_novembre) = altetixrecord2(0)
                                                                                'riempire la listBox
                                                                                NovembreListBox1.Items.Add(altetixdescrizionenovembre(altetixconta_novembre))
                                                                                'incrementare l'indice
                                                                                altetixconta_novembre += 1
                                                                            Else
                                                                                If altetixrecord2(1) = "Dicembre" Then
                                                                                    If altetixconta_dicembre > UBound(altetixdescrizionedicembre) Then ReDim Preserve altetixdescrizionedicembre(altetixconta_dicembre)
                                                                                    altetixdescrizionedicembre(altetixconta_dicembre) = altetixrecord2(0)
                                                                                    'riempire la listBox
                                                                                    DicembreListBox1.Items.Add(altetixdescrizionedicembre(altetixconta_dicembre))
                                                                                    'incrementare l'indice
                                                                                    altetixconta_dicembre += 1

                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                            End While
                            ' Closing the reader here lets the next year's pass reopen the history
                            ' file from its start.
                            altetixtextcronologiapost.Close()
                            ProgressBar1.Value = 60
                            ' Setting Sorted sorts the items already added. Two-digit day strings
                            ' sort alphabetically in the same order as numerically, e.g. "03"
                            ' before "10" before "28". Sorted stays True for later years, so their
                            ' days are inserted in order as they are added.
                            GennaioListbox1.Sorted = True
                            FebbraioListBox1.Sorted = True
                            MarzoListBox1.Sorted = True
                            AprileListBox1.Sorted = True
                            MaggioListBox1.Sorted = True
                            GiugnoListBox1.Sorted = True
                            LuglioListBox1.Sorted = True
                            AgostoListBox1.Sorted = True
                            SettembreListBox1.Sorted = True
                            OttobreListBox1.Sorted = True
                            NovembreListBox1.Sorted = True
                            DicembreListBox1.Sorted = True
                            ' The bar moves to 60 and then 80 on every year pass, so with several
                            ' years in annus.txt it repeats those values.
                            ProgressBar1.Value = 80


                            'scansionare l'ultimo file dei post e ordinare il file e preparare il menù aggiuntivo
                            Dim altetixconta_scansione_listbox As Integer = 0
                            ' This appends to the menu file deleted above. Across all year passes
                            ' the file collects the years in annus.txt order, each year's months
                            ' from January to December and each month's days in ascending order.
                            Dim altetixfilemenupost As System.IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter("menu_post.txt", True)
                            ' Each day becomes one menu line. The list box is cleared only after
                            ' its loop has read every item, so the indexes stay valid and the next
                            ' year starts empty.
                            If GennaioListbox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < GennaioListbox1.Items.Count
                                    altetixvariabilegennaio = GennaioListbox1.Items(altetixconta_scansione_listbox).ToString
                                    ' "&sol;" is the HTML entity for "/", so a menu line shows
                                    ' slashes in HTML but holds no literal "/". For example, day
                                    ' "05" in March 2024 becomes "05&sol;Marzo&sol;2024".
                                    altetixvariabilegennaio = altetixvariabilegennaio + "&sol;" + "Gennaio" + "&sol;" + altetixriga_annualita
                                    altetixfilemenupost.WriteLine(altetixvariabilegennaio)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                GennaioListbox1.Items.Clear()
                            End If
                            ' Same as January, with February written as a literal month name and
                            ' the same "&sol;" separators.
                            If FebbraioListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < FebbraioListBox1.Items.Count
                                    altetixvariabilefebbraio = FebbraioListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilefebbraio = altetixvariabilefebbraio + "&sol;" + "Febbraio" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilefebbraio)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                FebbraioListBox1.Items.Clear()

                            End If
                            If MarzoListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < MarzoListBox1.Items.Count
                                    altetixvariabilemarzo = MarzoListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilemarzo = altetixvariabilemarzo + "&sol;" + "Marzo" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilemarzo)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                MarzoListBox1.Items.Clear()
                            End If
                            If AprileListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < AprileListBox1.Items.Count
                                    altetixvariabileaprile = AprileListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabileaprile = altetixvariabileaprile + "&sol;" + "Aprile" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabileaprile)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                AprileListBox1.Items.Clear()

                            End If
                            If MaggioListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < MaggioListBox1.Items.Count
                                    altetixvariabilemaggio = MaggioListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilemaggio = altetixvariabilemaggio + "&sol;" + "Maggio" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilemaggio)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                MaggioListBox1.Items.Clear()
                            End If
                            If GiugnoListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < GiugnoListBox1.Items.Count
                                    altetixvariabilegiugno = GiugnoListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilegiugno = altetixvariabilegiugno + "&sol;" + "Giugno" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilegiugno)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                GiugnoListBox1.Items.Clear()
                            End If
                            If LuglioListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < LuglioListBox1.Items.Count
                                    altetixvariabileluglio = LuglioListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabileluglio = altetixvariabileluglio + "&sol;" + "Luglio" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabileluglio)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                LuglioListBox1.Items.Clear()
                            End If
                            If AgostoListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < AgostoListBox1.Items.Count
                                    altetixvariabileagosto = AgostoListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabileagosto = altetixvariabileagosto + "&sol;" + "Agosto" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabileagosto)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                AgostoListBox1.Items.Clear()
                            End If
                            If SettembreListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < SettembreListBox1.Items.Count
                                    altetixvariabilesettembre = SettembreListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilesettembre = altetixvariabilesettembre + "&sol;" + "Settembre" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilesettembre)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                SettembreListBox1.Items.Clear()
                            End If
                            If OttobreListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < OttobreListBox1.Items.Count
                                    altetixvariabileottobre = OttobreListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabileottobre = altetixvariabileottobre + "&sol;" + "Ottobre" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabileottobre)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                OttobreListBox1.Items.Clear()
                            End If
                            If NovembreListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < NovembreListBox1.Items.Count
                                    altetixvariabilenovembre = NovembreListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabilenovembre = altetixvariabilenovembre + "&sol;" + "Novembre" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabilenovembre)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                NovembreListBox1.Items.Clear()
                            End If
                            If DicembreListBox1.Items.Count > 0 Then
                                altetixconta_scansione_listbox = 0
                                Do While altetixconta_scansione_listbox < DicembreListBox1.Items.Count
                                    altetixvariabiledicembre = DicembreListBox1.Items(altetixconta_scansione_listbox).ToString
                                    altetixvariabiledicembre = altetixvariabiledicembre + "&sol;" + "Dicembre" + "&sol;" + altetixriga_annualita

                                    altetixfilemenupost.WriteLine(altetixvariabiledicembre)
                                    altetixconta_scansione_listbox += 1
                                Loop
                                DicembreListBox1.Items.Clear()
                            End If
                            ' Closing the writer flushes this year's lines before the next pass
                            ' reopens the file in append mode and before menu_post.txt is read
                            ' back below.
                            altetixfilemenupost.Close()
                            ' Array.Clear sets every slot to Nothing but keeps any grown length,
                            ' so an enlarged month array stays enlarged for later years.
                            Array.Clear(altetixdescrizionegennaio, 0, altetixdescrizionegennaio.Length)
                            Array.Clear(altetixdescrizionefebbraio, 0, altetixdescrizionefebbraio.Length)
                            Array.Clear(altetixdescrizionemarzo, 0, altetixdescrizionemarzo.Length)
                            Array.Clear(altetixdescrizioneaprile, 0, altetixdescrizioneaprile.Length)
                            Array.Clear(altetixdescrizionemaggio, 0, altetixdescrizionemaggio.Length)
                            Array.Clear(altetixdescrizionegiugno, 0, altetixdescrizionegiugno.Length)
                            Array.Clear(altetixdescrizioneluglio, 0, altetixdescrizioneluglio.Length)
                            Array.Clear(altetixdescrizioneagosto, 0, altetixdescrizioneagosto.Length)
                            Array.Clear(altetixdescrizionesettembre, 0, altetixdescrizionesettembre.Length)
                            Array.Clear(altetixdescrizioneottobre, 0, altetixdescrizioneottobre.Length)
                            Array.Clear(altetixdescrizionenovembre, 0, altetixdescrizionenovembre.Length)
                            Array.Clear(altetixdescrizionedicembre, 0, altetixdescrizionedicembre.Length)
                        End While

                        Dim altetixcontatore As Integer = 0
                        Dim altetixmyarchivio1 As System.IO.StreamReader
                        Dim altetixvalore1 As String

                        ' The history file is reopened from its start, and every line, in file
                        ' order, is loaded into ListBox2 so the matching step can search it and
                        ' remove lines from it.
                        altetixmyarchivio1 = My.Computer.FileSystem.OpenTextFileReader(My.Computer.FileSystem.CurrentDirectory + "\cronologiapost.txt")
                        While altetixmyarchivio1.Peek() <> -1
                            altetixvalore1 = altetixmyarchivio1.ReadLine()
                            'leggere dal file la listBox2
                            ListBox2.Items.Add(altetixvalore1)
                            altetixcontatore += 1
                        End While
                        altetixmyarchivio1.Close()
                        'aprire il file del menu_post

                        altetixcontatore = 0
                        ' menu_post.txt now holds one line for each history entry whose year is
                        ' listed in annus.txt, in date order, and ListBox1 takes the lines in that
                        ' order.
                        altetixmyarchivio1 = My.Computer.FileSystem.OpenTextFileReader(My.Computer.FileSystem.CurrentDirectory + "\menu_post.txt")
                        While altetixmyarchivio1.Peek() <> -1
                            altetixvalore1 = altetixmyarchivio1.ReadLine()
                            'leggere dal file la listBox1
                            ListBox1.Items.Add(altetixvalore1)
                            altetixcontatore += 1
                        End While
                        altetixmyarchivio1.Close()
                        altetixcontatore = 0
                        Dim altetixcontatoreb As Integer = 0
                        'verificare la presenza e cancellare il menu_post_definitivo se trovato
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\menu_post_definitivo.txt") Then
                            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\menu_post_definitivo.txt")
                        End If
                        altetixcontatore = 0
                        altetixcontatoreb = 0
                        Dim altetixrecord3() As String
                        altetixmyarchivio1 = My.Computer.FileSystem.OpenTextFileReader(My.Computer.FileSystem.CurrentDirectory + "\menu_post.txt")
                        'verificare la presenza e cancellare il menu_post_definitivo se trovato
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\menu_post_definitivo.txt") Then
                            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\menu_post_definitivo.txt")
                        End If
                        'List2 contiene cronologiapost.txt e listbox1 contiene menu_post.txt
                        'creare listbox3
                        altetixcontatore = 0
                        ' For each menu line in date order, this scans the history lines and
                        ' copies to ListBox3 every line whose day, month and year, rejoined with
                        ' "&sol;", equal the menu line. ListBox3 therefore follows the menu's
                        ' chronological order. Example: menu line "05&sol;Marzo&sol;2024" matches
                        ' history line "05/Marzo/2024/desc17".
                        Do While altetixcontatore < ListBox1.Items.Count
                            altetixcontatoreb = 0
                            ' The scan restarts at the first remaining history line for each menu
                            ' line, and earlier matches are no longer in ListBox2.
                            Do While altetixcontatoreb < ListBox2.Items.Count
                                altetixrecord3 = Split(ListBox2.Items(altetixcontatoreb), "/")
                                'altetixrecord3(0) giorno, altetixrecord3(1) mese, in altetixrecord3(2) l'annualità e in altetixrecord3(3) l'idpost se lo trova elimine dal listbox2 e scriva in listBox3
                                'trovato
                                If ListBox1.Items(altetixcontatore) = altetixrecord3(0) + "&sol;" + altetixrecord3(1) + "&sol;" + altetixrecord3(2) Then
                                    ' The whole history line, ID included, is copied because the
                                    ' output step below needs its desc<ID> field.
                                    ListBox3.Items.Add(ListBox2.Items(altetixcontatoreb))
                                    'cancellare dal listBox2 per eviatare il listbox3 doppio
                                    ListBox2.Items.Remove(ListBox2.Items(altetixcontatoreb))
                                End If
                                altetixcontatoreb += 1
                            Loop
                            altetixcontatore += 1
                        Loop
                        'scrivere il listbox3 in menu_post_definitivo.txt
                        altetixcontatore = 0
                        ' The file is written fresh because any older copy was deleted above. The
                        ' relative name resolves against the current directory like the other
                        ' fixed-name files.
                        Dim altetixfilemenupostdefinitivo As System.IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter("menu_post_definitivo.txt", True)
                        Do While altetixcontatore < ListBox3.Items.Count
                            altetixrecord3 = Split(ListBox3.Items(altetixcontatore), "/")
                            ' Each output line is the date with "&sol;" separators, then a real
                            ' "/", then the idpost field. For example:
                            ' "05&sol;Marzo&sol;2024/desc17".
                            altetixfilemenupostdefinitivo.WriteLine(altetixrecord3(0) + "&sol;" + altetixrecord3(1) + "&sol;" + altetixrecord3(2) + "/" + altetixrecord3(3))
                            altetixcontatore += 1
                        Loop
                        altetixfilemenupostdefinitivo.Close()
                        altetixmyarchivio1.Close()
                        ' The lists are emptied after all readers and writers are closed. Clearing
                        ' ListBox2 matters because the next save loads the whole history into it
                        ' again.
                        ListBox1.Items.Clear()
                        ListBox2.Items.Clear()
                        ListBox3.Items.Clear()

                        '-----------------------------------------------------------------------------
                        'copia del file di partenza (TextBox3) nella cartella inserita nella TextBox4
                        Dim altetixmycopia() As String = Split(TextBox3.Text, IO.Path.DirectorySeparatorChar)
                        ' The copy happens only when both a source file and a destination folder
                        ' are set; otherwise it is skipped without a message.
                        If TextBox3.TextLength > 0 AndAlso TextBox4.TextLength > 0 Then
                            ' If a file of that name already exists in the destination, it is
                            ' replaced only when CheckBox1 is ticked. When CheckBox1 is unticked,
                            ' the existing file is kept and no copy is made.
                            If My.Computer.FileSystem.FileExists(TextBox4.Text + "\" + altetixmycopia(altetixmycopia.Length - 1)) Then
                                If CheckBox1.Checked Then
                                    My.Computer.FileSystem.CopyFile(TextBox3.Text, TextBox4.Text + "\" + altetixmycopia(altetixmycopia.Length - 1), True)
                                End If
                            Else
                                ' No file of that name exists in the destination here, so the copy
                                ' without overwrite can proceed.
                                My.Computer.FileSystem.CopyFile(TextBox3.Text, TextBox4.Text + "\" + altetixmycopia(altetixmycopia.Length - 1), False)
                            End If

                        End If
                        'copiare il file delle descrizioni
                        If TextBox5.TextLength > 0 Then
                            ' This copies the just-written description file to the TextBox5 folder
                            ' under the same desc<ID>.txt name. This overload does not overwrite
                            ' an existing file there.
                            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\idpost\desc" + Trim(TextBox2.Text) + ".txt", TextBox5.Text + "\desc" + Trim(TextBox2.Text) + ".txt")
                        End If
                        ' The bar reaches 100 only after every step above has finished.
                        ProgressBar1.Value = 100

                        MsgBox("Procedura Completata", MsgBoxStyle.Information, "Word Converter Html")

                    Else
                        ' Shown when the history file is not found in the current directory. The
                        ' description file written above stays in place.
                        MsgBox("Non esiste alcuna cronologia", MsgBoxStyle.Exclamation, "Word Converter Html")
                    End If
                    ' annus.txt is closed on both outcomes of the history-file check.
                    altetixtextannus.Close()
                Else
                    ' annus.txt is missing. The description file and the new history line written
                    ' above stay in place, so pressing the button again with the same ID is
                    ' rejected by the existence check.
                    MsgBox("Errore nell'annualità", MsgBoxStyle.Exclamation, "Word Converter Html")
                End If
                ' The bar is hidden on every path that got past the ID check, including both error
                ' messages.
                ProgressBar1.Visible = False
            Else
                ' Either TextBox2 is empty or idpost already holds a description for this trimmed
                ' ID; nothing has been written yet.
                MsgBox("Identificativo Post non digitato o già presente in memoria", MsgBoxStyle.Exclamation, "Word Converter Html")
                TextBox2.BackColor = Color.Red ' errore_colore
                TextBox2.Focus()
            End If

        Else
            ' Reached when a date field is empty, not an exact two-digit day or month, or holds a
            ' year out of range; no file is touched.
            MsgBox("Data non corretta o mancante", MsgBoxStyle.Exclamation, "Word Converter Html")
            MaskedTextBox1.BackColor = Color.Red ' errore_colore
            MaskedTextBox1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Picks the source file whose name and content the save handler copies into the TextBox4
    ''' folder.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            TextBox3.Text = OpenFileDialog2.FileName
        End If
    End Sub

    ''' <summary>
    ''' Picks the destination folder for that copy. FolderBrowserDialog1 is shared with
    ''' Button11_Click, so it opens on whichever folder either button chose last.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox4.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the folder that receives a copy of each new desc&lt;ID&gt;.txt description file during
    ''' a save.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox5.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

End Class
