Partial Module stampa
    ''' <summary>A week of a registered month, as contributi_trimestrali holds it.</summary>
    Private Class SettimanaContributi
        Public anno, trimestre, anno_mese, mese, settimana As Integer
        Public ore, datore, lavoratore, cassa_datore, cassa_lavoratore, retribuzione_oraria As Double
    End Class

    ''' <summary>The year of a statement, asked to the user; 0 when none is given.</summary>
    Public Function chiedi_anno() As Integer
        Dim risposta As String = InputBox("anno del prospetto:", "STAMPE", Year(Now) - 1)
        Return If(IsNumeric(risposta), CInt(risposta), 0)
    End Function

    ''' <summary>
    ''' The weeks with hours or contributions of the selected worker's months registered in the
    ''' years anno_da to anno_a, each with the year and quarter it is paid for (a quarter 5 is the
    ''' first of the next year), its share of the month's cassa colf and the month's hourly pay.
    ''' </summary>
    Private Function settimane_contributi(ByVal anno_da As Integer, ByVal anno_a As Integer) As List(Of SettimanaContributi)
        Dim settimane As New List(Of SettimanaContributi)
        Dim l_id As Integer = Val(obridex.TreeView1.SelectedNode.ToolTipText)
        apri_con_parametri(TABSET_edit, "SELECT * FROM contributi_trimestrali WHERE l_id = ? AND anno >= ? AND anno <= ? ORDER BY anno, mese", l_id, anno_da, anno_a)
        Do While Not TABSET_edit.EOF
            apri_con_parametri(tab_contratto, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese = ?", l_id, DateSerial(TABSET_edit!anno, TABSET_edit!mese, 1))
            Dim oraria As Double = If(tab_contratto.EOF, 0, rendinumero(tab_contratto!retr_lorda) / Math.Max(1, rendinumero(tab_contratto!tot_ore_mese)))
            tab_contratto.Close()
            Dim ore_mese As Double = Enumerable.Range(1, 6).Sum(Function(w) rendinumero(TABSET_edit.Fields("S" & w).Value))
            For settimana As Integer = 1 To 6
                Dim ore As Double = rendinumero(TABSET_edit.Fields("S" & settimana).Value)
                If ore = 0 And rendinumero(TABSET_edit.Fields("C" & settimana).Value) = 0 Then Continue For
                Dim trimestre As Integer = rendinumero(TABSET_edit.Fields("TRIMS" & settimana).Value)
                settimane.Add(New SettimanaContributi With {
                    .anno = TABSET_edit!anno + If(trimestre = 5, 1, 0), .trimestre = If(trimestre = 5, 1, trimestre),
                    .anno_mese = TABSET_edit!anno, .mese = TABSET_edit!mese, .settimana = settimana, .ore = ore,
                    .datore = rendinumero(TABSET_edit.Fields("C" & settimana).Value), .lavoratore = rendinumero(TABSET_edit.Fields("L" & settimana).Value),
                    .cassa_datore = If(ore_mese > 0, rendinumero(TABSET_edit!dat1_caf) * ore / ore_mese, 0), .cassa_lavoratore = If(ore_mese > 0, rendinumero(TABSET_edit!lav1_caf) * ore / ore_mese, 0),
                    .retribuzione_oraria = oraria})
            Next
            TABSET_edit.MoveNext()
        Loop
        TABSET_edit.Close()
        Return settimane
    End Function

    ''' <summary>
    ''' The PDF file of a statement, nome in the selected worker's archive folder; "" when there is
    ''' nothing to print (with messaggio, unless a batch runs) or the user gives up the name.
    ''' </summary>
    Private Function file_prospetto(ByVal dati As Boolean, ByVal messaggio As String, ByVal nome As String) As String
        If Not dati Then
            If Non_fare_domande = 0 Then MsgBox(messaggio)
            Return ""
        End If
        Return verifica_se_doc_esiste_gia(archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\" & nome, ".pdf")
    End Function

    ''' <summary>
    ''' Begins the PDF nomefile of a statement of the selected worker: its title, the employer and
    ''' the worker. y is left below them.
    ''' </summary>
    Private Function inizia_prospetto(ByVal nomefile As String, ByVal titolo As String, ByRef y As Double) As Object
        Dim pdf As Object = CreateObject("PDFRPT.Report")
        pdf.BeginDoc(nomefile)
        pdf.FontHeight = 14
        pdf.FontBold = True
        pdf.TextOut(titolo, 40, 40)
        pdf.FontHeight = 10
        pdf.FontBold = False
        pdf.TextOut("DATORE DI LAVORO: " & If(obridex.persona_fisica.Checked, obridex.cognome_datore.Text & " " & obridex.nome_datore.Text, obridex.denominazione_datore.Text) & "   cod. fisc. " & obridex.codfisc_datore.Text, 40, 70)
        pdf.TextOut("LAVORATORE: " & obridex.cognome_lavoratore.Text & " " & obridex.nome_lavoratore.Text & "   cod. fisc. " & obridex.codfisc_lavoratore.Text, 40, 84)
        y = 110
        Return pdf
    End Function

    ''' <summary>A new page of pdf when y is past the foot of this one.</summary>
    Private Sub a_capo(ByVal pdf As Object, ByRef y As Double)
        If y > 780 Then
            pdf.NewPage()
            y = 40
        End If
    End Sub

    ''' <summary>A line of text columns (x, text) at y on pdf, then y moves down.</summary>
    Private Sub riga_prospetto(ByVal pdf As Object, ByRef y As Double, ByVal ParamArray colonne() As Object)
        a_capo(pdf, y)
        For indice As Integer = 0 To colonne.Length - 1 Step 2
            pdf.TextOut(colonne(indice + 1), colonne(indice), y)
        Next
        y += 14
    End Sub

    ''' <summary>
    ''' The yearly pay statement (CUD) of the selected worker for anno, from his months registered
    ''' in that year, into his archive folder CUD; returns the file, or "" when nothing is written.
    ''' </summary>
    Public Function stampa_CUD(ByVal anno As Integer) As String
        stampa_CUD = ""
        Dim totali As New Dictionary(Of String, Double)
        Dim campi() As String = {"tot_giorni_mese", "tot_ore_mese", "retr_lorda", "tredicesima", "ritenute", "conguaglio_mese_lav", "ritenute_dat", "conguaglio_mese_dat", "TFR_mese", "TFR_anticipato_mese"}
        Dim dal, al As Date
        apri_con_parametri(TABSET_edit, "SELECT * FROM fogli_presenza WHERE l_id = ? AND mese >= ? AND mese < ? ORDER BY mese", Val(obridex.TreeView1.SelectedNode.ToolTipText), DateSerial(anno, 1, 1), DateSerial(anno + 1, 1, 1))
        Do While Not TABSET_edit.EOF
            If totali.Count = 0 Then dal = TABSET_edit!mese
            al = TABSET_edit!mese
            For Each campo In campi
                totali(campo) = If(totali.ContainsKey(campo), totali(campo), 0) + rendinumero(TABSET_edit.Fields(campo).Value)
            Next
            TABSET_edit.MoveNext()
        Loop
        TABSET_edit.Close()
        Dim nomefile As String = file_prospetto(totali.Count > 0, "Nessun cedolino registrato nel " & anno & " per questo lavoratore", "CUD\CUD_" & anno)
        If nomefile = "" Then Exit Function
        If IsDate(obridex.assuntoil.Text) AndAlso CDate(obridex.assuntoil.Text) > dal Then dal = CDate(obridex.assuntoil.Text)
        al = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, al))
        If IsDate(obridex.licenziatoil.Text) AndAlso CDate(obridex.licenziatoil.Text) < al Then al = CDate(obridex.licenziatoil.Text)
        Dim y As Double
        Dim pdf As Object = inizia_prospetto(nomefile, "DICHIARAZIONE SOSTITUTIVA DEL MODELLO C.U.D. - ANNO " & anno, y)
        Dim lordo As Double = totali("retr_lorda") + totali("tredicesima")
        Dim contributi As Double = totali("ritenute") + totali("conguaglio_mese_lav")
        riga_prospetto(pdf, y, 40, "periodo di lavoro: dal " & Format(dal, "dd/MM/yyyy") & " al " & Format(al, "dd/MM/yyyy"))
        riga_prospetto(pdf, y, 40, "giorni retribuiti", 400, Format(totali("tot_giorni_mese"), "0"))
        riga_prospetto(pdf, y, 40, "ore retribuite", 400, Format(totali("tot_ore_mese"), "0.##"))
        y += 10
        riga_prospetto(pdf, y, 40, "retribuzione lorda", 400, Format(lordo, "standard"))
        riga_prospetto(pdf, y, 40, "   di cui tredicesima mensilità", 400, Format(totali("tredicesima"), "standard"))
        riga_prospetto(pdf, y, 40, "contributi a carico del lavoratore", 400, Format(contributi, "standard"))
        riga_prospetto(pdf, y, 40, "retribuzione imponibile", 400, Format(lordo - contributi, "standard"))
        riga_prospetto(pdf, y, 40, "contributi a carico del datore di lavoro", 400, Format(totali("ritenute_dat") + totali("conguaglio_mese_dat"), "standard"))
        riga_prospetto(pdf, y, 40, "TFR maturato nell'anno", 400, Format(totali("TFR_mese"), "standard"))
        riga_prospetto(pdf, y, 40, "TFR anticipato nell'anno", 400, Format(totali("TFR_anticipato_mese"), "standard"))
        y += 30
        riga_prospetto(pdf, y, 40, obridex.citta_datore.Text & ", " & Format(Now, "dd/MM/yyyy"), 330, "il datore di lavoro")
        pdf.EndDoc()
        Return nomefile
    End Function

    ''' <summary>
    ''' The quarterly contributions statement of the selected worker for anno into his archive
    ''' folder CONTRIBUTI: for each quarter the weeks of the registered months it holds, with
    ''' their paid hours (through stampavalore_new), hourly pay, employer's and worker's
    ''' contributions and cassa colf; returns the file, or "" when nothing is written.
    ''' </summary>
    Public Function stampa_contributi_trimestrali(ByVal anno As Integer) As String
        stampa_contributi_trimestrali = ""
        Dim settimane As List(Of SettimanaContributi) = settimane_contributi(anno - 1, anno).Where(Function(s) s.anno = anno).ToList()
        Dim nomefile As String = file_prospetto(settimane.Count > 0, "Nessun cedolino registrato nel " & anno & " per questo lavoratore", "CONTRIBUTI\CONTRIBUTI_TRIMESTRALI_" & anno)
        If nomefile = "" Then Exit Function
        ' The months of the year as stampavalore_new reads them: 0 the December before, 13 the
        ' January after; a week slot is 1 when whole in its month, 0 when split, 3 past the month.
        Dim piena(13, 6) As Integer
        Array.Clear(sett, 0, sett.Length)
        For indice As Integer = 0 To 13
            Dim primo As Date = DateSerial(anno, indice, 1)
            Dim settimana As Integer = 1, giorni As Integer = 0
            For settimana_vuota As Integer = 1 To 6
                piena(indice, settimana_vuota) = 3
            Next
            For giorno As Integer = 1 To Date.DaysInMonth(primo.Year, primo.Month)
                giorni += 1
                piena(indice, settimana) = If(giorni = 7, 1, 0)
                If DateSerial(primo.Year, primo.Month, giorno).DayOfWeek = DayOfWeek.Saturday Then
                    settimana += 1
                    giorni = 0
                End If
            Next
        Next
        For Each s In settimane
            sett(If(s.anno_mese < anno, 0, s.mese), s.settimana) = s.ore
        Next
        Dim y As Double
        Dim pdf As Object = inizia_prospetto(nomefile, "PROSPETTO CONTRIBUTI TRIMESTRALI - ANNO " & anno, y)
        Dim marcate As Integer = 0
        For trimestre As Integer = 1 To 4
            Dim del_trimestre = settimane.Where(Function(s) s.trimestre = trimestre).ToList()
            If del_trimestre.Count = 0 Then Continue For
            y += 10
            pdf.FontBold = True
            riga_prospetto(pdf, y, 40, trimestre & "° trimestre " & anno)
            riga_prospetto(pdf, y, 40, "mese", 110, "settimana", 180, "ore", 230, "retr. oraria", 300, "datore", 370, "lavoratore", 450, "di cui cassa colf")
            pdf.FontBold = False
            For Each mese In del_trimestre.GroupBy(Function(s) New With {Key s.anno_mese, Key s.mese})
                Array.Clear(contr_DAT, 0, 7) : Array.Clear(contr_LAV, 0, 7) : Array.Clear(contr_DAT_CASSA, 0, 7) : Array.Clear(contr_LAV_CASSA, 0, 7) : Array.Clear(retribuzioneoraria, 0, 7)
                For Each s In mese
                    contr_DAT(s.settimana) = s.datore
                    contr_LAV(s.settimana) = s.lavoratore
                    contr_DAT_CASSA(s.settimana) = s.cassa_datore
                    contr_LAV_CASSA(s.settimana) = s.cassa_lavoratore
                    retribuzioneoraria(s.settimana) = s.retribuzione_oraria
                Next
                For Each s In mese
                    a_capo(pdf, y)
                    marcate += stampavalore_new(If(s.anno_mese < anno, 0, s.mese), s.settimana, piena, s.ore, 180, y, pdf)
                    riga_prospetto(pdf, y, 40, Format(s.mese, "00") & "/" & s.anno_mese, 110, "sett. " & s.settimana, 230, Format(retribuzioneoraria(s.settimana), "standard"),
                                   300, Format(contr_DAT(s.settimana), "standard"), 370, Format(contr_LAV(s.settimana), "standard"), 450, Format(contr_DAT_CASSA(s.settimana) + contr_LAV_CASSA(s.settimana), "standard"))
                Next
            Next
            pdf.FontBold = True
            riga_prospetto(pdf, y, 40, "totale trimestre", 180, Format(del_trimestre.Sum(Function(s) s.ore), "0.##"), 300, Format(del_trimestre.Sum(Function(s) s.datore), "standard"),
                           370, Format(del_trimestre.Sum(Function(s) s.lavoratore), "standard"), 450, Format(del_trimestre.Sum(Function(s) s.cassa_datore + s.cassa_lavoratore), "standard"))
            pdf.FontBold = False
        Next
        If marcate > 0 Then
            y += 10
            riga_prospetto(pdf, y, 40, "* settimana con ore dall'altra parte delle 24 rispetto all'orario settimanale del contratto")
        End If
        pdf.EndDoc()
        Return nomefile
    End Function

    ''' <summary>
    ''' The employer's contributions for the selected worker paid in anno, deductible in that
    ''' year's tax return: those of the fourth quarter of the year before and of the first three
    ''' of anno, without the cassa colf; into the worker's archive folder CONTRIBUTI. Returns the
    ''' file, or "" when nothing is written.
    ''' </summary>
    Public Function stampa_contributi_DEDUCIBILI(ByVal anno As Integer) As String
        stampa_contributi_DEDUCIBILI = ""
        Dim trimestri() As Tuple(Of Integer, Integer, String) = {Tuple.Create(anno - 1, 4, "gennaio"), Tuple.Create(anno, 1, "aprile"), Tuple.Create(anno, 2, "luglio"), Tuple.Create(anno, 3, "ottobre")}
        Dim settimane As List(Of SettimanaContributi) = settimane_contributi(anno - 2, anno).Where(Function(s) trimestri.Any(Function(t) t.Item1 = s.anno And t.Item2 = s.trimestre)).ToList()
        Dim nomefile As String = file_prospetto(settimane.Count > 0, "Nessun contributo versato nel " & anno & " per questo lavoratore", "CONTRIBUTI\CONTRIBUTI_DEDUCIBILI_" & anno)
        If nomefile = "" Then Exit Function
        Dim y As Double
        Dim pdf As Object = inizia_prospetto(nomefile, "CONTRIBUTI DEDUCIBILI DEL DATORE DI LAVORO - ANNO " & anno, y)
        riga_prospetto(pdf, y, 40, "contributi previdenziali a carico del datore di lavoro versati nell'anno " & anno & " (esclusa cassa colf)")
        y += 10
        Dim totale As Double = 0
        For Each t In trimestri
            Dim importo As Double = settimane.Where(Function(s) s.anno = t.Item1 And s.trimestre = t.Item2).Sum(Function(s) s.datore - s.cassa_datore)
            riga_prospetto(pdf, y, 40, t.Item2 & "° trimestre " & t.Item1 & " (versato a " & t.Item3 & " " & anno & ")", 400, Format(importo, "standard"))
            totale += importo
        Next
        pdf.FontBold = True
        riga_prospetto(pdf, y, 40, "TOTALE", 400, Format(totale, "standard"))
        pdf.EndDoc()
        Return nomefile
    End Function

    ''' <summary>
    ''' A statement for every worker of the tree, for a year asked once; each worker is selected
    ''' in turn, as the statement reads his pages.
    ''' </summary>
    Private Sub per_tutti_i_lavoratori(ByVal prospetto As Func(Of Integer, String))
        Dim anno As Integer = chiedi_anno()
        If anno = 0 Then Exit Sub
        For Each lavoratore In obridex.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).SelectMany(Function(datore) datore.Nodes.Cast(Of TreeNode)).ToList()
            obridex.TreeView1.SelectedNode = lavoratore
            prospetto(anno)
        Next
    End Sub

    Public Sub crea_tutti_i_cud()
        per_tutti_i_lavoratori(AddressOf stampa_CUD)
    End Sub

    Public Sub crea_tutti_i_contributi_trimestrali()
        per_tutti_i_lavoratori(AddressOf stampa_contributi_trimestrali)
    End Sub

    Public Sub crea_tutti_i_contributi_DEDUCIBILI()
        per_tutti_i_lavoratori(AddressOf stampa_contributi_DEDUCIBILI)
    End Sub
End Module
