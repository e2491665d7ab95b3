''' <summary>
''' Windows Forms dialog that creates or edits one employer record in the Datoredilavoro table. The
''' global crea_edit_dl picks the mode. When it is 1, ME_Load reads the row whose dl_id is the
''' tooltip of the node selected in obridex.TreeView1 and fills the controls, and COMMAND1_Click
''' writes back into that same row. Otherwise no record is read and saving adds a new row. The
''' municipality list is loaded from COD_comuni_istat before the record is read, because a stored
''' code is shown by looking it up in that table. persona_fisica_CheckedChanged moves the required
''' colour that the save check tests, and the date LostFocus handlers keep focus in a field whose
''' text does not parse.
''' </summary>
Public Class EDIT_CREATE_DATORE

    Public Sub New()

        InitializeComponent()

        ' COMMAND1 is wired here rather than with a Handles clause, so this line is what connects
        ' the save button to COMMAND1_Click.
        AddHandler COMMAND1.Click, AddressOf COMMAND1_Click

    End Sub

    ''' <summary>
    ''' Pads a phone or fax string with trailing spaces up to 15 characters. The loop runs 15 -
    ''' Len(TESTO) times: "06/123" has length 6, so it gets 9 spaces and ends with length 15. An
    ''' empty string becomes 15 spaces. A string of 15 or more characters makes the loop run zero
    ''' times and is returned unchanged, not cut.
    ''' </summary>
    Private Function RIEMPI_NUMERO_TELEFONO(ByVal TESTO As String) As String

        For k = Len(TESTO) To 14

            TESTO = TESTO + " "

        Next

        RIEMPI_NUMERO_TELEFONO = TESTO

    End Function

    Private Sub COMMAND2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMMAND2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Copies the main address block into the second set of fields that are saved in the
    ''' *_bollettini columns. The c/o line becomes surname, a space, then first name.
    ''' </summary>
    Private Sub COPIA_INDIRIZZO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COPIA_INDIRIZZO.Click

        c_o_datore.Text = cognome_datore.Text & " " & nome_datore.Text

        citta_datore2.Text = citta_datore.Text

        cap_datore2.Text = cap_datore.Text

        provincia_datore2.Text = provincia_datore.Text

        ' Builds the street line as street, ", n°" and house number, then appends "/" and the
        ' letter when one is given. For example, "Via X", "12" and "B" give "Via X, n°12/B".
        indirizzo_datore2.Text = indirizzo_datore.Text & ", n°" & NUM_CIV_datore.Text

        If NUM_CIV_lettera_datore.Text <> "" Then

            indirizzo_datore2.Text = indirizzo_datore2.Text & "/" & NUM_CIV_lettera_datore.Text

        End If

        'controllo che sia inserita una stringa non troppo lunga altrimenti si bllocca la scrittura su file 
        If Len(indirizzo_datore2.Text) > 100 Then

            indirizzo_datore2.Text = Microsoft.VisualBasic.Left(indirizzo_datore2.Text, 100)

        End If

        TEL_CASA_DATORE2.Text = tel_casa_datore.Text

        TEL_CELL_DATORE2.Text = tel_cell_datore.Text

        FAX_DATORE2.Text = fax_datore.Text

    End Sub

    ''' <summary>
    ''' SALVA MODIFICHE: with every required (coloured) field filled, writes the employer into
    ''' Datoredilavoro, a new row or the one being edited, with the columns ME_Load reads, then
    ''' shows him in the tree and on the DATORE page and closes. A missing field keeps the dialog
    ''' open and writes nothing.
    ''' </summary>
    Private Sub COMMAND1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A control counts as required only while its BackColor equals indirizzo_datore's colour.
        ' Text made of spaces alone counts as empty after Trim. The first failing control in this
        ' array order gets focus. Because persona_fisica_CheckedChanged turns the unused name
        ' fields white, the same list fits both a person and a company.
        For Each campo As Control In {denominazione_datore, cognome_datore, nome_datore, codfisc_datore, stato_datore, indirizzo_datore, citta_datore, provincia_datore, cap_datore, c_o_datore, indirizzo_datore2, citta_datore2, provincia_datore2, cap_datore2}
            If campo.BackColor = indirizzo_datore.BackColor And Trim(campo.Text) = "" Then
                MsgBox("Attenzione : i campi colorati sono obbligatori")
                campo.Focus()
                Exit Sub
            End If
        Next
        ' In edit mode the dl_id parameter comes from Val of the selected tree node's tooltip.
        ' Otherwise the parameter is 0, and the next line adds a row instead of using whatever the
        ' query returned.
        apri_con_parametri(TABSET_edit, "SELECT * FROM Datoredilavoro where dl_id= ?", If(crea_edit_dl = 1, Val(obridex.TreeView1.SelectedNode.ToolTipText), 0))
        If crea_edit_dl <> 1 Then TABSET_edit.AddNew()
        ' salva_campi receives the form and campi_datore. The phone and fax columns are assigned
        ' explicitly after it, each padded to 15 characters. The office phone has no second-block
        ' counterpart.
        salva_campi(TABSET_edit, Me, campi_datore)
        TABSET_edit!tel_casa = RIEMPI_NUMERO_TELEFONO(tel_casa_datore.Text)
        TABSET_edit!tel_uff = RIEMPI_NUMERO_TELEFONO(tel_uff_datore.Text)
        TABSET_edit!tel_cell = RIEMPI_NUMERO_TELEFONO(tel_cell_datore.Text)
        TABSET_edit!fax = RIEMPI_NUMERO_TELEFONO(fax_datore.Text)
        TABSET_edit!tel_casa_bollettini = RIEMPI_NUMERO_TELEFONO(TEL_CASA_DATORE2.Text)
        TABSET_edit!tel_cell_bollettini = RIEMPI_NUMERO_TELEFONO(TEL_CELL_DATORE2.Text)
        TABSET_edit!fax_bollettini = RIEMPI_NUMERO_TELEFONO(FAX_DATORE2.Text)
        ' The list shows "comune (PR) -->codice"; the blank item means no municipality.
        TABSET_edit!istat = If(InStr(codice_istat_datore.Text, "-->") > 0, Mid(codice_istat_datore.Text, InStr(codice_istat_datore.Text, "-->") + 3), DBNull.Value)
        TABSET_edit.Update()
        ' dl_id is read after Update and before Close, while the recordset still holds the saved
        ' row. For a new row this is how its key reaches the tree reload.
        Dim dl_id As Object = TABSET_edit!dl_id
        TABSET_edit.Close()
        ricarica_albero_e_seleziona(1, dl_id)
        Me.Close()
    End Sub
    Private Sub Form_Load()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ExecuteFile("https://telematici.agenziaentrate.gov.it/VerificaCF/Scegli.jsp")

    End Sub

    ''' <summary>
    ''' Switches the form between a private person (surname and first name required, company name
    ''' disabled) and a company (company name required, personal fields disabled). Required is shown
    ''' by copying indirizzo_datore's BackColor, and white marks fields that the save check skips.
    ''' </summary>
    Private Sub persona_fisica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles persona_fisica.CheckedChanged

        If persona_fisica.Checked = True Then


            denominazione_datore.Enabled() = False

            denominazione_datore.BackColor() = Color.White

            cognome_datore.Enabled() = True

            cognome_datore.BackColor() = indirizzo_datore.BackColor

            nome_datore.Enabled() = True

            nome_datore.BackColor() = indirizzo_datore.BackColor

            cognome_nubile_datore.Enabled() = True

            professione_datore.Enabled() = True

            sesso_datore.Enabled() = True

        Else


            denominazione_datore.Enabled() = True

            denominazione_datore.BackColor() = indirizzo_datore.BackColor

            cognome_datore.Enabled() = False

            nome_datore.Enabled() = False

            cognome_nubile_datore.Enabled() = False

            professione_datore.Enabled() = False

            sesso_datore.Enabled() = False

            cognome_datore.BackColor() = Color.White

            nome_datore.BackColor() = Color.White

        End If

    End Sub

    ''' <summary>
    ''' Shows a wait cursor while the municipality combo and, in edit mode, the record are loaded.
    ''' </summary>
    Private Sub ME_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        sesso_datore.Text = "M"

        codice_istat_datore.Items.Clear()

        tab_contratto.Open("SELECT * FROM COD_comuni_istat order by comune")

        ' The single-space first item lets the user choose no municipality. COMMAND1_Click turns
        ' that item into DBNull.
        codice_istat_datore.Items.Add(" ")

        Do While tab_contratto.EOF = False

            ' Items follow the "comune (provincia) -->codice" pattern that COMMAND1_Click splits
            ' on "-->" when saving.
            codice_istat_datore.Items.Add(tab_contratto.Fields("comune").Value & " (" & tab_contratto.Fields("provincia").Value & ") -->" & tab_contratto.Fields("codice_istat").Value)

            tab_contratto.MoveNext()

        Loop

        tab_contratto.Close()

        If crea_edit_dl = 1 Then

            ' Opens the record to edit, identified the same way as the save query: by Val of the
            ' selected tree node's tooltip.
            TAB_DATORE.Open("SELECT * FROM Datoredilavoro where dl_id= " & Val(obridex.TreeView1.SelectedNode.ToolTipText))

            '******************************
            ' MI SEGNO I DATI GIà PRESENTI
            '******************************

            cognome_datore.Text = ""
            ' Every field is reset before copying, so a column that is NULL in the record leaves
            ' the field empty or showing its mask placeholder, such as "__/__/____" for dates,
            ' instead of keeping a leftover value.
            nome_datore.Text = ""
            indirizzo_datore.Text = ""
            citta_datore.Text = ""
            provincia_datore.Text = ""
            cap_datore.Text = ""
            stato_datore.Text = ""
            tel_casa_datore.Text = "    /          "
            tel_uff_datore.Text = "    /          "
            tel_cell_datore.Text = "    /          "
            email_datore.Text = "              "
            fax_datore.Text = ""
            natoil_datore.Text = "__/__/____"
            natoa_datore.Text = ""
            nato_provincia_datore.Text = ""
            nato_stato_datore.Text = ""
            codfisc_datore.Text = ""
            datore_patrono.Text = "__/__"
            sesso_datore.Text = "M"
            cognome_nubile_datore.Text = ""
            professione_datore.Text = ""
            denominazione_datore.Text = ""
            tipo_documento_datore.Text = ""
            rilasciato_documento_datore.Text = ""
            numero_documento_datore.Text = ""
            scadenza_documento_datore.Text = "__/__/____"
            indirizzo_datore2.Text = ""
            c_o_datore.Text = ""
            citta_datore2.Text = ""
            provincia_datore2.Text = ""
            cap_datore2.Text = ""
            TEL_CASA_DATORE2.Text = "    /          "
            TEL_CELL_DATORE2.Text = "    /          "
            FAX_DATORE2.Text = "    /          "
            ' Checking persona_fisica here raises persona_fisica_CheckedChanged when the value
            ' changes, so the name fields take the private-person colours. The record can switch
            ' the form to company further down.
            persona_fisica.Checked = True
            NUM_CIV_datore.Text = ""
            NUM_CIV_lettera_datore.Text = ""

            '*********************************************

            '****************************************
            'PRENDO I DATI DEL DATORE DI LAVORO GIà PRESENTI
            '************************************************
            If Not IsDBNull(TAB_DATORE.Fields("COGNOME").Value) Then

                cognome_datore.Text = TAB_DATORE.Fields("COGNOME").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("NOME").Value) Then

                nome_datore.Text = TAB_DATORE.Fields("NOME").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("indirizzo").Value) Then

                indirizzo_datore.Text = TAB_DATORE.Fields("indirizzo").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("città").Value) Then

                citta_datore.Text = TAB_DATORE.Fields("città").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("provincia").Value) Then

                provincia_datore.Text = TAB_DATORE.Fields("provincia").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("cap").Value) Then

                cap_datore.Text = TAB_DATORE.Fields("cap").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("stato").Value) Then

                stato_datore.Text = TAB_DATORE.Fields("stato").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tel_casa").Value) Then

                tel_casa_datore.Text = TAB_DATORE.Fields("tel_casa").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tel_uff").Value) Then

                tel_uff_datore.Text = TAB_DATORE.Fields("tel_uff").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tel_cell").Value) Then

                tel_cell_datore.Text = TAB_DATORE.Fields("tel_cell").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("email").Value) Then

                email_datore.Text = TAB_DATORE.Fields("email").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("fax").Value) Then

                fax_datore.Text = TAB_DATORE.Fields("fax").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("natoil").Value) Then

                natoil_datore.Text = TAB_DATORE.Fields("natoil").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("natoa").Value) Then

                natoa_datore.Text = TAB_DATORE.Fields("natoa").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("nato_provincia").Value) Then

                nato_provincia_datore.Text = TAB_DATORE.Fields("nato_provincia").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("nato_stato").Value) Then

                nato_stato_datore.Text = TAB_DATORE.Fields("nato_stato").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("codfisc").Value) Then

                codfisc_datore.Text = TAB_DATORE.Fields("codfisc").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("PATRONO").Value) Then

                datore_patrono.Text = TAB_DATORE.Fields("PATRONO").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("SESSO").Value) Then

                sesso_datore.Text = TAB_DATORE.Fields("SESSO").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("COGNOME_nubile").Value) Then

                cognome_nubile_datore.Text = TAB_DATORE.Fields("COGNOME_nubile").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("professione").Value) Then

                professione_datore.Text = TAB_DATORE.Fields("professione").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("denominazione").Value) Then

                denominazione_datore.Text = TAB_DATORE.Fields("denominazione").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tipo_documento").Value) Then

                tipo_documento_datore.Text = TAB_DATORE.Fields("tipo_documento").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("rilasciato_documento").Value) Then

                rilasciato_documento_datore.Text = TAB_DATORE.Fields("rilasciato_documento").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("numero_documento").Value) Then

                numero_documento_datore.Text = TAB_DATORE.Fields("numero_documento").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("scadenza_documento").Value) Then

                scadenza_documento_datore.Text = TAB_DATORE.Fields("scadenza_documento").Value

            End If


            If Not IsDBNull(TAB_DATORE.Fields("indirizzo_bollettini").Value) Then

                indirizzo_datore2.Text = TAB_DATORE.Fields("indirizzo_bollettini").Value

            End If


            If Not IsDBNull(TAB_DATORE.Fields("c_o").Value) Then

                c_o_datore.Text = TAB_DATORE.Fields("c_o").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("città_bollettini").Value) Then

                citta_datore2.Text = TAB_DATORE.Fields("città_bollettini").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("provincia_bollettini").Value) Then

                provincia_datore2.Text = TAB_DATORE.Fields("provincia_bollettini").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("cap_bollettini").Value) Then

                cap_datore2.Text = TAB_DATORE.Fields("cap_bollettini").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tel_casa_bollettini").Value) Then

                TEL_CASA_DATORE2.Text = TAB_DATORE.Fields("tel_casa_bollettini").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("tel_cell_bollettini").Value) Then

                TEL_CELL_DATORE2.Text = TAB_DATORE.Fields("tel_cell_bollettini").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("fax_bollettini").Value) Then

                FAX_DATORE2.Text = TAB_DATORE.Fields("fax_bollettini").Value

            End If

            ' Only an explicit 0 in persona_fisica switches to company mode. Any other value keeps
            ' the private-person default set above.
            If TAB_DATORE.Fields("persona_fisica").Value = 0 Then

                persona_fisica.Checked = False

            End If

            If Not IsDBNull(TAB_DATORE.Fields("num_civico").Value) Then

                NUM_CIV_datore.Text = TAB_DATORE.Fields("num_civico").Value

            End If

            If Not IsDBNull(TAB_DATORE.Fields("num_civico_lettera").Value) Then

                NUM_CIV_lettera_datore.Text = TAB_DATORE.Fields("num_civico_lettera").Value

            End If


            ' The stored code is turned back into the combo text by looking it up in
            ' COD_comuni_istat. Apostrophes are doubled so the value stays inside the SQL string
            ' literal. If no row matches, the combo text stays as it was.
            If Not IsDBNull(TAB_DATORE.Fields("istat").Value) Then

                tab_contratto.Open("SELECT * FROM COD_comuni_istat where codice_istat='" &
                                              Replace(TAB_DATORE.Fields("istat").Value, "'", "''") & "'")

                If tab_contratto.EOF = False Then

                    codice_istat_datore.Text = tab_contratto.Fields("comune").Value & " (" & tab_contratto.Fields("provincia").Value & ") -->" & tab_contratto.Fields("codice_istat").Value

                End If

                tab_contratto.Close()

            End If


            TAB_DATORE.Close()

        End If

        Me.Cursor = Cursors.Default

        ' The form is first set to a fixed 910×720, then shrunk to fit around COMMAND2's
        ' bottom-right corner with margins of 35 and 50. For example, Left 700 plus Width 150
        ' gives a width of 885.
        Me.Width = 910

        Me.Height = 720

        Me.Width = COMMAND2.Left + COMMAND2.Width + 35

        Me.Height = COMMAND2.Top + COMMAND2.Height + 50

        Me.CenterToScreen()


    End Sub

    ''' <summary>
    ''' An invalid birth date shows a message and moves focus back to the field, so the user cannot
    ''' leave it while the text does not parse.
    ''' </summary>
    Private Sub natoil_datore_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles natoil_datore.LostFocus

        If natoil_datore.Text = "  /  /" Then Exit Sub

        If Not IsDate(natoil_datore.Text) Then

            MsgBox("Errore : la data di nascita specificata non è valida!")

            natoil_datore.Focus()

        Else

            ' Unless rendi_data_vuota returns 1 for this text, a full ten-character date is also
            ' required. "01/02/85" passes IsDate, but its length of 8 is rejected here.
            If rendi_data_vuota(natoil_datore.Text) <> 1 Then

                If Not IsDate(natoil_datore.Text) Or Len(natoil_datore.Text) < 10 Then

                    MsgBox("Errore : la data specificata non è valida!")

                    natoil_datore.Focus()

                End If

            End If

        End If

    End Sub

    Private Sub scadenza_documento_datore_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles scadenza_documento_datore.LostFocus

        ' Same checks as the birth date, applied to the document expiry date.
        If scadenza_documento_datore.Text = "  /  /" Then Exit Sub

        If Not IsDate(scadenza_documento_datore.Text) Then

            MsgBox("Errore : la data di scadenza documento specificata non è valida!")

            scadenza_documento_datore.Focus()

        Else

            If rendi_data_vuota(scadenza_documento_datore.Text) <> 1 Then

                If Not IsDate(scadenza_documento_datore.Text) Or Len(scadenza_documento_datore.Text) < 10 Then

                    MsgBox("Errore : la data specificata non è valida!")

                    scadenza_documento_datore.Focus()

                End If

            End If

        End If

    End Sub

    Private Sub datore_patrono_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles datore_patrono.LostFocus

        ' Skipped when focus has moved to COMMAND2, the button that closes the form, so the dialog
        ' can be closed while the patron day is invalid.
        If COMMAND2.Focused Then Exit Sub

        If rendi_data_vuota(datore_patrono.Text) <> 1 Then

            ' The value is read as day/month and tested by appending the year 2018. That year has
            ' no 29 February, so "29/02" is rejected. Text shorter than five characters, such as
            ' "1/2", is rejected as well.
            If Not IsDate(datore_patrono.Text & "/2018") Or Len(datore_patrono.Text) < 5 Then

                MsgBox("Errore : la data specificata non è valida! deve essere GG/MM")

                datore_patrono.Focus()

            Else
            End If

        Else

        End If

    End Sub

    Private Sub datore_patrono_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles datore_patrono.MaskInputRejected

    End Sub

    Private Sub natoil_datore_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles natoil_datore.MaskInputRejected

    End Sub

    Private Sub scadenza_documento_datore_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles scadenza_documento_datore.MaskInputRejected

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
