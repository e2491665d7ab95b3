' Computes seniority-step bonuses and notice-period hours for payroll, using the shared recordset
' TABSET_edit and values typed on the obridex form. Each step function first reads the worker row
' to pick a reference date and closes the recordset. It then reopens the recordset on a join with
' the contract level valid on that date and applies one of three 4% formulas.
' aggiorna_valore_scatto_lavoratore writes the result to bonus_scatti unless the form forbids
' revaluation, while rendi_scatto_lavoratore_rivalutato only returns it. Because TABSET_edit is
' shared, every Open here is closed before the next Open.
Partial Module registrazione_cedolini
    ''' <summary>
    ''' The return value is always 0; the useful effect is the rewrite of bonus_scatti on the
    ''' worker's joined rows.
    ''' </summary>
    Public Function aggiorna_valore_scatto_lavoratore(ByVal lavoratore)
        aggiorna_valore_scatto_lavoratore = 0
        Dim che_mese As Object, sQuery As String
        che_mese = ""
        sQuery = "SELECT * FROM lavoratore where l_id=" & CLng(lavoratore)
        TABSET_edit.Open(sQuery)
        If IsDBNull(TABSET_edit) Then
        Else
            ' ultimo_mese_calcolato takes precedence; when it is null or blank the hiring date
            ' assunto_il becomes the reference date instead.
            If IsDBNull(TABSET_edit.Fields("ultimo_mese_calcolato").Value) Then
                che_mese = TABSET_edit.Fields("assunto_il").Value
            Else
                If Trim(TABSET_edit.Fields("ultimo_mese_calcolato").Value) = "" Then
                    che_mese = TABSET_edit.Fields("assunto_il").Value
                Else
                    che_mese = TABSET_edit.Fields("ultimo_mese_calcolato").Value
                End If
            End If
        End If
        TABSET_edit.Close()

        Dim l_datainizio As String
        ' The invariant culture makes the literal read as #MM/dd/yyyy# on any machine locale, so
        ' the query sees month and day in a fixed order. CDate throws if che_mese holds no date.
        l_datainizio = "#" & CDate(che_mese).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        'nega la possibilita di scegliere data d'inzio di calcolo

        'scelgo data conteggio inizio e fine per ottenere il mese di riferimento
        'giorni effettivi
        sQuery = "SELECT lavoratore.l_id, cod_livelli.cod_livello, cod_livelli.livello, lavoratore.retribuzione_lorda, [lun]+[mar]+[mer]+[gio]+[ven]+[sab]+[dom] AS tot_ore, lavoratore.retribuzione_oraria, lavoratore.num_scatti, cod_livelli.retribuzione_mensile, cod_livelli.retribuzione_oraria, lavoratore.bonus_scatti, lavoratore.CALC_RETR_ORA FROM lavoratore INNER JOIN cod_livelli ON lavoratore.cod_livello = cod_livelli.cod_livello Where (((lavoratore.num_scatti) > 0)) and lavoratore.l_id=" & CLng(lavoratore) & "AND START_DATE<=" & l_datainizio & " AND END_DATE>=" & l_datainizio

        ' The query built above keeps only workers with num_scatti > 0, joined to the level row
        ' whose START_DATE..END_DATE range contains the reference date. When the form box is
        ' checked, no row is touched and the stored bonus stays as it was.
        If obridex.NON_autorizza_rivaluta_scatti.Checked = True Then
            'rivalutazione automatica non autorizzata
        Else
            TABSET_edit.Open(sQuery)
            With TABSET_edit
                Do While Not .EOF
                    'stipendi con non retribuzione mensile
                    'moltiplica + 4% rispetto retribuzione
                    'verifico retribuzione mensile contrattuale per vedere che tipo i contratto <> 1 del contratto commercio industria
                    If .Fields("CALC_RETR_ORA").Value = True And .Fields("retribuzione_mensile").Value = 0 Then
                        Dim l_temp
                        ' The table-qualified name is needed because both tables supply a
                        ' retribuzione_oraria column; this uses the level's rate. Example: rate 10
                        ' and 3 steps give 10*3*0.04 = 1.2.
                        l_temp = .Fields("cod_livelli.retribuzione_oraria").Value * .Fields("num_scatti").Value * 0.04
                        .Fields("bonus_scatti").Value = Math.Round(l_temp, 2)
                        ' Update stores the new bonus on the lavoratore row through the joined
                        ' recordset.
                        .Update()
                    Else
                        'stipendi a retribuzione calcolo 4% come indicato dal ccnl commercio industria
                        If .Fields("CALC_RETR_ORA").Value = False And .Fields("retribuzione_mensile").Value > 0 Then
                            Dim l_temp
                            ' Example: a monthly level salary of 1500 with 2 steps gives
                            ' 1500*2*0.04 = 120.
                            l_temp = .Fields("retribuzione_mensile").Value * .Fields("num_scatti").Value * 0.04
                            .Fields("bonus_scatti").Value = Math.Round(l_temp, 2)
                            .Update()
                        Else
                            'stipendi orari calcolo 4% come indicato dal ccnl commercio industria
                            If .Fields("CALC_RETR_ORA").Value = False And .Fields("retribuzione_mensile").Value = 0 Then
                                'tot_ore * 4,333 * retr/ora *4%
                                Dim l_temp
                                ' tot_ore is the sum of the seven weekday columns. Example: 40
                                ' hours, level rate 10 and 1 step give 40*4.333*10*0.04 = 69.328,
                                ' stored as 69.33. A worker with CALC_RETR_ORA true and a positive
                                ' monthly level salary matches no branch and keeps the old bonus.
                                l_temp = .Fields("tot_ore").Value * 4.333 * .Fields("cod_livelli.retribuzione_oraria").Value * .Fields("num_scatti").Value * 0.04
                                .Fields("bonus_scatti").Value = Math.Round(l_temp, 2)
                                .Update()
                            End If
                        End If
                    End If

                    .MoveNext()
                Loop

            End With
            TABSET_edit.Close()
        End If
    End Function
    ''' <summary>
    ''' Returns the hours of the giorni_preavviso days that follow the termination date, adding each
    ''' weekday's hours from the form, with the sign of the day count.
    ''' </summary>
    Public Function rendi_numero_ore_preavviso() As Integer
        'conta il numero dei giorni di preavviso da considerare lavorativi
        Dim li_ore As Integer, i As Double
        Dim l_fine, che_giorno_lavorativo
        Dim inizioFerie As Date, che_giorno_settimana
        che_giorno_settimana = 0
        ' The implicit text-to-Date conversion uses the current culture and throws if the text is
        ' not a date.
        inizioFerie = obridex.licenziatoil.Text
        'trova giorno della settimana inserita
        che_giorno_lavorativo = UCase(Left(inizioFerie.ToString("D"), 2))
        'estrae le ore tra le due date inserite
        Select Case che_giorno_lavorativo
            ' Monday is 1 and Sunday is 7. The match uses the first two letters of the long date
            ' in the current culture, so it works only where day names are Italian. Otherwise
            ' che_giorno_settimana stays 0 and counting proceeds as if the start were a Sunday.
            Case "LU"
                i = 1
                che_giorno_settimana = i

            Case "MA"
                i = 2
                che_giorno_settimana = i

            Case "ME"
                i = 3
                che_giorno_settimana = i

            Case "GI"
                i = 4
                che_giorno_settimana = i

            Case "VE"
                i = 5
                che_giorno_settimana = i

            Case "SA"
                i = 6
                che_giorno_settimana = i

            Case "DO"
                i = 7
                che_giorno_settimana = i

        End Select
        Dim l_tot_preavviso As Double
        Dim l_giorni As Double
        ' The absolute day count lets the loop below always count forward; the sign is put back at
        ' the end. Zero days skips the loop and returns 0.
        l_giorni = rendinumero(obridex.giorni_preavviso.Text)
        If l_giorni > 0 Then
            l_tot_preavviso = l_giorni
        Else
            l_tot_preavviso = -l_giorni
        End If
        For i = 1 To rendinumero(obridex.giorni_preavviso.Text)
            l_fine = (che_giorno_settimana + i) Mod 7
        Next i

        'giorni lavorativi
        li_ore = 0
        ' The termination day itself is not counted. Example: a Friday (5) with 3 days gives 6
        ' (giorno_settimana_6), then 7 Mod 7 = 0 (giorno_settimana_7), then 8 Mod 7 = 1
        ' (giorno_settimana_1). Because i is a Double, a count such as 2.5 runs only for 1 and 2.
        For i = 1 To l_tot_preavviso
            Select Case ((che_giorno_settimana + i) Mod 7)
                Case 1
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_1.Text)

                Case 2
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_2.Text)

                Case 3
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_3.Text)

                Case 4
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_4.Text)

                Case 5
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_5.Text)

                Case 6
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_6.Text)

                ' Remainder 0 stands for day 7, since Sunday's index 7 gives 7 Mod 7 = 0.
                Case 0
                    li_ore = li_ore + rendinumero(obridex.giorno_settimana_7.Text)

            End Select
        Next i

        If li_ore > 0 Then
            li_ore = Convert.ToInt32(Math.Round(li_ore))
        End If
        'modifica 15 decembre 2018 correzione giorni avanti o indietro
        If rendinumero(obridex.giorni_preavviso.Text) < 0 Then
            ' A count of -3 sums the same three days forward and returns the negated total.
            li_ore = -li_ore
        End If
        Return li_ore
    End Function
    ''' <summary>
    ''' Uses the same lookup and formulas as aggiorna_valore_scatto_lavoratore but writes nothing
    ''' and ignores the form's revaluation checkbox. It returns 0.0 when no joined row matches.
    ''' </summary>
    Public Function rendi_scatto_lavoratore_rivalutato(ByVal lavoratore) As Double
        rendi_scatto_lavoratore_rivalutato = 0.0
        Dim che_mese, sQuery
        che_mese = ""
        sQuery = "SELECT * FROM lavoratore where l_id=" & CLng(lavoratore)
        TABSET_edit.Open(sQuery)
        If IsDBNull(TABSET_edit) Then
        Else
            If IsDBNull(TABSET_edit.Fields("ultimo_mese_calcolato").Value) Then
                che_mese = TABSET_edit.Fields("assunto_il").Value
            Else
                If Trim(TABSET_edit.Fields("ultimo_mese_calcolato").Value) = "" Then
                    che_mese = TABSET_edit.Fields("assunto_il").Value
                Else
                    che_mese = TABSET_edit.Fields("ultimo_mese_calcolato").Value
                End If
            End If
        End If
        TABSET_edit.Close()

        Dim l_datainizio As String
        l_datainizio = "#" & CDate(che_mese).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        'nega la possibilita di scegliere data d'inzio di calcolo

        'scelgo data conteggio inizio e fine per ottenere il mese di riferimento
        'giorni effettivi
        sQuery = "SELECT lavoratore.l_id, cod_livelli.cod_livello, cod_livelli.livello, lavoratore.retribuzione_lorda, [lun]+[mar]+[mer]+[gio]+[ven]+[sab]+[dom] AS tot_ore, lavoratore.retribuzione_oraria, lavoratore.num_scatti, cod_livelli.retribuzione_mensile, cod_livelli.retribuzione_oraria, lavoratore.bonus_scatti, lavoratore.CALC_RETR_ORA FROM lavoratore INNER JOIN cod_livelli ON lavoratore.cod_livello = cod_livelli.cod_livello Where (((lavoratore.num_scatti) > 0)) and lavoratore.l_id=" & CLng(lavoratore) & "AND START_DATE<=" & l_datainizio & " AND END_DATE>=" & l_datainizio
        ' The recordset was closed after the worker lookup, so it can be reopened here on the
        ' join.
        TABSET_edit.Open(sQuery)
        With TABSET_edit
            Do While Not .EOF
                'stipendi con non retribuzione mensile
                'moltiplica + 4% rispetto retribuzione
                'verifico retribuzione mensile contrattuale per vedere che tipo i contratto <> 1 del contratto commercio industria
                If .Fields("CALC_RETR_ORA").Value = True And .Fields("retribuzione_mensile").Value = 0 Then
                    Dim l_temp
                    l_temp = .Fields("cod_livelli.retribuzione_oraria").Value * .Fields("num_scatti").Value * 0.04
                    ' Assigning to the function name sets the result without leaving the loop, so
                    ' if several rows match, the last one that fits a branch decides the value.
                    rendi_scatto_lavoratore_rivalutato = Math.Round(l_temp, 2)
                Else
                    'stipendi a retribuzione calcolo 4% come indicato dal ccnl commercio industria
                    If .Fields("CALC_RETR_ORA").Value = False And .Fields("retribuzione_mensile").Value > 0 Then
                        Dim l_temp
                        l_temp = .Fields("retribuzione_mensile").Value * .Fields("num_scatti").Value * 0.04
                        rendi_scatto_lavoratore_rivalutato = Math.Round(l_temp, 2)
                    Else
                        'stipendi orari calcolo 4% come indicato dal ccnl commercio industria
                        If .Fields("CALC_RETR_ORA").Value = False And .Fields("retribuzione_mensile").Value = 0 Then
                            'tot_ore * 4,333 * retr/ora *4%
                            Dim l_temp
                            l_temp = .Fields("tot_ore").Value * 4.333 * .Fields("cod_livelli.retribuzione_oraria").Value * .Fields("num_scatti").Value * 0.04
                            rendi_scatto_lavoratore_rivalutato = Math.Round(l_temp, 2)
                        End If
                    End If
                End If

                .MoveNext()
            Loop

        End With
        ' Closing leaves TABSET_edit free for the next caller to open.
        TABSET_edit.Close()
    End Function

End Module
