Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning SelectedText replaces the current selection, or inserts at the caret when nothing
    ''' is selected. Either way the caret ends up just past the inserted text. In an empty box the
    ''' text goes in at position 0. Two clicks in a row give "&amp;#128550;&amp;#128550;" with
    ''' nothing between them. Nothing here checks where the caret is. If it sits inside a tag, an
    ''' attribute value or another reference, the text lands there and can break that markup.
    ''' </summary>
    Private Sub PictureBox39_Click(sender As Object, e As EventArgs) Handles PictureBox39.Click
        ' A PictureBox cannot take focus, and a RichTextBox keeps its selection when it loses
        ' focus anyway. HideSelection only hides the highlight. So the selection made before the
        ' click is the one that gets replaced.
        RichTextBox3.SelectedText = "&#128550;"
    End Sub

    ''' <summary>
    ''' The number after "&amp;#" is read as decimal because no "x" follows the "#". A value taken
    ''' from a hexadecimal chart must be converted first, or written with "&amp;#x" instead. The
    ''' closing semicolon ends the reference. Without it, a digit typed right after the insert would
    ''' run into the number. For example, "&amp;#128551" followed by "1" becomes "&amp;#1285511",
    ''' which is past 1114111, the highest Unicode code point.
    ''' </summary>
    Private Sub PictureBox40_Click(sender As Object, e As EventArgs) Handles PictureBox40.Click
        ' The string is a fixed literal, so each click inserts the same 9 characters: "&", "#",
        ' six digits and ";". Replacing a 3-character selection with it grows the text by 6; with
        ' nothing selected the text grows by 9.
        RichTextBox3.SelectedText = "&#128551;"
    End Sub

    ''' <summary>
    ''' Every code from here to PictureBox107 is above 65535. Inserted as the character itself, each
    ''' would take two .NET Char values (a surrogate pair). As a reference it is nine plain ASCII
    ''' characters. The text therefore never depends on how the editor or the saved file handles
    ''' non-ASCII characters.
    ''' </summary>
    Private Sub PictureBox41_Click(sender As Object, e As EventArgs) Handles PictureBox41.Click
        ' 128552 in hexadecimal is 1F628, so "&#x1F628;" names the same code point. The two
        ' spellings differ only in the characters after "#".
        RichTextBox3.SelectedText = "&#128552;"
    End Sub

    ''' <summary>
    ''' This method runs because of its Handles clause, not because of its name. When a picture is
    ''' renamed or copied, the control named in Handles must be kept in step. Otherwise a click runs
    ''' another picture's insert, or none at all.
    ''' </summary>
    Private Sub PictureBox42_Click(sender As Object, e As EventArgs) Handles PictureBox42.Click
        ' Inside the quotes, VB reads "&" and "#" as plain characters. "&" concatenates only
        ' outside a string, and "#" starts a date literal only outside one, so the literal needs
        ' no escaping.
        RichTextBox3.SelectedText = "&#128553;"
    End Sub

    ''' <summary>
    ''' The parameters sender and e are never read, so nothing about the click itself changes the
    ''' result. The only input is RichTextBox3's current selection.
    ''' </summary>
    Private Sub PictureBox43_Click(sender As Object, e As EventArgs) Handles PictureBox43.Click
        ' Worked example: the box holds "ab" with the caret at 1 and nothing selected. After this
        ' line the text is "a&#128554;b", 11 characters long, and the caret sits at 10, between
        ' ";" and "b".
        RichTextBox3.SelectedText = "&#128554;"
    End Sub

    ''' <summary>
    ''' Handles compiles only while PictureBox44 is a WithEvents field of Form1. If that field is
    ''' removed, this clause stops compiling, so a stale handler shows up at build time rather than
    ''' at run time.
    ''' </summary>
    Private Sub PictureBox44_Click(sender As Object, e As EventArgs) Handles PictureBox44.Click
        ' Text boxes do not treat "&" as a mnemonic prefix, so the ampersand goes into
        ' RichTextBox3 as typed. The box itself shows the whole reference, digits included, not
        ' the picture.
        RichTextBox3.SelectedText = "&#128555;"
    End Sub

    ''' <summary>
    ''' PictureBox46 inserts the value that follows PictureBox44's. The box number therefore does
    ''' not predict the code, and the pairing of picture and code exists only in these literals.
    ''' </summary>
    Private Sub PictureBox46_Click(sender As Object, e As EventArgs) Handles PictureBox46.Click
        ' Replacing a selection: with "hello" in the box, SelectionStart 1 and SelectionLength 3
        ' (covering "ell"), the result is "h&#128556;o", 11 characters, with the caret at 10.
        RichTextBox3.SelectedText = "&#128556;"
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click on the UI thread, one message at a time. Each assignment
    ''' therefore finishes before the next click's handler starts, and two inserts cannot
    ''' interleave.
    ''' </summary>
    Private Sub PictureBox47_Click(sender As Object, e As EventArgs) Handles PictureBox47.Click
        RichTextBox3.SelectedText = "&#128557;"
    End Sub

    Private Sub PictureBox48_Click(sender As Object, e As EventArgs) Handles PictureBox48.Click
        ' The assignment changes the text, so RichTextBox3 raises TextChanged, and any handler
        ' attached to that event runs before this method returns.
        RichTextBox3.SelectedText = "&#128558;"
    End Sub

    ''' <summary>
    ''' The same literal is never checked against its neighbours or merged with them. Three clicks
    ''' here add 27 characters, three complete references in a row.
    ''' </summary>
    Private Sub PictureBox49_Click(sender As Object, e As EventArgs) Handles PictureBox49.Click
        RichTextBox3.SelectedText = "&#128559;"
    End Sub

    Private Sub PictureBox50_Click(sender As Object, e As EventArgs) Handles PictureBox50.Click
        RichTextBox3.SelectedText = "&#128560;"
    End Sub

    Private Sub PictureBox51_Click(sender As Object, e As EventArgs) Handles PictureBox51.Click
        ' Inserted as the character itself, 128561 would have to be split into two Char values.
        ' 128561 - 65536 = 63025. 63025 \ 1024 = 61 and 63025 Mod 1024 = 561, so the pair would be
        ' 55296 + 61 = 55357 and 56320 + 561 = 56881. The reference spares the code that
        ' arithmetic.
        RichTextBox3.SelectedText = "&#128561;"
    End Sub

    Private Sub PictureBox52_Click(sender As Object, e As EventArgs) Handles PictureBox52.Click
        ' Every value from 128550 to 128567 in this first run has six digits, so each of these
        ' inserts is exactly 9 characters long.
        RichTextBox3.SelectedText = "&#128562;"
    End Sub

    Private Sub PictureBox53_Click(sender As Object, e As EventArgs) Handles PictureBox53.Click
        RichTextBox3.SelectedText = "&#128563;"
    End Sub

    Private Sub PictureBox54_Click(sender As Object, e As EventArgs) Handles PictureBox54.Click
        ' Only the selected characters are replaced, even when the selection cuts through an
        ' earlier reference. Select just the ";" of "&#128550;", click this picture, and the text
        ' becomes "&#128550&#128564;", with the first reference left unterminated.
        RichTextBox3.SelectedText = "&#128564;"
    End Sub

    Private Sub PictureBox55_Click(sender As Object, e As EventArgs) Handles PictureBox55.Click
        ' With the whole text selected, for example after Ctrl+A, a click replaces everything. The
        ' box is left holding only "&#128565;", 9 characters, with the caret at the end.
        RichTextBox3.SelectedText = "&#128565;"
    End Sub

    Private Sub PictureBox56_Click(sender As Object, e As EventArgs) Handles PictureBox56.Click
        RichTextBox3.SelectedText = "&#128566;"
    End Sub

    Private Sub PictureBox57_Click(sender As Object, e As EventArgs) Handles PictureBox57.Click
        ' 128567 is the last of eighteen consecutive values that begin with PictureBox39's 128550.
        ' Each handler from PictureBox39 to PictureBox57 inserts one of them.
        RichTextBox3.SelectedText = "&#128567;"
    End Sub

    ''' <summary>
    ''' Values jump from 128567 to 128577 here. The codes follow the pictures, not a count. A new
    ''' handler cannot work out its code from its neighbour's.
    ''' </summary>
    Private Sub PictureBox58_Click(sender As Object, e As EventArgs) Handles PictureBox58.Click
        RichTextBox3.SelectedText = "&#128577;"
    End Sub

    Private Sub PictureBox59_Click(sender As Object, e As EventArgs) Handles PictureBox59.Click
        RichTextBox3.SelectedText = "&#128578;"
    End Sub

    Private Sub PictureBox60_Click(sender As Object, e As EventArgs) Handles PictureBox60.Click
        ' Values 128577 to 128580 go to PictureBox58 to PictureBox61 in order, one step apart,
        ' before the jump to 129xxx values.
        RichTextBox3.SelectedText = "&#128579;"
    End Sub

    Private Sub PictureBox61_Click(sender As Object, e As EventArgs) Handles PictureBox61.Click
        RichTextBox3.SelectedText = "&#128580;"
    End Sub

    ''' <summary>
    ''' From here the codes start with 129. Whether they show as pictures depends on the fonts of
    ''' whatever renders the page. The reference itself stays the same text either way.
    ''' </summary>
    Private Sub PictureBox62_Click(sender As Object, e As EventArgs) Handles PictureBox62.Click
        RichTextBox3.SelectedText = "&#129296;"
    End Sub

    Private Sub PictureBox63_Click(sender As Object, e As EventArgs) Handles PictureBox63.Click
        RichTextBox3.SelectedText = "&#129297;"
    End Sub

    Private Sub PictureBox64_Click(sender As Object, e As EventArgs) Handles PictureBox64.Click
        RichTextBox3.SelectedText = "&#129298;"
    End Sub

    Private Sub PictureBox65_Click(sender As Object, e As EventArgs) Handles PictureBox65.Click
        RichTextBox3.SelectedText = "&#129299;"
    End Sub

    Private Sub PictureBox66_Click(sender As Object, e As EventArgs) Handles PictureBox66.Click
        RichTextBox3.SelectedText = "&#129300;"
    End Sub

    Private Sub PictureBox67_Click(sender As Object, e As EventArgs) Handles PictureBox67.Click
        RichTextBox3.SelectedText = "&#129301;"
    End Sub

    ''' <summary>
    ''' The values skipped between PictureBox67's 129301 and this 129312 are inserted elsewhere:
    ''' 129302 by PictureBox162, 129303 by PictureBox84, and 129304 to 129311 by PictureBox130 to
    ''' PictureBox137.
    ''' </summary>
    Private Sub PictureBox68_Click(sender As Object, e As EventArgs) Handles PictureBox68.Click
        RichTextBox3.SelectedText = "&#129312;"
    End Sub

    Private Sub PictureBox69_Click(sender As Object, e As EventArgs) Handles PictureBox69.Click
        RichTextBox3.SelectedText = "&#129313;"
    End Sub

    Private Sub PictureBox70_Click(sender As Object, e As EventArgs) Handles PictureBox70.Click
        RichTextBox3.SelectedText = "&#129314;"
    End Sub

    Private Sub PictureBox71_Click(sender As Object, e As EventArgs) Handles PictureBox71.Click
        RichTextBox3.SelectedText = "&#129315;"
    End Sub

    Private Sub PictureBox72_Click(sender As Object, e As EventArgs) Handles PictureBox72.Click
        ' A selection that crosses a line break is replaced together with the break. With "a", a
        ' newline and "b" all selected, the box ends up holding only this reference on a single
        ' line.
        RichTextBox3.SelectedText = "&#129316;"
    End Sub

    Private Sub PictureBox73_Click(sender As Object, e As EventArgs) Handles PictureBox73.Click
        RichTextBox3.SelectedText = "&#129317;"
    End Sub

    Private Sub PictureBox74_Click(sender As Object, e As EventArgs) Handles PictureBox74.Click
        ' 129319 is two above PictureBox73's 129317. No handler in this file inserts 129318.
        RichTextBox3.SelectedText = "&#129319;"
    End Sub

    Private Sub PictureBox75_Click(sender As Object, e As EventArgs) Handles PictureBox75.Click
        RichTextBox3.SelectedText = "&#129320;"
    End Sub

    Private Sub PictureBox76_Click(sender As Object, e As EventArgs) Handles PictureBox76.Click
        RichTextBox3.SelectedText = "&#129321;"
    End Sub

    Private Sub PictureBox77_Click(sender As Object, e As EventArgs) Handles PictureBox77.Click
        RichTextBox3.SelectedText = "&#129322;"
    End Sub

    Private Sub PictureBox78_Click(sender As Object, e As EventArgs) Handles PictureBox78.Click
        RichTextBox3.SelectedText = "&#129323;"
    End Sub

    Private Sub PictureBox79_Click(sender As Object, e As EventArgs) Handles PictureBox79.Click
        ' In an empty box the text becomes exactly "&#129324;". TextLength is then 9 and the caret
        ' sits at 9.
        RichTextBox3.SelectedText = "&#129324;"
    End Sub

    Private Sub PictureBox80_Click(sender As Object, e As EventArgs) Handles PictureBox80.Click
        RichTextBox3.SelectedText = "&#129325;"
    End Sub

    Private Sub PictureBox81_Click(sender As Object, e As EventArgs) Handles PictureBox81.Click
        RichTextBox3.SelectedText = "&#129326;"
    End Sub

    Private Sub PictureBox82_Click(sender As Object, e As EventArgs) Handles PictureBox82.Click
        ' PictureBox74 to PictureBox82 insert 129319 to 129327, nine consecutive values for nine
        ' handlers.
        RichTextBox3.SelectedText = "&#129327;"
    End Sub

    ''' <summary>
    ''' 129488 breaks the run that ended at 129327, and the next handler drops back to 129303. The
    ''' values are not sorted. To find the code a given picture inserts, search this file for the
    ''' control name, not for a number.
    ''' </summary>
    Private Sub PictureBox83_Click(sender As Object, e As EventArgs) Handles PictureBox83.Click
        RichTextBox3.SelectedText = "&#129488;"
    End Sub

    Private Sub PictureBox84_Click(sender As Object, e As EventArgs) Handles PictureBox84.Click
        ' Like every handler here, this one writes a single literal. Searching the file for
        ' "129303" finds PictureBox84 and no other control.
        RichTextBox3.SelectedText = "&#129303;"
    End Sub

    ''' <summary>
    ''' Codes now fall back into the 128xxx range. Position in this file carries no meaning for the
    ''' palette, because each method is tied to its picture only through Handles.
    ''' </summary>
    Private Sub PictureBox85_Click(sender As Object, e As EventArgs) Handles PictureBox85.Click
        RichTextBox3.SelectedText = "&#128124;"
    End Sub

    Private Sub PictureBox86_Click(sender As Object, e As EventArgs) Handles PictureBox86.Click
        RichTextBox3.SelectedText = "&#128127;"
    End Sub

    Private Sub PictureBox87_Click(sender As Object, e As EventArgs) Handles PictureBox87.Click
        ' PictureBox87 to PictureBox95 insert 128568 to 128576, the nine values passed over
        ' between PictureBox57's 128567 and PictureBox58's 128577.
        RichTextBox3.SelectedText = "&#128568;"
    End Sub

    Private Sub PictureBox88_Click(sender As Object, e As EventArgs) Handles PictureBox88.Click
        RichTextBox3.SelectedText = "&#128569;"
    End Sub

    Private Sub PictureBox89_Click(sender As Object, e As EventArgs) Handles PictureBox89.Click
        RichTextBox3.SelectedText = "&#128570;"
    End Sub

    Private Sub PictureBox90_Click(sender As Object, e As EventArgs) Handles PictureBox90.Click
        ' The literal is plain text and carries no formatting of its own. Whatever character
        ' formatting RichTextBox3 applies at the insertion point is what the reference gets.
        RichTextBox3.SelectedText = "&#128571;"
    End Sub

    Private Sub PictureBox91_Click(sender As Object, e As EventArgs) Handles PictureBox91.Click
        RichTextBox3.SelectedText = "&#128572;"
    End Sub

    Private Sub PictureBox92_Click(sender As Object, e As EventArgs) Handles PictureBox92.Click
        RichTextBox3.SelectedText = "&#128573;"
    End Sub

    Private Sub PictureBox93_Click(sender As Object, e As EventArgs) Handles PictureBox93.Click
        RichTextBox3.SelectedText = "&#128574;"
    End Sub

    Private Sub PictureBox94_Click(sender As Object, e As EventArgs) Handles PictureBox94.Click
        RichTextBox3.SelectedText = "&#128575;"
    End Sub

    Private Sub PictureBox95_Click(sender As Object, e As EventArgs) Handles PictureBox95.Click
        RichTextBox3.SelectedText = "&#128576;"
    End Sub

    Private Sub PictureBox96_Click(sender As Object, e As EventArgs) Handles PictureBox96.Click
        RichTextBox3.SelectedText = "&#128121;"
    End Sub

    Private Sub PictureBox97_Click(sender As Object, e As EventArgs) Handles PictureBox97.Click
        RichTextBox3.SelectedText = "&#128122;"
    End Sub

    Private Sub PictureBox98_Click(sender As Object, e As EventArgs) Handles PictureBox98.Click
        ' PictureBox98, PictureBox99 and PictureBox101 to PictureBox103 insert 129489 to 129493 in
        ' order, with PictureBox100's 128120 between them. The break exists only in the literals,
        ' because each method stands alone.
        RichTextBox3.SelectedText = "&#129489;"
    End Sub

    Private Sub PictureBox99_Click(sender As Object, e As EventArgs) Handles PictureBox99.Click
        RichTextBox3.SelectedText = "&#129490;"
    End Sub

    Private Sub PictureBox100_Click(sender As Object, e As EventArgs) Handles PictureBox100.Click
        RichTextBox3.SelectedText = "&#128120;"
    End Sub

    Private Sub PictureBox101_Click(sender As Object, e As EventArgs) Handles PictureBox101.Click
        RichTextBox3.SelectedText = "&#129491;"
    End Sub

    Private Sub PictureBox102_Click(sender As Object, e As EventArgs) Handles PictureBox102.Click
        RichTextBox3.SelectedText = "&#129492;"
    End Sub

    Private Sub PictureBox103_Click(sender As Object, e As EventArgs) Handles PictureBox103.Click
        RichTextBox3.SelectedText = "&#129493;"
    End Sub

    Private Sub PictureBox104_Click(sender As Object, e As EventArgs) Handles PictureBox104.Click
        RichTextBox3.SelectedText = "&#128128;"
    End Sub

    Private Sub PictureBox105_Click(sender As Object, e As EventArgs) Handles PictureBox105.Click
        RichTextBox3.SelectedText = "&#128125;"
    End Sub

    Private Sub PictureBox106_Click(sender As Object, e As EventArgs) Handles PictureBox106.Click
        ' PictureBox106 and PictureBox107 run downward, 128065 then 128064. Both are still
        ' six-digit, 9-character inserts.
        RichTextBox3.SelectedText = "&#128065;"
    End Sub

    Private Sub PictureBox107_Click(sender As Object, e As EventArgs) Handles PictureBox107.Click
        RichTextBox3.SelectedText = "&#128064;"
    End Sub

    ''' <summary>
    ''' PictureBox162 sits among the handlers for 85 to 107 even though its number belongs further
    ''' on. Moving a method within the file does not change which picture runs it.
    ''' </summary>
    Private Sub PictureBox162_Click(sender As Object, e As EventArgs) Handles PictureBox162.Click
        ' 129302 sits numerically right after PictureBox67's 129301, though it is inserted from
        ' this handler.
        RichTextBox3.SelectedText = "&#129302;"
    End Sub

    ''' <summary>
    ''' PictureBox547 to PictureBox552 are numbered far above their neighbours. The number only
    ''' names the control. Nothing in this code links it to the code the control inserts.
    ''' </summary>
    Private Sub PictureBox547_Click(sender As Object, e As EventArgs) Handles PictureBox547.Click
        RichTextBox3.SelectedText = "&#128047;"
    End Sub

    Private Sub PictureBox548_Click(sender As Object, e As EventArgs) Handles PictureBox548.Click
        ' 128047 and 128049 differ by two. No handler in this file inserts 128048.
        RichTextBox3.SelectedText = "&#128049;"
    End Sub

    Private Sub PictureBox549_Click(sender As Object, e As EventArgs) Handles PictureBox549.Click
        ' PictureBox549 to PictureBox552 insert four consecutive values, 128102 to 128105, one
        ' each.
        RichTextBox3.SelectedText = "&#128102;"
    End Sub

    Private Sub PictureBox550_Click(sender As Object, e As EventArgs) Handles PictureBox550.Click
        RichTextBox3.SelectedText = "&#128103;"
    End Sub

    Private Sub PictureBox551_Click(sender As Object, e As EventArgs) Handles PictureBox551.Click
        RichTextBox3.SelectedText = "&#128104;"
    End Sub

    Private Sub PictureBox552_Click(sender As Object, e As EventArgs) Handles PictureBox552.Click
        RichTextBox3.SelectedText = "&#128105;"
    End Sub

    ''' <summary>
    ''' Codes from here to PictureBox111 are four digits, all below 65535. The character itself
    ''' would fit in one Char. They still go in as references, so every handler inserts ASCII only.
    ''' </summary>
    Private Sub PictureBox108_Click(sender As Object, e As EventArgs) Handles PictureBox108.Click
        ' 9994 in hexadecimal is 270A. As "&#x270A;" it would take 8 characters, one more than
        ' this 7-character decimal form.
        RichTextBox3.SelectedText = "&#9994;"
    End Sub

    Private Sub PictureBox109_Click(sender As Object, e As EventArgs) Handles PictureBox109.Click
        RichTextBox3.SelectedText = "&#9995;"
    End Sub

    Private Sub PictureBox110_Click(sender As Object, e As EventArgs) Handles PictureBox110.Click
        RichTextBox3.SelectedText = "&#9996;"
    End Sub

    Private Sub PictureBox111_Click(sender As Object, e As EventArgs) Handles PictureBox111.Click
        ' PictureBox108 to PictureBox111 insert 9994 to 9997, each 7 characters. PictureBox112
        ' jumps to six digits and 9 characters, so the insert length changes between neighbouring
        ' pictures.
        RichTextBox3.SelectedText = "&#9997;"
    End Sub

    Private Sub PictureBox112_Click(sender As Object, e As EventArgs) Handles PictureBox112.Click
        ' 128070 to 128080 go to PictureBox112 to PictureBox122 in order: eleven values for eleven
        ' handlers.
        RichTextBox3.SelectedText = "&#128070;"
    End Sub

    Private Sub PictureBox113_Click(sender As Object, e As EventArgs) Handles PictureBox113.Click
        RichTextBox3.SelectedText = "&#128071;"
    End Sub

    Private Sub PictureBox114_Click(sender As Object, e As EventArgs) Handles PictureBox114.Click
        RichTextBox3.SelectedText = "&#128072;"
    End Sub

    Private Sub PictureBox115_Click(sender As Object, e As EventArgs) Handles PictureBox115.Click
        RichTextBox3.SelectedText = "&#128073;"
    End Sub

    Private Sub PictureBox116_Click(sender As Object, e As EventArgs) Handles PictureBox116.Click
        RichTextBox3.SelectedText = "&#128074;"
    End Sub

    Private Sub PictureBox117_Click(sender As Object, e As EventArgs) Handles PictureBox117.Click
        RichTextBox3.SelectedText = "&#128075;"
    End Sub

    Private Sub PictureBox118_Click(sender As Object, e As EventArgs) Handles PictureBox118.Click
        RichTextBox3.SelectedText = "&#128076;"
    End Sub

    Private Sub PictureBox119_Click(sender As Object, e As EventArgs) Handles PictureBox119.Click
        RichTextBox3.SelectedText = "&#128077;"
    End Sub

    Private Sub PictureBox120_Click(sender As Object, e As EventArgs) Handles PictureBox120.Click
        RichTextBox3.SelectedText = "&#128078;"
    End Sub

    Private Sub PictureBox121_Click(sender As Object, e As EventArgs) Handles PictureBox121.Click
        RichTextBox3.SelectedText = "&#128079;"
    End Sub

    Private Sub PictureBox122_Click(sender As Object, e As EventArgs) Handles PictureBox122.Click
        RichTextBox3.SelectedText = "&#128080;"
    End Sub

    Private Sub PictureBox123_Click(sender As Object, e As EventArgs) Handles PictureBox123.Click
        RichTextBox3.SelectedText = "&#128133;"
    End Sub

    Private Sub PictureBox124_Click(sender As Object, e As EventArgs) Handles PictureBox124.Click
        RichTextBox3.SelectedText = "&#128170;"
    End Sub

    Private Sub PictureBox125_Click(sender As Object, e As EventArgs) Handles PictureBox125.Click
        RichTextBox3.SelectedText = "&#128400;"
    End Sub

    Private Sub PictureBox126_Click(sender As Object, e As EventArgs) Handles PictureBox126.Click
        RichTextBox3.SelectedText = "&#128405;"
    End Sub

    Private Sub PictureBox127_Click(sender As Object, e As EventArgs) Handles PictureBox127.Click
        RichTextBox3.SelectedText = "&#128406;"
    End Sub

    Private Sub PictureBox128_Click(sender As Object, e As EventArgs) Handles PictureBox128.Click
        ' From PictureBox112 to PictureBox140, each literal is larger than the one before, rising
        ' from 128070 to 129508. PictureBox278 below breaks that rise.
        RichTextBox3.SelectedText = "&#128588;"
    End Sub

    Private Sub PictureBox129_Click(sender As Object, e As EventArgs) Handles PictureBox129.Click
        RichTextBox3.SelectedText = "&#128591;"
    End Sub

    Private Sub PictureBox130_Click(sender As Object, e As EventArgs) Handles PictureBox130.Click
        ' PictureBox130 to PictureBox137 supply 129304 to 129311, eight consecutive values, and
        ' fill most of the space between PictureBox67's 129301 and PictureBox68's 129312.
        RichTextBox3.SelectedText = "&#129304;"
    End Sub

    Private Sub PictureBox131_Click(sender As Object, e As EventArgs) Handles PictureBox131.Click
        RichTextBox3.SelectedText = "&#129305;"
    End Sub

    Private Sub PictureBox132_Click(sender As Object, e As EventArgs) Handles PictureBox132.Click
        RichTextBox3.SelectedText = "&#129306;"
    End Sub

    Private Sub PictureBox133_Click(sender As Object, e As EventArgs) Handles PictureBox133.Click
        RichTextBox3.SelectedText = "&#129307;"
    End Sub

    Private Sub PictureBox134_Click(sender As Object, e As EventArgs) Handles PictureBox134.Click
        RichTextBox3.SelectedText = "&#129308;"
    End Sub

    Private Sub PictureBox135_Click(sender As Object, e As EventArgs) Handles PictureBox135.Click
        RichTextBox3.SelectedText = "&#129309;"
    End Sub

    Private Sub PictureBox136_Click(sender As Object, e As EventArgs) Handles PictureBox136.Click
        RichTextBox3.SelectedText = "&#129310;"
    End Sub

    Private Sub PictureBox137_Click(sender As Object, e As EventArgs) Handles PictureBox137.Click
        RichTextBox3.SelectedText = "&#129311;"
    End Sub

    Private Sub PictureBox138_Click(sender As Object, e As EventArgs) Handles PictureBox138.Click
        RichTextBox3.SelectedText = "&#129330;"
    End Sub

    Private Sub PictureBox139_Click(sender As Object, e As EventArgs) Handles PictureBox139.Click
        RichTextBox3.SelectedText = "&#129331;"
    End Sub

    Private Sub PictureBox140_Click(sender As Object, e As EventArgs) Handles PictureBox140.Click
        ' 129508 is the largest value in this file. The highest code point a reference may name is
        ' 1114111, so every literal here is within range.
        RichTextBox3.SelectedText = "&#129508;"
    End Sub

    ''' <summary>
    ''' PictureBox278 is placed with the 108 to 140 handlers but inserts 9757, a smaller value than
    ''' theirs. Only the Handles clause decides which picture runs this.
    ''' </summary>
    Private Sub PictureBox278_Click(sender As Object, e As EventArgs) Handles PictureBox278.Click
        ' 9757 has four digits, so this insert is 7 characters, two fewer than the 9 of
        ' PictureBox140's 129508.
        RichTextBox3.SelectedText = "&#9757;"
    End Sub

    ''' <summary>
    ''' The inserted length varies with the number: "&amp;#9757;" is 7 characters, "&amp;#10083;" is
    ''' 8 and "&amp;#128140;" is 9. Anything that measures or removes an insert must use the length
    ''' of the string actually inserted, not a fixed width.
    ''' </summary>
    Private Sub PictureBox141_Click(sender As Object, e As EventArgs) Handles PictureBox141.Click
        ' 10083 is five digits, so this insert is 8 characters. Its hexadecimal form, "&#x2763;",
        ' is also 8 characters.
        RichTextBox3.SelectedText = "&#10083;"
    End Sub

    Private Sub PictureBox142_Click(sender As Object, e As EventArgs) Handles PictureBox142.Click
        RichTextBox3.SelectedText = "&#10084;"
    End Sub

    Private Sub PictureBox143_Click(sender As Object, e As EventArgs) Handles PictureBox143.Click
        ' No literal in this file falls between 55296 and 57343, the surrogate range. A numeric
        ' reference to such a value does not name a character.
        RichTextBox3.SelectedText = "&#128140;"
    End Sub

    Private Sub PictureBox144_Click(sender As Object, e As EventArgs) Handles PictureBox144.Click
        RichTextBox3.SelectedText = "&#128143;"
    End Sub

    Private Sub PictureBox145_Click(sender As Object, e As EventArgs) Handles PictureBox145.Click
        ' PictureBox145 to PictureBox152 insert 128145 to 128152 in order. Here the last three
        ' digits of each code match the box number, which holds nowhere else in this file.
        RichTextBox3.SelectedText = "&#128145;"
    End Sub

    Private Sub PictureBox146_Click(sender As Object, e As EventArgs) Handles PictureBox146.Click
        RichTextBox3.SelectedText = "&#128146;"
    End Sub

    Private Sub PictureBox147_Click(sender As Object, e As EventArgs) Handles PictureBox147.Click
        RichTextBox3.SelectedText = "&#128147;"
    End Sub

    Private Sub PictureBox148_Click(sender As Object, e As EventArgs) Handles PictureBox148.Click
        RichTextBox3.SelectedText = "&#128148;"
    End Sub

    Private Sub PictureBox149_Click(sender As Object, e As EventArgs) Handles PictureBox149.Click
        RichTextBox3.SelectedText = "&#128149;"
    End Sub

    Private Sub PictureBox150_Click(sender As Object, e As EventArgs) Handles PictureBox150.Click
        RichTextBox3.SelectedText = "&#128150;"
    End Sub

    Private Sub PictureBox151_Click(sender As Object, e As EventArgs) Handles PictureBox151.Click
        RichTextBox3.SelectedText = "&#128151;"
    End Sub

    Private Sub PictureBox152_Click(sender As Object, e As EventArgs) Handles PictureBox152.Click
        RichTextBox3.SelectedText = "&#128152;"
    End Sub

    Private Sub PictureBox153_Click(sender As Object, e As EventArgs) Handles PictureBox153.Click
        ' 128420 breaks the 1281xx run between PictureBox152 and PictureBox155. The run resumes at
        ' 128153, one past PictureBox152's 128152.
        RichTextBox3.SelectedText = "&#128420;"
    End Sub

    Private Sub PictureBox154_Click(sender As Object, e As EventArgs) Handles PictureBox154.Click
        RichTextBox3.SelectedText = "&#129505;"
    End Sub

    Private Sub PictureBox155_Click(sender As Object, e As EventArgs) Handles PictureBox155.Click
        RichTextBox3.SelectedText = "&#128153;"
    End Sub

    Private Sub PictureBox156_Click(sender As Object, e As EventArgs) Handles PictureBox156.Click
        RichTextBox3.SelectedText = "&#128154;"
    End Sub

    Private Sub PictureBox157_Click(sender As Object, e As EventArgs) Handles PictureBox157.Click
        ' PictureBox155 to PictureBox161 insert 128153 to 128159. Together with PictureBox145 to
        ' PictureBox152, they cover every value from 128145 to 128159 with no repeats.
        RichTextBox3.SelectedText = "&#128155;"
    End Sub

    Private Sub PictureBox158_Click(sender As Object, e As EventArgs) Handles PictureBox158.Click
        RichTextBox3.SelectedText = "&#128156;"
    End Sub

    Private Sub PictureBox159_Click(sender As Object, e As EventArgs) Handles PictureBox159.Click
        RichTextBox3.SelectedText = "&#128157;"
    End Sub

    Private Sub PictureBox160_Click(sender As Object, e As EventArgs) Handles PictureBox160.Click
        RichTextBox3.SelectedText = "&#128158;"
    End Sub

    Private Sub PictureBox161_Click(sender As Object, e As EventArgs) Handles PictureBox161.Click
        RichTextBox3.SelectedText = "&#128159;"
    End Sub

    ''' <summary>
    ''' However long it is in the source, each reference is one code point on the rendered page. The
    ''' 7 characters of "&amp;#8986;" and the 9 of "&amp;#128640;" each become a single character.
    ''' </summary>
    Private Sub PictureBox163_Click(sender As Object, e As EventArgs) Handles PictureBox163.Click
        RichTextBox3.SelectedText = "&#8986;"
    End Sub

    Private Sub PictureBox164_Click(sender As Object, e As EventArgs) Handles PictureBox164.Click
        RichTextBox3.SelectedText = "&#9200;"
    End Sub

    Private Sub PictureBox165_Click(sender As Object, e As EventArgs) Handles PictureBox165.Click
        RichTextBox3.SelectedText = "&#9201;"
    End Sub

    Private Sub PictureBox166_Click(sender As Object, e As EventArgs) Handles PictureBox166.Click
        ' 9981 is 26FD in hexadecimal, so "&#x26FD;" in the string would name the same character
        ' with the same length, 8 characters... one more than this 7-character form.
        RichTextBox3.SelectedText = "&#9981;"
    End Sub

    Private Sub PictureBox167_Click(sender As Object, e As EventArgs) Handles PictureBox167.Click
        RichTextBox3.SelectedText = "&#9992;"
    End Sub

    ''' <summary>
    ''' Codes 127908 to 127918 sit below the 128xxx run that follows. Like the rest of the palette,
    ''' they keep the order of the pictures, not numeric order.
    ''' </summary>
    Private Sub PictureBox168_Click(sender As Object, e As EventArgs) Handles PictureBox168.Click
        ' From PictureBox163 through PictureBox276, each literal is larger than the previous
        ' handler's, rising from 8986 to 128761. Earlier handlers do not follow that pattern.
        RichTextBox3.SelectedText = "&#127908;"
    End Sub

    Private Sub PictureBox169_Click(sender As Object, e As EventArgs) Handles PictureBox169.Click
        RichTextBox3.SelectedText = "&#127909;"
    End Sub

    Private Sub PictureBox170_Click(sender As Object, e As EventArgs) Handles PictureBox170.Click
        RichTextBox3.SelectedText = "&#127910;"
    End Sub

    Private Sub PictureBox171_Click(sender As Object, e As EventArgs) Handles PictureBox171.Click
        RichTextBox3.SelectedText = "&#127911;"
    End Sub

    Private Sub PictureBox172_Click(sender As Object, e As EventArgs) Handles PictureBox172.Click
        RichTextBox3.SelectedText = "&#127916;"
    End Sub

    Private Sub PictureBox173_Click(sender As Object, e As EventArgs) Handles PictureBox173.Click
        RichTextBox3.SelectedText = "&#127918;"
    End Sub

    Private Sub PictureBox174_Click(sender As Object, e As EventArgs) Handles PictureBox174.Click
        RichTextBox3.SelectedText = "&#128161;"
    End Sub

    Private Sub PictureBox175_Click(sender As Object, e As EventArgs) Handles PictureBox175.Click
        RichTextBox3.SelectedText = "&#128187;"
    End Sub

    Private Sub PictureBox176_Click(sender As Object, e As EventArgs) Handles PictureBox176.Click
        RichTextBox3.SelectedText = "&#128189;"
    End Sub

    Private Sub PictureBox177_Click(sender As Object, e As EventArgs) Handles PictureBox177.Click
        RichTextBox3.SelectedText = "&#128190;"
    End Sub

    Private Sub PictureBox178_Click(sender As Object, e As EventArgs) Handles PictureBox178.Click
        RichTextBox3.SelectedText = "&#128191;"
    End Sub

    Private Sub PictureBox179_Click(sender As Object, e As EventArgs) Handles PictureBox179.Click
        RichTextBox3.SelectedText = "&#128192;"
    End Sub

    Private Sub PictureBox180_Click(sender As Object, e As EventArgs) Handles PictureBox180.Click
        ' PictureBox180 to PictureBox185 insert 128222 to 128227, six values in a row.
        RichTextBox3.SelectedText = "&#128222;"
    End Sub

    Private Sub PictureBox181_Click(sender As Object, e As EventArgs) Handles PictureBox181.Click
        RichTextBox3.SelectedText = "&#128223;"
    End Sub

    Private Sub PictureBox182_Click(sender As Object, e As EventArgs) Handles PictureBox182.Click
        RichTextBox3.SelectedText = "&#128224;"
    End Sub

    Private Sub PictureBox183_Click(sender As Object, e As EventArgs) Handles PictureBox183.Click
        RichTextBox3.SelectedText = "&#128225;"
    End Sub

    Private Sub PictureBox184_Click(sender As Object, e As EventArgs) Handles PictureBox184.Click
        RichTextBox3.SelectedText = "&#128226;"
    End Sub

    Private Sub PictureBox185_Click(sender As Object, e As EventArgs) Handles PictureBox185.Click
        RichTextBox3.SelectedText = "&#128227;"
    End Sub

    Private Sub PictureBox186_Click(sender As Object, e As EventArgs) Handles PictureBox186.Click
        ' PictureBox186 to PictureBox198 insert 128241 to 128253, thirteen consecutive values for
        ' thirteen handlers.
        RichTextBox3.SelectedText = "&#128241;"
    End Sub

    Private Sub PictureBox187_Click(sender As Object, e As EventArgs) Handles PictureBox187.Click
        RichTextBox3.SelectedText = "&#128242;"
    End Sub

    Private Sub PictureBox188_Click(sender As Object, e As EventArgs) Handles PictureBox188.Click
        RichTextBox3.SelectedText = "&#128243;"
    End Sub

    Private Sub PictureBox189_Click(sender As Object, e As EventArgs) Handles PictureBox189.Click
        RichTextBox3.SelectedText = "&#128244;"
    End Sub

    Private Sub PictureBox190_Click(sender As Object, e As EventArgs) Handles PictureBox190.Click
        RichTextBox3.SelectedText = "&#128245;"
    End Sub

    Private Sub PictureBox191_Click(sender As Object, e As EventArgs) Handles PictureBox191.Click
        RichTextBox3.SelectedText = "&#128246;"
    End Sub

    Private Sub PictureBox192_Click(sender As Object, e As EventArgs) Handles PictureBox192.Click
        RichTextBox3.SelectedText = "&#128247;"
    End Sub

    Private Sub PictureBox193_Click(sender As Object, e As EventArgs) Handles PictureBox193.Click
        RichTextBox3.SelectedText = "&#128248;"
    End Sub

    Private Sub PictureBox194_Click(sender As Object, e As EventArgs) Handles PictureBox194.Click
        RichTextBox3.SelectedText = "&#128249;"
    End Sub

    Private Sub PictureBox195_Click(sender As Object, e As EventArgs) Handles PictureBox195.Click
        RichTextBox3.SelectedText = "&#128250;"
    End Sub

    Private Sub PictureBox196_Click(sender As Object, e As EventArgs) Handles PictureBox196.Click
        RichTextBox3.SelectedText = "&#128251;"
    End Sub

    Private Sub PictureBox197_Click(sender As Object, e As EventArgs) Handles PictureBox197.Click
        RichTextBox3.SelectedText = "&#128252;"
    End Sub

    Private Sub PictureBox198_Click(sender As Object, e As EventArgs) Handles PictureBox198.Click
        RichTextBox3.SelectedText = "&#128253;"
    End Sub

    Private Sub PictureBox199_Click(sender As Object, e As EventArgs) Handles PictureBox199.Click
        ' PictureBox199 to PictureBox204 insert 128263 to 128268, one step apart.
        RichTextBox3.SelectedText = "&#128263;"
    End Sub

    Private Sub PictureBox200_Click(sender As Object, e As EventArgs) Handles PictureBox200.Click
        RichTextBox3.SelectedText = "&#128264;"
    End Sub

    Private Sub PictureBox201_Click(sender As Object, e As EventArgs) Handles PictureBox201.Click
        RichTextBox3.SelectedText = "&#128265;"
    End Sub

    Private Sub PictureBox202_Click(sender As Object, e As EventArgs) Handles PictureBox202.Click
        RichTextBox3.SelectedText = "&#128266;"
    End Sub

    Private Sub PictureBox203_Click(sender As Object, e As EventArgs) Handles PictureBox203.Click
        RichTextBox3.SelectedText = "&#128267;"
    End Sub

    Private Sub PictureBox204_Click(sender As Object, e As EventArgs) Handles PictureBox204.Click
        RichTextBox3.SelectedText = "&#128268;"
    End Sub

    Private Sub PictureBox205_Click(sender As Object, e As EventArgs) Handles PictureBox205.Click
        ' PictureBox205 to PictureBox208 insert 128294 to 128297, and PictureBox209 resumes at
        ' 128299. No handler here inserts 128298.
        RichTextBox3.SelectedText = "&#128294;"
    End Sub

    Private Sub PictureBox206_Click(sender As Object, e As EventArgs) Handles PictureBox206.Click
        RichTextBox3.SelectedText = "&#128295;"
    End Sub

    Private Sub PictureBox207_Click(sender As Object, e As EventArgs) Handles PictureBox207.Click
        RichTextBox3.SelectedText = "&#128296;"
    End Sub

    Private Sub PictureBox208_Click(sender As Object, e As EventArgs) Handles PictureBox208.Click
        RichTextBox3.SelectedText = "&#128297;"
    End Sub

    Private Sub PictureBox209_Click(sender As Object, e As EventArgs) Handles PictureBox209.Click
        RichTextBox3.SelectedText = "&#128299;"
    End Sub

    Private Sub PictureBox210_Click(sender As Object, e As EventArgs) Handles PictureBox210.Click
        RichTextBox3.SelectedText = "&#128300;"
    End Sub

    Private Sub PictureBox211_Click(sender As Object, e As EventArgs) Handles PictureBox211.Click
        RichTextBox3.SelectedText = "&#128301;"
    End Sub

    Private Sub PictureBox212_Click(sender As Object, e As EventArgs) Handles PictureBox212.Click
        RichTextBox3.SelectedText = "&#128368;"
    End Sub

    Private Sub PictureBox213_Click(sender As Object, e As EventArgs) Handles PictureBox213.Click
        RichTextBox3.SelectedText = "&#128377;"
    End Sub

    Private Sub PictureBox214_Click(sender As Object, e As EventArgs) Handles PictureBox214.Click
        ' 128421 is one above PictureBox153's 128420, although the two handlers are far apart in
        ' the file.
        RichTextBox3.SelectedText = "&#128421;"
    End Sub

    Private Sub PictureBox215_Click(sender As Object, e As EventArgs) Handles PictureBox215.Click
        RichTextBox3.SelectedText = "&#128424;"
    End Sub

    Private Sub PictureBox216_Click(sender As Object, e As EventArgs) Handles PictureBox216.Click
        RichTextBox3.SelectedText = "&#128433;"
    End Sub

    Private Sub PictureBox217_Click(sender As Object, e As EventArgs) Handles PictureBox217.Click
        RichTextBox3.SelectedText = "&#128434;"
    End Sub

    ''' <summary>
    ''' This run is not contiguous. 128655 is skipped before PictureBox233, and later 128670, 128675
    ''' and 128679 are skipped too. A code is not its predecessor's plus one, so each new entry
    ''' needs its own literal.
    ''' </summary>
    Private Sub PictureBox218_Click(sender As Object, e As EventArgs) Handles PictureBox218.Click
        ' 128640 has six digits, so the reference is 9 characters. Ten clicks here add 90
        ' characters to the box but only ten code points to the rendered page.
        RichTextBox3.SelectedText = "&#128640;"
    End Sub

    Private Sub PictureBox219_Click(sender As Object, e As EventArgs) Handles PictureBox219.Click
        RichTextBox3.SelectedText = "&#128641;"
    End Sub

    Private Sub PictureBox220_Click(sender As Object, e As EventArgs) Handles PictureBox220.Click
        RichTextBox3.SelectedText = "&#128642;"
    End Sub

    Private Sub PictureBox221_Click(sender As Object, e As EventArgs) Handles PictureBox221.Click
        RichTextBox3.SelectedText = "&#128643;"
    End Sub

    Private Sub PictureBox222_Click(sender As Object, e As EventArgs) Handles PictureBox222.Click
        ' Fifteen handlers, PictureBox218 to PictureBox232, insert 128640 to 128654 in order.
        RichTextBox3.SelectedText = "&#128644;"
    End Sub

    Private Sub PictureBox223_Click(sender As Object, e As EventArgs) Handles PictureBox223.Click
        RichTextBox3.SelectedText = "&#128645;"
    End Sub

    Private Sub PictureBox224_Click(sender As Object, e As EventArgs) Handles PictureBox224.Click
        RichTextBox3.SelectedText = "&#128646;"
    End Sub

    Private Sub PictureBox225_Click(sender As Object, e As EventArgs) Handles PictureBox225.Click
        RichTextBox3.SelectedText = "&#128647;"
    End Sub

    Private Sub PictureBox226_Click(sender As Object, e As EventArgs) Handles PictureBox226.Click
        RichTextBox3.SelectedText = "&#128648;"
    End Sub

    Private Sub PictureBox227_Click(sender As Object, e As EventArgs) Handles PictureBox227.Click
        RichTextBox3.SelectedText = "&#128649;"
    End Sub

    Private Sub PictureBox228_Click(sender As Object, e As EventArgs) Handles PictureBox228.Click
        RichTextBox3.SelectedText = "&#128650;"
    End Sub

    Private Sub PictureBox229_Click(sender As Object, e As EventArgs) Handles PictureBox229.Click
        RichTextBox3.SelectedText = "&#128651;"
    End Sub

    Private Sub PictureBox230_Click(sender As Object, e As EventArgs) Handles PictureBox230.Click
        RichTextBox3.SelectedText = "&#128652;"
    End Sub

    Private Sub PictureBox231_Click(sender As Object, e As EventArgs) Handles PictureBox231.Click
        RichTextBox3.SelectedText = "&#128653;"
    End Sub

    Private Sub PictureBox232_Click(sender As Object, e As EventArgs) Handles PictureBox232.Click
        RichTextBox3.SelectedText = "&#128654;"
    End Sub

    ''' <summary>
    ''' Only the string inside the quotes differs from one handler to the next. A mistyped digit
    ''' still produces a well-formed reference, just for another character, so a wrong code shows up
    ''' only when the rendered page is checked.
    ''' </summary>
    Private Sub PictureBox233_Click(sender As Object, e As EventArgs) Handles PictureBox233.Click
        ' Changing one digit here, for example 128656 to 128756, still gives a valid reference. It
        ' would then repeat the value PictureBox271 inserts, and nothing in this code detects the
        ' repeat.
        RichTextBox3.SelectedText = "&#128656;"
    End Sub

    Private Sub PictureBox234_Click(sender As Object, e As EventArgs) Handles PictureBox234.Click
        RichTextBox3.SelectedText = "&#128657;"
    End Sub

    Private Sub PictureBox235_Click(sender As Object, e As EventArgs) Handles PictureBox235.Click
        RichTextBox3.SelectedText = "&#128658;"
    End Sub

    Private Sub PictureBox236_Click(sender As Object, e As EventArgs) Handles PictureBox236.Click
        RichTextBox3.SelectedText = "&#128659;"
    End Sub

    Private Sub PictureBox237_Click(sender As Object, e As EventArgs) Handles PictureBox237.Click
        RichTextBox3.SelectedText = "&#128660;"
    End Sub

    Private Sub PictureBox238_Click(sender As Object, e As EventArgs) Handles PictureBox238.Click
        RichTextBox3.SelectedText = "&#128661;"
    End Sub

    Private Sub PictureBox239_Click(sender As Object, e As EventArgs) Handles PictureBox239.Click
        RichTextBox3.SelectedText = "&#128662;"
    End Sub

    Private Sub PictureBox240_Click(sender As Object, e As EventArgs) Handles PictureBox240.Click
        RichTextBox3.SelectedText = "&#128663;"
    End Sub

    Private Sub PictureBox241_Click(sender As Object, e As EventArgs) Handles PictureBox241.Click
        RichTextBox3.SelectedText = "&#128664;"
    End Sub

    Private Sub PictureBox242_Click(sender As Object, e As EventArgs) Handles PictureBox242.Click
        RichTextBox3.SelectedText = "&#128665;"
    End Sub

    Private Sub PictureBox243_Click(sender As Object, e As EventArgs) Handles PictureBox243.Click
        RichTextBox3.SelectedText = "&#128666;"
    End Sub

    Private Sub PictureBox244_Click(sender As Object, e As EventArgs) Handles PictureBox244.Click
        ' PictureBox233 to PictureBox246 insert 128656 to 128669, fourteen consecutive values.
        RichTextBox3.SelectedText = "&#128667;"
    End Sub

    Private Sub PictureBox245_Click(sender As Object, e As EventArgs) Handles PictureBox245.Click
        RichTextBox3.SelectedText = "&#128668;"
    End Sub

    Private Sub PictureBox246_Click(sender As Object, e As EventArgs) Handles PictureBox246.Click
        RichTextBox3.SelectedText = "&#128669;"
    End Sub

    Private Sub PictureBox247_Click(sender As Object, e As EventArgs) Handles PictureBox247.Click
        RichTextBox3.SelectedText = "&#128671;"
    End Sub

    Private Sub PictureBox248_Click(sender As Object, e As EventArgs) Handles PictureBox248.Click
        RichTextBox3.SelectedText = "&#128672;"
    End Sub

    Private Sub PictureBox249_Click(sender As Object, e As EventArgs) Handles PictureBox249.Click
        RichTextBox3.SelectedText = "&#128673;"
    End Sub

    Private Sub PictureBox250_Click(sender As Object, e As EventArgs) Handles PictureBox250.Click
        RichTextBox3.SelectedText = "&#128674;"
    End Sub

    Private Sub PictureBox251_Click(sender As Object, e As EventArgs) Handles PictureBox251.Click
        ' PictureBox251 to PictureBox253 insert 128676 to 128678. PictureBox254 then inserts
        ' 128680.
        RichTextBox3.SelectedText = "&#128676;"
    End Sub

    Private Sub PictureBox252_Click(sender As Object, e As EventArgs) Handles PictureBox252.Click
        RichTextBox3.SelectedText = "&#128677;"
    End Sub

    Private Sub PictureBox253_Click(sender As Object, e As EventArgs) Handles PictureBox253.Click
        RichTextBox3.SelectedText = "&#128678;"
    End Sub

    Private Sub PictureBox254_Click(sender As Object, e As EventArgs) Handles PictureBox254.Click
        RichTextBox3.SelectedText = "&#128680;"
    End Sub

    ''' <summary>
    ''' The reference must stay whole. Deleting only its semicolon or its "&amp;" in the box
    ''' afterwards leaves text that the rendered page shows as plain digits and symbols instead of a
    ''' picture.
    ''' </summary>
    Private Sub PictureBox255_Click(sender As Object, e As EventArgs) Handles PictureBox255.Click
        RichTextBox3.SelectedText = "&#128690;"
    End Sub

    Private Sub PictureBox256_Click(sender As Object, e As EventArgs) Handles PictureBox256.Click
        ' 128690 to 128692 sit ten or more above PictureBox254's 128680. The values keep rising
        ' even where they do not step by one.
        RichTextBox3.SelectedText = "&#128691;"
    End Sub

    Private Sub PictureBox257_Click(sender As Object, e As EventArgs) Handles PictureBox257.Click
        RichTextBox3.SelectedText = "&#128692;"
    End Sub

    Private Sub PictureBox258_Click(sender As Object, e As EventArgs) Handles PictureBox258.Click
        RichTextBox3.SelectedText = "&#128701;"
    End Sub

    Private Sub PictureBox259_Click(sender As Object, e As EventArgs) Handles PictureBox259.Click
        RichTextBox3.SelectedText = "&#128703;"
    End Sub

    Private Sub PictureBox260_Click(sender As Object, e As EventArgs) Handles PictureBox260.Click
        RichTextBox3.SelectedText = "&#128704;"
    End Sub

    Private Sub PictureBox261_Click(sender As Object, e As EventArgs) Handles PictureBox261.Click
        RichTextBox3.SelectedText = "&#128705;"
    End Sub

    Private Sub PictureBox262_Click(sender As Object, e As EventArgs) Handles PictureBox262.Click
        ' 128722 is 17 above PictureBox261's 128705.
        RichTextBox3.SelectedText = "&#128722;"
    End Sub

    Private Sub PictureBox263_Click(sender As Object, e As EventArgs) Handles PictureBox263.Click
        RichTextBox3.SelectedText = "&#128736;"
    End Sub

    Private Sub PictureBox264_Click(sender As Object, e As EventArgs) Handles PictureBox264.Click
        RichTextBox3.SelectedText = "&#128738;"
    End Sub

    Private Sub PictureBox265_Click(sender As Object, e As EventArgs) Handles PictureBox265.Click
        RichTextBox3.SelectedText = "&#128741;"
    End Sub

    Private Sub PictureBox266_Click(sender As Object, e As EventArgs) Handles PictureBox266.Click
        RichTextBox3.SelectedText = "&#128745;"
    End Sub

    Private Sub PictureBox267_Click(sender As Object, e As EventArgs) Handles PictureBox267.Click
        RichTextBox3.SelectedText = "&#128747;"
    End Sub

    Private Sub PictureBox268_Click(sender As Object, e As EventArgs) Handles PictureBox268.Click
        ' 128747 and 128748 form the only adjacent pair among the values of PictureBox262 to
        ' PictureBox269.
        RichTextBox3.SelectedText = "&#128748;"
    End Sub

    Private Sub PictureBox269_Click(sender As Object, e As EventArgs) Handles PictureBox269.Click
        RichTextBox3.SelectedText = "&#128752;"
    End Sub

    ''' <summary>
    ''' The same rules apply through the last handler: decimal digits, a leading "&amp;#", a closing
    ''' semicolon, and insertion through SelectedText at the caret or over the selection.
    ''' </summary>
    Private Sub PictureBox270_Click(sender As Object, e As EventArgs) Handles PictureBox270.Click
        ' PictureBox270 to PictureBox276 insert 128755 to 128761, seven consecutive values. 128761
        ' is the highest 1287xx value in this file.
        RichTextBox3.SelectedText = "&#128755;"
    End Sub

    Private Sub PictureBox271_Click(sender As Object, e As EventArgs) Handles PictureBox271.Click
        RichTextBox3.SelectedText = "&#128756;"
    End Sub

    Private Sub PictureBox272_Click(sender As Object, e As EventArgs) Handles PictureBox272.Click
        RichTextBox3.SelectedText = "&#128757;"
    End Sub

    Private Sub PictureBox273_Click(sender As Object, e As EventArgs) Handles PictureBox273.Click
        RichTextBox3.SelectedText = "&#128758;"
    End Sub

    Private Sub PictureBox274_Click(sender As Object, e As EventArgs) Handles PictureBox274.Click
        RichTextBox3.SelectedText = "&#128759;"
    End Sub

    Private Sub PictureBox275_Click(sender As Object, e As EventArgs) Handles PictureBox275.Click
        RichTextBox3.SelectedText = "&#128760;"
    End Sub

    Private Sub PictureBox276_Click(sender As Object, e As EventArgs) Handles PictureBox276.Click
        ' 128761 is the last literal. Like every handler above it, this one reads only
        ' RichTextBox3's selection, writes one fixed reference and returns, leaving the caret just
        ' past the inserted text.
        RichTextBox3.SelectedText = "&#128761;"
    End Sub

End Class
