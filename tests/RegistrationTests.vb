Imports iTextSharp.text.pdf

Public Class RegistrationTests

    ''' <summary>A new worker (700 a month, 20 hours a week, calculated to April 2023) on his CEDOLINO page.</summary>
    Friend Shared Function Nuovo(ByVal cognome As String) As obridex
        Dim finestra = MainWindowTests.Avvio()
        finestra.tabella.SelectedTab = finestra.TabPage4
        ' The new worker belongs to the first employer under the root node, whose id is read from
        ' that node's ToolTipText. The tree is then reloaded with the new worker selected.
        ricarica_albero_e_seleziona(2, MainWindowTests.AggiungiMensile(finestra.TreeView1.Nodes(0).Nodes(0).ToolTipText, cognome, 700, 4))
        Return finestra
    End Function

    Friend Shared Function Leggi(ByVal sql As String, ByVal ParamArray valori() As Object) As Object
        apri_con_parametri(TABSET_edit, sql, valori)
        ' The value is assigned to the function name before Close runs. Close leaves TABSET_edit
        ' free for the next query. A query with no rows yields Nothing.
        Leggi = If(TABSET_edit.EOF, Nothing, TABSET_edit.Fields(0).Value)
        TABSET_edit.Close()
    End Function

    Private Shared Function Lavoratore(ByVal finestra As obridex) As Integer
        ' Tree nodes carry the record id in ToolTipText. Val turns it into a number, and the
        ' number is narrowed to Integer on return.
        Return Val(finestra.TreeView1.SelectedNode.ToolTipText)
    End Function

    ''' <summary>The texts the first page of the PDF file shows, in the order they are written.</summary>
    Friend Shared Function TestiPdf(ByVal file As String) As List(Of String)
        ' The first page's raw content stream is decoded as Windows-1252, so each byte maps to one
        ' character.
        Dim contenuto As String = Text.Encoding.GetEncoding(1252).GetString(New PdfReader(file).GetPageContent(1))
        ' The pattern captures each literal string followed by the Tj show-text operator. Escaped
        ' characters inside the parentheses are allowed, so "(a\)b) Tj" yields "a\)b".
        Return Text.RegularExpressions.Regex.Matches(contenuto, "\(((?:\\.|[^\\)])*)\)\s*Tj").Cast(Of Text.RegularExpressions.Match)().Select(
            Function(m) Text.RegularExpressions.Regex.Replace(m.Groups(1).Value, "\\([0-7]{3}|.)", Function(c) If(c.Groups(1).Value.Length = 3, ChrW(Convert.ToInt32(c.Groups(1).Value, 8)).ToString(), c.Groups(1).Value))).ToList()
    End Function

    ''' <summary>The amount the payslip in file prints beside "NETTO A PAGARE".</summary>
    Private Shared Function NettoStampato(ByVal file As String) As Double
        Dim testi = TestiPdf(file)
        ' The amount is the second text after the label, not the one right after it.
        Return rendinumero(testi(testi.IndexOf("NETTO A PAGARE") + 2))
    End Function

    <Fact>
    Public Sub RegisteringAMonthWritesItsRowsAndMovesTheWorkerOn()
        Dim finestra = Nuovo("Moretti")
        finestra.causale.Items.Cast(Of ListViewItem).First(Function(r) r.Text = "F").Selected = True
        finestra.causale_ore.Text = ""
        finestra.causale_dal.Text = "10"
        finestra.causale_al.Text = "10"
        finestra.command3.PerformClick()
        ' The net is read from the screen before command2 registers the month, so it can be
        ' compared with the stored row.
        Dim netto As Double = rendinumero(finestra.retr_netta.Text)
        finestra.command2.PerformClick()
        Dim l_id = Lavoratore(finestra)
        Assert.Equal(netto, Leggi("SELECT retr_netta FROM fogli_presenza WHERE l_id = ? AND mese = ?", l_id, New Date(2023, 5, 1)))
        Assert.Equal(4.0, Leggi("SELECT G10 FROM fogli_presenza_dettagli WHERE l_id = ? AND cod_causale = 'F'", l_id))
        ' For a worker calculated to April, the month registered is May. S2 holds 20 here,
        ' matching the 20 weekly hours, even though day 10 was marked F.
        Assert.Equal(20.0, Leggi("SELECT S2 FROM contributi_trimestrali WHERE l_id = ? AND anno = 2023 AND mese = 5", l_id))
        Assert.Equal(New Date(2023, 5, 1), Leggi("SELECT ultimo_mese_calcolato FROM lavoratore WHERE l_id = ?", l_id))
        Assert.Equal("periodo di calcolo: GIU 2023", finestra.TITOLO.Text)
        Assert.Equal({"05/2023"}, finestra.vedi_cedolino.Items.Cast(Of String)())
        ' The payslip is archived under the worker's id, the year and the Italian month name.
        Assert.True(IO.File.Exists(percorso_locale(archivio_dir & l_id & "\CEDOLINI\2023\maggio.pdf")))
    End Sub

    <Fact>
    Public Sub TheTfrAfterTwoMonthsIsTheSumOfBoth()
        Dim finestra = Nuovo("Conti")
        ' tfr_mese is read before each registration because registering moves the page on to the
        ' next month.
        Dim maggio As Double = rendinumero(finestra.tfr_mese.Text)
        finestra.command2.PerformClick()
        Dim giugno As Double = rendinumero(finestra.tfr_mese.Text)
        finestra.command2.PerformClick()
        ' The tfr total is compared to two decimal places, since it is a sum of rounded monthly
        ' amounts.
        Assert.Equal(maggio + giugno, Leggi("SELECT tfr FROM lavoratore WHERE l_id = ?", Lavoratore(finestra)), 2)
        ' The "standard" format prints the sum with two decimals and thousands separators, the way
        ' the page shows it.
        Assert.Equal(Format(maggio + giugno, "standard"), finestra.tfr_mese_prec.Text)
    End Sub

    <Fact>
    Public Sub AMonthRegisteredAlreadyOrAfterTheDismissalIsRefused()
        Dim finestra = Nuovo("Greco")
        finestra.command2.PerformClick()
        Dim l_id = Lavoratore(finestra)
        ' ultimo_mese_calcolato is put back to April, so the next month offered is May again,
        ' which already has a row. The tree is reloaded so the window reads the changed record.
        apri_con_parametri(rsEsegui, "UPDATE lavoratore SET ultimo_mese_calcolato = ? WHERE l_id = ?", New Date(2023, 4, 1), l_id)
        ricarica_albero_e_seleziona(2, l_id)
        Rispondi()
        finestra.command2.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("già registrato"))
        ' Now the next month is June, which starts after the dismissal on 20 May.
        apri_con_parametri(rsEsegui, "UPDATE lavoratore SET ultimo_mese_calcolato = ?, licenziato_il = ? WHERE l_id = ?", New Date(2023, 5, 1), New Date(2023, 5, 20), l_id)
        ricarica_albero_e_seleziona(2, l_id)
        Rispondi()
        finestra.command2.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("cessato"))
        ' The single row proves neither refused attempt wrote a month.
        Assert.Equal(1, CInt(Leggi("SELECT COUNT(*) FROM fogli_presenza WHERE l_id = ?", l_id)))
    End Sub

    <Fact>
    Public Sub RestoringAMonthRemovesTheLaterOnes()
        Dim finestra = Nuovo("Ferri")
        Dim maggio As Double = rendinumero(finestra.tfr_mese.Text)
        finestra.command2.PerformClick()
        finestra.command2.PerformClick()
        Dim l_id = Lavoratore(finestra)
        ' The list offers the newest month first.
        Assert.Equal({"06/2023", "05/2023"}, finestra.ripristina_cedolino.Items.Cast(Of String)())
        finestra.ripristina_cedolino.SelectedItem = "05/2023"
        Rispondi("SI")
        ' Setting SelectedItem in code does not raise SelectionChangeCommitted, which WinForms
        ' raises only for user changes. The handler is therefore run through the protected
        ' OnSelectionChangeCommitted. The "SI" answer confirms the restore.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(finestra.ripristina_cedolino, {EventArgs.Empty})
        Assert.Equal(1, CInt(Leggi("SELECT COUNT(*) FROM fogli_presenza WHERE l_id = ?", l_id)))
        ' Restoring May keeps the May row and removes June's attendance row, June's contributions
        ' and June's share of tfr.
        Assert.Null(Leggi("SELECT mese FROM contributi_trimestrali WHERE l_id = ? AND mese = 6", l_id))
        Assert.Equal(maggio, Leggi("SELECT tfr FROM lavoratore WHERE l_id = ?", l_id), 2)
        Assert.Equal("periodo di calcolo: GIU 2023", finestra.TITOLO.Text)
    End Sub

    <Fact>
    Public Sub TheDraftPrintsTheNetThatIsSimulatedAndRegistered()
        Dim finestra = Nuovo("Marino")
        Dim prima = IO.Directory.GetFiles(IO.Path.GetTempPath(), "facsimile_cedolino_*.pdf")
        finestra.command1.PerformClick()
        ' Only the new draft is taken, by subtracting the files that existed before. Single fails
        ' if no new file or more than one appears.
        Dim netto As Double = NettoStampato(IO.Directory.GetFiles(IO.Path.GetTempPath(), "facsimile_cedolino_*.pdf").Except(prima).Single())
        Assert.Equal(SIMULA_stampa_cedolino(), netto)
        Dim l_id = Lavoratore(finestra)
        finestra.command2.PerformClick()
        Assert.Equal(netto, Leggi("SELECT retr_netta FROM fogli_presenza WHERE l_id = ?", l_id))
        Assert.Equal(netto, NettoStampato(percorso_locale(archivio_dir & l_id & "\CEDOLINI\2023\maggio.pdf")))
    End Sub

    <Fact>
    Public Sub AnEmployerSelectedAfterAWorkerOffersNoPayslipActions()
        Dim finestra = Nuovo("Bruno")
        Assert.True(finestra.command2.Visible)
        finestra.TreeView1.SelectedNode = finestra.TreeView1.SelectedNode.Parent
        ' The sum of all workers' julianday values serves as one figure for every last calculated
        ' month. A change to any single worker would move it.
        Dim mesi = Leggi("SELECT SUM(julianday(ultimo_mese_calcolato)) FROM lavoratore")
        finestra.command2.PerformClick()
        Assert.False(finestra.command1.Visible Or finestra.command2.Visible Or finestra.bottone13a.Visible)
        Assert.Equal(0, finestra.vedi_cedolino.Items.Count + finestra.ripristina_cedolino.Items.Count)
        Assert.Equal(mesi, Leggi("SELECT SUM(julianday(ultimo_mese_calcolato)) FROM lavoratore"))
    End Sub

    <Fact>
    Public Sub TheDraftsPayLinesOfAMonthlyWorkerAddUpToTheGross()
        Dim finestra = Nuovo("Riva")
        For Each assenza In {({"F", "10", "10"}), ({"M", "16", "18"})}
            finestra.causale.Items.Cast(Of ListViewItem).First(Function(r) r.Text = assenza(0)).Selected = True
            finestra.causale_ore.Text = ""
            finestra.causale_dal.Text = assenza(1)
            finestra.causale_al.Text = assenza(2)
            finestra.command3.PerformClick()
        Next
        Dim prima = IO.Directory.GetFiles(IO.Path.GetTempPath(), "facsimile_cedolino_*.pdf")
        finestra.command1.PerformClick()
        Dim testi = TestiPdf(IO.Directory.GetFiles(IO.Path.GetTempPath(), "facsimile_cedolino_*.pdf").Except(prima).Single())
        Dim inizio As Integer = testi.IndexOf("retribuzione ordinaria"), totale As Integer = testi.IndexOf("TOTALE LORDO")
        ' Each pay line is three texts starting at "retribuzione ordinaria", with the amount
        ' third. For example, if inizio = 40 and totale = 49, there are (49 − 40) \ 3 = 3 lines,
        ' with amounts at 42, 45 and 48.
        Dim righe = Enumerable.Range(0, (totale - inizio) \ 3).Select(Function(r) rendinumero(testi(inizio + 3 * r + 2))).ToList()
        Assert.Equal(rendinumero(testi(totale + 2)), righe.Sum(), 2)
        ' The printed gross must also equal, character for character, the gross shown on the page.
        Assert.Equal(finestra.retr_lorda.Text, testi(totale + 2))
    End Sub

    <Fact>
    Public Sub TheSamePayslipFileCanBeWrittenAgainAtOnce()
        Nuovo("Testa")
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "cedolino_" & Guid.NewGuid().ToString("N") & ".pdf")
        Dim netto As Double = stampa.stampa_cedolino(file, "FACSIMILE CEDOLINO")
        ' Writing the same path a second time must succeed over the existing file and return the
        ' same net.
        Assert.Equal(netto, stampa.stampa_cedolino(file, "FACSIMILE CEDOLINO"))
        Assert.Equal(netto, NettoStampato(file))
        IO.File.Delete(file)
    End Sub
End Class
