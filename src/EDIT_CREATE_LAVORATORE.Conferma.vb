' Confirms or cancels the worker edit form. It checks the required fields, compares the pay with
' the contract minimum for the chosen level, and writes the worker to lavoratore through
' TABSET_edit. Button1 runs controlla_miminmi before salva_campi, so any base pay or superminimum
' that the check changes is the value that gets saved. Pay figures are converted between hourly
' and monthly with tot_ore × 4.333. CALC_RETR_ORA says which unit the worker's fields hold, and
' the "MIN" prefix of Label_RETR_ORARIA says the contract minimum is hourly. crea_edit_l chooses
' between editing the selected tree node's worker and adding a new one, and livellocontratto
' supplies contract values by the selected level's index.
Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hands a fixed web address to ExecuteFile; nothing on the form is read or changed.
        ExecuteFile("https://telematici.agenziaentrate.gov.it/VerificaCF/Scegli.jsp")
    End Sub

    ''' <summary>
    ''' SALVA MODIFICHE: with the required (coloured) fields filled and the pay checked against the
    ''' level's minimum, writes the worker into lavoratore with the columns the Load reads, a new row
    ''' for the selected employer or the selected worker's own row; then shows him in the tree and
    ''' on the pages and closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The fields are checked in this order, and focus goes to the first empty one. A masked
        ' date field is never blank after Trim because its literals remain, so the second test
        ' uses rendi_data_vuota = 1 to detect an empty date.
        For Each campo As Control In {cognome_lavoratore, nome_lavoratore, codfisc_lavoratore, natoil_lavoratore, natoa_lavoratore, stato_lavoratore, contratto, livello, assuntoil}
            If Trim(campo.Text) = "" Or (TypeOf campo Is MaskedTextBox AndAlso rendi_data_vuota(campo.Text) = 1) Then
                MsgBox("Attenzione : i campi colorati sono obbligatori")
                campo.Focus()
                Exit Sub
            End If
        Next
        ' Must run before salva_campi: if the user accepts the proposed minimum, paga_base and
        ' super_minimo are rewritten on the form and those new values are what get stored. Its
        ' return value is not used.
        controlla_miminmi()
        Dim nodo As TreeNode = obridex.TreeView1.SelectedNode
        ' In edit mode (crea_edit_l = 1) the selected node's ToolTipText holds the worker's l_id.
        ' Otherwise the query is opened with key 0 and a new row is added right after.
        apri_con_parametri(TABSET_edit, "SELECT * FROM lavoratore where l_id= ?", If(crea_edit_l = 1, Val(nodo.ToolTipText), 0))
        If crea_edit_l <> 1 Then
            TABSET_edit.AddNew()
            ' A level-2 node is a worker, so his parent node's ToolTipText gives the employer id.
            ' Any other selected node is taken as the employer itself.
            TABSET_edit!dl_id = Val(If(nodo.Level = 2, nodo.Parent, nodo).ToolTipText)
        End If
        ' The phone columns are written again below with padded values, so the padded text is what
        ' gets stored.
        salva_campi(TABSET_edit, Me, campi_lavoratore)
        TABSET_edit!tel_casa = RIEMPI_NUMERO_TELEFONO(tel_casa_lavoratore.Text)
        TABSET_edit!tel_uff = RIEMPI_NUMERO_TELEFONO(tel_uff_lavoratore.Text)
        TABSET_edit!tel_cell = RIEMPI_NUMERO_TELEFONO(tel_cell_lavoratore.Text)
        TABSET_edit!FAX = RIEMPI_NUMERO_TELEFONO(fax_lavoratore.Text)
        TABSET_edit!tel_casa_lavoro = RIEMPI_NUMERO_TELEFONO(TEL_CASA_LAVORATORE2.Text)
        TABSET_edit!tel_cell_lavoro = RIEMPI_NUMERO_TELEFONO(TEL_CELL_LAVORATORE2.Text)
        TABSET_edit!fax_lavoro = RIEMPI_NUMERO_TELEFONO(FAX_LAVORATORE2.Text)
        ' The lists show "comune (PR) -->codice"; the blank item means none.
        TABSET_edit!istat = If(InStr(codice_istat_LAVORATORE.Text, "-->") > 0, Mid(codice_istat_LAVORATORE.Text, InStr(codice_istat_LAVORATORE.Text, "-->") + 3), DBNull.Value)
        TABSET_edit!asl = If(InStr(codice_asl_LAVORATORE.Text, "-->") > 0, Mid(codice_asl_LAVORATORE.Text, InStr(codice_asl_LAVORATORE.Text, "-->") + 3), DBNull.Value)
        ' Columns 1 and 2 of livellocontratto hold the contract and level codes for the row
        ' matching the list index.
        TABSET_edit!cod_contratto = livellocontratto(livello.SelectedIndex, 1)
        TABSET_edit!cod_LIVELLO = livellocontratto(livello.SelectedIndex, 2)
        ' The last calculated month is shown as mm/yyyy and kept as its first day.
        TABSET_edit!ultimo_mese_calcolato = If(rendi_data_vuota(ultimo_mese_calcolato.Text) = 1, DBNull.Value, CDate("01/" & ultimo_mese_calcolato.Text))
        TABSET_edit.Update()
        ' The key is read after Update and before Close, since the recordset is closed on the next
        ' line and the tree reload needs the key.
        Dim l_id As Object = TABSET_edit!l_id
        TABSET_edit.Close()
        ' A new worker gets his archive folders, where his letters and payslips go.
        crea_struttura_archivio()
        ' Level 2 is the tree depth of worker nodes, the same depth tested when the employer id
        ' was read.
        ricarica_albero_e_seleziona(2, l_id)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closes without touching the database. Because controlla_miminmi exits when this button has
    ''' focus, leaving a pay field by clicking it raises no minimum-pay prompt.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sums the pay components in the unit CALC_RETR_ORA indicates and derives the other unit.
    ''' Hourly example: 10 with tot_ore 40 gives a gross of 10 × 40 × 4.333 = 1733.2. Monthly
    ''' example: 1733.2 with tot_ore 40 gives an hourly rate of 1733.2 / 173.32 = 10.
    ''' </summary>
    Private Sub ricalcola_retribuzione()

        Dim Dim_retribuzione As Double = rendinumero(paga_base.Text)

        Dim_retribuzione = Dim_retribuzione + rendinumero(super_minimo.Text)
        Dim_retribuzione = Dim_retribuzione + rendinumero(premio.Text)
        Dim_retribuzione = Dim_retribuzione + rendinumero(varie.Text)
        Dim_retribuzione = Dim_retribuzione + rendinumero(super_minimo_NON_assorbibile.Text)
        Dim_retribuzione = Dim_retribuzione + rendinumero(indennità_art34.Text)

        ' Meal and lodging amounts are totalled only into indennita; they are not part of either
        ' pay figure.
        indennita.Text = rendinumero(COLAZIONE.Text) + rendinumero(pranzo.Text) + rendinumero(CENA.Text) + rendinumero(ALLOGGIO.Text)
        If CALC_RETR_ORA.Checked Then
            retribuzione_oraria.Text = Dim_retribuzione
            retribuzione_lorda.Text = Math.Round((Dim_retribuzione * rendinumero(tot_ore.Text)) * 4.333, 2)
        Else
            ' A nonzero tot_ore is taken as True. With zero hours the gross is left as it was and
            ' the hourly rate shows "0".
            If rendinumero(tot_ore.Text) Then
                retribuzione_lorda.Text = Dim_retribuzione
                retribuzione_oraria.Text = Math.Round((Dim_retribuzione / (tot_ore.Text * 4.333)), 2)
            Else
                retribuzione_oraria.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares the worker's base pay, brought into the unit of the contract minimum, with that
    ''' minimum. If it is lower, the user is offered an update of the base pay and the option to
    ''' absorb the increase out of the absorbable superminimum.
    ''' </summary>
    Private Function controlla_miminmi() As Integer
        Dim Calccontrollaminimi As Integer = 0
        If Button2.Focused Then Exit Function

        Dim var_pagabase_CCNL As Object
        Dim var_pagabase_anag As Object
        Dim var_paga_oraria_base As Object
        Dim var_superminimo_assorbibile As Single
        Dim var_risposta As Object
        Dim var_Importo As Object
        Dim var_retr_oraria_proposta As Double
        Dim Dim_retribuzione As Object

        var_pagabase_anag = rendinumero(paga_base.Text)


        Calccontrollaminimi = 0
        var_paga_oraria_base = 0
        ' The branches below divide and multiply super_minimo.Text directly, so an empty field is
        ' first set to "0".
        If super_minimo.Text = "" Then super_minimo.Text = "0"
        ' A "MIN" label means the contract minimum is hourly; the figure is the label text after
        ' its first five characters. In monthly mode the base pay is brought to hourly, for
        ' example 1733.2 / (40 × 4.333) = 10. var_Importo = 1 records this hourly comparison for
        ' the update branches.
        If Microsoft.VisualBasic.Left(Label_RETR_ORARIA.Text, 3) = "MIN" Then
            var_pagabase_CCNL = rendinumero(Microsoft.VisualBasic.Right(Label_RETR_ORARIA.Text, Len(Label_RETR_ORARIA.Text) - 5))
            If CALC_RETR_ORA.Checked = False Then
                If tot_ore.Text <> 0 Then
                    var_paga_oraria_base = Math.Round(paga_base.Text / (tot_ore.Text * 4.333), 4)
                    var_superminimo_assorbibile = Math.Round(super_minimo.Text / (tot_ore.Text * 4.333), 4)
                End If
            Else
                var_paga_oraria_base = rendinumero(paga_base.Text)
                var_superminimo_assorbibile = rendinumero(super_minimo.Text)
            End If
            var_Importo = 1
        Else
            ' The contract minimum is monthly here, so base pay entered hourly is multiplied up to
            ' a monthly figure. When tot_ore is 0 in a converting case, var_paga_oraria_base stays
            ' 0 and is below any positive minimum.
            var_Importo = 0

            var_pagabase_CCNL = rendinumero(Microsoft.VisualBasic.Right(LABEL_RETR_MESE.Text, Len(LABEL_RETR_MESE.Text) - 5))
            If CALC_RETR_ORA.Checked Then
                If tot_ore.Text <> 0 Then
                    var_paga_oraria_base = Math.Round(paga_base.Text * (tot_ore.Text * 4.333), 4)
                    var_superminimo_assorbibile = Math.Round(super_minimo.Text * (tot_ore.Text * 4.333), 4)
                End If
            Else
                var_paga_oraria_base = rendinumero(paga_base.Text)
                var_superminimo_assorbibile = rendinumero(super_minimo.Text)
            End If

        End If
        If var_paga_oraria_base < var_pagabase_CCNL Then
            ' The first prompt mentions the superminimum only when one exists. Without one,
            ' var_superminimo_assorbibile is 0, so the absorb question is skipped.
            If rendinumero(super_minimo.Text) > 0 Then
                var_superminimo_assorbibile = rendinumero(super_minimo.Text)
                var_risposta = MsgBox("Attenzione : retribuzione inferiore ai valori minimi contrattuali!" & vbNewLine & vbNewLine & "minimo a PAGA BASE CCNL: " & var_pagabase_CCNL & vbNewLine & "valore minimo PAGA BASE in anagrafica : " & var_paga_oraria_base & vbNewLine & vbNewLine & "superminimo assorbibile in anagrafica: " & var_superminimo_assorbibile & vbNewLine & vbNewLine & vbNewLine & "VUOI AGGIORNARE LA PAGA BASE ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1)
            Else
                var_risposta = MsgBox("Attenzione : retribuzione inferiore ai valori minimi contrattuali!" & vbNewLine & vbNewLine & "minimo a PAGA BASE CCNL: " & var_pagabase_CCNL & vbNewLine & "valore minimo PAGA BASE in anagrafica : " & var_paga_oraria_base & vbNewLine & vbNewLine & "VUOI AGGIORNARE LA PAGA BASE ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1)
                var_superminimo_assorbibile = 0
            End If


            If var_risposta = vbYes Then
                If var_superminimo_assorbibile > 0 Then
                    var_risposta = MsgBox("Attenzione : " & vbNewLine & "esiste un valore a superminimo assorbibile:in anagrafica: " & var_superminimo_assorbibile & vbNewLine & vbNewLine & vbNewLine & "VUOI ASSORBIRE L'AUMENTO PER I VALORI MAX POSSIBILI ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1)
                    If var_risposta = vbYes Then
                    Else
                        ' Answering No leaves the superminimum as it is and only raises the base
                        ' pay.
                        var_superminimo_assorbibile = 0
                    End If
                End If
                Dim Paga_base_eventualmenet_proporzionata As Double

                If CALC_RETR_ORA.Checked Then
                    If var_Importo = 1 Then
                        ' Hourly fields against an hourly minimum: the shortfall is taken straight
                        ' off the superminimum, floored at 0. For example, a minimum of 9, a base
                        ' of 8 and a superminimum of 3 give a new superminimum of 2 and a new base
                        ' of 9.
                        Paga_base_eventualmenet_proporzionata = rendinumero(var_pagabase_CCNL) - rendinumero(paga_base.Text)  ' differenza con quanto impostato in anagrafica
                        If var_superminimo_assorbibile > 0 Then
                            Paga_base_eventualmenet_proporzionata = rendinumero(var_pagabase_CCNL) - rendinumero(paga_base.Text)  ' differenza con quanto impostato in anagrafica
                            var_superminimo_assorbibile = var_superminimo_assorbibile - Paga_base_eventualmenet_proporzionata
                            If var_superminimo_assorbibile < 0 Then var_superminimo_assorbibile = 0
                            super_minimo.Text = var_superminimo_assorbibile
                        End If
                        paga_base.Text = rendinumero(var_pagabase_CCNL)  ' non dovrebbe essre piu maggiore dell'errore precedentemente corretto
                        var_retr_oraria_proposta = rendinumero(var_pagabase_CCNL)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo_NON_assorbibile.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(premio.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(varie.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(indennità_art34.Text)
                        retribuzione_oraria.Text = var_retr_oraria_proposta
                        retribuzione_lorda.Text = Math.Round((var_retr_oraria_proposta * tot_ore.Text) * 4.333, 4)


                        paga_base.Text = var_pagabase_CCNL

                    Else
                        ' Hourly fields against a monthly minimum: the new hourly base is the
                        ' minimum divided by monthly hours, for example 1800 / 173.32 = 10.3854.
                        If tot_ore.Text <> 0 Then paga_base.Text = Math.Round((rendinumero(var_pagabase_CCNL) / (tot_ore.Text * 4.333)), 4)
                        If var_superminimo_assorbibile > 0 Then
                            ' The monthly shortfall against the old base, brought back to the hour.
                            Paga_base_eventualmenet_proporzionata = (rendinumero(var_pagabase_CCNL) - var_paga_oraria_base) / (tot_ore.Text * 4.333)  ' differenza con quanto impostato in anagrafica
                            var_superminimo_assorbibile = var_superminimo_assorbibile - Paga_base_eventualmenet_proporzionata
                            If var_superminimo_assorbibile < 0 Then var_superminimo_assorbibile = 0
                            super_minimo.Text = var_superminimo_assorbibile
                        End If
                        var_retr_oraria_proposta = Math.Round(rendinumero(paga_base.Text), 4)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(premio.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(varie.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo_NON_assorbibile.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(indennità_art34.Text)
                        Dim_retribuzione = (COLAZIONE.Text + pranzo.Text + CENA.Text + ALLOGGIO.Text)
                        retribuzione_oraria.Text = var_retr_oraria_proposta
                        retribuzione_lorda.Text = Math.Round((var_retr_oraria_proposta * tot_ore.Text) * 4.333, 4)
                    End If
                Else
                    If var_Importo = 1 Then
                        ' Monthly fields against an hourly minimum: the base becomes the minimum
                        ' times monthly hours (10 × 40 × 4.333 = 1733.2). The hourly shortfall is
                        ' scaled up the same way before it is subtracted, so a shortfall of 0.5
                        ' removes 86.66 from the superminimum.
                        paga_base.Text = rendinumero(var_pagabase_CCNL) * (tot_ore.Text * 4.333)   ' paga_base mensile
                        If var_superminimo_assorbibile > 0 Then
                            Paga_base_eventualmenet_proporzionata = rendinumero(var_pagabase_CCNL) - var_paga_oraria_base  ' differenza con quanto impostato in anagrafica
                            var_superminimo_assorbibile = var_superminimo_assorbibile - Paga_base_eventualmenet_proporzionata * (tot_ore.Text * 4.333)
                            If var_superminimo_assorbibile < 0 Then var_superminimo_assorbibile = 0
                            super_minimo.Text = var_superminimo_assorbibile
                        End If
                        var_retr_oraria_proposta = rendinumero(paga_base.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(premio.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(varie.Text)

                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo_NON_assorbibile.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(indennità_art34.Text)
                        Dim_retribuzione = rendinumero(COLAZIONE.Text) + rendinumero(pranzo.Text) + rendinumero(CENA.Text) + rendinumero(ALLOGGIO.Text)
                        retribuzione_lorda.Text = var_retr_oraria_proposta
                        If tot_ore.Text <> 0 Then
                            retribuzione_oraria.Text = Math.Round((var_retr_oraria_proposta / (tot_ore.Text * 4.333)), 4)

                        End If

                    Else
                        ' Monthly fields against a monthly minimum: the monthly shortfall is
                        ' subtracted directly from the superminimum, which cannot drop below 0.
                        ' The base is then set to the minimum.
                        Paga_base_eventualmenet_proporzionata = rendinumero(var_pagabase_CCNL) - rendinumero(paga_base.Text)  ' differenza con quanto impostato in anagrafica
                        If var_superminimo_assorbibile > 0 Then
                            Paga_base_eventualmenet_proporzionata = rendinumero(var_pagabase_CCNL) - rendinumero(paga_base.Text)  ' differenza con quanto impostato in anagrafica
                            var_superminimo_assorbibile = var_superminimo_assorbibile - Paga_base_eventualmenet_proporzionata
                            If var_superminimo_assorbibile < 0 Then var_superminimo_assorbibile = 0
                            super_minimo.Text = var_superminimo_assorbibile
                        End If

                        paga_base.Text = rendinumero(var_pagabase_CCNL)  ' non dovrebbe essre piu maggiore dell'errore precedentemente corretto
                        var_retr_oraria_proposta = rendinumero(var_pagabase_CCNL)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(premio.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(varie.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(super_minimo_NON_assorbibile.Text)
                        var_retr_oraria_proposta = var_retr_oraria_proposta + rendinumero(indennità_art34.Text)
                        Dim_retribuzione = rendinumero(COLAZIONE.Text) + rendinumero(pranzo.Text) + rendinumero(CENA.Text) + rendinumero(ALLOGGIO.Text)
                        retribuzione_lorda.Text = var_retr_oraria_proposta

                        If tot_ore.Text <> 0 Then retribuzione_oraria.Text = Math.Round((var_retr_oraria_proposta / (tot_ore.Text * 4.333)), 4)

                    End If
                End If
            End If
            ' This rounding to three decimals runs whenever the pay was below the minimum, whether
            ' or not the user accepted the update.
            super_minimo.Text = Math.Round(rendinumero(super_minimo.Text), 3)
            paga_base.Text = Math.Round(rendinumero(paga_base.Text), 3)
            ' Seniority steps are recalculated from the new figures unless the checkbox forbids
            ' it.
            If NON_autorizza_rivaluta_scatti.Checked = False Then aggiorna_scatti()
        End If
    End Function

    ''' <summary>
    ''' Appends one space for each value from the current length up to 14, padding the text to 15
    ''' characters. Empty text becomes 15 spaces, and text of 15 or more characters is returned
    ''' unchanged.
    ''' </summary>
    Private Function RIEMPI_NUMERO_TELEFONO(ByVal TESTO As String) As String
        Dim INDICE As Integer
        For INDICE = Len(TESTO) To 14
            TESTO = TESTO & " "
        Next
        Return TESTO
    End Function

    ''' <summary>
    ''' Builds the contract allowance for the selected level and compares it with the amount shown.
    ''' If the contract amount is higher, the user can replace the shown amount with the contract
    ''' figure in the field's own unit. It returns 0 on every path.
    ''' </summary>
    Private Function controlla_indennità_art_34() As Object
        Dim TOT_indennità As Object
        Dim indennità_esposta As Single
        Dim INDENNITA_TRASFERTA As Single
        Dim INDENNITA_TRASFERTA_OR As Single
        TOT_indennità = 0

        indennità_esposta = rendinumero(indennità_art34.Text)
        ' With no level chosen (index -1) the contract value stays 0. A prompt can then appear only
        ' if the shown amount is negative.
        If Me.livello.SelectedIndex >= 0 Then
            INDENNITA_TRASFERTA = 0
            ' Column 12 is a rate multiplied by the number in indennita_art34_3. Columns 13 and 14
            ' are fixed amounts added only when their checkboxes are ticked.
            If livellocontratto(livello.SelectedIndex, 12) > 0 And indennita_art34_3.Text <> 0 Then
                INDENNITA_TRASFERTA = INDENNITA_TRASFERTA + (livellocontratto(livello.SelectedIndex, 12) * rendinumero(indennita_art34_3.Text))
            End If
            If livellocontratto(livello.SelectedIndex, 13) > 0 And indennita_art34_4.Checked = True Then INDENNITA_TRASFERTA = INDENNITA_TRASFERTA + livellocontratto(livello.SelectedIndex, 13)
            If livellocontratto(livello.SelectedIndex, 14) > 0 And indennita_art34_7.Checked = True Then INDENNITA_TRASFERTA = INDENNITA_TRASFERTA + livellocontratto(livello.SelectedIndex, 14)
        End If

        ' INDENNITA_TRASFERTA keeps the contract amount in the contract's unit for the comparison.
        ' INDENNITA_TRASFERTA_OR holds it in the field's unit for the replacement.
        INDENNITA_TRASFERTA_OR = INDENNITA_TRASFERTA
        If Microsoft.VisualBasic.Left(Label_RETR_ORARIA.Text, 3) = "MIN" Then
            'l'importo da controllare e a forfait
            If CALC_RETR_ORA.Checked = False Then
                'converto dal forfait a orario  
                If tot_ore.Text <> 0 Then
                    ' Contract amount is hourly but fields are monthly. The shown amount is
                    ' converted to hourly for the comparison, and the contract amount to monthly
                    ' for the replacement. For example, with tot_ore 40, a shown 80 becomes 80 /
                    ' 173.32 = 0.4616, which is below a contract 0.5, and the field would become
                    ' 0.5 × 173.32 = 86.66.
                    indennità_esposta = Math.Round(indennità_esposta / (tot_ore.Text * 4.333), 4)
                    INDENNITA_TRASFERTA_OR = Math.Round(INDENNITA_TRASFERTA * (tot_ore.Text * 4.333), 4)
                End If
            End If
        Else
            'l'importo da controllare e ORARIO  
            If CALC_RETR_ORA.Checked = True Then
                If tot_ore.Text <> 0 Then
                    ' The opposite case: the contract amount is monthly and the fields are hourly,
                    ' so the two conversions swap direction.
                    indennità_esposta = Math.Round(indennità_esposta * (tot_ore.Text * 4.333), 4)
                    INDENNITA_TRASFERTA_OR = Math.Round(INDENNITA_TRASFERTA / (tot_ore.Text * 4.333), 4)
                End If

            End If
        End If
        If rendinumero(INDENNITA_TRASFERTA) > rendinumero(indennità_esposta) Then
            Dim var_risposta As Object
            Dim MESSAGGIO As String
            MESSAGGIO = "I valori impostati per le indennità art. 34 sono differenti (per l'attuale periodo di calcolo) ai valori stabiliti dal contratto collettivo. Sostituire i valori INFERIORI con quelli normativi ? " & vbCr & vbCr
            MESSAGGIO = MESSAGGIO & "indennià attuale : " & indennità_esposta & "   valore corretto : " & INDENNITA_TRASFERTA & vbCr
            var_risposta = MsgBox(MESSAGGIO & vbCr & vbCr & "per correggere gli importi conferma -SI- altrimenti scegli -NO- ", MsgBoxStyle.YesNo)
            ' Only No keeps the shown amount; any other answer writes the contract figure into the
            ' field.
            If var_risposta = vbNo Then
            Else
                indennità_art34.Text = INDENNITA_TRASFERTA_OR
            End If
        End If
        Return TOT_indennità
    End Function
End Class
