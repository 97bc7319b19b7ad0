Imports DevComponents.DotNetBar

''' <summary>
''' Writes a calculation report through Word, shared by the report buttons of the element screens:
''' Inizia opens Word with a titled document and the progress window, Sezione and Voce add the
''' screen's data and results, Mostra hands the document to the user.
''' </summary>
Module ScritturaRelazione

    Public Sub Inizia(titolo As String)
        oWord = CreateObject("Word.Application")
        oDoc = oWord.Documents.Add()
        BarraCaricamentoRelazione.PBRelazione.Value = 0
        BarraCaricamentoRelazione.Show()
        Scrivi(titolo, True, 16)
    End Sub

    ''' <summary>A heading; each one advances the progress bar.</summary>
    Public Sub Sezione(testo As String)
        BarraCaricamentoRelazione.PBRelazione.Value = Math.Min(BarraCaricamentoRelazione.PBRelazione.Value + 10, 90)
        Scrivi(testo, True, 13)
    End Sub

    ''' <summary>One value, as "name: value unit".</summary>
    Public Sub Voce(nome As String, valore As Object, Optional unita As String = "")
        Scrivi(nome & ": " & valore & If(unita = "", "", " " & unita), False, 11)
    End Sub

    Private Sub Scrivi(testo As String, grassetto As Boolean, dimensione As Single)
        Dim paragrafo = oDoc.Paragraphs.Add()
        paragrafo.Range.Text = testo
        paragrafo.Range.Font.Bold = grassetto
        paragrafo.Range.Font.Size = dimensione
    End Sub

    ''' <summary>Closes the progress window and makes Word, with the report, visible.</summary>
    Public Sub Mostra()
        BarraCaricamentoRelazione.PBRelazione.Value = 100
        BarraCaricamentoRelazione.Close()
        oWord.Visible = True
    End Sub

    ''' <summary>
    ''' Says that the report could not be written. The progress window is closed first, as it
    ''' stays on top of the message.
    ''' </summary>
    Public Sub Errore(ex As Exception)
        BarraCaricamentoRelazione.Close()
        MessageBoxEx.EnableGlass = False
        MessageBoxEx.ButtonsDividerVisible = False
        MessageBoxEx.Show("Non è stato possibile generare la relazione: " & ex.Message, "ATTENZIONE")
    End Sub

End Module
