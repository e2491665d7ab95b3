Partial Module stampa
    ''' <summary>
    ''' The net pay the payslip of the month on the CEDOLINO page prints, worked out without
    ''' printing or changing anything.
    ''' </summary>
    Public Function SIMULA_stampa_cedolino() As Double
        Return cedolino(Nothing, "")
    End Function

    ''' <summary>
    ''' Writes the payslip of the month on the CEDOLINO page to the PDF file nomefile, headed
    ''' titolo; returns the net it prints.
    ''' </summary>
    Public Function stampa_cedolino(ByVal nomefile As String, ByVal titolo As String) As Double
        Dim pdf As Object = CreateObject("PDFRPT.Report")
        pdf.BeginDoc(nomefile)
        stampa_cedolino = cedolino(pdf, titolo)
        pdf.EndDoc()
    End Function

    ''' <summary>
    ''' The payslip of the calculated month, written on pdf (a begun PDFRPT.Report) unless it is
    ''' Nothing: employer, worker, contract, hours and days by causale, pay items, gross, worker's
    ''' contributions (and cassa colf share), net, employer's contributions, TFR and ferie. When
    ''' bottone13a shows, its text chooses the 13th month: "stampa tredicesima" adds it, "solo 13a"
    ''' prints it alone, any other text leaves it out. Returns the net it prints.
    ''' </summary>
    Private Function cedolino(ByVal pdf As Object, ByVal titolo As String) As Double
        Dim y As Double = 40
        Dim scrivi = Sub(testo As String, x As Double)
                         If pdf IsNot Nothing Then pdf.TextOut(testo, x, y)
                     End Sub
        Dim voce = Sub(descrizione As String, quantita As String, importo As Double)
                       scrivi(descrizione, 40)
                       scrivi(quantita, 330)
                       scrivi(Format(importo, "standard"), 470)
                       y += 14
                   End Sub
        Dim carattere = Sub(altezza As Double, grassetto As Boolean)
                            If pdf IsNot Nothing Then pdf.FontHeight = altezza : pdf.FontBold = grassetto
                        End Sub
        carattere(14, True)
        scrivi(titolo & " -" & Mid(obridex.TITOLO.Text, InStr(obridex.TITOLO.Text, ":") + 1), 40)
        y += 30
        carattere(10, False)
        scrivi("DATORE DI LAVORO: " & If(obridex.persona_fisica.Checked, obridex.cognome_datore.Text & " " & obridex.nome_datore.Text, obridex.denominazione_datore.Text) & "   cod. fisc. " & obridex.codfisc_datore.Text, 40)
        y += 14
        scrivi("LAVORATORE: " & obridex.cognome_lavoratore.Text & " " & obridex.nome_lavoratore.Text & "   cod. fisc. " & obridex.codfisc_lavoratore.Text, 40)
        y += 14
        scrivi("assunto il " & obridex.assuntoil.Text & "   contratto: " & obridex.contratto.Text & "   livello: " & obridex.livello.Text & "   ore settimanali: " & obridex.tot_ore.Text, 40)
        y += 24
        carattere(10, True)
        scrivi("VOCE", 40)
        scrivi("ORE / GIORNI", 330)
        scrivi("IMPORTO", 470)
        y += 14
        carattere(10, False)

        Dim netto As Double = 0
        If Not (obridex.bottone13a.Visible And obridex.bottone13a.Text = "solo 13a") Then
            Dim righe As Label()() = righe_causali()
            Dim ore_giorno()() As Double = {ore_A, ore_cm, ore_f, ore_g, ORE_I, ore_iR, ore_m, ore_mr, ore_SM, ore_p, ore_pr, ore_s, ore_Sn, ore_sf, ore_IN, ore_ls, ore_Sr, ore_CV, ore_on}
            Dim ore() As Double = {tot_ore_a, tot_ore_cm, tot_ore_f, tot_ore_g, tot_ore_i, tot_ore_iR, tot_ore_m, tot_ore_mr, tot_ore_SM, tot_ore_p, tot_ore_pr, tot_ore_s, tot_ore_Sn, tot_ore_sf, tot_ore_IN, tot_ore_ls, tot_ore_Sr, tot_ore_cv, tot_ore_on}
            Dim paghe() As Double = {retrib_totale_a, retrib_totale_cm, retrib_totale_f, retrib_totale_g, retrib_totale_i, retrib_totale_iR, retrib_totale_m, retrib_totale_mr, retrib_totale_SM, retrib_totale_p, retrib_totale_pr, retrib_totale_s, retrib_totale_Sn, retrib_totale_sf, retrib_totale_IN, retrib_totale_ls, retrib_totale_Sr, retrib_totale_cv, retrib_totale_on}
            ' A monthly salary holds the causali it pays: its ordinary line is the gross less the lines below.
            Dim ordinaria As Double = retrib_totale_o
            If Not obridex.CALC_RETR_ORA.Checked Then
                ordinaria = rendinumero(obridex.retr_lorda.Text) - If(tot_festivita > 0, Math.Round(retrib_totale_fest, 2), 0)
                For riga As Integer = 0 To righe.Length - 1
                    If ore(riga) > 0 Then ordinaria -= Math.Round(paghe(riga), 2)
                Next
            End If
            voce("retribuzione ordinaria", Format(tot_ore_o, "0.##") & " ore", ordinaria)
            If tot_festivita > 0 Then voce("festività", tot_festivita & " gg", retrib_totale_fest)
            For riga As Integer = 0 To righe.Length - 1
                If ore(riga) > 0 Then voce(righe(riga)(0).Text, Format(ore(riga), "0.##") & " ore / " & ore_giorno(riga).Count(Function(h) h > 0) & " gg", paghe(riga))
            Next
            carattere(10, True)
            voce("TOTALE LORDO", obridex.tot_ore_mese.Text & " ore / " & obridex.tot_giorni_mese.Text & " gg", rendinumero(obridex.retr_lorda.Text))
            carattere(10, False)
            voce("contributi a carico del lavoratore", "", -rendinumero(obridex.ritenute.Text))
            If obridex.cassa_colf.Checked Then voce("   di cui cassa colf", "", -Enumerable.Range(1, 6).Sum(Function(w) CALCOLA_RITENUTE_cassa(0, 1, ORE_SETTIMANA_per_cassa(w), 0, 0, 0)))
            If rendinumero(obridex.conguaglio_mese_lav.Text) <> 0 Then voce("conguaglio contributi settimana del mese precedente", "", -rendinumero(obridex.conguaglio_mese_lav.Text))
            netto = rendinumero(obridex.retr_netta.Text)
            If rendinumero(obridex.tfr_anticipato_mese.Text) <> 0 Then voce("anticipo TFR", "", rendinumero(obridex.tfr_anticipato_mese.Text))
            netto += rendinumero(obridex.tfr_anticipato_mese.Text)
        End If
        If tredicesima_in_cedolino() Then
            voce("tredicesima mensilità", mesi_per_tredicesima() & " mesi", rendinumero(obridex.tredicesima.Text))
            netto += rendinumero(obridex.tredicesima.Text)
        End If
        If rendinumero(obridex.varie_esenticontributi.Text) <> 0 Then
            voce(If(obridex.descr_varie_esenticontributi.Text = "", "correzione retribuzione (esente contributi)", obridex.descr_varie_esenticontributi.Text), "", rendinumero(obridex.varie_esenticontributi.Text))
            netto += rendinumero(obridex.varie_esenticontributi.Text)
        End If
        y += 6
        carattere(12, True)
        voce("NETTO A PAGARE", "", netto)
        y += 14
        carattere(9, False)
        voce("contributi a carico del datore di lavoro", "", rendinumero(obridex.ritenute_dat.Text))
        voce("TFR maturato nel mese", "", rendinumero(obridex.tfr_mese.Text))
        voce("TFR totale", "", rendinumero(obridex.tfr_totale.Text))
        scrivi("ferie maturate " & obridex.ferie_mat.Text & "   godute " & obridex.ferie_god.Text & "   residue " & obridex.ferie_res.Text, 40)
        Return Math.Round(netto, 2)
    End Function
End Module
