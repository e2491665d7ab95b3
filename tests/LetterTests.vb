''' <summary>
''' These tests generate letters from the STAMPE page of the main window for the worker Bianchi,
''' then read the .rtf files back from his LETTERE folder. CartellaLettere shows that page and
''' builds the folder path from archivio_dir and the selected node's ToolTipText. Before each button
''' click, Rispondi queues the answer for the message box the click opens, and the file is read only
''' after PerformClick returns. The tests cover names and dates, an existing file being renamed or
''' skipped, special characters decoded from RTF, and bold and line layout.
''' </summary>
Public Class LetterTests

    ''' <summary>The worker's letters folder, with the STAMPE page of Bianchi shown.</summary>
    Private Shared Function CartellaLettere(ByVal finestra As obridex) As String
        finestra.tabella.SelectedTab = finestra.TabPage5
        ' The selected worker node's ToolTipText names the subfolder under archivio_dir.
        Return percorso_locale(archivio_dir & finestra.TreeView1.SelectedNode.ToolTipText & "\LETTERE\")
    End Function

    <Fact>
    Public Sub EachLetterIsWrittenForTheWorkerAndHisEmployer()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        Dim cartella As String = CartellaLettere(finestra)
        ' This is today's date in the Italian long form, for example "15 marzo 2023" for 15 March
        ' 2023.
        Dim oggi As String = Now.ToString("dd MMMM yyyy", Globalization.CultureInfo.GetCultureInfo("it-IT"))
        ' Each entry holds a button, a file name and a date text: the hiring letter writes the
        ' hire date in long form, the dismissal letter writes it as dd/MM/yyyy, and the others
        ' write today's date.
        For Each lettera In {({finestra.arbutton_6, "LETTERA_ASSUNZIONE", "15 marzo 2023"}), ({finestra.arbutton_7, "LETTERA_LICENZIAMENTO", "15/03/2023"}),
                             ({finestra.arbutton_2, "INIZIO_OSPITALITA", oggi}), ({finestra.arbutton_3, "FINE_OSPITALITA", oggi}),
                             ({finestra.arbutton_1, "NULLA_A_PRETENDERE", oggi}), ({finestra.arbutton_13, "LETTERA", oggi})}
            Rispondi("NO")
            CType(lettera(0), Button).PerformClick()
            Dim testo As String = IO.File.ReadAllText(cartella & lettera(1) & ".rtf")
            ' Both names appear in upper case in the file, even though they were stored with only
            ' their first letter capitalised.
            Assert.Contains("BIANCHI MARIA", testo)
            Assert.Contains("ROSSI ANNA", testo)
            Assert.Contains(lettera(2), testo)
        Next
    End Sub

    <Fact>
    Public Sub ALetterAlreadyThereGetsANewNameOrNoneAtTheUsersChoice()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        Dim cartella As String = CartellaLettere(finestra)
        Rispondi()
        ' The first click makes sure at least one LETTERA file exists before the count is taken.
        finestra.arbutton_13.PerformClick()
        Dim quante As Integer = IO.Directory.GetFiles(cartella, "LETTERA*.rtf").Length
        Rispondi("NO")
        finestra.arbutton_13.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("ESISTE GIA'"))
        ' Answering "NO" to the "ESISTE GIA'" box writes the letter under a new name, so there is
        ' one more file.
        Assert.Equal(quante + 1, IO.Directory.GetFiles(cartella, "LETTERA*.rtf").Length)
        Rispondi("Cancel")
        finestra.arbutton_13.PerformClick()
        ' "Cancel" writes nothing, so the count stays as it was.
        Assert.Equal(quante + 1, IO.Directory.GetFiles(cartella, "LETTERA*.rtf").Length)
    End Sub

    <Fact>
    Public Sub TheLettersReadBackWithEuroApostropheDegreeAndBackslash()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        ' The parent node's ToolTipText gives the employer's dl_id for the parameterised UPDATE.
        apri_con_parametri(rsEsegui, "UPDATE Datoredilavoro SET num_civico = ?, num_civico_lettera = ? WHERE dl_id = ?", "12", "B", Val(finestra.TreeView1.SelectedNode.Parent.ToolTipText))
        ' Selecting again reloads the worker's pages, so the letters use the new house number.
        MainWindowTests.Seleziona("Bianchi")
        Dim cartella As String = CartellaLettere(finestra)
        For Each lettera In {({finestra.arbutton_6, "LETTERA_ASSUNZIONE", "LORDA DI € "}), ({finestra.arbutton_7, "LETTERA_LICENZIAMENTO", "dell’art. 2118"})}
            ' Deleting the file first makes the letter that is read back the fresh one, not a copy
            ' renamed because the file already existed.
            IO.File.Delete(cartella & lettera(1) & ".rtf")
            Rispondi("NO")
            CType(lettera(0), Button).PerformClick()
            ' Loading the Rtf property decodes the file's escapes, so Text holds the real €, ’ and
            ' ° characters.
            Dim lettore As New RichTextBox With {.Rtf = IO.File.ReadAllText(cartella & lettera(1) & ".rtf")}
            Assert.Contains(lettera(2), lettore.Text)
            ' The number and its letter are joined by a backslash, as in "n°12\B".
            Assert.Contains("n°12\B", lettore.Text)
        Next
    End Sub

    ''' <summary>The hiring letter opens with the employer in bold 12 pt; the hosting notice gives the tax code a line of its own.</summary>
    <Fact>
    Public Sub TheHiringLetterHeadsInBoldAndTheHostingNoticeGoesLineByLine()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        Dim cartella As String = CartellaLettere(finestra)
        For Each lettera In {({finestra.arbutton_6, "LETTERA_ASSUNZIONE"}), ({finestra.arbutton_2, "INIZIO_OSPITALITA"})}
            IO.File.Delete(cartella & lettera(1) & ".rtf")
            Rispondi("NO")
            CType(lettera(0), Button).PerformClick()
        Next
        Dim assunzione As New RichTextBox With {.Rtf = IO.File.ReadAllText(cartella & "LETTERA_ASSUNZIONE.rtf")}
        assunzione.Select(0, 1)
        Assert.True(assunzione.SelectionFont.Bold)
        Assert.Equal(12, assunzione.SelectionFont.Size)
        ' RichTextBox.Text ends its lines with vbLf, so the tax code line must follow a line
        ' break.
        Assert.Contains(vbLf & "- codice fiscale", New RichTextBox With {.Rtf = IO.File.ReadAllText(cartella & "INIZIO_OSPITALITA.rtf")}.Text)
    End Sub
End Class
