Imports NPOI.HSSF.UserModel

Public Class CalculationTests

    <Fact>
    Public Sub RendinumeroReadsTheProgramsNumbersAndGivesZeroForNothing()
        Assert.Equal(1234.5, rendinumero("1.234,50"))
        Assert.Equal(0.0, rendinumero(""))
        Assert.Equal(0.0, rendinumero(DBNull.Value))
        Assert.Equal(0.0, rendinumero("-"))
    End Sub

    ''' <summary>
    ''' May 2023 at 700 a month for 20 hours a week (Monday to Friday): the pay is the whole salary,
    ''' 1 May counting as one sixth of the weekly hours for contributions. Effective hourly pay
    ''' 700 / 86.66 × 1.0833 = 8.75 is in the first 2023 band (1.56 an hour, 0.39 the worker's);
    ''' the weeks hold 19.33, 20, 20, 20 and, straddling June, 20 hours.
    ''' </summary>
    <Fact>
    Public Sub AFullMonthAtAMonthlyPay()
        Dim finestra = MonthlySheetTests.Foglio("Gialli")
        Assert.Equal("periodo di calcolo: MAG 2023", finestra.TITOLO.Text)
        Assert.Equal("700,00", finestra.retr_lorda.Text)
        Assert.Equal("91,33", finestra.tot_ore_mese.Text)
        Assert.Equal(Format(22.62 + 4 * 23.4, "standard"), finestra.ritenute_dat.Text)
        Assert.Equal(Format(7.54 + 4 * 7.8, "standard"), finestra.ritenute.Text)
        Assert.Equal(Format(700 - 7.54 - 4 * 7.8, "standard"), finestra.retr_netta.Text)
        Assert.Equal("51,85", finestra.tfr_mese.Text)
        Assert.Equal("2,17", finestra.ferie_mat.Text)
    End Sub

    <Fact>
    Public Sub MoreThan24HoursAWeekTakeTheirOwnBand()
        Dim finestra = MonthlySheetTests.Foglio("Galli")
        ' 40 hours at 0.85 and 0.29 (2023, over 24 hours), not at the pay band's 1.17 and 0.39.
        Assert.Equal("34,00", finestra.contr_sett(2).Text)
        Assert.Equal("11,60", finestra.contr_sett_lav(2).Text)
    End Sub

    <Fact>
    Public Sub AnUnpaidAbsenceLowersTheHourlyPay()
        Dim finestra = MonthlySheetTests.Foglio("Bianchi")
        Dim prima As Double = rendinumero(finestra.retr_lorda.Text)
        finestra.causale.Items.Cast(Of ListViewItem).First(Function(r) r.Text = "A").Selected = True
        finestra.causale_ore.Text = "4"
        finestra.causale_dal.Text = "27"
        finestra.causale_al.Text = "27"
        finestra.command3.PerformClick()
        Assert.Equal(prima - 4 * 7.5, rendinumero(finestra.retr_lorda.Text), 2)
    End Sub

    ''' <summary>
    ''' The info window's weekly contributions add up to the month's, and its export writes them
    ''' into the worker's archive folder.
    ''' </summary>
    <Fact>
    Public Sub TheInfoWindowExportsTheWeeklyContributionsOfTheMonth()
        Dim finestra = MonthlySheetTests.Foglio("Gialli")
        Dim file As String = percorso_locale(archivio_dir & finestra.TreeView1.SelectedNode.ToolTipText & "\contributi\conteggio_contributi_Gialli-Sara MAG 2023.xls")
        Rispondi("ESPORTA SU EXCEL", "Cancel")
        finestra.info_calcoli.PerformClick()
        Dim righe As New List(Of List(Of Object))
        Using flusso = IO.File.OpenRead(file)
            For Each riga As NPOI.SS.UserModel.IRow In New HSSFWorkbook(flusso).GetSheetAt(0)
                righe.Add(riga.Cells.Select(Function(c) If(c.CellType = NPOI.SS.UserModel.CellType.Numeric, CObj(c.NumericCellValue), c.StringCellValue)).ToList())
            Next
        End Using
        For Each quota In {({"DATORE", finestra.ritenute_dat.Text}), ({"LAVORATORE", finestra.ritenute.Text})}
            Assert.Contains(righe, Function(r) r(0).Equals(quota(0)) AndAlso r.Count = 8 AndAlso
                                Math.Abs(r.Skip(1).Take(6).Sum(Function(v) If(TypeOf v Is Double, CDbl(v), 0)) - rendinumero(quota(1))) < 0.005 AndAlso
                                r(7).Equals(rendinumero(quota(1))))
        Next
    End Sub

    ''' <summary>Without weekly hours the info window has no per-hour contribution to give: it shows 0, not NaN.</summary>
    <Fact>
    Public Sub TheInfoWindowOfAWorkerWithoutWeeklyHoursShowsNoNaN()
        Dim finestra = MainWindowTests.Avvio()
        ricarica_albero_e_seleziona(2, MainWindowTests.AggiungiMensile(finestra.TreeView1.Nodes(0).Nodes(0).ToolTipText, "Zeri", 700, 0))
        finestra.tabella.SelectedTab = finestra.TabPage4
        Dim contributo As String = ""
        NelDialogo(Sub(info)
                       contributo = info.Controls.Find("contr_retr_eff_oraria", True)(0).Text
                       info.Close()
                   End Sub)
        finestra.info_calcoli.PerformClick()
        Assert.StartsWith("€ 0,00 ", contributo)
    End Sub

    ''' <summary>
    ''' Dismissed on 31 May 2023 with 30 hours of leave left: spread over May's weeks of 20 hours, they
    ''' lift the weeks over 24, and the question (asked after a batch has run) lists them as paid.
    ''' </summary>
    <Fact>
    Public Sub TheLeaveSpreadQuestionListsTheWeeksAsTheyArePaid()
        Dim finestra = MainWindowTests.Avvio()
        Rispondi("stampa tutti i CUD", "2023", "Cancel")
        finestra.ARBUTTON3.PerformClick()
        Dim l_id = MainWindowTests.AggiungiMensile(finestra.TreeView1.Nodes(0).Nodes(0).ToolTipText, "Sarti", 700, 4)
        apri_con_parametri(rsEsegui, "UPDATE lavoratore SET licenziato_il = ?, CALC_FERIE_ORA = ?, ferie_residue_anno_precedente = ? WHERE l_id = ?", New Date(2023, 5, 31), True, 30, l_id)
        Rispondi("SI")
        ricarica_albero_e_seleziona(2, l_id)
        Dim domanda As String = Messaggi.Single(Function(m) m.Contains("spalmando"))
        Assert.Contains("settimana1: 25" & vbCrLf, domanda)
        Assert.DoesNotContain("19,33", domanda)
    End Sub

    ''' <summary>
    ''' Malattia pays its first three days at half (CAUSALI_ORARIE primi3gg 0,5): a monthly salary
    ''' loses the other half of those hours.
    ''' </summary>
    <Fact>
    Public Sub SicknessLowersAMonthlyPayByItsUnpaidHalf()
        Dim finestra = RegistrationTests.Nuovo("Fontana")
        Dim prima As Double = rendinumero(finestra.retr_lorda.Text)
        finestra.causale.Items.Cast(Of ListViewItem).First(Function(r) r.Text = "M").Selected = True
        finestra.causale_ore.Text = ""
        finestra.causale_dal.Text = "9"
        finestra.causale_al.Text = "11"
        finestra.command3.PerformClick()
        Assert.Equal(700.0, prima)
        Assert.Equal(prima - 12 * 0.5 * rendinumero(finestra.retribuzione_oraria_effettiva.Text), rendinumero(finestra.retr_lorda.Text), 1)
    End Sub
End Class
