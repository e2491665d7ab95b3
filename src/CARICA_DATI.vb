Module CARICA_DATI
    Private Sub imposta_valori_cassa()
        Dim ALGO_ As Date, mese_successivo As Object, anno_succ As String
        Dim data_successiva As Date
        Dim mese As String
        ' When no month was ever calculated, the next month is the hire month. If rendi_data_vuota
        ' also returns 1 for the hire date, the rates are left unchanged.
        If rendi_data_vuota(obridex.ultimo_mese_calcolato.Text) = 1 Then
            'se NON è stato mai calcolato è la prima volta
            If rendi_data_vuota(obridex.assuntoil.Text) = 1 Then Exit Sub

            mese_successivo = obridex.assuntoil.Text
            ' assuntoil is read as dd/mm/yyyy, so characters 4-5 are the month and the last four
            ' are the year.
            mese = Mid(obridex.assuntoil.Text, 4, 2)
            anno_succ = Right(obridex.assuntoil.Text, 4)

        Else
            ' ultimo_mese_calcolato text starts with the two-digit month. December rolls to
            ' January of the next year, so "12/2020" gives 01/01/2021.
            If Left(obridex.ultimo_mese_calcolato.Text, 2) = 12 Then
                mese = "01"
                anno_succ = Right(obridex.ultimo_mese_calcolato.Text, 4) + 1

            Else
                mese = Left(obridex.ultimo_mese_calcolato.Text, 2) + 1
                anno_succ = Right(obridex.ultimo_mese_calcolato.Text, 4)
            End If
        End If
        ' The month comes first here and the day is always 01.
        data_successiva = CDate(mese & "/01/" & anno_succ)
        ALGO_ = "#01/01/2021#"

        ' Months before January 2021 use 1% worker and 2% employer; from January 2021 on, 2% and
        ' 4%.
        If data_successiva < ALGO_ Then
            cassa_carico_lavoratore = 0.01
            cassa_carico_datore = 0.02
        Else
            cassa_carico_lavoratore = 0.02
            cassa_carico_datore = 0.04
        End If


    End Sub
    ''' <summary>
    ''' Returns "year/Italian month name", e.g. 15/03/2021 gives "2021/marzo". Date.Month is always
    ''' 1 to 12, so a case always matches.
    ''' </summary>
    Function rendi_anno_mese(testo) As String
        Dim DataValue As Date, yearParte As Object
        Dim monthParte As Object
        rendi_anno_mese = ""
        DataValue = CDate(testo)


        monthParte = DataValue.Month
        yearParte = DataValue.Year
        Select Case monthParte
            Case 1
                rendi_anno_mese = Format(yearParte, "") & "/gennaio"
            Case 2
                rendi_anno_mese = Format(yearParte, "") & "/febbraio"
            Case 3
                rendi_anno_mese = Format(yearParte, "") & "/marzo"
            Case 4
                rendi_anno_mese = Format(yearParte, "") & "/aprile"
            Case 5
                rendi_anno_mese = Format(yearParte, "") & "/maggio"
            Case 6
                rendi_anno_mese = Format(yearParte, "") & "/giugno"
            Case 7
                rendi_anno_mese = Format(yearParte, "") & "/luglio"
            Case 8
                rendi_anno_mese = Format(yearParte, "") & "/agosto"
            Case 9
                rendi_anno_mese = Format(yearParte, "") & "/settembre"
            Case 10
                rendi_anno_mese = Format(yearParte, "") & "/ottobre"
            Case 11
                rendi_anno_mese = Format(yearParte, "") & "/novembre"
            Case 12
                rendi_anno_mese = Format(yearParte, "") & "/dicembre"
        End Select

    End Function
    ''' <summary>
    ''' Loads what the main window starts from: the archive folder kept in CONFIG_INI and the tree
    ''' of employers and workers.
    ''' </summary>
    Public Sub caricatabella2()
        TABSET_edit.Open("SELECT * FROM CONFIG_INI")
        If Not TABSET_edit.EOF Then
            If Not IsDBNull(TABSET_edit.Fields("archive_dir").Value) Then archivio_dir = TABSET_edit.Fields("archive_dir").Value
        End If
        TABSET_edit.Close()
        carica_albero_obridex()
    End Sub

    ''' <summary>
    ''' Fills the causale list (code, description, pay multiplier) in the display order of
    ''' CAUSALI_ORARIE, causaleoraria with one row per causale (its nine columns in table order) and
    ''' moltiplicatori_causali_orarie with code, description and multiplier: row 0 holds the
    ''' ordinary hours, paid at 1, and the causali follow from row 1.
    ''' </summary>
    Public Sub CARICA_CAUSALI_ORARIE()
        Dim riga As Integer = 0
        Dim colonna As Integer
        Dim colonne() As String = {"cod_causale", "descrizione", "DISPLAY", "calcoloagiorno", "calcoloaore", "moltiplicatore", "indennita", "primi3gg", "giornioltre3"}
        obridex.causale.View = View.Details
        obridex.causale.Items.Clear()
        moltiplicatori_causali_orarie(0, 0) = "O"
        moltiplicatori_causali_orarie(0, 1) = "ore ordinarie"
        moltiplicatori_causali_orarie(0, 2) = 1
        tab_contratto.Open("SELECT * FROM CAUSALI_ORARIE ORDER BY DISPLAY")
        Do While Not tab_contratto.EOF
            For colonna = 0 To colonne.Length - 1
                causaleoraria(riga, colonna) = tab_contratto.Fields(colonne(colonna)).Value
            Next colonna
            moltiplicatori_causali_orarie(riga + 1, 0) = causaleoraria(riga, 0)
            moltiplicatori_causali_orarie(riga + 1, 1) = causaleoraria(riga, 1)
            moltiplicatori_causali_orarie(riga + 1, 2) = rendinumero(causaleoraria(riga, 5))
            obridex.causale.Items.Add(New ListViewItem(New String() {causaleoraria(riga, 0), causaleoraria(riga, 1), Format(rendinumero(causaleoraria(riga, 5)), "0.00")}))
            riga += 1
            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()
    End Sub

    ''' <summary>
    ''' First day of the month to calculate for the worker on the pages: the month after
    ''' ultimo_mese_calcolato ("mm/yyyy"), or the hire month when none was calculated yet.
    ''' </summary>
    Public Function mese_da_calcolare() As Date
        If rendi_data_vuota(obridex.ultimo_mese_calcolato.Text) = 1 Then
            Return DateSerial(Year(CDate(obridex.assuntoil.Text)), Month(CDate(obridex.assuntoil.Text)), 1)
        End If
        Return DateSerial(CInt(Right(obridex.ultimo_mese_calcolato.Text, 4)), CInt(Left(obridex.ultimo_mese_calcolato.Text, 2)) + 1, 1)
    End Function

    ''' <summary>
    ''' First and last day of the month to calculate that fall in the employment: the hire day in
    ''' the hire month, the dismissal day in the dismissal month, else the month's bounds.
    ''' </summary>
    Public Sub Calcola_giorni_per_cedolino(ByRef primo_giorno, ByRef ultimo_giorno)
        Dim inizio As Date = mese_da_calcolare()
        Dim fine As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, inizio))
        primo_giorno = 1
        ultimo_giorno = fine.Day
        If CDate(obridex.assuntoil.Text) > inizio Then primo_giorno = CDate(obridex.assuntoil.Text).Day
        If rendi_data_vuota(obridex.licenziatoil.Text) = 0 Then
            If CDate(obridex.licenziatoil.Text) < fine Then ultimo_giorno = CDate(obridex.licenziatoil.Text).Day
        End If
    End Sub

    ''' <summary>
    ''' Days of the month on which unpaid absences (assenza, permesso non retribuito, servizio
    ''' militare, congedo per violenza) take all the hours planned for the day.
    ''' </summary>
    Public Function calcola_assenze_nel_mese() As Integer
        Dim giorno As Integer
        calcola_assenze_nel_mese = 0
        For giorno = 1 To 31
            If ore_A(giorno) + ore_p(giorno) + ore_SM(giorno) + ore_CV(giorno) > 0 And ore_o(giorno) = 0 Then
                calcola_assenze_nel_mese += 1
            End If
        Next giorno
    End Function

    ''' <summary>
    ''' Loads the month to calculate into the CEDOLINO grid: day numbers and weekday codes (LU MA
    ''' ME GI VE SA DO), holidays (the national ones, Easter and Easter Monday, the patron day of
    ''' patrono_LAVORATORE) except days whose togli_festivita is 1, with their hours (a sixth of the
    ''' weekly ones) on the days of the employment, the hours planned by
    ''' giorno_settimana_1..7 (Monday to Sunday) on the days of the employment into ORE_LAVORATE
    ''' and ore_o, the title "periodo di calcolo: MMM yyyy" and the cassa colf rates.
    ''' </summary>
    Public Sub caricatabella()
        Dim sigle() As String = {"DO", "LU", "MA", "ME", "GI", "VE", "SA"}
        Dim mesi() As String = {"GEN", "FEB", "MAR", "APR", "MAG", "GIU", "LUG", "AGO", "SET", "OTT", "NOV", "DIC"}
        Dim orario() As ComboBox = {obridex.giorno_settimana_7, obridex.giorno_settimana_1, obridex.giorno_settimana_2, obridex.giorno_settimana_3, obridex.giorno_settimana_4, obridex.giorno_settimana_5, obridex.giorno_settimana_6}
        Dim inizio As Date = mese_da_calcolare()
        Dim giorni As Integer = Date.DaysInMonth(inizio.Year, inizio.Month)
        Dim primo_giorno, ultimo_giorno As Integer
        Dim giorno As Integer
        Dim data As Date
        Calcola_giorni_per_cedolino(primo_giorno, ultimo_giorno)

        ' Easter by the Gregorian computus; the holidays of the year as "dd/mm".
        ANNO_PASQUA = inizio.Year
        Dim a As Integer = ANNO_PASQUA Mod 19, b As Integer = ANNO_PASQUA \ 100, c As Integer = ANNO_PASQUA Mod 100
        Dim h As Integer = (19 * a + b - b \ 4 - (b - (b + 8) \ 25 + 1) \ 3 + 15) Mod 30
        Dim l As Integer = (32 + 2 * (b Mod 4) + 2 * (c \ 4) - h - c Mod 4) Mod 7
        Dim m As Integer = (a + 11 * h + 22 * l) \ 451
        MESE_PASQUA = (h + l - 7 * m + 114) \ 31
        GIORNO_PASQUA = (h + l - 7 * m + 114) Mod 31 + 1
        Dim pasqua As Date = DateSerial(ANNO_PASQUA, MESE_PASQUA, GIORNO_PASQUA)
        festivita = {"01/01", "06/01", Format(pasqua, "dd/MM"), Format(pasqua.AddDays(1), "dd/MM"), "25/04", "01/05", "02/06", "15/08", "01/11", "08/12", "25/12", "26/12"}
        numero_festivita = festivita.Length
        data_patrono = obridex.patrono_LAVORATORE.Text
        If IsDate(data_patrono & "/" & ANNO_PASQUA) And attiva_patrono <> -1 Then
            If Month(CDate(data_patrono & "/" & ANNO_PASQUA)) = inizio.Month Then attiva_patrono = DateAndTime.Day(CDate(data_patrono & "/" & ANNO_PASQUA))
        End If

        obridex.TITOLO.Text = "periodo di calcolo: " & mesi(inizio.Month - 1) & " " & inizio.Year
        For giorno = 1 To 31
            ore_o(giorno) = 0
            obridex.FESTIVO(giorno).Visible = False
            obridex.ORE_LAVORATE(giorno).Text = ""
            obridex.ORE_FESTIVITA(giorno).Text = ""
            obridex.PROGR(giorno).Visible = giorno <= giorni
            obridex.GIORNO(giorno).Visible = giorno <= giorni
            obridex.ORE_LAVORATE(giorno).Visible = giorno <= giorni
            If giorno > giorni Then Continue For
            data = DateSerial(inizio.Year, inizio.Month, giorno)
            obridex.GIORNO(giorno).Text = sigle(data.DayOfWeek)
            If togli_festivita(giorno) = 0 And (Array.IndexOf(festivita, Format(data, "dd/MM")) >= 0 Or Format(data, "dd/MM") = data_patrono) Then
                obridex.FESTIVO(giorno).Visible = True
                If giorno >= primo_giorno And giorno <= ultimo_giorno Then obridex.ORE_FESTIVITA(giorno).Text = Format(rendinumero(obridex.tot_ore.Text) / 6, "0.##")
            End If
            If giorno >= primo_giorno And giorno <= ultimo_giorno And obridex.ORE_FESTIVITA(giorno).Text = "" Then
                ore_o(giorno) = rendinumero(orario(data.DayOfWeek).Text)
                If ore_o(giorno) > 0 Then obridex.ORE_LAVORATE(giorno).Text = Format(ore_o(giorno), "0.##")
            End If
        Next giorno
        imposta_valori_cassa()
        carica_fasce_contributive(inizio.Year)
    End Sub

    ''' <summary>
    ''' The INPS bands of the year into FASCE_CONTRIBUTIVE (row = band 1 to 4 less one; columns:
    ''' hourly pay up to, hourly contribution, worker's part): those of the latest year of the table
    ''' not after anno, or of its first year.
    ''' </summary>
    Public Sub carica_fasce_contributive(ByVal anno As Integer)
        tab_contratto.Open("SELECT * FROM FASCE_CONTRIBUTIVE ORDER BY anno, fascia")
        Dim primo_anno As Integer = If(tab_contratto.EOF, anno, tab_contratto!anno)
        Do While Not tab_contratto.EOF
            If tab_contratto!anno <= Math.Max(anno, primo_anno) Then
                FASCE_CONTRIBUTIVE(tab_contratto!fascia - 1, 0) = tab_contratto!retribuzione_fino_a
                FASCE_CONTRIBUTIVE(tab_contratto!fascia - 1, 1) = tab_contratto!contributo
                FASCE_CONTRIBUTIVE(tab_contratto!fascia - 1, 2) = tab_contratto!quota_lavoratore
            End If
            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()
    End Sub

    ''' <summary>
    ''' The level minimum of the worker's contract valid in the month to calculate, shown as "MIN:
    ''' amount" in Label_RETR_ORARIA (hourly levels) or LABEL_RETR_MESE (monthly levels) as the
    ''' worker dialog shows it, with a warning when the base pay is below it.
    ''' </summary>
    Public Sub controlla_minimi_retributivi_dopo_caricamento_lavoratore_obridex()
        Dim minimo_orario As Double = 0, minimo_mensile As Double = 0
        Dim paga As Double = rendinumero(obridex.paga_base.Text)
        Dim ore_mese As Double = rendinumero(obridex.tot_ore.Text) * rivalutazione_4_trentatre
        apri_con_parametri(tab_contratto, "SELECT cod_livelli.* FROM cod_livelli INNER JOIN cod_contratti ON cod_livelli.cod_contratto = cod_contratti.cod_contratto WHERE cod_contratti.contratto = ? AND cod_livelli.livello = ? AND START_DATE<=? AND END_DATE>=?", obridex.contratto.Text, obridex.livello.Text, mese_da_calcolare(), mese_da_calcolare())
        If Not tab_contratto.EOF Then
            minimo_mensile = rendinumero(tab_contratto.Fields("retribuzione_mensile").Value)
            minimo_orario = rendinumero(tab_contratto.Fields("retribuzione_oraria").Value)
        End If
        tab_contratto.Close()
        If minimo_orario > 0 Then
            obridex.Label_RETR_ORARIA.Text = "MIN: " & Format(Math.Round(minimo_orario, 2), "")
            obridex.LABEL_RETR_MESE.Text = "         "
            ' A monthly pay is compared by the hour: weekly hours × 4.333 hours a month.
            If Not obridex.CALC_RETR_ORA.Checked And ore_mese > 0 Then paga = paga / ore_mese
            If paga >= minimo_orario Then Exit Sub
        ElseIf minimo_mensile > 0 Then
            obridex.Label_RETR_ORARIA.Text = "         "
            obridex.LABEL_RETR_MESE.Text = "MIN: " & Format(Math.Round(minimo_mensile, 2), "")
            If obridex.CALC_RETR_ORA.Checked Then paga = paga * ore_mese
            If paga >= minimo_mensile Then Exit Sub
        Else
            Exit Sub
        End If
        If Non_fare_domande = 0 Then MsgBox("Attenzione : retribuzione inferiore ai valori minimi contrattuali!" & vbNewLine & vbNewLine & "minimo a PAGA BASE CCNL: " & Format(Math.Round(minimo_orario + minimo_mensile, 2), "") & vbNewLine & "PAGA BASE in anagrafica : " & obridex.paga_base.Text)
    End Sub

    ''' <summary>
    ''' Clears the absence rows of the grid and the per-day hours of every causale.
    ''' </summary>
    Public Sub azzera_giorni_assenza()
        Dim giorno As Integer
        For Each riga As Label() In righe_causali()
            For giorno = 1 To 31
                riga(giorno).Text = ""
            Next giorno
        Next
        For giorno = 0 To 31
            ore_A(giorno) = 0 : ore_cm(giorno) = 0 : ore_f(giorno) = 0 : ore_g(giorno) = 0 : ORE_I(giorno) = 0
            ore_iR(giorno) = 0 : ore_m(giorno) = 0 : ore_mr(giorno) = 0 : ore_SM(giorno) = 0 : ore_p(giorno) = 0
            ore_pr(giorno) = 0 : ore_s(giorno) = 0 : ore_Sn(giorno) = 0 : ore_sf(giorno) = 0 : ore_IN(giorno) = 0
            ore_ls(giorno) = 0 : ore_Sr(giorno) = 0 : ore_CV(giorno) = 0 : ore_on(giorno) = 0
            numero_giorni_assenza_a(giorno) = 0 : numero_giorni_assenza_g(giorno) = 0 : numero_giorni_assenza_p(giorno) = 0
            numero_giorni_assenza_SM(giorno) = 0 : numero_giorni_assenza_cv(giorno) = 0
        Next giorno
    End Sub

    ''' <summary>
    ''' The absence and extra-hours rows of the grid, in the order of their causale codes
    ''' A CM F G I IR M MR SM P PR S SN SF IN LS SR CV ON.
    ''' </summary>
    Public ReadOnly codici_causali() As String = {"A", "CM", "F", "G", "I", "IR", "M", "MR", "SM", "P", "PR", "S", "SN", "SF", "IN", "LS", "SR", "CV", "ON"}

    Public Function righe_causali() As Label()()
        Return {obridex.CA_A, obridex.CA_CM, obridex.CA_F, obridex.CA_G, obridex.CA_I, obridex.CA_IR, obridex.CA_M, obridex.CA_MR, obridex.CA_SM, obridex.CA_P, obridex.CA_PR, obridex.CA_S, obridex.CA_SN, obridex.CA_SF, obridex.CA_IN, obridex.CA_LS, obridex.CA_SR, obridex.CA_CV, obridex.CA_ON}
    End Function

    ''' <summary>
    ''' Lays the grid out for the month. Days outside the month are hidden. In the rows a day of
    ''' the employment is white, a day before the hire has the colour &amp;HCEBDAD, a day after the
    ''' dismissal is light green and a day with an entry yellow. Only the rows with entries are
    ''' shown, stacked under the hours rows, then the TOTALE ORE row and the entry controls.
    ''' </summary>
    Public Sub formatta_tabella()
        Dim primo_giorno, ultimo_giorno As Integer
        Dim giorno As Integer
        Dim giorni As Integer = Date.DaysInMonth(mese_da_calcolare().Year, mese_da_calcolare().Month)
        Dim alto As Integer = obridex.Label1_34.Top + obridex.Label1_34.Height + 2
        Calcola_giorni_per_cedolino(primo_giorno, ultimo_giorno)
        For Each riga As Label() In righe_causali().Concat({obridex.TOT_CAUSALI})
            Dim usata As Boolean = riga Is obridex.TOT_CAUSALI
            For giorno = 1 To 31
                If riga(giorno).Text <> "" Then usata = True
            Next giorno
            For giorno = 0 To 31
                riga(giorno).Visible = usata And giorno <= giorni
                riga(giorno).Top = alto
                If giorno = 0 Then Continue For
                If riga(giorno).Text <> "" And riga IsNot obridex.TOT_CAUSALI Then
                    riga(giorno).BackColor = Color.Yellow
                ElseIf giorno < primo_giorno Then
                    riga(giorno).BackColor = ColorTranslator.FromOle(&HCEBDAD)
                ElseIf giorno > ultimo_giorno Then
                    riga(giorno).BackColor = Color.LightGreen
                Else
                    riga(giorno).BackColor = Color.White
                End If
            Next giorno
            If usata Then alto += riga(0).Height
        Next
        obridex.LabelOREDALAL.Top = alto + 8
        obridex.causale.Top = obridex.LabelOREDALAL.Top + 19
        obridex.causale_ore.Top = obridex.causale.Top
        obridex.causale_dal.Top = obridex.causale.Top
        obridex.causale_al.Top = obridex.causale.Top
        obridex.command3.Top = obridex.causale.Top
    End Sub
    ''' <summary>
    ''' Columns of Datoredilavoro and the controls of the DATORE page that show them, as pairs;
    ''' the employer dialog has controls of the same names.
    ''' </summary>
    Public ReadOnly campi_datore() As String = {"COGNOME", "cognome_datore", "NOME", "nome_datore", "indirizzo", "indirizzo_datore", "città", "citta_datore",
        "provincia", "provincia_datore", "cap", "cap_datore", "stato", "stato_datore", "tel_casa", "tel_casa_datore", "tel_uff", "tel_uff_datore",
        "tel_cell", "tel_cell_datore", "email", "email_datore", "fax", "fax_datore", "natoil", "natoil_datore", "natoa", "natoa_datore",
        "nato_provincia", "nato_provincia_datore", "nato_stato", "nato_stato_datore", "codfisc", "codfisc_datore", "PATRONO", "datore_patrono",
        "SESSO", "sesso_datore", "COGNOME_nubile", "cognome_nubile_datore", "professione", "professione_datore", "denominazione", "denominazione_datore",
        "tipo_documento", "tipo_documento_datore", "rilasciato_documento", "rilasciato_documento_datore", "numero_documento", "numero_documento_datore",
        "scadenza_documento", "scadenza_documento_datore", "indirizzo_bollettini", "indirizzo_datore2", "c_o", "c_o_datore", "città_bollettini", "citta_datore2",
        "provincia_bollettini", "provincia_datore2", "cap_bollettini", "cap_datore2", "tel_casa_bollettini", "TEL_CASA_DATORE2",
        "tel_cell_bollettini", "TEL_CELL_DATORE2", "fax_bollettini", "FAX_DATORE2", "persona_fisica", "persona_fisica", "num_civico", "NUM_CIV_datore",
        "num_civico_lettera", "NUM_CIV_lettera_datore"}

    ''' <summary>
    ''' Columns of lavoratore and the controls of the LAVORATORE and CONTRATTO pages that show
    ''' them, as pairs; the worker dialog has controls of the same names. A name starting with "!"
    ''' is the other button of a yes/no pair and shows the opposite; one starting with "#" shows a
    ''' number.
    ''' </summary>
    Public ReadOnly campi_lavoratore() As String = {"COGNOME", "cognome_lavoratore", "NOME", "nome_lavoratore", "indirizzo", "indirizzo_lavoratore",
        "città", "citta_lavoratore", "provincia", "provincia_lavoratore", "cap", "cap_lavoratore", "stato", "stato_lavoratore", "tel_casa", "tel_casa_lavoratore",
        "tel_uff", "tel_uff_lavoratore", "tel_cell", "tel_cell_lavoratore", "email", "email_lavoratore", "FAX", "fax_lavoratore", "natoil", "natoil_lavoratore",
        "natoa", "natoa_lavoratore", "nato_provincia", "nato_provincia_lavoratore", "nato_stato", "nato_stato_lavoratore", "codfisc", "codfisc_lavoratore",
        "PATRONO", "patrono_LAVORATORE", "SESSO", "sesso_lavoratore", "COGNOME_nubile", "cognome_nubile_LAVORATORE", "professione", "professione_lavoratore",
        "tipo_documento", "tipo_documento_lavoratore", "rilasciato_documento", "rilasciato_documento_lavoratore", "numero_documento", "numero_documento_lavoratore",
        "scadenza_documento", "scadenza_documento_lavoratore", "rilasciato_PERMESSO", "rilasciato_permesso", "numero_PERMESSO", "numero_permesso",
        "scadenza_PERMESSO", "scadenza_permesso", "indirizzo_lavoro", "indirizzo_LAVORATORE2", "città_lavoro", "citta_LAVORATORE2", "provincia_lavoro", "provincia_LAVORATORE2",
        "cap_lavoro", "cap_LAVORATORE2", "tel_casa_lavoro", "TEL_CASA_LAVORATORE2", "tel_cell_lavoro", "TEL_CELL_LAVORATORE2", "fax_lavoro", "FAX_LAVORATORE2",
        "ASSICURATO_INPS", "assicurato_inps", "EMERSIONE", "emersione", "PENSIONE", "pensione", "codice_inps", "codice_INPS", "num_civico", "NUM_CIV_LAVORATORE",
        "num_civico_lettera", "NUM_CIV_lettera_LAVORATORE", "tfr_totale_conferito_a_fondo", "#tfr_conferito_a_fondo", "indirizzo_DOMICILIO", "indirizzo_lavoratore_DOMICILIO",
        "città_DOMICILIO", "citta_lavoratore_DOMICILIO", "provincia_DOMICILIO", "provincia_lavoratore_DOMICILIO", "CAP_DOMICILIO", "cap_lavoratore_DOMICILIO",
        "num_civico_DOMICILIO", "NUM_CIV_LAVORATORE_DOMICILIO", "num_civico_lettera_DOMICILIO", "NUM_CIV_lettera_LAVORATORE_DOMICILIO", "qualifica", "qualifica",
        "COLF_", "colf_", "COLF_", "!badante", "CALC_RETR_ORA", "CALC_RETR_ORA", "CALC_RETR_ORA", "!CALC_RETR_MESE", "CALC_FERIE_ORA", "CALC_FERIE_ORA", "CALC_FERIE_ORA", "!CALC_FERIE_MESE",
        "assunto_il", "assuntoil", "licenziato_il", "licenziatoil", "colazione", "#COLAZIONE", "pranzo", "#pranzo", "cena", "#CENA", "alloggio", "#ALLOGGIO",
        "lun", "#giorno_settimana_1", "mar", "#giorno_settimana_2", "mer", "#giorno_settimana_3", "gio", "#giorno_settimana_4", "ven", "#giorno_settimana_5",
        "sab", "#giorno_settimana_6", "dom", "#giorno_settimana_7", "retribuzione_oraria", "#retribuzione_oraria", "retribuzione_lorda", "#retribuzione_lorda",
        "tfr", "#tfr", "tfr_rivalutazione", "#tfr_rivalutazione", "num_scatti", "#num_scatti", "NON_autorizza_rivaluta_scatti", "NON_autorizza_rivaluta_scatti",
        "bonus_scatti", "#bonus_scatti", "data_ultimo_scatto", "data_ultimo_scatto", "ferie_residue_anno_precedente", "#ferie_residue_anno_prec",
        "ferie_godute", "#FERIE_GODUTE", "ferie_maturate", "#FERIE_MATURATE", "assegni_famigliari", "assegni", "tfr_anticipato", "#tfr_anticipato",
        "tfr2000", "#tfr2000", "tfr_anticipato2000", "#tfr_anticipato2000", "tfr_rivalutazione2000", "#tfr_rivalutazione2000", "mesi_x_tredicesima", "#mesi_x_13ma",
        "STAMPA_TFR", "stampa_tfr_cedolino", "STAMPA_FERIE", "stampa_ferie_cedolino", "cassa_colf", "cassa_colf", "lavoro_tempo_determinato", "lavoro_tempo_determinato",
        "anticipa_tfr", "anticipa_tfr_nel_mese", "anticipa_13a", "anticipa_13a_nel_mese", "giorni_preavviso", "#giorni_preavviso",
        "conferisci_tfr_a_fondo", "conferisci_tfr_a_fondo", "c_o", "c_o_LAVORATORE", "non_stampa_presenze", "non_stampare_foglio_presenze",
        "pagabase", "#paga_base", "indennita", "#indennita", "superminimo", "#super_minimo", "premio", "#premio", "varie", "#varie",
        "super_minimo_NON_assorbibile", "#super_minimo_NON_assorbibile", "indennita_art34_3", "#indennita_art34_3", "indennita_art34_4", "indennita_art34_4",
        "indennita_art34_7", "indennita_art34_7", "indennità_art34", "#indennità_art34", "contributi_lavoratore_al_50", "contributi_lavoratore_al_50",
        "arrotonda_netto_contributi_lavoratore", "arrotonda_netto_contributi_lavoratore", "trattenuta_del_quinto", "#trattenuta_del_quinto", "Arrotonda_netto_a", "#arrotonda_netto_a"}

    ''' <summary>
    ''' Shows the current row of rs on the controls of finestra named in campi (column, control
    ''' pairs): check boxes and radio buttons checked for a true or non-zero value, the others as
    ''' text; Null leaves a box empty or unchecked.
    ''' </summary>
    Public Sub carica_campi(ByVal rs As ADODB.Recordset, ByVal finestra As Form, ByVal campi() As String)
        Dim i As Integer
        Dim valore As Object
        Dim controllo As Object
        For i = 0 To campi.Length - 1 Step 2
            valore = rs.Fields(campi(i)).Value
            controllo = finestra.Controls.Find(campi(i + 1).TrimStart("!"c, "#"c), True)(0)
            If TypeOf controllo Is CheckBox Or TypeOf controllo Is RadioButton Then
                controllo.Checked = (Not IsDBNull(valore) AndAlso CBool(valore)) Xor campi(i + 1).StartsWith("!")
            Else
                controllo.Text = If(IsDBNull(valore), "", CStr(valore))
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Fills the pages for the node selected in the tree: an employer node (ToolTipText dl_id) the
    ''' DATORE page; a worker node (ToolTipText l_id) the LAVORATORE and CONTRATTO pages and the
    ''' DATORE page with his employer, with the cassa colf rates of his month.
    ''' </summary>
    Public Sub carica_pagine_nodo()
        Dim dl_id As Object = Val(obridex.TreeView1.SelectedNode.ToolTipText)
        If obridex.TreeView1.SelectedNode.Level = 2 Then
            apri_con_parametri(tab_contratto, "SELECT * FROM lavoratore where l_id= ?", Val(obridex.TreeView1.SelectedNode.ToolTipText))
            carica_campi(tab_contratto, obridex, campi_lavoratore)
            dl_id = tab_contratto.Fields("dl_id").Value
            obridex.tot_ore.Text = rendinumero(tab_contratto!lun) + rendinumero(tab_contratto!mar) + rendinumero(tab_contratto!mer) + rendinumero(tab_contratto!gio) + rendinumero(tab_contratto!ven) + rendinumero(tab_contratto!sab) + rendinumero(tab_contratto!dom)
            obridex.ferie_residue.Text = rendinumero(tab_contratto!ferie_residue_anno_precedente) + rendinumero(tab_contratto!ferie_maturate) - rendinumero(tab_contratto!ferie_godute)
            obridex.ultimo_mese_calcolato.Text = If(IsDBNull(tab_contratto!ultimo_mese_calcolato), "", Format(tab_contratto!ultimo_mese_calcolato, "MM/yyyy"))
            obridex.codice_istat_LAVORATORE.Text = descrizione_codice("COD_comuni_istat", "codice_istat", tab_contratto!istat)
            obridex.codice_asl_LAVORATORE.Text = descrizione_codice("COD_ASL", "codice_asl", tab_contratto!asl)
            Dim cod_contratto As Object = tab_contratto!cod_contratto, cod_livello As Object = tab_contratto!cod_LIVELLO
            tab_contratto.Close()
            obridex.contratto.Text = ""
            obridex.livello.Text = ""
            apri_con_parametri(tab_contratto, "SELECT * FROM COD_CONTRATTI where cod_contratto=?", cod_contratto & "")
            If Not tab_contratto.EOF Then obridex.contratto.Text = tab_contratto.Fields("CONTRATTO").Value
            tab_contratto.Close()
            apri_con_parametri(tab_contratto, "SELECT * FROM COD_LIVELLI where cod_contratto=? AND COD_LIVELLO=?", cod_contratto & "", Val(cod_livello & ""))
            If Not tab_contratto.EOF Then obridex.livello.Text = tab_contratto.Fields("LIVELLO").Value
            tab_contratto.Close()
            imposta_valori_cassa()
            ' The carried figures of the registered months, kept on the hidden part of the CONTRATTO page.
            apri_con_parametri(tab_contratto, "SELECT * FROM lavoratore where l_id= ?", Val(obridex.TreeView1.SelectedNode.ToolTipText))
            For Each campo As String In {"malattia", "infortunio", "GG_malattia_anno", "tredicesima_stampata", "conguaglio_dat", "conguaglio_lav", "ore_eff_u_sett"}
                obridex.Controls.Find(campo, True)(0).Text = rendinumero(tab_contratto.Fields(campo).Value)
            Next
            tab_contratto.Close()
        End If
        apri_con_parametri(TAB_DATORE, "SELECT * FROM Datoredilavoro where dl_id= ?", Val(dl_id & ""))
        If Not TAB_DATORE.EOF Then
            carica_campi(TAB_DATORE, obridex, campi_datore)
            obridex.codice_istat_datore.Text = descrizione_codice("COD_comuni_istat", "codice_istat", TAB_DATORE!istat)
        End If
        TAB_DATORE.Close()
    End Sub

    ''' <summary>
    ''' A municipality or ASL code as its lists show it, "comune (provincia) -->codice"; "" when the
    ''' code is Null or not in the table.
    ''' </summary>
    Private Function descrizione_codice(ByVal tabella As String, ByVal colonna As String, ByVal codice As Object) As String
        descrizione_codice = ""
        If IsDBNull(codice) Then Exit Function
        apri_con_parametri(TABSET_edit, "SELECT * FROM " & tabella & " where " & colonna & "=?", CStr(codice))
        If Not TABSET_edit.EOF Then descrizione_codice = TABSET_edit.Fields("comune").Value & " (" & TABSET_edit.Fields("provincia").Value & ") -->" & TABSET_edit.Fields(colonna).Value
        TABSET_edit.Close()
    End Function
    ''' <summary>
    ''' Writes the controls of finestra named in campi into the current row of rs, the other way
    ''' round from carica_campi: check boxes and radio buttons as 1 or 0, numbers through
    ''' rendinumero, a masked box left empty (rendi_data_vuota) as Null, any other text as it
    ''' stands.
    ''' </summary>
    Public Sub salva_campi(ByVal rs As ADODB.Recordset, ByVal finestra As Form, ByVal campi() As String)
        Dim i As Integer
        Dim controllo As Object
        For i = 0 To campi.Length - 1 Step 2
            If campi(i + 1).StartsWith("!") Then Continue For
            controllo = finestra.Controls.Find(campi(i + 1).TrimStart("#"c), True)(0)
            If TypeOf controllo Is CheckBox Or TypeOf controllo Is RadioButton Then
                rs.Fields(campi(i)).Value = If(controllo.Checked, 1, 0)
            ElseIf campi(i + 1).StartsWith("#") Then
                rs.Fields(campi(i)).Value = rendinumero(controllo.Text)
            ElseIf TypeOf controllo Is MaskedTextBox AndAlso rendi_data_vuota(controllo.Text) = 1 Then
                rs.Fields(campi(i)).Value = DBNull.Value
            Else
                rs.Fields(campi(i)).Value = controllo.Text
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Deletes the workers that match condizione (with one ? for valore) and what hangs on them:
    ''' their monthly sheets, day grids, quarterly contributions and memos.
    ''' </summary>
    Public Sub cancella_lavoratori(ByVal condizione As String, ByVal valore As Object)
        For Each nome_tabella As String In {"fogli_presenza", "fogli_presenza_dettagli", "contributi_trimestrali"}
            apri_con_parametri(rsEsegui, "DELETE FROM " & nome_tabella & " WHERE l_id IN (SELECT l_id FROM lavoratore WHERE " & condizione & ")", valore)
        Next
        apri_con_parametri(rsEsegui, "DELETE FROM TABLE_MEMO WHERE cod_lavoratore IN (SELECT l_id FROM lavoratore WHERE " & condizione & ")", valore)
        apri_con_parametri(rsEsegui, "DELETE FROM lavoratore WHERE " & condizione, valore)
    End Sub

    ''' <summary>
    ''' Rebuilds the tree and selects the node of the employer (livello 1) or worker (livello 2)
    ''' whose id is codice, which shows it on the pages; nothing is selected when the tree's
    ''' filter leaves it out.
    ''' </summary>
    Public Sub ricarica_albero_e_seleziona(ByVal livello As Integer, ByVal codice As Object)
        carica_albero_obridex()
        For Each datore As TreeNode In obridex.TreeView1.Nodes(0).Nodes
            If livello = 1 And datore.ToolTipText = CStr(codice) Then obridex.TreeView1.SelectedNode = datore
            For Each lavoratore As TreeNode In datore.Nodes
                If livello = 2 And lavoratore.ToolTipText = CStr(codice) Then obridex.TreeView1.SelectedNode = lavoratore
            Next
        Next
    End Sub
    Public Function carica_albero_obridex() As Integer
        Dim N_LAVORATORI_EFFETTIVI As Integer = 0
        Dim numero_datori As Integer
        Dim N_D0 As Object
        Dim TREE_datoreatri As New TreeNode("D0")
        Dim datore As New TreeNode("D1")
        Dim TREE_LAVORATORI As New TreeNode("D2")
        Dim NOMEMESE As String
        Dim ULTIMO_MESE As String
        Dim sqlstring As String
        Dim lavoratore_in As String
        Dim terminati As Integer
        Dim n_datori As Integer
        Dim ly As Integer
        Const CICLO_VERO As Boolean = False
        If CICLO_VERO Then
            sqlstring = "SELECT * FROM Datoredilavoro where dl_id <> 16"
            TABSET_edit.Open(sqlstring)

            numero_datori = TABSET_edit.RecordCount
            TABSET_edit.Close()

            If numero_datori <= 2 Then
                sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
            Else
                MsgBox("CON L'ATTUALE VERSIONE NON E' POSSIBILE VISUALIZZARE PIU' DI 2 DATORI DI LAVORO!")
                sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
                numero_datori = 2
            End If
        Else
            sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
        End If
        TAB_DATORE.Open(sqlstring)
        ' The tree is rebuilt from scratch. The "archivio completo" root is the only top node,
        ' which is why index 0 is expanded at the end.
        obridex.TreeView1.Nodes.Clear()
        TREE_datoreatri = New TreeNode("archivio completo")
        obridex.TreeView1.Nodes.Add(TREE_datoreatri)
        TREE_datoreatri.ImageKey = "CARTELLA_APERTA_VERDE"
        TREE_datoreatri.SelectedImageKey = TREE_datoreatri.ImageKey

        N_D0 = 0
        NOMEMESE = ""
        n_datori = 0

        Do While Not TAB_DATORE.EOF

            If obridex.vedi_tutti.Checked Then
                lavoratore_in = "SELECT * FROM(lavoratore) WHERE lavoratore.dl_id  = " & TAB_DATORE.Fields("dl_id").Value & " ORDER BY lavoratore.cognome"
                datore = New TreeNode(TAB_DATORE.Fields("cognome").Value & " " & TAB_DATORE.Fields("nome").Value)
                ' The tooltip carries dl_id as text; worker nodes carry l_id the same way.
                datore.ToolTipText = CStr(TAB_DATORE.Fields("dl_id").Value)
                TREE_datoreatri.Nodes.Add(datore)
                datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                'condizione giusta
            Else
                'una b con licenziamento ma con data calcolo ultimo mese uguale anno e mese il
                'licenziamento deve essere fatto il calcolo del licenziamento ULTIMO


                'una A a cui non ancora è stato fatto nessun calcolo gelativo a questo lavoratore
                'DATORE VALIDO SE 
                '1 lavoratore valido


                '-----------------------------VALIDO SE ESISTE ALMENO UN LAVORATORE VALIDO
                lavoratore_in = "SELECT * FROM(lavoratore) WHERE (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND ((lavoratore.licenziato_il) Is Null)) OR (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND (Not (lavoratore.ultimo_mese_calcolato) Is Null) AND ((Right([licenziato_il],7))<>Right([ultimo_mese_calcolato],7))) OR (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND ((lavoratore.ultimo_mese_calcolato) Is Null)) ORDER BY lavoratore.cognome;"
                TAB_lavoratore.Open(lavoratore_in)
                ' When no worker passes, no employer node is added. The reopened query at 154 has
                ' no rows, and with ly and terminati at zero datore's image is not touched.
                If TAB_lavoratore.EOF = False Then
                    datore = New TreeNode(TAB_DATORE.Fields("cognome").Value & " " & TAB_DATORE.Fields("nome").Value)

                    datore.ToolTipText = CStr(TAB_DATORE.Fields("dl_id").Value)

                    TREE_datoreatri.Nodes.Add(datore)
                    datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                End If
                TAB_lavoratore.Close()
            End If
            ' The same query is opened again for the worker loop because the check above closes
            ' it.
            TAB_lavoratore.Open(lavoratore_in)
            terminati = 0
            ly = 0
            Do While Not TAB_lavoratore.EOF
                If IsDBNull(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value) Then
                    TREE_LAVORATORI = New TreeNode("(" & TAB_lavoratore.Fields("l_id").Value & ") - " & TAB_lavoratore.Fields("cognome").Value & " " & TAB_lavoratore.Fields("nome").Value)
                Else
                    ' Month minus one gives 0 to 11 for the Italian abbreviations, so "15/03/2021"
                    ' becomes "mar-2021" and the label reads "(l_id) - cognome nome ( mar-2021 )".
                    Select Case Month(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value)) - 1
                        Case 0
                            NOMEMESE = "gen-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 1
                            NOMEMESE = "feb-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 2
                            NOMEMESE = "mar-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 3
                            NOMEMESE = "apr-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 4
                            NOMEMESE = "mag-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 5
                            NOMEMESE = "giu-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 6
                            NOMEMESE = "lug-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 7
                            NOMEMESE = "ago-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 8
                            NOMEMESE = "set-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 9
                            NOMEMESE = "ott-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 10
                            NOMEMESE = "nov-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 11
                            NOMEMESE = "dic-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                    End Select

                    TREE_LAVORATORI = New TreeNode("(" & TAB_lavoratore.Fields("l_id").Value & ") - " & TAB_lavoratore.Fields("cognome").Value & " " & TAB_lavoratore.Fields("nome").Value & " ( " & NOMEMESE & " )")
                End If
                TREE_LAVORATORI.ToolTipText = CStr(TAB_lavoratore.Fields("l_id").Value)
                datore.Nodes.Add(TREE_LAVORATORI)
                ly += 1
                TREE_LAVORATORI.ImageKey = "LAVORATORE_VERDE"
                TREE_LAVORATORI.SelectedImageKey = TREE_LAVORATORI.ImageKey
                ' A dismissed worker turns red only when the month and year of
                ' ultimo_mese_calcolato (last seven characters of dd/mm/yyyy) equal those of
                ' licenziato_il. A dismissal with no calculation yet, or calculated up to another
                ' month, stays green.
                If Not IsDBNull(TAB_lavoratore.Fields("licenziato_il").Value) Then


                    If IsDBNull(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value) = True Then
                        ULTIMO_MESE = ""

                    Else
                        ULTIMO_MESE = Right(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value, 7)
                    End If
                    If ULTIMO_MESE <> "" And Right(TAB_lavoratore.Fields("licenziato_il").Value, 7) <> ULTIMO_MESE Then

                    Else
                        If ULTIMO_MESE = "" Then

                        Else
                            TREE_LAVORATORI.ImageKey = "LAVORATORE_ROSSO"
                            TREE_LAVORATORI.SelectedImageKey = TREE_LAVORATORI.ImageKey
                            ' Red workers are taken back out of ly, so ly counts only green
                            ' workers and terminati counts red ones.
                            ly -= 1
                            terminati += 1

                        End If
                    End If
                Else

                End If

                TAB_lavoratore.MoveNext()
            Loop
            TAB_lavoratore.Close()
            ' The folder is green when every worker is green, yellow when green and red are mixed,
            ' and red when all are red. With no workers it keeps the image set when it was added.
            If ly > 0 Then
                If terminati > 0 Then
                    datore.ImageKey = "CARTELLA_CHIUSA_GIALLO"
                    datore.SelectedImageKey = datore.ImageKey
                Else
                    datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                    datore.SelectedImageKey = datore.ImageKey
                End If
            Else
                If terminati > 0 Then
                    datore.ImageKey = "CARTELLA_CHIUSA_ROSSO"
                    datore.SelectedImageKey = datore.ImageKey
                End If
            End If
            If CICLO_VERO Then

                If TAB_DATORE.Fields("dl_id").Value <> 16 Then
                    n_datori += 1
                    If n_datori = 2 Then
                        TAB_DATORE.MoveLast()
                    End If
                End If
            Else
            End If

            TAB_DATORE.MoveNext()

        Loop
        TAB_DATORE.Close()
        obridex.TreeView1.Nodes.Item(0).Expand()

    End Function

    ''' <summary>
    ''' Adds the files of path, then one node per subfolder, and recurses into each. A missing path
    ''' adds nothing.
    ''' </summary>
    ''' <summary>
    ''' Under archivio_dir, a folder for each worker (named by his l_id) with the sub-folders the
    ''' archive tree knows, then the archivio tree rebuilt from the folders with its root selected,
    ''' so that the page's buttons act on the new tree.
    ''' </summary>
    Public Sub crea_struttura_archivio()
        If archivio_dir = "" Then Exit Sub
        TAB_lavoratore.Open("SELECT * FROM lavoratore")
        Do While Not TAB_lavoratore.EOF
            For Each cartella As String In {"CEDOLINI", "117", "CUD", "DNA", "LD09", "LETTERE", "CONTRIBUTI", "COMUNICAZIONI", "Q", "MODELLI_R"}
                IO.Directory.CreateDirectory(percorso_locale(archivio_dir & TAB_lavoratore.Fields("l_id").Value & "\" & cartella))
            Next
            TAB_lavoratore.MoveNext()
        Loop
        TAB_lavoratore.Close()
        Dim radice As New TreeNode(archivio_dir)
        radice.ImageKey = "CARTELLA_APERTA_VERDE"
        radice.SelectedImageKey = radice.ImageKey
        radice.ToolTipText = percorso_locale(Left(archivio_dir, Len(archivio_dir) - 1))
        obridex.archivio.Nodes.Clear()
        obridex.archivio.Nodes.Add(radice)
        CREA_ALBERO_ARCHIVIO(archivio_dir, Left(archivio_dir, Len(archivio_dir) - 1), radice)
        radice.Expand()
        obridex.archivio.SelectedNode = radice
    End Sub

    Private Sub CREA_ALBERO_ARCHIVIO(PATHINIZIALE As String, path As String, NODE As TreeNode)
        Dim sub_directory As String
        Dim files As String()
        Dim i As Integer
        Dim percorso_ROOT As String
        Dim nodo_insert As TreeNode
        Dim Insert_nodo As TreeNode
        Dim insert As Integer
        Dim ESTENSIONE As String
        Dim sub_directories As String()
        Dim vale As Object
        path = percorso_locale(path)
        PATHINIZIALE = percorso_locale(PATHINIZIALE)
        If System.IO.Directory.Exists(path) Then
        Else
            Exit Sub
        End If
        files = System.IO.Directory.GetFiles(path)

        For i = 0 To files.Length - 1
            sub_directory = files(i)
            ' Node text is the file name alone; the tooltip keeps the full path.
            nodo_insert = New TreeNode(Replace(sub_directory, path & IO.Path.DirectorySeparatorChar, ""))
            ESTENSIONE = UCase(Right(sub_directory, 4))
            If ESTENSIONE = ".DOC" Then
                nodo_insert.ImageKey = "WORD"
            ElseIf UCase(Right(sub_directory, 5)) = ".DOCX" Then
                nodo_insert.ImageKey = "WORD"
            ElseIf ESTENSIONE = ".PDF" Then
                nodo_insert.ImageKey = "PDF"
            Else
                nodo_insert.ImageKey = "PRODOTTO_verde"
            End If
            nodo_insert.ToolTipText = path & IO.Path.DirectorySeparatorChar & nodo_insert.Text
            NODE.Nodes.Add(nodo_insert)
        Next

        sub_directories = System.IO.Directory.GetDirectories(path)
        For insert = 0 To sub_directories.Length - 1
            percorso_ROOT = sub_directories(insert)

            ' Stripping PATHINIZIALE leaves only the folder name because each recursive call
            ' passes the folder plus a trailing backslash. The first call must do the same, or the
            ' leading backslash stays and no known name matches.
            vale = Replace(percorso_ROOT, PATHINIZIALE, "")
            ' Matching is case-insensitive; names not listed show as they are on disk.
            Select Case UCase(vale)
                Case "CEDOLINI"
                    Insert_nodo = New TreeNode("Cedolini")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "117"
                    Insert_nodo = New TreeNode("Denunce infortuni")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "CUD"
                    Insert_nodo = New TreeNode("Modelli_CUD")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "DNA"
                    Insert_nodo = New TreeNode("MODELLI_DNA")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "LD09"
                    Insert_nodo = New TreeNode("Modelli_LD09")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "LETTERE"
                    Insert_nodo = New TreeNode("Lettere_DOC")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "CONTRIBUTI"
                    Insert_nodo = New TreeNode("prospetti contributi")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "COMUNICAZIONI"
                    Insert_nodo = New TreeNode("Comunicazioni")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "Q"
                    Insert_nodo = New TreeNode("Modelli_Q")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "MODELLI_R"
                    Insert_nodo = New TreeNode("Modelli_R")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case Else
                    Insert_nodo = New TreeNode(vale)
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
            End Select
            ' The node is added before recursing so the subfolder contents hang under it.
            NODE.Nodes.Add(Insert_nodo)
            Insert_nodo.ToolTipText = percorso_ROOT
            Call CREA_ALBERO_ARCHIVIO(percorso_ROOT & IO.Path.DirectorySeparatorChar, percorso_ROOT, Insert_nodo)
        Next
    End Sub
    Function leggifileindir(folder, nodo) As Integer
        leggifileindir = 0
    End Function
End Module
