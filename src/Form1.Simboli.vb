Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is a single insert with no state. The icon and the text it inserts are tied
    ''' only by the control name in the Handles clause, so changing what an icon means requires
    ''' editing this literal.
    ''' </summary>
    Private Sub PictureBox277_Click(sender As Object, e As EventArgs) Handles PictureBox277.Click
        ' Numeric references here are decimal code points in the form &#N; with no x; a hex value
        ' needs the &#x prefix instead. This value is above 65535, so the character itself would
        ' need a surrogate pair of two UTF-16 units in a .NET string. The reference text is plain
        ' ASCII and avoids that in the text box.
        Me.RichTextBox3.SelectedText = "&#128762;"
    End Sub

    ''' <summary>
    ''' The handlers never read sender or e, so the inserted text depends only on which method the
    ''' click reaches, and one method could not serve two icons unless it looked at sender.
    ''' </summary>
    Private Sub PictureBox279_Click(sender As Object, e As EventArgs) Handles PictureBox279.Click
        ' 9986, 9993, 9999 and 10002 are below 65536, so each would fit in a single UTF-16 unit.
        ' They still go in as reference text, like the larger values that follow.
        Me.RichTextBox3.SelectedText = "&#9986;"
    End Sub

    Private Sub PictureBox280_Click(sender As Object, e As EventArgs) Handles PictureBox280.Click
        ' Assigning SelectedText replaces whatever is selected in RichTextBox3 with the literal,
        ' or inserts it at the caret when nothing is selected, and the caret then sits just after
        ' the new text. Two clicks in a row therefore put two references side by side.
        Me.RichTextBox3.SelectedText = "&#9993;"
    End Sub

    Private Sub PictureBox281_Click(sender As Object, e As EventArgs) Handles PictureBox281.Click
        ' What goes into the box is the reference itself, seven ASCII characters for &#9999;, not
        ' the symbol it names. Nothing in this handler turns the reference into a character, so
        ' the box shows it exactly as written.
        Me.RichTextBox3.SelectedText = "&#9999;"
    End Sub

    Private Sub PictureBox282_Click(sender As Object, e As EventArgs) Handles PictureBox282.Click
        ' 10002 has five digits, so this literal is eight characters long against seven for the
        ' four-digit values above. The six-digit values elsewhere in the file insert nine
        ' characters each, for example &#128176;.
        Me.RichTextBox3.SelectedText = "&#10002;"
    End Sub

    Private Sub PictureBox283_Click(sender As Object, e As EventArgs) Handles PictureBox283.Click
        ' 283 + 127892 = 128175, so this value also fits the offset used by the run that begins at
        ' the next handler, even though it follows 10002 rather than a value from that run.
        Me.RichTextBox3.SelectedText = "&#128175;"
    End Sub

    Private Sub PictureBox284_Click(sender As Object, e As EventArgs) Handles PictureBox284.Click
        ' From here to PictureBox293, the code point is the control number plus 127892. For
        ' example, 284 + 127892 = 128176 and 293 + 127892 = 128185. Nothing computes this offset;
        ' it is only a pattern in the literals, so each value must be edited by hand if an icon
        ' moves.
        Me.RichTextBox3.SelectedText = "&#128176;"
    End Sub

    Private Sub PictureBox285_Click(sender As Object, e As EventArgs) Handles PictureBox285.Click
        Me.RichTextBox3.SelectedText = "&#128177;"
    End Sub

    Private Sub PictureBox286_Click(sender As Object, e As EventArgs) Handles PictureBox286.Click
        Me.RichTextBox3.SelectedText = "&#128178;"
    End Sub

    Private Sub PictureBox287_Click(sender As Object, e As EventArgs) Handles PictureBox287.Click
        Me.RichTextBox3.SelectedText = "&#128179;"
    End Sub

    Private Sub PictureBox288_Click(sender As Object, e As EventArgs) Handles PictureBox288.Click
        Me.RichTextBox3.SelectedText = "&#128180;"
    End Sub

    Private Sub PictureBox289_Click(sender As Object, e As EventArgs) Handles PictureBox289.Click
        Me.RichTextBox3.SelectedText = "&#128181;"
    End Sub

    Private Sub PictureBox290_Click(sender As Object, e As EventArgs) Handles PictureBox290.Click
        ' 290 + 127892 = 128182 matches the literal. The same sum can be checked on any member of
        ' the run before one value is edited, since nothing ties the literals together.
        Me.RichTextBox3.SelectedText = "&#128182;"
    End Sub

    Private Sub PictureBox291_Click(sender As Object, e As EventArgs) Handles PictureBox291.Click
        Me.RichTextBox3.SelectedText = "&#128183;"
    End Sub

    Private Sub PictureBox292_Click(sender As Object, e As EventArgs) Handles PictureBox292.Click
        Me.RichTextBox3.SelectedText = "&#128184;"
    End Sub

    Private Sub PictureBox293_Click(sender As Object, e As EventArgs) Handles PictureBox293.Click
        Me.RichTextBox3.SelectedText = "&#128185;"
    End Sub

    ''' <summary>
    ''' 294 + 127892 would give 128186, but the literal is 128188, so two code points are stepped
    ''' over and the offset for this handler alone is 127894. It matches neither the run before it
    ''' nor the run with offset 127898 that follows.
    ''' </summary>
    Private Sub PictureBox294_Click(sender As Object, e As EventArgs) Handles PictureBox294.Click
        Me.RichTextBox3.SelectedText = "&#128188;"
    End Sub

    Private Sub PictureBox295_Click(sender As Object, e As EventArgs) Handles PictureBox295.Click
        ' The run from PictureBox295 to PictureBox320 uses an offset of 127898, for example 295 +
        ' 127898 = 128193 and 320 + 127898 = 128218. PictureBox321 steps over one code point to
        ' 128220, so the offset is 127899 from there.
        Me.RichTextBox3.SelectedText = "&#128193;"
    End Sub

    Private Sub PictureBox296_Click(sender As Object, e As EventArgs) Handles PictureBox296.Click
        Me.RichTextBox3.SelectedText = "&#128194;"
    End Sub

    Private Sub PictureBox297_Click(sender As Object, e As EventArgs) Handles PictureBox297.Click
        Me.RichTextBox3.SelectedText = "&#128195;"
    End Sub

    Private Sub PictureBox298_Click(sender As Object, e As EventArgs) Handles PictureBox298.Click
        Me.RichTextBox3.SelectedText = "&#128196;"
    End Sub

    Private Sub PictureBox299_Click(sender As Object, e As EventArgs) Handles PictureBox299.Click
        Me.RichTextBox3.SelectedText = "&#128197;"
    End Sub

    Private Sub PictureBox300_Click(sender As Object, e As EventArgs) Handles PictureBox300.Click
        Me.RichTextBox3.SelectedText = "&#128198;"
    End Sub

    Private Sub PictureBox301_Click(sender As Object, e As EventArgs) Handles PictureBox301.Click
        Me.RichTextBox3.SelectedText = "&#128199;"
    End Sub

    Private Sub PictureBox302_Click(sender As Object, e As EventArgs) Handles PictureBox302.Click
        Me.RichTextBox3.SelectedText = "&#128200;"
    End Sub

    Private Sub PictureBox303_Click(sender As Object, e As EventArgs) Handles PictureBox303.Click
        Me.RichTextBox3.SelectedText = "&#128201;"
    End Sub

    Private Sub PictureBox304_Click(sender As Object, e As EventArgs) Handles PictureBox304.Click
        Me.RichTextBox3.SelectedText = "&#128202;"
    End Sub

    ''' <summary>
    ''' 305 + 127898 = 128203 matches the literal. Any handler in this run whose sum and literal
    ''' disagree no longer follows the pattern given at PictureBox295.
    ''' </summary>
    Private Sub PictureBox305_Click(sender As Object, e As EventArgs) Handles PictureBox305.Click
        Me.RichTextBox3.SelectedText = "&#128203;"
    End Sub

    Private Sub PictureBox306_Click(sender As Object, e As EventArgs) Handles PictureBox306.Click
        Me.RichTextBox3.SelectedText = "&#128204;"
    End Sub

    Private Sub PictureBox307_Click(sender As Object, e As EventArgs) Handles PictureBox307.Click
        Me.RichTextBox3.SelectedText = "&#128205;"
    End Sub

    Private Sub PictureBox308_Click(sender As Object, e As EventArgs) Handles PictureBox308.Click
        Me.RichTextBox3.SelectedText = "&#128206;"
    End Sub

    Private Sub PictureBox309_Click(sender As Object, e As EventArgs) Handles PictureBox309.Click
        Me.RichTextBox3.SelectedText = "&#128207;"
    End Sub

    Private Sub PictureBox310_Click(sender As Object, e As EventArgs) Handles PictureBox310.Click
        Me.RichTextBox3.SelectedText = "&#128208;"
    End Sub

    Private Sub PictureBox311_Click(sender As Object, e As EventArgs) Handles PictureBox311.Click
        Me.RichTextBox3.SelectedText = "&#128209;"
    End Sub

    Private Sub PictureBox312_Click(sender As Object, e As EventArgs) Handles PictureBox312.Click
        Me.RichTextBox3.SelectedText = "&#128210;"
    End Sub

    Private Sub PictureBox313_Click(sender As Object, e As EventArgs) Handles PictureBox313.Click
        Me.RichTextBox3.SelectedText = "&#128211;"
    End Sub

    Private Sub PictureBox314_Click(sender As Object, e As EventArgs) Handles PictureBox314.Click
        Me.RichTextBox3.SelectedText = "&#128212;"
    End Sub

    Private Sub PictureBox315_Click(sender As Object, e As EventArgs) Handles PictureBox315.Click
        Me.RichTextBox3.SelectedText = "&#128213;"
    End Sub

    Private Sub PictureBox316_Click(sender As Object, e As EventArgs) Handles PictureBox316.Click
        Me.RichTextBox3.SelectedText = "&#128214;"
    End Sub

    Private Sub PictureBox317_Click(sender As Object, e As EventArgs) Handles PictureBox317.Click
        Me.RichTextBox3.SelectedText = "&#128215;"
    End Sub

    Private Sub PictureBox318_Click(sender As Object, e As EventArgs) Handles PictureBox318.Click
        Me.RichTextBox3.SelectedText = "&#128216;"
    End Sub

    Private Sub PictureBox319_Click(sender As Object, e As EventArgs) Handles PictureBox319.Click
        Me.RichTextBox3.SelectedText = "&#128217;"
    End Sub

    Private Sub PictureBox320_Click(sender As Object, e As EventArgs) Handles PictureBox320.Click
        Me.RichTextBox3.SelectedText = "&#128218;"
    End Sub

    Private Sub PictureBox321_Click(sender As Object, e As EventArgs) Handles PictureBox321.Click
        Me.RichTextBox3.SelectedText = "&#128220;"
    End Sub

    ''' <summary>
    ''' 322 + 127899 = 128221. The run with this offset ends here, because the next handler jumps to
    ''' 128228, seven code points on rather than one.
    ''' </summary>
    Private Sub PictureBox322_Click(sender As Object, e As EventArgs) Handles PictureBox322.Click
        Me.RichTextBox3.SelectedText = "&#128221;"
    End Sub

    Private Sub PictureBox323_Click(sender As Object, e As EventArgs) Handles PictureBox323.Click
        ' PictureBox323 to PictureBox333 cover 128228 to 128238 with an offset of 127905.
        ' PictureBox334 then moves on to 128240.
        Me.RichTextBox3.SelectedText = "&#128228;"
    End Sub

    Private Sub PictureBox324_Click(sender As Object, e As EventArgs) Handles PictureBox324.Click
        Me.RichTextBox3.SelectedText = "&#128229;"
    End Sub

    Private Sub PictureBox325_Click(sender As Object, e As EventArgs) Handles PictureBox325.Click
        Me.RichTextBox3.SelectedText = "&#128230;"
    End Sub

    ''' <summary>
    ''' 326 + 127905 = 128231, inside the run that starts at PictureBox323 and ends at 128238.
    ''' </summary>
    Private Sub PictureBox326_Click(sender As Object, e As EventArgs) Handles PictureBox326.Click
        Me.RichTextBox3.SelectedText = "&#128231;"
    End Sub

    Private Sub PictureBox327_Click(sender As Object, e As EventArgs) Handles PictureBox327.Click
        Me.RichTextBox3.SelectedText = "&#128232;"
    End Sub

    Private Sub PictureBox328_Click(sender As Object, e As EventArgs) Handles PictureBox328.Click
        Me.RichTextBox3.SelectedText = "&#128233;"
    End Sub

    Private Sub PictureBox329_Click(sender As Object, e As EventArgs) Handles PictureBox329.Click
        Me.RichTextBox3.SelectedText = "&#128234;"
    End Sub

    Private Sub PictureBox330_Click(sender As Object, e As EventArgs) Handles PictureBox330.Click
        Me.RichTextBox3.SelectedText = "&#128235;"
    End Sub

    Private Sub PictureBox331_Click(sender As Object, e As EventArgs) Handles PictureBox331.Click
        Me.RichTextBox3.SelectedText = "&#128236;"
    End Sub

    Private Sub PictureBox332_Click(sender As Object, e As EventArgs) Handles PictureBox332.Click
        Me.RichTextBox3.SelectedText = "&#128237;"
    End Sub

    Private Sub PictureBox333_Click(sender As Object, e As EventArgs) Handles PictureBox333.Click
        Me.RichTextBox3.SelectedText = "&#128238;"
    End Sub

    ''' <summary>
    ''' 334 + 127906 = 128240. The value 128239 is stepped over, and this handler stands alone
    ''' between the runs with offsets 127905 and 127934.
    ''' </summary>
    Private Sub PictureBox334_Click(sender As Object, e As EventArgs) Handles PictureBox334.Click
        Me.RichTextBox3.SelectedText = "&#128240;"
    End Sub

    Private Sub PictureBox335_Click(sender As Object, e As EventArgs) Handles PictureBox335.Click
        ' PictureBox335 to PictureBox345 cover 128269 to 128279 with an offset of 127934.
        Me.RichTextBox3.SelectedText = "&#128269;"
    End Sub

    Private Sub PictureBox336_Click(sender As Object, e As EventArgs) Handles PictureBox336.Click
        Me.RichTextBox3.SelectedText = "&#128270;"
    End Sub

    Private Sub PictureBox337_Click(sender As Object, e As EventArgs) Handles PictureBox337.Click
        Me.RichTextBox3.SelectedText = "&#128271;"
    End Sub

    Private Sub PictureBox338_Click(sender As Object, e As EventArgs) Handles PictureBox338.Click
        Me.RichTextBox3.SelectedText = "&#128272;"
    End Sub

    Private Sub PictureBox339_Click(sender As Object, e As EventArgs) Handles PictureBox339.Click
        Me.RichTextBox3.SelectedText = "&#128273;"
    End Sub

    Private Sub PictureBox340_Click(sender As Object, e As EventArgs) Handles PictureBox340.Click
        Me.RichTextBox3.SelectedText = "&#128274;"
    End Sub

    Private Sub PictureBox341_Click(sender As Object, e As EventArgs) Handles PictureBox341.Click
        Me.RichTextBox3.SelectedText = "&#128275;"
    End Sub

    Private Sub PictureBox342_Click(sender As Object, e As EventArgs) Handles PictureBox342.Click
        Me.RichTextBox3.SelectedText = "&#128276;"
    End Sub

    Private Sub PictureBox343_Click(sender As Object, e As EventArgs) Handles PictureBox343.Click
        Me.RichTextBox3.SelectedText = "&#128277;"
    End Sub

    Private Sub PictureBox344_Click(sender As Object, e As EventArgs) Handles PictureBox344.Click
        Me.RichTextBox3.SelectedText = "&#128278;"
    End Sub

    ''' <summary>
    ''' 345 + 127934 = 128279 closes this run. The next handler jumps 57 code points to 128336,
    ''' since 128336 - 128279 = 57.
    ''' </summary>
    Private Sub PictureBox345_Click(sender As Object, e As EventArgs) Handles PictureBox345.Click
        Me.RichTextBox3.SelectedText = "&#128279;"
    End Sub

    Private Sub PictureBox346_Click(sender As Object, e As EventArgs) Handles PictureBox346.Click
        ' PictureBox346 to PictureBox369 cover 24 consecutive code points, 128336 through 128359,
        ' with an offset of 127990 throughout.
        Me.RichTextBox3.SelectedText = "&#128336;"
    End Sub

    Private Sub PictureBox347_Click(sender As Object, e As EventArgs) Handles PictureBox347.Click
        Me.RichTextBox3.SelectedText = "&#128337;"
    End Sub

    Private Sub PictureBox348_Click(sender As Object, e As EventArgs) Handles PictureBox348.Click
        Me.RichTextBox3.SelectedText = "&#128338;"
    End Sub

    Private Sub PictureBox349_Click(sender As Object, e As EventArgs) Handles PictureBox349.Click
        Me.RichTextBox3.SelectedText = "&#128339;"
    End Sub

    Private Sub PictureBox350_Click(sender As Object, e As EventArgs) Handles PictureBox350.Click
        Me.RichTextBox3.SelectedText = "&#128340;"
    End Sub

    Private Sub PictureBox351_Click(sender As Object, e As EventArgs) Handles PictureBox351.Click
        Me.RichTextBox3.SelectedText = "&#128341;"
    End Sub

    Private Sub PictureBox352_Click(sender As Object, e As EventArgs) Handles PictureBox352.Click
        Me.RichTextBox3.SelectedText = "&#128342;"
    End Sub

    Private Sub PictureBox353_Click(sender As Object, e As EventArgs) Handles PictureBox353.Click
        Me.RichTextBox3.SelectedText = "&#128343;"
    End Sub

    Private Sub PictureBox354_Click(sender As Object, e As EventArgs) Handles PictureBox354.Click
        Me.RichTextBox3.SelectedText = "&#128344;"
    End Sub

    Private Sub PictureBox355_Click(sender As Object, e As EventArgs) Handles PictureBox355.Click
        Me.RichTextBox3.SelectedText = "&#128345;"
    End Sub

    Private Sub PictureBox356_Click(sender As Object, e As EventArgs) Handles PictureBox356.Click
        Me.RichTextBox3.SelectedText = "&#128346;"
    End Sub

    Private Sub PictureBox357_Click(sender As Object, e As EventArgs) Handles PictureBox357.Click
        Me.RichTextBox3.SelectedText = "&#128347;"
    End Sub

    Private Sub PictureBox358_Click(sender As Object, e As EventArgs) Handles PictureBox358.Click
        Me.RichTextBox3.SelectedText = "&#128348;"
    End Sub

    Private Sub PictureBox359_Click(sender As Object, e As EventArgs) Handles PictureBox359.Click
        Me.RichTextBox3.SelectedText = "&#128349;"
    End Sub

    Private Sub PictureBox360_Click(sender As Object, e As EventArgs) Handles PictureBox360.Click
        Me.RichTextBox3.SelectedText = "&#128350;"
    End Sub

    Private Sub PictureBox361_Click(sender As Object, e As EventArgs) Handles PictureBox361.Click
        Me.RichTextBox3.SelectedText = "&#128351;"
    End Sub

    Private Sub PictureBox362_Click(sender As Object, e As EventArgs) Handles PictureBox362.Click
        Me.RichTextBox3.SelectedText = "&#128352;"
    End Sub

    Private Sub PictureBox363_Click(sender As Object, e As EventArgs) Handles PictureBox363.Click
        Me.RichTextBox3.SelectedText = "&#128353;"
    End Sub

    Private Sub PictureBox364_Click(sender As Object, e As EventArgs) Handles PictureBox364.Click
        Me.RichTextBox3.SelectedText = "&#128354;"
    End Sub

    Private Sub PictureBox365_Click(sender As Object, e As EventArgs) Handles PictureBox365.Click
        Me.RichTextBox3.SelectedText = "&#128355;"
    End Sub

    Private Sub PictureBox366_Click(sender As Object, e As EventArgs) Handles PictureBox366.Click
        Me.RichTextBox3.SelectedText = "&#128356;"
    End Sub

    Private Sub PictureBox367_Click(sender As Object, e As EventArgs) Handles PictureBox367.Click
        Me.RichTextBox3.SelectedText = "&#128357;"
    End Sub

    Private Sub PictureBox368_Click(sender As Object, e As EventArgs) Handles PictureBox368.Click
        Me.RichTextBox3.SelectedText = "&#128358;"
    End Sub

    ''' <summary>
    ''' 369 + 127990 = 128359 ends the run, and 128359 - 128336 + 1 = 24 matches the 24 handlers
    ''' from PictureBox346, so no value inside the run was skipped.
    ''' </summary>
    Private Sub PictureBox369_Click(sender As Object, e As EventArgs) Handles PictureBox369.Click
        Me.RichTextBox3.SelectedText = "&#128359;"
    End Sub

    Private Sub PictureBox370_Click(sender As Object, e As EventArgs) Handles PictureBox370.Click
        ' From here to the end of the numeric values the code points are not consecutive, so no
        ' offset applies.
        Me.RichTextBox3.SelectedText = "&#128372;"
    End Sub

    ''' <summary>
    ''' In the stretch that starts at PictureBox370, consecutive values appear only as 128372 to
    ''' 128373, 128394 to 128397 and 128465 to 128467. Every other step is a jump.
    ''' </summary>
    Private Sub PictureBox371_Click(sender As Object, e As EventArgs) Handles PictureBox371.Click
        Me.RichTextBox3.SelectedText = "&#128373;"
    End Sub

    ''' <summary>
    ''' 128391 - 128373 = 18, the first jump in this stretch. The next, from 128391 to 128394, is
    ''' only 3.
    ''' </summary>
    Private Sub PictureBox372_Click(sender As Object, e As EventArgs) Handles PictureBox372.Click
        Me.RichTextBox3.SelectedText = "&#128391;"
    End Sub

    Private Sub PictureBox373_Click(sender As Object, e As EventArgs) Handles PictureBox373.Click
        Me.RichTextBox3.SelectedText = "&#128394;"
    End Sub

    Private Sub PictureBox374_Click(sender As Object, e As EventArgs) Handles PictureBox374.Click
        Me.RichTextBox3.SelectedText = "&#128395;"
    End Sub

    Private Sub PictureBox375_Click(sender As Object, e As EventArgs) Handles PictureBox375.Click
        Me.RichTextBox3.SelectedText = "&#128396;"
    End Sub

    Private Sub PictureBox376_Click(sender As Object, e As EventArgs) Handles PictureBox376.Click
        Me.RichTextBox3.SelectedText = "&#128397;"
    End Sub

    Private Sub PictureBox377_Click(sender As Object, e As EventArgs) Handles PictureBox377.Click
        Me.RichTextBox3.SelectedText = "&#128465;"
    End Sub

    Private Sub PictureBox378_Click(sender As Object, e As EventArgs) Handles PictureBox378.Click
        Me.RichTextBox3.SelectedText = "&#128466;"
    End Sub

    Private Sub PictureBox379_Click(sender As Object, e As EventArgs) Handles PictureBox379.Click
        Me.RichTextBox3.SelectedText = "&#128467;"
    End Sub

    Private Sub PictureBox380_Click(sender As Object, e As EventArgs) Handles PictureBox380.Click
        Me.RichTextBox3.SelectedText = "&#128477;"
    End Sub

    ''' <summary>
    ''' 128682 - 128477 = 205, the largest jump between neighbouring numeric literals in the file.
    ''' </summary>
    Private Sub PictureBox381_Click(sender As Object, e As EventArgs) Handles PictureBox381.Click
        Me.RichTextBox3.SelectedText = "&#128682;"
    End Sub

    Private Sub PictureBox382_Click(sender As Object, e As EventArgs) Handles PictureBox382.Click
        Me.RichTextBox3.SelectedText = "&#128715;"
    End Sub

    Private Sub PictureBox383_Click(sender As Object, e As EventArgs) Handles PictureBox383.Click
        ' 128718 is the last numeric reference. Like every six-digit value here, it stays far
        ' below the Unicode maximum of 1114111.
        Me.RichTextBox3.SelectedText = "&#128718;"
    End Sub

    ''' <summary>
    ''' From this handler on, every literal is a name between an ampersand and a semicolon. HTML5
    ''' parsers accept a name without its semicolon only for a small legacy set, and the HTML5-only
    ''' names here are not in it, so the semicolon in each literal is required.
    ''' </summary>
    Private Sub PictureBox384_Click(sender As Object, e As EventArgs) Handles PictureBox384.Click
        ' From here the palette inserts named references from the HTML5 named character list. Many
        ' names, such as lpar, rpar, lsqb and bsolb, are not in the older HTML 4 set, and a parser
        ' that only knows that set shows them as literal text. These two decode to ordinary ASCII
        ' parentheses, so they have no escaping effect.
        Me.RichTextBox3.SelectedText = "&lpar;"
    End Sub

    Private Sub PictureBox385_Click(sender As Object, e As EventArgs) Handles PictureBox385.Click
        Me.RichTextBox3.SelectedText = "&rpar;"
    End Sub

    Private Sub PictureBox386_Click(sender As Object, e As EventArgs) Handles PictureBox386.Click
        ' lsqb and rsqb decode to the ASCII square brackets, and lcub and rcub to the ASCII curly
        ' braces. Like lpar and rpar, they render the same as the typed characters.
        Me.RichTextBox3.SelectedText = "&lsqb;"
    End Sub

    Private Sub PictureBox387_Click(sender As Object, e As EventArgs) Handles PictureBox387.Click
        Me.RichTextBox3.SelectedText = "&rsqb;"
    End Sub

    Private Sub PictureBox388_Click(sender As Object, e As EventArgs) Handles PictureBox388.Click
        Me.RichTextBox3.SelectedText = "&lcub;"
    End Sub

    Private Sub PictureBox389_Click(sender As Object, e As EventArgs) Handles PictureBox389.Click
        Me.RichTextBox3.SelectedText = "&rcub;"
    End Sub

    Private Sub PictureBox390_Click(sender As Object, e As EventArgs) Handles PictureBox390.Click
        ' lsaquo and rsaquo are the single angle quotation marks. Unlike the bracket names just
        ' above, they are defined in HTML 4 as well as in HTML5.
        Me.RichTextBox3.SelectedText = "&lsaquo;"
    End Sub

    Private Sub PictureBox391_Click(sender As Object, e As EventArgs) Handles PictureBox391.Click
        Me.RichTextBox3.SelectedText = "&rsaquo;"
    End Sub

    Private Sub PictureBox392_Click(sender As Object, e As EventArgs) Handles PictureBox392.Click
        ' This is the escaped form. In HTML a raw less-than sign followed by a letter starts a
        ' tag, but the entity always shows as a visible character.
        Me.RichTextBox3.SelectedText = "&lt;"
    End Sub

    Private Sub PictureBox393_Click(sender As Object, e As EventArgs) Handles PictureBox393.Click
        ' A raw greater-than sign in text content does not open a tag, so gt is not needed there
        ' the way lt is. It decodes to the same ASCII character either way.
        Me.RichTextBox3.SelectedText = "&gt;"
    End Sub

    Private Sub PictureBox394_Click(sender As Object, e As EventArgs) Handles PictureBox394.Click
        ' ll and gg are the mathematical much-less-than and much-greater-than signs. They are
        ' different characters from the guillemets laquo and raquo, from lsaquo and rsaquo, and
        ' from lt and gt, though some pairs look alike.
        Me.RichTextBox3.SelectedText = "&ll;"
    End Sub

    Private Sub PictureBox395_Click(sender As Object, e As EventArgs) Handles PictureBox395.Click
        Me.RichTextBox3.SelectedText = "&gg;"
    End Sub

    Private Sub PictureBox396_Click(sender As Object, e As EventArgs) Handles PictureBox396.Click
        ' laquo and raquo are the double guillemets from the HTML 4 Latin-1 set. Each is one
        ' character, not two lsaquo or two lt signs.
        Me.RichTextBox3.SelectedText = "&laquo;"
    End Sub

    Private Sub PictureBox397_Click(sender As Object, e As EventArgs) Handles PictureBox397.Click
        Me.RichTextBox3.SelectedText = "&raquo;"
    End Sub

    Private Sub PictureBox398_Click(sender As Object, e As EventArgs) Handles PictureBox398.Click
        ' le and ge are the less-than-or-equal and greater-than-or-equal signs. Each is a single
        ' character, not lt or gt followed by an equals sign.
        Me.RichTextBox3.SelectedText = "&le;"
    End Sub

    Private Sub PictureBox399_Click(sender As Object, e As EventArgs) Handles PictureBox399.Click
        Me.RichTextBox3.SelectedText = "&ge;"
    End Sub

    Private Sub PictureBox400_Click(sender As Object, e As EventArgs) Handles PictureBox400.Click
        ' The capital letters are part of the name, and this also holds for FilledSmallSquare.
        ' Named references are case-sensitive, so an all-lowercase spelling is not a defined name.
        Me.RichTextBox3.SelectedText = "&EmptySmallSquare;"
    End Sub

    Private Sub PictureBox401_Click(sender As Object, e As EventArgs) Handles PictureBox401.Click
        ' bsolb and solb are squares with a falling and a rising diagonal slash, and boxbox is two
        ' joined squares. None of the three is in the HTML 4 set.
        Me.RichTextBox3.SelectedText = "&bsolb;"
    End Sub

    Private Sub PictureBox402_Click(sender As Object, e As EventArgs) Handles PictureBox402.Click
        Me.RichTextBox3.SelectedText = "&solb;"
    End Sub

    Private Sub PictureBox403_Click(sender As Object, e As EventArgs) Handles PictureBox403.Click
        Me.RichTextBox3.SelectedText = "&boxbox;"
    End Sub

    Private Sub PictureBox404_Click(sender As Object, e As EventArgs) Handles PictureBox404.Click
        Me.RichTextBox3.SelectedText = "&FilledSmallSquare;"
    End Sub

    Private Sub PictureBox405_Click(sender As Object, e As EventArgs) Handles PictureBox405.Click
        ' hearts, clubs, diams and spades are the four card suits from the HTML 4 symbol set.
        ' lozf, placed among them, is the filled lozenge rather than a suit and exists only in the
        ' HTML5 list.
        Me.RichTextBox3.SelectedText = "&hearts;"
    End Sub

    Private Sub PictureBox406_Click(sender As Object, e As EventArgs) Handles PictureBox406.Click
        Me.RichTextBox3.SelectedText = "&clubs;"
    End Sub

    Private Sub PictureBox407_Click(sender As Object, e As EventArgs) Handles PictureBox407.Click
        Me.RichTextBox3.SelectedText = "&diams;"
    End Sub

    Private Sub PictureBox408_Click(sender As Object, e As EventArgs) Handles PictureBox408.Click
        Me.RichTextBox3.SelectedText = "&lozf;"
    End Sub

    Private Sub PictureBox409_Click(sender As Object, e As EventArgs) Handles PictureBox409.Click
        Me.RichTextBox3.SelectedText = "&spades;"
    End Sub

    Private Sub PictureBox410_Click(sender As Object, e As EventArgs) Handles PictureBox410.Click
        ' malt is the Maltese cross and sext the six-pointed black star. Both names exist only in
        ' the HTML5 list.
        Me.RichTextBox3.SelectedText = "&malt;"
    End Sub

    Private Sub PictureBox411_Click(sender As Object, e As EventArgs) Handles PictureBox411.Click
        Me.RichTextBox3.SelectedText = "&sext;"
    End Sub

    Private Sub PictureBox412_Click(sender As Object, e As EventArgs) Handles PictureBox412.Click
        ' star is the outlined star and starf the filled one. In the HTML5 list the trailing f
        ' marks the filled form here, as it does for lozf.
        Me.RichTextBox3.SelectedText = "&star;"
    End Sub

    Private Sub PictureBox413_Click(sender As Object, e As EventArgs) Handles PictureBox413.Click
        Me.RichTextBox3.SelectedText = "&starf;"
    End Sub

    Private Sub PictureBox414_Click(sender As Object, e As EventArgs) Handles PictureBox414.Click
        ' sung decodes to an eighth note, the first of the music signs that are spread across
        ' separate handlers.
        Me.RichTextBox3.SelectedText = "&sung;"
    End Sub

    ''' <summary>
    ''' The handlers in this file are not in control-number order. Each one is bound only by its
    ''' Handles clause, so moving a method within the file changes nothing in the palette.
    ''' </summary>
    Private Sub PictureBox480_Click(sender As Object, e As EventArgs) Handles PictureBox480.Click
        ' The music signs are spread across handlers: sung on PictureBox414, flat here on
        ' PictureBox480, natur on PictureBox511 and sharp on PictureBox521.
        Me.RichTextBox3.SelectedText = "&flat;"
    End Sub

    Private Sub PictureBox511_Click(sender As Object, e As EventArgs) Handles PictureBox511.Click
        ' natur decodes to the natural sign, the counterpart of flat and sharp. HTML5 also defines
        ' the longer name natural for the same character.
        Me.RichTextBox3.SelectedText = "&natur;"
    End Sub

    Private Sub PictureBox415_Click(sender As Object, e As EventArgs) Handles PictureBox415.Click
        ' phone decodes to a black telephone symbol, a single character that has a name only in
        ' the HTML5 list.
        Me.RichTextBox3.SelectedText = "&phone;"
    End Sub

    Private Sub PictureBox416_Click(sender As Object, e As EventArgs) Handles PictureBox416.Click
        ' The lowercase dagger is the single dagger, and Dagger on PictureBox534 is the double
        ' dagger, so these two names are told apart only by case.
        Me.RichTextBox3.SelectedText = "&dagger;"
    End Sub

    Private Sub PictureBox417_Click(sender As Object, e As EventArgs) Handles PictureBox417.Click
        Me.RichTextBox3.SelectedText = "&male;"
    End Sub

    Private Sub PictureBox418_Click(sender As Object, e As EventArgs) Handles PictureBox418.Click
        ' male and female decode to the male and female signs. Both names exist only in the HTML5
        ' list.
        Me.RichTextBox3.SelectedText = "&female;"
    End Sub

    Private Sub PictureBox419_Click(sender As Object, e As EventArgs) Handles PictureBox419.Click
        ' check is a check mark and cross a ballot X. cross is not the multiplication sign, which
        ' has the separate name times.
        Me.RichTextBox3.SelectedText = "&check;"
    End Sub

    Private Sub PictureBox420_Click(sender As Object, e As EventArgs) Handles PictureBox420.Click
        Me.RichTextBox3.SelectedText = "&cross;"
    End Sub

    Private Sub PictureBox421_Click(sender As Object, e As EventArgs) Handles PictureBox421.Click
        ' LeftTriangleBar and RightTriangleBar are mixed-case names and must be kept exactly as
        ' spelled.
        Me.RichTextBox3.SelectedText = "&LeftTriangleBar;"
    End Sub

    Private Sub PictureBox422_Click(sender As Object, e As EventArgs) Handles PictureBox422.Click
        Me.RichTextBox3.SelectedText = "&RightTriangleBar;"
    End Sub

    Private Sub PictureBox423_Click(sender As Object, e As EventArgs) Handles PictureBox423.Click
        ' rtriltri is one character showing a right triangle above a left triangle. It is not
        ' RightTriangleBar followed by LeftTriangleBar.
        Me.RichTextBox3.SelectedText = "&rtriltri;"
    End Sub

    Private Sub PictureBox424_Click(sender As Object, e As EventArgs) Handles PictureBox424.Click
        ' trisb decodes to a triangle with serifs at the bottom, an HTML5-only name.
        Me.RichTextBox3.SelectedText = "&trisb;"
    End Sub

    Private Sub PictureBox425_Click(sender As Object, e As EventArgs) Handles PictureBox425.Click
        ' angle is an HTML5 alias of the HTML 4 name ang, and both decode to the same angle sign.
        Me.RichTextBox3.SelectedText = "&angle;"
    End Sub

    Private Sub PictureBox426_Click(sender As Object, e As EventArgs) Handles PictureBox426.Click
        ' not is the Latin-1 logical negation sign and has nothing to do with a keyword. The
        ' literal ends with a semicolon, so the short name cannot run into text typed after it.
        Me.RichTextBox3.SelectedText = "&not;"
    End Sub

    Private Sub PictureBox427_Click(sender As Object, e As EventArgs) Handles PictureBox427.Click
        ' Only frac12, frac14 and frac34 belong to the HTML 4 Latin-1 set. The other fraction
        ' names exist only in the HTML5 list.
        Me.RichTextBox3.SelectedText = "&frac12;"
    End Sub

    Private Sub PictureBox428_Click(sender As Object, e As EventArgs) Handles PictureBox428.Click
        Me.RichTextBox3.SelectedText = "&frac13;"
    End Sub

    Private Sub PictureBox429_Click(sender As Object, e As EventArgs) Handles PictureBox429.Click
        Me.RichTextBox3.SelectedText = "&frac14;"
    End Sub

    Private Sub PictureBox430_Click(sender As Object, e As EventArgs) Handles PictureBox430.Click
        Me.RichTextBox3.SelectedText = "&frac15;"
    End Sub

    Private Sub PictureBox431_Click(sender As Object, e As EventArgs) Handles PictureBox431.Click
        Me.RichTextBox3.SelectedText = "&frac16;"
    End Sub

    Private Sub PictureBox432_Click(sender As Object, e As EventArgs) Handles PictureBox432.Click
        ' The fraction handlers run in ascending order of the digits in the name, 12 through 78,
        ' so frac18 comes before frac23. The place of any fraction in the list follows from its
        ' digits.
        Me.RichTextBox3.SelectedText = "&frac18;"
    End Sub

    Private Sub PictureBox433_Click(sender As Object, e As EventArgs) Handles PictureBox433.Click
        Me.RichTextBox3.SelectedText = "&frac23;"
    End Sub

    Private Sub PictureBox434_Click(sender As Object, e As EventArgs) Handles PictureBox434.Click
        Me.RichTextBox3.SelectedText = "&frac25;"
    End Sub

    Private Sub PictureBox435_Click(sender As Object, e As EventArgs) Handles PictureBox435.Click
        Me.RichTextBox3.SelectedText = "&frac34;"
    End Sub

    Private Sub PictureBox436_Click(sender As Object, e As EventArgs) Handles PictureBox436.Click
        Me.RichTextBox3.SelectedText = "&frac35;"
    End Sub

    Private Sub PictureBox437_Click(sender As Object, e As EventArgs) Handles PictureBox437.Click
        Me.RichTextBox3.SelectedText = "&frac38;"
    End Sub

    Private Sub PictureBox438_Click(sender As Object, e As EventArgs) Handles PictureBox438.Click
        Me.RichTextBox3.SelectedText = "&frac45;"
    End Sub

    Private Sub PictureBox439_Click(sender As Object, e As EventArgs) Handles PictureBox439.Click
        Me.RichTextBox3.SelectedText = "&frac56;"
    End Sub

    Private Sub PictureBox440_Click(sender As Object, e As EventArgs) Handles PictureBox440.Click
        Me.RichTextBox3.SelectedText = "&frac58;"
    End Sub

    Private Sub PictureBox441_Click(sender As Object, e As EventArgs) Handles PictureBox441.Click
        Me.RichTextBox3.SelectedText = "&frac78;"
    End Sub

    Private Sub PictureBox442_Click(sender As Object, e As EventArgs) Handles PictureBox442.Click
        ' The arrow names from here to swarrow are long aliases in the HTML5 list. They decode to
        ' the same characters as the short names larr, rarr, harr, uarr, darr, varr, nearr, nwarr,
        ' searr and swarr.
        Me.RichTextBox3.SelectedText = "&leftarrow;"
    End Sub

    Private Sub PictureBox443_Click(sender As Object, e As EventArgs) Handles PictureBox443.Click
        Me.RichTextBox3.SelectedText = "&rightarrow;"
    End Sub

    Private Sub PictureBox444_Click(sender As Object, e As EventArgs) Handles PictureBox444.Click
        Me.RichTextBox3.SelectedText = "&leftrightarrow;"
    End Sub

    Private Sub PictureBox445_Click(sender As Object, e As EventArgs) Handles PictureBox445.Click
        Me.RichTextBox3.SelectedText = "&uparrow;"
    End Sub

    Private Sub PictureBox446_Click(sender As Object, e As EventArgs) Handles PictureBox446.Click
        Me.RichTextBox3.SelectedText = "&downarrow;"
    End Sub

    Private Sub PictureBox447_Click(sender As Object, e As EventArgs) Handles PictureBox447.Click
        Me.RichTextBox3.SelectedText = "&updownarrow;"
    End Sub

    Private Sub PictureBox448_Click(sender As Object, e As EventArgs) Handles PictureBox448.Click
        Me.RichTextBox3.SelectedText = "&nearrow;"
    End Sub

    Private Sub PictureBox449_Click(sender As Object, e As EventArgs) Handles PictureBox449.Click
        Me.RichTextBox3.SelectedText = "&nwarrow;"
    End Sub

    Private Sub PictureBox450_Click(sender As Object, e As EventArgs) Handles PictureBox450.Click
        Me.RichTextBox3.SelectedText = "&searrow;"
    End Sub

    Private Sub PictureBox451_Click(sender As Object, e As EventArgs) Handles PictureBox451.Click
        Me.RichTextBox3.SelectedText = "&swarrow;"
    End Sub

    Private Sub PictureBox452_Click(sender As Object, e As EventArgs) Handles PictureBox452.Click
        ' cularr and curarr decode to the anticlockwise and clockwise top semicircle arrows. Both
        ' are HTML5-only names.
        Me.RichTextBox3.SelectedText = "&cularr;"
    End Sub

    Private Sub PictureBox453_Click(sender As Object, e As EventArgs) Handles PictureBox453.Click
        Me.RichTextBox3.SelectedText = "&curarr;"
    End Sub

    Private Sub PictureBox454_Click(sender As Object, e As EventArgs) Handles PictureBox454.Click
        ' orarr is the clockwise open circle arrow and olarr the anticlockwise one. They are
        ' listed in the opposite order to cularr and curarr just above.
        Me.RichTextBox3.SelectedText = "&orarr;"
    End Sub

    Private Sub PictureBox455_Click(sender As Object, e As EventArgs) Handles PictureBox455.Click
        Me.RichTextBox3.SelectedText = "&olarr;"
    End Sub

    Private Sub PictureBox456_Click(sender As Object, e As EventArgs) Handles PictureBox456.Click
        ' plus, equals, ast, num, percnt, dollar, commat, excl, quest, semi, colon and comma
        ' decode to the same ASCII character that could be typed directly. For these the reference
        ' form changes nothing in rendering.
        Me.RichTextBox3.SelectedText = "&plus;"
    End Sub

    Private Sub PictureBox457_Click(sender As Object, e As EventArgs) Handles PictureBox457.Click
        ' plusmn is the plus-minus sign from the Latin-1 set, one character rather than a plus
        ' followed by a minus.
        Me.RichTextBox3.SelectedText = "&plusmn;"
    End Sub

    Private Sub PictureBox458_Click(sender As Object, e As EventArgs) Handles PictureBox458.Click
        ' mnplus is the minus-or-plus sign, the reverse of plusmn just above.
        Me.RichTextBox3.SelectedText = "&mnplus;"
    End Sub

    Private Sub PictureBox459_Click(sender As Object, e As EventArgs) Handles PictureBox459.Click
        ' dotplus is a plus sign with a dot above it, a single character that has a name only in
        ' the HTML5 list.
        Me.RichTextBox3.SelectedText = "&dotplus;"
    End Sub

    Private Sub PictureBox460_Click(sender As Object, e As EventArgs) Handles PictureBox460.Click
        ' minus is the mathematical minus sign, a different character from the ASCII hyphen-minus,
        ' so a text search for one does not find the other.
        Me.RichTextBox3.SelectedText = "&minus;"
    End Sub

    Private Sub PictureBox461_Click(sender As Object, e As EventArgs) Handles PictureBox461.Click
        ' ast decodes to the ASCII asterisk. The separate asterisk operator has its own name,
        ' lowast.
        Me.RichTextBox3.SelectedText = "&ast;"
    End Sub

    Private Sub PictureBox462_Click(sender As Object, e As EventArgs) Handles PictureBox462.Click
        ' div is the Latin-1 division sign. The reference decodes to that character, so it cannot
        ' open an HTML div element.
        Me.RichTextBox3.SelectedText = "&div;"
    End Sub

    Private Sub PictureBox463_Click(sender As Object, e As EventArgs) Handles PictureBox463.Click
        ' radic is the square root sign from the HTML 4 symbol set. It is only the radical sign
        ' itself, with no bar over the following text.
        Me.RichTextBox3.SelectedText = "&radic;"
    End Sub

    Private Sub PictureBox464_Click(sender As Object, e As EventArgs) Handles PictureBox464.Click
        Me.RichTextBox3.SelectedText = "&equals;"
    End Sub

    Private Sub PictureBox465_Click(sender As Object, e As EventArgs) Handles PictureBox465.Click
        ' ne is one character, the not-equal sign, not an equals sign with a separate slash.
        Me.RichTextBox3.SelectedText = "&ne;"
    End Sub

    Private Sub PictureBox505_Click(sender As Object, e As EventArgs) Handles PictureBox505.Click
        Me.RichTextBox3.SelectedText = "&infin;"
    End Sub

    Private Sub PictureBox506_Click(sender As Object, e As EventArgs) Handles PictureBox506.Click
        ' micro is the micro sign, a separate character from the Greek small letter mu.
        Me.RichTextBox3.SelectedText = "&micro;"
    End Sub

    Private Sub PictureBox507_Click(sender As Object, e As EventArgs) Handles PictureBox507.Click
        ' num decodes to the ASCII number sign. The numero sign on PictureBox503 and the sharp on
        ' PictureBox521 are different characters.
        Me.RichTextBox3.SelectedText = "&num;"
    End Sub

    Private Sub PictureBox490_Click(sender As Object, e As EventArgs) Handles PictureBox490.Click
        ' The name is spelled percnt. It decodes to the ASCII percent sign, the base of the
        ' per-mille and per-ten-thousand signs that follow.
        Me.RichTextBox3.SelectedText = "&percnt;"
    End Sub

    Private Sub PictureBox491_Click(sender As Object, e As EventArgs) Handles PictureBox491.Click
        Me.RichTextBox3.SelectedText = "&permil;"
    End Sub

    Private Sub PictureBox492_Click(sender As Object, e As EventArgs) Handles PictureBox492.Click
        ' permil and pertenk are single characters each, not a percent sign followed by extra
        ' zeros.
        Me.RichTextBox3.SelectedText = "&pertenk;"
    End Sub

    Private Sub PictureBox466_Click(sender As Object, e As EventArgs) Handles PictureBox466.Click
        ' acute is the spacing acute accent from Latin-1, a standalone character that does not
        ' combine with the letter before it.
        Me.RichTextBox3.SelectedText = "&acute;"
    End Sub

    Private Sub PictureBox467_Click(sender As Object, e As EventArgs) Handles PictureBox467.Click
        ' grave decodes to the ASCII grave accent. Like the names listed at PictureBox456, it
        ' renders the same as the typed character.
        Me.RichTextBox3.SelectedText = "&grave;"
    End Sub

    Private Sub PictureBox468_Click(sender As Object, e As EventArgs) Handles PictureBox468.Click
        ' apos is defined in XML and in HTML5 but not in HTML 4.
        Me.RichTextBox3.SelectedText = "&apos;"
    End Sub

    Private Sub PictureBox469_Click(sender As Object, e As EventArgs) Handles PictureBox469.Click
        ' prime, apos, rsquo and acute look alike but are four different characters. Comparison or
        ' search on the generated HTML treats them as unequal.
        Me.RichTextBox3.SelectedText = "&prime;"
    End Sub

    Private Sub PictureBox470_Click(sender As Object, e As EventArgs) Handles PictureBox470.Click
        ' bprime is the reversed prime, a mirrored form of prime and a separate character from it.
        Me.RichTextBox3.SelectedText = "&bprime;"
    End Sub

    Private Sub PictureBox471_Click(sender As Object, e As EventArgs) Handles PictureBox471.Click
        Me.RichTextBox3.SelectedText = "&comma;"
    End Sub

    Private Sub PictureBox472_Click(sender As Object, e As EventArgs) Handles PictureBox472.Click
        ' lsquo and rsquo are the curved single quotation marks from the HTML 4 special set. rsquo
        ' is curved, while apos is the straight ASCII one.
        Me.RichTextBox3.SelectedText = "&lsquo;"
    End Sub

    Private Sub PictureBox473_Click(sender As Object, e As EventArgs) Handles PictureBox473.Click
        Me.RichTextBox3.SelectedText = "&rsquo;"
    End Sub

    Private Sub PictureBox474_Click(sender As Object, e As EventArgs) Handles PictureBox474.Click
        ' quot decodes to the ASCII double quotation mark. Inside a double-quoted attribute value
        ' a raw one would end the value, but this reference would not.
        Me.RichTextBox3.SelectedText = "&quot;"
    End Sub

    Private Sub PictureBox475_Click(sender As Object, e As EventArgs) Handles PictureBox475.Click
        ' ldquo and rdquo are the curved double quotation marks, distinct from quot just above. A
        ' search for one does not find the others.
        Me.RichTextBox3.SelectedText = "&ldquo;"
    End Sub

    Private Sub PictureBox476_Click(sender As Object, e As EventArgs) Handles PictureBox476.Click
        Me.RichTextBox3.SelectedText = "&rdquo;"
    End Sub

    Private Sub PictureBox477_Click(sender As Object, e As EventArgs) Handles PictureBox477.Click
        ' Names are case-sensitive: Prime is the double prime and prime is the single one.
        ' Changing the case changes the symbol.
        Me.RichTextBox3.SelectedText = "&Prime;"
    End Sub

    Private Sub PictureBox478_Click(sender As Object, e As EventArgs) Handles PictureBox478.Click
        ' tprime and qprime are the triple and quadruple primes, each a single character. Prime
        ' followed by prime is therefore not the same text as tprime.
        Me.RichTextBox3.SelectedText = "&tprime;"
    End Sub

    Private Sub PictureBox479_Click(sender As Object, e As EventArgs) Handles PictureBox479.Click
        Me.RichTextBox3.SelectedText = "&qprime;"
    End Sub

    Private Sub PictureBox481_Click(sender As Object, e As EventArgs) Handles PictureBox481.Click
        ' Runs of ordinary spaces collapse to one in rendered HTML, but each nbsp is kept and also
        ' prevents a line break at that point.
        Me.RichTextBox3.SelectedText = "&nbsp;"
    End Sub

    Private Sub PictureBox482_Click(sender As Object, e As EventArgs) Handles PictureBox482.Click
        ' A raw ampersand followed by letters and a semicolon would itself be read as a reference,
        ' so a literal ampersand in the page needs this escaped form.
        Me.RichTextBox3.SelectedText = "&amp;"
    End Sub

    Private Sub PictureBox483_Click(sender As Object, e As EventArgs) Handles PictureBox483.Click
        Me.RichTextBox3.SelectedText = "&cent;"
    End Sub

    Private Sub PictureBox484_Click(sender As Object, e As EventArgs) Handles PictureBox484.Click
        ' incare is the care-of sign, one character, and the name exists only in the HTML5 list.
        Me.RichTextBox3.SelectedText = "&incare;"
    End Sub

    Private Sub PictureBox485_Click(sender As Object, e As EventArgs) Handles PictureBox485.Click
        Me.RichTextBox3.SelectedText = "&commat;"
    End Sub

    Private Sub PictureBox486_Click(sender As Object, e As EventArgs) Handles PictureBox486.Click
        ' copy and reg come from the Latin-1 set, while trade on PictureBox489 comes from the HTML
        ' 4 symbol set.
        Me.RichTextBox3.SelectedText = "&copy;"
    End Sub

    Private Sub PictureBox487_Click(sender As Object, e As EventArgs) Handles PictureBox487.Click
        Me.RichTextBox3.SelectedText = "&copysr;"
    End Sub

    Private Sub PictureBox488_Click(sender As Object, e As EventArgs) Handles PictureBox488.Click
        Me.RichTextBox3.SelectedText = "&reg;"
    End Sub

    Private Sub PictureBox489_Click(sender As Object, e As EventArgs) Handles PictureBox489.Click
        Me.RichTextBox3.SelectedText = "&trade;"
    End Sub

    Private Sub PictureBox493_Click(sender As Object, e As EventArgs) Handles PictureBox493.Click
        Me.RichTextBox3.SelectedText = "&dollar;"
    End Sub

    Private Sub PictureBox494_Click(sender As Object, e As EventArgs) Handles PictureBox494.Click
        ' euro is in the HTML 4 special set, while pound and yen come from Latin-1. All three are
        ' single non-ASCII characters, unlike dollar just above.
        Me.RichTextBox3.SelectedText = "&euro;"
    End Sub

    Private Sub PictureBox495_Click(sender As Object, e As EventArgs) Handles PictureBox495.Click
        Me.RichTextBox3.SelectedText = "&pound;"
    End Sub

    Private Sub PictureBox496_Click(sender As Object, e As EventArgs) Handles PictureBox496.Click
        Me.RichTextBox3.SelectedText = "&yen;"
    End Sub

    Private Sub PictureBox497_Click(sender As Object, e As EventArgs) Handles PictureBox497.Click
        Me.RichTextBox3.SelectedText = "&deg;"
    End Sub

    Private Sub PictureBox498_Click(sender As Object, e As EventArgs) Handles PictureBox498.Click
        ' ordm is the masculine ordinal indicator, not the degree sign deg just above, although
        ' the two look alike.
        Me.RichTextBox3.SelectedText = "&ordm;"
    End Sub

    Private Sub PictureBox499_Click(sender As Object, e As EventArgs) Handles PictureBox499.Click
        ' ordf is the feminine ordinal indicator, the counterpart of ordm just above.
        Me.RichTextBox3.SelectedText = "&ordf;"
    End Sub

    Private Sub PictureBox500_Click(sender As Object, e As EventArgs) Handles PictureBox500.Click
        ' sup1, sup2 and sup3 are single superscript digit characters, not markup, so no sup
        ' element is needed around them.
        Me.RichTextBox3.SelectedText = "&sup1;"
    End Sub

    Private Sub PictureBox501_Click(sender As Object, e As EventArgs) Handles PictureBox501.Click
        Me.RichTextBox3.SelectedText = "&sup2;"
    End Sub

    Private Sub PictureBox502_Click(sender As Object, e As EventArgs) Handles PictureBox502.Click
        Me.RichTextBox3.SelectedText = "&sup3;"
    End Sub

    Private Sub PictureBox503_Click(sender As Object, e As EventArgs) Handles PictureBox503.Click
        ' numero decodes to the numero sign, one character that has a name only in HTML5. It is
        ' not the letter N followed by a small o.
        Me.RichTextBox3.SelectedText = "&numero;"
    End Sub

    Private Sub PictureBox504_Click(sender As Object, e As EventArgs) Handles PictureBox504.Click
        ' para is the Latin-1 pilcrow. The reference inserts a visible sign and does not start a
        ' paragraph.
        Me.RichTextBox3.SelectedText = "&para;"
    End Sub

    Private Sub PictureBox508_Click(sender As Object, e As EventArgs) Handles PictureBox508.Click
        ' curren is the Latin-1 general currency sign and stands for no particular currency.
        Me.RichTextBox3.SelectedText = "&curren;"
    End Sub

    Private Sub PictureBox509_Click(sender As Object, e As EventArgs) Handles PictureBox509.Click
        ' prop is the proportional-to sign from the HTML 4 symbol set, not a Greek letter.
        Me.RichTextBox3.SelectedText = "&prop;"
    End Sub

    Private Sub PictureBox510_Click(sender As Object, e As EventArgs) Handles PictureBox510.Click
        ' sect is the Latin-1 section sign.
        Me.RichTextBox3.SelectedText = "&sect;"
    End Sub

    Private Sub PictureBox512_Click(sender As Object, e As EventArgs) Handles PictureBox512.Click
        Me.RichTextBox3.SelectedText = "&excl;"
    End Sub

    Private Sub PictureBox513_Click(sender As Object, e As EventArgs) Handles PictureBox513.Click
        ' iexcl and iquest are the inverted marks, separate characters from excl and quest.
        Me.RichTextBox3.SelectedText = "&iexcl;"
    End Sub

    Private Sub PictureBox514_Click(sender As Object, e As EventArgs) Handles PictureBox514.Click
        Me.RichTextBox3.SelectedText = "&quest;"
    End Sub

    Private Sub PictureBox515_Click(sender As Object, e As EventArgs) Handles PictureBox515.Click
        Me.RichTextBox3.SelectedText = "&iquest;"
    End Sub

    Private Sub PictureBox516_Click(sender As Object, e As EventArgs) Handles PictureBox516.Click
        ' The final semicolon of &semi; ends the reference, and the name decodes to a semicolon.
        ' Six inserted characters therefore render as one semicolon.
        Me.RichTextBox3.SelectedText = "&semi;"
    End Sub

    Private Sub PictureBox517_Click(sender As Object, e As EventArgs) Handles PictureBox517.Click
        ' bsemi is the reversed semicolon, a different character from semi just above.
        Me.RichTextBox3.SelectedText = "&bsemi;"
    End Sub

    Private Sub PictureBox518_Click(sender As Object, e As EventArgs) Handles PictureBox518.Click
        Me.RichTextBox3.SelectedText = "&colon;"
    End Sub

    Private Sub PictureBox519_Click(sender As Object, e As EventArgs) Handles PictureBox519.Click
        ' brvbar is the broken bar, not the ASCII vertical bar.
        Me.RichTextBox3.SelectedText = "&brvbar;"
    End Sub

    Private Sub PictureBox520_Click(sender As Object, e As EventArgs) Handles PictureBox520.Click
        ' The capital H is required because the name is case-sensitive. It decodes to the ASCII
        ' circumflex accent.
        Me.RichTextBox3.SelectedText = "&Hat;"
    End Sub

    Private Sub PictureBox521_Click(sender As Object, e As EventArgs) Handles PictureBox521.Click
        ' sharp is the music sharp sign, not the number sign num, although the two can look alike.
        Me.RichTextBox3.SelectedText = "&sharp;"
    End Sub

    Private Sub PictureBox522_Click(sender As Object, e As EventArgs) Handles PictureBox522.Click
        ' dash is the Unicode hyphen character. It is distinct from the ASCII hyphen-minus and
        ' from ndash and mdash, which have their own names.
        Me.RichTextBox3.SelectedText = "&dash;"
    End Sub

    Private Sub PictureBox523_Click(sender As Object, e As EventArgs) Handles PictureBox523.Click
        ' period decodes to the ASCII full stop, so it renders the same as a typed one.
        Me.RichTextBox3.SelectedText = "&period;"
    End Sub

    Private Sub PictureBox524_Click(sender As Object, e As EventArgs) Handles PictureBox524.Click
        ' sol, bsol, vert and lowbar decode to the ASCII slash, backslash, vertical bar and
        ' underscore, so each renders the same as the typed character.
        Me.RichTextBox3.SelectedText = "&sol;"
    End Sub

    Private Sub PictureBox525_Click(sender As Object, e As EventArgs) Handles PictureBox525.Click
        Me.RichTextBox3.SelectedText = "&bsol;"
    End Sub

    Private Sub PictureBox526_Click(sender As Object, e As EventArgs) Handles PictureBox526.Click
        Me.RichTextBox3.SelectedText = "&vert;"
    End Sub

    Private Sub PictureBox527_Click(sender As Object, e As EventArgs) Handles PictureBox527.Click
        Me.RichTextBox3.SelectedText = "&lowbar;"
    End Sub

    Private Sub PictureBox528_Click(sender As Object, e As EventArgs) Handles PictureBox528.Click
        ' ndash and mdash are the en dash and em dash from the HTML 4 special set, distinct from
        ' each other and from dash.
        Me.RichTextBox3.SelectedText = "&ndash;"
    End Sub

    Private Sub PictureBox529_Click(sender As Object, e As EventArgs) Handles PictureBox529.Click
        Me.RichTextBox3.SelectedText = "&mdash;"
    End Sub

    Private Sub PictureBox530_Click(sender As Object, e As EventArgs) Handles PictureBox530.Click
        ' horbar is the horizontal bar, another dash-like character besides dash, ndash and mdash,
        ' and the name exists only in HTML5.
        Me.RichTextBox3.SelectedText = "&horbar;"
    End Sub

    Private Sub PictureBox531_Click(sender As Object, e As EventArgs) Handles PictureBox531.Click
        ' hellip is a single ellipsis character, so the decoded text is one character long where
        ' three periods would be three.
        Me.RichTextBox3.SelectedText = "&hellip;"
    End Sub

    Private Sub PictureBox532_Click(sender As Object, e As EventArgs) Handles PictureBox532.Click
        ' bull is the bullet from the HTML 4 symbol set. middot on the next handler is the Latin-1
        ' middle dot, a different character.
        Me.RichTextBox3.SelectedText = "&bull;"
    End Sub

    Private Sub PictureBox533_Click(sender As Object, e As EventArgs) Handles PictureBox533.Click
        Me.RichTextBox3.SelectedText = "&middot;"
    End Sub

    Private Sub PictureBox534_Click(sender As Object, e As EventArgs) Handles PictureBox534.Click
        Me.RichTextBox3.SelectedText = "&Dagger;"
    End Sub

    Private Sub PictureBox535_Click(sender As Object, e As EventArgs) Handles PictureBox535.Click
        ' sbquo and bdquo are the single and double low-9 quotation marks from the HTML 4 special
        ' set. sbquo is not the same character as comma.
        Me.RichTextBox3.SelectedText = "&sbquo;"
    End Sub

    Private Sub PictureBox536_Click(sender As Object, e As EventArgs) Handles PictureBox536.Click
        Me.RichTextBox3.SelectedText = "&bdquo;"
    End Sub

    Private Sub PictureBox537_Click(sender As Object, e As EventArgs) Handles PictureBox537.Click
        ' In HTML5, lang and rang decode to the mathematical angle brackets. HTML 4 mapped the
        ' same names to different code points, so the two standards give different characters for
        ' this literal.
        Me.RichTextBox3.SelectedText = "&lang;"
    End Sub

    Private Sub PictureBox538_Click(sender As Object, e As EventArgs) Handles PictureBox538.Click
        Me.RichTextBox3.SelectedText = "&rang;"
    End Sub

    Private Sub PictureBox539_Click(sender As Object, e As EventArgs) Handles PictureBox539.Click
        ' lceil, rceil, lfloor and rfloor are the ceiling and floor brackets from the HTML 4
        ' symbol set. Each side is a separate character, so a matched pair takes two clicks.
        Me.RichTextBox3.SelectedText = "&lceil;"
    End Sub

    Private Sub PictureBox540_Click(sender As Object, e As EventArgs) Handles PictureBox540.Click
        Me.RichTextBox3.SelectedText = "&rceil;"
    End Sub

    Private Sub PictureBox541_Click(sender As Object, e As EventArgs) Handles PictureBox541.Click
        Me.RichTextBox3.SelectedText = "&lfloor;"
    End Sub

    Private Sub PictureBox542_Click(sender As Object, e As EventArgs) Handles PictureBox542.Click
        Me.RichTextBox3.SelectedText = "&rfloor;"
    End Sub

    Private Sub PictureBox543_Click(sender As Object, e As EventArgs) Handles PictureBox543.Click
        ' lopar and ropar are the left and right white parentheses. They are HTML5-only names, and
        ' their characters differ from those of lpar and rpar.
        Me.RichTextBox3.SelectedText = "&lopar;"
    End Sub

    Private Sub PictureBox544_Click(sender As Object, e As EventArgs) Handles PictureBox544.Click
        Me.RichTextBox3.SelectedText = "&ropar;"
    End Sub

    Private Sub PictureBox545_Click(sender As Object, e As EventArgs) Handles PictureBox545.Click
        ' lbrke and rbrke are square brackets with an underbar and the last handlers in the file.
        ' Like lopar and ropar, they have names only in HTML5.
        Me.RichTextBox3.SelectedText = "&lbrke;"
    End Sub

    Private Sub PictureBox546_Click(sender As Object, e As EventArgs) Handles PictureBox546.Click
        Me.RichTextBox3.SelectedText = "&rbrke;"
    End Sub

End Class
