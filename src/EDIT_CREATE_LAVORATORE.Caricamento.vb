' Loads the worker form. It fills the municipality (ISTAT), ASL and contract drop-downs from
' lookup tables. When crea_edit_l is 1 and the node selected in obridex.TreeView1 is at level 2,
' it reads the lavoratore row whose l_id is in that node's ToolTipText, copies its columns into
' the controls and turns stored codes back into list text through a second recordset. Otherwise it
' copies the employer's address and phones from obridex into the workplace fields. On either path
' it then pairs pay mode with holiday mode, runs the two recalculation calls, sizes and centres
' the window, and enables the amount fields only when a contract and a level are set.
Imports ADODB
Partial Public Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each query on the shared tab_contratto is closed before the next Open on it, so the order of
    ''' the blocks below matters. A new query placed between an Open and its Close must use another
    ''' recordset.
    ''' </summary>
    Private Sub EDIT_CREATE_LAVORATORE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        ' Held at 0 while the controls are being filled and the recalculations run. It is set to 1
        ' only at the end of this method, so anything that reads it during loading sees 0.
        controlla_importi_orari = 0

        Dim i, SQL
        ' This second recordset is needed because the lookups for ISTAT, ASL, contract and level
        ' run while tab_contratto is still open on the worker row. It uses the same connection,
        ' conn_, with a dynamic cursor.
        Dim RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare As New ADODB.Recordset

        RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.CursorType = ADODB.CursorTypeEnum.adOpenDynamic
        RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.ActiveConnection = conn_

        ' Default sex for a new record. In edit mode it is set again from the row, and a null
        ' SESSO column later clears it to blank.
        sesso_lavoratore.Text = "M"

        ' Fallback weekly-hours limit. It stays 1000 unless the worker's contract is found further
        ' down and its ORE_MAX_SETT value replaces it.
        max_sett = 1000

        ' The list starts with a single blank entry so the user can pick no municipality. Each
        ' other entry has the form "comune (provincia) -->codice", and the edit lookup below
        ' builds the same text so it matches an item.
        codice_istat_LAVORATORE.Items.Clear()
        tab_contratto.Open("SELECT * FROM COD_comuni_istat order by comune")
        codice_istat_LAVORATORE.Items.Add(" ")
        i = 0

        Do While Not tab_contratto.EOF

            codice_istat_LAVORATORE.Items.Add(tab_contratto.Fields("comune").Value & " (" & tab_contratto.Fields("provincia").Value & ") -->" & tab_contratto.Fields("codice_istat").Value)

            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()

        ' Same pattern for ASL codes, with the blank entry first and entries in the form "comune
        ' (provincia) -->codice_ASL", ordered by municipality.
        codice_asl_LAVORATORE.Items.Clear()
        codice_asl_LAVORATORE.Items.Add(" ")
        tab_contratto.Open("SELECT * FROM COD_ASL order by comune")
        i = 0

        Do While Not tab_contratto.EOF

            codice_asl_LAVORATORE.Items.Add(tab_contratto.Fields("comune").Value & " (" & tab_contratto.Fields("provincia").Value & ") -->" & tab_contratto.Fields("codice_ASL").Value)

            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()


        ' The patron-saint field starts from the employer's value in obridex. In edit mode, a
        ' non-null PATRONO column in the worker row replaces it.
        patrono_LAVORATORE.Text = obridex.datore_patrono.Text
        ' All seven weekday hour fields start at 0, so tot_ore and the pay calculations never read
        ' empty text on a new record.
        giorno_settimana_1.Text = "0"
        giorno_settimana_2.Text = "0"
        giorno_settimana_3.Text = "0"
        giorno_settimana_4.Text = "0"
        giorno_settimana_5.Text = "0"
        giorno_settimana_6.Text = "0"
        giorno_settimana_7.Text = "0"
        ' Only cleared here. No level items are loaded in this method, and in edit mode only
        ' livello.Text is set from the lookup.
        livello.Items.Clear()

        ' Contract names are appended unordered and with no blank entry, and the list is not
        ' cleared first on this path.
        SQL = "SELECT * FROM COD_CONTRATTI"

        tab_contratto.Open(SQL)
        i = 0

        Do While Not tab_contratto.EOF

            contratto.Items.Add(tab_contratto.Fields("CONTRATTO").Value)

            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()

        ' In edit mode the contract list is cleared and loaded again from the same table, so it
        ' holds each contract once.
        If crea_edit_l = 1 Then

            contratto.Items.Clear()
            livello.Items.Clear()

            SQL = "SELECT * FROM cod_contratti"
            tab_contratto.Open(SQL)

            Do While Not tab_contratto.EOF

                contratto.Items.Add(tab_contratto.Fields("contratto").Value)

                tab_contratto.MoveNext()
            Loop
            tab_contratto.Close()

            'EDIT
            If obridex.TreeView1.SelectedNode.Level = 2 Then

                ' The worker id comes from the selected node's ToolTipText through Val, so
                ' non-numeric text becomes 0. The record loads only at tree level 2. At any other
                ' level in edit mode the form keeps its defaults, and the employer-address copy in
                ' the Else branch does not run either.
                SQL = "SELECT * FROM lavoratore where l_id= " & Val(obridex.TreeView1.SelectedNode.ToolTipText)
                tab_contratto.Open(SQL)

                ' Every field is reset before the row is read, so a null column leaves a blank or
                ' the blank pattern text ("__/__/____" for dates, "    /          " for phones)
                ' rather than a value left over from an earlier load.
                cognome_lavoratore.Text = ""
                nome_lavoratore.Text = ""
                indirizzo_lavoratore.Text = ""
                citta_lavoratore.Text = ""
                provincia_lavoratore.Text = ""
                cap_lavoratore.Text = ""
                stato_lavoratore.Text = ""
                tel_casa_lavoratore.Text = "    /          "
                tel_uff_lavoratore.Text = "    /          "
                tel_cell_lavoratore.Text = "    /          "
                email_lavoratore.Text = "  "
                fax_lavoratore.Text = ""
                natoil_lavoratore.Text = "__/__/____"
                natoa_lavoratore.Text = ""
                nato_provincia_lavoratore.Text = ""
                nato_stato_lavoratore.Text = ""
                codfisc_lavoratore.Text = ""
                ' Resets the patron to the employer's value again, in case the row's PATRONO
                ' column is null.
                patrono_LAVORATORE.Text = obridex.datore_patrono.Text
                sesso_lavoratore.Text = "M"
                cognome_nubile_LAVORATORE.Text = ""
                professione_lavoratore.Text = ""
                tipo_documento_lavoratore.Text = ""
                rilasciato_documento_lavoratore.Text = ""
                numero_documento_lavoratore.Text = ""
                scadenza_documento_lavoratore.Text = "__/__/____"
                rilasciato_permesso.Text = ""
                numero_permesso.Text = ""
                scadenza_permesso.Text = "__/__/____"

                ' The workplace address is prefilled from obridex's worker address, civic number
                ' and letter, joined by single spaces. For example, street text, number 5 and
                ' letter B give "street 5 B". Any later non-null indirizzo_lavoro column replaces
                ' it.
                indirizzo_LAVORATORE2.Text = obridex.indirizzo_lavoratore.Text & " " & obridex.NUM_CIV_LAVORATORE.Text & " " & obridex.NUM_CIV_lettera_LAVORATORE.Text

                indirizzo_lavoratore_DOMICILIO.Text = ""
                citta_lavoratore_DOMICILIO.Text = ""
                provincia_lavoratore_DOMICILIO.Text = ""
                cap_lavoratore_DOMICILIO.Text = ""
                NUM_CIV_LAVORATORE_DOMICILIO.Text = ""
                NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text = ""

                ' Cuts the joined text to its first 100 characters. A 120-character result keeps
                ' characters 1 to 100.
                If Len(indirizzo_LAVORATORE2.Text) > 100 Then

                    indirizzo_LAVORATORE2.Text = Strings.Left(indirizzo_LAVORATORE2.Text, 100)

                End If

                citta_LAVORATORE2.Text = obridex.citta_lavoratore.Text
                provincia_LAVORATORE2.Text = obridex.provincia_lavoratore.Text
                cap_LAVORATORE2.Text = obridex.cap_lavoratore.Text
                TEL_CASA_LAVORATORE2.Text = obridex.tel_casa_lavoratore.Text
                TEL_CELL_LAVORATORE2.Text = obridex.tel_cell_lavoratore.Text
                FAX_LAVORATORE2.Text = obridex.fax_lavoratore.Text

                ' These three boxes default to checked. The row can only clear them, when its
                ' column is False.
                assicurato_inps.Checked = True
                emersione.Checked = True
                pensione.Checked = True
                codice_INPS.Text = ""
                NUM_CIV_LAVORATORE.Text = ""
                NUM_CIV_lettera_LAVORATORE.Text = ""

                ' Each column is copied only when it is not DBNull, so a null keeps the reset
                ' value set above. The same rule holds for the address, phone, birth, document and
                ' permit columns that follow.
                If Not IsDBNull(tab_contratto.Fields("COGNOME").Value) Then cognome_lavoratore.Text = tab_contratto.Fields("COGNOME").Value
                If Not IsDBNull(tab_contratto.Fields("NOME").Value) Then nome_lavoratore.Text = tab_contratto.Fields("NOME").Value
                If Not IsDBNull(tab_contratto.Fields("indirizzo").Value) Then indirizzo_lavoratore.Text = tab_contratto.Fields("indirizzo").Value
                If Not IsDBNull(tab_contratto.Fields("città").Value) Then citta_lavoratore.Text = tab_contratto.Fields("città").Value
                If Not IsDBNull(tab_contratto.Fields("provincia").Value) Then provincia_lavoratore.Text = tab_contratto.Fields("provincia").Value
                If Not IsDBNull(tab_contratto.Fields("cap").Value) Then cap_lavoratore.Text = tab_contratto.Fields("cap").Value
                If Not IsDBNull(tab_contratto.Fields("stato").Value) Then stato_lavoratore.Text = tab_contratto.Fields("stato").Value

                If Not IsDBNull(tab_contratto.Fields("tel_casa").Value) Then tel_casa_lavoratore.Text = tab_contratto.Fields("tel_casa").Value
                If Not IsDBNull(tab_contratto.Fields("tel_uff").Value) Then tel_uff_lavoratore.Text = tab_contratto.Fields("tel_uff").Value
                If Not IsDBNull(tab_contratto.Fields("tel_cell").Value) Then tel_cell_lavoratore.Text = tab_contratto.Fields("tel_cell").Value
                If Not IsDBNull(tab_contratto.Fields("email").Value) Then email_lavoratore.Text = tab_contratto.Fields("email").Value
                If Not IsDBNull(tab_contratto.Fields("FAX").Value) Then fax_lavoratore.Text = tab_contratto.Fields("FAX").Value

                If Not IsDBNull(tab_contratto.Fields("natoil").Value) Then natoil_lavoratore.Text = tab_contratto.Fields("natoil").Value
                If Not IsDBNull(tab_contratto.Fields("natoa").Value) Then natoa_lavoratore.Text = tab_contratto.Fields("natoa").Value
                If Not IsDBNull(tab_contratto.Fields("nato_provincia").Value) Then nato_provincia_lavoratore.Text = tab_contratto.Fields("nato_provincia").Value
                If Not IsDBNull(tab_contratto.Fields("nato_stato").Value) Then nato_stato_lavoratore.Text = tab_contratto.Fields("nato_stato").Value
                If Not IsDBNull(tab_contratto.Fields("codfisc").Value) Then codfisc_lavoratore.Text = tab_contratto.Fields("codfisc").Value
                If Not IsDBNull(tab_contratto.Fields("PATRONO").Value) Then patrono_LAVORATORE.Text = tab_contratto.Fields("PATRONO").Value
                If Not IsDBNull(tab_contratto.Fields("SESSO").Value) Then sesso_lavoratore.Text = tab_contratto.Fields("SESSO").Value
                If Not IsDBNull(tab_contratto.Fields("COGNOME_nubile").Value) Then cognome_nubile_LAVORATORE.Text = tab_contratto.Fields("COGNOME_nubile").Value

                If Not IsDBNull(tab_contratto.Fields("professione").Value) Then professione_lavoratore.Text = tab_contratto.Fields("professione").Value
                If Not IsDBNull(tab_contratto.Fields("tipo_documento").Value) Then tipo_documento_lavoratore.Text = tab_contratto.Fields("tipo_documento").Value
                If Not IsDBNull(tab_contratto.Fields("rilasciato_documento").Value) Then rilasciato_documento_lavoratore.Text = tab_contratto.Fields("rilasciato_documento").Value
                If Not IsDBNull(tab_contratto.Fields("numero_documento").Value) Then numero_documento_lavoratore.Text = tab_contratto.Fields("numero_documento").Value
                If Not IsDBNull(tab_contratto.Fields("scadenza_documento").Value) Then scadenza_documento_lavoratore.Text = tab_contratto.Fields("scadenza_documento").Value
                If Not IsDBNull(tab_contratto.Fields("rilasciato_PERMESSO").Value) Then rilasciato_permesso.Text = tab_contratto.Fields("rilasciato_PERMESSO").Value
                If Not IsDBNull(tab_contratto.Fields("numero_PERMESSO").Value) Then numero_permesso.Text = tab_contratto.Fields("numero_PERMESSO").Value
                If Not IsDBNull(tab_contratto.Fields("scadenza_PERMESSO").Value) Then scadenza_permesso.Text = tab_contratto.Fields("scadenza_PERMESSO").Value

                ' Workplace columns override the obridex prefill only when they are present in the
                ' row.
                If Not IsDBNull(tab_contratto.Fields("indirizzo_lavoro").Value) Then indirizzo_LAVORATORE2.Text = tab_contratto.Fields("indirizzo_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("città_lavoro").Value) Then citta_LAVORATORE2.Text = tab_contratto.Fields("città_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("provincia_lavoro").Value) Then provincia_LAVORATORE2.Text = tab_contratto.Fields("provincia_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("cap_lavoro").Value) Then cap_LAVORATORE2.Text = tab_contratto.Fields("cap_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("tel_casa_lavoro").Value) Then TEL_CASA_LAVORATORE2.Text = tab_contratto.Fields("tel_casa_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("tel_cell_lavoro").Value) Then TEL_CELL_LAVORATORE2.Text = tab_contratto.Fields("tel_cell_lavoro").Value
                If Not IsDBNull(tab_contratto.Fields("fax_lavoro").Value) Then FAX_LAVORATORE2.Text = tab_contratto.Fields("fax_lavoro").Value

                ' Unlike the text columns, these flags are compared with False directly and are
                ' not tested for DBNull first.
                If tab_contratto.Fields("ASSICURATO_INPS").Value = False Then assicurato_inps.Checked = False
                If tab_contratto.Fields("EMERSIONE").Value = False Then emersione.Checked = False
                If tab_contratto.Fields("PENSIONE").Value = False Then pensione.Checked = False

                If Not IsDBNull(tab_contratto.Fields("codice_inps").Value) Then codice_INPS.Text = tab_contratto.Fields("codice_inps").Value

                If Not IsDBNull(tab_contratto.Fields("num_civico").Value) Then NUM_CIV_LAVORATORE.Text = tab_contratto.Fields("num_civico").Value

                If Not IsDBNull(tab_contratto.Fields("num_civico_lettera").Value) Then NUM_CIV_lettera_LAVORATORE.Text = tab_contratto.Fields("num_civico_lettera").Value

                ' tfr_conferito_a_fondo has no reset above, so a null column leaves whatever text
                ' the control already holds.
                If Not IsDBNull(tab_contratto.Fields("tfr_totale_conferito_a_fondo").Value) Then tfr_conferito_a_fondo.Text = tab_contratto.Fields("tfr_totale_conferito_a_fondo").Value


                If Not IsDBNull(tab_contratto.Fields("indirizzo_DOMICILIO").Value) Then indirizzo_lavoratore_DOMICILIO.Text = tab_contratto.Fields("indirizzo_DOMICILIO").Value
                If Not IsDBNull(tab_contratto.Fields("città_DOMICILIO").Value) Then citta_lavoratore_DOMICILIO.Text = tab_contratto.Fields("città_DOMICILIO").Value
                If Not IsDBNull(tab_contratto.Fields("provincia_DOMICILIO").Value) Then provincia_lavoratore_DOMICILIO.Text = tab_contratto.Fields("provincia_DOMICILIO").Value
                If Not IsDBNull(tab_contratto.Fields("CAP_DOMICILIO").Value) Then cap_lavoratore_DOMICILIO.Text = tab_contratto.Fields("CAP_DOMICILIO").Value
                If Not IsDBNull(tab_contratto.Fields("num_civico_DOMICILIO").Value) Then NUM_CIV_LAVORATORE_DOMICILIO.Text = tab_contratto.Fields("num_civico_DOMICILIO").Value
                If Not IsDBNull(tab_contratto.Fields("num_civico_lettera_DOMICILIO").Value) Then NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text = tab_contratto.Fields("num_civico_lettera_DOMICILIO").Value

                If Not IsDBNull(tab_contratto.Fields("qualifica").Value) Then qualifica.Text = tab_contratto.Fields("qualifica").Value

                ' The two checkboxes are kept opposite: a False COLF_ checks badante, and any
                ' other value checks colf_.
                If tab_contratto.Fields("COLF_").Value = False Then colf_.Checked = False : badante.Checked = True Else : colf_.Checked = True : badante.Checked = False

                ' Pay mode also decides which amount can be typed. Monthly pay disables the
                ' hourly-rate box, and hourly pay disables the gross monthly box. The final block
                ' of the method applies the same rule again.
                If tab_contratto.Fields("CALC_RETR_ORA").Value = False Then

                    CALC_RETR_ORA.Checked = False : CALC_RETR_MESE.Checked = True : retribuzione_oraria.Enabled = False

                Else

                    retribuzione_lorda.Enabled = False : CALC_RETR_ORA.Checked = True : CALC_RETR_MESE.Checked = False

                End If

                ' Holiday-calculation mode is loaded as a pair of opposite checkboxes. For hourly
                ' pay, the block after this If can still force it to hourly.
                If tab_contratto.Fields("CALC_FERIE_ORA").Value = False Then

                    CALC_FERIE_ORA.Checked = False : CALC_FERIE_MESE.Checked = True

                Else

                    CALC_FERIE_ORA.Checked = True : CALC_FERIE_MESE.Checked = False

                End If


                If Not IsDBNull(tab_contratto.Fields("istat").Value) Then

                    ' Single quotes in the stored code are doubled so the value stays inside the
                    ' SQL string literal. The found row is formatted like the list items so that
                    ' setting Text selects the matching entry.
                    SQL = "SELECT * FROM COD_comuni_istat where codice_istat='" & Replace(tab_contratto.Fields("istat").Value, "'", "''") & "'"
                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Open(SQL)
                    i = 0
                    ' When no municipality matches, the combo keeps the blank text it had.
                    If Not RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.EOF Then

                        codice_istat_LAVORATORE.Text = RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("comune").Value & " (" & RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("provincia").Value & ") -->" & RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("codice_istat").Value

                    End If

                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Close()

                Else

                End If

                If Not IsDBNull(tab_contratto.Fields("asl").Value) Then

                    ' The same quoting and list-text matching as the ISTAT lookup, done against
                    ' COD_asl.
                    SQL = "SELECT * FROM COD_asl where codice_asl='" & Replace(tab_contratto.Fields("asl").Value, "'", "''") & "'"
                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Open(SQL)
                    i = 0

                    If Not RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.EOF Then

                        codice_asl_LAVORATORE.Text = RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("comune").Value & " (" & RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("provincia").Value & ") -->" & RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("codice_asl").Value

                    End If

                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Close()

                End If

                'INIZIALIZZAZIONI

                assuntoil.Text = "__/__/____"
                ' Employment, board and hours defaults are set before this second group of columns
                ' is read. Null columns therefore show 0 or the blank date pattern.
                licenziatoil.Text = "__/__/____"
                COLAZIONE.Text = "0"
                pranzo.Text = "0"
                CENA.Text = "0"
                ALLOGGIO.Text = "0"
                giorno_settimana_1.Text = "0"
                giorno_settimana_2.Text = "0"
                giorno_settimana_3.Text = "0"
                giorno_settimana_4.Text = "0"
                giorno_settimana_5.Text = "0"
                giorno_settimana_6.Text = "0"
                giorno_settimana_7.Text = "0"
                tot_ore.Text = "0"
                retribuzione_oraria.Text = "0"
                retribuzione_lorda.Text = "0"
                tfr.Text = "0"
                tfr_rivalutazione.Text = "0"
                num_scatti.Text = "0"
                NON_autorizza_rivaluta_scatti.Checked = True
                bonus_scatti.Text = "0"
                data_ultimo_scatto.Text = "__/__/____"

                If Not IsDBNull(tab_contratto.Fields("assunto_il").Value) Then assuntoil.Text = tab_contratto.Fields("assunto_il").Value : ultimo_mese_calcolato.Enabled = True '' AD UN NUOVO DIPENDENTE CREATO SI CONSENTE IL CAMBIO MESE INIZIALE
                If Not IsDBNull(tab_contratto.Fields("licenziato_il").Value) Then licenziatoil.Text = tab_contratto.Fields("licenziato_il").Value
                If Not IsDBNull(tab_contratto.Fields("pranzo").Value) Then pranzo.Text = tab_contratto.Fields("pranzo").Value
                If Not IsDBNull(tab_contratto.Fields("cena").Value) Then CENA.Text = tab_contratto.Fields("cena").Value
                If Not IsDBNull(tab_contratto.Fields("alloggio").Value) Then ALLOGGIO.Text = tab_contratto.Fields("alloggio").Value

                ' Sums the weekday hours while copying them. A null day adds nothing. For example,
                ' 4 hours on each of Monday to Friday and nulls at the weekend give tot_ore 20.
                Dim ore

                ore = 0

                If Not IsDBNull(tab_contratto.Fields("lun").Value) Then giorno_settimana_1.Text = tab_contratto.Fields("lun").Value : ore = ore + tab_contratto.Fields("lun").Value
                If Not IsDBNull(tab_contratto.Fields("mar").Value) Then giorno_settimana_2.Text = tab_contratto.Fields("mar").Value : ore = ore + tab_contratto.Fields("mar").Value
                If Not IsDBNull(tab_contratto.Fields("mer").Value) Then giorno_settimana_3.Text = tab_contratto.Fields("mer").Value : ore = ore + tab_contratto.Fields("mer").Value
                If Not IsDBNull(tab_contratto.Fields("gio").Value) Then giorno_settimana_4.Text = tab_contratto.Fields("gio").Value : ore = ore + tab_contratto.Fields("gio").Value
                If Not IsDBNull(tab_contratto.Fields("ven").Value) Then giorno_settimana_5.Text = tab_contratto.Fields("ven").Value : ore = ore + tab_contratto.Fields("ven").Value
                If Not IsDBNull(tab_contratto.Fields("sab").Value) Then giorno_settimana_6.Text = tab_contratto.Fields("sab").Value : ore = ore + tab_contratto.Fields("sab").Value
                If Not IsDBNull(tab_contratto.Fields("dom").Value) Then giorno_settimana_7.Text = tab_contratto.Fields("dom").Value : ore = ore + tab_contratto.Fields("dom").Value

                tot_ore.Text = ore

                If Not IsDBNull(tab_contratto.Fields("retribuzione_oraria").Value) Then retribuzione_oraria.Text = tab_contratto.Fields("retribuzione_oraria").Value
                If Not IsDBNull(tab_contratto.Fields("retribuzione_lorda").Value) Then retribuzione_lorda.Text = tab_contratto.Fields("retribuzione_lorda").Value
                If Not IsDBNull(tab_contratto.Fields("tfr").Value) Then tfr.Text = tab_contratto.Fields("tfr").Value
                If Not IsDBNull(tab_contratto.Fields("tfr_rivalutazione").Value) Then tfr_rivalutazione.Text = tab_contratto.Fields("tfr_rivalutazione").Value
                If Not IsDBNull(tab_contratto.Fields("num_scatti").Value) Then num_scatti.Text = tab_contratto.Fields("num_scatti").Value
                ' A null NON_autorizza_rivaluta_scatti column unchecks the box, 0 unchecks it, and
                ' any other value checks it. This overrides the default True set above.
                If Not IsDBNull(tab_contratto.Fields("NON_autorizza_rivaluta_scatti").Value) Then

                    If tab_contratto.Fields("NON_autorizza_rivaluta_scatti").Value = 0 Then

                        NON_autorizza_rivaluta_scatti.Checked = False

                    Else

                        NON_autorizza_rivaluta_scatti.Checked = True

                    End If

                Else

                    NON_autorizza_rivaluta_scatti.Checked = False

                End If

                If Not IsDBNull(tab_contratto.Fields("bonus_scatti").Value) Then bonus_scatti.Text = tab_contratto.Fields("bonus_scatti").Value
                If Not IsDBNull(tab_contratto.Fields("data_ultimo_scatto").Value) Then data_ultimo_scatto.Text = tab_contratto.Fields("data_ultimo_scatto").Value
                ' Shows the last calculated month as MM/yyyy with a leading zero below 10. Month 3
                ' becomes "03/" followed by the year, and month 11 becomes "11/" followed by the
                ' year. A null shows the blank pattern "__/____".
                If Not IsDBNull(tab_contratto.Fields("ultimo_mese_calcolato").Value) Then
                    If Month(tab_contratto.Fields("ultimo_mese_calcolato").Value) > 9 Then ultimo_mese_calcolato.Text = Month(tab_contratto.Fields("ultimo_mese_calcolato").Value) & "/" & Year(tab_contratto.Fields("ultimo_mese_calcolato").Value) Else ultimo_mese_calcolato.Text = "0" & Month(tab_contratto.Fields("ultimo_mese_calcolato").Value) & "/" & Year(tab_contratto.Fields("ultimo_mese_calcolato").Value)
                Else
                    ultimo_mese_calcolato.Text = "__/____"
                End If
                ' Read a second time. Here a null SESSO clears the field to blank, whereas the
                ' earlier read left the default "M".
                If Not IsDBNull(tab_contratto.Fields("SESSO").Value) Then sesso_lavoratore.Text = tab_contratto.Fields("SESSO").Value Else sesso_lavoratore.Text = ""

                ' b1, b2 and b3 hold the numeric values, or 0 for nulls, so the remaining holiday
                ' can be computed without parsing the text boxes.
                Dim b1, b2, b3

                If Not IsDBNull(tab_contratto.Fields("ferie_residue_anno_precedente").Value) Then ferie_residue_anno_prec.Text = tab_contratto.Fields("ferie_residue_anno_precedente").Value : b1 = tab_contratto.Fields("ferie_residue_anno_precedente").Value Else ferie_residue_anno_prec.Text = "0" : b1 = 0
                If Not IsDBNull(tab_contratto.Fields("ferie_godute").Value) Then FERIE_GODUTE.Text = tab_contratto.Fields("ferie_godute").Value : b2 = tab_contratto.Fields("ferie_godute").Value Else FERIE_GODUTE.Text = "0" : b2 = 0
                If Not IsDBNull(tab_contratto.Fields("ferie_maturate").Value) Then FERIE_MATURATE.Text = tab_contratto.Fields("ferie_maturate").Value : b3 = tab_contratto.Fields("ferie_maturate").Value Else FERIE_MATURATE.Text = "0" : b3 = 0

                ' Remaining holiday = previous-year remainder + accrued − taken. For example, 5 +
                ' 10 − 3 gives 12.
                ferie_residue.Text = b1 + b3 - b2

                ' Assigned without a DBNull test, unlike the flags below, which fall back to
                ' False.
                assegni.Checked = tab_contratto.Fields("assegni_famigliari").Value

                If Not IsDBNull(tab_contratto.Fields("tfr_anticipato").Value) Then tfr_anticipato.Text = tab_contratto.Fields("tfr_anticipato").Value Else tfr_anticipato.Text = 0
                If Not IsDBNull(tab_contratto.Fields("tfr2000").Value) Then tfr2000.Text = tab_contratto.Fields("tfr2000").Value Else tfr2000.Text = 0
                If Not IsDBNull(tab_contratto.Fields("tfr_anticipato2000").Value) Then tfr_anticipato2000.Text = tab_contratto.Fields("tfr_anticipato2000").Value Else tfr_anticipato2000.Text = 0
                If Not IsDBNull(tab_contratto.Fields("tfr_rivalutazione2000").Value) Then tfr_rivalutazione2000.Text = tab_contratto.Fields("tfr_rivalutazione2000").Value Else tfr_rivalutazione2000.Text = 0

                ' Breakfast is always shown as 0, because no column of the row is read for it.
                COLAZIONE.Text = "0"

                ' Board and lodging are read again. This time a null falls back to "0" rather than
                ' keeping the earlier default.
                If Not IsDBNull(tab_contratto.Fields("pranzo").Value) Then pranzo.Text = tab_contratto.Fields("pranzo").Value Else pranzo.Text = "0"
                If Not IsDBNull(tab_contratto.Fields("cena").Value) Then CENA.Text = tab_contratto.Fields("cena").Value Else CENA.Text = "0"
                If Not IsDBNull(tab_contratto.Fields("alloggio").Value) Then ALLOGGIO.Text = tab_contratto.Fields("alloggio").Value Else ALLOGGIO.Text = "0"

                If Not IsDBNull(tab_contratto.Fields("mesi_x_tredicesima").Value) Then mesi_x_13ma.Text = tab_contratto.Fields("mesi_x_tredicesima").Value Else mesi_x_13ma.Text = 0
                If Not IsDBNull(tab_contratto.Fields("STAMPA_TFR").Value) Then stampa_tfr_cedolino.Checked = tab_contratto.Fields("STAMPA_TFR").Value Else stampa_tfr_cedolino.Checked = False
                If Not IsDBNull(tab_contratto.Fields("STAMPA_FERIE").Value) Then stampa_ferie_cedolino.Checked = tab_contratto.Fields("STAMPA_FERIE").Value Else stampa_ferie_cedolino.Checked = False

                If Not IsDBNull(tab_contratto.Fields("cassa_colf").Value) Then cassa_colf.Checked = tab_contratto.Fields("cassa_colf").Value Else cassa_colf.Checked = False
                If Not IsDBNull(tab_contratto.Fields("lavoro_tempo_determinato").Value) Then lavoro_tempo_determinato.Checked = tab_contratto.Fields("lavoro_tempo_determinato").Value Else lavoro_tempo_determinato.Checked = False
                If Not IsDBNull(tab_contratto.Fields("anticipa_tfr").Value) Then anticipa_tfr_nel_mese.Checked = tab_contratto.Fields("anticipa_tfr").Value Else anticipa_tfr_nel_mese.Checked = False
                If Not IsDBNull(tab_contratto.Fields("anticipa_13a").Value) Then anticipa_13a_nel_mese.Checked = tab_contratto.Fields("anticipa_13a").Value Else anticipa_13a_nel_mese.Checked = False

                If Not IsDBNull(tab_contratto.Fields("giorni_preavviso").Value) Then giorni_preavviso.Text = tab_contratto.Fields("giorni_preavviso").Value Else giorni_preavviso.Text = 0

                If Not IsDBNull(tab_contratto.Fields("conferisci_tfr_a_fondo").Value) Then conferisci_tfr_a_fondo.Checked = tab_contratto.Fields("conferisci_tfr_a_fondo").Value Else conferisci_tfr_a_fondo.Checked = False
                If Not IsDBNull(tab_contratto.Fields("c_o").Value) Then c_o_LAVORATORE.Text = tab_contratto.Fields("c_o").Value Else c_o_LAVORATORE.Text = ""
                If Not IsDBNull(tab_contratto.Fields("non_stampa_presenze").Value) Then non_stampare_foglio_presenze.Checked = tab_contratto.Fields("non_stampa_presenze").Value Else non_stampare_foglio_presenze.Checked = False


                If Not IsDBNull(tab_contratto.Fields("pagabase").Value) Then paga_base.Text = tab_contratto.Fields("pagabase").Value Else paga_base.Text = 0
                If Not IsDBNull(tab_contratto.Fields("indennita").Value) Then indennita.Text = tab_contratto.Fields("indennita").Value Else indennita.Text = 0
                If Not IsDBNull(tab_contratto.Fields("superminimo").Value) Then super_minimo.Text = tab_contratto.Fields("superminimo").Value Else super_minimo.Text = 0
                If Not IsDBNull(tab_contratto.Fields("premio").Value) Then premio.Text = tab_contratto.Fields("premio").Value Else premio.Text = 0
                If Not IsDBNull(tab_contratto.Fields("varie").Value) Then varie.Text = tab_contratto.Fields("varie").Value Else varie.Text = 0

                ' Cleared before the level lookup, so only the Text set below is shown.
                livello.Items.Clear()

                If Not IsDBNull(tab_contratto.Fields("cod_contratto").Value) Then

                    ' The stored contract code is quoted as in the ISTAT lookup. A found row sets
                    ' the contract name and replaces the 1000 weekly-hours fallback with
                    ' ORE_MAX_SETT.
                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Open("SELECT * FROM COD_CONTRATTI where cod_contratto='" & Replace(tab_contratto.Fields("cod_contratto").Value, "'", "''") & "'")
                    i = 0

                    If Not RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.EOF Then

                        contratto.Text = RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("CONTRATTO").Value
                        max_sett = RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("ORE_MAX_SETT").Value

                    End If

                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Close()

                Else

                End If


                ' The level is looked up only when both the contract and level codes are present.
                ' COD_LIVELLO is compared as a number through Val, so non-numeric text becomes 0.
                ' VB's And evaluates both IsDBNull calls either way.
                If Not IsDBNull(tab_contratto.Fields("cod_contratto").Value) And Not IsDBNull(tab_contratto.Fields("cod_LIVELLO").Value) Then

                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Open("SELECT * FROM COD_LIVELLI where cod_contratto='" & Replace(tab_contratto.Fields("cod_contratto").Value, "'", "''") & "' AND COD_LIVELLO=" & Val(tab_contratto.Fields("cod_LIVELLO").Value))
                    i = 0

                    If Not RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.EOF Then

                        livello.Text = RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Fields("LIVELLO").Value

                    End If

                    RECORDSET_CODICE_ASL_COMUNE_ISTAT_titolare.Close()

                Else

                End If


                If Not IsDBNull(tab_contratto.Fields("super_minimo_NON_assorbibile").Value) Then super_minimo_NON_assorbibile.Text = tab_contratto.Fields("super_minimo_NON_assorbibile").Value


                ' A zero shows as the text "0". For the next two fields, zero unchecks the box and
                ' any other value checks it.
                If tab_contratto.Fields("indennita_art34_3").Value = 0 Then indennita_art34_3.Text = "0" Else indennita_art34_3.Text = tab_contratto.Fields("indennita_art34_3").Value
                If tab_contratto.Fields("indennita_art34_4").Value = 0 Then indennita_art34_4.Checked = False Else indennita_art34_4.Checked = True
                If tab_contratto.Fields("indennita_art34_7").Value = 0 Then indennita_art34_7.Checked = False Else indennita_art34_7.Checked = True

                If Not IsDBNull(tab_contratto.Fields("indennità_art34").Value) Then indennità_art34.Text = tab_contratto.Fields("indennità_art34").Value

                ' DBNull and any value other than 1 leave the box unchecked. Only 1 checks it. The
                ' next line follows the same rule.
                If IsDBNull(tab_contratto.Fields("contributi_lavoratore_al_50").Value) Then contributi_lavoratore_al_50.Checked = False Else If tab_contratto.Fields("contributi_lavoratore_al_50").Value = 1 Then contributi_lavoratore_al_50.Checked = True Else contributi_lavoratore_al_50.Checked = False

                If IsDBNull(tab_contratto.Fields("arrotonda_netto_contributi_lavoratore").Value) Then arrotonda_netto_contributi_lavoratore.Checked = False Else If tab_contratto.Fields("arrotonda_netto_contributi_lavoratore").Value = 1 Then arrotonda_netto_contributi_lavoratore.Checked = True Else arrotonda_netto_contributi_lavoratore.Checked = False

                If Not IsDBNull(tab_contratto.Fields("trattenuta_del_quinto").Value) Then trattenuta_del_quinto.Text = tab_contratto.Fields("trattenuta_del_quinto").Value Else trattenuta_del_quinto.Text = 0
                If Not IsDBNull(tab_contratto.Fields("Arrotonda_netto_a").Value) Then arrotonda_netto_a.Text = tab_contratto.Fields("Arrotonda_netto_a").Value Else arrotonda_netto_a.Text = "0"

                ' The worker row is closed only here, inside the level-2 branch that opened it.
                tab_contratto.Close()

            End If

        Else

            ' Otherwise the workplace fields start from the employer's address and phones in
            ' obridex, joined and cut to 100 characters the same way as in edit mode.
            indirizzo_LAVORATORE2.Text = obridex.indirizzo_datore.Text & " " & obridex.NUM_CIV_datore.Text & " " & obridex.NUM_CIV_lettera_datore.Text

            If Len(indirizzo_LAVORATORE2.Text) > 100 Then

                indirizzo_LAVORATORE2.Text = Strings.Left(indirizzo_LAVORATORE2.Text, 100)

            End If

            citta_LAVORATORE2.Text = obridex.citta_datore.Text
            provincia_LAVORATORE2.Text = obridex.provincia_datore.Text
            cap_LAVORATORE2.Text = obridex.cap_datore.Text
            TEL_CASA_LAVORATORE2.Text = obridex.tel_casa_datore.Text
            TEL_CELL_LAVORATORE2.Text = obridex.tel_cell_datore.Text
            FAX_LAVORATORE2.Text = obridex.fax_datore.Text

        End If

        If CALC_RETR_ORA.Checked = True Then

            'NON SI PUO' UTILIZZARE IL CALCOLODELLE FERIE A GIORNATA CON LA PAGA SU BASE ORARIA I CONTI DELLE FERIE NON QUADRANO.

            retribuzione_lorda.Enabled = False
            ' The warning appears only when month-based holiday was selected. Holiday mode is then
            ' forced to hourly, and the month option is disabled, so it cannot be chosen again
            ' while pay is hourly.
            If CALC_FERIE_MESE.Checked = True Then MsgBox("Attenzione : con paga su base oraria non è possibile utilizzare il calcolo ferie a giornata")
            CALC_FERIE_MESE.Checked = False
            CALC_FERIE_ORA.Checked = True

            CALC_FERIE_ORA.Enabled = True
            CALC_FERIE_MESE.Enabled = False

        Else

            ' With monthly pay the hourly rate cannot be typed, and both holiday modes stay
            ' selectable.
            retribuzione_oraria.Enabled = False
            CALC_FERIE_MESE.Enabled = True ' CONTROLLO DELLE FERIE DA INSERIRE
            CALC_FERIE_ORA.Enabled = True ' CONTROLLO DELLE FERIE DA INSERIRE

        End If

        ' Runs only after every pay, hour and mode control has been filled and the pay and holiday
        ' pairing has been applied.
        Call ricalcola_retribuzione()

        ' Set only after ricalcola_retribuzione has run, so that call still sees the value
        ' DISPLAY_MESSAGGIO had before loading.
        DISPLAY_MESSAGGIO = 1

        ' The bonus can be edited only while NON_autorizza_rivaluta_scatti is checked. This is set
        ' before aggiorna_scatti runs.
        If NON_autorizza_rivaluta_scatti.Checked = True Then bonus_scatti.Enabled = True Else bonus_scatti.Enabled = False

        Call aggiorna_scatti()

        Me.Cursor = Cursors.Default

        ' A fixed size is applied first, then the window is fitted to Button2 with margins of 35
        ' and 50 pixels. For example, Button2 at Left 800 and Width 75 gives a width of 910.
        Me.Width = 910
        Me.Height = 800
        tabella.Height = 650

        Me.Width = Button2.Left + Button2.Width + 35
        Me.Height = Button2.Top + Button2.Height + 50
        Me.CenterToScreen()


        ' Loading is over, and both recalculation calls have already run with the flag at 0.
        controlla_importi_orari = 1

        ' The amount fields can be typed only when both the contract text and the level text are
        ' non-empty. A worker with no contract or no level found keeps them disabled.
        If contratto.Text = "" Or livello.Text = "" Then

            paga_base.Enabled = False
            super_minimo.Enabled = False
            premio.Enabled = False
            indennita.Enabled = False
            varie.Enabled = False

        Else

            paga_base.Enabled = True
            super_minimo.Enabled = True
            premio.Enabled = True
            indennita.Enabled = True
            varie.Enabled = True

        End If

        ' Stretches tabella down to 4 pixels above Button1. For example, Button1.Top 700 and
        ' tabella.Top 40 give a height of 656.
        tabella.Height = Button1.Top - tabella.Top - 4

    End Sub

End Class
