Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True while the MEMO page is being filled, so that only the user's edits show SALVA_MEMO.
    ''' </summary>
    Private caricamento_memo As Boolean

    ''' <summary>
    ''' Selecting an employer or a worker (also when other code sets SelectedNode) shows the pages
    ''' with its data, the worker's month on the CEDOLINO page and the node's memo. The payslip
    ''' actions are offered again only when prepara_cedolino prepares a worker's month.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        command1.Visible = False
        command2.Visible = False
        bottone13a.Visible = False
        vedi_cedolino.Items.Clear()
        ripristina_cedolino.Items.Clear()
        If e.Node.Level = 0 Then Exit Sub
        Cursor = Cursors.WaitCursor
        tabella.Visible = True
        Picture1.Visible = False
        carica_pagine_nodo()
        If e.Node.Level = 1 Then tabella.SelectedTab = TabPage1
        If e.Node.Level = 2 And rendi_data_vuota(assuntoil.Text) = 0 Then prepara_cedolino()
        carica_memo()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The CEDOLINO page for the worker on the pages, in the order clickSUfestivita_Click uses:
    ''' his month with all its holidays, the minimum pay check, no absences yet, the entry controls,
    ''' the layout and the hours.
    ''' </summary>
    Private Sub prepara_cedolino()
        Array.Clear(togli_festivita, 0, togli_festivita.Length)
        attiva_patrono = 0
        caricatabella()
        controlla_minimi_retributivi_dopo_caricamento_lavoratore_obridex()
        azzera_giorni_assenza()
        causale.Visible = True
        LabelOREDALAL.Visible = True
        command3.Visible = True
        causale_dal.Visible = True
        causale_al.Visible = True
        causale_ore.Visible = True
        command3.Enabled = True
        command2.Visible = True
        command1.Visible = True
        TipoCedolino = 1
        formatta_tabella()
        CALCOLA_ORE_LAVORATE()
        elenca_cedolini()
    End Sub

    ''' <summary>
    ''' The menu acts on the node under the mouse, which it selects, and offers what fits it:
    ''' employers anywhere, a worker's employer from the worker too, the worker's own items only on
    ''' a worker.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim nodo As TreeNode = TreeView1.GetNodeAt(TreeView1.PointToClient(Control.MousePosition))
        If nodo IsNot Nothing Then TreeView1.SelectedNode = nodo
        Dim livello_nodo As Integer = If(TreeView1.SelectedNode Is Nothing, 0, TreeView1.SelectedNode.Level)
        modificadatore.Enabled = livello_nodo >= 1
        cancelladatore.Enabled = livello_nodo >= 1
        aggiungilavoratore.Enabled = livello_nodo >= 1
        modificalavoratore.Enabled = livello_nodo = 2
        cancellalavoratore.Enabled = livello_nodo = 2
    End Sub

    Private Sub aggiungiDatore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aggiungiDatore.Click
        crea_edit_dl = 0
        EDIT_CREATE_DATORE.ShowDialog()
        EDIT_CREATE_DATORE.Dispose()
    End Sub

    ''' <summary>
    ''' Modifica and Cancella act on the employer, also when one of his workers is selected.
    ''' </summary>
    Private Sub modificadatore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles modificadatore.Click
        If TreeView1.SelectedNode.Level = 2 Then TreeView1.SelectedNode = TreeView1.SelectedNode.Parent
        crea_edit_dl = 1
        EDIT_CREATE_DATORE.ShowDialog()
        EDIT_CREATE_DATORE.Dispose()
    End Sub

    Private Sub cancelladatore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancelladatore.Click
        If TreeView1.SelectedNode.Level = 2 Then TreeView1.SelectedNode = TreeView1.SelectedNode.Parent
        If MsgBox("Cancellare il datore di lavoro " & TreeView1.SelectedNode.Text & " con i suoi lavoratori e i loro cedolini?", vbYesNo) <> vbYes Then Exit Sub
        Dim dl_id As Object = Val(TreeView1.SelectedNode.ToolTipText)
        cancella_lavoratori("dl_id = ?", dl_id)
        apri_con_parametri(rsEsegui, "DELETE FROM TABLE_MEMO WHERE cod_datore = ?", dl_id)
        apri_con_parametri(rsEsegui, "DELETE FROM Datoredilavoro WHERE dl_id = ?", dl_id)
        tabella.Visible = False
        Picture1.Visible = True
        carica_albero_obridex()
    End Sub
    ''' <summary>
    ''' Aggiungi lavoratore adds a worker for the selected employer (or the selected worker's);
    ''' Modifica lavoratore edits the selected worker.
    ''' </summary>
    Private Sub aggiungilavoratore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles aggiungilavoratore.Click
        crea_edit_l = 0
        EDIT_CREATE_LAVORATORE.ShowDialog()
        EDIT_CREATE_LAVORATORE.Dispose()
    End Sub

    Private Sub modificalavoratore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles modificalavoratore.Click
        crea_edit_l = 1
        EDIT_CREATE_LAVORATORE.ShowDialog()
        EDIT_CREATE_LAVORATORE.Dispose()
    End Sub

    Private Sub cancellalavoratore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancellalavoratore.Click
        If MsgBox("Cancellare il lavoratore " & TreeView1.SelectedNode.Text & " con i suoi cedolini?", vbYesNo) <> vbYes Then Exit Sub
        cancella_lavoratori("l_id = ?", Val(TreeView1.SelectedNode.ToolTipText))
        tabella.Visible = False
        Picture1.Visible = True
        carica_albero_obridex()
    End Sub
    ''' <summary>
    ''' Cerca..: the search window, whose rows select their employer or worker in the tree. Its
    ''' Load puts the cursor back.
    ''' </summary>
    Private Sub Button_SEARCH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_SEARCH.Click
        Me.Cursor = Cursors.WaitCursor
        search.Show()
    End Sub
    ''' <summary>
    ''' conferma: writes the hours of causale_ore into the row of the chosen causale for the days
    ''' from causale_dal to causale_al (one day when al is empty), then recalculates the month. A
    ''' causale counted by the day takes the day's planned hours when no hours are given. Choosing
    ''' ON first asks the night-presence hourly rate.
    ''' </summary>
    Private Sub command3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles command3.Click
        Dim dal As Integer = Val(causale_dal.Text)
        Dim al As Integer = If(Strings.Trim(causale_al.Text) = "", dal, Val(causale_al.Text))
        Dim ore As Double = rendinumero(causale_ore.Text)
        Dim giorno, riga As Integer
        If causale.SelectedItems.Count = 0 Then
            MsgBox("Attenzione : scegliere una causale")
            Exit Sub
        End If
        If dal < 1 Or al < dal Or al > Date.DaysInMonth(mese_da_calcolare().Year, mese_da_calcolare().Month) Then
            MsgBox("Attenzione : giorni non validi per il mese di calcolo")
            Exit Sub
        End If
        riga = Array.IndexOf(codici_causali, causale.SelectedItems(0).Text)
        ' Column 3 of causaleoraria is calcoloagiorno.
        If ore = 0 And Not Enumerable.Range(0, 51).Any(Function(r) causaleoraria(r, 0) = codici_causali(riga) AndAlso rendinumero(causaleoraria(r, 3)) = 1) Then
            MsgBox("Attenzione : inserire le ore")
            Exit Sub
        End If
        If codici_causali(riga) = "ON" Then compila_retributione_oraria_per_ore_presenza_notturna.ShowDialog()
        For giorno = dal To al
            Dim valore As Double = If(ore > 0, ore, rendinumero(ORE_LAVORATE(giorno).Text))
            righe_causali()(riga)(giorno).Text = If(valore > 0, Format(valore, "0.##"), "")
        Next giorno
        formatta_tabella()
        CALCOLA_ORE_LAVORATE()
    End Sub

    Private Sub causale_ore_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles causale_ore.KeyPress
        If CHECKDIGITINPUT(e.KeyChar, causale_ore.Text) = 0 Then e.KeyChar = Chr(9)
    End Sub

    Private Sub causale_giorni_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles causale_dal.KeyPress, causale_al.KeyPress
        If CHECKDIGIT(e.KeyChar, sender.Text) = 0 Then e.KeyChar = Chr(9)
    End Sub

    ''' <summary>
    ''' A column click sorts the causali by that column, ascending and then descending, as the
    ''' search window sorts; the header shows "> " or "< ".
    ''' </summary>
    Private Sub causale_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles causale.ColumnClick
        Dim ordine As SortOrder = If(m_SortingColumn Is causale.Columns(e.Column) AndAlso m_SortingColumn.Text.StartsWith("> "), SortOrder.Descending, SortOrder.Ascending)
        If m_SortingColumn IsNot Nothing Then m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        m_SortingColumn = causale.Columns(e.Column)
        m_SortingColumn.Text = If(ordine = SortOrder.Ascending, "> ", "< ") & m_SortingColumn.Text
        causale.ListViewItemSorter = New ListViewComparer(e.Column, ordine)
        causale.Sort()
    End Sub

    ''' <summary>
    ''' FESTIVITA' ?: puts back the holidays taken off the month by clicking their "F" and reloads
    ''' the sheet as a click on a holiday does.
    ''' </summary>
    Private Sub BOTTONE_FESTIVITA_Click()
        Non_fare_domande = 1
        prepara_cedolino()
        Non_fare_domande = 0
    End Sub
    ''' <summary>
    ''' IMPOSTA CARTELLA PER ARCHIVIO: the folder dialog, whose Activated handler stores the choice
    ''' and builds the archive.
    ''' </summary>
    Private Sub arbutton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles arbutton2.Click
        folderbrowse.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ARCHIVIO page shows the archive as the folders stand now. The CEDOLINO page calculates
    ''' the worker's month again on showing, since the calculation reads which days of its grid show.
    ''' </summary>
    Private Sub tabella_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabella.SelectedIndexChanged
        If tabella.SelectedTab Is TabPage6 Then crea_struttura_archivio()
        If tabella.SelectedTab Is TabPage4 AndAlso TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Level = 2 Then CALCOLA_ORE_LAVORATE()
    End Sub

    Private Sub archivio_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles archivio.NodeMouseDoubleClick
        If IO.File.Exists(e.Node.ToolTipText) Then ExecuteFile(e.Node.ToolTipText)
    End Sub

    ''' <summary>
    ''' A folder can get a new sub-folder or a copied file; a file or a folder below the archive
    ''' folder can be deleted.
    ''' </summary>
    Private Sub archivio_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles archivio.AfterSelect
        CREA_NODO.Enabled = IO.Directory.Exists(e.Node.ToolTipText)
        SPOSTA_FILE.Enabled = CREA_NODO.Enabled
        CANCELLA_NODO.Enabled = e.Node.Level > 0
    End Sub

    Private Sub CREA_NODO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CREA_NODO.Click
        Dim nome As String = Strings.Trim(InputBox("nome della nuova cartella", CREA_NODO.Text))
        If nome = "" Then Exit Sub
        IO.Directory.CreateDirectory(IO.Path.Combine(archivio.SelectedNode.ToolTipText, nome))
        crea_struttura_archivio()
    End Sub

    Private Sub CANCELLA_NODO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CANCELLA_NODO.Click
        Dim percorso As String = archivio.SelectedNode.ToolTipText
        If MsgBox("Cancellare " & percorso & " ?", vbYesNo) <> vbYes Then Exit Sub
        If IO.Directory.Exists(percorso) Then IO.Directory.Delete(percorso, True) Else IO.File.Delete(percorso)
        crea_struttura_archivio()
    End Sub

    Private Sub SPOSTA_FILE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPOSTA_FILE.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        IO.File.Copy(OpenFileDialog1.FileName, IO.Path.Combine(archivio.SelectedNode.ToolTipText, IO.Path.GetFileName(OpenFileDialog1.FileName)), True)
        crea_struttura_archivio()
    End Sub
    Private Sub vedi_tutti_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vedi_tutti.CheckedChanged
        If Visible Then carica_albero_obridex()
    End Sub

    ''' <summary>
    ''' ESCI closes the program, then the database: closing validates the pages' boxes, whose
    ''' handlers may still read it.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Close()
        If DATABASE_NAME <> "" Then disconnetti()
    End Sub

    ''' <summary>
    ''' The tax-code check page, as the worker dialog's own "?" opens it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ExecuteFile("https://telematici.agenziaentrate.gov.it/VerificaCF/Scegli.jsp")
    End Sub

    ''' <summary>
    ''' TABLE_MEMO keys of the selected node: an employer's memo has cod_lavoratore 0, a worker's
    ''' cod_datore 0.
    ''' </summary>
    Private Function chiavi_memo() As Object()
        If TreeView1.SelectedNode.Level = 1 Then Return {Val(TreeView1.SelectedNode.ToolTipText), 0}
        Return {0, Val(TreeView1.SelectedNode.ToolTipText)}
    End Function

    ''' <summary>
    ''' The memo of the selected node into the MEMO page, which comes to the front when the memo
    ''' is marked to stay in the foreground.
    ''' </summary>
    Private Sub carica_memo()
        caricamento_memo = True
        TESTO_MEMO.Text = ""
        PORTAINPRIMOPIANO.Checked = False
        apri_con_parametri(TABSET_edit, "SELECT * FROM TABLE_MEMO WHERE cod_datore = ? AND cod_lavoratore = ?", chiavi_memo())
        If Not TABSET_edit.EOF Then
            TESTO_MEMO.Text = TABSET_edit.Fields("TESTO").Value & ""
            PORTAINPRIMOPIANO.Checked = rendinumero(TABSET_edit.Fields("inprimopiano").Value) = 1
        End If
        TABSET_edit.Close()
        SALVA_MEMO.Visible = False
        If PORTAINPRIMOPIANO.Checked Then tabella.SelectedTab = TabPage8
        caricamento_memo = False
    End Sub

    Private Sub TESTO_MEMO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TESTO_MEMO.TextChanged, PORTAINPRIMOPIANO.CheckedChanged
        If Not caricamento_memo Then SALVA_MEMO.Visible = True
    End Sub

    ''' <summary>
    ''' Saves the memo of the selected node, adding its row the first time.
    ''' </summary>
    Private Sub SALVA_MEMO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SALVA_MEMO.Click
        Dim chiavi() As Object = chiavi_memo()
        apri_con_parametri(TABSET_edit, "SELECT * FROM TABLE_MEMO WHERE cod_datore = ? AND cod_lavoratore = ?", chiavi)
        If TABSET_edit.EOF Then
            TABSET_edit.AddNew()
            TABSET_edit!cod_datore = chiavi(0)
            TABSET_edit!cod_lavoratore = chiavi(1)
        End If
        TABSET_edit!TESTO = TESTO_MEMO.Text
        TABSET_edit!inprimopiano = If(PORTAINPRIMOPIANO.Checked, 1, 0)
        TABSET_edit.Update()
        TABSET_edit.Close()
        SALVA_MEMO.Visible = False
    End Sub

    ''' <summary>
    ''' The month's contributions week by week, for the worker whose month is on the CEDOLINO page.
    ''' </summary>
    Private Sub info_calcoli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles info_calcoli.Click
        Using finestra As New info
            finestra.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The month is calculated again when the TFR advance or the correction (amount, text, counted
    ''' for TFR) is changed.
    ''' </summary>
    Private Sub correzione_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tfr_anticipato_mese.Validated, varie_esenticontributi.Validated, descr_varie_esenticontributi.Validated, includi_correzione.CheckedChanged
        If TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Level = 2 Then CALCOLA_ORE_LAVORATE()
    End Sub


    ''' <summary>
    ''' The draft payslip of the month, written to a new file of the temporary folder and opened.
    ''' </summary>
    Private Sub command1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles command1.Click
        Dim nomefile As String = IO.Path.Combine(IO.Path.GetTempPath(), "facsimile_cedolino_" & Format(Now, "yyyyMMddHHmmss") & ".pdf")
        stampa.stampa_cedolino(nomefile, "FACSIMILE CEDOLINO")
        ExecuteFile(nomefile)
    End Sub

    Private Sub command2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles command2.Click
        registra_cedolino()
    End Sub

    ''' <summary>
    ''' The 13th month on the payslip in turn: with the month, alone, left out.
    ''' </summary>
    Private Sub bottone13a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bottone13a.Click
        Dim scelte() As String = {"stampa tredicesima", "solo 13a", "Annulla stampa 13ma"}
        bottone13a.Text = scelte((Array.IndexOf(scelte, bottone13a.Text) + 1) Mod scelte.Length)
        CALCOLA_ORE_LAVORATE()
    End Sub

    Private Sub vedi_cedolino_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles vedi_cedolino.SelectionChangeCommitted
        Dim nomefile As String = percorso_locale(file_cedolino(CDate("01/" & vedi_cedolino.SelectedItem)) & ".pdf")
        If IO.File.Exists(nomefile) Then
            ExecuteFile(nomefile)
        Else
            MsgBox("Il cedolino di " & vedi_cedolino.SelectedItem & " non è nell'archivio")
        End If
    End Sub

    Private Sub ripristina_cedolino_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ripristina_cedolino.SelectionChangeCommitted
        If MsgBox("Riportare il lavoratore al cedolino di " & ripristina_cedolino.SelectedItem & "? I cedolini registrati dopo saranno cancellati.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ripristina cedolino") = MsgBoxResult.Yes Then
            ripristina_al_cedolino(CDate("01/" & ripristina_cedolino.SelectedItem))
        End If
    End Sub

    ''' <summary>
    ''' The letters of the STAMPE page, for the selected worker, into his archive folder LETTERE.
    ''' </summary>
    Private Sub lettere_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles arbutton_6.Click, arbutton_7.Click, arbutton_2.Click, arbutton_3.Click, arbutton_1.Click, arbutton_13.Click
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Level <> 2 Then Exit Sub
        Dim al_lavoratore As Func(Of String) = AddressOf DOC_OK_rendi_testo_destinatario
        Dim alla_pubblica_sicurezza As Func(Of String) = AddressOf DOC_OK_rendi_testo_destinatario_aut_pub_sicurezza_raccomandata
        If sender Is arbutton_6 Then DOC_OK_STAMPA_LETTERA_ASSUNZIONE()
        If sender Is arbutton_7 Then DOC_OK_STAMPA_LETTERA("LETTERA_LICENZIAMENTO", al_lavoratore, "Lettera di licenziamento.", AddressOf DOC_OK_rendi_testo_lettera_di_licenziamento)
        If sender Is arbutton_2 Then DOC_OK_STAMPA_LETTERA("INIZIO_OSPITALITA", alla_pubblica_sicurezza, "Comunicazione di inizio ospitalità.", AddressOf DOC_OK_rendi_testo_inizio_ospitalita_extracomunitari)
        If sender Is arbutton_3 Then DOC_OK_STAMPA_LETTERA("FINE_OSPITALITA", alla_pubblica_sicurezza, "Comunicazione di fine ospitalità.", AddressOf DOC_OK_rendi_testo_fine_ospitalita_extracomunitari)
        If sender Is arbutton_1 Then DOC_OK_STAMPA_LETTERA("NULLA_A_PRETENDERE", Function() "", "Dichiarazione di nulla a pretendere.", AddressOf DOC_OK_rendi_testo_nulla_a_pretendere)
        If sender Is arbutton_13 Then DOC_OK_STAMPA_LETTERA("LETTERA", al_lavoratore, "", Function() "")
    End Sub

    ''' <summary>
    ''' The statements of the STAMPE page for the selected worker and a year asked to the user,
    ''' opened once written; the LD09 form.
    ''' </summary>
    Private Sub prospetti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles arbutton_4.Click, arbutton_5.Click, arbutton_11.Click, command5.Click
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Level <> 2 Then Exit Sub
        If sender Is command5 Then
            Using modulo As New Stampa_ld09
                modulo.ShowDialog()
            End Using
            Exit Sub
        End If
        Dim anno As Integer = chiedi_anno()
        If anno = 0 Then Exit Sub
        Dim nomefile As String = If(sender Is arbutton_4, stampa_CUD(anno), If(sender Is arbutton_5, stampa_contributi_trimestrali(anno), stampa_contributi_DEDUCIBILI(anno)))
        If nomefile <> "" Then ExecuteFile(nomefile)
    End Sub

    Private Sub ARBUTTON3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARBUTTON3.Click
        Using finestra As New form_stampe
            finestra.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' A dated copy of the database, then its compaction; the message tells where the copy is.
    ''' </summary>
    Private Sub ARButton_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARButton_8.Click
        Dim copia As String = fai_backup_db()
        If compattaDB(DATABASE_NAME) = 0 Then
            MsgBox("Copia della base dati salvata in " & copia & vbNewLine & "Base dati compattata.", MsgBoxStyle.Information, "Backup")
        Else
            MsgBox("Copia della base dati salvata in " & copia & vbNewLine & "Impossibile compattare la base dati.", MsgBoxStyle.Exclamation, "Backup")
        End If
    End Sub

    Private Sub controllatabelle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles controllatabelle.Click
        aggiorna_tabelle()
        MsgBox("Tabelle contrattuali controllate e aggiornate.", MsgBoxStyle.Information)
    End Sub

    Private Sub ARButton_14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ARButton_14.Click
        controlla_aggiornamenti(0)
    End Sub

    ''' <summary>
    ''' Remote assistance: the program beside this one, downloaded first when it is not there.
    ''' </summary>
    Private Sub HELP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HELP.Click
        Dim assistenza As String = percorso_locale(Application.StartupPath & "\supremo.exe")
        If Not IO.File.Exists(assistenza) Then
            Using scaricamento As New download_iperiusremote
                scaricamento.ShowDialog()
            End Using
        End If
        If IO.File.Exists(assistenza) Then ExecuteFile(assistenza)
    End Sub
End Class
