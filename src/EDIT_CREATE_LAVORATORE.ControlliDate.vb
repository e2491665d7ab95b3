' Checks the date fields of the worker form when they lose focus, and keeps dependent values in
' step. The data_ultimo_scatto date is checked against the hire date in assuntoil and against
' num_scatti. The document, permit and patron dates are checked for format, and the holiday
' balances are converted between days and hours. Several handlers return early while Button2 has
' focus, and the amount handlers recompute only while controlla_importi_orari is nonzero. Many of
' the other handlers are empty or pass straight to shared recalculation routines.
Imports ADODB

Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when rendi_data_vuota does not return 1 for the field. A zero num_scatti is a hard
    ''' error that puts focus back on the field. A date that fails the hire-date check only raises a
    ''' warning, and the value is kept.
    ''' </summary>
    Private Sub data_ultimo_scatto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles data_ultimo_scatto.LostFocus
        If rendi_data_vuota(data_ultimo_scatto.Text) <> 1 Then
            If rendinumero(num_scatti.Text) = 0 Then
                MsgBox("Errore : la data specificata non è valida: non hai impostato degli scatti!")
                data_ultimo_scatto.Focus()
                Exit Sub
            End If
            If Microsoft.VisualBasic.Left(data_ultimo_scatto.Text, 2) <> "01" And rendi_data_vuota(data_ultimo_scatto.Text) = 1 Then
                MsgBox("Errore : la data specificata non è valida! deve essere indicato il 1° del mese")
                data_ultimo_scatto.Focus()
                Exit Sub
            End If

            ' Both texts are converted to DateTime implicitly, so text that does not parse as a
            ' date raises an exception here rather than showing a message.
            Dim primo_scatto_data_ultimo_scatto As DateTime = assuntoil.Text
            Dim data_ultimo_scatto_in_input As DateTime = data_ultimo_scatto.Text
            Dim primo_scatto_data_ultimo_scatto_gg As Integer = primo_scatto_data_ultimo_scatto.Day
            Dim primo_scatto_data_ultimo_scatto_MM As Integer = primo_scatto_data_ultimo_scatto.Month
            Dim primo_scatto_data_ultimo_scatto_AAAA As Integer = primo_scatto_data_ultimo_scatto.Year

            ' Moves a hire date that is not the 1st forward to the 1st of the next month, wrapping
            ' December into January of the next year. For example, 15/03/2010 becomes 01/04/2010
            ' and 20/12/2010 becomes 01/01/2011. A hire date already on the 1st stays unchanged.
            If primo_scatto_data_ultimo_scatto_gg > 1 Then
                If primo_scatto_data_ultimo_scatto_MM = 12 Then
                    primo_scatto_data_ultimo_scatto_gg = 1
                    primo_scatto_data_ultimo_scatto_MM = 1
                    primo_scatto_data_ultimo_scatto_AAAA = primo_scatto_data_ultimo_scatto_AAAA + 1
                Else
                    primo_scatto_data_ultimo_scatto_gg = 1
                    primo_scatto_data_ultimo_scatto_MM = primo_scatto_data_ultimo_scatto_MM + 1
                End If
            End If


            ' The entered date is moved one month later before it is compared, so its month must
            ' be one less than the month of the rounded hire date. For example, 01/03/2016 becomes
            ' 01/04/2016 and matches a rounded hire date of 01/04/2010.
            data_ultimo_scatto_in_input = DateAdd(DateInterval.Month, 1, data_ultimo_scatto_in_input)
            Dim data_ultimo_scatto_gg As Integer = data_ultimo_scatto_in_input.Day
            Dim data_ultimo_scatto_MM As Integer = data_ultimo_scatto_in_input.Month
            Dim data_ultimo_scatto_AAAA As Integer = data_ultimo_scatto_in_input.Year

            Dim controllo As Integer = 0
            ' The rounded hire day is always 1, so this test fails for any entered date that is
            ' not on the 1st.
            If data_ultimo_scatto_gg <> primo_scatto_data_ultimo_scatto_gg Then
                controllo = 1
            End If
            If data_ultimo_scatto_MM <> primo_scatto_data_ultimo_scatto_MM Then
                controllo = 1
            End If
            ' The year gap must be even and no more than 14. In the example above the gap is 2016
            ' - 2010 = 6, which passes, while a gap of 5 or 16 sets controllo.
            If (data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) Mod 2 <> 0 Or (data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) > 14 Then
                controllo = 1
            End If
            If controllo = 0 Then

                ' Only checked when the day, month and year tests passed. Half the year gap must
                ' equal num_scatti, so a gap of 6 needs num_scatti = 3, and a gap of 6 with
                ' num_scatti = 2 raises the warning.
                If ((data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) / 2) <> rendinumero(num_scatti.Text) Then
                    controllo = 1

                End If

            End If
            If controllo = 1 Then
                MsgBox("attenzione : la data specificata dell'ultimo scatto non è valida rispetto alla data di assunzione! " + vbCrLf + _
                       "Il primo scatto deve essere dopo due anni." + vbCrLf + "Verificare se la data inserita è voluta")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves the field alone when it is empty or when Button2 has focus. Otherwise it rejects text
    ''' that does not parse as a date and puts focus back on the field.
    ''' </summary>
    Private Sub scadenza_documento_lavoratore_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles scadenza_documento_lavoratore.LostFocus
        If Button2.Focused = True Then
            Exit Sub
        End If
        ' This is the text of the date mask with no digits typed. It counts as empty and is not
        ' validated.
        If scadenza_documento_lavoratore.Text = "  /  /" Then
            Exit Sub
        End If
        If IsDate(scadenza_documento_lavoratore.Text) = False Then
            MsgBox("Errore : la data di scadenza documento specificata non è valida!")
            scadenza_documento_lavoratore.Focus()
            Exit Sub
        End If
        If rendi_data_vuota(scadenza_documento_lavoratore.Text) <> 1 Then
            ' Needs the full ten-character form with a four-digit year. A value such as 01/02/25
            ' parses but has only 8 characters, so it is rejected.
            If IsDate(scadenza_documento_lavoratore.Text) = False Or Len(scadenza_documento_lavoratore.Text) < 10 Then
                MsgBox("Errore : la data specificata non è valida!")
                scadenza_documento_lavoratore.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same rules as the document expiry handler, applied to the permit expiry field: skipped while
    ''' Button2 has focus or when the mask is bare, with a parse check and a ten-character length
    ''' check.
    ''' </summary>
    Private Sub scadenza_permesso_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles scadenza_permesso.LostFocus
        If Button2.Focused = True Then
            Exit Sub
        End If
        If scadenza_permesso.Text = "  /  /" Then
            Exit Sub
        End If

        If IsDate(scadenza_permesso.Text) = False Then
            MsgBox("Errore : la data di scadenza permesso specificata non è valida!")
            scadenza_permesso.Focus()
            Exit Sub
        End If
        If rendi_data_vuota(scadenza_permesso.Text) <> 1 Then
            If IsDate(scadenza_permesso.Text) = False Or Len(scadenza_permesso.Text) < 10 Then
                MsgBox("Errore : la data specificata non è valida!")
                scadenza_permesso.Focus()
            End If
        End If


    End Sub

    Private Sub licenziatoil_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles licenziatoil.MaskInputRejected
    End Sub

    ''' <summary>
    ''' The patron date holds only day and month. An empty value, by the rendi_data_vuota test, or
    ''' focus on Button2 skips the check.
    ''' </summary>
    Private Sub patrono_LAVORATORE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles patrono_LAVORATORE.LostFocus
        If Button2.Focused = True Then
            Exit Sub
        End If
        If rendi_data_vuota(patrono_LAVORATORE.Text) = 1 Then
            Exit Sub
        End If
        If IsDate(patrono_LAVORATORE.Text) = False Then
            MsgBox("Errore : la data di festività patrono specificata non è valida!")
            patrono_LAVORATORE.Focus()
            Exit Sub
        End If
        If rendi_data_vuota(patrono_LAVORATORE.Text) <> 1 Then
            ' A fixed year is appended so that a day/month value can be checked with IsDate. 2018
            ' is not a leap year, so 29/02 fails here. The value must also have at least 5
            ' characters, as in GG/MM.
            If IsDate(patrono_LAVORATORE.Text + "/2018") = False Or Len(patrono_LAVORATORE.Text) < 5 Then
                MsgBox("Errore : la data specificata non è valida! deve essere GG/MM")
                patrono_LAVORATORE.Focus()
                Exit Sub
            End If

        Else
            CARICA_LIVELLI()
        End If

    End Sub

    Private Sub patrono_LAVORATORE_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles patrono_LAVORATORE.MaskInputRejected
    End Sub

    ''' <summary>
    ''' Carries no Handles clause. The else branch repeats the hire-date and step-count calculation
    ''' of data_ultimo_scatto_LostFocus, including the one-month shift and the even-year-gap test.
    ''' </summary>
    Private Sub data_ultimo_scatto_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)
        If Button2.Focused = True Then
            Exit Sub
        End If
        If rendi_data_vuota(data_ultimo_scatto.Text) <> 1 Then
            If IsDate(data_ultimo_scatto.Text) = False Or Len(data_ultimo_scatto.Text) < 10 Then
                MsgBox("Errore : la data specificata non è valida!")
                data_ultimo_scatto.Focus()

            End If
        Else
            If rendinumero(num_scatti.Text) = 0 Then
                MsgBox("Errore : la data specificata non è valida: non hai impostato degli scatti!")
                data_ultimo_scatto.Focus()
                Exit Sub
            End If
            If Microsoft.VisualBasic.Left(data_ultimo_scatto.Text, 2) <> "01" And rendi_data_vuota(data_ultimo_scatto.Text) = 1 Then
                MsgBox("Errore : la data specificata non è valida! deve essere indicato il 1° del mese")
                data_ultimo_scatto.Focus()
                Exit Sub
            End If

            Dim primo_scatto_data_ultimo_scatto As DateTime = assuntoil.Text
            Dim data_ultimo_scatto_in_input As DateTime = data_ultimo_scatto.Text
            Dim primo_scatto_data_ultimo_scatto_gg As Integer = primo_scatto_data_ultimo_scatto.Day
            Dim primo_scatto_data_ultimo_scatto_MM As Integer = primo_scatto_data_ultimo_scatto.Month
            Dim primo_scatto_data_ultimo_scatto_AAAA As Integer = primo_scatto_data_ultimo_scatto.Year

            If primo_scatto_data_ultimo_scatto_gg > 1 Then
                If primo_scatto_data_ultimo_scatto_MM = 12 Then
                    primo_scatto_data_ultimo_scatto_gg = 1
                    primo_scatto_data_ultimo_scatto_MM = 1
                    primo_scatto_data_ultimo_scatto_AAAA = primo_scatto_data_ultimo_scatto_AAAA + 1
                Else
                    primo_scatto_data_ultimo_scatto_gg = 1
                    primo_scatto_data_ultimo_scatto_MM = primo_scatto_data_ultimo_scatto_MM + 1
                End If
            End If


            data_ultimo_scatto_in_input = DateAdd(DateInterval.Month, 1, data_ultimo_scatto_in_input)
            Dim data_ultimo_scatto_gg As Integer = data_ultimo_scatto_in_input.Day
            Dim data_ultimo_scatto_MM As Integer = data_ultimo_scatto_in_input.Month
            Dim data_ultimo_scatto_AAAA As Integer = data_ultimo_scatto_in_input.Year

            Dim controllo As Integer = 0
            If data_ultimo_scatto_gg <> primo_scatto_data_ultimo_scatto_gg Then
                controllo = 1
            End If
            If data_ultimo_scatto_MM <> primo_scatto_data_ultimo_scatto_MM Then
                controllo = 1
            End If
            If (data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) Mod 2 <> 0 Or (data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) > 14 Then
                controllo = 1
            End If
            If controllo = 0 Then

                If ((data_ultimo_scatto_AAAA - primo_scatto_data_ultimo_scatto_AAAA) / 2) <> rendinumero(num_scatti.Text) Then
                    controllo = 1

                End If

            End If
            ' Shown on every pass through this branch and followed by a return of focus to the
            ' field.
            MsgBox("attenzione : la data specificata dell'ultimo scatto non è valida rispetto alla data di assunzione! il primo scatto deve essere dopo due anni. verificare se la data inserita è coluta")
            data_ultimo_scatto.Focus()
        End If
    End Sub

    Private Sub assuntoil_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles assuntoil.MaskInputRejected
    End Sub

    ''' <summary>
    ''' These seven day-of-week handlers have no Handles clause. Each one only calls
    ''' aggiorna_ore_lavorate_a_settimana.
    ''' </summary>
    Private Sub giorno_settimana_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub giorno_settimana_7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        aggiorna_ore_lavorate_a_settimana()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub


    Private Sub COMMAND2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub COMMAND1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub natoil_lavoratore_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles natoil_lavoratore.MaskInputRejected
    End Sub

    Private Sub scadenza_documento_lavoratore_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles scadenza_documento_lavoratore.MaskInputRejected
    End Sub

    Private Sub scadenza_permesso_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles scadenza_permesso.MaskInputRejected
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter
    End Sub

    ''' <summary>
    ''' Converts the holiday balances between days and hours using the factor tot_ore / 6. Checked
    ''' means days become hours, and unchecked means hours become days. Example: with tot_ore 40 the
    ''' factor is 6.6667, so 10 days becomes 66.6667 hours and converts back to 10. Without weekly
    ''' hours there is no factor, and the balances are left as they are.
    ''' </summary>
    Private Sub CALC_FERIE_ORA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALC_FERIE_ORA.CheckedChanged
        ' With controlla_importi_orari at 0 nothing is converted, and the check box state changes
        ' without changing the balances.
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If
        ' Stops the hours-to-days branch from dividing by a zero factor.
        If rendinumero(tot_ore.Text) = 0 Then Exit Sub
        If CALC_FERIE_ORA.Checked = False Then


            ' Zero balances are skipped, because a zero stays zero in either direction.
            If rendinumero(ferie_residue_anno_prec.Text) <> 0 Then
                ferie_residue_anno_prec.Text = CStr(rendinumero(ferie_residue_anno_prec.Text) / (rendinumero(tot_ore.Text) / 6))
            End If
            If rendinumero(FERIE_GODUTE.Text) <> 0 Then
                FERIE_GODUTE.Text = CStr(rendinumero(FERIE_GODUTE.Text) / (rendinumero(tot_ore.Text) / 6))
            End If
            If rendinumero(FERIE_MATURATE.Text) <> 0 Then
                FERIE_MATURATE.Text = CStr(rendinumero(FERIE_MATURATE.Text) / (rendinumero(tot_ore.Text) / 6))
            End If

            ' The residual is rebuilt from the converted parts instead of being converted itself:
            ' previous-year residual plus accrued minus taken. For example, 2 + 10 - 5 gives 7.
            ferie_residue.Text = CStr(rendinumero(ferie_residue_anno_prec.Text) + rendinumero(FERIE_MATURATE.Text) - rendinumero(FERIE_GODUTE.Text))
        Else
            If rendinumero(ferie_residue_anno_prec.Text) <> 0 Then
                ferie_residue_anno_prec.Text = CStr(rendinumero(ferie_residue_anno_prec.Text) * (rendinumero(tot_ore.Text) / 6))
            End If
            If rendinumero(FERIE_GODUTE.Text) <> 0 Then
                FERIE_GODUTE.Text = CStr(rendinumero(FERIE_GODUTE.Text) * (rendinumero(tot_ore.Text) / 6))
            End If
            If rendinumero(FERIE_MATURATE.Text) <> 0 Then
                FERIE_MATURATE.Text = CStr(rendinumero(FERIE_MATURATE.Text) * (rendinumero(tot_ore.Text) / 6))
            End If

            ferie_residue.Text = CStr(rendinumero(ferie_residue_anno_prec.Text) + rendinumero(FERIE_MATURATE.Text) - rendinumero(FERIE_GODUTE.Text))
        End If
        ' All four fields are rounded to 4 decimals after the conversion, so switching back and
        ' forth can leave a tiny remainder, for example 66.6667 hours / 6.6667 instead of an exact
        ' 10.
        ferie_residue_anno_prec.Text = CStr(Math.Round(rendinumero(ferie_residue_anno_prec.Text), 4))
        FERIE_GODUTE.Text = CStr(Math.Round(rendinumero(FERIE_GODUTE.Text), 4))
        FERIE_MATURATE.Text = CStr(Math.Round(rendinumero(FERIE_MATURATE.Text), 4))
        ferie_residue.Text = CStr(Math.Round(rendinumero(ferie_residue.Text), 4))
    End Sub

    Private Sub anticipa_tfr_nel_mese_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anticipa_tfr_nel_mese.CheckedChanged
    End Sub

    Private Sub stampa_tfr_cedolino_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stampa_tfr_cedolino.CheckedChanged
    End Sub

    Private Sub anticipa_13a_nel_mese_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anticipa_13a_nel_mese.CheckedChanged
    End Sub

    Private Sub stampa_ferie_cedolino_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stampa_ferie_cedolino.CheckedChanged
    End Sub

    Private Sub non_stampare_foglio_presenze_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles non_stampare_foglio_presenze.CheckedChanged
    End Sub

    Private Sub indirizzo_lavoratore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indirizzo_lavoratore.TextChanged
    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter
    End Sub

    ''' <summary>
    ''' When CHECKDIGITINPUT returns 0, the typed character is replaced with Chr(9), a tab
    ''' character, so the pressed key is not entered as typed.
    ''' </summary>
    Private Sub super_minimo_NON_assorbibile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles super_minimo_NON_assorbibile.KeyPress
        Dim X As Long
        X = CHECKDIGITINPUT(e.KeyChar, super_minimo_NON_assorbibile.Text)
        If X = 0 Then
            X = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If

    End Sub

    ''' <summary>
    ''' Both this handler and TextChanged run ricalcola_retribuzione and then aggiorna_scatti, so a
    ''' single keystroke can trigger the recalculation twice. Both are skipped while
    ''' controlla_importi_orari is 0.
    ''' </summary>
    Private Sub super_minimo_NON_assorbibile_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles super_minimo_NON_assorbibile.KeyUp
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If

        ricalcola_retribuzione()
        aggiorna_scatti()
    End Sub

    Private Sub super_minimo_NON_assorbibile_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles super_minimo_NON_assorbibile.LostFocus
        If Button2.Focused = True Then
            Exit Sub
        End If
    End Sub


    Private Sub super_minimo_NON_assorbibile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles super_minimo_NON_assorbibile.TextChanged
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If

        ricalcola_retribuzione()
        aggiorna_scatti()


    End Sub


    ''' <summary>
    ''' Carries no Handles clause. It runs the same guarded recalculation as the
    ''' super_minimo_NON_assorbibile handlers.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If controlla_importi_orari = 0 Then
            Exit Sub
        End If

        ricalcola_retribuzione()
        aggiorna_scatti()

    End Sub

    ''' <summary>
    ''' Carries no Handles clause, unlike the SelectedIndexChanged handler of the same control. All
    ''' indennita_art34 handlers here pass to aggiorna_indennita_art_34.
    ''' </summary>
    Private Sub indennita_art34_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        aggiorna_indennita_art_34()

    End Sub

    Private Sub indennita_art34_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indennita_art34_4.CheckedChanged
        aggiorna_indennita_art_34()

    End Sub

    Private Sub indennita_art34_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indennita_art34_7.CheckedChanged
        aggiorna_indennita_art_34()

    End Sub

    Private Sub indennita_art34_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indennita_art34_3.SelectedIndexChanged
        aggiorna_indennita_art_34()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub

    Private Sub retribuzione_oraria_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles retribuzione_oraria.TextChanged
    End Sub

    ''' <summary>
    ''' Same key filter as the other amount fields: CHECKDIGITINPUT decides the result, and a
    ''' rejected key becomes Chr(9).
    ''' </summary>
    Private Sub arrotonda_netto_a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles arrotonda_netto_a.KeyPress
        Dim X As Long
        X = CHECKDIGITINPUT(e.KeyChar, arrotonda_netto_a.Text)
        If X = 0 Then
            X = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If

    End Sub


    Private Sub trattenuta_del_quinto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles trattenuta_del_quinto.KeyPress
        Dim X
        X = CHECKDIGITINPUT(e.KeyChar, trattenuta_del_quinto.Text)
        If X = 0 Then
            X = Val(e.KeyChar)
            e.KeyChar = Chr(9)
        End If

    End Sub


    Private Sub trattenuta_del_quinto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trattenuta_del_quinto.TextChanged
    End Sub


    Private Sub info_calcoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles info_calcoli.Click
        ' The field takes a plain percentage number, such as 10 for 10%, not a fraction.
        MsgBox("inserire la percentuale per il cacolo: es 10 per il 10%")
    End Sub
End Class
