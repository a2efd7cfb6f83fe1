Imports System.Reflection
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing

' Windows Forms vive su un solo display: i test non girano in parallelo.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Aiuti dei test: aprono Form1 come il programma, rispondono alle finestre modali
''' (dialoghi e messaggi) come una persona e scrivono i documenti Word di prova.
''' </summary>
Module Schermo

    Function NuovoForm() As Form1
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Alla prossima finestra modale che si apre esegue azione, dal thread dell'interfaccia.
    Sub AllaFinestra(azione As Action(Of Form))
        Dim aperte = Application.OpenForms.Count
        Dim orologio As New Timer With {.Interval = 100}
        AddHandler orologio.Tick,
            Sub()
                If Application.OpenForms.Count <= aperte Then Return
                orologio.Stop()
                orologio.Dispose()
                azione(Application.OpenForms(Application.OpenForms.Count - 1))
            End Sub
        orologio.Start()
    End Sub

    ' Scrive il percorso nella casella "File name:" del dialogo di Mono e conferma.
    Sub ScegliFile(percorso As String)
        AllaFinestra(
            Sub(dialogo)
                Dim etichetta = dialogo.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                dialogo.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = etichetta.Top).Text = percorso
                CType(dialogo.AcceptButton, Button).PerformClick()
            End Sub)
    End Sub

    ' Conferma il dialogo delle cartelle, aperto sulla cartella già scelta.
    Sub ConfermaCartella()
        AllaFinestra(Sub(dialogo) CType(dialogo.AcceptButton, Button).PerformClick())
    End Sub

    ' Esegue azione chiudendo il messaggio che apre; restituisce i testi dei messaggi chiusi.
    Function AlMessaggioDopo(azione As Action) As List(Of String)
        Dim testi As New List(Of String)
        AllaFinestra(
            Sub(messaggio)
                testi.Add(CStr(messaggio.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(messaggio)))
                messaggio.Close()
            End Sub)
        azione()
        Return testi
    End Function

    ' Clic su un controllo che non ha PerformClick, come una PictureBox.
    Sub Clic(controllo As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controllo, {EventArgs.Empty})
    End Sub

    ' Ogni paragrafo è una serie di tratti (testo, stile): lo stile contiene "b" per grassetto,
    ' "i" per corsivo, "l" per un tratto dentro un collegamento.
    Function CreaDocx(ParamArray paragrafi As (String, String)()()) As String
        Dim percorso = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".docx")
        Using documento = WordprocessingDocument.Create(percorso, WordprocessingDocumentType.Document)
            Dim principale = documento.AddMainDocumentPart()
            Dim corpo As New W.Body()
            For Each tratti In paragrafi
                Dim paragrafo As New W.Paragraph()
                For Each tratto In tratti
                    Dim proprieta As New W.RunProperties()
                    If tratto.Item2.Contains("b") Then proprieta.Append(New W.Bold())
                    If tratto.Item2.Contains("i") Then proprieta.Append(New W.Italic())
                    Dim run As New W.Run(proprieta, New W.Text(tratto.Item1) With {.Space = SpaceProcessingModeValues.Preserve})
                    If tratto.Item2.Contains("l") Then
                        Dim id = principale.AddHyperlinkRelationship(New Uri("https://example.com/"), True).Id
                        paragrafo.Append(New W.Hyperlink(run) With {.Id = id})
                    Else
                        paragrafo.Append(run)
                    End If
                Next
                corpo.Append(paragrafo)
            Next
            principale.Document = New W.Document(corpo)
        End Using
        Return percorso
    End Function

End Module
