' Handles the weekly hours, pay level and date fields of the worker edit form, keeping hourly and
' monthly pay consistent and rejecting inconsistent dates. Weekly hours are summed from seven day
' fields and turned into monthly figures with a factor of 4.333, the same factor used to convert
' art. 34 allowances. Selecting a level reads its row of livellocontratto to show the hourly or
' monthly minimum, choose a default calculation mode and enable only the allowances that row
' supports. The "MIN" prefix written into Label_RETR_ORARIA is read back by
' aggiorna_indennita_art_34 to tell hourly levels from monthly ones. Date checks run on LostFocus,
' return early when Button2 holds focus, and mostly refocus the offending field after a message.
Imports System.Math
Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes weekly hours, then the hourly rate, then monthly gross in that order, lets
    ''' ricalcola_retribuzione update the rest, and warns when hours exceed max_sett.
    ''' </summary>
    Sub aggiorna_ore_lavorate_a_settimana()

        tot_ore.Text = 0
        ' Set to 1 as soon as any day has zero hours, so the warning below fires only when all
        ' seven days have hours.
        Dim giorni_riposo_inseriti As Integer = 0

        ' Each step reads tot_ore back through rendinumero and adds one day, so the text box
        ' itself serves as the running total.
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_1.Text)
        If rendinumero(giorno_settimana_1.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_2.Text)
        If rendinumero(giorno_settimana_2.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_3.Text)
        If rendinumero(giorno_settimana_3.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_4.Text)
        If rendinumero(giorno_settimana_4.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_5.Text)
        If rendinumero(giorno_settimana_5.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_6.Text)
        If rendinumero(giorno_settimana_6.Text) = 0 Then giorni_riposo_inseriti = 1
        tot_ore.Text = rendinumero(tot_ore.Text) + rendinumero(giorno_settimana_7.Text)
        If rendinumero(giorno_settimana_7.Text) = 0 Then giorni_riposo_inseriti = 1
        If giorni_riposo_inseriti = 0 Then MsgBox("attenzione : non è stato impostato alcun giorno di riposo settimanale!")

        ' With zero hours the hourly rate is forced to 0, which avoids dividing by zero and also
        ' makes the monthly gross below 0.
        If Not rendinumero(tot_ore.Text) = 0 Then
            ' When hourly mode is not selected the monthly gross is the input and the hourly rate
            ' is derived: 1500 at 40 hours gives 1500 / (40 * 4.333) = 1500 / 173.32, rounded to
            ' 8.6545.
            If Not CALC_RETR_ORA.Checked = True Then
                retribuzione_oraria.Text = Round(rendinumero(retribuzione_lorda.Text) / (rendinumero(tot_ore.Text) * 4.333), 4)
            End If
        Else
            retribuzione_oraria.Text = 0
        End If

        ' Monthly gross is rebuilt from the hourly rate in both modes, so an entered amount can
        ' drift through rounding: 8.6545 * 173.32 gives 1499.9979 rather than 1500.
        retribuzione_lorda.Text = Round(rendinumero(retribuzione_oraria.Text) * rendinumero(tot_ore.Text) * 4.333, 4)

        Call ricalcola_retribuzione()
        If rendinumero(tot_ore.Text) > rendinumero(max_sett) Then MsgBox("ATTENZIONE IL NUMERO MASSIMO DI ORE SETTIMANALI E' SUPERIORE AL LIMITE CONTRATTUALE DI : " & max_sett & " !!")

    End Sub

    ''' <summary>
    ''' Checks a termination date against the hire date and the last calculated month, then rechecks
    ''' seniority increments.
    ''' </summary>
    Private Sub licenziatoil_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles licenziatoil.LostFocus
        ' verifico se il cursore si è spostato perchè è stato premuto il tasto ANNULLA
        If Button2.Focused = True Then Exit Sub
        ' An empty termination date is accepted without further checks.
        If rendi_data_vuota(licenziatoil.Text) = 1 Then Exit Sub
        If Not IsDate(licenziatoil.Text) Then
            MsgBox("Errore : la data licenziamento specificata non è valida!")
            licenziatoil.Focus()
            Exit Sub
        End If

        If Not rendi_data_vuota(assuntoil.Text) = 1 Then
            ' The hire date is rechecked because the comparisons below convert it with CDate; a
            ' value shorter than a full ten-character date is rejected.
            If Not IsDate(assuntoil.Text) Or Len(assuntoil.Text) < 10 Then
                MsgBox("Errore : la data specificata non è valida!")
                assuntoil.Focus()
                Exit Sub
            End If
        End If

        If Not rendi_data_vuota(assuntoil.Text) = 1 Then
            If Not rendi_data_vuota(licenziatoil.Text) = 1 Then
                ' Dates are rebuilt with DateSerial so only day, month and year are compared; this
                ' case shows a message but neither refocuses nor stops the handler.
                If DateSerial(Year(CDate(licenziatoil.Text)), Month(CDate(licenziatoil.Text)), DateAndTime.Day(CDate(licenziatoil.Text))) < _
                    DateSerial(Year(CDate(assuntoil.Text)), Month(CDate(assuntoil.Text)), DateAndTime.Day(CDate(assuntoil.Text))) Then
                    MsgBox("Errore : la data specificata non è valida : deve essere successiva alla data di assunzione")
                End If
            End If
            If Not rendi_data_vuota(ultimo_mese_calcolato.Text) = 1 And Not rendi_data_vuota(licenziatoil.Text) = 1 Then
                Dim mese_licenziamento As Integer = Month(CDate(licenziatoil.Text))
                Dim anno_licenziamento As Integer = Year(CDate(licenziatoil.Text))
                ' The field holds month and year: the first two characters give the month and the
                ' last four the year.
                Dim mese_ultimo_calcolo As Double = rendinumero(Strings.Left(ultimo_mese_calcolato.Text, 2))
                Dim anno_ultimo_calcolo As Double = rendinumero(Strings.Right(ultimo_mese_calcolato.Text, 4))
                ' Only a termination in the same year as the last calculation is checked: with
                ' last calculated month 5, a termination in month 5 or earlier of that year is
                ' rejected, while any other year passes.
                If anno_licenziamento = anno_ultimo_calcolo Then
                    If mese_licenziamento > mese_ultimo_calcolo Then
                        'maggiore ottimo!
                    Else
                        MsgBox("Errore : la data specificata non è valida : la data di cessazione rapporto deve essere successiva all'ultimo calcolo retribuzione effettuato!")
                    End If
                End If
            End If
        End If

        ' A result of 1 from verifica_scatti moves focus to num_scatti so the increment count can
        ' be corrected.
        Dim risposta As Integer = verifica_scatti()
        If risposta = 1 Then num_scatti.Focus()

    End Sub

    Private Sub livello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles livello.Click
        ' "  /  /" is the text of the empty hire-date mask; CARICA_LIVELLI is called only once a
        ' hire date exists.
        If assuntoil.Text = "  /  /" Then
            MsgBox("E' NECESSARIO INSERIRE LA DATA DI ASSUNZIONE")
            Exit Sub
        End If

        Call CARICA_LIVELLI()
    End Sub

    Private Sub livello_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles livello.GotFocus


    End Sub

    ''' <summary>
    ''' Reconfigures pay fields and art. 34 allowances from the selected level's row in
    ''' livellocontratto: column 4 monthly minimum, 5 hourly minimum, 8 to 11 meal and lodging
    ''' values, 12 to 14 allowance amounts.
    ''' </summary>
    Private Sub livello_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles livello.SelectedIndexChanged

        Dim messaggio As String
        Dim stringa As Integer = 0

        ' -1 means no selection; livellocontratto is indexed by SelectedIndex, so a negative index
        ' must not reach it.
        If livello.SelectedIndex < 0 Then
            Exit Sub
        End If


        Call aggiorna_scatti()

        ' Allowance controls start disabled with plain labels; only those whose column is positive
        ' are re-enabled below, and a disabled control is what later marks its value as invalid.
        indennita_art34_3.Enabled = False
        indennita_art34_4.Enabled = False
        indennita_art34_7.Enabled = False
        label_art_34_3.Enabled = False
        label_art_34_3.Text = "applica art.34, 3° co."
        indennita_art34_4.Text = "applica art.34, 4° co."
        indennita_art34_7.Text = "applica art.34, 7° co."

        ' A positive hourly minimum makes this an hourly level; the "MIN" prefix written here is
        ' what aggiorna_indennita_art_34 tests.
        If livellocontratto(livello.SelectedIndex, 5) > 0 Then
            ' se esiste la retribuzione oraria :
            Label_RETR_ORARIA.Text = "MIN: " & Format(Math.Round(livellocontratto(livello.SelectedIndex, 5), 2), "")
            LABEL_RETR_MESE.Text = "         "
            ' A mode is chosen only when neither box is checked, so a mode the user already picked
            ' survives a level change.
            If Not CALC_RETR_ORA.Checked = True And Not CALC_RETR_MESE.Checked = True Then
                CALC_RETR_ORA.Checked = True
                CALC_RETR_MESE.Checked = False
            End If
        Else
            Label_RETR_ORARIA.Text = "         "
            LABEL_RETR_MESE.Text = "MIN: " & Format(Math.Round(livellocontratto(livello.SelectedIndex, 4), 2), "")
            If Not CALC_RETR_ORA.Checked = True And Not CALC_RETR_MESE.Checked = True Then
                CALC_RETR_ORA.Checked = False
                CALC_RETR_MESE.Checked = True
            End If
        End If

        If contratto.Text = "" Or livello.Text = "" Then
            paga_base.Enabled = False
            super_minimo.Enabled = False
            super_minimo_NON_assorbibile.Enabled = False
            premio.Enabled = False
            indennita.Enabled = False
            varie.Enabled = False

            indennita_art34_3.Enabled = False
            indennita_art34_4.Enabled = False
            indennita_art34_7.Enabled = False
            label_art_34_3.Enabled = False
        Else
            paga_base.Enabled = True
            super_minimo.Enabled = True
            super_minimo_NON_assorbibile.Enabled = True
            premio.Enabled = True
            indennita.Enabled = True
            varie.Enabled = True

            If livellocontratto(livello.SelectedIndex, 12) > 0 Then
                indennita_art34_3.Enabled = True
                label_art_34_3.Enabled = True
                label_art_34_3.Text = "applica art.34, 3° co. (+" & livellocontratto(livello.SelectedIndex, 12) & ")"
            End If
            If livellocontratto(livello.SelectedIndex, 13) > 0 Then
                indennita_art34_4.Enabled = True
                indennita_art34_4.Text = "applica art.34, 4° co. (+" & livellocontratto(livello.SelectedIndex, 13) & ")"
            End If
            If livellocontratto(livello.SelectedIndex, 14) > 0 Then
                indennita_art34_7.Enabled = True
                indennita_art34_7.Text = "applica art.34, 7° co. (+" & livellocontratto(livello.SelectedIndex, 14) & ")"
            End If

            ' Meal and lodging fields take the level's values only while they still read "0", so
            ' entered values are kept.
            If COLAZIONE.Text = "0" Then COLAZIONE.Text = livellocontratto(livello.SelectedIndex, 8)
            If pranzo.Text = "0" Then pranzo.Text = livellocontratto(livello.SelectedIndex, 9)
            If CENA.Text = "0" Then CENA.Text = livellocontratto(livello.SelectedIndex, 10)
            If ALLOGGIO.Text = "0" Then ALLOGGIO.Text = livellocontratto(livello.SelectedIndex, 11)


            messaggio = "attenzione! avevi dei valori di indennità per: " & vbNewLine
            stringa = 0
            ' Collects allowances that still hold a value or a tick although this level disabled
            ' them; after the message those are reset to 0 or unchecked.
            If indennita_art34_3.Enabled = False And Not indennita_art34_3.Text = 0 Then
                messaggio = messaggio & "art. 34 comma 3" & vbNewLine
                stringa = 1
            End If
            If indennita_art34_4.Enabled = False And indennita_art34_4.Checked = True Then
                messaggio = messaggio & "art. 34 comma 4" & vbNewLine
                stringa = 1
            End If
            If indennita_art34_7.Enabled = False And indennita_art34_7.Checked = True Then
                messaggio = messaggio & "art. 34 comma 7" & vbNewLine
                stringa = 1
            End If
            If stringa = 1 Then
                messaggio = messaggio & "i valori impostati non validi per il contratto selezionato verranno rimossi"
                MsgBox(messaggio)
                If indennita_art34_3.Enabled = False Then indennita_art34_3.Text = "0"
                If indennita_art34_4.Enabled = False Then
                    indennita_art34_4.Checked = False
                    stringa = 1
                End If
                If indennita_art34_7.Enabled = False Then indennita_art34_7.Checked = False

            End If
        End If


        Call aggiorna_scatti()

    End Sub

    ''' <summary>
    ''' Totals the art. 34 allowances for the selected level and expresses the sum in the unit of
    ''' the active calculation mode; with no level selected it writes 0.
    ''' </summary>
    Private Sub aggiorna_indennita_art_34()
        indennità_art34.Text = "0"
        Dim ind_art34 As Single
        If livello.SelectedIndex >= 0 Then
            ind_art34 = 0
            ' The comma 3 amount is multiplied by the number typed in indennita_art34_3, while
            ' commas 4 and 7 add flat amounts when ticked: amounts 10, 5 and 3 with quantity 2 and
            ' both boxes ticked give 10 * 2 + 5 + 3 = 28.
            If livellocontratto(livello.SelectedIndex, 12) > 0 And Not indennita_art34_3.Text = 0 Then
                ind_art34 = ind_art34 + (livellocontratto(livello.SelectedIndex, 12) * rendinumero(indennita_art34_3.Text))
            End If
            If livellocontratto(livello.SelectedIndex, 13) > 0 And indennita_art34_4.Checked = True Then
                ind_art34 = ind_art34 + livellocontratto(livello.SelectedIndex, 13)
            End If
            If livellocontratto(livello.SelectedIndex, 14) > 0 And indennita_art34_7.Checked = True Then
                ind_art34 = ind_art34 + livellocontratto(livello.SelectedIndex, 14)
            End If
        End If
        ' Amounts are in the level's own unit, hourly when the label carries "MIN"; they are
        ' converted only when the chosen mode differs, and left unchanged when tot_ore is 0.
        If Strings.Left(Label_RETR_ORARIA.Text, 3) = "MIN" Then
            If Not CALC_RETR_ORA.Checked = True Then
                If Not tot_ore.Text = 0 Then
                    ' Hourly to monthly: 2 per hour at 40 weekly hours becomes 2 * 40 * 4.333 =
                    ' 346.64.
                    ind_art34 = Round(ind_art34 * (tot_ore.Text * 4.333), 4)
                End If
            Else

            End If
        Else
            If CALC_RETR_ORA.Checked = True Then
                If Not tot_ore.Text = 0 Then
                    ' Monthly to hourly, the inverse: 346.64 at 40 weekly hours gives back 2.
                    ind_art34 = Round(ind_art34 / (tot_ore.Text * 4.333), 4)
                End If
            Else

            End If

        End If
        indennità_art34.Text = ind_art34

    End Sub

    ''' <summary>
    ''' Validates the birth date on leaving the field, unless the cancel button or the field itself
    ''' holds focus or the mask is empty.
    ''' </summary>
    Private Sub natoil_lavoratore_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles natoil_lavoratore.LostFocus
        If Button2.Focused = True Then Exit Sub
        ' verifico se il cursore si è spostato perchè è stato premuto il tasto ANNULLA:
        If natoil_lavoratore.Focused = True Then Exit Sub
        If natoil_lavoratore.Text = "  /  /" Then
            Exit Sub
        End If

        If Not IsDate(natoil_lavoratore.Text) Then
            MsgBox("Errore : la data di nascita specificata non è valida!")
            natoil_lavoratore.Focus()
        Else
            If Not rendi_data_vuota(natoil_lavoratore.Text) = 1 Then
                ' A value IsDate accepts is still rejected when shorter than a full ten-character
                ' date.
                If Not IsDate(natoil_lavoratore.Text) Or Len(natoil_lavoratore.Text) < 10 Then
                    MsgBox("Errore : la data specificata non è valida!")
                    natoil_lavoratore.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the last calculated month against the hire date, termination date and latest
    ''' stored attendance sheet, then reloads levels and rechecks increments.
    ''' </summary>
    Private Sub ultimo_mese_calcolato_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ultimo_mese_calcolato.LostFocus
        If Button2.Focused = True Then Exit Sub
        If assuntoil.Text = "  /  /" Then Exit Sub


        Dim data_assunzione, data_licenziamento, data_ultimo_cedolino As Date

        data_assunzione = CDate(assuntoil.Text)
        If Not rendi_data_vuota(licenziatoil.Text) = 1 Then
            data_licenziamento = CDate(licenziatoil.Text)
        End If

        'recupero l'ultimo cedolino registrato per il lavoratore
        Dim data_formattata_x_chkgiorno As Date = CDate(assuntoil.Text)
        Dim Rdd
        Rdd = ""
        ' The worker id comes from the ToolTipText of the selected tree node and is read only for
        ' a level-2 node; ordering by mese descending makes the first row the latest sheet, and
        ' Rdd stays empty when none exists, so the IsDate(Rdd) checks below detect whether any
        ' sheet is stored.
        If My.Forms.obridex.TreeView1.SelectedNode.Level = 2 Then
            TABSET_edit.Open("select * from FOGLI_PRESENZA where l_id = " & CLng(My.Forms.obridex.TreeView1.SelectedNode.ToolTipText) & " order by mese desc")
            If Not TABSET_edit.EOF Then
                data_ultimo_cedolino = CDate(TABSET_edit.Fields("mese").Value)
                Rdd = data_ultimo_cedolino
            End If
            TABSET_edit.Close()
        End If

        'verifico se non esistono dei cedolini registrati:
        If rendi_data_vuota(ultimo_mese_calcolato.Text) = 1 Then
            ' Clearing the field is refused once sheets exist for the worker.
            If IsDate(Rdd) Then
                MsgBox("data non valida!! esistono dei cedolini regitrati!  - (" & Rdd & ")")
                ultimo_mese_calcolato.Focus()
                Exit Sub
            End If
        Else
            ' The field holds month and year only, so "01/" is prefixed to form a full date; fewer
            ' than 7 characters is rejected.
            If Not IsDate("01/" & ultimo_mese_calcolato.Text) Or Len(ultimo_mese_calcolato.Text) < 7 Then
                MsgBox("Errore : la data specificata non è valida!")
                ultimo_mese_calcolato.Focus()
                Exit Sub
            End If

            ' The month may be the hire month itself, so it is compared with the first of that month.
            If CDate("01/" & ultimo_mese_calcolato.Text) < DateSerial(Year(data_assunzione), Month(data_assunzione), 1) Then
                MsgBox("Errore : la data specificata non può essere precedente all'assunzione!")
                ultimo_mese_calcolato.Focus()
                Exit Sub
            End If
            If Not rendi_data_vuota(licenziatoil.Text) = 1 Then
                ' The first of the month is compared with the exact termination date, so the month
                ' that contains the termination still passes.
                If CDate("01/" & ultimo_mese_calcolato.Text) > data_licenziamento Then
                    MsgBox("Errore : la data specificata non può essere SUCCESSIVA al LICENZIAMENTO")
                    ultimo_mese_calcolato.Focus()
                    Exit Sub
                End If
            End If
            If IsDate(Rdd) Then
                ' Any month whose first day falls before the latest sheet's date is rejected.
                If CDate("01/" & ultimo_mese_calcolato.Text) < data_ultimo_cedolino Then
                    MsgBox("Errore : la data specificata non può essere PRECENDENTE all'ultimo cedolino registrato - (" & Rdd & ")")
                    ultimo_mese_calcolato.Focus()
                    Exit Sub
                End If
            End If
        End If

        ' The current level text is saved before CARICA_LIVELLI runs and written back afterwards
        ' when it was not empty.
        Dim livell As String = livello.Text
        Call CARICA_LIVELLI()
        If Not livell = "" Then livello.Text = livell

        Dim risposta As Integer = verifica_scatti()
        If risposta = 1 Then num_scatti.Focus()
    End Sub

End Class
