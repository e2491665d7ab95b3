''' <summary>
''' DueMesi registers May and June 2023 for a new worker and opens the STAMPE page. Each test
''' answers the prompts with Rispondi, clicks a print or export button, and reads the written PDF
''' texts with RegistrationTests.TestiPdf. Results are compared with sums queried from
''' fogli_presenza. Archivio builds a path in the selected worker's archive folder, taking the id
''' from the node's ToolTipText.
''' </summary>
Public Class StatementTests

    ''' <summary>A new worker with May and June 2023 registered, on his STAMPE page.</summary>
    Private Shared Function DueMesi(ByVal cognome As String) As obridex
        Dim finestra = RegistrationTests.Nuovo(cognome)
        finestra.command2.PerformClick()
        finestra.command2.PerformClick()
        finestra.tabella.SelectedTab = finestra.TabPage5
        Return finestra
    End Function

    Private Shared Function Archivio(ByVal finestra As obridex, ByVal file As String) As String
        Return percorso_locale(archivio_dir & finestra.TreeView1.SelectedNode.ToolTipText & "\" & file)
    End Function

    <Fact>
    Public Sub TheCudOfAYearSumsItsRegisteredMonths()
        Dim finestra = DueMesi("Villa")
        Dim l_id = finestra.TreeView1.SelectedNode.ToolTipText
        Rispondi("2023")
        finestra.arbutton_4.PerformClick()
        Dim testi = RegistrationTests.TestiPdf(Archivio(finestra, "CUD\CUD_2023.pdf"))
        ' In the CUD the amount is the text right after its label, compared to two decimals with
        ' the sum of both registered months.
        Assert.Equal(RegistrationTests.Leggi("SELECT SUM(retr_lorda) FROM fogli_presenza WHERE l_id = ?", l_id), rendinumero(testi(testi.IndexOf("retribuzione lorda") + 1)), 2)
        Assert.Equal(RegistrationTests.Leggi("SELECT SUM(ritenute + conguaglio_mese_lav) FROM fogli_presenza WHERE l_id = ?", l_id), rendinumero(testi(testi.IndexOf("contributi a carico del lavoratore") + 1)), 2)
        Rispondi("2022")
        finestra.arbutton_4.PerformClick()
        ' A year with no registered months gives a message and writes no file.
        Assert.Contains(Messaggi, Function(m) m.Contains("Nessun cedolino registrato nel 2022"))
        Assert.False(IO.File.Exists(Archivio(finestra, "CUD\CUD_2022.pdf")))
    End Sub

    ''' <summary>June 2023 ends on a Friday: its last week, running into July, is paid with the third quarter.</summary>
    <Fact>
    Public Sub TheQuarterlyStatementPutsEachWeekInItsQuarter()
        Dim finestra = DueMesi("Costa")
        Rispondi("2023")
        finestra.arbutton_5.PerformClick()
        Dim testi = RegistrationTests.TestiPdf(Archivio(finestra, "CONTRIBUTI\CONTRIBUTI_TRIMESTRALI_2023.pdf"))
        Dim terzo As Integer = testi.IndexOf("3° trimestre 2023")
        ' The range stops one short of the end, so testi(i + 1) is always in range. The text after
        ' each "06/2023" is its week label.
        Dim giugno = Enumerable.Range(0, testi.Count - 1).Where(Function(i) testi(i) = "06/2023").ToList()
        ' Weeks of June printed before the third-quarter heading belong to the second quarter.
        Assert.Equal({"sett. 1", "sett. 2", "sett. 3", "sett. 4"}, giugno.Where(Function(i) i < terzo).Select(Function(i) testi(i + 1)))
        Assert.Equal({"sett. 5"}, giugno.Where(Function(i) i > terzo).Select(Function(i) testi(i + 1)))
    End Sub

    <Fact>
    Public Sub TheBatchWritesTheStatementOfEveryWorkerWithMonthsInTheYear()
        Dim finestra = DueMesi("Fontana")
        ' All CUD folders are deleted first, so only files written by this batch can satisfy the
        ' check below.
        For Each cartella In IO.Directory.GetDirectories(percorso_locale(archivio_dir), "CUD", IO.SearchOption.AllDirectories)
            IO.Directory.Delete(cartella, True)
        Next
        ' The answers are the menu choice, the year and then Cancel.
        Rispondi("stampa tutti i CUD", "2023", "Cancel")
        finestra.ARBUTTON3.PerformClick()
        For Each lavoratore In finestra.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).SelectMany(Function(datore) datore.Nodes.Cast(Of TreeNode))
            Dim mesi As Integer = RegistrationTests.Leggi("SELECT COUNT(*) FROM fogli_presenza WHERE l_id = ? AND mese >= ? AND mese < ?", lavoratore.ToolTipText, New Date(2023, 1, 1), New Date(2024, 1, 1))
            ' A file must exist exactly when the worker has at least one month in 2023, counted
            ' from 1 January up to but not including 1 January 2024.
            Assert.Equal(mesi > 0, IO.File.Exists(percorso_locale(archivio_dir & lavoratore.ToolTipText & "\CUD\CUD_2023.pdf")))
        Next
    End Sub

    <Fact>
    Public Sub TheTextExportHoldsALinePerRecord()
        Dim finestra = MainWindowTests.Avvio()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "anagrafiche-" & Guid.NewGuid().ToString("N") & ".txt")
        Rispondi("ESPORTA anagrafiche datore/lavoratore su FILE di testo", file, "Cancel")
        finestra.ARBUTTON3.PerformClick()
        Dim righe = IO.File.ReadAllLines(file)
        ' The export writes two lines beyond one line per employer and per worker record.
        Assert.Equal(2 + CInt(RegistrationTests.Leggi("SELECT COUNT(*) FROM Datoredilavoro")) + CInt(RegistrationTests.Leggi("SELECT COUNT(*) FROM lavoratore")), righe.Length)
        Assert.Contains(righe, Function(r) r.StartsWith("1;1;Bianchi;Maria;"))
    End Sub

    <Fact>
    Public Sub TheLd09FormHoldsTheWorkersTaxCode()
        Dim finestra = RegistrationTests.Nuovo("Rizzo")
        Dim l_id = finestra.TreeView1.SelectedNode.ToolTipText
        apri_con_parametri(rsEsegui, "UPDATE lavoratore SET codfisc = ? WHERE l_id = ?", "RZZSRA80A41H501Z", l_id)
        ' The tax code is written straight to the table, so the tree is reloaded for the window to
        ' read it before the page is opened.
        ricarica_albero_e_seleziona(2, l_id)
        finestra.tabella.SelectedTab = finestra.TabPage5
        Rispondi("STAMPA MODULO LD09")
        finestra.command5.PerformClick()
        Assert.Contains(RegistrationTests.TestiPdf(Archivio(finestra, "LD09\LD09.pdf")), Function(t) t.Contains("RZZSRA80A41H501Z"))
    End Sub

    <Fact>
    Public Sub TheLd09FormAnswersBoardAndLodgingFromTheWorkersMeals()
        Dim finestra = RegistrationTests.Nuovo("Longo")
        Dim risposte As New List(Of String)
        For Each pranzo In {0, 2.08}
            apri_con_parametri(rsEsegui, "UPDATE lavoratore SET pranzo = ? WHERE l_id = ?", pranzo, finestra.TreeView1.SelectedNode.ToolTipText)
            ricarica_albero_e_seleziona(2, finestra.TreeView1.SelectedNode.ToolTipText)
            finestra.tabella.SelectedTab = finestra.TabPage5
            ' NelDialogo's callback receives the form that the click opens. It records ComboBox2
            ' and closes the form so the click can return.
            NelDialogo(Sub(modulo)
                           risposte.Add(CType(modulo, Stampa_ld09).ComboBox2.Text)
                           modulo.Close()
                       End Sub)
            finestra.command5.PerformClick()
        Next
        ' A zero meal value answers NO and a non-zero one answers SI.
        Assert.Equal({"NO", "SI"}, risposte)
    End Sub
End Class
