' Saves the contribution-count window as an Excel workbook. The save button builds a file name
' from the title text after the colon and the worker's names on obridex, lets
' stampa.verifica_se_doc_esiste_gia settle the path, and waits while check_file_aperto reports the
' file in use. CREA_EXCEL_INFO then lays the visible labels out on a sheet, with
' FORMATTA_CELLA_EXCEL filling each cell. METTI_MENO_SE_NON_HA_VALORE rewrites a label with no
' usable number to "-".
Partial Public Class info
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the text with "-" when it is "NaN", non-numeric, or numerically zero; the return
    ''' value is always 0.
    ''' </summary>
    Function METTI_MENO_SE_NON_HA_VALORE(ByRef CONTROLLO As Label)
        METTI_MENO_SE_NON_HA_VALORE = 0
        If CONTROLLO.Text = "NaN" Then
            CONTROLLO.Text = "-"
        ElseIf Not IsNumeric(CONTROLLO.Text) Then
            CONTROLLO.Text = "-"
        ElseIf rendinumero(CONTROLLO.Text) = 0 Then
            CONTROLLO.Text = "-"
        End If
    End Function


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'SALVA SU EXCEL
        Dim tem, risp
        Dim msgtesto As String = "IL DOCUMENTO CHE VUOI SALVARE E' GIA' IN USO DA UN ALTRO PROGRAMMA. VUOI SCEGLIERE UN ALTRO NOME ?"
        Dim nome_salvataggio As String

        ' With no colon InStr gives 0, so the whole title is kept; "CONTRIBUTI:ABC" gives "ABC".
        nome_salvataggio = Strings.Right(TITOLO.Text, Len(TITOLO.Text) - InStr(TITOLO.Text, ":"))
        tem = archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\contributi\" & "conteggio_contributi_" & obridex.cognome_lavoratore.Text & "-" & obridex.nome_lavoratore.Text & nome_salvataggio
        tem = stampa.verifica_se_doc_esiste_gia(tem, ".xls")
        ' An empty path ends the save with the cursor reset.
        If tem = "" Then
            obridex.Cursor = Cursors.Default
            Exit Sub
        ElseIf tem <> "" Then
            Dim rispos As Object = check_file_aperto(tem)
            ' OK re-checks the same path; any other answer ends without saving.
            Do While rispos = 1
                risp = MsgBox(msgtesto, MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "SALVA INFO CONTRIBUTI")
                If risp = vbOK Then
                    If tem = "" Then
                    Else
                        rispos = check_file_aperto(tem)
                    End If
                Else
                    obridex.Cursor = Cursors.Default
                    Exit Sub
                End If
            Loop
            Call CREA_EXCEL_INFO(tem)
        End If
    End Sub

    Function FORMATTA_CELLA_EXCEL(ByRef CELLA, ByVal OGGETTO)
        FORMATTA_CELLA_EXCEL = 0
        ' Non-numeric text gets a leading apostrophe so Excel keeps it as literal text instead of
        ' converting it.
        If IsNumeric(OGGETTO.TEXT) Then
            CELLA.Value = rendinumero(OGGETTO.TEXT)
        Else
            CELLA.Value = "'" & OGGETTO.TEXT
        End If
        ' Labels with the InactiveCaption background leave the cell's default fill.
        If OGGETTO.backcolor.name = "InactiveCaption" Then
        Else
            CELLA.INTERIOR.COLOR = ColorTranslator.ToOle(OGGETTO.backcolor)
        End If
        CELLA.FONT.COLOR = ColorTranslator.ToOle(OGGETTO.FORECOLOR)
        ' Excel's xlLeft, xlCenter and xlRight for the label's left, centre and right alignments.
        CELLA.HorizontalAlignment = If(OGGETTO.TextAlign.ToString.EndsWith("Left"), -4131, If(OGGETTO.TextAlign.ToString.EndsWith("Center"), -4108, -4152))
        CELLA.FONT.BOLD = OGGETTO.FONT.BOLD
    End Function

    ''' <summary>
    ''' Writes the window to nomefile as an Excel sheet: each visible label in the cell of its row
    ''' and column on the window (labels less than half a label's height apart share a row or a
    ''' column), through FORMATTA_CELLA_EXCEL.
    ''' </summary>
    Sub CREA_EXCEL_INFO(ByVal nomefile As String)
        obridex.Cursor = Cursors.WaitCursor
        Dim etichette As List(Of Label) = Controls.OfType(Of Label)().Where(Function(etichetta) etichetta.Visible).ToList()
        Dim tolleranza As Integer = etichette.Min(Function(etichetta) etichetta.Height) \ 2
        ' Groups positions: sorted distinct values start a new row or column only when more than
        ' tolerance past the last start; tops 10, 14, 30 with tolerance 5 give starts 10 and 30.
        Dim posizioni = Function(valori As IEnumerable(Of Integer))
                            Dim inizi As New List(Of Integer)
                            For Each valore In valori.Distinct().OrderBy(Function(v) v)
                                If inizi.Count = 0 OrElse valore - inizi.Last() > tolleranza Then inizi.Add(valore)
                            Next
                            Return inizi
                        End Function
        Dim righe As List(Of Integer) = posizioni(etichette.Select(Function(etichetta) etichetta.Top))
        Dim colonne As List(Of Integer) = posizioni(etichette.Select(Function(etichetta) etichetta.Left))
        Dim xls As Object = CreateObject("Excel.Application")
        ' Keeps SaveAs from prompting when the file already exists.
        xls.DisplayAlerts = False
        Dim cartella As Object = xls.Workbooks.Add()
        For Each etichetta In etichette
            ' The last start not beyond the label, plus one for Excel's 1-based cells: top 14 maps
            ' to start 10, index 0, row 1.
            FORMATTA_CELLA_EXCEL(cartella.Worksheets(1).Cells(righe.FindLastIndex(Function(y) y <= etichetta.Top) + 1, colonne.FindLastIndex(Function(x) x <= etichetta.Left) + 1), etichetta)
        Next
        ' 56 is Excel's xlExcel8 format, the .xls type the path was checked for.
        cartella.SaveAs(nomefile, 56)
        cartella.Close()
        xls.Quit()
        obridex.Cursor = Cursors.Default
    End Sub
End Class
