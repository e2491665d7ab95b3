Partial Module calcola_importi
    ''' <summary>
    ''' Calculates the month shown in the CEDOLINO grid. From the grid: the hours of each causale
    ''' per day into ore_A..ore_on, the ordinary hours worked (the planned hours less that day's
    ''' absences) into ore_o, the day totals into TOT_CAUSALI, the week slot of every day into
    ''' SETTIMANA (a week ends on Saturday) and the paid hours of each week into ORE_SETTIMANA.
    ''' Then the month's pay (hourly or monthly, CALC_RETR_ORA, with scatti), holidays, causali at
    ''' their multipliers, INPS and cassa colf contributions by week and by quarter, net pay, ferie,
    ''' TFR and 13th month into the "Riepilogo mensile" box and the hidden rows the info window reads.
    ''' </summary>
    Public Sub CALCOLA_ORE_LAVORATE()
        Dim righe As Label()() = righe_causali()
        Dim ore_causali()() As Double = {ore_A, ore_cm, ore_f, ore_g, ORE_I, ore_iR, ore_m, ore_mr, ore_SM, ore_p, ore_pr, ore_s, ore_Sn, ore_sf, ore_IN, ore_ls, ore_Sr, ore_CV, ore_on}
        Dim totali(righe.Length - 1) As Double, paghe(righe.Length - 1) As Double, giorni_causale(righe.Length - 1) As Integer
        Dim giorno, riga, numero_settimana As Integer
        Dim assenze, straordinari, pagate, ore_previste, ore_periodo As Double
        Dim giorni_pagati As Integer = 0
        Dim mese As Date = mese_da_calcolare()
        Dim ore_settimanali As Double = rendinumero(obridex.tot_ore.Text)
        Dim ore_mese As Double = ore_settimanali * rivalutazione_4_trentatre
        Dim mensile As Double = rendinumero(obridex.retribuzione_lorda.Text) + rendinumero(obridex.bonus_scatti.Text)
        Dim oraria As Double
        If obridex.CALC_RETR_ORA.Checked Then
            oraria = rendinumero(obridex.retribuzione_oraria.Text) + rendinumero(obridex.bonus_scatti.Text)
            mensile = oraria * ore_mese
        ElseIf ore_mese > 0 Then
            oraria = mensile / ore_mese
        End If
        obridex.ore_lavorabili_mese_x_info.Text = ore_mese
        obridex.retribuzione_oraria_effettiva.Text = Format(oraria, "0.00##")
        ORE_SETTIMANA = New Double(7) {}
        ' The hours the weekly timetable plans for each day of the month.
        Dim ore_del_giorno(31) As Double
        For giorno = 1 To Date.DaysInMonth(mese.Year, mese.Month)
            ore_del_giorno(giorno) = rendinumero(CType(obridex.Controls.Find("giorno_settimana_" & (Weekday(DateSerial(mese.Year, mese.Month, giorno), FirstDayOfWeek.Monday)), True)(0), ComboBox).Text)
        Next
        numero_settimana = 1
        tot_ore_o = 0
        tot_festivita = 0
        For giorno = 1 To 31
            assenze = 0
            straordinari = 0
            pagate = 0
            For riga = 0 To righe.Length - 1
                ore_causali(riga)(giorno) = rendinumero(righe(riga)(giorno).Text)
                totali(riga) += ore_causali(riga)(giorno)
                If ore_causali(riga)(giorno) > 0 Then giorni_causale(riga) += 1
                ' Sickness and injury pay the first three days of the month at primi3gg, the others
                ' at giornioltre3; the other causali at their multiplier.
                paghe(riga) += ore_causali(riga)(giorno) * oraria * moltiplicatore_causale(riga, giorni_causale(riga))
                ' S SN SF LS SR ON are hours beyond the planned ones; IN is an allowance on hours
                ' already counted; the others take the place of planned hours.
                Select Case codici_causali(riga)
                    Case "IN"
                    Case "S", "SN", "SF", "LS", "SR", "ON"
                        straordinari += ore_causali(riga)(giorno)
                    Case Else
                        assenze += ore_causali(riga)(giorno)
                        If moltiplicatore_causale(riga, 1) > 0 Then pagate += ore_causali(riga)(giorno)
                End Select
            Next riga
            ore_previste = rendinumero(obridex.ORE_LAVORATE(giorno).Text)
            ore_periodo += If(obridex.ORE_FESTIVITA(giorno).Text <> "", ore_del_giorno(giorno), ore_previste)
            ore_o(giorno) = Math.Max(0, ore_previste - assenze)
            tot_ore_o += ore_o(giorno)
            ' A holiday of the employment is paid as one sixth of the weekly hours.
            ore_festivita(giorno) = 0
            If obridex.ORE_FESTIVITA(giorno).Text <> "" Then
                tot_festivita += 1
                If obridex.GIORNO(giorno).Text = "DO" Then ore_festivita(giorno) = 1 Else ore_festivita(giorno) = 0
                pagate += rendinumero(obridex.ORE_FESTIVITA(giorno).Text)
            End If
            obridex.TOT_CAUSALI(giorno).Text = If(ore_o(giorno) + assenze + straordinari > 0, Format(ore_o(giorno) + assenze + straordinari, "0.##"), "")
            SETTIMANA(giorno) = numero_settimana
            ORE_SETTIMANA(numero_settimana) += ore_o(giorno) + pagate + straordinari
            If ore_o(giorno) + pagate + straordinari > 0 Then giorni_pagati += 1
            If obridex.GIORNO(giorno).Text = "SA" Then numero_settimana += 1
        Next giorno
        tot_ore_a = totali(0) : tot_ore_cm = totali(1) : tot_ore_f = totali(2) : tot_ore_g = totali(3) : tot_ore_i = totali(4)
        tot_ore_iR = totali(5) : tot_ore_m = totali(6) : tot_ore_mr = totali(7) : tot_ore_SM = totali(8) : tot_ore_p = totali(9)
        tot_ore_pr = totali(10) : tot_ore_s = totali(11) : tot_ore_Sn = totali(12) : tot_ore_sf = totali(13) : tot_ore_IN = totali(14)
        tot_ore_ls = totali(15) : tot_ore_Sr = totali(16) : tot_ore_cv = totali(17) : tot_ore_on = totali(18)
        retrib_totale_a = paghe(0) : retrib_totale_cm = paghe(1) : retrib_totale_f = paghe(2) : retrib_totale_g = paghe(3) : retrib_totale_i = paghe(4)
        retrib_totale_iR = paghe(5) : retrib_totale_m = paghe(6) : retrib_totale_mr = paghe(7) : retrib_totale_SM = paghe(8) : retrib_totale_p = paghe(9)
        retrib_totale_pr = paghe(10) : retrib_totale_s = paghe(11) : retrib_totale_Sn = paghe(12) : retrib_totale_sf = paghe(13) : retrib_totale_IN = paghe(14)
        retrib_totale_ls = paghe(15) : retrib_totale_Sr = paghe(16) : retrib_totale_cv = paghe(17)
        ' The night presence is paid at the hourly rate chosen for it.
        retrib_totale_on = tot_ore_on * If(importo_orario_causale_on > 0, importo_orario_causale_on, oraria)
        paghe(18) = retrib_totale_on
        tot_ore_festivita = Math.Round(ore_settimanali / 6, 2)

        ' Hourly pay: the hours worked, the holidays and every causale at its multiplier. Monthly
        ' pay: the month's salary (for the part of the month in the employment), holidays included
        ' except those on a Sunday, paid as one more day (a 26th), less the part of the absences
        ' that their multipliers leave unpaid, plus the extra hours.
        Dim lordo As Double
        If obridex.CALC_RETR_ORA.Checked Then
            retrib_totale_o = tot_ore_o * oraria
            retrib_totale_fest = tot_festivita * tot_ore_festivita * oraria
            lordo = retrib_totale_o + retrib_totale_fest + paghe.Sum()
        Else
            retrib_totale_fest = ore_festivita.Sum() * mensile / 26
            Dim non_pagate As Double = 0
            For riga = 0 To righe.Length - 1
                If "IN S SN SF LS SR ON".Split(" "c).Contains(codici_causali(riga)) = False Then non_pagate += totali(riga) * oraria - paghe(riga)
            Next
            retrib_totale_o = If(ore_del_giorno.Sum() > 0, mensile * ore_periodo / ore_del_giorno.Sum(), 0) - non_pagate
            lordo = retrib_totale_o + retrib_totale_fest
            For Each codice In {"S", "SN", "SF", "LS", "SR", "ON", "IN"}
                lordo += paghe(Array.IndexOf(codici_causali, codice))
            Next
        End If
        lordo = Math.Round(lordo, 2)
        obridex.festivita.Text = Format(retrib_totale_fest, "standard")
        obridex.retr_lorda.Text = Format(lordo, "standard")
        obridex.tot_ore_mese.Text = Format(ORE_SETTIMANA.Sum(), "0.##")
        obridex.tot_giorni_mese.Text = giorni_pagati

        ' Contributions by week: the straddling last week is charged on the contract hours (and the
        ' first week of the next month then adjusts it), except in the dismissal month.
        Dim ultima_settimana As Integer = SETTIMANA(Date.DaysInMonth(mese.Year, mese.Month))
        Dim ore_ultima_settimana As Double = ORE_SETTIMANA(ultima_settimana)
        obridex.ore_effettive_ultima_settimana.Text = ore_ultima_settimana
        obridex.ore_effetive_ultima_settimana.Text = ore_ultima_settimana
        imposta_ore_ultima_settimana_per_calcolo_contributi(ultima_settimana)
        calcola_se_fare_slpit_a_settimane_ore_ferie_pagate(0)
        Dim vitto_settimanale As Double = (rendinumero(obridex.COLAZIONE.Text) + rendinumero(obridex.pranzo.Text) + rendinumero(obridex.CENA.Text) + rendinumero(obridex.ALLOGGIO.Text)) * giorni_pagati / rivalutazione_4_trentatre
        ' The shares of the contributions of each kind of hours, for the net rounding by category.
        Dim dat = Function(ore_causale As Double) CALCOLA_RITENUTE(oraria, 1, ore_causale, 1, vitto_settimanale, ore_settimanali)
        Dim lav = Function(ore_causale As Double) CALCOLA_RITENUTE(oraria, 1, ore_causale, 0, vitto_settimanale, ore_settimanali)
        RITENUTE_dat_ore_o = dat(tot_ore_o) : RITENUTE_lav_ore_o = lav(tot_ore_o)
        RITENUTE_dat_ore_festivita = dat(tot_festivita * tot_ore_festivita) : RITENUTE_lav_ore_festivita = lav(tot_festivita * tot_ore_festivita)
        RITENUTE_dat_ore_a = dat(tot_ore_a) : RITENUTE_lav_ore_a = lav(tot_ore_a) : RITENUTE_dat_ore_cm = dat(tot_ore_cm) : RITENUTE_lav_ore_cm = lav(tot_ore_cm)
        RITENUTE_dat_ore_f = dat(tot_ore_f) : RITENUTE_lav_ore_f = lav(tot_ore_f) : RITENUTE_dat_ore_g = dat(tot_ore_g) : RITENUTE_lav_ore_g = lav(tot_ore_g)
        RITENUTE_dat_ore_i = dat(tot_ore_i) : RITENUTE_lav_ore_i = lav(tot_ore_i) : RITENUTE_dat_ore_iR = dat(tot_ore_iR) : RITENUTE_lav_ore_iR = lav(tot_ore_iR)
        RITENUTE_dat_ore_m = dat(tot_ore_m) : RITENUTE_lav_ore_m = lav(tot_ore_m) : RITENUTE_dat_ore_mr = dat(tot_ore_mr) : RITENUTE_lav_ore_mr = lav(tot_ore_mr)
        RITENUTE_dat_ore_SM = dat(tot_ore_SM) : RITENUTE_lav_ore_SM = lav(tot_ore_SM) : RITENUTE_dat_ore_p = dat(tot_ore_p) : RITENUTE_lav_ore_p = lav(tot_ore_p)
        RITENUTE_dat_ore_pr = dat(tot_ore_pr) : RITENUTE_lav_ore_pr = lav(tot_ore_pr) : RITENUTE_dat_ore_s = dat(tot_ore_s) : RITENUTE_lav_ore_s = lav(tot_ore_s)
        RITENUTE_dat_ore_sn = dat(tot_ore_Sn) : RITENUTE_lav_ore_Sn = lav(tot_ore_Sn) : RITENUTE_dat_ore_SF = dat(tot_ore_sf) : RITENUTE_lav_ore_sf = lav(tot_ore_sf)
        RITENUTE_dat_ore_IN = dat(tot_ore_IN) : RITENUTE_lav_ore_IN = lav(tot_ore_IN) : RITENUTE_dat_ore_ls = dat(tot_ore_ls) : RITENUTE_lav_ore_ls = lav(tot_ore_ls)
        RITENUTE_dat_ore_sr = dat(tot_ore_Sr) : RITENUTE_lav_ore_Sr = lav(tot_ore_Sr) : RITENUTE_dat_ore_cv = dat(tot_ore_cv) : RITENUTE_lav_ore_cv = lav(tot_ore_cv)
        RITENUTE_dat_ore_on = dat(tot_ore_on) : RITENUTE_lav_ore_on = lav(tot_ore_on)
        ' The first week, begun in the month before, was charged in full when that month was
        ' registered: here it only adjusts the hours then charged to the hours of the whole week.
        apri_con_parametri(tab_contratto, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese = ?", Val(obridex.TreeView1.SelectedNode.ToolTipText), DateAdd(DateInterval.Month, -1, mese))
        Dim prima_settimana_gia_pagata As Boolean = Not tab_contratto.EOF And obridex.GIORNO(1).Text <> "DO"
        tab_contratto.Close()
        Dim conguaglio_ore As Double = 0
        If prima_settimana_gia_pagata Then
            conguaglio_ore = rendinumero(obridex.ore_eff_u_sett.Text) + ORE_SETTIMANA(1) - ore_settimanali
            ORE_SETTIMANA(1) = 0
        End If
        Dim contributi_dat, contributi_lav As Double
        For numero_settimana = 1 To 6
            ORE_SETTIMANA_per_cassa(numero_settimana) = ORE_SETTIMANA(numero_settimana)
            obridex.contr_sett(numero_settimana).Text = Format(CALCOLA_RITENUTE(oraria, 1, ORE_SETTIMANA(numero_settimana), 1, vitto_settimanale, ore_settimanali), "0.00")
            obridex.contr_sett_lav(numero_settimana).Text = Format(CALCOLA_RITENUTE(oraria, 1, ORE_SETTIMANA(numero_settimana), 0, vitto_settimanale, ore_settimanali), "0.00")
            contributi_dat += rendinumero(obridex.contr_sett(numero_settimana).Text)
            contributi_lav += rendinumero(obridex.contr_sett_lav(numero_settimana).Text)
        Next
        obridex.conguaglio_mese_dat.Text = Format(CALCOLA_RITENUTE(oraria, 1, conguaglio_ore, 1, vitto_settimanale, ore_settimanali), "0.00")
        obridex.conguaglio_mese_lav.Text = Format(CALCOLA_RITENUTE(oraria, 1, conguaglio_ore, 0, vitto_settimanale, ore_settimanali), "0.00")
        obridex.diff_dat.Text = obridex.conguaglio_mese_dat.Text
        obridex.diff_lav.Text = obridex.conguaglio_mese_lav.Text
        obridex.contr_dat_eff_us.Text = Format(CALCOLA_RITENUTE(oraria, 1, ore_ultima_settimana, 1, vitto_settimanale, ore_settimanali), "0.00")
        obridex.contr_lav_eff_us.Text = Format(CALCOLA_RITENUTE(oraria, 1, ore_ultima_settimana, 0, vitto_settimanale, ore_settimanali), "0.00")
        obridex.ritenute_dat.Text = Format(contributi_dat, "standard")
        obridex.ritenute.Text = Format(contributi_lav, "standard")

        ' Contributions by quarter: this month's, and those of the months already registered.
        obridex.sett.Text = weeknumber("1/" & Format(mese, "MM/yyyy"))
        Dim trimestri(6) As Object
        associa_trimestri_a_settimane(Format(mese, "MM/yyyy"), trimestri(1), trimestri(2), trimestri(3), trimestri(4), trimestri(5), trimestri(6))
        For numero_settimana = 0 To 5
            obridex.trim(numero_settimana).Text = ""
            obridex.trim_lav(numero_settimana).Text = ""
        Next
        For numero_settimana = 1 To 6
            If ORE_SETTIMANA(numero_settimana) = 0 Then Continue For
            obridex.trim(trimestri(numero_settimana)).Text = Format(rendinumero(obridex.trim(trimestri(numero_settimana)).Text) + rendinumero(obridex.contr_sett(numero_settimana).Text), "0.00")
            obridex.trim_lav(trimestri(numero_settimana)).Text = Format(rendinumero(obridex.trim_lav(trimestri(numero_settimana)).Text) + rendinumero(obridex.contr_sett_lav(numero_settimana).Text), "0.00")
        Next
        contributi_trimestrali_registrati(mese)

        ' Net pay, then the correction line (rounding and garnishment) and the net it leaves.
        obridex.retr_netta.Text = Format(lordo - contributi_lav - rendinumero(obridex.conguaglio_mese_lav.Text), "standard")

        ' 13th month: due in December, in the dismissal month or when anticipated, one month's pay
        ' a year for the months accrued this year.
        Dim mesi_tredicesima As Double = mesi_per_tredicesima()
        Dim licenziato As Boolean = rendi_data_vuota(obridex.licenziatoil.Text) = 0 AndAlso Format(CDate(obridex.licenziatoil.Text), "MM/yyyy") = Format(mese, "MM/yyyy")
        If mese.Month = 12 Or licenziato Or obridex.anticipa_13a_nel_mese.Checked Then
            obridex.tredicesima.Text = Format(Math.Round(mensile * Math.Min(12, mesi_tredicesima) / 12, 2), "standard")
            If Not obridex.bottone13a.Visible Then obridex.bottone13a.Text = "stampa tredicesima"
            obridex.bottone13a.Visible = True
        Else
            obridex.tredicesima.Text = Format(0, "standard")
            obridex.bottone13a.Visible = False
        End If

        ' Ferie: 26 days a year (in hours: the month's hours over 12), less those taken.
        Dim maturate As Double = If(obridex.CALC_FERIE_ORA.Checked, ore_mese / 12, 26 / 12)
        Dim godute As Double = If(obridex.CALC_FERIE_ORA.Checked, tot_ore_f, giorni_causale(2))
        obridex.ferie_res_prec.Text = Format(rendinumero(obridex.ferie_residue.Text), "0.00")
        obridex.ferie_mat.Text = Format(maturate, "0.00")
        obridex.ferie_god.Text = Format(godute, "0.00")
        obridex.ferie_res.Text = Format(rendinumero(obridex.ferie_residue.Text) + maturate - godute, "0.00")

        ' TFR: the month's pay, the 13th month paid with it and the correction when it counts for
        ' TFR, over 13.5.
        Dim tfr_mese As Double = (lordo + If(tredicesima_in_cedolino(), rendinumero(obridex.tredicesima.Text), 0) + If(obridex.includi_correzione.Checked, rendinumero(obridex.varie_esenticontributi.Text), 0)) / 13.5
        obridex.tfr_mese.Text = Format(tfr_mese, "standard")
        obridex.tfr_mese_prec.Text = Format(rendinumero(obridex.tfr.Text) + rendinumero(obridex.tfr_rivalutazione.Text), "standard")
        obridex.tfr_anticipato_prec.Text = Format(rendinumero(obridex.tfr_anticipato.Text), "standard")
        obridex.tfr_totale.Text = Format(rendinumero(obridex.tfr_mese_prec.Text) + tfr_mese - rendinumero(obridex.tfr_anticipato_prec.Text) - rendinumero(obridex.tfr_anticipato_mese.Text), "standard")

        ' Sickness and injury days of the year, for the info window.
        Dim periodo As String = Mid(obridex.TITOLO.Text, InStr(obridex.TITOLO.Text, ":") + 1)
        Dim l_id As Object = obridex.TreeView1.SelectedNode.ToolTipText
        obridex.malattia.Text = calcola_malattia_fruita_nellanno(periodo, l_id)
        obridex.infortunio.Text = calcola_infortuni_fruiti_nellanno(periodo, l_id)
        obridex.GG_malattia_anno.Text = rendinumero(obridex.malattia.Text) + giorni_causale(6) + giorni_causale(7)

        aggiorna_correzione_a_retribuzione(0)
        obridex.nuovo_netto.Text = Format(rendinumero(obridex.retr_netta.Text) + rendinumero(obridex.varie_esenticontributi.Text) + rendinumero(obridex.tfr_anticipato_mese.Text), "standard")
    End Sub

    ''' <summary>
    ''' True when the payslip pays the 13th month: bottone13a shows "stampa tredicesima" or "solo 13a".
    ''' </summary>
    Public Function tredicesima_in_cedolino() As Boolean
        Return obridex.bottone13a.Visible And (obridex.bottone13a.Text = "stampa tredicesima" Or obridex.bottone13a.Text = "solo 13a")
    End Function

    ''' <summary>
    ''' The months the 13th month is owed for, this one included unless it is left out of the
    ''' accruals (more than 15 days of unpaid absence).
    ''' </summary>
    Public Function mesi_per_tredicesima() As Double
        Return rendinumero(obridex.mesi_x_13ma.Text) + If(includi_mese_in_calcolo_competenze = 0 And calcola_assenze_nel_mese() > 15, 0, 1)
    End Function

    ''' <summary>
    ''' The contributions of the months of this year already registered, by quarter (1 to 4, 5 the
    ''' first of next year), into trim_contr (employer) and trim_contr_lav (worker).
    ''' </summary>
    Private Sub contributi_trimestrali_registrati(ByVal mese As Date)
        Dim trimestre, settimana As Integer
        For trimestre = 1 To 5
            obridex.trim_contr(trimestre).Text = ""
            obridex.trim_contr_lav(trimestre).Text = ""
        Next
        apri_con_parametri(tab_contratto, "SELECT * FROM contributi_trimestrali WHERE l_id = ? AND anno = ? AND mese < ?", Val(obridex.TreeView1.SelectedNode.ToolTipText), mese.Year, mese.Month)
        Do While Not tab_contratto.EOF
            For settimana = 1 To 6
                trimestre = rendinumero(tab_contratto.Fields("TRIMS" & settimana).Value)
                If trimestre < 1 Or trimestre > 5 Then Continue For
                obridex.trim_contr(trimestre).Text = Format(rendinumero(obridex.trim_contr(trimestre).Text) + rendinumero(tab_contratto.Fields("C" & settimana).Value), "0.00")
                obridex.trim_contr_lav(trimestre).Text = Format(rendinumero(obridex.trim_contr_lav(trimestre).Text) + rendinumero(tab_contratto.Fields("L" & settimana).Value), "0.00")
            Next
            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()
    End Sub

    ''' <summary>
    ''' The pay multiplier of the causale of grid row riga (in the order of righe_causali) on its
    ''' giorno-th day of the month, from the CAUSALI_ORARIE rows loaded in causaleoraria: sickness
    ''' and injury pay their first three days at primi3gg and the others at giornioltre3.
    ''' </summary>
    Private Function moltiplicatore_causale(ByVal riga As Integer, ByVal giorno As Integer) As Double
        Dim i As Integer
        For i = 0 To 50
            If causaleoraria(i, 0) = codici_causali(riga) Then
                If rendinumero(causaleoraria(i, 7)) + rendinumero(causaleoraria(i, 8)) = 0 Then Return rendinumero(causaleoraria(i, 5))
                Return rendinumero(causaleoraria(i, If(giorno <= 3, 7, 8)))
            End If
        Next i
        Return 0
    End Function

    ''' <summary>
    ''' The INPS contribution of a week for domestic work: ore paid hours at the multiplier, at the
    ''' hourly rate of the band of the effective hourly pay (pay with the 13th month, 1.0833 times,
    ''' plus board and lodging spread on the weekly hours), or the band of more than 24 hours a
    ''' week. quota 1 gives the employer's share (with 1.4% of the pay more for a fixed-term
    ''' contract), 0 the worker's (half when contributi_lavoratore_al_50 is checked); both add
    ''' their cassa colf share when the worker pays into it.
    ''' </summary>
    Public Function CALCOLA_RITENUTE(ByVal retribuzione_oraria, ByVal moltiplicatore, ByVal ore, ByVal quota, ByVal vitto_alloggio_settimanale, ByVal ore_settimanali) As Double
        Dim effettiva As Double = rendinumero(retribuzione_oraria) * RIVALUTAZIONE_oraria + If(rendinumero(ore_settimanali) > 0, rendinumero(vitto_alloggio_settimanale) / rendinumero(ore_settimanali), 0)
        Dim fascia As Integer = 3
        If rendinumero(ore_settimanali) <= 24 Then
            fascia = 0
            Do While fascia < 2 AndAlso effettiva > FASCE_CONTRIBUTIVE(fascia, 0)
                fascia += 1
            Loop
        End If
        Dim ore_contributi As Double = rendinumero(ore) * rendinumero(moltiplicatore)
        Dim contributo As Double
        If quota = 1 Then
            contributo = ore_contributi * (FASCE_CONTRIBUTIVE(fascia, 1) - FASCE_CONTRIBUTIVE(fascia, 2))
            If obridex.lavoro_tempo_determinato.Checked Then contributo += ore_contributi * effettiva * 0.014
        Else
            contributo = ore_contributi * FASCE_CONTRIBUTIVE(fascia, 2)
            If obridex.contributi_lavoratore_al_50.Checked Then contributo = contributo / 2
        End If
        Return Math.Round(contributo + CALCOLA_RITENUTE_cassa(0, moltiplicatore, ore, quota, 0, ore_settimanali), 2)
    End Function

    ''' <summary>
    ''' The cassa colf share of a week (quota 1 the employer's, 0 the worker's): its hourly rate
    ''' on the paid hours at the multiplier, when the worker pays into the fund.
    ''' </summary>
    Public Function CALCOLA_RITENUTE_cassa(ByVal importo, ByVal moltiplicatore, ByVal ore, ByVal quota, ByVal vitto_alloggio_settimanale, ByVal ore_settimanali) As Double
        If Not obridex.cassa_colf.Checked Then Return 0
        Return Math.Round(rendinumero(ore) * rendinumero(moltiplicatore) * If(quota = 1, cassa_carico_datore, cassa_carico_lavoratore), 2)
    End Function
End Module
