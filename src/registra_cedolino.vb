Partial Module registrazione_cedolini
    ''' <summary>
    ''' The payslip file of month mese of the selected worker, without extension: CEDOLINI\yyyy\mese
    ''' in his archive folder.
    ''' </summary>
    Public Function file_cedolino(ByVal mese As Date) As String
        Return archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\CEDOLINI\" & Replace(rendi_anno_mese(mese), "/", "\")
    End Function

    ''' <summary>
    ''' Registers the month calculated on the CEDOLINO page of the selected worker and prints its
    ''' payslip into his archive folder: a fogli_presenza row (the worker's columns as they stood
    ''' before the month, and the month's figures), a fogli_presenza_dettagli row for each causale
    ''' used, the contributi_trimestrali row of the month's weeks; then the worker moves on (last
    ''' month calculated, TFR with its ISTAT revaluation in January and in the dismissal month,
    ''' ferie, 13th month, carried figures, scatti). A month already registered or after the
    ''' dismissal is refused. The payslip is opened, and 1 returned, when the month is registered.
    ''' </summary>
    Public Function registra_cedolino() As Integer
        Dim l_id As Integer = Val(obridex.TreeView1.SelectedNode.ToolTipText)
        Dim mese As Date = mese_da_calcolare()
        Dim licenziato As Boolean = rendi_data_vuota(obridex.licenziatoil.Text) = 0
        If licenziato AndAlso CDate(obridex.licenziatoil.Text) < mese Then
            MsgBox("Il rapporto di lavoro è cessato il " & obridex.licenziatoil.Text & ": impossibile registrare il cedolino di " & Format(mese, "MM/yyyy"))
            Return 0
        End If
        apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese = ?", l_id, mese)
        Dim gia_registrato As Boolean = Not TABSET_edit.EOF
        TABSET_edit.Close()
        If gia_registrato Then
            MsgBox("Il cedolino di " & Format(mese, "MM/yyyy") & " è già registrato")
            Return 0
        End If
        Dim rivaluta As Boolean = Year(CDate(obridex.assuntoil.Text)) < mese.Year And (mese.Month = 1 Or (licenziato AndAlso Format(CDate(obridex.licenziatoil.Text), "MM/yyyy") = Format(mese, "MM/yyyy")))
        Dim rivalutazione As Object = 0, coefficiente As Object = 0, modifica_vecchio As Object = 0
        If rivaluta AndAlso leggi_scrivi_coeff_rivalutazione(rivalutazione, coefficiente, modifica_vecchio, mese.Year, mese.Month) = 1 Then Return 0
        Dim nomefile As String = stampa.verifica_se_doc_esiste_gia(file_cedolino(mese), ".pdf")
        If nomefile = "" Then Return 0
        Dim tredicesima_stampata As Boolean = tredicesima_in_cedolino()
        stampa.stampa_cedolino(nomefile, "CEDOLINO PAGA")

        apri_con_parametri(TAB_lavoratore, "SELECT * FROM lavoratore WHERE l_id = ?", l_id)
        apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese = ?", l_id, mese)
        TABSET_edit.AddNew()
        copia_campi_comuni(TAB_lavoratore, TABSET_edit)
        TABSET_edit!l_id = l_id
        TABSET_edit!mese = mese
        For Each campo As String In {"tot_ore_mese", "tot_giorni_mese", "festivita", "retr_lorda", "ritenute", "ritenute_dat", "retr_netta", "nuovo_netto", "ferie_mat", "ferie_god", "tfr_mese", "tfr_anticipato_mese", "conguaglio_mese_dat", "conguaglio_mese_lav", "varie_esenticontributi"}
            TABSET_edit.Fields(campo).Value = rendinumero(obridex.Controls.Find(campo, True)(0).Text)
        Next
        TABSET_edit!tredicesima = If(tredicesima_stampata, rendinumero(obridex.tredicesima.Text), 0)
        TABSET_edit!descr_varie_esenticontributi = obridex.descr_varie_esenticontributi.Text
        TABSET_edit!includi_mese_in_calcolo_competenze = includi_mese_in_calcolo_competenze
        TABSET_edit!rispondi_a_domanda_se_spalmare_ferie = rispondi_a_domanda_se_spalmare_ferie
        TABSET_edit.Update()
        TABSET_edit.Close()
        new_rivalutazione = 0
        new_rivalutazione2000 = 0
        If rivaluta Then
            CALCOLA_RIVALUTAZIONE_ISTAT(obridex.assuntoil.Text, rivalutazione, rivalutazione_ISTAT, mese.Year, Format(mese, "MM/dd/yyyy"))
            apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese = ?", l_id, mese)
            TABSET_edit!TFR_RIVALUTAZIONE = rendinumero(TABSET_edit!TFR_RIVALUTAZIONE) + Math.Round(new_rivalutazione, 2)
            TABSET_edit!tfr_rivalutazione2000 = rendinumero(TABSET_edit!tfr_rivalutazione2000) + Math.Round(new_rivalutazione2000, 2)
            TABSET_edit.Update()
            TABSET_edit.Close()
        End If

        TAB_lavoratore!ultimo_mese_calcolato = mese
        TAB_lavoratore!tfr = rendinumero(TAB_lavoratore!tfr) + rendinumero(obridex.tfr_mese.Text)
        TAB_lavoratore!tfr_anticipato = rendinumero(TAB_lavoratore!tfr_anticipato) + rendinumero(obridex.tfr_anticipato_mese.Text)
        TAB_lavoratore!tfr_rivalutazione = rendinumero(TAB_lavoratore!tfr_rivalutazione) + Math.Round(new_rivalutazione, 2)
        TAB_lavoratore!tfr_rivalutazione2000 = rendinumero(TAB_lavoratore!tfr_rivalutazione2000) + Math.Round(new_rivalutazione2000, 2)
        ' The ferie of the year are carried into those of the year before at its end.
        If mese.Month = 12 Then
            TAB_lavoratore!ferie_residue_anno_precedente = rendinumero(obridex.ferie_res.Text)
            TAB_lavoratore!ferie_maturate = 0
            TAB_lavoratore!ferie_godute = 0
        Else
            TAB_lavoratore!ferie_maturate = rendinumero(TAB_lavoratore!ferie_maturate) + rendinumero(obridex.ferie_mat.Text)
            TAB_lavoratore!ferie_godute = rendinumero(TAB_lavoratore!ferie_godute) + rendinumero(obridex.ferie_god.Text)
        End If
        TAB_lavoratore!MESI_X_TREDICESIMA = If(tredicesima_stampata, 0, mesi_per_tredicesima())
        TAB_lavoratore!tredicesima_stampata = If(tredicesima_stampata, rendinumero(obridex.tredicesima.Text), 0)
        TAB_lavoratore!conguaglio_dat = rendinumero(obridex.conguaglio_mese_dat.Text)
        TAB_lavoratore!conguaglio_lav = rendinumero(obridex.conguaglio_mese_lav.Text)
        TAB_lavoratore!ore_eff_u_sett = rendinumero(obridex.ore_effettive_ultima_settimana.Text)
        For Each campo As String In {"malattia", "infortunio", "GG_malattia_anno"}
            TAB_lavoratore.Fields(campo).Value = rendinumero(obridex.Controls.Find(campo, True)(0).Text)
        Next
        TAB_lavoratore.Update()
        TAB_lavoratore.Close()

        ' The day grid: hours of each causale used, and the colour of its days with hours.
        Dim righe As Label()() = righe_causali()
        For riga As Integer = 0 To righe.Length - 1
            Dim ore_riga As Label() = righe(riga)
            If Not Enumerable.Range(1, 31).Any(Function(giorno) rendinumero(ore_riga(giorno).Text) > 0) Then Continue For
            apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza_dettagli WHERE l_id = ? AND MESE = ? AND cod_causale = ?", l_id, mese, codici_causali(riga))
            TABSET_edit.AddNew()
            TABSET_edit!l_id = l_id
            TABSET_edit!MESE = mese
            TABSET_edit!anno = mese.Year
            TABSET_edit!cod_causale = codici_causali(riga)
            For giorno As Integer = 1 To 31
                TABSET_edit.Fields("G" & giorno).Value = rendinumero(ore_riga(giorno).Text)
                TABSET_edit.Fields("COL" & giorno).Value = If(rendinumero(ore_riga(giorno).Text) > 0, ColorTranslator.ToOle(ore_riga(giorno).BackColor), 16777215)
            Next
            TABSET_edit.Update()
            TABSET_edit.Close()
        Next

        ' The month's weeks: quarter, paid hours, employer's and worker's contributions, the first
        ' week with the adjustment of the week begun in the month before; the month's cassa colf.
        Dim trimestri(6) As Object
        associa_trimestri_a_settimane(Format(mese, "MM/yyyy"), trimestri(1), trimestri(2), trimestri(3), trimestri(4), trimestri(5), trimestri(6))
        apri_con_parametri(TABSET_edit, "SELECT * FROM contributi_trimestrali WHERE l_id = ? AND anno = ? AND mese = ?", l_id, mese.Year, mese.Month)
        TABSET_edit.AddNew()
        TABSET_edit!l_id = l_id
        TABSET_edit!anno = mese.Year
        TABSET_edit!mese = mese.Month
        TABSET_edit!dat1_caf = Enumerable.Range(1, 6).Sum(Function(w) CALCOLA_RITENUTE_cassa(0, 1, ORE_SETTIMANA(w), 1, 0, 0))
        TABSET_edit!lav1_caf = Enumerable.Range(1, 6).Sum(Function(w) CALCOLA_RITENUTE_cassa(0, 1, ORE_SETTIMANA(w), 0, 0, 0))
        For settimana As Integer = 1 To 6
            TABSET_edit.Fields("TRIMS" & settimana).Value = trimestri(settimana)
            TABSET_edit.Fields("S" & settimana).Value = ORE_SETTIMANA(settimana)
            TABSET_edit.Fields("C" & settimana).Value = rendinumero(obridex.contr_sett(settimana).Text) + If(settimana = 1, rendinumero(obridex.conguaglio_mese_dat.Text), 0)
            TABSET_edit.Fields("L" & settimana).Value = rendinumero(obridex.contr_sett_lav(settimana).Text) + If(settimana = 1, rendinumero(obridex.conguaglio_mese_lav.Text), 0)
        Next
        TABSET_edit.Update()
        TABSET_edit.Close()

        aggiorna_valore_scatto_lavoratore(l_id)
        ricarica_albero_e_seleziona(2, l_id)
        ExecuteFile(nomefile)
        Return 1
    End Function

    ''' <summary>
    ''' Puts the selected worker back to the state after month mese, a registered one: the columns
    ''' the next registered month stored as they stood before it go back into lavoratore, and the
    ''' months after mese are removed.
    ''' </summary>
    Public Sub ripristina_al_cedolino(ByVal mese As Date)
        Dim l_id As Integer = Val(obridex.TreeView1.SelectedNode.ToolTipText)
        apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese > ? ORDER BY mese", l_id, mese)
        If Not TABSET_edit.EOF Then
            apri_con_parametri(TAB_lavoratore, "SELECT * FROM lavoratore WHERE l_id = ?", l_id)
            copia_campi_comuni(TABSET_edit, TAB_lavoratore)
            TAB_lavoratore.Update()
            TAB_lavoratore.Close()
        End If
        TABSET_edit.Close()
        apri_con_parametri(rsEsegui, "DELETE FROM fogli_presenza WHERE l_id = ? AND mese > ?", l_id, mese)
        apri_con_parametri(rsEsegui, "DELETE FROM fogli_presenza_dettagli WHERE l_id = ? AND MESE > ?", l_id, mese)
        apri_con_parametri(rsEsegui, "DELETE FROM contributi_trimestrali WHERE l_id = ? AND (anno > ? OR (anno = ? AND mese > ?))", l_id, mese.Year, mese.Year, mese.Month)
        ricarica_albero_e_seleziona(2, l_id)
    End Sub

    ''' <summary>
    ''' The registered months of the selected worker, latest first, into vedi_cedolino and
    ''' ripristina_cedolino as "mm/yyyy".
    ''' </summary>
    Public Sub elenca_cedolini()
        obridex.vedi_cedolino.Items.Clear()
        obridex.ripristina_cedolino.Items.Clear()
        apri_con_parametri(TABSET_edit, "SELECT mese FROM fogli_presenza WHERE l_id = ? ORDER BY mese DESC", Val(obridex.TreeView1.SelectedNode.ToolTipText))
        Do While Not TABSET_edit.EOF
            obridex.vedi_cedolino.Items.Add(Format(TABSET_edit!mese, "MM/yyyy"))
            obridex.ripristina_cedolino.Items.Add(Format(TABSET_edit!mese, "MM/yyyy"))
            TABSET_edit.MoveNext()
        Loop
        TABSET_edit.Close()
    End Sub

    ''' <summary>
    ''' Copies into the current row of destinazione every field that the current row of origine
    ''' also has, but the worker's id.
    ''' </summary>
    Private Sub copia_campi_comuni(ByVal origine As ADODB.Recordset, ByVal destinazione As ADODB.Recordset)
        Dim nomi As New List(Of String)
        For indice As Integer = 0 To origine.Fields.Count - 1
            nomi.Add(LCase(origine.Fields(indice).Name))
        Next
        For indice As Integer = 0 To destinazione.Fields.Count - 1
            Dim nome As String = destinazione.Fields(indice).Name
            If nomi.Contains(LCase(nome)) And LCase(nome) <> "l_id" Then destinazione.Fields(indice).Value = origine.Fields(nome).Value
        Next
    End Sub
End Module
