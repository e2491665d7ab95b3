Partial Module stampa
    ''' <summary>
    ''' The file a document is written to: base &amp; ext, with its folder made when missing. When
    ''' the file is already there the user chooses: Sì overwrites it, No keeps it and gives the
    ''' first free base_1, base_2... name, Annulla gives "" and nothing is written.
    ''' </summary>
    Public Function verifica_se_doc_esiste_gia(ByVal base As String, ByVal ext As String) As String
        Dim nome As String = percorso_locale(base & ext)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(nome))
        If Not IO.File.Exists(nome) Then Return nome
        Select Case MsgBox("IL DOCUMENTO " & nome & " ESISTE GIA'. VUOI SOSTITUIRLO ?" & vbNewLine & "(NO: LO SALVA CON UN ALTRO NOME)", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "DOCUMENTO GIA' ESISTENTE")
            Case MsgBoxResult.Yes
                Return nome
            Case MsgBoxResult.Cancel
                Return ""
        End Select
        Dim numero As Integer = 1
        Do While IO.File.Exists(percorso_locale(base & "_" & numero & ext))
            numero += 1
        Loop
        Return percorso_locale(base & "_" & numero & ext)
    End Function

    ''' <summary>
    ''' The pay amounts of the selected worker the letters print, as text in the program's number
    ''' format: hourly and monthly pay, minimum, scatti, superminimi, allowances, bonus, sundries.
    ''' </summary>
    Public Sub carica_valori_per_pdf()
        Dim importo = Function(casella As TextBox) Format(rendinumero(casella.Text), "standard")
        pdf_retribuzione_oraria = importo(obridex.retribuzione_oraria)
        pdf_retribuzione = importo(obridex.retribuzione_lorda)
        pdf_paga_base = importo(obridex.paga_base)
        pdf_valore_scatto = importo(obridex.bonus_scatti)
        pdf_super_minimo_NON_assorbibile = importo(obridex.super_minimo_NON_assorbibile)
        pdf_super_minimo = importo(obridex.super_minimo)
        pdf_indennita = importo(obridex.indennita)
        pdf_indennita_ART_34 = importo(obridex.indennità_art34)
        pdf_premio = importo(obridex.premio)
        pdf_varie = importo(obridex.varie)
    End Sub

    ''' <summary>
    ''' Writes a letter of the selected worker into his archive folder LETTERE as nome, the way the
    ''' hiring letter is written (a Word .doc when Word is there, else .rtf), and opens it: the
    ''' employer's header and tax code, the addressee block, "OGGETTO: " and oggetto when there is
    ''' one, and the body. Nothing is written when the user gives up the file name.
    ''' </summary>
    Public Function DOC_OK_STAMPA_LETTERA(ByVal nome As String, ByVal destinatario As Func(Of String), ByVal oggetto As String, ByVal corpo As Func(Of String)) As Integer
        DOC_OK_STAMPA_LETTERA = 0
        Dim esiste As Integer = verifica_se_esiste_word_installato()
        Dim nomedoc As String = verifica_se_doc_esiste_gia(archivio_dir & obridex.TreeView1.SelectedNode.ToolTipText & "\LETTERE\" & nome, If(esiste = 1, ".doc", ".rtf"))
        If nomedoc = "" Then Exit Function
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture("it-it")
        Dim parti As New List(Of Tuple(Of String, Font)) From {
            Tuple.Create(DOC_OK_rendi_testo_intestazione_sinistra(), New Font("Calibri", 12, FontStyle.Bold)),
            Tuple.Create("cod. fisc. : " & UCase(obridex.codfisc_datore.Text) & vbNewLine & vbNewLine & vbNewLine, New Font("Calibri", 8, FontStyle.Bold)),
            Tuple.Create(destinatario() & vbNewLine & vbNewLine, New Font("Calibri", 11, FontStyle.Regular)),
            Tuple.Create(If(oggetto = "", "", "OGGETTO: " & oggetto & vbNewLine & vbNewLine), New Font("Calibri", 12, FontStyle.Bold)),
            Tuple.Create(corpo(), New Font("Calibri", 11, FontStyle.Regular))}
        Try
            If esiste = 1 Then
                Dim word As New Microsoft.Office.Interop.Word.Application
                word.Visible = True
                word.Documents.Add()
                For Each parte In parti
                    word.Selection.Font.Size = parte.Item2.Size
                    word.Selection.Font.Bold = parte.Item2.Bold
                    word.Selection.TypeText(parte.Item1)
                Next
                word.ActiveDocument.SaveAs(nomedoc)
            Else
                obridex.RichTextBox1.Clear()
                For Each parte In parti
                    Dim inizio As Integer = obridex.RichTextBox1.TextLength
                    obridex.RichTextBox1.AppendText(parte.Item1)
                    obridex.RichTextBox1.Select(inizio, obridex.RichTextBox1.TextLength - inizio)
                    obridex.RichTextBox1.SelectionFont = parte.Item2
                Next
                obridex.RichTextBox1.Select(0, 0)
                System.IO.File.WriteAllText(nomedoc, rtf_lettera())
                ExecuteFile(nomedoc)
            End If
        Catch
            MsgBox("NON RIESCO A SALVARE IL DOCUMENTO CREATO!!")
        End Try
    End Function

    ''' <summary>
    ''' The RTF of RichTextBox1 as readers take it. Mono's writer gives a character above U+00FF as
    ''' \' with more hex digits than the two a reader takes, and in a run holding a backslash it
    ''' doubles the backslashes of the run's first characters, its own \' among them, but not the
    ''' later ones. Walking the text beside the RTF tells escapes, literal backslashes and control
    ''' words apart: each character is written again as \'xx, \uN? or \\.
    ''' </summary>
    Public Function rtf_lettera() As String
        Dim rtf As String = obridex.RichTextBox1.Rtf
        Dim testo As String = obridex.RichTextBox1.Text.Replace(vbCr, "").Replace(vbLf, "")
        Dim i As Integer = rtf.IndexOf("\pard"), j As Integer = 0
        Dim uscita As New System.Text.StringBuilder(rtf.Substring(0, i))
        Do While i < rtf.Length
            Dim c As Char = If(j < testo.Length, testo(j), ChrW(0))
            Dim escape As String = "\'" & Hex(AscW(c))
            Dim segue = Function(s As String) String.CompareOrdinal(rtf, i, s, 0, s.Length) = 0
            Dim uguali As Integer = Math.Min(3, testo.Length - j - 1)
            If AscW(c) > 127 AndAlso (segue(escape) Or segue("\" & escape)) Then
                i += If(segue(escape), 0, 1) + escape.Length
                uscita.Append(If(AscW(c) > 255, "\u" & AscW(c) & "?", escape))
                j += 1
            ElseIf c = "\" AndAlso (segue("\\") Or String.CompareOrdinal(rtf, i + 1, testo, j + 1, uguali) = 0) Then
                i += If(segue("\\"), 2, 1)
                uscita.Append("\\")
                j += 1
            ElseIf rtf(i) = "\" Then
                ' A control word with its number and the space that ends it, or a control symbol.
                Dim parola = System.Text.RegularExpressions.Regex.Match(rtf.Substring(i), "^\\([a-z]+-?[0-9]* ?|'[0-9A-Fa-f]{2}|[\s\S]?)")
                uscita.Append(parola.Value)
                If parola.Length = 2 AndAlso parola.Value(1) = c Then j += 1
                i += parola.Length
            Else
                If rtf(i) = c Then j += 1
                uscita.Append(rtf(i))
                i += 1
            End If
        Loop
        Return uscita.ToString()
    End Function
End Module
