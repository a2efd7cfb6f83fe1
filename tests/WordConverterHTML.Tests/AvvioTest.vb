Imports System.Reflection

' L'avvio del programma: MyApplication crea Form1 e la mostra con tutti i controlli al loro posto.
Public Class AvvioTest

    <Fact>
    Sub LAvvioMostraLaFinestraConTuttiIControlli()
        Dim applicazione = GetType(Form1).Assembly.GetType("WordConverterHTML.My.MyApplication")
        Dim difetti As List(Of String) = Nothing
        ' The handler has to be armed before Run, because Run blocks in the message loop until the
        ' window closes. The timer in AllaFinestra fires inside that loop, collects the defects
        ' and closes Form1, and closing Form1 lets Run return.
        AllaFinestra(
            Sub(finestra)
                difetti = TrovaDifetti(CType(finestra, Form1))
                finestra.Close()
            End Sub)
        applicazione.GetMethod("Run", {GetType(String())}).Invoke(Activator.CreateInstance(applicazione, True), {New String() {}})
        ' If the callback never ran, difetti is still Nothing and the assertion fails instead of
        ' passing silently.
        Assert.Empty(difetti)
    End Sub

    ''' <summary>
    ''' Gathers every layout problem as a readable string, so that one failing run reports all of
    ''' them together rather than stopping at the first.
    ''' </summary>
    Private Shared Function TrovaDifetti(f As Form1) As List(Of String)
        Dim d As New List(Of String)
        If f.Text <> "Word Converter Html" Then d.Add("titolo " & f.Text)
        Dim visibili = f.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToList()
        For Each a In visibili
            If Not f.ClientRectangle.Contains(a.Bounds) Then d.Add(a.Name & " fuori dalla finestra")
            ' Each overlapping pair is reported twice, once from each side, for example "A copre
            ' B" and "B copre A". Only the visible top-level controls of the form are compared, so
            ' controls nested inside tab pages are not checked here.
            For Each b In visibili.Where(Function(c) c IsNot a AndAlso c.Bounds.IntersectsWith(a.Bounds))
                d.Add(a.Name & " copre " & b.Name)
            Next
        Next
        For Each c As Control In {f.Button1, f.Button2, f.Button3, f.Button4, f.Button6, f.Button7, f.Button9, f.Button10, f.Button11,
                                  f.Label1, f.Label2, f.Label3, f.Label4, f.Label5, f.Label6, f.Label7, f.Label8, f.Label15, f.CheckBox1}
            If c.Text = "" Then d.Add(c.Name & " senza testo")
        Next
        For Each r In {f.RichTextBox1, f.RichTextBox2, f.RichTextBox3}
            If r.Width < 400 OrElse r.Height < 100 Then d.Add(r.Name & " troppo piccola")
        Next
        If f.MaskedTextBox1.Mask <> "00/00/0000" Then d.Add("maschera " & f.MaskedTextBox1.Mask)
        If f.ProgressBar1.Visible Then d.Add("ProgressBar1 visibile")
        ' The pages of both tab controls are pooled, and the test expects 14 in total.
        Dim schede = f.TabControl1.TabPages.Cast(Of TabPage)().Concat(f.TabControl2.TabPages.Cast(Of TabPage)()).ToList()
        If schede.Count <> 14 Then d.Add(schede.Count & " schede")
        ' TabPage6 is left out of the panel checks. On every other page, Controls(0) must be a
        ' FlowLayoutPanel, or the CType throws instead of adding a defect.
        For Each scheda In schede.Where(Function(s) s IsNot f.TabPage6)
            Dim pannello = CType(scheda.Controls(0), FlowLayoutPanel)
            If scheda.Text = "" OrElse pannello.Dock <> DockStyle.Fill OrElse Not pannello.AutoScroll OrElse pannello.Controls.Count = 0 Then d.Add(scheda.Name)
            ' "As PictureBox" casts each child, so any other kind of control inside a panel throws
            ' rather than being reported. Each image must be 32x32 and have no Image assigned.
            For Each immagine As PictureBox In pannello.Controls
                If immagine.Size <> New Size(32, 32) OrElse immagine.Image IsNot Nothing Then d.Add(immagine.Name)
            Next
        Next
        Return d
    End Function

End Class
