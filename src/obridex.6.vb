Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True while the MEMO page is being filled, so that only the user's edits show SALVA_MEMO.
    ''' </summary>
    Private caricamento_memo As Boolean

    ''' <summary>
    ''' Selecting an employer or a worker (also when other code sets SelectedNode) shows the pages
    ''' with its data, the worker's month on the CEDOLINO page and the node's memo.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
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
    End Sub

    ''' <summary>
    ''' Modifica and Cancella act on the employer, also when one of his workers is selected.
    ''' </summary>
    Private Sub modificadatore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles modificadatore.Click
        If TreeView1.SelectedNode.Level = 2 Then TreeView1.SelectedNode = TreeView1.SelectedNode.Parent
        crea_edit_dl = 1
        EDIT_CREATE_DATORE.ShowDialog()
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
    End Sub

    Private Sub modificalavoratore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles modificalavoratore.Click
        crea_edit_l = 1
        EDIT_CREATE_LAVORATORE.ShowDialog()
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
    Private Sub vedi_tutti_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vedi_tutti.CheckedChanged
        If Visible Then carica_albero_obridex()
    End Sub

    ''' <summary>
    ''' ESCI closes the database and the program.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        If DATABASE_NAME <> "" Then disconnetti()
        Me.Close()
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

End Class
