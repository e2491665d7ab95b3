' Edits a worker's pay amounts, meal and lodging allowances, holiday balances, notice days,
' seniority steps (scatti) and severance fields, checking keystrokes and recomputing derived
' values as fields change. Each numeric box passes typed characters through CHECKDIGITINPUT, and
' most amount boxes call ricalcola_retribuzione on change, some also calling aggiorna_scatti.
' These recalculations are skipped while controlla_importi_orari is 0. Gross and hourly pay update
' each other through tot_ore. controlla_indennita_alloggio checks the meal and lodging allowances
' against the contract level, and verifica_scatti derives and checks the date of the last step.
Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns 1 only when the user declines to correct allowances below the contract values, and 0
    ''' otherwise, including when the level has no contract allowances at all. The contract amounts
    ''' are looked up in livellocontratto at the selected index of livello, positions 8 to 11 for
    ''' breakfast, lunch, dinner and lodging. An allowance counts as too low only when its contract
    ''' value is above zero and the entered value is smaller. For example, contract breakfast 5 and
    ''' entered 3 triggers the prompt, while contract breakfast 0 is never checked.
    ''' </summary>
    Private Function controlla_indennita_alloggio() As Integer
        Dim colaz, pranz, cen, allogg, indennita_contratto_colaz, indennita_contratto_pranzo, indennita_contratto_cena, indennita_contratto_allogg As Object
        Dim agg As String
        Dim risposta As Object
        controlla_indennita_alloggio = 0
        If IsDBNull(COLAZIONE.Text) Then COLAZIONE.Text = 0
        If IsDBNull(pranzo.Text) Then pranzo.Text = 0
        If IsDBNull(CENA.Text) Then CENA.Text = 0
        If IsDBNull(ALLOGGIO.Text) Then ALLOGGIO.Text = 0

        ' Uses livello.SelectedIndex directly as the lookup index, so a level must be selected
        ' before this runs.
        indennita_contratto_colaz = livellocontratto(livello.SelectedIndex, 8)
        indennita_contratto_pranzo = livellocontratto(livello.SelectedIndex, 9)
        indennita_contratto_cena = livellocontratto(livello.SelectedIndex, 10)
        indennita_contratto_allogg = livellocontratto(livello.SelectedIndex, 11)

        colaz = rendinumero(COLAZIONE.Text)
        pranz = rendinumero(pranzo.Text)
        cen = rendinumero(CENA.Text)
        allogg = rendinumero(ALLOGGIO.Text)

        ' The contract values are passed through rendinumero like the field values, so both sides
        ' of each comparison below have been converted the same way.
        indennita_contratto_cena = rendinumero(indennita_contratto_cena)
        indennita_contratto_pranzo = rendinumero(indennita_contratto_pranzo)
        indennita_contratto_colaz = rendinumero(indennita_contratto_colaz)
        indennita_contratto_allogg = rendinumero(indennita_contratto_allogg)
        If indennita_contratto_colaz > 0 Or indennita_contratto_pranzo > 0 Or indennita_contratto_cena > 0 Or indennita_contratto_allogg > 0 Then
            ' Any single low allowance is enough to show the prompt, which lists all four entered
            ' values beside their contract values.
            If (colaz < indennita_contratto_colaz And indennita_contratto_colaz > 0) Or (pranz < indennita_contratto_pranzo And indennita_contratto_pranzo > 0) Or (cen < indennita_contratto_cena And indennita_contratto_cena > 0) Or (allogg < indennita_contratto_allogg And indennita_contratto_allogg > 0) Then
                agg = "I valori impostati per le indennità di vitto e/o alloggio sono differenti (per l'attuale periodo di calcolo) ai valori stabiliti dal contratto collettivo. Sostituire i valori INFERIORI con quelli normativi ? " & vbCr & vbCr
                agg = agg & "colazione : " & colaz & "   valore corretto : " & indennita_contratto_colaz & vbCr
                agg = agg & "pranzo : " & pranz & "   valore corretto : " & indennita_contratto_pranzo & vbCr
                agg = agg & "cena : " & cen & "   valore corretto : " & indennita_contratto_cena & vbCr
                agg = agg & "alloggio : " & allogg & "   valore corretto : " & indennita_contratto_allogg & vbCr
                risposta = MsgBox(agg & vbCr & vbCr & "per correggere gli importi conferma -SI- altrimenti scegli -NO- ", vbYesNo)
                If risposta = vbNo Then
                    controlla_indennita_alloggio = 1
                Else
                    ' Answering Yes overwrites all four fields with the contract values, including
                    ' any that were entered above them. Each assignment raises that field's
                    ' TextChanged handler, which may call ricalcola_retribuzione.
                    COLAZIONE.Text = indennita_contratto_colaz
                    pranzo.Text = indennita_contratto_pranzo
                    CENA.Text = indennita_contratto_cena
                    ALLOGGIO.Text = indennita_contratto_allogg

                    ' The allowance total is rebuilt as the sum of the four corrected fields, for
                    ' example 2 + 6 + 6 + 10 = 24. Setting it raises indennita_TextChanged, which
                    ' recalculates pay and steps.
                    indennita.Text = rendinumero(COLAZIONE.Text) + rendinumero(pranzo.Text) + rendinumero(CENA.Text) + rendinumero(ALLOGGIO.Text)
                    controlla_indennita_alloggio = 0
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' When CHECKDIGITINPUT returns 0 for the typed character, the key is replaced with Chr(9), a
    ''' tab character, so the original character is not inserted. The numeric key handlers below
    ''' repeat this pattern for their own boxes.
    ''' </summary>
    Private Sub ALLOGGIO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ALLOGGIO.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, ALLOGGIO.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates pay on every change to the lodging amount unless controlla_importi_orari is 0.
    ''' The lunch and dinner handlers behave the same way.
    ''' </summary>
    Private Sub ALLOGGIO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ALLOGGIO.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
    End Sub

    Private Sub pranzo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pranzo.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, pranzo.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub pranzo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pranzo.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
    End Sub

    Private Sub CENA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CENA.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, CENA.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub CENA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CENA.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If

        ricalcola_retribuzione()
    End Sub

    Private Sub paga_base_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles paga_base.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, paga_base.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates on every key release with no controlla_importi_orari check, unlike the
    ''' TextChanged handler below. paga_base therefore recalculates even while TextChanged
    ''' recalculation is turned off.
    ''' </summary>
    Private Sub paga_base_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles paga_base.KeyUp
        ricalcola_retribuzione()
    End Sub

    Private Sub paga_base_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles paga_base.LostFocus

        If Button2.Focused = True Then Exit Sub
    End Sub

    ''' <summary>
    ''' A change to base pay recalculates both the pay and the steps. ricalcola_retribuzione runs
    ''' before aggiorna_scatti.
    ''' </summary>
    Private Sub paga_base_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles paga_base.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()
    End Sub

    Private Sub FERIE_GODUTE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FERIE_GODUTE.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, FERIE_GODUTE.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Remaining holidays equal last year's balance plus accrued days minus used days, rounded to 2
    ''' decimals. For example, 3.5 + 12 - 7.25 gives 8.25. The same formula is repeated in the
    ''' handlers for accrued days and last year's balance, so a change to any of the three inputs
    ''' refreshes the result.
    ''' </summary>
    Private Sub FERIE_GODUTE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FERIE_GODUTE.TextChanged
        ferie_residue.Text = Math.Round((rendinumero(ferie_residue_anno_prec.Text) + rendinumero(FERIE_MATURATE.Text)) - rendinumero(FERIE_GODUTE.Text), 2)
    End Sub

    Private Sub FERIE_MATURATE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FERIE_MATURATE.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, FERIE_MATURATE.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub FERIE_MATURATE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FERIE_MATURATE.TextChanged
        ferie_residue.Text = Math.Round((rendinumero(ferie_residue_anno_prec.Text) + rendinumero(FERIE_MATURATE.Text)) - rendinumero(FERIE_GODUTE.Text), 2)

    End Sub

    Private Sub ferie_residue_anno_prec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ferie_residue_anno_prec.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, ferie_residue_anno_prec.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Removes every minus sign only when the first one is found after position 1, so a leading
    ''' minus is kept. For example, "1-5" becomes "15" while "-5" stays as it is. Setting Text here
    ''' raises this handler again, and that second pass finds no dash and only recomputes the
    ''' balance.
    ''' </summary>
    Private Sub ferie_residue_anno_prec_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ferie_residue_anno_prec.TextChanged
        If InStr(1, Me.ferie_residue_anno_prec.Text, "-") > 1 Then
            Me.ferie_residue_anno_prec.Text = Replace(Me.ferie_residue_anno_prec.Text, "-", "")
        End If
        ferie_residue.Text = Math.Round((rendinumero(ferie_residue_anno_prec.Text) + rendinumero(FERIE_MATURATE.Text)) - rendinumero(FERIE_GODUTE.Text), 2)

    End Sub

    Private Sub ferie_residue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ferie_residue.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, ferie_residue.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule for stripping the minus sign as the handler for last year's balance, but
    ''' does not recompute anything else.
    ''' </summary>
    Private Sub ferie_residue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ferie_residue.TextChanged
        If InStr(1, Me.ferie_residue.Text, "-") > 1 Then
            Me.ferie_residue.Text = Replace(Me.ferie_residue.Text, "-", "")
        End If

    End Sub

    Private Sub giorni_preavviso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giorni_preavviso.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, giorni_preavviso.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' When the box is left empty, its text becomes "0". The default is not written when focus has
    ''' moved to Button2.
    ''' </summary>
    Private Sub giorni_preavviso_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles giorni_preavviso.LostFocus
        If Button2.Focused = True Then Exit Sub
        If IsDBNull(giorni_preavviso.Text) = True Or giorni_preavviso.Text = "" Then
            giorni_preavviso.Text = "0"
        End If
    End Sub

    Private Sub indennita_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles indennita.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, indennita.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates pay on each key release in the allowance box with no controlla_importi_orari
    ''' check.
    ''' </summary>
    Private Sub indennita_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles indennita.KeyUp
        ricalcola_retribuzione()
    End Sub

    Private Sub indennita_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles indennita.LostFocus

        If Button2.Focused = True Then Exit Sub
    End Sub

    Private Sub indennita_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles indennita.TextChanged

        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()

    End Sub

    Private Sub num_scatti_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles num_scatti.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, num_scatti.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the steps on every key release, before any validation. The limit on the number of
    ''' steps is enforced only in TextChanged and LostFocus.
    ''' </summary>
    Private Sub num_scatti_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles num_scatti.KeyUp
        aggiorna_scatti()
    End Sub

    ''' <summary>
    ''' If verifica_scatti reports an error, focus is returned to the step count so the user must
    ''' correct it. The check is not run when focus has moved to Button2.
    ''' </summary>
    Private Sub num_scatti_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_scatti.LostFocus

        If Button2.Focused = True Then Exit Sub

        If verifica_scatti() = 1 Then

            num_scatti.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Returns 1 when the step count exceeds 7, or when the derived step date falls after the end
    ''' of employment and the user does not choose to ignore the error. It returns 0 in every other
    ''' case. Later comparisons with the last payslip month or the hire date only show warnings and
    ''' still return 0. The derived date is written into data_ultimo_scatto before it is validated.
    ''' </summary>
    Private Function verifica_scatti() As Integer
        Dim data As Date
        Dim datatext, giorno, mese, anno, risposta As Object
        Dim controllo_data As Integer
        verifica_scatti = 0
        ' Keeps the previous step date so it can be restored if the user chooses to ignore the
        ' end-of-employment error.
        datatext = data_ultimo_scatto.Text
        If rendinumero(num_scatti.Text) > 7 Then
            MsgBox("Errore : sono possibili al massimo 7 scatti!")
            verifica_scatti = 1
        Else


            If rendinumero(num_scatti.Text) > 0 Then
                ' CDate throws when assuntoil does not hold a valid date. This happens only when
                ' there is at least one step.
                data = CDate((Me.assuntoil.Text))
                giorno = DateAndTime.Day(data)
                mese = Month(data)
                anno = Year(data)

                ' Each step adds two years to the hiring year. A hire date after the first of the
                ' month rounds up to the first of the next month. For example, hired 15 Nov 2010
                ' with 3 steps gives day 1, month 12, year 2016. Hired 10 Dec 2010 with 2 steps
                ' gives month 13, which wraps to January of 2015.
                anno = anno + (rendinumero(num_scatti.Text) * 2)
                If giorno > 1 Then
                    giorno = 1
                    mese = mese + 1
                End If
                If mese = 13 Then
                    mese = 1
                    anno = anno + 1
                End If

                ' Pads single-digit months with a leading zero, for example month 3 is written as
                ' "03".
                If mese < 10 Then
                    data_ultimo_scatto.Text = "01/0" & mese & anno
                Else
                    data_ultimo_scatto.Text = "01/" & mese & anno
                End If


            Else
                data_ultimo_scatto.Text = ""
            End If

            ' The end-of-employment check runs only when rendi_data_vuota does not return 1 for
            ' either the step date or the end date.
            If rendi_data_vuota(data_ultimo_scatto.Text) <> 1 And rendi_data_vuota(licenziatoil.Text) <> 1 Then
                controllo_data = Date.Compare(data_ultimo_scatto.Text, licenziatoil.Text)
                If controllo_data > 0 Then
                    MsgBox("Errore : in base alla data di termine rapporto gli scatti non sono validi!")
                    verifica_scatti = 1
                    ' If the user chooses to ignore the error, the result is reset to 0 and the
                    ' step date entered before this call is restored. In either case the later
                    ' checks are skipped.
                    risposta = MsgBox("se vuoi ignorare l'errore conferma -SI- altrimenti scegli -NO- ", vbYesNo)
                    If risposta = vbYes Then
                        verifica_scatti = 0
                        data_ultimo_scatto.Text = datatext
                    End If
                    Exit Function
                End If
            End If
            If rendi_data_vuota(Me.ultimo_mese_calcolato.Text) <> 1 And rendi_data_vuota(data_ultimo_scatto.Text) <> 1 Then
                ' The last payslip month is prefixed with "01/", so the step date is compared with
                ' the first day of that month.
                controllo_data = Date.Compare(data_ultimo_scatto.Text, "01/" & Me.ultimo_mese_calcolato.Text)
                If controllo_data > 0 Then
                    MsgBox("Attenzione : in base alla data dell'ultimo cedolino gli scatti non sono validi!")
                    verifica_scatti = 0
                End If
            Else
                If rendi_data_vuota(data_ultimo_scatto.Text) <> 1 And rendi_data_vuota(data_ultimo_scatto.Text) <> 1 Then
                    controllo_data = Date.Compare(data_ultimo_scatto.Text, assuntoil.Text)
                    If controllo_data > 0 Then
                        MsgBox("Attenzione : non vi sono cedolini registrati gli scatti non sono validi!")
                        verifica_scatti = 0
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Derives the step date with the same rules as verifica_scatti but without the date checks, so
    ''' the two derivations must be changed together. aggiorna_scatti runs first, even for a count
    ''' above 7.
    ''' </summary>
    Private Sub num_scatti_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_scatti.TextChanged
        Dim data As Date
        Dim giorno, mese, anno As Object

        aggiorna_scatti()
        If rendinumero(num_scatti.Text) > 7 Then
            MsgBox("Errore : sono possibili al massimo 7 scatti!")
            ' For more than 7 steps, the message is shown and focus moves to data_ultimo_scatto.
            ' The previous date is left in place.
            data_ultimo_scatto.Focus()
        Else


            If rendinumero(num_scatti.Text) > 0 Then
                data = CDate((Me.assuntoil.Text))
                giorno = DateAndTime.Day(data)
                mese = Month(data)
                anno = Year(data)

                anno = anno + (rendinumero(num_scatti.Text) * 2)
                If giorno > 1 Then
                    giorno = 1
                    mese = mese + 1
                End If
                If mese = 13 Then
                    mese = 1
                    anno = anno + 1
                End If

                If mese < 10 Then
                    data_ultimo_scatto.Text = "01/0" & mese & anno
                Else
                    data_ultimo_scatto.Text = "01/" & mese & anno
                End If


            Else
                data_ultimo_scatto.Text = ""
            End If
        End If
    End Sub

    Private Sub super_minimo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles super_minimo.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, super_minimo.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other KeyUp handlers that recalculate, this one respects the
    ''' controlla_importi_orari check and also recomputes the steps.
    ''' </summary>
    Private Sub super_minimo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles super_minimo.KeyUp
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()

    End Sub

    Private Sub super_minimo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles super_minimo.LostFocus

        If Button2.Focused = True Then Exit Sub

    End Sub

    Private Sub super_minimo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles super_minimo.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()
    End Sub

    Private Sub premio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles premio.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, premio.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub premio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles premio.KeyUp
        ricalcola_retribuzione()
    End Sub

    Private Sub premio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles premio.LostFocus
        If Button2.Focused = True Then Exit Sub
    End Sub

    Private Sub premio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles premio.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()

    End Sub

    Private Sub retribuzione_lorda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles retribuzione_lorda.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, retribuzione_lorda.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Derives the hourly rate as gross pay divided by (tot_ore × 4.333), rounded to 4 decimals.
    ''' For example, 1300 / (40 × 4.333) = 1300 / 173.32 gives 7.5006. When tot_ore is 0, the
    ''' division is skipped and the rate is set to 0.
    ''' </summary>
    Private Sub retribuzione_lorda_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles retribuzione_lorda.KeyUp
        Dim reto
        If Not rendinumero(tot_ore.Text) = 0 Then
            reto = rendinumero(retribuzione_lorda.Text) / (rendinumero(tot_ore.Text) * 4.333)
            retribuzione_oraria.Text = Math.Round(reto, 4)
        Else
            retribuzione_oraria.Text = 0
        End If


    End Sub

    Private Sub retribuzione_lorda_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles retribuzione_lorda.LostFocus
        If Button2.Focused = True Then Exit Sub

    End Sub
    Private Sub retribuzione_oraria_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles retribuzione_oraria.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, retribuzione_oraria.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Performs the inverse of the gross-to-hourly calculation, with no zero check because it only
    ''' multiplies. For example, 7.5 × 40 × 4.333 gives 1299.9. A tot_ore of 0 gives a gross pay of
    ''' 0. Gross and hourly pay are linked only through these KeyUp handlers, so values set in code
    ''' do not update each other.
    ''' </summary>
    Private Sub retribuzione_oraria_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles retribuzione_oraria.KeyUp
        Dim reto
        reto = rendinumero(retribuzione_oraria.Text) * rendinumero(tot_ore.Text) * 4.333
        retribuzione_lorda.Text = Math.Round(reto, 4)
    End Sub

    Private Sub retribuzione_oraria_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles retribuzione_oraria.LostFocus
        If Button2.Focused = True Then Exit Sub
    End Sub

    Private Sub varie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles varie.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, varie.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates pay on each key release in the miscellaneous box with no
    ''' controlla_importi_orari check. The TextChanged handler below also calls aggiorna_scatti.
    ''' </summary>
    Private Sub varie_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles varie.KeyUp
        ricalcola_retribuzione()

    End Sub

    Private Sub varie_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles varie.LostFocus
        If Button2.Focused = True Then Exit Sub
    End Sub

    Private Sub varie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles varie.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ricalcola_retribuzione()
        aggiorna_scatti()


    End Sub

    ''' <summary>
    ''' The severance and revaluation boxes from here on only filter keystrokes. None of them
    ''' triggers a recalculation in this class.
    ''' </summary>
    Private Sub tfr_anticipato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr_anticipato.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr_anticipato.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub tfr_anticipato2000_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr_anticipato2000.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr_anticipato2000.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub tfr2000_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr2000.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr2000.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub tfr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If

    End Sub

    Private Sub tfr_rivalutazione2000_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr_rivalutazione2000.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr_rivalutazione2000.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

    Private Sub tfr_rivalutazione_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfr_rivalutazione.KeyPress
        Dim cancellanumero As Long
        cancellanumero = CHECKDIGITINPUT(e.KeyChar, tfr_rivalutazione.Text)
        If cancellanumero = 0 Then
            cancellanumero = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If
    End Sub

End Class
