Partial Public Class info
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a dash when the label reads "NaN", is not numeric, or is zero; always returns 0.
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

        ' Keeps the title after the first colon, e.g. "Info:ABC" gives "ABC"; with no colon the
        ' whole title is kept.
        nome_salvataggio = Strings.Right(TITOLO.Text, Len(TITOLO.Text) - InStr(TITOLO.Text, ":"))
        tem = archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\contributi\" & "conteggio_contributi_" & obridex.cognome_lavoratore.Text & "-" & obridex.nome_lavoratore.Text & nome_salvataggio
        tem = stampa.verifica_se_doc_esiste_gia(tem, ".xls")
        ' An empty path ends here without saving.
        If tem = "" Then
            obridex.Cursor = Cursors.Default
            Exit Sub
        ElseIf tem <> "" Then
            Dim rispos As Object = check_file_aperto(tem)
            ' OK re-checks the same path; any other answer sets 2, ending the loop.
            Do While rispos = 1
                risp = MsgBox(msgtesto, MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "SALVA INFO CONTRIBUTI")
                If risp = 1 Then
                    If tem = "" Then
                    Else
                        rispos = check_file_aperto(tem)
                    End If
                Else
                    rispos = 2
                End If
            Loop
            Call CREA_EXCEL_INFO(tem)
        End If
    End Sub

    Function FORMATTA_CELLA_EXCEL(ByRef CELLA, ByVal OGGETTO)
        FORMATTA_CELLA_EXCEL = 0
        If IsNumeric(OGGETTO.TEXT) Then
            CELLA.Value = rendinumero(OGGETTO.TEXT)
        Else
            ' The leading apostrophe makes Excel store the value as text.
            CELLA.Value = "'" & OGGETTO.TEXT
        End If
        ' An InactiveCaption background leaves the cell fill unchanged.
        If OGGETTO.backcolor.name = "InactiveCaption" Then
        Else
            CELLA.INTERIOR.COLOR = OGGETTO.backcolor
        End If
        CELLA.FONT.COLOR = OGGETTO.FORECOLOR
        CELLA.HorizontalAlignment = rendinumero(Strings.Left(OGGETTO.TextAlign, 1))
        CELLA.FONT.BOLD = OGGETTO.FONT.BOLD
    End Function
End Class
