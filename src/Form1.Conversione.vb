' Turns the formatted text in RichTextBox1 into HTML-like markup. Button4_Click first pulls out
' the URLs after "Fonti:". It then writes each character to RichTextBox2 with <em>/<b> tags that
' follow its font style. Next, modificatesto joins the lines of RichTextBox2 into RichTextBox3
' with "<br />" and swaps many characters for named entities, and Button4_Click finally appends a
' numbered list of source links and a Facebook link. RichTextBox2 holds the tagged text between
' those steps, and RichTextBox3 holds the result. Button6_Click repeats the URL scan as a check,
' Button7_Click shows a character's code, and each picture box inserts one numeric character
' reference into RichTextBox3.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Output box used by Button6_Click, for its progress words and first three links, and by
    ''' Button7_Click, for a character code.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox

    ''' <summary>
    ''' Runs the whole conversion: extract and sort the source URLs, tag the styled text into
    ''' RichTextBox2, escape it into RichTextBox3 through modificatesto, then append the source and
    ''' Facebook links unescaped.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Cleared because the style loop below only ever appends to this box.
        RichTextBox2.Text = ""
        ' Stays empty when the text has no "Fonti:" followed by a URL.
        Dim testo_fonti As String = ""
        ' Focus and Select are repeated for each position because the text is read through the
        ' control's selection; the scan keeps only the first "Fonti:" found.
        For a = 0 To RichTextBox1.TextLength - 1
            RichTextBox1.Focus()
            RichTextBox1.Select(a, 6)
            If RichTextBox1.SelectedText = "Fonti:" Then
                For aa = a + 1 To RichTextBox1.TextLength - 1
                    RichTextBox1.Select(aa, 8)
                    If RichTextBox1.SelectedText = "https://" Then
                        ' Copies one character at a time until a one-character selection comes
                        ' back empty, which only happens past the end of the text. testo_fonti
                        ' therefore holds everything from the first URL to the end, line feeds
                        ' included.
                        For AAA = aa To RichTextBox1.TextLength - 1
                            RichTextBox1.Select(AAA, 1)
                            If RichTextBox1.SelectedText = Nothing Then
                                Exit For
                            Else
                                testo_fonti = testo_fonti & RichTextBox1.SelectedText
                            End If
                        Next
                        ' Ends the URL search once the copy is done, so testo_fonti is built once.
                        Exit For
                    End If
                Next
                Exit For
            End If
        Next

        Dim parti_intestazione As String()
        Dim parti_url As String()
        ' Holds 16 entries, indices 0 to 15, and grows for each further non-Facebook URL.
        Dim link_fonti(15) As String
        ' Stays empty, giving an empty Facebook link, when no Facebook address is found.
        Dim link_facebook As String = ""
        Dim testo_senza_intestazione As String
        Dim conta_fonti = 0
        ' Tag state. "chiuso" means no tag open, "aperto" means em is open, "aperto1" means em and
        ' b are open, and "aperto2" means b is open. A change of style closes the open tags that
        ' the new style lacks and opens those it adds.
        Dim stato_tag = "chiuso"

        ' Splitting on the heading and joining the pieces again removes every occurrence of it;
        ' with no heading there is one piece, equal to testo_fonti.
        parti_intestazione = testo_fonti.Split({"Per il post di ICT - Information and Comunications Technology su Facebook:"}, StringSplitOptions.None)

        For a = 0 To parti_intestazione.Count - 1
            ' testo_senza_intestazione starts as Nothing, which & treats as an empty string, so
            ' the first piece is copied as is.
            testo_senza_intestazione = testo_senza_intestazione & parti_intestazione(a)
        Next

        parti_url = testo_senza_intestazione.Split({"https://"}, StringSplitOptions.None)
        For a = 0 To parti_url.Count - 1
            If a > 0 Then
                ' The piece holding the Facebook page address goes to link_facebook, and the last
                ' such piece wins; every other piece goes to link_fonti. Both get back the https://
                ' prefix.
                If parti_url(a).IndexOf("facebook.com/example.page") <> -1 Then
                    link_facebook = "https://" & parti_url(a)
                Else
                    ' ReDim Preserve to conta_fonti keeps the earlier links and makes the new
                    ' index the upper bound; the 17th link (conta_fonti = 16) grows the array to
                    ' 0..16.
                    If conta_fonti > UBound(link_fonti) Then ReDim Preserve link_fonti(conta_fonti)
                    link_fonti(conta_fonti) = "https://" & parti_url(a)
                    ' conta_fonti counts the filled entries, and the output loop reads only that
                    ' many, so unfilled entries of the first 16 are never read.
                    conta_fonti = conta_fonti + 1
                End If
            End If
        Next

        ' Reads each character's style by name: "Regular", "Italic", "Bold" or "Bold, Italic".
        ' With four tag states that gives sixteen branches. Example: "a" regular, "bc" italic, "d"
        ' bold gives "a", "<em>b", "c", "</em><b>d", and the final close adds "</b>", so the
        ' result is a<em>bc</em><b>d</b>. Line feeds pass through like any other character.
        For a = 0 To RichTextBox1.TextLength - 1
            RichTextBox1.Focus()
            RichTextBox1.Select(a, 1)
            ' A style name that matches no branch, such as "Underline" or "Bold, Underline", drops
            ' that character and leaves stato_tag unchanged.
            If (stato_tag = "chiuso") And RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox2.Text = RichTextBox2.Text & RichTextBox1.SelectedText
            ElseIf (stato_tag = "chiuso") And RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & "<em>" & RichTextBox1.SelectedText
                stato_tag = "aperto"
            ElseIf (stato_tag = "aperto") And RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & RichTextBox1.SelectedText
            ElseIf stato_tag = "aperto" And RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox2.Text = RichTextBox2.Text & "</em>" & RichTextBox1.SelectedText
                stato_tag = "chiuso"
            ElseIf stato_tag = "aperto" And RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                ' b opens inside the em that is already open, so in "aperto1" em is always the
                ' outer tag, and every close from that state writes "</b></em>" in that order.
                RichTextBox2.Text = RichTextBox2.Text & "<b>" & RichTextBox1.SelectedText
                stato_tag = "aperto1"
            ElseIf stato_tag = "aperto" And RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                ' em is closed before b opens, so the two tags never overlap.
                RichTextBox2.Text = RichTextBox2.Text & "</em><b>" & RichTextBox1.SelectedText
                stato_tag = "aperto2"
            ElseIf (stato_tag = "chiuso") And RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & "<em><b>" & RichTextBox1.SelectedText
                stato_tag = "aperto1"
            ElseIf (stato_tag = "aperto1") And RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & RichTextBox1.SelectedText
            ElseIf stato_tag = "aperto1" And RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox2.Text = RichTextBox2.Text & "</b></em>" & RichTextBox1.SelectedText
                stato_tag = "chiuso"
            ElseIf stato_tag = "aperto1" And RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & "</b>" & RichTextBox1.SelectedText
                stato_tag = "aperto"
            ElseIf stato_tag = "aperto1" And RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                ' Both tags are closed and b is reopened on its own, because b cannot stay open
                ' while the outer em closes.
                RichTextBox2.Text = RichTextBox2.Text & "</b></em><b>" & RichTextBox1.SelectedText
                stato_tag = "aperto2"
            ElseIf stato_tag = "chiuso" And RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                RichTextBox2.Text = RichTextBox2.Text & "<b>" & RichTextBox1.SelectedText
                stato_tag = "aperto2"
            ElseIf stato_tag = "aperto2" And RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                RichTextBox2.Text = RichTextBox2.Text & RichTextBox1.SelectedText
            ElseIf stato_tag = "aperto2" And RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox2.Text = RichTextBox2.Text & "</b>" & RichTextBox1.SelectedText
                stato_tag = "chiuso"
            ElseIf stato_tag = "aperto2" And RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                ' b is closed and reopened inside a new em, restoring the em-outside-b nesting
                ' that "aperto1" assumes.
                RichTextBox2.Text = RichTextBox2.Text & "</b><em><b>" & RichTextBox1.SelectedText
                stato_tag = "aperto1"
            ElseIf stato_tag = "aperto2" And RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox2.Text = RichTextBox2.Text & "</b><em>" & RichTextBox1.SelectedText
                stato_tag = "aperto"
            End If
        Next a
        ' Closes the tags still open after the last character.
        If stato_tag = "aperto" Then RichTextBox2.Text = RichTextBox2.Text & "</em>"
        If stato_tag = "aperto1" Then RichTextBox2.Text = RichTextBox2.Text & "</b></em>"
        If stato_tag = "aperto2" Then RichTextBox2.Text = RichTextBox2.Text & "</b>"

        ' Runs after the tags are closed and before the link section is added. The links written
        ' below never pass through its escaping, which would turn "https:" into "https&colon;",
        ' and modificatesto's reset of RichTextBox3 cannot erase them.
        modificatesto()

        ' Written after escaping, so the colon entity is typed in directly, and each added part is
        ' separated by vbCr.
        RichTextBox3.Text = RichTextBox3.Text & vbCr & "<b>Fonti&colon;</b><br />"


        For a = 0 To (conta_fonti - 1)
            ' Drops the last character until no line feed remains anywhere, which leaves only the
            ' text before the first line feed: "a.it" LF "note" becomes "a.it".
            Do While (link_fonti(a).IndexOf(vbLf) <> -1)
                link_fonti(a) = Mid(link_fonti(a), 1, (link_fonti(a).Length) - 1)
            Loop
            ' The link text is the source's 1-based position, so the first link reads 1 and the
            ' third reads 3.
            RichTextBox3.Text = RichTextBox3.Text & vbCr & "<a href=""" & link_fonti(a) & """>" & (a + 1).ToString & "</a><br />"
        Next a

        ' Same trimming as for the source links, applied to the Facebook address.
        Do While (link_facebook.IndexOf(vbLf) <> -1)
            link_facebook = Mid(link_facebook, 1, (link_facebook.Length) - 1)
        Loop
        RichTextBox3.Text = RichTextBox3.Text & vbCr & "<br /><b>Per il post di ICT &dash; Information and Comunications Technology su Facebook&colon;</b><br />" & vbCr & "<a href=""" & link_facebook & """>Facebook</a>"


    End Sub

    ''' <summary>
    ''' Rebuilds RichTextBox3 from the lines of RichTextBox2, stopping before the sources line, and
    ''' then applies a fixed chain of text replacements whose order matters.
    ''' </summary>
    Sub modificatesto()
        ' Empties the output first, as the first line may be empty and not overwrite it.
        RichTextBox3.Text = ""
        For n = 0 To RichTextBox2.Lines.Count - 1
            ' In Visual Basic a string compared with Nothing is treated as compared with "", so
            ' only empty lines are skipped; each kept line after the first gets a vbCrLf and a
            ' "<br />" before it.
            If RichTextBox2.Lines(n) <> Nothing Then
                If n = 0 Then
                    RichTextBox3.Text = RichTextBox2.Lines(n)
                ElseIf RichTextBox2.Lines(n).IndexOf("<b>Fonti:") >= 0 Then
                    Exit For
                Else
                    RichTextBox3.Text = RichTextBox3.Text & vbCrLf & "<br />" & RichTextBox2.Lines(n)
                End If
            End If
        Next

        ' "&" is escaped first, so the "&" of every later entity is never escaped again. The ";"
        ' step then turns "&amp;" into "&amp&semi;", and the last replacement restores it.
        ' Example: "A&B;" becomes "A&amp;B;", then "A&amp&semi;B&semi;", and at the end
        ' "A&amp;B&semi;".
        RichTextBox3.Text = Replace(RichTextBox3.Text, "&", "&amp;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ";", "&semi;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "À", "&Agrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "à", "&agrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "á", "&aacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Á", "&Aacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "È", "&Egrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "è", "&egrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "é", "&eacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "É", "&Eacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ì", "&Igrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ì", "&igrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "í", "&iacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Í", "&Iacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ò", "&Ograve;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ò", "&ograve;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ó", "&oacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ó", "&Oacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ù", "&Ugrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ù", "&ugrave;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ú", "&uacute;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ú", "&Uacute;")


        ' "<", ">" and "/" are not in this list, so the <em>, <b> and <br /> tags built earlier
        ' come through unchanged.
        RichTextBox3.Text = Replace(RichTextBox3.Text, "|", "&vert;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "\", "&bsol;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "!", "&excl;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, """", "&quot;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "£", "&pound;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "$", "&dollar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "€", "&euro;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "%", "&percnt;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "‰", "&permil;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "(", "&lpar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "(", "&lpar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ")", "&rpar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ")", "&rpar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "=", "&equals;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "‘", "&lsquo;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "’", "&rsquo;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ",", "&comma;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "?", "&quest;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "'", "&apos;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "^", "&circ;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ç", "&ccedil;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "Ç", "&Ccedil;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "ç", "&Ccedil;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "∰", "&Cconint;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "@", "&commat;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "°", "&deg;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "#", "&num;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "§", "&sect;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "+", "&plus;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "*", "&ast;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "[", "&lbrack;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "]", "&rbrack;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "{", "&lbrace;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "}", "&rbrace;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ":", "&colon;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "-", "&dash;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "_", "&lowbar;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ChrW(&H201C), "&ldquo;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, ChrW(&H201D), "&rdquo;")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "<br &sol;>", "<br />")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "<&sol;em>", "</em>")
        RichTextBox3.Text = Replace(RichTextBox3.Text, "<&sol;b>", "</b>")
        ' Undoes the effect of the ";" step on the "&amp;" entities produced by the first step.
        RichTextBox3.Text = Replace(RichTextBox3.Text, "&amp&semi;", "&amp;")

    End Sub
    ''' <summary>
    ''' Runs the same "Fonti:" and URL scan as Button4_Click but reports its progress in TextBox1,
    ''' then shows the first three URL pieces instead of converting anything.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim testo_fonti As String = ""
        For a = 0 To RichTextBox1.TextLength - 1
            RichTextBox1.Focus()
            RichTextBox1.Select(a, 6)
            If RichTextBox1.SelectedText = "Fonti:" Then
                ' These fixed words in TextBox1 show how far the scan got: label found, then URL
                ' found.
                TextBox1.Text = "fontarelli"
                For aa = a + 1 To RichTextBox1.TextLength - 1
                    RichTextBox1.Select(aa, 8)
                    If RichTextBox1.SelectedText = "https://" Then
                        TextBox1.Text = "un punto raggiunto"
                        For AAA = aa To RichTextBox1.TextLength - 1
                            RichTextBox1.Select(AAA, 1)
                            If RichTextBox1.SelectedText <> Nothing Then
                                testo_fonti = testo_fonti & RichTextBox1.SelectedText
                            Else
                                ' The added space shows that the copy stopped on an empty
                                ' one-character selection.
                                TextBox1.Text = TextBox1.Text & " "
                                Exit For
                            End If
                        Next
                        Exit For
                    End If
                Next
                Exit For
            End If
        Next

        Dim parti_intestazione As String()
        Dim parti_url As String()

        parti_intestazione = testo_fonti.Split({"Per il post di ICT - Information and Comunications Technology su Facebook:"}, StringSplitOptions.None)
        ' Needs the heading to be present, so that parti_intestazione has two pieces, and at least
        ' three URLs, so that parti_url has four pieces. Otherwise there are no three sources to
        ' show.
        If parti_intestazione.Length < 2 Then Exit Sub
        ' Joining only pieces 0 and 1 removes the heading, and any text after a second heading is
        ' not used.
        parti_url = (parti_intestazione(0) & parti_intestazione(1)).Split({"https://"}, StringSplitOptions.None)
        If parti_url.Length < 4 Then Exit Sub

        If parti_url(3).IndexOf("facebook.com/example.page") <> -1 Then
            parti_url(3) = "facebook"
        End If

        TextBox1.Text = " https://" & parti_url(1) & " https://" & parti_url(2) & " https://" & parti_url(3)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim codice As Integer
        ' With nothing selected there is no character, and nothing is shown. For a character
        ' stored as a surrogate pair, only the first unit's value is shown.
        If RichTextBox1.SelectionLength = 0 Then Exit Sub
        ' With several characters selected, AscW uses only the first.
        codice = AscW(RichTextBox1.SelectedText)
        TextBox1.Text = codice.ToString()
    End Sub

    ''' <summary>
    ''' Assigning SelectedText replaces the selection in RichTextBox3, or inserts at the caret when
    ''' nothing is selected. PictureBox n inserts the decimal reference 128511 + n. These are added
    ''' after conversion, and the next Button4_Click rebuilds RichTextBox3 without them.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        RichTextBox3.SelectedText = "&#128512;"
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        RichTextBox3.SelectedText = "&#128513;"
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        RichTextBox3.SelectedText = "&#128514;"
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        RichTextBox3.SelectedText = "&#128515;"
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        RichTextBox3.SelectedText = "&#128516;"
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        RichTextBox3.SelectedText = "&#128517;"
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        RichTextBox3.SelectedText = "&#128518;"
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        RichTextBox3.SelectedText = "&#128519;"
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        RichTextBox3.SelectedText = "&#128520;"
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        RichTextBox3.SelectedText = "&#128521;"
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        RichTextBox3.SelectedText = "&#128522;"
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        RichTextBox3.SelectedText = "&#128523;"
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        RichTextBox3.SelectedText = "&#128524;"
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        RichTextBox3.SelectedText = "&#128525;"
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        RichTextBox3.SelectedText = "&#128526;"
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        RichTextBox3.SelectedText = "&#128527;"
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        RichTextBox3.SelectedText = "&#128528;"
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        RichTextBox3.SelectedText = "&#128529;"
    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        RichTextBox3.SelectedText = "&#128530;"
    End Sub

    ''' <summary>
    ''' Follows the same rule: 128511 + 20 = 128531.
    ''' </summary>
    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        RichTextBox3.SelectedText = "&#128531;"
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        RichTextBox3.SelectedText = "&#128532;"
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        RichTextBox3.SelectedText = "&#128533;"
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        RichTextBox3.SelectedText = "&#128534;"
    End Sub

    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        RichTextBox3.SelectedText = "&#128535;"
    End Sub

    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        RichTextBox3.SelectedText = "&#128536;"
    End Sub

    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        RichTextBox3.SelectedText = "&#128537;"
    End Sub

    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        RichTextBox3.SelectedText = "&#128538;"
    End Sub

    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        RichTextBox3.SelectedText = "&#128539;"
    End Sub

    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        RichTextBox3.SelectedText = "&#128540;"
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        RichTextBox3.SelectedText = "&#128541;"
    End Sub

    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        RichTextBox3.SelectedText = "&#128542;"
    End Sub

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        RichTextBox3.SelectedText = "&#128543;"
    End Sub

    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        RichTextBox3.SelectedText = "&#128544;"
    End Sub

    Private Sub PictureBox34_Click(sender As Object, e As EventArgs) Handles PictureBox34.Click
        RichTextBox3.SelectedText = "&#128545;"
    End Sub

    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        RichTextBox3.SelectedText = "&#128546;"
    End Sub

    Private Sub PictureBox36_Click(sender As Object, e As EventArgs) Handles PictureBox36.Click
        RichTextBox3.SelectedText = "&#128547;"
    End Sub

    Private Sub PictureBox37_Click(sender As Object, e As EventArgs) Handles PictureBox37.Click
        RichTextBox3.SelectedText = "&#128548;"
    End Sub

    ''' <summary>
    ''' Last of the series: 128511 + 38 = 128549.
    ''' </summary>
    Private Sub PictureBox38_Click(sender As Object, e As EventArgs) Handles PictureBox38.Click
        RichTextBox3.SelectedText = "&#128549;"
    End Sub
End Class
