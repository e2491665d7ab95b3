Partial Public Class Stampa_ld09
    ''' <summary>
    ''' Sets the answer boxes to their starting values, sizes the window and centres it; only the
    ''' first answer starts at SI.
    ''' </summary>
    Private Sub Stampa_ld09_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "SI"
        ' Starts at NO, overriding the designer default, so the check below decides it.
        ComboBOx2.Text = "NO"
        ComboBox3.Text = "NO"
        ComboBox4.Text = "NO"
        ComboBox5.Text = "NO"
        ComboBOx6.Text = "NO"
        ComboBox7.Text = "NO"
        ComboBox8.Text = "NO"

        ' A meal or lodging amount other than 0 answers SI to board and lodging.
        If obridex.COLAZIONE.Text <> "0" Or obridex.pranzo.Text <> "0" Or obridex.CENA.Text <> "0" Or obridex.ALLOGGIO.Text <> "0" Then
            ComboBox2.Text = "SI"
        End If

        ' The size is set before CenterToScreen so the centring uses the final 930 by 650 size.
        Me.Width = 930
        Me.Height = 650
        Me.CenterToScreen()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The window closes even when the PDF step returns early without writing a file.
        Stampa_ld09_PDF()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The LD09 notification of the domestic employment of the selected worker, as a PDF in his
    ''' archive folder LD09, opened after writing: employer, worker, contract, hours, pay, board
    ''' and lodging, and the answers and notes of this window.
    ''' </summary>
    Sub Stampa_ld09_PDF()
        ' The path comes from the tooltip of the node selected in obridex.TreeView1, so a node
        ' must be selected there. An empty name returned by the check stops the whole print.
        Dim nomefile As String = stampa.verifica_se_doc_esiste_gia(archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\LD09\LD09", ".pdf")
        If nomefile = "" Then Exit Sub
        ' Runs before any text is written, because the pdf_ pay values in the pay line are read
        ' only after this call.
        carica_valori_per_pdf()
        ' The report object is created late-bound from its ProgID, so its methods and properties
        ' are resolved only at run time.
        Dim pdf As Object = CreateObject("PDFRPT.Report")
        pdf.BeginDoc(nomefile)
        Dim y As Double = 40
        ' The lambda captures y, so each call writes at the current height and moves down 13
        ' points. The extra y += 8 steps leave gaps between sections: the title sits at 40 and the
        ' employer line at 61.
        Dim riga = Sub(testo As String)
                       pdf.TextOut(testo, 40, y)
                       y += 13
                   End Sub
        pdf.FontHeight = 12
        pdf.FontBold = True
        riga("DENUNCIA DI RAPPORTO DI LAVORO DOMESTICO (MOD. LD09)")
        pdf.FontHeight = 9
        y += 8
        ' A natural-person employer is shown as surname and name; otherwise the company name is
        ' used.
        riga("DATORE DI LAVORO: " & If(obridex.persona_fisica.Checked, obridex.cognome_datore.Text & " " & obridex.nome_datore.Text, obridex.denominazione_datore.Text))
        pdf.FontBold = False
        riga("codice fiscale: " & obridex.codfisc_datore.Text & "   nato a " & obridex.natoa_datore.Text & " il " & obridex.natoil_datore.Text)
        riga("residente in " & obridex.indirizzo_datore.Text & " " & obridex.NUM_CIV_datore.Text & ", " & obridex.cap_datore.Text & " " & obridex.citta_datore.Text & " (" & obridex.provincia_datore.Text & ")")
        y += 8
        pdf.FontBold = True
        riga("LAVORATORE: " & obridex.cognome_lavoratore.Text & " " & obridex.nome_lavoratore.Text)
        pdf.FontBold = False
        riga("codice fiscale: " & obridex.codfisc_lavoratore.Text & "   sesso: " & obridex.sesso_lavoratore.Text & "   nato a " & obridex.natoa_lavoratore.Text & " il " & obridex.natoil_lavoratore.Text)
        riga("residente in " & obridex.indirizzo_lavoratore.Text & " " & obridex.NUM_CIV_LAVORATORE.Text & ", " & obridex.cap_lavoratore.Text & " " & obridex.citta_lavoratore.Text)
        y += 8
        pdf.FontBold = True
        riga("RAPPORTO DI LAVORO")
        pdf.FontBold = False
        riga("data di assunzione: " & obridex.assuntoil.Text & "   contratto: " & obridex.contratto.Text & "   livello: " & obridex.livello.Text & "   qualifica: " & obridex.qualifica.Text)
        riga("orario settimanale: " & obridex.tot_ore.Text & " ore   retribuzione " & If(obridex.CALC_RETR_ORA.Checked, "oraria: € " & pdf_retribuzione_oraria, "mensile: € " & pdf_retribuzione) & "   scatti: € " & pdf_valore_scatto)
        riga("vitto e alloggio (giornalieri): colazione € " & obridex.COLAZIONE.Text & ", pranzo € " & obridex.pranzo.Text & ", cena € " & obridex.CENA.Text & ", alloggio € " & obridex.ALLOGGIO.Text)
        y += 8
        ' Each pair is a question label and the control holding its answer, which gives eleven
        ' lines in this order. Line breaks in the label are turned into spaces so each question
        ' fits on one line.
        For Each domanda In {({Label1, ComboBox1}), ({Label2, ComboBox2}), ({Label3, ComboBox3}), ({Label4, ComboBox4}), ({Label5, PARENTELA}), ({Label6, ComboBox5}), ({Label7, ComboBox6}), ({Label8, ComboBox7}), ({Label9, ComboBox8}), ({Label10, NUMERO_DENUNCE}), ({Label11, DATA_DENUNCIA})}
            riga(Replace(domanda(0).Text, vbCrLf, " ") & ": " & domanda(1).Text)
        Next
        y += 8
        riga("NOTE PER IL LAVORATORE: " & Replace(NOTE_LAVORATORE.Text, vbCrLf, " "))
        riga("NOTE PER IL DATORE DI LAVORO: " & Replace(NOTE_DATORE.Text, vbCrLf, " "))
        ' The document is ended before ExecuteFile opens it, so the viewer gets the finished file.
        pdf.EndDoc()
        ExecuteFile(nomefile)
    End Sub
End Class
