''' <summary>
''' These tests exercise the program's maintenance work: upgrading a template database, checking the
''' contract tables, making a backup, storing a revaluation coefficient and keeping level amounts.
''' Righe counts the rows of a fixed set of tables through RegistrationTests.Leggi. The tests that
''' must change nothing compare those counts before and after. Most tests call MainWindowTests.Avvio
''' first, which points the connection back to the main window's database after other tests switched
''' it. Rispondi() with no answers lets every message box take its default, and Messaggi then shows
''' which texts appeared.
''' </summary>
Public Class MaintenanceTests

    Private Shared ReadOnly tabelle() As String = {"Datoredilavoro", "lavoratore", "fogli_presenza", "cod_contratti", "cod_livelli", "CAUSALI_ORARIE", "tabella_rivalutazioni_istat"}

    Private Shared Function Righe() As Integer()
        Return tabelle.Select(Function(tabella) CInt(RegistrationTests.Leggi("SELECT COUNT(*) FROM " & tabella))).ToArray()
    End Function

    <Fact>
    Public Sub OpeningATemplateDatabaseUpgradesItOnceKeepingItsRows()
        MainWindowTests.Avvio()
        ' NuovoDatabase returns the new file's path and leaves it connected, so the Aggiungi calls
        ' below write into it.
        Dim percorso = NuovoDatabase()
        Aggiungi("Datoredilavoro", "", "cognome", "Rossi")
        ' Sheets left without their worker: the January 2023 correction stops at them, and says so.
        Aggiungi("fogli_presenza", "", "l_id", 999, "mese", New Date(2022, 1, 1), "TFR", 100, "TFR_RIVALUTAZIONE", 150)
        Aggiungi("fogli_presenza", "", "l_id", 999, "mese", New Date(2023, 1, 1))
        Dim livelli As Integer = RegistrationTests.Leggi("SELECT COUNT(*) FROM cod_livelli")
        Rispondi()
        apridb(percorso)
        Assert.Contains(Messaggi, Function(m) m.Contains("AGGIORNA_RIVALUTZIONE_GENNAIO_23"))
        ' The reads below go through a connection made directly to the upgraded file.
        connetti(percorso)
        Assert.Equal(9.974576, RegistrationTests.Leggi("SELECT rivalutazione_ISTAT FROM tabella_rivalutazioni_istat WHERE anno_rivalutazione = 2022 AND mese_rivalutazione = 12"))
        ' Both new levels belong to contract '6', and no other contract gains any.
        Assert.Equal(2, CInt(RegistrationTests.Leggi("SELECT COUNT(*) FROM cod_livelli WHERE cod_contratto = '6'")))
        Assert.Equal(livelli + 2, CInt(RegistrationTests.Leggi("SELECT COUNT(*) FROM cod_livelli")))
        Assert.Equal("Rossi", RegistrationTests.Leggi("SELECT cognome FROM Datoredilavoro"))
    End Sub

    <Fact>
    Public Sub CheckingTheContractTablesAgainChangesNoRowCount()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        Dim prima() As Integer = Righe()
        Rispondi()
        finestra.controllatabelle.PerformClick()
        Assert.Equal(prima, Righe())
    End Sub

    <Fact>
    Public Sub BackupLeavesADatedCopyAndKeepsEveryEmployerAndWorker()
        Dim finestra = MainWindowTests.Avvio()
        Dim prima() As Integer = Righe()
        ' The parts are not zero-padded: on 5 March 2024 the name ends in "_202435.BAK".
        Dim copia As String = DATABASE_NAME & "_" & Year(Now) & Month(Now) & Now.Day & ".BAK"
        Rispondi()
        finestra.ARButton_8.PerformClick()
        Assert.True(IO.File.Exists(percorso_locale(copia)))
        Assert.Contains(Messaggi, Function(m) m.Contains(copia) And m.Contains("compattata"))
        Assert.Equal(prima, Righe())
    End Sub

    <Fact>
    Public Sub ACoefficientTheUserConfirmsIsStored()
        NuovoDatabase()
        Rispondi("3,5")
        ' The coefficient typed in the input box uses a decimal comma, so "3,5" is stored as 3.5
        ' for June 2030.
        Assert.Equal(0, leggi_scrivi_coeff_rivalutazione(0, 0, 0, 2030, 6))
        Assert.Equal(3.5, RegistrationTests.Leggi("SELECT rivalutazione_ISTAT FROM tabella_rivalutazioni_istat WHERE anno_rivalutazione = 2030 AND mese_rivalutazione = 6"))
    End Sub

    ''' <summary>The upgrade on the first opening writes the levels back: their amounts stay the contract's.</summary>
    <Fact>
    Public Sub UpgradedLevelsKeepTheirAmountsAndAPayAtTheMinimumPasses()
        Dim finestra = MainWindowTests.Avvio()
        ' Format with an empty format string writes the decimal comma, which gives "6,61".
        Assert.Equal("6,61", Format(RegistrationTests.Leggi("SELECT retribuzione_oraria FROM cod_livelli WHERE cod_livello = 36"), ""))
        ' The new worker is paid exactly the hourly amount stored for level 36.
        Dim l_id = Aggiungi("lavoratore", "l_id", "dl_id", finestra.TreeView1.Nodes(0).Nodes(0).ToolTipText, "COGNOME", "Sala", "NOME", "Ada", "assunto_il", New Date(2023, 1, 2),
                            "lun", 4, "CALC_RETR_ORA", True, "pagabase", 6.61, "retribuzione_oraria", 6.61, "cod_contratto", "3", "cod_LIVELLO", 36)
        Rispondi()
        ricarica_albero_e_seleziona(2, l_id)
        Assert.Equal("B super", finestra.livello.Text)
        ' A pay equal to the level's amount must not trigger any message containing "inferiore".
        Assert.DoesNotContain(Messaggi, Function(m) m.Contains("inferiore"))
    End Sub
End Class
