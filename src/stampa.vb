''' <summary>
''' Builds the Italian letters for a domestic-work employment relationship from the fields of the
''' obridex form. It can save the hire letter to disk, and it can print weekly hour values onto a
''' PDF report. Each DOC_OK_rendi_testo_* function reads form controls and returns plain text with
''' vbNewLine breaks. DOC_OK_STAMPA_LETTERA_ASSUNZIONE joins the sender, recipient and hire-letter
''' texts into a Word document through Office interop. When Word cannot be started, it builds them
''' in a RichTextBox and saves them as an RTF file instead. Dates written with Now.ToString follow
''' the thread culture, which the hire-letter routine sets to Italian before any text is built.
''' </summary>
Module stampa

    Dim giorni_lavorati_settimana As Double
    ''' <summary>
    ''' Hour values indexed by month and week. stampavalore_new reads entries at num_mese - 1 and
    ''' num_mese + 1, so the first bound of 13 leaves room for the month after month 12.
    ''' </summary>
    Dim sett(13, 6) As Double
    Dim contr_DAT(6) As Double
    Dim contr_LAV(6) As Double
    Dim contr_DAT_CASSA(6) As Double
    Dim contr_LAV_CASSA(6) As Double
    Dim retribuzioneoraria(6) As Double

    ''' <summary>
    ''' Probes for Word by creating its COM Application object. Success returns 1, and any error
    ''' while creating or driving it jumps to errato and returns 0. The result is untyped, so
    ''' callers compare it with 1 as an Integer.
    ''' </summary>
    Function verifica_se_esiste_word_installato()
        verifica_se_esiste_word_installato = 0
        On Error GoTo errato
        Dim word As New Microsoft.Office.Interop.Word.Application
        ' Setting Visible twice makes two calls into the new instance. If either fails, control
        ' goes to errato and the result is 0; otherwise the window ends hidden.
        word.Visible = True
        word.Visible = False
        word = Nothing
        verifica_se_esiste_word_installato = 1
        Exit Function
errato:
        verifica_se_esiste_word_installato = 0
    End Function
    ''' <summary>
    ''' Same probe for Excel, where constructing the COM Application is the whole test: 1 on
    ''' success, 0 if creation raises an error. Unlike the Word probe, no call is made on the
    ''' instance and the reference is not cleared.
    ''' </summary>
    Function verifica_se_esiste_EXCEL_installato()
        On Error GoTo errato
        Dim xls As New Microsoft.Office.Interop.Excel.Application
        verifica_se_esiste_EXCEL_installato = 1
        Exit Function
errato:
        verifica_se_esiste_EXCEL_installato = 0

    End Function
    ''' <summary>
    ''' Produces the hire letter for the node selected in TreeView1 and saves it under the archive
    ''' folder. It writes a .doc through Word when the probe reports Word, otherwise an .rtf built
    ''' in RichTextBox1. The return value is set to 0 at the start and is not assigned again.
    ''' </summary>
    Function DOC_OK_STAMPA_LETTERA_ASSUNZIONE()
        DOC_OK_STAMPA_LETTERA_ASSUNZIONE = 0
        ' RichTextBox1 accumulates the text for the RTF path, and clearing its Rtf first keeps an
        ' earlier letter out of this one.
        obridex.RichTextBox1.Rtf = ""
        Dim esiste As Integer = verifica_se_esiste_word_installato()
        Dim nomedoc
        If esiste = 1 Then
            ' The base path is the archive folder, then the selected node's ToolTipText, then
            ' \LETTERE\LETTERA_ASSUNZIONE. verifica_se_doc_esiste_gia takes that path plus the
            ' chosen extension and returns the file name to use; an empty string stops the routine
            ' below.
            nomedoc = verifica_se_doc_esiste_gia(archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\" & "LETTERE" & "\" & "LETTERA_ASSUNZIONE", ".doc")
        Else
            nomedoc = verifica_se_doc_esiste_gia(archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\" & "LETTERE" & "\" & "LETTERA_ASSUNZIONE", ".rtf")
        End If

        ' An empty name means there is no target file. The function leaves with its result still
        ' 0, before Word is started and before the text boxes are filled.
        If nomedoc = "" Then
            Exit Function
        End If
        ' Set before any text is built, because the recipient block and the letter body format Now
        ' with "dd MMMM yyyy", which takes month names from the current culture. With it-it the
        ' months come out in Italian. The culture stays set on this thread after the function
        ' returns.
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture("it-it")
        If esiste = 1 Then
            ' Word path: text goes in through Selection.TypeText, and each font or paragraph
            ' setting applies to what is typed after it. The order of property changes and
            ' TypeText calls therefore defines the layout.
            Dim word As New Microsoft.Office.Interop.Word.Application
            word.Visible = True
            word.Documents.Add()

            word.Selection.Font.Size = 12
            word.Selection.Font.Bold = True
            word.Selection.ParagraphFormat.Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphLeft
            word.Selection.TypeText(DOC_OK_rendi_testo_intestazione_sinistra)
            word.Selection.Font.Underline = Microsoft.Office.Interop.Word.WdUnderline.wdUnderlineNone
            ' The employer's codice fiscale goes in at 8 pt under the 12 pt bold sender block.
            ' Size and weight are then reset for the recipient block.
            word.Selection.Font.Size = 8
            word.Selection.TypeText("cod. fisc. : " & UCase(obridex.codfisc_datore.Text) & vbNewLine)
            word.Selection.Font.Size = 12
            word.Selection.Font.Bold = 0

            word.Selection.TypeText(DOC_OK_rendi_testo_destinatario)
            ' From here on, paragraphs are justified. The subject line is typed bold at 11 pt, and
            ' the body after it drops to regular weight with tighter line spacing.
            word.Selection.ParagraphFormat.Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphJustify
            word.Selection.ParagraphFormat.LineSpacing = 18
            word.Selection.Font.Size = 11
            word.Selection.Font.Bold = True

            Dim testo = "OGGETTO: Lettera di assunzione." & vbNewLine

            word.Selection.TypeText(testo)
            word.Selection.Font.Bold = 0
            word.Selection.ParagraphFormat.LineSpacing = 10
            ' The body is typed last, under the justified, non-bold settings.
            word.Selection.TypeText(DOC_OK_rendi_testo_lettera_assunzione)
            ' Only the last On Error statement stays in force, so a failure in SaveAs jumps to
            ' salvato.
            On Error GoTo uscita
            On Error GoTo salvato
            ' Saves to the name returned earlier, then drops the reference without closing the
            ' document, which stays in the visible Word window.
            word.ActiveDocument.SaveAs(nomedoc)
            word = Nothing
            Exit Function
salvato:
            ' On a save error the user is told and the function exits. The new document stays open
            ' in Word, unsaved.
            If Err.Number <> 0 Then
                word = Nothing
                MsgBox("NON RIESCO A SALVARE IL DOCUMENTO WORD CREATO!!")
                Exit Function
            End If
        Else
            ' RTF path: tipo holds one row per styled span. Column 1 is the start offset in
            ' RichTextBox1, column 2 the length and column 3 the Font. Rows 1 to 3 are filled as
            ' the text grows, and row 0 is filled at the end as the base style.
            Dim tipo(20, 3)
            Dim num_righe As Integer = 0

            'prima riga intestazione sinistra
            obridex.RichTextBox2.Text = DOC_OK_rendi_testo_intestazione_sinistra
            ' Each piece is loaded into RichTextBox2 and its TextLength becomes the span length.
            ' The start is RichTextBox1's TextLength just before the piece is appended. Both
            ' numbers are therefore counted by a RichTextBox, in the same units that Select
            ' expects.
            num_righe = 1
            tipo(num_righe, 1) = 0
            tipo(num_righe, 2) = obridex.RichTextBox2.TextLength
            tipo(num_righe, 3) = New Font("Calibri", 12, FontStyle.Bold)
            obridex.RichTextBox1.Text = obridex.RichTextBox1.Text & obridex.RichTextBox2.Text
            obridex.RichTextBox2.Text = "cod. fisc. : " & UCase(obridex.codfisc_datore.Text) & vbNewLine
            num_righe = num_righe + 1
            ' Worked example: a 45-character sender block gives row 1 = (0, 45). The cod. fisc.
            ' line then starts at 45, and its row is recorded before appending, so the offset
            ' points at its first character.
            tipo(num_righe, 1) = obridex.RichTextBox1.TextLength
            tipo(num_righe, 2) = obridex.RichTextBox2.TextLength
            tipo(num_righe, 3) = New Font("Calibri", 8, FontStyle.Bold)
            ' The two blank lines added after the codice fiscale belong to no span, so they take
            ' the base font.
            obridex.RichTextBox1.Text = obridex.RichTextBox1.Text & obridex.RichTextBox2.Text & vbNewLine & vbNewLine
            ' riga destinatario
            obridex.RichTextBox2.Text = DOC_OK_rendi_testo_destinatario
            ' The recipient block gets no tipo row either, so it shows in the 11 pt regular base
            ' font.
            obridex.RichTextBox1.Text = obridex.RichTextBox1.Text & obridex.RichTextBox2.Text & vbNewLine & vbNewLine

            ' The subject carries two line breaks here, one more than in the Word branch, which
            ' leaves a blank line before the body.
            Dim testo = "OGGETTO: Lettera di assunzione." & vbNewLine & vbNewLine
            ' riga testo
            obridex.RichTextBox2.Text = testo
            ' The subject line is the third styled span, set to 12 pt bold.
            num_righe = num_righe + 1
            tipo(num_righe, 1) = obridex.RichTextBox1.TextLength
            tipo(num_righe, 2) = obridex.RichTextBox2.TextLength
            tipo(num_righe, 3) = New Font("Calibri", 12, FontStyle.Bold)
            obridex.RichTextBox1.Text = obridex.RichTextBox1.Text & obridex.RichTextBox2.Text
            ' The letter body gets no span of its own, so it keeps the base font set through entry
            ' 0.
            obridex.RichTextBox1.Text = obridex.RichTextBox1.Text & DOC_OK_rendi_testo_lettera_assunzione


            ' Entry 0 spans the whole text with the 11 pt regular body font. The loop applies
            ' entries in index order, so this base font goes on first, and entries 1 to num_righe
            ' then restyle their own spans over it.
            tipo(0, 1) = 0
            ' Measured after the body has been appended, so the base span reaches the last
            ' character of the text.
            tipo(0, 2) = obridex.RichTextBox1.TextLength
            tipo(0, 3) = New Font("Calibri", 11, FontStyle.Regular)


            Dim font_da_applicare
            ' With num_righe at 3 the loop runs four times, rows 0 to 3. Select takes the (start,
            ' length) pair from each row, and the Font stored in column 3 is applied to that
            ' selection.
            For n As Integer = 0 To num_righe
                font_da_applicare = tipo(n, 3)
                obridex.RichTextBox1.Select(tipo(n, 1), tipo(n, 2))
                obridex.RichTextBox1.SelectionFont = font_da_applicare
                ' Collapsing the selection after each span leaves nothing selected before the next
                ' row is applied.
                obridex.RichTextBox1.Select(0, 0)
            Next

            ' As in the Word branch, the second On Error replaces the first, so errors while
            ' writing or handing off the file go to salvatoRTF.
            On Error GoTo uscita
            On Error GoTo salvatoRTF
            ' The file content comes from rtf_lettera(), and the written path is then passed to
            ' ExecuteFile.
            System.IO.File.WriteAllText(nomedoc, rtf_lettera())
            ExecuteFile(nomedoc)
            Exit Function
salvatoRTF:
            ' A failure to write shows a message and exits without an entry in the error log.
            If Err.Number <> 0 Then
                MsgBox("NON RIESCO A SALVARE IL DOCUMENTO RTF CREATO!!")
                Exit Function
            End If
        End If
uscita:
        ' The message is shown whenever this label is reached. The log entry is written only when
        ' Err holds an error, tagged "stampa.LETTERA ASSUNZIONE".
        MsgBox("documento già aperto!")
        If Err.Number <> 0 Then
            LogFileErrori.SaveErrorInfo(Err.Number, Err.Description, "stampa.LETTERA ASSUNZIONE")
        End If
    End Function

    ''' <summary>
    ''' Builds the dismissal letter body from the obridex fields and returns it as one string. It
    ''' asks the user a Yes/No question while building, so each call shows a modal dialog.
    ''' </summary>
    Function DOC_OK_rendi_testo_lettera_di_licenziamento() As String
        DOC_OK_rendi_testo_lettera_di_licenziamento = ""
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "Con la presente, il/la sottoscritto/a "
        ' A legal entity (persona_fisica unchecked) is named by its denomination followed by a
        ' line break. A natural person is named by surname, name and codice fiscale on the same
        ' line.
        If obridex.persona_fisica.Checked = False Then
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & UCase(obridex.denominazione_datore.Text) & vbNewLine
        Else
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & UCase(obridex.cognome_datore.Text) & " " & UCase(obridex.nome_datore.Text) & ", cod.fis.:  " & UCase(obridex.codfisc_datore.Text)
        End If
        ' The hire date is inserted exactly as typed in assuntoil, with no reformatting.
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & ", in qualità di datore di lavoro, è spiacente di comunicarLe, ai sensi dell’art. 2118 c.c e art. 4 della "
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "legge n. 108/1990, il recesso dal rapporto di lavoro domestico instaurato il " & obridex.assuntoil.Text
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine & vbNewLine
        Dim scelta_preavviso
        scelta_preavviso = MsgBox("Vuoi stampare una lettera con indicazioni del periodo di PREAVVISO ?", MsgBoxStyle.YesNo)
        ' Yes adds the notice-period paragraph, with a placeholder for the contract's number of
        ' days and an end date taken from licenziatoil. No writes an immediate termination with
        ' payment in lieu of notice.
        If scelta_preavviso = MsgBoxResult.Yes Then
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "Secondo quanto previsto dalle disposizioni della vigente normativa contrattuale la durata del periodo di preavviso è pari a "
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "----(INDICARE NUMERO DI GIORNI DA CCNL)----"
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "giorni di calendario, pertanto il rapporto di lavoro cesserà in data "
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & obridex.licenziatoil.Text
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & ", ultimo giorno di lavoro a tutti gli effetti legali e contrattuali."
        Else
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & "Il Suo rapporto di lavoro si intende risolto con effetto immediato, contestualmente al ricevimento della presente comunicazione."
            DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine & "Unitamente alle altre spettanze di fine rapporto, Le sarà corrisposta l'indennità sostitutiva del preavviso."
        End If

        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine & vbNewLine & "Si prega di restituire copia della presente, apponendovi data e firma per ricevuta."
        ' Runs of spaces place the worker's and the employer's signature blanks side by side, with
        ' captions on the next line.
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine & vbNewLine & vbNewLine & vbNewLine & "__________,___________________                                         __________,___________________"
        DOC_OK_rendi_testo_lettera_di_licenziamento = DOC_OK_rendi_testo_lettera_di_licenziamento & vbNewLine & "data e firma del lavoratore                                                          data e firma del datore di lavoro"

    End Function

    ''' <summary>
    ''' Returns the sender block in three lines, each ending in vbNewLine: name, street with civic
    ''' number, and postal code with city. The name is the denomination for a legal entity, or
    ''' surname plus name for a natural person, upper-cased either way.
    ''' </summary>
    Function DOC_OK_rendi_testo_intestazione_sinistra() As String
        If obridex.persona_fisica.Checked = False Then
            DOC_OK_rendi_testo_intestazione_sinistra = UCase(obridex.denominazione_datore.Text) & vbNewLine
        Else
            DOC_OK_rendi_testo_intestazione_sinistra = UCase(obridex.cognome_datore.Text) & " " & UCase(obridex.nome_datore.Text) & vbNewLine
        End If

        DOC_OK_rendi_testo_intestazione_sinistra = DOC_OK_rendi_testo_intestazione_sinistra & obridex.indirizzo_datore.Text & ", n°" & obridex.NUM_CIV_datore.Text
        ' A civic-number letter is appended after a backslash: number 12 with letter B ends the
        ' line ", n°12\B". Without a letter the line simply ends.
        If obridex.NUM_CIV_lettera_datore.Text <> "" Then
            DOC_OK_rendi_testo_intestazione_sinistra = DOC_OK_rendi_testo_intestazione_sinistra & "\" & obridex.NUM_CIV_lettera_datore.Text & vbNewLine
        Else
            DOC_OK_rendi_testo_intestazione_sinistra = DOC_OK_rendi_testo_intestazione_sinistra & vbNewLine
        End If
        ' Postal code and city are joined by a hyphen and upper-cased, giving for example
        ' 20100-MILANO.
        DOC_OK_rendi_testo_intestazione_sinistra = DOC_OK_rendi_testo_intestazione_sinistra & UCase(obridex.cap_datore.Text) & "-"
        DOC_OK_rendi_testo_intestazione_sinistra = DOC_OK_rendi_testo_intestazione_sinistra & UCase(obridex.citta_datore.Text) & vbNewLine
    End Function
    ''' <summary>
    ''' Returns the recipient block headed by a place-and-date line. Each line is prefixed with
    ''' spazio, a fixed run of spaces, to push the block to the right rather than using paragraph
    ''' alignment. Changing its length moves the whole block.
    ''' </summary>
    Function DOC_OK_rendi_testo_destinatario() As String
        Dim spazio = "                                                                                                          "
        ' The place is the workplace city (citta_LAVORATORE2). The date is Now in the current
        ' thread culture, so month names are Italian only when the caller has set it-it, as the
        ' hire-letter routine does.
        DOC_OK_rendi_testo_destinatario = spazio & UCase(obridex.citta_LAVORATORE2.Text) & ", " & Now.ToString("dd MMMM yyyy") & vbNewLine
        ' Only an exact "M" selects the male salutation; an empty or any other value gives the
        ' female one.
        If obridex.sesso_lavoratore.Text = "M" Then
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & "Gent. mo Sig. " & vbNewLine
        Else
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & "Gent. ma. sig.ra " & vbNewLine
        End If
        DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & vbNewLine
        ' With a domicile street, the domicile is printed under its own heading, followed by a
        ' RESIDENZA heading. Without one, the residence follows the name directly with no heading.
        ' Both cases then share the residence suffix, postal code, city and codice fiscale lines
        ' below.
        If obridex.indirizzo_lavoratore_DOMICILIO.Text <> "" Then
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & vbNewLine & spazio & "DOMICILIO:" & vbNewLine
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & obridex.indirizzo_lavoratore_DOMICILIO.Text & " n° " & obridex.NUM_CIV_LAVORATORE_DOMICILIO.Text
            If obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text <> "" Then
                DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & "\" & obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text & vbNewLine
            Else
                DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & vbNewLine
            End If
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & obridex.cap_lavoratore_DOMICILIO.Text & " " & obridex.citta_lavoratore_DOMICILIO.Text

            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & vbNewLine & vbNewLine & spazio & "RESIDENZA:" & vbNewLine
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
        Else
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
        End If
        ' This suffix belongs to the residence number in both branches, because the domicile's own
        ' suffix was handled inside the If.
        If obridex.NUM_CIV_lettera_LAVORATORE.Text <> "" Then
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & "\" & obridex.NUM_CIV_lettera_LAVORATORE.Text & vbNewLine
        Else
            DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & vbNewLine
        End If
        DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & obridex.cap_lavoratore.Text & " " & obridex.citta_lavoratore.Text & vbNewLine
        DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & spazio & "C.F.:" & UCase(obridex.codfisc_lavoratore.Text)
        DOC_OK_rendi_testo_destinatario = DOC_OK_rendi_testo_destinatario & vbNewLine & vbNewLine
    End Function
    ''' <summary>
    ''' Returns the letter announcing the end of the domestic-work relationship, with the worker's
    ''' details as dash-led, indented lines. The male and female branches differ only in gender
    ''' agreement (sig./sig.ra, nato/nata, domiciliato/a, assunto/a). Any sesso value other than "M"
    ''' takes the female wording.
    ''' </summary>
    Function DOC_OK_rendi_testo_fine_ospitalita_extracomunitari() As String
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = "La presente per comunicare la cessazione del rapporto di lavoro domestico in data "
        ' The cessation date printed is today's date, passed through Formatta_data_per_stampa, not
        ' a date from the form.
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & Formatta_data_per_stampa(Now, "dd MMMM yyyy")
        If obridex.sesso_lavoratore.Text = "M" Then
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " con il sig. " &
            vbNewLine & "     - " & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & ", "
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - cod. fisc. : " & UCase(obridex.codfisc_lavoratore.Text)
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - nato il " & obridex.natoil_lavoratore.Text
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " a " & obridex.natoa_lavoratore.Text
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - residente a " & obridex.citta_lavoratore.Text & ", "
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
            If obridex.NUM_CIV_lettera_LAVORATORE.Text <> "" Then
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE.Text
            End If
            ' The domicile is added only when its street field is filled, and its letter suffix
            ' only when that field is filled as well.
            If obridex.indirizzo_lavoratore_DOMICILIO.Text <> "" Then
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & ", domiciliato a " & obridex.citta_lavoratore_DOMICILIO.Text & ", "
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore_DOMICILIO.Text & " n° " & obridex.NUM_CIV_LAVORATORE_DOMICILIO.Text
                If obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text <> "" Then
                    DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text
                End If
            End If
            ' The hire date from assuntoil goes through Formatta_data_per_stampa with the long
            ' month format, unlike the birth date, which is printed as typed.
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     -  assunto il " & Formatta_data_per_stampa(obridex.assuntoil.Text, "dd MMMM yyyy") & ", "
        Else
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " con la sig.ra " &
            vbNewLine & "     - " & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & ", "
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - cod. fisc. : " & UCase(obridex.codfisc_lavoratore.Text)
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - nata il " & obridex.natoil_lavoratore.Text
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " a " & obridex.natoa_lavoratore.Text
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - residente a " & obridex.citta_lavoratore.Text & ", "
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
            If obridex.NUM_CIV_lettera_LAVORATORE.Text <> "" Then
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE.Text
            End If
            If obridex.indirizzo_lavoratore_DOMICILIO.Text <> "" Then
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & ", domiciliata a " & obridex.citta_lavoratore_DOMICILIO.Text & ", "
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore_DOMICILIO.Text & " n° " & obridex.NUM_CIV_LAVORATORE_DOMICILIO.Text
                If obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text <> "" Then
                    DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text
                End If
            End If
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - assunta il " & Formatta_data_per_stampa(obridex.assuntoil.Text, "dd MMMM yyyy") & ", "
        End If
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - con la qualifica di "
        ' A typed qualifica takes precedence. When it is blank, the role falls back to COLF if
        ' colf_ is checked and BADANTE if it is not.
        If obridex.qualifica.Text <> "" Then
            DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " " & obridex.qualifica.Text & " "
        Else
            If obridex.colf_.Checked = True Then
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " COLF "
            Else
                DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & " BADANTE "
            End If
        End If
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & vbNewLine & "     - contratto : " & UCase(obridex.contratto.Text) & ", " & UCase(obridex.livello.Text) & "." & vbNewLine
        ' The cause is always written as DIMISSIONI, whatever the form holds.
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "La cessazione è avvenuta per DIMISSIONI." & vbNewLine
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "Alla  data odierna non vi sono altri dipendenti occupati." & vbNewLine & vbNewLine
        DOC_OK_rendi_testo_fine_ospitalita_extracomunitari = DOC_OK_rendi_testo_fine_ospitalita_extracomunitari & "Cordiali saluti" & vbNewLine

    End Function

    ''' <summary>
    ''' Returns the employer's declaration of hosting the foreign worker, followed by the worker's
    ''' personal, address, identity-document and residence-permit details. The host is named by
    ''' surname and name even when the employer is not a natural person. As elsewhere, sesso "M"
    ''' chooses the masculine forms and any other value the feminine.
    ''' </summary>
    Function DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari() As String
        DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = "Il sottoscritto " & UCase(obridex.cognome_datore.Text) & " " & UCase(obridex.nome_datore.Text) & ", nato a  " & obridex.natoa_datore.Text & ",residente in " & obridex.indirizzo_datore.Text & ", n° " & obridex.NUM_CIV_datore.Text
        ' Here the civic-number letter follows the number directly, without a backslash.
        DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & obridex.NUM_CIV_lettera_datore.Text & ", comunica di ospitare presso la propria abitazione il cittadino/a straniero/a:"
        If obridex.sesso_lavoratore.Text = "M" Then
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- " & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & ", "
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- nato il " & obridex.natoil_lavoratore.Text
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " a " & obridex.natoa_lavoratore.Text
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- residente a " & obridex.citta_lavoratore.Text & ", "
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
            If obridex.NUM_CIV_lettera_LAVORATORE.Text <> "" Then
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE.Text
            End If
            If obridex.indirizzo_lavoratore_DOMICILIO.Text <> "" Then
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", domiciliato a " & obridex.citta_lavoratore_DOMICILIO.Text & ", "
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore_DOMICILIO.Text & " n° " & obridex.NUM_CIV_LAVORATORE_DOMICILIO.Text
                If obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text <> "" Then
                    DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text
                End If
            End If
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- codice fiscale :" & UCase(obridex.codfisc_lavoratore.Text) & vbNewLine

            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "- documento :" & UCase(obridex.tipo_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", n° " & UCase(obridex.numero_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", rilasciato da " & UCase(obridex.rilasciato_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", con scadenza il " & UCase(obridex.scadenza_documento_lavoratore.Text) & vbNewLine
            ' Document and permit fields are upper-cased as entered, including their expiry dates,
            ' which are not reformatted.
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "- permesso di soggiorno : " & UCase(obridex.numero_permesso.Text) & ", "
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", rilasciato da " & UCase(obridex.rilasciato_permesso.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", con scadenza il " & UCase(obridex.scadenza_permesso.Text) & vbNewLine
        Else
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- " & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- nata il " & obridex.natoil_lavoratore.Text
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " a " & obridex.natoa_lavoratore.Text
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- residente a " & obridex.citta_lavoratore.Text & ", "
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore.Text & " n° " & obridex.NUM_CIV_LAVORATORE.Text
            If obridex.NUM_CIV_lettera_LAVORATORE.Text <> "" Then
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE.Text
            End If
            If obridex.indirizzo_lavoratore_DOMICILIO.Text <> "" Then
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", domiciliata a " & obridex.citta_lavoratore_DOMICILIO.Text & ", "
                DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & " in " & obridex.indirizzo_lavoratore_DOMICILIO.Text & " n° " & obridex.NUM_CIV_LAVORATORE_DOMICILIO.Text
                If obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text <> "" Then
                    DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "\" & obridex.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Text
                End If
            End If
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & "- codice fiscale :" & UCase(obridex.codfisc_lavoratore.Text) & vbNewLine

            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "- documento :" & UCase(obridex.tipo_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", n° " & UCase(obridex.numero_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", rilasciato da " & UCase(obridex.rilasciato_documento_lavoratore.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", con scadenza il " & UCase(obridex.scadenza_documento_lavoratore.Text) & vbNewLine

            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & "- permesso di soggiorno : " & UCase(obridex.numero_permesso.Text) & ", "
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", rilasciato da " & UCase(obridex.rilasciato_permesso.Text)
            DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & ", con scadenza il " & UCase(obridex.scadenza_permesso.Text) & vbNewLine
        End If
        DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari = DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari & vbNewLine & vbNewLine & "Cordiali saluti" & vbNewLine

    End Function
    ''' <summary>
    ''' Returns the heading of a registered letter to the public security authority. It holds a
    ''' right-shifted place-and-date line, then RACCOMANDATA on the left with Spett.le further right
    ''' on the same line. Below come the authority's name, an underscore blank for the office, and
    ''' the workplace postal code and city. The padding is shorter than in
    ''' DOC_OK_rendi_testo_destinatario, so the two blocks start at different columns.
    ''' </summary>
    Function DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata() As String
        Dim spazio = "                                                                                                 "
        DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata = spazio & UCase(obridex.citta_LAVORATORE2.Text) & ", " & Now.ToString("dd MMMM yyyy") & vbNewLine & vbNewLine
        DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata = DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata & "RACCOMANDATA                                                                 Spett.le" & vbNewLine
        DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata = DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata & spazio & "AUTORITA’ DI PUBBLICA SICUREZZA" & vbNewLine
        DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata = DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata & spazio & "_________________" & vbNewLine
        DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata = DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata & spazio & UCase(obridex.cap_LAVORATORE2.Text) & " - " & UCase(obridex.citta_LAVORATORE2.Text) & vbNewLine

    End Function


    ''' <summary>
    ''' Builds the hire-letter body: start date, workplace, duration, level, pay breakdown, weekly
    ''' schedule and fixed clauses, ending with signature lines. The pay figures come from the pdf_
    ''' values read right after the call to carica_valori_per_pdf.
    ''' </summary>
    Function DOC_OK_rendi_testo_lettera_assunzione() As String
        DOC_OK_rendi_testo_lettera_assunzione = "Facendo seguito agli accordi verbali intercorsi, si conferma la Sua assunzione con decorrenza dal giorno " &
        Formatta_data_per_stampa(obridex.assuntoil.Text, "dd MMMM yyyy") & "; in caso di mancata presa di servizio entro la data stabilita, indipendentemente dal motivo, il presente contratto dovrà ritenersi decaduto." & vbNewLine
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "LUOGO DI LAVORO: " & obridex.indirizzo_LAVORATORE2.Text & " - " & obridex.cap_LAVORATORE2.Text & ", " & obridex.citta_LAVORATORE2.Text & vbNewLine
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "Potrebbe esserle richiesto di effettuare la prestazione lavorativa anche presso altre sedi, in caso di trasferta o di trasferimento del datore di lavoro, da comunicare con congruo preavviso." & vbNewLine
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "DURATA DEL RAPPORTO: "
        ' The open-ended wording is chosen only when rendi_data_vuota reports licenziatoil as
        ' empty (returns 1) and the fixed-term box is unchecked. A filled end date gives the
        ' fixed-term wording even with the box unchecked.
        If rendi_data_vuota(obridex.licenziatoil.Text) = 1 And obridex.lavoro_tempo_determinato.Checked = False Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "A tempo indeterminato" & vbNewLine & vbNewLine
        Else
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "A tempo determinato, fino a " & Formatta_data_per_stampa(obridex.licenziatoil.Text, "dd MMMM yyyy") & ", per sostituire altri lavoratori assenti." & vbNewLine & vbNewLine
        End If
        ' Level and contract are upper-cased. qualifica is used as typed, with the COLF/BADANTE
        ' fallback on colf_ when it is blank.
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "INQUADRAMENTO: Nei Suoi confronti verrà applicato il C.C.N.L. per i lavoratori domestici (Fidaldo – Domina – Filcams-Cgil – Fisascat-Cisl – UiltuCs - Federcolf ) , ai fini del quale sarà inquadrato/a nel livello " & UCase(obridex.livello.Text) & ", con qualifica di "
        If obridex.qualifica.Text <> "" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & " " & obridex.qualifica.Text & " "
        Else
            If obridex.colf_.Checked = True Then
                DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & " COLF"
            Else
                DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & " BADANTE"
            End If
        End If
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & ", contratto: " & UCase(obridex.contratto.Text) & ". "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & vbNewLine & "Mansioni di: ______________________________________________________________________" & vbNewLine
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "Trattamento economico: si concorda una retribuzione con "
        ' The pdf_ amounts are read immediately after this call, so it has to stay ahead of every
        ' use below.
        carica_valori_per_pdf()
        ' CALC_RETR_ORA checked states an hourly gross rate, and unchecked a monthly one, so only
        ' one of the two figures appears.
        If obridex.CALC_RETR_ORA.Checked = True Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & " base oraria LORDA DI € " & pdf_retribuzione_oraria
        Else
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "  base mensile LORDA DI € " & pdf_retribuzione

        End If

        ' Seniority increments appear in the headline only when greater than zero.
        If pdf_valore_scatto > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & " + scatti € " & pdf_valore_scatto
        End If
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & ", con la struttura sottoindicata, avrà inoltre diritto alla Gratifica Natalizia nel mese di dicembre:"
        ' The minimum always appears, while each other component is listed only when greater than
        ' zero. Minimum and increments go through rendinumero; the remaining amounts are
        ' concatenated as stored.
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "minimo :  € " & rendinumero(pdf_paga_base)
        If pdf_valore_scatto > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "scatti :  € " & rendinumero(pdf_valore_scatto)
        End If
        If pdf_super_minimo_NON_assorbibile > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "superminimo non assorbibile :  € " & pdf_super_minimo_NON_assorbibile
        End If
        If pdf_super_minimo > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "superminimo assorbibile :  € " & pdf_super_minimo
        End If
        If pdf_indennita > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "indennità giornaliera :  € " & pdf_indennita
        End If
        If pdf_indennita_ART_34 > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "indennità art. 34 :  € " & pdf_indennita_ART_34
        End If
        If pdf_premio > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "premio :  € " & pdf_premio
        End If
        If pdf_varie > 0 Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "varie :  € " & pdf_varie
        End If
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "Le retribuzioni nette saranno corrisposte entro il giorno __________ del mese successivo allo svolgimento della prestazione e verranno accreditate sul conto corrente identificato dall'Iban che il lavoratore fornirà al datore di lavoro o comunque in forma tracciabile. "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "ORARIO DI LAVORO: " & obridex.tot_ore.Text & " ore settimanali con la seguente distribuzione:" & vbNewLine
        ' A day is listed unless its field reads exactly "0". An empty field is not "0", so it is
        ' still listed, with no hours. Thursday gets two time-slot pairs and the other days one.
        If obridex.giorno_settimana_1.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "lunedì:" & obridex.giorno_settimana_1.Text & " dalle ______  alle ______" & vbNewLine
        End If
        If obridex.giorno_settimana_2.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "martedì:" & obridex.giorno_settimana_2.Text & " dalle ______  alle ______" & vbNewLine
        End If
        If obridex.giorno_settimana_3.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "mercoledì:" & obridex.giorno_settimana_3.Text & " dalle ______  alle ______" & vbNewLine
        End If
        If obridex.giorno_settimana_4.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "giovedì:" & obridex.giorno_settimana_4.Text & " dalle ______  alle ______ dalle ______  alle ______" & vbNewLine
        End If
        If obridex.giorno_settimana_5.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "venerdì:" & obridex.giorno_settimana_5.Text & " dalle ______  alle ______" & vbNewLine
        End If
        If obridex.giorno_settimana_6.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "sabato:" & obridex.giorno_settimana_6.Text & " dalle ______  alle ______" & vbNewLine
        End If
        ' A Sunday field of "0" prints "riposo : domenica." with no line break after it; the
        ' clause below starts with its own vbNewLine.
        If obridex.giorno_settimana_7.Text <> "0" Then
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "domenica:" & obridex.giorno_settimana_7.Text & " dalle ______  alle ______" & vbNewLine
        Else
            DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & "riposo : domenica."
        End If

        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "Resta fermo che il datore di lavoro si riserva di modificare la ripartizione del normale orario di lavoro nelle fasce orarie e giorni di riferimento, al verificarsi di nuove esigenze tecniche o organizzative.  Al lavoratore potrà essere richiesto lo svolgimento di lavoro straordinario secondo le modalità ed entro il limite massimo indicati nel CCNL applicato. La prestazione sarà in tal caso compensata con le maggiorazioni previste nel CCNL applicato cui si fa espresso rinvio."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "PERIODO DI PROVA: L'assunzione di cui sopra è comunque subordinata al superamento del periodo di prova contrattuale di 8/30 giorni di lavoro effettivo, durante il quale - tanto da parte Sua, quanto da parte nostra - il rapporto di lavoro potrà essere risolto senza preavviso."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "EFFETTI PERSONALI: verrà garantito dal datore di lavoro adeguato spazio nel quale il lavoratore avrà diritto di riporre e custodire i propri effetti personali."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "FERIE: avrà regolare godimento delle ferie previste da contratto; il periodo di godimento delle ferie annuali verrà concordato di anno in anno con congruo preavviso e fissato, in accordo tra le parti, compatibilmente con le esigenze del datore di lavoro. "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "PROCEDURA, FORMA E TERMINI DEL PREAVVISO: Il rapporto di lavoro può essere risolto da ciascuna delle parti con l'osservanza dei termini di preavviso previsti dal CCnl al quale si rimanda per la disciplina in dettaglio."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "ENTI CHE RICEVONO I CONTRIBUTI PREVIDENZIALI E ASSICURATIVI E ALTRE FORME DI PROTEZIONE SOCIALE FORNITA DAL DATORE DI LAVORO: L'Istituto e gli enti ai quali il datore di lavoro verserà i contributi previdenziali ed assicurativi, anche in forma di protezione in materia di sicurezza sociale fornita dal datore sono i seguenti:"
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "O INPS: contributi previdenziali a tutela di pensione ed altro.  "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "O INAIL: premi assicurativi a tutela di infortuni e malattie professionali "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "O Fondo CASSA COLF di assistenza sanitaria integrativa CCNL."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "OBBLIGO DI RISERVATEZZA E FEDELTA': Il Sig./La Sig.ra " & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & " si impegna ad osservare le direttive ricevute dal proprio datore di lavoro e le regole della casa ricevute all'inizio del rapporto di lavoro. Si sottolinea l’obbligo di non divulgare informazioni, affari, notizie riguardanti il datore di lavoro o altre notizie apprese nello svolgimento delle proprie mansioni, facendone uso in modo da poter recare pregiudizio al datore di lavoro stesso e/o a terzi."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "E' fatto obbligo al datore di lavoro di comunicare al lavoratore la presenza di eventuali impianti audiovisivi interni all'abitazione, i quali potrebbero riprendere, anche in via incidentale, la presenza lavorativa"
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "Per quant’altro non previsto nella presente, valgono le disposizioni contrattuali e di Legge in materia. "
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & vbNewLine & "Certi di poter contare sulla Sua migliore collaborazione, porgiamo distinti saluti."
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & vbNewLine & "In segno di accettazione delle condizioni sopra espresse, si chiede la restituzione di una copia della presente dopo averla sottoscritta."
        ' The place is the employer's city and the date is Now in the current thread culture,
        ' which is Italian when reached from DOC_OK_STAMPA_LETTERA_ASSUNZIONE.
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & vbNewLine & vbNewLine & "Sottoscritto in " & obridex.citta_datore.Text & ", " & Now.ToString("dd MMMM yyyy") & vbNewLine
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & vbNewLine & "Il lavoratore per accettazione                           Il datore di lavoro, "
        ' Leading spaces place the employer's surname and name under the right-hand signature
        ' heading.
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "                                                                                " & UCase(obridex.cognome_datore.Text) & " " & UCase(obridex.nome_datore.Text)
        DOC_OK_rendi_testo_lettera_assunzione = DOC_OK_rendi_testo_lettera_assunzione & vbNewLine & "________________________                           ___________________________"
    End Function
    ''' <summary>
    ''' Returns the worker's release declaration: place and date, then a statement of receiving a
    ''' sum from the employer as final settlement. The amount is left blank, followed by four blank
    ''' lines for returned documents and the closing. The date goes through Formatta_data_per_stampa
    ''' rather than Now.ToString, and the employer is named by surname and name.
    ''' </summary>
    Function DOC_OK_rendi_testo_nulla_a_pretendere() As String
        DOC_OK_rendi_testo_nulla_a_pretendere = UCase(obridex.citta_LAVORATORE2.Text) & ", " & Formatta_data_per_stampa(Now, "dd MMMM yyyy") & vbNewLine & vbNewLine & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & vbNewLine & vbNewLine & vbNewLine & vbNewLine

        Dim testo As String = "Io sottoscritto "
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & testo & UCase(obridex.cognome_lavoratore.Text) & " " & UCase(obridex.nome_lavoratore.Text) & " "
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & " dichiaro di ricevere da "
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & UCase(obridex.cognome_datore.Text) & " " & UCase(obridex.nome_datore.Text) & " "
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & " la somma di € ______________  a saldo liquidazione e di non aver più nulla a pretendere per qualsiasi titolo, ragione o causa, anche in via transattiva, essendo interamente soddisfatta di ogni e qualsiasi spettanza. " & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & "Dichiaro inoltre di ricevere i seguenti documenti depositati presso il datore di lavoro :" & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & "_________________________________________________________________ " & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & "_________________________________________________________________ " & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & "_________________________________________________________________ " & vbNewLine
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & "_________________________________________________________________ " & vbNewLine

        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & vbNewLine & "Rilascio pertanto quietanza completamente liberatoria."
        DOC_OK_rendi_testo_nulla_a_pretendere = DOC_OK_rendi_testo_nulla_a_pretendere & vbNewLine & vbNewLine & "In fede."
    End Function

    ''' <summary>
    ''' Prints one weekly hours value on the PDF report at (sx, top) in 6-point text. It returns 1
    ''' when the value was marked with an asterisk and 0 otherwise. All parameters are untyped, so
    ''' PDFRPT is late-bound and needs only FontHeight and TextOut; SetttimanaPiena is indexed by
    ''' month and week.
    ''' </summary>
    Function stampavalore_new(num_mese, num_sett, SetttimanaPiena, VALORE, sx, top, PDFRPT) As Integer
        Dim oretot
        ' The weekly total parsed from tot_ore by rendinumero is the reference that each value is
        ' compared with.
        oretot = rendinumero(obridex.tot_ore.Text)
        ' A zero value prints nothing and returns 0 before the font is changed, so the caller's
        ' font height is left as it was.
        If VALORE = 0 Then
            stampavalore_new = 0
            Exit Function
        End If
        PDFRPT.FontHeight = 6
        Dim VALORE_SETTIMANA_DIVERSA
        VALORE_SETTIMANA_DIVERSA = 0
        ' When the flag for this month and week is 1, the value is tested and printed here. Any
        ' other flag goes to the Else branch, which applies the same asterisk test.
        If SetttimanaPiena(num_mese, num_sett) = 1 Then
            ' An asterisk marks a week on the other side of 24 hours from the contract total. For
            ' example, total 30 and value 20 gives "20 *" and returns 1, and total 20 and value 25
            ' gives "25 *". Total 30 and value 30 prints plain and returns 0.
            If (oretot > 24 And VALORE < 24.01) Or (oretot < 24.01 And VALORE > 24) Then
                stampavalore_new = 1
                PDFRPT.TextOut(VALORE & " *", sx, top)
            Else
                PDFRPT.TextOut(VALORE, sx, top)
                stampavalore_new = 0
            End If

        Else
            Select Case num_sett
                Case 1
                    VALORE_SETTIMANA_DIVERSA = VALORE
                    If num_mese = 1 Then
                        VALORE_SETTIMANA_DIVERSA = VALORE
                    Else
                        If SetttimanaPiena(num_mese - 1, 5) = 0 Then
                            VALORE_SETTIMANA_DIVERSA = VALORE + sett(num_mese - 1, 5)
                        Else
                            If SetttimanaPiena(num_mese - 1, 5) = 3 Then
                                VALORE_SETTIMANA_DIVERSA = VALORE + sett(num_mese - 1, 4)
                            End If
                        End If
                    End If

                Case 4
                    If SetttimanaPiena(num_mese, 5) = 3 Then
                        VALORE_SETTIMANA_DIVERSA = VALORE + sett(num_mese + 1, 1)
                    End If
                Case 5
                    VALORE_SETTIMANA_DIVERSA = VALORE + sett(num_mese + 1, 1)
            End Select
            ' Same 24-hour asterisk test and return values as the branch above.
            If (oretot > 24 And VALORE < 24.01) Or (oretot < 24.01 And VALORE > 24) Then
                stampavalore_new = 1
                PDFRPT.TextOut(VALORE & " *", sx, top)
            Else
                PDFRPT.TextOut(VALORE, sx, top)
                stampavalore_new = 0
            End If

        End If
        ' Restores 10-point text for whatever the caller prints next; the zero-value exit skips
        ' both the change and this reset.
        PDFRPT.FontHeight = 10
    End Function
End Module
