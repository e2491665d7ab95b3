' Payroll routines for the month on the obridex form. They work out weekly contribution hours, the
' residual holiday hours paid when the dismissal falls in the month being processed and how those
' hours are spread over up to six week slots, the quarter each week slot belongs to, and the
' net-rounding plus garnishment entry written into the form's exempt-items fields. The week
' routines read and write the module-level arrays ORE_SETTIMANA, ORE_SETTIMANA_per_cassa and
' ORE_SETTIMANA_per_FERIE_SPLIT through indices 1 to 6. They keep prompt answers in MODULO1 and
' module variables so that a question is asked only once. The three yearly counters share the
' tab_contratto recordset: each opens it on fogli_presenza_dettagli and closes it before
' returning.
Partial Module calcola_importi
    Public disattiva_calcola_tredicesima As Integer
    ''' <summary>
    ''' Sets the contribution hours of week ultima_settimana_di_calcolo to the contract weekly hours
    ''' tot_ore, unless the last computed month is the dismissal month. The function always returns
    ''' 0, so its only effect is the write to ORE_SETTIMANA.
    ''' </summary>
    Public Function imposta_ore_ultima_settimana_per_calcolo_contributi(ByVal ultima_settimana_di_calcolo)
        '   modificato 21/03/2013
        Dim variabile_ricerca
        Dim i As Integer
        Dim ret = 0

        variabile_ricerca = obridex.ultimo_mese_calcolato.Text
        ' Right(..., 7) keeps the last seven characters of the dismissal text, which are its month
        ' and year when it is written dd/mm/yyyy. When they equal the last computed month, the
        ' week is left untouched.
        If variabile_ricerca <> Right(obridex.licenziatoil.Text, 7) Then
            ' Only the first visible cell from GIORNO(31) down to GIORNO(28) is examined. If its
            ' text is "SA", the week keeps its hours and there is no fall back to the day before.
            ' If none of the four is visible, nothing changes. Example: with GIORNO(31) hidden and
            ' GIORNO(30) visible and not "SA", only the GIORNO(30) branch runs.
            If obridex.GIORNO(31).Visible = True Then
                If obridex.GIORNO(31).Text <> "SA" Then
                    ORE_SETTIMANA(ultima_settimana_di_calcolo) = rendinumero(obridex.tot_ore.Text)
                End If
            ElseIf obridex.GIORNO(30).Visible = True Then
                If obridex.GIORNO(30).Text <> "SA" Then
                    ORE_SETTIMANA(ultima_settimana_di_calcolo) = rendinumero(obridex.tot_ore.Text)
                End If
            ElseIf obridex.GIORNO(29).Visible = True Then
                If obridex.GIORNO(29).Text <> "SA" Then
                    ORE_SETTIMANA(ultima_settimana_di_calcolo) = rendinumero(obridex.tot_ore.Text)
                End If
            ElseIf obridex.GIORNO(28).Visible = True Then
                If obridex.GIORNO(28).Text <> "SA" Then
                    ORE_SETTIMANA(ultima_settimana_di_calcolo) = rendinumero(obridex.tot_ore.Text)
                End If
            Else

            End If
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Works out the residual holiday hours to be paid when the dismissal falls in the month being
    ''' processed and returns them. It records in ORE_SETTIMANA_per_FERIE_SPLIT how many of those
    ''' hours go to each of week slots 1 to 6. tipo 0 bases the split on ORE_SETTIMANA and, if the
    ''' user accepts spreading, writes the new weekly hours back to it. tipo 1 bases it on
    ''' ORE_SETTIMANA_per_cassa and never writes weekly hours back. In any other month the function
    ''' returns 0 and leaves the split array as it was.
    ''' </summary>
    Public Function calcola_se_fare_slpit_a_settimane_ore_ferie_pagate(ByVal tipo As Integer) As Double
        '               tipo =  0 -> ore
        '               tipo =  1 -> ore per cassa
        Dim ripartizione_ferie As Double
        Dim residuo_ferie As Double
        Dim anno_assunto
        Dim anno_licenziato
        Dim anno_fine_mese_precedente
        Dim mese_assunto
        Dim mese_licenziato
        Dim mese_fine_mese_precedente
        Dim data_di_inizio_periodo_assunzione
        Dim mese_inizio_periodo_lavorativo
        Dim differenza_mesi_di_lavoro
        Dim i
        Dim ore_gia_assegnate
        Dim oreo_totali_lavorate
        Dim iw As Integer
        Dim iv As Integer
        Dim tmpval As Double
        Dim differenza_giorni_di_lavoro
        Dim giorno_assunto
        Dim giorno_licenziato
        Dim resto_da_assegnare As Integer
        Dim numero_settimane
        Dim differenza_ferie
        Dim delta_ferie
        Dim variazione_contratto_assenze
        Dim assenza
        Dim giorni_lavorativi
        Dim ferie_pagate
        Dim contatore_settimane_con_ore_ferie_residue As Integer
        Dim liv As Integer
        Dim numero_settimane_inserite_di_ferie_residue As Integer
        Dim rispondi_ad_unica_domanda_per_settiman_cn_ferie_residue As String
        Dim conta_coperture_settimanali_riga_saltata_settimana As Integer
        Dim conteggio_settimane
        Dim ore_preavviso
        Dim indice_settimana As Integer
        Dim maggiore_25_ore As Integer
        Dim rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore As String
        Dim conta_preavviso
        Dim conta_ore_ferie_residue

        ' The day is taken as the first two characters of the hire text, while month and year come
        ' from Month and Year. The text must therefore be a date that both readings agree on, such
        ' as dd/mm/yyyy.
        giorno_assunto = Left(obridex.assuntoil.Text, 2)
        mese_assunto = Month(obridex.assuntoil.Text)
        anno_assunto = Year(obridex.assuntoil.Text)
        ' With an empty dismissal date (rendi_data_vuota not 0) the dismissal parts are 0. These
        ' cannot match a real month and year, so the function returns 0 through prosegui.
        If rendi_data_vuota(obridex.licenziatoil.Text) = 0 Then
            giorno_licenziato = Left(obridex.licenziatoil.Text, 2)
            mese_licenziato = Month(obridex.licenziatoil.Text)
            anno_licenziato = Year(obridex.licenziatoil.Text)
        Else
            giorno_licenziato = 0
            mese_licenziato = 0
            anno_licenziato = 0
        End If
        ' The month being processed is the one after the last computed month, or the hire month
        ' when there is no last computed month. Example: a last computed month of 12/yyyy gives
        ' month 1 of yyyy+1 through the December roll-over below.
        If rendi_data_vuota(obridex.ultimo_mese_calcolato.Text) = 0 Then
            mese_fine_mese_precedente = Month(obridex.ultimo_mese_calcolato.Text)
            anno_fine_mese_precedente = Year(obridex.ultimo_mese_calcolato.Text)
            If mese_fine_mese_precedente = 12 Then
                mese_fine_mese_precedente = 1
                anno_fine_mese_precedente = anno_fine_mese_precedente + 1
            Else
                mese_fine_mese_precedente = mese_fine_mese_precedente + 1
            End If

        Else
            mese_fine_mese_precedente = mese_assunto
            anno_fine_mese_precedente = anno_assunto
            mese_inizio_periodo_lavorativo = 1
            If (giorno_licenziato - giorno_assunto) < 16 And giorno_licenziato > 0 Then
                mese_inizio_periodo_lavorativo = 0
            End If
        End If
        If anno_assunto = anno_fine_mese_precedente Then
            mese_inizio_periodo_lavorativo = mese_fine_mese_precedente - mese_assunto
            If giorno_assunto < 16 And mese_fine_mese_precedente = mese_assunto Then
                mese_inizio_periodo_lavorativo = mese_inizio_periodo_lavorativo - 1
            End If
        Else
            mese_inizio_periodo_lavorativo = mese_fine_mese_precedente
        End If

        ore_gia_assegnate = 0
        residuo_ferie = 0
        Dim ferie_anno_prossimo As Double

        ' Only a dismissal in the month being processed computes a residue. Every other case jumps
        ' to prosegui with residuo_ferie still 0.
        If anno_licenziato = anno_fine_mese_precedente And mese_licenziato = mese_fine_mese_precedente Then
            ' ferie_anno_prossimo is the residue already on the form. With CALC_FERIE_ORA checked,
            ' ferie_residue is read as hours; otherwise it is read as days of tot_ore/6 hours
            ' each. Example: 10 days with tot_ore 30 give 10 × 5 = 50 hours.
            If obridex.CALC_FERIE_ORA.Checked = True Then
                delta_ferie = rendinumero(obridex.ferie_residue.Text)
            Else
                delta_ferie = 2.16666
                delta_ferie = rendinumero(obridex.ferie_residue.Text) * (rendinumero(obridex.tot_ore.Text) / 6)
            End If
            ferie_anno_prossimo = delta_ferie
            assenza = 0
            giorni_lavorativi = 0
            Calcola_giorni_per_cedolino(giorni_lavorativi, assenza)
            ' After the call, this is assenza − giorni_lavorativi + 1. Example: with
            ' giorni_lavorativi 1 and assenza 20 it is 20.
            differenza_giorni_di_lavoro = assenza - giorni_lavorativi + 1

            variazione_contratto_assenze = calcola_assenze_nel_mese()

            ' When the days left after subtracting calcola_assenze_nel_mese are under 16, the
            ' month's inclusion in holiday and thirteenth accrual is decided here. Otherwise
            ' includi_mese_in_calcolo_competenze keeps whatever value it already had. Example: 20
            ' days with 6 absences leave 14, so the decision is taken.
            If differenza_giorni_di_lavoro - variazione_contratto_assenze < 16 Then
                obridex.tabella.Visible = True


                ' A visible CA_G(0) forces inclusion and a visible CA_SM(0) forces exclusion, both
                ' without asking. Only when neither is visible do the question branches apply.
                If obridex.CA_G(0).Visible = True Then
                    MODULO1.includi_mese_in_calcolo_competenze = 1
                ElseIf obridex.CA_SM(0).Visible = True Then
                    MODULO1.includi_mese_in_calcolo_competenze = 0

                ElseIf MODULO1.Non_fare_domande = 0 And MODULO1.ho_gia_risposto_ferie <> 1 Then
                    ' MsgBox returns vbYes or vbNo, which the next lines turn into 1 or 0 before
                    ' the value is used as a flag.
                    MODULO1.includi_mese_in_calcolo_competenze = MsgBox("Sono state fatte assenze per più di metà mese. Vuoi includere per questo mese il calcolo delle competenze per FERIE e tredicesima ?" & vbCr & vbCr & _
                                                               "se vuoi includere il mese conferma -SI- altrimenti scegli -NO- ", vbYesNo)
                    If MODULO1.includi_mese_in_calcolo_competenze = vbNo Then
                        MODULO1.includi_mese_in_calcolo_competenze = 0
                    Else
                        MODULO1.includi_mese_in_calcolo_competenze = 1
                    End If
                    MODULO1.ho_gia_risposto_ferie = 1
                ElseIf MODULO1.ho_gia_risposto_ferie <> 1 Then
                    MODULO1.includi_mese_in_calcolo_competenze = 0
                End If
            End If
            ' delta_ferie is this month's accrual. With CALC_FERIE_ORA checked it is tot_ore ×
            ' 4.333 / 12, so 30 hours give 10.8325. Otherwise it is 2.16666 days at tot_ore/6
            ' hours each, so 30 hours give about 10.83.
            If obridex.CALC_FERIE_ORA.Checked = True Then
                delta_ferie = (rendinumero(obridex.tot_ore.Text) * 4.333) / 12
            Else
                delta_ferie = 2.16666
                delta_ferie = 2.16666 * (rendinumero(obridex.tot_ore.Text) / 6)
            End If

            ' An excluded month accrues nothing, so only the residue read from the form remains.
            If includi_mese_in_calcolo_competenze = 0 Then
                delta_ferie = 0
            Else
                'includi nelle ore di ferie dovutE le assenze
            End If
            'includi nelle ore di ferie dovutE le assenze ma con gli arrotondamenti
            differenza_ferie = Math.Round(ferie_anno_prossimo + delta_ferie)
            ' The line above rounds residue plus accrual, e.g. 50 + 10.8325 → 61; Math.Round sends
            ' an exact .5 to the even integer. Each of the 31 CA_F cells then subtracts its
            ' rounded value. A cell that is empty and LightGreen also subtracts ore_o at the same
            ' index.
            For indice_settimana = 1 To 31
                If obridex.CA_F(indice_settimana).Text = "" And obridex.CA_F(indice_settimana).BackColor = Color.LightGreen Then 'analizza solo la settimana ancora da calcolare
                    differenza_ferie = differenza_ferie - ore_o(indice_settimana)
                End If
                differenza_ferie = differenza_ferie - Math.Round(rendinumero(obridex.CA_F(indice_settimana).Text))
            Next
            ' residuo_ferie goes negative when more holiday was taken than accrued. The split
            ' below then removes hours from a week instead of adding them.
            residuo_ferie = differenza_ferie
        Else
            GoTo prosegui
        End If

        ' Notice hours take part only in the early-exit test and in the prompt text. They are not
        ' added to any week here.
        ore_preavviso = rendi_numero_ore_preavviso()
        ' Indices 1 to 6 hold the six week slots; indices 0 and 7 are not used.
        Dim ore_settimana_precedente(7)

        If tipo = 0 Then
            ore_settimana_precedente(1) = ORE_SETTIMANA(1)
            ore_settimana_precedente(2) = ORE_SETTIMANA(2)
            ore_settimana_precedente(3) = ORE_SETTIMANA(3)
            ore_settimana_precedente(4) = ORE_SETTIMANA(4)
            ore_settimana_precedente(5) = ORE_SETTIMANA(5)
            ore_settimana_precedente(6) = ORE_SETTIMANA(6)
        End If
        If tipo = 1 Then
            ore_settimana_precedente(1) = ORE_SETTIMANA_per_cassa(1)
            ore_settimana_precedente(2) = ORE_SETTIMANA_per_cassa(2)
            ore_settimana_precedente(3) = ORE_SETTIMANA_per_cassa(3)
            ore_settimana_precedente(4) = ORE_SETTIMANA_per_cassa(4)
            ore_settimana_precedente(5) = ORE_SETTIMANA_per_cassa(5)
            ore_settimana_precedente(6) = ORE_SETTIMANA_per_cassa(6)
        End If
        ' The split is cleared before the early return below, so that return reports no hours
        ' moved into any week.
        ORE_SETTIMANA_per_FERIE_SPLIT(1) = 0
        ORE_SETTIMANA_per_FERIE_SPLIT(2) = 0
        ORE_SETTIMANA_per_FERIE_SPLIT(3) = 0
        ORE_SETTIMANA_per_FERIE_SPLIT(4) = 0
        ORE_SETTIMANA_per_FERIE_SPLIT(5) = 0
        ORE_SETTIMANA_per_FERIE_SPLIT(6) = 0
        ' Returns early when residue plus notice hours is 0, skipping the count, the split and the
        ' prompt.
        If residuo_ferie + ore_preavviso = 0 Then
            Return residuo_ferie
        End If
        ' Counts the weeks that already have hours; only those weeks receive residual hours below.
        contatore_settimane_con_ore_ferie_residue = 0
        If ore_settimana_precedente(1) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        If ore_settimana_precedente(2) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        If ore_settimana_precedente(3) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        If ore_settimana_precedente(4) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        If ore_settimana_precedente(5) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        If ore_settimana_precedente(6) > 0 Then
            contatore_settimane_con_ore_ferie_residue = contatore_settimane_con_ore_ferie_residue + 1
        End If
        ' The working copy is what the residue is added to. The originals stay in
        ' ore_settimana_precedente so that the crossing test below can compare before and after.
        Dim ore_settimana_precedente_limitate(7) As Double
        ore_settimana_precedente_limitate(1) = ore_settimana_precedente(1)
        ore_settimana_precedente_limitate(2) = ore_settimana_precedente(2)
        ore_settimana_precedente_limitate(3) = ore_settimana_precedente(3)
        ore_settimana_precedente_limitate(4) = ore_settimana_precedente(4)
        ore_settimana_precedente_limitate(5) = ore_settimana_precedente(5)
        ore_settimana_precedente_limitate(6) = ore_settimana_precedente(6)

        ' resto_da_assegnare is an Integer, so the residue is rounded on assignment, with an exact
        ' .5 going to the even value.
        resto_da_assegnare = residuo_ferie
        tmpval = Math.Round(residuo_ferie / contatore_settimane_con_ore_ferie_residue)

        ' First pass, weeks 1 to 6 in order: each week with hours under 25 is topped up towards
        ' 25, but never by more than is still to assign. Example: weeks of 20 and 20 hours with a
        ' residue of 12 give +5 to week 1 (now 25) and +5 to week 2 (now 25), leaving 2.
        For iw = 1 To 6
            ORE_SETTIMANA_per_FERIE_SPLIT(iw) = 0
            If ore_settimana_precedente_limitate(iw) > 0 Then
                If ore_settimana_precedente_limitate(iw) < 25 Then
                    ripartizione_ferie = 25 - ore_settimana_precedente_limitate(iw)
                    If ripartizione_ferie > resto_da_assegnare Then
                        ripartizione_ferie = resto_da_assegnare
                    End If

                    ore_settimana_precedente_limitate(iw) = ore_settimana_precedente_limitate(iw) + ripartizione_ferie
                    resto_da_assegnare = resto_da_assegnare - ripartizione_ferie
                    ORE_SETTIMANA_per_FERIE_SPLIT(iw) = ORE_SETTIMANA_per_FERIE_SPLIT(iw) + ripartizione_ferie
                End If
                ' A negative remainder comes off the first week with hours. Under 25 hours, the
                ' cap above already removes it; at 25 or more, it is removed here. In both cases
                ' resto_da_assegnare ends at 0.
                If resto_da_assegnare < 0 Then
                    ore_settimana_precedente_limitate(iw) = ore_settimana_precedente_limitate(iw) + resto_da_assegnare
                    ORE_SETTIMANA_per_FERIE_SPLIT(iw) = ORE_SETTIMANA_per_FERIE_SPLIT(iw) + resto_da_assegnare
                    resto_da_assegnare = 0
                End If
            End If
        Next iw
        ' Second pass, from week 6 back to week 1: whatever is left after the top-ups goes whole
        ' to the last week that has hours. Continuing the example, the remaining 2 go to week 2,
        ' which ends at 27 with a split of 7.
        For iv = 1 To 6
            If resto_da_assegnare > 0 And (ore_settimana_precedente_limitate(7 - iv) > 0) Then
                ore_settimana_precedente_limitate(7 - iv) = ore_settimana_precedente_limitate(7 - iv) + resto_da_assegnare
                ORE_SETTIMANA_per_FERIE_SPLIT(7 - iv) = ORE_SETTIMANA_per_FERIE_SPLIT(7 - iv) + resto_da_assegnare
                resto_da_assegnare = 0
            End If
        Next iv
        conta_preavviso = ore_preavviso
        numero_settimane = Math.Round(conta_preavviso / contatore_settimane_con_ore_ferie_residue)
        maggiore_25_ore = 0
        ' maggiore_25_ore flags a week that was under 25 hours and is above 24 after the top-up.
        ' The tot_ore < 25 and tot_ore > 24 groups together cover every contract value, so the
        ' flag depends only on the week values. Example: a week going from 20 to 25 sets the flag;
        ' a week already at 30 does not.
        If (ore_settimana_precedente_limitate(1) > 24 And ore_settimana_precedente(1) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(2) > 24 And ore_settimana_precedente(2) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(3) > 24 And ore_settimana_precedente(3) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(4) > 24 And ore_settimana_precedente(4) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(5) > 24 And ore_settimana_precedente(5) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(6) > 24 And ore_settimana_precedente(6) < 25 And rendinumero(obridex.tot_ore.Text) < 25) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(1) > 24 And ore_settimana_precedente(1) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(2) > 24 And ore_settimana_precedente(2) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(3) > 24 And ore_settimana_precedente(3) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(4) > 24 And ore_settimana_precedente(4) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(5) > 24 And ore_settimana_precedente(5) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        If (ore_settimana_precedente_limitate(6) > 24 And ore_settimana_precedente(6) < 25 And rendinumero(obridex.tot_ore.Text) > 24) Then maggiore_25_ore = 1
        ' With no week crossing 24, the weekly hours and the working copy are reloaded from the
        ' source arrays. A Yes stored from an earlier prompt then writes back the original hours,
        ' while ORE_SETTIMANA_per_FERIE_SPLIT still holds the split.
        If maggiore_25_ore = 0 Then
            If tipo = 0 Then
                ore_settimana_precedente(1) = ORE_SETTIMANA(1)
                ore_settimana_precedente(2) = ORE_SETTIMANA(2)
                ore_settimana_precedente(3) = ORE_SETTIMANA(3)
                ore_settimana_precedente(4) = ORE_SETTIMANA(4)
                ore_settimana_precedente(5) = ORE_SETTIMANA(5)
                ore_settimana_precedente(6) = ORE_SETTIMANA(6)
            End If
            If tipo = 1 Then
                ore_settimana_precedente(1) = ORE_SETTIMANA_per_cassa(1)
                ore_settimana_precedente(2) = ORE_SETTIMANA_per_cassa(2)
                ore_settimana_precedente(3) = ORE_SETTIMANA_per_cassa(3)
                ore_settimana_precedente(4) = ORE_SETTIMANA_per_cassa(4)
                ore_settimana_precedente(5) = ORE_SETTIMANA_per_cassa(5)
                ore_settimana_precedente(6) = ORE_SETTIMANA_per_cassa(6)
            End If

            ore_settimana_precedente_limitate(1) = ore_settimana_precedente(1)
            ore_settimana_precedente_limitate(2) = ore_settimana_precedente(2)
            ore_settimana_precedente_limitate(3) = ore_settimana_precedente(3)
            ore_settimana_precedente_limitate(4) = ore_settimana_precedente(4)
            ore_settimana_precedente_limitate(5) = ore_settimana_precedente(5)
            ore_settimana_precedente_limitate(6) = ore_settimana_precedente(6)
        End If
        ' The prompt appears only while rispondi_a_domanda_se_spalmare_ferie is still -1, the
        ' whole residue has been placed and some week crossed 24 hours. The answer is kept in that
        ' shared variable, so later calls reuse it without asking.
        If rispondi_a_domanda_se_spalmare_ferie = -1 And resto_da_assegnare = 0 And maggiore_25_ore = 1 Then
            rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = "ATTENZIONE!" & vbCrLf
            If maggiore_25_ore = 1 Then
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & "FERIE RESIDUE: " & vbCrLf & "in questo cedolino vengono pagate: "

                If residuo_ferie > 0 Then rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & residuo_ferie & " ore di ferie residue"
                ' The total and the count of weeks with hours give the average shown. An average
                ' above 24 lists each week and asks about weeks with contributions over 24 hours;
                ' otherwise the message lists the weeks and asks about that plan.
                oreo_totali_lavorate = 0
                conta_ore_ferie_residue = 0
                For iw = 1 To 6
                    oreo_totali_lavorate = oreo_totali_lavorate + ore_settimana_precedente_limitate(iw)
                    If ore_settimana_precedente_limitate(iw) > 0 Then conta_ore_ferie_residue = conta_ore_ferie_residue + 1
                Next
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & vbCrLf & "il contratto prevede " & obridex.tot_ore.Text & " ore settimanali; "
                If oreo_totali_lavorate / conta_ore_ferie_residue > 24 Then
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & "secondo i conteggi verranno retribuite " & oreo_totali_lavorate & " ore per una media di " & oreo_totali_lavorate / conta_ore_ferie_residue & " ore a settimana? "
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf
                    For iw = 1 To 6
                        If ore_settimana_precedente_limitate(iw) > 0 Then rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & "ore retribuite settimana" & iw & ": " & ore_settimana_precedente_limitate(iw)
                    Next
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & "vuoi calcolare i contributi 'spalmando' le ore nelle settimane con i contributi > 24 ore? "
                Else
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & "vuoi calcolare i contributi 'spalmando' le ore nelle settimane secondo il seguente prospetto ? "
                    rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf
                    For iw = 1 To 6
                        If ore_settimana_precedente_limitate(iw) > 0 Then rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & "ore retribuite settimana" & iw & ": " & ore_settimana_precedente_limitate(iw)
                    Next
                End If
            End If
            ' Notice above 24 hours adds its own paragraph to the same message, so one answer
            ' covers both residual holiday and notice.
            If ore_preavviso > 24 Then
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & vbCrLf
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & "PREAVVISO:" & vbCrLf & "in questo cedolino vengono pagate: " & ore_preavviso & " ore di prevviso"
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & vbCrLf & "il contratto prevede " & obridex.tot_ore.Text & " ore settimanali"
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf & "vuoi calcolare i contributi per settimane con aliquota > di 24 ore ? "
                rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore = rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore & vbCrLf
            End If
            ' MsgBox returns vbYes or vbNo, so the stored value leaves -1 and the prompt is not
            ' shown again while it keeps that value.
            rispondi_a_domanda_se_spalmare_ferie = MsgBox(rispondi_ad_unica_domanda_per_settiman_maggiore_25_ore, vbYesNo)
        End If
        ' Only a Yes with tipo 0 changes ORE_SETTIMANA. With tipo 1, a Yes keeps the split and
        ' leaves the weekly arrays alone.
        If rispondi_a_domanda_se_spalmare_ferie = vbYes Then
            If tipo = 0 Then
                oreo_totali_lavorate = 0
                conta_ore_ferie_residue = 0
                For iw = 1 To 6
                    oreo_totali_lavorate = oreo_totali_lavorate + ore_settimana_precedente_limitate(iw)
                    If ore_settimana_precedente_limitate(iw) > 0 Then conta_ore_ferie_residue = conta_ore_ferie_residue + 1
                Next
                ' When the average of the weeks with hours is above 24, each such week still under
                ' 25 is raised to 25. Example: weeks of 20 and 40 average 30, so week 1 becomes 25
                ' and week 2 stays 40.
                If oreo_totali_lavorate / conta_ore_ferie_residue > 24 Then
                    For iv = 1 To 6
                        If (ore_settimana_precedente_limitate(iv) > 0 And ore_settimana_precedente_limitate(iv) < 25) Then
                            ore_settimana_precedente_limitate(iv) = 25
                        End If
                    Next
                End If
                ' The working copy, with top-ups and raises included, becomes the weekly
                ' contribution hours for weeks 1 to 6.
                ORE_SETTIMANA(1) = ore_settimana_precedente_limitate(1)
                ORE_SETTIMANA(2) = ore_settimana_precedente_limitate(2)
                ORE_SETTIMANA(3) = ore_settimana_precedente_limitate(3)
                ORE_SETTIMANA(4) = ore_settimana_precedente_limitate(4)
                ORE_SETTIMANA(5) = ore_settimana_precedente_limitate(5)
                ORE_SETTIMANA(6) = ore_settimana_precedente_limitate(6)
            End If
        Else
            ' A No, or no answer yet (still -1), clears the split. Callers then see no residual
            ' hours placed in any week, although the residue is still returned.
            ORE_SETTIMANA_per_FERIE_SPLIT(1) = 0
            ORE_SETTIMANA_per_FERIE_SPLIT(2) = 0
            ORE_SETTIMANA_per_FERIE_SPLIT(3) = 0
            ORE_SETTIMANA_per_FERIE_SPLIT(4) = 0
            ORE_SETTIMANA_per_FERIE_SPLIT(5) = 0
            ORE_SETTIMANA_per_FERIE_SPLIT(6) = 0
        End If
prosegui:
        ' Every path returns the residue computed above, or 0 when the dismissal is not in the
        ' month being processed.
        Return residuo_ferie
    End Function
    ''' <summary>
    ''' Builds the single exempt-items entry of the payslip from two parts: the rounding towards a
    ''' target net and the garnishment deduction. It writes amount and description into
    ''' varie_esenticontributi and descr_varie_esenticontributi on obridex, and sets the three
    ''' MODULO1 deduction values. With stampa_tredicesima = 1 the rounding taken from ritenute is
    ''' dropped, but a target net in arrotonda_netto_a still sets a rounding afterwards. Always
    ''' returns 0.
    ''' </summary>
    Public Function aggiorna_correzione_a_retribuzione(ByVal stampa_tredicesima)
        '   modificata 06/01/2016
        Dim netto_per_quinto As Double
        Dim descrizione_per_arrotondamento As String
        Dim importo_per_arrotondamento_lavoratore As Double
        Dim importo_di_trattenuta_quinto As Double
        Dim var_perc_quinto As Single
        Dim perc_quinto As String
        Dim formatted_data As String
        Dim varie_esenti_su_netto As Double
        Dim descrizione_varie_esenti As String
        Dim descrizione_per_quinto As String
        Dim descrizione_trattenuta_quinto As String
        Dim importo_totale_per_voce_fissa_su_dichiarazione As Double
        Dim importo_su_varie_esenti As Double
        Dim app As String
        Dim importo_retr_tot As Double
        Dim attiva_calcola_tredicesima As String
        Dim nettocp
        Dim conversi
        Dim iv

        ' These are reset first so that no amount from an earlier call survives this one.
        MODULO1.valore_trattenuta_del_quinto_su_netto = 0
        MODULO1.valore_trattenuta_del_quinto_su_tredicesima = 0
        MODULO1.valore_varie_esenti_su_tredicesima = 0
        '************************ ARROTONDAMENTO AL NETTO
        varie_esenti_su_netto = 0
        importo_per_arrotondamento_lavoratore = 0
        importo_di_trattenuta_quinto = 0
        descrizione_varie_esenti = ""
        descrizione_per_arrotondamento = ""
        descrizione_trattenuta_quinto = ""
        ' With the flag checked, the rounding equals the worker's deductions in ritenute: 45.30
        ' gives "Arrotondamento a retribuzione (45.30) ". Format "standard" shows two decimals
        ' with the current culture's separators.
        If obridex.arrotonda_netto_contributi_lavoratore.Checked = True Then
            importo_per_arrotondamento_lavoratore = rendinumero(obridex.ritenute.Text)
            descrizione_per_arrotondamento = "Arrotondamento a retribuzione (" & Format(importo_per_arrotondamento_lavoratore, "standard") & ") "
            ' For the thirteenth-month printout the rounding is dropped and the exempt fields on
            ' the form are emptied, so only the code below can fill them again.
            If stampa_tredicesima = 1 Then
                importo_per_arrotondamento_lavoratore = 0
                descrizione_per_arrotondamento = ""
                obridex.descr_varie_esenticontributi.Text = ""
                obridex.varie_esenticontributi.Text = 0
            End If
        End If
        ' A non-zero target net replaces any rounding set above.
        If rendinumero(obridex.arrotonda_netto_a.Text) <> 0 Then
            importo_retr_tot = rendinumero(obridex.arrotonda_netto_a.Text) - rendinumero(obridex.retr_netta.Text)
            ' With CALC_RETR_ORA checked, the target is a net per hour. For each hour category
            ' with hours, the shortfall is target × hours minus that category's gross less its
            ' worker deductions. Only positive shortfalls are added; a category already above
            ' target adds nothing. Example: target 8, 10 hours, gross 90 and deductions 15 give 80
            ' − 75 = 5.
            If obridex.CALC_RETR_ORA.Checked = True Then
                nettocp = rendinumero(obridex.arrotonda_netto_a.Text)
                importo_retr_tot = 0
                iv = 0
                If tot_ore_o > 0 Then
                    conversi = nettocp * tot_ore_o - (retrib_totale_o - RITENUTE_lav_ore_o)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                ' Holidays count tot_festivita × tot_ore_festivita hours. Example: 2 holidays of 6
                ' hours at a target of 8 aim at a net of 96.
                If tot_festivita > 0 Then
                    conversi = nettocp * tot_festivita * tot_ore_festivita - (retrib_totale_fest - RITENUTE_lav_ore_festivita)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_f > 0 Then
                    conversi = nettocp * tot_ore_f - (retrib_totale_f - RITENUTE_lav_ore_f)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_cm > 0 Then
                    conversi = nettocp * tot_ore_cm - (retrib_totale_cm - RITENUTE_lav_ore_cm)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_i > 0 Then
                    conversi = nettocp * tot_ore_i - (retrib_totale_i - RITENUTE_lav_ore_i)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_iR > 0 Then
                    conversi = nettocp * tot_ore_iR - (retrib_totale_iR - RITENUTE_lav_ore_iR)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_m > 0 Then
                    conversi = nettocp * tot_ore_m - (retrib_totale_m - RITENUTE_lav_ore_m)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_mr > 0 Then
                    conversi = nettocp * tot_ore_mr - (retrib_totale_mr - RITENUTE_lav_ore_mr)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_pr > 0 Then
                    conversi = nettocp * tot_ore_pr - (retrib_totale_pr - RITENUTE_lav_ore_pr)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_s > 0 Then
                    conversi = nettocp * tot_ore_s - (retrib_totale_s - RITENUTE_lav_ore_s)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_Sn > 0 Then
                    conversi = nettocp * tot_ore_Sn - (retrib_totale_Sn - RITENUTE_lav_ore_Sn)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_Sr > 0 Then
                    conversi = nettocp * tot_ore_Sr - (retrib_totale_Sr - RITENUTE_lav_ore_Sr)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_sf > 0 Then
                    conversi = nettocp * tot_ore_sf - (retrib_totale_sf - RITENUTE_lav_ore_sf)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_on > 0 Then
                    conversi = nettocp * tot_ore_on - (retrib_totale_on - RITENUTE_lav_ore_on)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                If tot_ore_ls > 0 Then
                    conversi = nettocp * tot_ore_ls - (retrib_totale_ls - RITENUTE_lav_ore_ls)
                    If conversi > 0 Then
                        iv = iv + conversi
                    End If
                End If
                ' iv holds the sum of the positive shortfalls of all categories and becomes the
                ' rounding amount.
                importo_retr_tot = iv
            Else
                importo_retr_tot = rendinumero(obridex.tot_ore_mese.Text) * rendinumero(obridex.arrotonda_netto_a.Text) - rendinumero(obridex.retr_netta.Text)
                ' Otherwise the target is a monthly net, and the rounding is its difference from
                ' retr_netta. It is negative when the net is already higher. Example: 900 − 887.50
                ' = 12.50.
                importo_retr_tot = rendinumero(obridex.arrotonda_netto_a.Text) - rendinumero(obridex.retr_netta.Text)
            End If
            importo_per_arrotondamento_lavoratore = importo_retr_tot
            descrizione_per_arrotondamento = "Arrotondamento a retribuzione (" & Format(importo_per_arrotondamento_lavoratore, "standard") & ") "
        End If
        '***************************************************************
        '******************     CALCOLO VARIE ESENTI       *******************
        '***************************************************************
        descrizione_varie_esenti = obridex.descr_varie_esenticontributi.Text
        varie_esenti_su_netto = MODULO1.rendinumero(obridex.varie_esenticontributi.Text)

        '***************************************************************
        '******************     CALCOLO IMPORTI PER TRATTENUTE QUINTO       *******************
        var_perc_quinto = MODULO1.rendinumero(obridex.trattenuta_del_quinto.Text) / 100
        perc_quinto = " (" & Format(MODULO1.rendinumero(obridex.trattenuta_del_quinto.Text), "standard") & "%) "

        ' The simulated payslip net already holds retr_netta, the anticipated TFR and the
        ' correction, so it is not a base of its own.
        netto_per_quinto = SIMULA_stampa_cedolino()
        If var_perc_quinto <> 0 Then

            ' The deduction is stored as a negative amount: the percentage of retr_netta,
            ' anticipated TFR and rounding together. Example: at 20% with bases 800, 0 and 10 it
            ' is −162.
            MODULO1.valore_trattenuta_del_quinto_su_netto = -(MODULO1.rendinumero(obridex.retr_netta.Text) * var_perc_quinto) - (MODULO1.rendinumero(obridex.tfr_anticipato_mese.Text) * var_perc_quinto) - (MODULO1.rendinumero(importo_per_arrotondamento_lavoratore) * var_perc_quinto)
            ' The thirteenth-month deduction applies the same rate to tredicesima; e.g. 200 at 20%
            ' gives −40. It is stored both as its own value and in
            ' valore_varie_esenti_su_tredicesima.
            MODULO1.valore_trattenuta_del_quinto_su_tredicesima = -(MODULO1.rendinumero(obridex.tredicesima.Text) * var_perc_quinto)
            MODULO1.valore_varie_esenti_su_tredicesima = MODULO1.valore_trattenuta_del_quinto_su_tredicesima
        Else
            MODULO1.valore_trattenuta_del_quinto_su_netto = 0
            MODULO1.valore_trattenuta_del_quinto_su_tredicesima = 0
            MODULO1.valore_varie_esenti_su_tredicesima = 0
        End If
        descrizione_per_quinto = "accantonamento per pignoramento" & perc_quinto & "presso terzi ex artt.543 e ss. c.p.c."
        ' The deduction applied depends on bottone13a. When it is hidden, or shows "stampa
        ' tredicesima", net and thirteenth are added; "solo 13a" takes the thirteenth alone; any
        ' other text takes the net alone. Example: with −162 and −40 these give −202, −40 or −162.
        ' With a zero percentage, importo_di_trattenuta_quinto stays 0 and its description stays
        ' empty.
        If var_perc_quinto <> 0 Then
            If obridex.bottone13a.Visible = True Then
                attiva_calcola_tredicesima = obridex.bottone13a.Text
                If attiva_calcola_tredicesima = "solo 13a" Then
                    importo_di_trattenuta_quinto = MODULO1.valore_trattenuta_del_quinto_su_tredicesima
                    descrizione_trattenuta_quinto = descrizione_per_quinto & "(" & Format(importo_di_trattenuta_quinto, "standard") & ")"
                ElseIf attiva_calcola_tredicesima = "stampa tredicesima" Then
                    importo_di_trattenuta_quinto = MODULO1.valore_trattenuta_del_quinto_su_netto + MODULO1.valore_trattenuta_del_quinto_su_tredicesima
                    descrizione_trattenuta_quinto = descrizione_per_quinto & "(" & Format(importo_di_trattenuta_quinto, "standard") & ")"
                Else
                    importo_di_trattenuta_quinto = MODULO1.valore_trattenuta_del_quinto_su_netto
                    descrizione_trattenuta_quinto = descrizione_per_quinto & "(" & Format(importo_di_trattenuta_quinto, "standard") & ")"
                End If
            Else
                importo_di_trattenuta_quinto = MODULO1.valore_trattenuta_del_quinto_su_netto + MODULO1.valore_trattenuta_del_quinto_su_tredicesima
                descrizione_trattenuta_quinto = descrizione_per_quinto & "(" & Format(importo_di_trattenuta_quinto, "standard") & ")"
            End If
        End If
        '***************************************************************
        '******************     CALCOLO DESCRIZIONE PER VARIE ESENTI CONTRIBUTI      *******************
        importo_totale_per_voce_fissa_su_dichiarazione = 0
        app = ""
        If importo_per_arrotondamento_lavoratore <> 0 Then
            importo_totale_per_voce_fissa_su_dichiarazione = importo_per_arrotondamento_lavoratore
            app = descrizione_per_arrotondamento
        End If
        If importo_totale_per_voce_fissa_su_dichiarazione <> 0 Then
            importo_totale_per_voce_fissa_su_dichiarazione = importo_totale_per_voce_fissa_su_dichiarazione + importo_di_trattenuta_quinto
            app = app & " - " & descrizione_trattenuta_quinto
        Else
            importo_totale_per_voce_fissa_su_dichiarazione = importo_di_trattenuta_quinto
            app = descrizione_trattenuta_quinto
        End If
        If IsDBNull(obridex.varie_esenticontributi.Text) = True Then
            varie_esenti_su_netto = 0
        Else
            varie_esenti_su_netto = MODULO1.rendinumero(obridex.varie_esenticontributi.Text)
        End If
        descrizione_varie_esenti = obridex.descr_varie_esenticontributi.Text

        ' The entry is rounded to cents and written only when non-zero. A zero total leaves
        ' whatever the form fields held, including the blanks set for the thirteenth-month
        ' printout.
        importo_totale_per_voce_fissa_su_dichiarazione = Math.Round(importo_totale_per_voce_fissa_su_dichiarazione, 2)
        If importo_totale_per_voce_fissa_su_dichiarazione <> 0 Then
            obridex.varie_esenticontributi.Text = Format(importo_totale_per_voce_fissa_su_dichiarazione, "standard")
            obridex.descr_varie_esenticontributi.Text = app
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Sets, through the six ByRef arguments, the quarter of each week slot of month mese. Values
    ''' run from 1 to 4, or 5 in the December case below. mese is read as the part after "1/" in a
    ''' date text, such as mm/yyyy. Always returns 0.
    ''' </summary>
    Public Function associa_trimestri_a_settimane(ByVal mese, ByRef trimestre_settimana_1, ByRef trimestre_settimana_2, ByRef trimestre_settimana_3, ByRef trimestre_settimana_4, ByRef trimestre_settimana_5, ByRef trimestre_settimana_6)
        Dim data_settimana_inizio
        Dim data_settimana_fine
        If Int(rendinumero(obridex.sett.Text) / 13) = rendinumero(obridex.sett.Text) / 13 Then
            trimestre_settimana_1 = Int(rendinumero(obridex.sett.Text) / 13)
        Else
            trimestre_settimana_1 = Int(rendinumero(obridex.sett.Text) / 13) + 1
        End If

        If Int((rendinumero(obridex.sett.Text) + 1) / 13) = (rendinumero(obridex.sett.Text) + 1) / 13 Then
            trimestre_settimana_2 = Int((rendinumero(obridex.sett.Text) + 1) / 13)
        Else
            trimestre_settimana_2 = Int((rendinumero(obridex.sett.Text) + 1) / 13) + 1
        End If
        If Int((rendinumero(obridex.sett.Text) + 2) / 13) = (rendinumero(obridex.sett.Text) + 2) / 13 Then
            trimestre_settimana_3 = Int((rendinumero(obridex.sett.Text) + 2) / 13)
        Else
            trimestre_settimana_3 = Int((rendinumero(obridex.sett.Text) + 2) / 13) + 1
        End If
        If Int((rendinumero(obridex.sett.Text) + 3) / 13) = (rendinumero(obridex.sett.Text) + 3) / 13 Then
            trimestre_settimana_4 = Int((rendinumero(obridex.sett.Text) + 3) / 13)
        Else
            trimestre_settimana_4 = Int((rendinumero(obridex.sett.Text) + 3) / 13) + 1
        End If
        If Int((rendinumero(obridex.sett.Text) + 4) / 13) = (rendinumero(obridex.sett.Text) + 4) / 13 Then
            trimestre_settimana_5 = Int((rendinumero(obridex.sett.Text) + 4) / 13)
        Else
            trimestre_settimana_5 = Int((rendinumero(obridex.sett.Text) + 4) / 13) + 1
        End If
        If Int((rendinumero(obridex.sett.Text) + 5) / 13) = (rendinumero(obridex.sett.Text) + 5) / 13 Then
            trimestre_settimana_6 = Int((rendinumero(obridex.sett.Text) + 5) / 13)
        Else
            trimestre_settimana_6 = Int((rendinumero(obridex.sett.Text) + 5) / 13) + 1
        End If

        ' Month minus 1 gives 0 for January up to 11 for December. Every case assigns all six
        ' slots, with three months mapped to each quarter. Only the last month of a quarter (cases
        ' 2, 5, 8 and 11) can move trailing slots into the next quarter.
        Select Case Month("1/" & mese) - 1
            Case 0
                trimestre_settimana_1 = 1
                trimestre_settimana_2 = 1
                trimestre_settimana_3 = 1
                trimestre_settimana_4 = 1
                trimestre_settimana_5 = 1
                trimestre_settimana_6 = 1

            Case 1
                trimestre_settimana_1 = 1
                trimestre_settimana_2 = 1
                trimestre_settimana_3 = 1
                trimestre_settimana_4 = 1
                trimestre_settimana_5 = 1
                trimestre_settimana_6 = 1
            Case 2
                data_settimana_fine = weeknumber("31/" & mese)
                data_settimana_inizio = weeknumber("1/" & mese)
                trimestre_settimana_1 = 1
                trimestre_settimana_2 = 1
                trimestre_settimana_3 = 1
                trimestre_settimana_4 = 1
                trimestre_settimana_5 = 1
                trimestre_settimana_6 = 1
                ' When the month's last day cell is not "SA", trailing slots move to the next
                ' quarter. If the week numbers of the 1st and of the last day differ by more than
                ' 4, only slot 6 moves; otherwise slots 5 and 6 move. Example: week numbers 9 and
                ' 14 differ by 5, so only slot 6 becomes 2; 10 and 14 differ by 4, so slots 5 and
                ' 6 do.
                If obridex.GIORNO(31).Text <> "SA" Then
                    If data_settimana_fine - data_settimana_inizio > 4 Then
                        trimestre_settimana_6 = 2
                    Else
                        trimestre_settimana_5 = 2
                        trimestre_settimana_6 = 2
                    End If
                End If
            Case 3
                trimestre_settimana_1 = 2
                trimestre_settimana_2 = 2
                trimestre_settimana_3 = 2
                trimestre_settimana_4 = 2
                trimestre_settimana_5 = 2
                trimestre_settimana_6 = 2
            Case 4
                trimestre_settimana_1 = 2
                trimestre_settimana_2 = 2
                trimestre_settimana_3 = 2
                trimestre_settimana_4 = 2
                trimestre_settimana_5 = 2
                trimestre_settimana_6 = 2
            ' Same rule for June, using day 30 and moving trailing slots into quarter 3.
            Case 5
                data_settimana_inizio = weeknumber("1/" & mese)
                data_settimana_fine = weeknumber("30/" & mese)
                trimestre_settimana_1 = 2
                trimestre_settimana_2 = 2
                trimestre_settimana_3 = 2
                trimestre_settimana_4 = 2
                trimestre_settimana_5 = 2
                trimestre_settimana_6 = 2
                If obridex.GIORNO(30).Text <> "SA" Then
                    If data_settimana_fine - data_settimana_inizio > 4 Then
                        trimestre_settimana_6 = 3
                    Else
                        trimestre_settimana_5 = 3
                        trimestre_settimana_6 = 3
                    End If
                End If
            Case 6
                trimestre_settimana_1 = 3
                trimestre_settimana_2 = 3
                trimestre_settimana_3 = 3
                trimestre_settimana_4 = 3
                trimestre_settimana_5 = 3
                trimestre_settimana_6 = 3
            Case 7
                trimestre_settimana_1 = 3
                trimestre_settimana_2 = 3
                trimestre_settimana_3 = 3
                trimestre_settimana_4 = 3
                trimestre_settimana_5 = 3
                trimestre_settimana_6 = 3
            ' Same rule for September, using day 30 and moving trailing slots into quarter 4.
            Case 8
                data_settimana_inizio = weeknumber("1/" & mese)
                data_settimana_fine = weeknumber("30/" & mese)
                trimestre_settimana_1 = 3
                trimestre_settimana_2 = 3
                trimestre_settimana_3 = 3
                trimestre_settimana_4 = 3
                trimestre_settimana_5 = 3
                trimestre_settimana_6 = 3
                If obridex.GIORNO(30).Text <> "SA" Then
                    If data_settimana_fine - data_settimana_inizio > 4 Then
                        trimestre_settimana_6 = 4
                    Else
                        trimestre_settimana_5 = 4
                        trimestre_settimana_6 = 4
                    End If
                End If
            Case 9
                trimestre_settimana_1 = 4
                trimestre_settimana_2 = 4
                trimestre_settimana_3 = 4
                trimestre_settimana_4 = 4
                trimestre_settimana_5 = 4
                trimestre_settimana_6 = 4
            Case 10
                trimestre_settimana_1 = 4
                trimestre_settimana_2 = 4
                trimestre_settimana_3 = 4
                trimestre_settimana_4 = 4
                trimestre_settimana_5 = 4
                trimestre_settimana_6 = 4
            ' December follows the same rule with day 31, and its trailing slots take the value 5.
            Case 11
                data_settimana_inizio = weeknumber("1/" & mese)
                data_settimana_fine = weeknumber("31/" & mese)
                trimestre_settimana_1 = 4
                trimestre_settimana_2 = 4
                trimestre_settimana_3 = 4
                trimestre_settimana_4 = 4
                trimestre_settimana_5 = 4
                trimestre_settimana_6 = 4
                If obridex.GIORNO(31).Text <> "SA" Then
                    If data_settimana_fine - data_settimana_inizio > 4 Then
                        trimestre_settimana_6 = 5
                    Else
                        trimestre_settimana_5 = 5
                        trimestre_settimana_6 = 5
                    End If
                End If
        End Select
        If trimestre_settimana_6 = 5 Then
            If obridex.GIORNO(31).Text = "SA" Then
                trimestre_settimana_6 = 4
                trimestre_settimana_5 = 4
            End If
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Sums, for worker l_id, the G1 to G31 values of every attendance row with causale 'PR' in the
    ''' same year and in a month before mese; the month of mese itself is excluded. mese must start
    ''' with a space and a three-letter month, " GEN" to " DIC", and end with the four-digit year.
    ''' </summary>
    Public Function calcola_permessi_fruiti_nellanno(ByVal mese, ByVal l_id) As Double
        Dim permessi As Double
        Dim ripartizione_ferie
        Dim conteggio_pr_pagate_mese_precedente
        Dim data_inizio_anno As String
        Dim data_fine_anno As String
        Dim anno2 As String
        Dim varie_esenti
        Dim strsql As String

        permessi = 0
        data_inizio_anno = ""
        anno2 = Left(mese, 4)
        ' The prefix picks the first day of the month as a #month/day/year# literal: " MAR" gives
        ' #3/1/yyyy#. With an unknown prefix the literal stays empty.
        If anno2 = " GEN" Then
            data_inizio_anno = "#1/1/" & Right(mese, 4) & "#"

        ElseIf anno2 = " FEB" Then
            data_inizio_anno = "#2/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAR" Then
            data_inizio_anno = "#3/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " APR" Then
            data_inizio_anno = "#4/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAG" Then
            data_inizio_anno = "#5/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " GIU" Then
            data_inizio_anno = "#6/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " LUG" Then
            data_inizio_anno = "#7/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " AGO" Then
            data_inizio_anno = "#8/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " SET" Then
            data_inizio_anno = "#9/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " OTT" Then
            data_inizio_anno = "#10/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " NOV" Then
            data_inizio_anno = "#11/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " DIC" Then
            data_inizio_anno = "#12/1/" & Right(mese, 4) & "#"

        End If

        strsql = "SELECT *          FROM (fogli_presenza_dettagli) WHERE MESE < " & data_inizio_anno & " AND anno =" & rendinumero(Right(mese, 4)) & " AND cod_causale='PR' and l_id=" & Val(l_id)

        ' tab_contratto is shared with the other yearly counters; it is opened here on this query
        ' and closed before the return.
        tab_contratto.Open(strsql)
        While Not tab_contratto.EOF

            ' Each row adds all 31 day columns, so every day of an earlier month counts in full.
            permessi = permessi + tab_contratto.Fields("G1").Value
            permessi = permessi + tab_contratto.Fields("G2").Value
            permessi = permessi + tab_contratto.Fields("G3").Value
            permessi = permessi + tab_contratto.Fields("G4").Value
            permessi = permessi + tab_contratto.Fields("G5").Value
            permessi = permessi + tab_contratto.Fields("G6").Value
            permessi = permessi + tab_contratto.Fields("G7").Value
            permessi = permessi + tab_contratto.Fields("G8").Value
            permessi = permessi + tab_contratto.Fields("G9").Value
            permessi = permessi + tab_contratto.Fields("G10").Value
            permessi = permessi + tab_contratto.Fields("G11").Value
            permessi = permessi + tab_contratto.Fields("G12").Value
            permessi = permessi + tab_contratto.Fields("G13").Value
            permessi = permessi + tab_contratto.Fields("G14").Value
            permessi = permessi + tab_contratto.Fields("G15").Value
            permessi = permessi + tab_contratto.Fields("G16").Value
            permessi = permessi + tab_contratto.Fields("G17").Value
            permessi = permessi + tab_contratto.Fields("G18").Value
            permessi = permessi + tab_contratto.Fields("G19").Value
            permessi = permessi + tab_contratto.Fields("G20").Value
            permessi = permessi + tab_contratto.Fields("G21").Value
            permessi = permessi + tab_contratto.Fields("G22").Value
            permessi = permessi + tab_contratto.Fields("G23").Value
            permessi = permessi + tab_contratto.Fields("G24").Value
            permessi = permessi + tab_contratto.Fields("G25").Value
            permessi = permessi + tab_contratto.Fields("G26").Value
            permessi = permessi + tab_contratto.Fields("G27").Value
            permessi = permessi + tab_contratto.Fields("G28").Value
            permessi = permessi + tab_contratto.Fields("G29").Value
            permessi = permessi + tab_contratto.Fields("G30").Value
            permessi = permessi + tab_contratto.Fields("G31").Value
            tab_contratto.MoveNext()
        End While
        tab_contratto.Close()

        ' Returns 0 when no earlier row matches.
        Return permessi
    End Function
    ''' <summary>
    ''' Counts, for worker l_id, the cells of rows with causale 'M' or 'MR' recorded in the same
    ''' year before the month of mese. It uses the same month-prefix rule as
    ''' calcola_permessi_fruiti_nellanno. The result is a count of cells, not a sum of the stored
    ''' values.
    ''' </summary>
    Public Function calcola_malattia_fruita_nellanno(ByVal mese, ByVal l_id) As Double
        '   modificata 16/07/09
        Dim parz As Double
        Dim conteggio_malattia As Double
        Dim data_inizio_anno As String
        Dim data_fine_anno As String
        Dim anno2 As String
        Dim anno As Integer
        Dim mese_m As String
        Dim dpm As Integer
        Dim iv As Integer
        Dim strsql As String

        conteggio_malattia = 0
        data_inizio_anno = ""
        anno2 = Left(mese, 4)
        If anno2 = " GEN" Then
            data_inizio_anno = "#1/1/" & Right(mese, 4) & "#"

        ElseIf anno2 = " FEB" Then
            data_inizio_anno = "#2/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAR" Then
            data_inizio_anno = "#3/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " APR" Then
            data_inizio_anno = "#4/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAG" Then
            data_inizio_anno = "#5/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " GIU" Then
            data_inizio_anno = "#6/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " LUG" Then
            data_inizio_anno = "#7/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " AGO" Then
            data_inizio_anno = "#8/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " SET" Then
            data_inizio_anno = "#9/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " OTT" Then
            data_inizio_anno = "#10/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " NOV" Then
            data_inizio_anno = "#11/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " DIC" Then
            data_inizio_anno = "#12/1/" & Right(mese, 4) & "#"

        End If

        ' ORDER BY MESE only sorts the rows; the count does not depend on their order.
        strsql = "SELECT *          FROM (fogli_presenza_dettagli) WHERE MESE < " & data_inizio_anno & " AND anno =" & rendinumero(Right(mese, 4)) & " AND (cod_causale='MR' or cod_causale='M' ) and l_id=" & Val(l_id) & " ORDER BY MESE"

        tab_contratto.Open(strsql)
        anno = CInt(rendinumero(Right(mese, 4)))
        If anno Mod 4 = 0 Then
            dpm = 29
        Else
            dpm = 28
        End If
        parz = 0
        ' Each row contributes up to 31 cells, COL1 to COL31. A cell counts when its value differs
        ' from both constants tested below, and each matching row is counted on its own.
        While Not tab_contratto.EOF
            mese_m = Month(tab_contratto.Fields("MESE").Value)
            For iv = 1 To 31

                If (tab_contratto.Fields("COL" & iv).Value <> 16777215 And tab_contratto.Fields("COL" & iv).Value <> 13548973) Then

                    parz = parz + 1
                End If
            Next
            tab_contratto.MoveNext()
        End While
        tab_contratto.Close()
        conteggio_malattia = parz
        ' Returns 0 when no row matches.
        Return conteggio_malattia
    End Function
    ''' <summary>
    ''' Counts the COL1 to COL31 cells of 'I' rows for worker l_id in the same year before the month
    ''' of mese. It uses the same month prefix, cell test and shared tab_contratto as
    ''' calcola_malattia_fruita_nellanno.
    ''' </summary>
    Public Function calcola_infortuni_fruiti_nellanno(ByVal mese, ByVal l_id) As Double
        Dim ripartizione_ferie
        Dim conteggio_inf
        Dim data_inizio_anno As String
        Dim data_fine_anno As String
        Dim anno2 As String
        Dim iv As Integer
        Dim strsql As String

        conteggio_inf = 0
        data_inizio_anno = ""
        anno2 = Left(mese, 4)
        If anno2 = " GEN" Then
            data_inizio_anno = "#1/1/" & Right(mese, 4) & "#"

        ElseIf anno2 = " FEB" Then
            data_inizio_anno = "#2/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAR" Then
            data_inizio_anno = "#3/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " APR" Then
            data_inizio_anno = "#4/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " MAG" Then
            data_inizio_anno = "#5/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " GIU" Then
            data_inizio_anno = "#6/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " LUG" Then
            data_inizio_anno = "#7/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " AGO" Then
            data_inizio_anno = "#8/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " SET" Then
            data_inizio_anno = "#9/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " OTT" Then
            data_inizio_anno = "#10/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " NOV" Then
            data_inizio_anno = "#11/1/" & Right(mese, 4) & "#"
        ElseIf anno2 = " DIC" Then
            data_inizio_anno = "#12/1/" & Right(mese, 4) & "#"

        End If

        strsql = "SELECT *          FROM (fogli_presenza_dettagli) WHERE MESE < " & data_inizio_anno & " AND anno =" & rendinumero(Right(mese, 4)) & " AND (cod_causale='I' ) and l_id=" & Val(l_id)


        tab_contratto.Open(strsql)
        While Not tab_contratto.EOF
            For iv = 1 To 31

                ' Every cell that passes the test adds one, so the result is a count of cells
                ' across all earlier months of the year.
                If (tab_contratto.Fields("COL" & iv).Value <> 16777215 And tab_contratto.Fields("COL" & iv).Value <> 13548973) Then

                    conteggio_inf = conteggio_inf + 1
                End If
            Next
            tab_contratto.MoveNext()
        End While
        tab_contratto.Close()

        ' Returns 0 when the worker has no earlier 'I' rows in the year.
        Return conteggio_inf
    End Function

End Module
