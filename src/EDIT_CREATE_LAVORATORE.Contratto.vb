' Handles the contract and pay part of the worker edit form. Keypress handlers filter numeric
' fields, and the hire date check rebuilds the level list. CARICA_LIVELLI reads contract and level
' rows through the shared ADODB recordset TABSET_edit, which each routine opens and closes before
' the next use. The pay-mode handler converts amounts between monthly and hourly values, using the
' weekly hours in tot_ore times 4.333. aggiorna_scatti derives bonus_scatti from the minimum shown
' in the pay labels. The shared flag controlla_importi_orari stops the pay conversion from running
' again while it is already running.
Imports ADODB

Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When CHECKDIGITINPUT returns 0 for the typed key and current text, the character is replaced
    ''' by the Tab character before the text box handles it. The typed key is therefore not
    ''' inserted. The two handlers below follow the same pattern.
    ''' </summary>
    Private Sub tfr_conferito_a_fondo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr_conferito_a_fondo.KeyPress

        Dim check As Long = CHECKDIGITINPUT(e.KeyChar, tfr_conferito_a_fondo.Text)
        If check = 0 Then
            check = Val(e.KeyChar)
            e.KeyChar = ChrW(Keys.Tab)
        End If

    End Sub

    Private Sub mesi_x_13ma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mesi_x_13ma.KeyPress


        Dim check As Long = CHECKDIGITINPUT(e.KeyChar, mesi_x_13ma.Text)
        If check = 0 Then
            check = Val(e.KeyChar)
            e.KeyChar = ChrW(Keys.Tab)
        End If

    End Sub

    Private Sub bonus_scatti_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles bonus_scatti.KeyPress


        Dim check As Long = CHECKDIGITINPUT(e.KeyChar, bonus_scatti.Text)
        If check = 0 Then
            check = Val(e.KeyChar)
            e.KeyChar = ChrW(Keys.Tab)
        End If

    End Sub


    ''' <summary>
    ''' Validation is skipped when focus has moved to Button2, so the user can use that button
    ''' without first fixing the date.
    ''' </summary>
    Private Sub assuntoil_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles assuntoil.LostFocus


        If Button2.Focused = True Then Exit Sub

        If Not IsDate(assuntoil.Text) Then
            MsgBox("Errore : la data assunzione specificata non è valida!")
            assuntoil.Focus()
            Exit Sub
        End If

        ' Unless rendi_data_vuota returns 1, the date must also be at least 10 characters long.
        ' For example, "1/2/2020" passes IsDate but is rejected here because it is 8 characters.
        If rendi_data_vuota(assuntoil.Text) <> 1 Then
            If Not IsDate(assuntoil.Text) Or Len(assuntoil.Text) < 10 Then
                MsgBox("Errore : la data specificata non è valida!")
                assuntoil.Focus()
                Exit Sub
            End If
        End If


        ' When verifica_scatti returns 1, focus moves to num_scatti so the user can review the
        ' seniority steps after the hire date changes.
        Dim checkscatto As Integer = verifica_scatti()
        If checkscatto = 1 Then num_scatti.Focus()

        ' The selected level is saved first because CARICA_LIVELLI clears and refills the level
        ' list. It is put back only if something was selected.
        Dim livellosel As String = livello.Text

        CARICA_LIVELLI()

        If livellosel <> "" Then livello.Text = livellosel

        ultimo_mese_calcolato.[Enabled] = True

    End Sub

    ''' <summary>
    ''' Fills the livello list with the levels of the selected contract that are valid on a
    ''' reference date. It also sets max_sett from the contract's ORE_MAX_SETT column. It does
    ''' nothing when no contract is chosen, and it stops with a message when the hire date mask is
    ''' still empty.
    ''' </summary>
    Public Sub CARICA_LIVELLI()

        If contratto.Text <> "" Then
            TABSET_edit.Open("SELECT * FROM cod_contratti where contratto='" & Replace(contratto.Text, "'", "''") & "'")
        Else
            Exit Sub
        End If
        Dim lacodcontratto As String = TABSET_edit.Fields("cod_contratto").Value
        max_sett = TABSET_edit.Fields("ORE_MAX_SETT").Value
        TABSET_edit.Close()


        If assuntoil.Text = "  /  /" Then MsgBox("E' NECESSARIO INSERIRE LA DATA DI ASSUNZIONE") : Exit Sub

        Dim iniziomese As String
        ' With no month calculated yet, the dd/mm/yyyy hire date is reordered into a month-first
        ' literal with # delimiters. For example, "15/03/2020" gives "#03/15/2020#".
        If ultimo_mese_calcolato.Text = "  /" Then
            iniziomese = "#" & Mid(assuntoil.Text, 4, 3) & Mid(assuntoil.Text, 1, 3) & Mid(assuntoil.Text, 7, 4) & "#"
        Else
            iniziomese = "01/" & ultimo_mese_calcolato.Text
            ' Otherwise the first day of the month after ultimo_mese_calcolato (mm/yyyy) is used,
            ' which replaces the value set on the line above. "12/2021" gives "#01/01/2022#". For
            ' "05/2021", the + binds before &, so "05"+1 gives 6 and the result is "#6/01/2021#".
            If Mid(ultimo_mese_calcolato.Text, 1, 2) = "12" Then iniziomese = "#01/01/" & (rendinumero(Mid(ultimo_mese_calcolato.Text, 4, 4)) + 1) & "#" Else iniziomese = "#" & Mid(ultimo_mese_calcolato.Text, 1, 2) + 1 & "/01" & Mid(ultimo_mese_calcolato.Text, 3, 5) & "#"
        End If


        ' Only levels whose START_DATE to END_DATE range contains the reference date are returned,
        ' with both ends inclusive.
        Dim strsql As String = ("SELECT * FROM cod_livelli where cod_contratto='" & lacodcontratto & "' AND START_DATE<=" & iniziomese & " AND END_DATE>=" & iniziomese)
        TABSET_edit.Open(strsql)


        ' Row b of livellocontratto matches index b of livello.Items, because both are filled in
        ' the same loop starting at 0. Columns 1 to 14 hold the contract and level codes, the pay
        ' amounts, the validity dates and the allowances.
        Dim b As Object = 0

        livello.Items.Clear()

        Do Until TABSET_edit.EOF

            livello.Items.Add(TABSET_edit.Fields("livello").Value)

            livellocontratto(b, 1) = TABSET_edit.Fields("cod_contratto").Value
            livellocontratto(b, 2) = TABSET_edit.Fields("cod_livello").Value
            livellocontratto(b, 3) = TABSET_edit.Fields("livello").Value
            livellocontratto(b, 4) = TABSET_edit.Fields("retribuzione_mensile").Value
            livellocontratto(b, 5) = TABSET_edit.Fields("retribuzione_oraria").Value
            livellocontratto(b, 6) = TABSET_edit.Fields("start_date").Value
            livellocontratto(b, 7) = TABSET_edit.Fields("end_date").Value

            livellocontratto(b, 8) = TABSET_edit.Fields("indennità_colazione").Value
            livellocontratto(b, 9) = TABSET_edit.Fields("indennità_pranzo").Value
            livellocontratto(b, 10) = TABSET_edit.Fields("indennità_cena").Value
            livellocontratto(b, 11) = TABSET_edit.Fields("indennità_alloggio").Value
            livellocontratto(b, 12) = TABSET_edit.Fields("indennità_art34_c3").Value
            livellocontratto(b, 13) = TABSET_edit.Fields("indennità_art34_c4").Value
            livellocontratto(b, 14) = TABSET_edit.Fields("indennità_art34_c7").Value


            b = b + 1
            TABSET_edit.MoveNext()

        Loop
        TABSET_edit.Close()

    End Sub

    Private Sub _CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NON_autorizza_rivaluta_scatti.CheckedChanged

        ' The colon makes the call to aggiorna_scatti part of the Else branch. Checking the box
        ' enables manual entry of bonus_scatti; unchecking it disables the field and recalculates
        ' its value.
        If NON_autorizza_rivaluta_scatti.Checked = True Then bonus_scatti.[Enabled] = True Else bonus_scatti.[Enabled] = False : aggiorna_scatti()

    End Sub


    Private Sub CALC_RETR_MESE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALC_RETR_MESE.CheckedChanged


    End Sub

    ''' <summary>
    ''' Switches every pay amount between monthly and hourly values and then recomputes the totals.
    ''' The handler runs only when controlla_importi_orari is 1. It sets the flag to 0 while it
    ''' works and back to 1 at the end, so a CheckedChanged raised during the work exits at once.
    ''' </summary>
    Private Sub CALC_RETR_ORA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CALC_RETR_ORA.CheckedChanged

        If controlla_importi_orari = 0 Then Exit Sub
        controlla_importi_orari = 0

        Dim arroten As Integer = 3

        If CALC_RETR_ORA.Checked = True Then

            If DISPLAY_MESSAGGIO = 1 Then MsgBox("ATTENZIONE! HAI VALORI RETRIBUTIVI IMPOSTATI PER PAGA MENSILE: VERRANNO CONVERTITI SU BASE ORARIA! ")
            retribuzione_lorda.[Enabled] = False

            If CALC_FERIE_MESE.Checked = True Then MsgBox("Attenzione : con paga su base oraria non è possibile utilizzare il calcolo ferie a giornata")
            CALC_FERIE_MESE.Checked = False
            ' The flag is raised to 1 only while CALC_FERIE_ORA is checked from code, and then
            ' lowered to 0 again.
            controlla_importi_orari = 1
            CALC_FERIE_ORA.Checked = True
            controlla_importi_orari = 0
            CALC_FERIE_ORA.[Enabled] = True
            CALC_FERIE_MESE.[Enabled] = False


            ' Monthly amounts are divided by weekly hours × 4.333, and this is skipped when there
            ' are no hours, to avoid dividing by zero. With 40 hours the divisor is 173.32, so
            ' 1733.2 becomes 10. bonus_scatti keeps one more decimal (4) than the other amounts
            ' (3).
            If rendinumero(tot_ore.Text) > 0 Then
                bonus_scatti.Text = Math.Round(rendinumero(bonus_scatti.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten + 1)
                paga_base.Text = Math.Round(rendinumero(paga_base.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
                super_minimo.Text = Math.Round(rendinumero(super_minimo.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
                premio.Text = Math.Round(rendinumero(premio.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
                varie.Text = Math.Round(rendinumero(varie.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
                super_minimo_NON_assorbibile.Text = Math.Round(rendinumero(super_minimo_NON_assorbibile.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
                indennità_art34.Text = Math.Round(rendinumero(indennità_art34.Text) / (rendinumero(tot_ore.Text) * 4.333), arroten)
            End If

            giorno_settimana_7.Enabled = True


        Else

            If DISPLAY_MESSAGGIO = 1 Then MsgBox("ATTENZIONE! HAI VALORI RETRIBUTIVI IMPOSTATI PER PAGA ORARIA: VERRANNO CONVERTITI SU BASE MENSILE! ")
            retribuzione_oraria.[Enabled] = False


            ' The reverse conversion multiplies by the same factor. An hourly value of 10 with 40
            ' hours gives 1733.2.
            If rendinumero(tot_ore.Text) > 0 Then
                bonus_scatti.Text = Math.Round((rendinumero(bonus_scatti.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten + 1)
                paga_base.Text = Math.Round((rendinumero(paga_base.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
                super_minimo.Text = Math.Round((rendinumero(super_minimo.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
                premio.Text = Math.Round((rendinumero(premio.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
                varie.Text = Math.Round((rendinumero(varie.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
                super_minimo_NON_assorbibile.Text = Math.Round((rendinumero(super_minimo_NON_assorbibile.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
                indennità_art34.Text = Math.Round((rendinumero(indennità_art34.Text) * (rendinumero(tot_ore.Text) * 4.333)), arroten)
            End If

            ' Switching to monthly pay turns on daily-based holiday calculation. It warns when
            ' hours are entered for the seventh day, because monthly pay assumes Sunday as the
            ' rest day.
            If CALC_FERIE_MESE.Checked = False Then
                CALC_FERIE_MESE.Checked = True
                CALC_FERIE_MESE.[Enabled] = True
                CALC_FERIE_ORA.Checked = False
                CALC_FERIE_ORA.[Enabled] = True

                If Not rendinumero(giorno_settimana_7.Text) = 0 Then MsgBox("attenzione : il metodo di paga su base mensile prevede la domenica obbligatoria come giorno di riposo settimanale!")
            End If

        End If

        ' The six pay components are summed. Depending on the mode, this total becomes either the
        ' hourly or the monthly gross pay. Allowances are summed separately into indennita and are
        ' not part of it.
        Dim tot_retribuzione As Object = (rendinumero(paga_base.Text))
        tot_retribuzione = tot_retribuzione + (rendinumero(super_minimo.Text))
        tot_retribuzione = tot_retribuzione + (rendinumero(premio.Text))
        tot_retribuzione = tot_retribuzione + (rendinumero(varie.Text))
        tot_retribuzione = tot_retribuzione + (rendinumero(indennità_art34.Text))
        tot_retribuzione = tot_retribuzione + (rendinumero(super_minimo_NON_assorbibile.Text))

        indennita.Text = rendinumero(COLAZIONE.Text) + rendinumero(pranzo.Text) + rendinumero(CENA.Text) + rendinumero(ALLOGGIO.Text)

        If CALC_RETR_ORA.Checked = True Then
            retribuzione_oraria.Text = (tot_retribuzione)
            ' In hourly mode the monthly gross is total × hours × 4.333, rounded to 3 decimals.
            ' For example, 10 × 40 × 4.333 gives 1733.2.
            retribuzione_lorda.Text = (Math.Round((tot_retribuzione * rendinumero(tot_ore.Text)) * 4.333, arroten))
        Else
            ' In monthly mode with zero hours, the hourly rate is set to "0" and
            ' retribuzione_lorda keeps its previous text.
            If Not rendinumero(tot_ore.Text) = 0 Then
                retribuzione_lorda.Text = (tot_retribuzione)
                retribuzione_oraria.Text = (Math.Round(tot_retribuzione / (tot_ore.Text * 4.333), arroten))
            Else
                retribuzione_oraria.Text = "0"
            End If
        End If

        controlla_importi_orari = 1

    End Sub

    Private Sub conferisci_tfr_a_fondo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles conferisci_tfr_a_fondo.CheckedChanged

        ' Paying severance into a fund excludes paying it in advance each month, so that option is
        ' cleared and locked.
        If conferisci_tfr_a_fondo.Checked = True Then
            anticipa_tfr_nel_mese.Checked = False
            anticipa_tfr_nel_mese.[Enabled] = False
        Else
            anticipa_tfr_nel_mese.[Enabled] = True
        End If

    End Sub

    ''' <summary>
    ''' A new contract clears the levels, reloads them and recomputes the weekly hours. The pay
    ''' fields are enabled only when both a contract and a level have text.
    ''' </summary>
    Private Sub contratto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles contratto.SelectedIndexChanged

        livello.Items.Clear()

        Dim strsql As Object = ("SELECT * FROM cod_contratti where contratto='" & Replace(contratto.Text, "'", "''") & "'")
        TABSET_edit.Open(strsql)
        Dim lacodcontratto As Object = TABSET_edit.Fields("cod_contratto").Value
        max_sett = TABSET_edit.Fields("ORE_MAX_SETT").Value
        TABSET_edit.Close()

        CARICA_LIVELLI()

        aggiorna_ore_lavorate_a_settimana()

        If contratto.Text = "" Or livello.Text = "" Then

            paga_base.[Enabled] = False
            super_minimo.[Enabled] = False
            premio.[Enabled] = False
            indennita.[Enabled] = False
            varie.[Enabled] = False

        Else

            paga_base.[Enabled] = True
            super_minimo.[Enabled] = True
            premio.[Enabled] = True
            indennita.[Enabled] = True
            varie.[Enabled] = True

        End If

    End Sub

    ''' <summary>
    ''' The function's return value is always 0. Its real result is written to bonus_scatti, which
    ''' is 4% of the minimum pay shown in the labels times num_scatti, rounded to 2 decimals. It
    ''' does nothing when automatic revaluation is turned off.
    ''' </summary>
    Function aggiorna_scatti() As Object

        aggiorna_scatti = 0
        Dim retrmesesingolorateo As Object
        Dim retrmesetot As Object
        Dim retributionetype As Object
        Dim checktype As Object

        If NON_autorizza_rivaluta_scatti.Checked = True Then Exit Function

        retrmesetot = 0

        checktype = Trim(Label_RETR_ORARIA.Text)

        If CALC_RETR_ORA.Checked = True Then

            If checktype <> "" Then

                ' In hourly mode, a label that is exactly "MIN :" counts as a zero minimum. Any
                ' other text has "MIN:" removed and its number taken as the hourly minimum.
                If Label_RETR_ORARIA.Text = "MIN :" Then
                    retrmesetot = 0
                Else
                    retrmesetot = rendinumero(Replace(Label_RETR_ORARIA.Text, "MIN:", "")) * 0.04
                End If

            Else

                ' When the hourly label is blank, the monthly minimum is converted to hourly by
                ' dividing by hours × 4.333, rounded to 4 decimals, before the 4% is taken.
                If rendinumero(tot_ore.Text) > 0 Then
                    retributionetype = (rendinumero(Replace(LABEL_RETR_MESE.Text, "MIN:", "")) / (rendinumero(tot_ore.Text) * 4.333))
                    retrmesetot = Math.Round(retributionetype, 4) * 0.04
                End If

            End If

        End If

        checktype = Trim(LABEL_RETR_MESE.Text)

        ' Monthly mode uses the monthly label directly. For example, "MIN:1500" gives 60 per step,
        ' and with num_scatti 3 the bonus is 180. When the monthly label is blank, the hourly
        ' minimum × hours × 4.333 is used instead.
        If CALC_RETR_ORA.Checked = False Then


            If checktype <> "" Then
                retrmesetot = rendinumero(Replace(LABEL_RETR_MESE.Text, "MIN:", "")) * 0.04
            Else

                retributionetype = (rendinumero(Replace(Label_RETR_ORARIA.Text, "MIN:", "")) * rendinumero(tot_ore.Text) * 4.333)
                retrmesetot = Math.Round(retributionetype, 4) * 0.04
            End If

        End If

        ' An empty num_scatti produces a bonus of 0.
        If num_scatti.Text = "" Then
            retrmesesingolorateo = 0
        Else
            retrmesesingolorateo = retrmesetot * rendinumero(num_scatti.Text)
        End If

        bonus_scatti.Text = Math.Round(retrmesesingolorateo, 2)

    End Function

    ''' <summary>
    ''' Each of the seven day fields recomputes the weekly hours whenever its text changes, so
    ''' tot_ore stays current for the pay conversions.
    ''' </summary>
    Private Sub giorno_settimana_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_1.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_2.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_3.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_4.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_5.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_6.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub

    Private Sub giorno_settimana_7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorno_settimana_7.TextChanged

        aggiorna_ore_lavorate_a_settimana()

    End Sub


End Class
