''' <summary>
''' NuovoLavoratore fills the worker dialog for the first employer. Tests then save with Button1 or
''' change fields and read the result. Riga opens the saved row in TABSET_edit, and the calling test
''' reads the fields and must close it.
''' </summary>
Public Class WorkerDialogTests

    ''' <summary>A new worker for Rossi Anna in the dialog, hired 01/02/2024 on the hourly contract.</summary>
    Private Shared Function NuovoLavoratore(ByVal cognome As String, ByVal paga As String) As EDIT_CREATE_LAVORATORE
        Dim finestra = MainWindowTests.Avvio()
        finestra.TreeView1.SelectedNode = finestra.TreeView1.Nodes(0).Nodes(0)
        ' crea_edit_l is set before the dialog is created and shown, so its Load sees the value.
        crea_edit_l = 0
        Rispondi()
        Dim dialogo As New EDIT_CREATE_LAVORATORE
        dialogo.Show()
        dialogo.cognome_lavoratore.Text = cognome
        dialogo.nome_lavoratore.Text = "Ana"
        dialogo.codfisc_lavoratore.Text = "RSSNAA80A41Z129X"
        dialogo.natoil_lavoratore.Text = "01/01/1980"
        dialogo.natoa_lavoratore.Text = "Bucarest"
        dialogo.stato_lavoratore.Text = "ROMANIA"
        dialogo.assuntoil.Text = "01/02/2024"
        dialogo.contratto.Text = "Lavoratori non conviventi"
        dialogo.livello.Text = "C"
        dialogo.CALC_RETR_ORA.Checked = True
        For Each giorno In {dialogo.giorno_settimana_1, dialogo.giorno_settimana_2, dialogo.giorno_settimana_3, dialogo.giorno_settimana_4, dialogo.giorno_settimana_5}
            giorno.Text = "5"
        Next
        ' The pay is typed with a decimal comma, as "7,5", and is saved as 7.5.
        dialogo.paga_base.Text = paga
        Return dialogo
    End Function

    Private Shared Sub Riga(ByVal cognome As String)
        TABSET_edit.Open("SELECT * FROM lavoratore where COGNOME = '" & cognome & "'")
    End Sub

    <Fact>
    Public Sub ASavedWorkerComesBackWithContractLevelHoursAndPay()
        Dim dialogo = NuovoLavoratore("Popescu", "7,5")
        Assert.Equal("25", dialogo.tot_ore.Text)
        dialogo.Button1.PerformClick()
        Assert.True(dialogo.IsDisposed)
        Riga("Popescu")
        Assert.Equal("3", TABSET_edit.Fields("cod_contratto").Value)
        ' The contract and level chosen by text are saved as codes: the contract as a string and
        ' the level as a Long.
        Assert.Equal(37L, TABSET_edit.Fields("cod_LIVELLO").Value)
        Assert.Equal(5.0, TABSET_edit.Fields("lun").Value)
        Assert.Equal(0.0, TABSET_edit.Fields("sab").Value)
        Assert.Equal(7.5, TABSET_edit.Fields("pagabase").Value)
        Assert.Equal(True, TABSET_edit.Fields("CALC_RETR_ORA").Value)
        Assert.Equal(New Date(2024, 2, 1), TABSET_edit.Fields("assunto_il").Value)
        Assert.True(IsDBNull(TABSET_edit.Fields("licenziato_il").Value))
        TABSET_edit.Close()
        Assert.Equal("Popescu", MainWindowTests.Avvio().cognome_lavoratore.Text)
    End Sub

    <Fact>
    Public Sub PayBelowTheLevelMinimumIsRaisedToIt()
        Dim dialogo = NuovoLavoratore("Ionescu", "5")
        Rispondi("SI")
        dialogo.Button1.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("retribuzione inferiore ai valori minimi"))
        Riga("Ionescu")
        ' After the "SI" answer, the saved pay is the level minimum of 6.99 rather than the 5
        ' typed.
        Assert.Equal(6.99, TABSET_edit.Fields("pagabase").Value, 2)
        TABSET_edit.Close()
    End Sub

    <Fact>
    Public Sub WeeklyHoursFollowTheWeekdays()
        Dim dialogo = NuovoLavoratore("Dumitru", "7,5")
        dialogo.giorno_settimana_6.Text = "4"
        ' Adding 4 hours on the sixth day gives 25 + 4 = 29. Zeroing the first day gives 29 − 5 =
        ' 24.
        Assert.Equal("29", dialogo.tot_ore.Text)
        dialogo.giorno_settimana_1.Text = "0"
        Assert.Equal("24", dialogo.tot_ore.Text)
        dialogo.Close()
    End Sub

    ''' <summary>Without weekly hours there is no factor between hours and days: switching the holidays to days keeps the balances.</summary>
    <Fact>
    Public Sub HolidaysSwitchedToDaysWithoutWeeklyHoursKeepTheirBalances()
        Dim finestra = MainWindowTests.Avvio()
        ' The worker has 0 weekly hours, so the switch from hours to days has no factor to use.
        Dim l_id = MainWindowTests.AggiungiMensile(finestra.TreeView1.Nodes(0).Nodes(0).ToolTipText, "Orsi", 700, 0)
        apri_con_parametri(rsEsegui, "UPDATE lavoratore SET CALC_FERIE_ORA = ?, ferie_residue_anno_precedente = ? WHERE l_id = ?", True, 10, l_id)
        ricarica_albero_e_seleziona(2, l_id)
        Dim saldi As String = Nothing
        NelDialogo(Sub(dialogo)
                       Dim lavoratore = CType(dialogo, EDIT_CREATE_LAVORATORE)
                       lavoratore.CALC_FERIE_MESE.Checked = True
                       saldi = lavoratore.ferie_residue_anno_prec.Text & " " & lavoratore.ferie_residue.Text
                       lavoratore.Button2.PerformClick()
                   End Sub)
        finestra.modificalavoratore.PerformClick()
        ' Both the previous-year and current balances still show 10.
        Assert.Equal("10 10", saldi)
    End Sub
End Class
