Module CARICA_DATI
    Private Sub imposta_valori_cassa()
        Dim ALGO_ As Date, mese_successivo As Object, anno_succ As String
        Dim data_successiva As Date
        Dim mese As String
        ' When no month was ever calculated, the next month is the hire month. If rendi_data_vuota
        ' also returns 1 for the hire date, the rates are left unchanged.
        If rendi_data_vuota(obridex.ultimo_mese_calcolato.Text) = 1 Then
            'se NON è stato mai calcolato è la prima volta
            If rendi_data_vuota(obridex.assuntoil.Text) = 1 Then Exit Sub

            mese_successivo = obridex.assuntoil.Text
            ' assuntoil is read as dd/mm/yyyy, so characters 4-5 are the month and the last four
            ' are the year.
            mese = Mid(obridex.assuntoil.Text, 4, 2)
            anno_succ = Right(obridex.assuntoil.Text, 4)

        Else
            ' ultimo_mese_calcolato text starts with the two-digit month. December rolls to
            ' January of the next year, so "12/2020" gives 01/01/2021.
            If Left(obridex.ultimo_mese_calcolato.Text, 2) = 12 Then
                mese = "01"
                anno_succ = Right(obridex.ultimo_mese_calcolato.Text, 4) + 1

            Else
                mese = Left(obridex.ultimo_mese_calcolato.Text, 2) + 1
                anno_succ = Right(obridex.ultimo_mese_calcolato.Text, 4)
            End If
        End If
        ' The month comes first here and the day is always 01.
        data_successiva = CDate(mese & "/01/" & anno_succ)
        ALGO_ = "#01/01/2021#"

        ' Months before January 2021 use 1% worker and 2% employer; from January 2021 on, 2% and
        ' 4%.
        If data_successiva < ALGO_ Then
            cassa_carico_lavoratore = 0.01
            cassa_carico_datore = 0.02
        Else
            cassa_carico_lavoratore = 0.02
            cassa_carico_datore = 0.04
        End If


    End Sub
    ''' <summary>
    ''' Returns "year/Italian month name", e.g. 15/03/2021 gives "2021/marzo". Date.Month is always
    ''' 1 to 12, so a case always matches.
    ''' </summary>
    Function rendi_anno_mese(testo) As String
        Dim DataValue As Date, yearParte As Object
        Dim monthParte As Object
        rendi_anno_mese = ""
        DataValue = CDate(testo)


        monthParte = DataValue.Month
        yearParte = DataValue.Year
        Select Case monthParte
            Case 1
                rendi_anno_mese = Format(yearParte, "") & "/gennaio"
            Case 2
                rendi_anno_mese = Format(yearParte, "") & "/febbraio"
            Case 3
                rendi_anno_mese = Format(yearParte, "") & "/marzo"
            Case 4
                rendi_anno_mese = Format(yearParte, "") & "/aprile"
            Case 5
                rendi_anno_mese = Format(yearParte, "") & "/maggio"
            Case 6
                rendi_anno_mese = Format(yearParte, "") & "/giugno"
            Case 7
                rendi_anno_mese = Format(yearParte, "") & "/luglio"
            Case 8
                rendi_anno_mese = Format(yearParte, "") & "/agosto"
            Case 9
                rendi_anno_mese = Format(yearParte, "") & "/settembre"
            Case 10
                rendi_anno_mese = Format(yearParte, "") & "/ottobre"
            Case 11
                rendi_anno_mese = Format(yearParte, "") & "/novembre"
            Case 12
                rendi_anno_mese = Format(yearParte, "") & "/dicembre"
        End Select

    End Function
    Public Function carica_albero_obridex() As Integer
        Dim N_LAVORATORI_EFFETTIVI As Integer = 0
        Dim numero_datori As Integer
        Dim N_D0 As Object
        Dim TREE_datoreatri As New TreeNode("D0")
        Dim datore As New TreeNode("D1")
        Dim TREE_LAVORATORI As New TreeNode("D2")
        Dim NOMEMESE As String
        Dim ULTIMO_MESE As String
        Dim sqlstring As String
        Dim lavoratore_in As String
        Dim terminati As Integer
        Dim n_datori As Integer
        Dim ly As Integer
        Const CICLO_VERO As Boolean = False
        If CICLO_VERO Then
            sqlstring = "SELECT * FROM Datoredilavoro where dl_id <> 16"
            TABSET_edit.Open(sqlstring)

            numero_datori = TABSET_edit.RecordCount
            TABSET_edit.Close()

            If numero_datori <= 2 Then
                sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
            Else
                MsgBox("CON L'ATTUALE VERSIONE NON E' POSSIBILE VISUALIZZARE PIU' DI 2 DATORI DI LAVORO!")
                sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
                numero_datori = 2
            End If
        Else
            sqlstring = "SELECT * FROM Datoredilavoro order by cognome, nome"
        End If
        TAB_DATORE.Open(sqlstring)
        ' The tree is rebuilt from scratch. The "archivio completo" root is the only top node,
        ' which is why index 0 is expanded at the end.
        obridex.TreeView1.Nodes.Clear()
        TREE_datoreatri = New TreeNode("archivio completo")
        obridex.TreeView1.Nodes.Add(TREE_datoreatri)
        TREE_datoreatri.ImageKey = "CARTELLA_APERTA_VERDE"
        TREE_datoreatri.SelectedImageKey = TREE_datoreatri.ImageKey

        N_D0 = 0
        NOMEMESE = ""
        n_datori = 0

        Do While Not TAB_DATORE.EOF

            If obridex.vedi_tutti.Checked Then
                lavoratore_in = "SELECT * FROM(lavoratore) WHERE lavoratore.dl_id  = " & TAB_DATORE.Fields("dl_id").Value & " ORDER BY lavoratore.cognome"
                datore = New TreeNode(TAB_DATORE.Fields("cognome").Value & " " & TAB_DATORE.Fields("nome").Value)
                ' The tooltip carries dl_id as text; worker nodes carry l_id the same way.
                datore.ToolTipText = CStr(TAB_DATORE.Fields("dl_id").Value)
                TREE_datoreatri.Nodes.Add(datore)
                datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                'condizione giusta
            Else
                'una b con licenziamento ma con data calcolo ultimo mese uguale anno e mese il
                'licenziamento deve essere fatto il calcolo del licenziamento ULTIMO


                'una A a cui non ancora è stato fatto nessun calcolo gelativo a questo lavoratore
                'DATORE VALIDO SE 
                '1 lavoratore valido


                '-----------------------------VALIDO SE ESISTE ALMENO UN LAVORATORE VALIDO
                lavoratore_in = "SELECT * FROM(lavoratore) WHERE (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND ((lavoratore.licenziato_il) Is Null)) OR (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND (Not (lavoratore.ultimo_mese_calcolato) Is Null) AND ((Right([licenziato_il],7))<>Right([ultimo_mese_calcolato],7))) OR (((lavoratore.dl_id)=" & TAB_DATORE.Fields("dl_id").Value & ") AND ((lavoratore.ultimo_mese_calcolato) Is Null)) ORDER BY lavoratore.cognome;"
                TAB_lavoratore.Open(lavoratore_in)
                ' When no worker passes, no employer node is added. The reopened query at 154 has
                ' no rows, and with ly and terminati at zero datore's image is not touched.
                If TAB_lavoratore.EOF = False Then
                    datore = New TreeNode(TAB_DATORE.Fields("cognome").Value & " " & TAB_DATORE.Fields("nome").Value)

                    datore.ToolTipText = CStr(TAB_DATORE.Fields("dl_id").Value)

                    TREE_datoreatri.Nodes.Add(datore)
                    datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                End If
                TAB_lavoratore.Close()
            End If
            ' The same query is opened again for the worker loop because the check above closes
            ' it.
            TAB_lavoratore.Open(lavoratore_in)
            terminati = 0
            ly = 0
            Do While Not TAB_lavoratore.EOF
                If IsDBNull(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value) Then
                    TREE_LAVORATORI = New TreeNode("(" & TAB_lavoratore.Fields("l_id").Value & ") - " & TAB_lavoratore.Fields("cognome").Value & " " & TAB_lavoratore.Fields("nome").Value)
                Else
                    ' Month minus one gives 0 to 11 for the Italian abbreviations, so "15/03/2021"
                    ' becomes "mar-2021" and the label reads "(l_id) - cognome nome ( mar-2021 )".
                    Select Case Month(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value)) - 1
                        Case 0
                            NOMEMESE = "gen-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 1
                            NOMEMESE = "feb-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 2
                            NOMEMESE = "mar-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 3
                            NOMEMESE = "apr-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 4
                            NOMEMESE = "mag-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 5
                            NOMEMESE = "giu-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 6
                            NOMEMESE = "lug-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 7
                            NOMEMESE = "ago-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 8
                            NOMEMESE = "set-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 9
                            NOMEMESE = "ott-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 10
                            NOMEMESE = "nov-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                        Case 11
                            NOMEMESE = "dic-" & Year(CDate(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value))
                    End Select

                    TREE_LAVORATORI = New TreeNode("(" & TAB_lavoratore.Fields("l_id").Value & ") - " & TAB_lavoratore.Fields("cognome").Value & " " & TAB_lavoratore.Fields("nome").Value & " ( " & NOMEMESE & " )")
                End If
                TREE_LAVORATORI.ToolTipText = CStr(TAB_lavoratore.Fields("l_id").Value)
                datore.Nodes.Add(TREE_LAVORATORI)
                ly += 1
                TREE_LAVORATORI.ImageKey = "LAVORATORE_VERDE"
                TREE_LAVORATORI.SelectedImageKey = TREE_LAVORATORI.ImageKey
                ' A dismissed worker turns red only when the month and year of
                ' ultimo_mese_calcolato (last seven characters of dd/mm/yyyy) equal those of
                ' licenziato_il. A dismissal with no calculation yet, or calculated up to another
                ' month, stays green.
                If Not IsDBNull(TAB_lavoratore.Fields("licenziato_il").Value) Then


                    If IsDBNull(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value) = True Then
                        ULTIMO_MESE = ""

                    Else
                        ULTIMO_MESE = Right(TAB_lavoratore.Fields("ultimo_mese_calcolato").Value, 7)
                    End If
                    If ULTIMO_MESE <> "" And Right(TAB_lavoratore.Fields("licenziato_il").Value, 7) <> ULTIMO_MESE Then

                    Else
                        If ULTIMO_MESE = "" Then

                        Else
                            TREE_LAVORATORI.ImageKey = "LAVORATORE_ROSSO"
                            TREE_LAVORATORI.SelectedImageKey = TREE_LAVORATORI.ImageKey
                            ' Red workers are taken back out of ly, so ly counts only green
                            ' workers and terminati counts red ones.
                            ly -= 1
                            terminati += 1

                        End If
                    End If
                Else

                End If

                TAB_lavoratore.MoveNext()
            Loop
            TAB_lavoratore.Close()
            ' The folder is green when every worker is green, yellow when green and red are mixed,
            ' and red when all are red. With no workers it keeps the image set when it was added.
            If ly > 0 Then
                If terminati > 0 Then
                    datore.ImageKey = "CARTELLA_CHIUSA_GIALLO"
                    datore.SelectedImageKey = datore.ImageKey
                Else
                    datore.ImageKey = "CARTELLA_CHIUSA_VERDE"
                    datore.SelectedImageKey = datore.ImageKey
                End If
            Else
                If terminati > 0 Then
                    datore.ImageKey = "CARTELLA_CHIUSA_ROSSO"
                    datore.SelectedImageKey = datore.ImageKey
                End If
            End If
            If CICLO_VERO Then

                If TAB_DATORE.Fields("dl_id").Value <> 16 Then
                    n_datori += 1
                    If n_datori = 2 Then
                        TAB_DATORE.MoveLast()
                    End If
                End If
            Else
            End If

            TAB_DATORE.MoveNext()

        Loop
        TAB_DATORE.Close()
        obridex.TreeView1.Nodes.Item(0).Expand()

    End Function

    ''' <summary>
    ''' Adds the files of path, then one node per subfolder, and recurses into each. A missing path
    ''' adds nothing.
    ''' </summary>
    Private Sub CREA_ALBERO_ARCHIVIO(PATHINIZIALE As String, path As String, NODE As TreeNode)
        Dim sub_directory As String
        Dim files As String()
        Dim i As Integer
        Dim percorso_ROOT As String
        Dim nodo_insert As TreeNode
        Dim Insert_nodo As TreeNode
        Dim insert As Integer
        Dim ESTENSIONE As String
        Dim sub_directories As String()
        Dim vale As Object
        If System.IO.Directory.Exists(path) Then
        Else
            Exit Sub
        End If
        files = System.IO.Directory.GetFiles(path)

        For i = 0 To files.Length - 1
            sub_directory = files(i)
            ' Node text is the file name alone; the tooltip keeps the full path.
            nodo_insert = New TreeNode(Replace(sub_directory, path & "\", ""))
            ESTENSIONE = UCase(Right(sub_directory, 4))
            If ESTENSIONE = ".DOC" Then
                nodo_insert.ImageKey = "WORD"
            ElseIf UCase(Right(sub_directory, 5)) = ".DOCX" Then
                nodo_insert.ImageKey = "WORD"
            ElseIf ESTENSIONE = ".PDF" Then
                nodo_insert.ImageKey = "PDF"
            Else
                nodo_insert.ImageKey = "PRODOTTO_verde"
            End If
            nodo_insert.ToolTipText = path & "\" & nodo_insert.Text
            NODE.Nodes.Add(nodo_insert)
        Next

        sub_directories = System.IO.Directory.GetDirectories(path)
        For insert = 0 To sub_directories.Length - 1
            percorso_ROOT = sub_directories(insert)

            ' Stripping PATHINIZIALE leaves only the folder name because each recursive call
            ' passes the folder plus a trailing backslash. The first call must do the same, or the
            ' leading backslash stays and no known name matches.
            vale = Replace(percorso_ROOT, PATHINIZIALE, "")
            ' Matching is case-insensitive; names not listed show as they are on disk.
            Select Case UCase(vale)
                Case "CEDOLINI"
                    Insert_nodo = New TreeNode("Cedolini")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "117"
                    Insert_nodo = New TreeNode("Denunce infortuni")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "CUD"
                    Insert_nodo = New TreeNode("Modelli_CUD")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "DNA"
                    Insert_nodo = New TreeNode("MODELLI_DNA")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "LD09"
                    Insert_nodo = New TreeNode("Modelli_LD09")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "LETTERE"
                    Insert_nodo = New TreeNode("Lettere_DOC")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "CONTRIBUTI"
                    Insert_nodo = New TreeNode("prospetti contributi")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "COMUNICAZIONI"
                    Insert_nodo = New TreeNode("Comunicazioni")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "Q"
                    Insert_nodo = New TreeNode("Modelli_Q")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case "MODELLI_R"
                    Insert_nodo = New TreeNode("Modelli_R")
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
                Case Else
                    Insert_nodo = New TreeNode(vale)
                    Insert_nodo.ImageKey = "CARTELLA_CHIUSA_BLU"
            End Select
            ' The node is added before recursing so the subfolder contents hang under it.
            NODE.Nodes.Add(Insert_nodo)
            Insert_nodo.ToolTipText = percorso_ROOT
            Call CREA_ALBERO_ARCHIVIO(percorso_ROOT & "\", percorso_ROOT, Insert_nodo)
        Next
    End Sub
    Function leggifileindir(folder, nodo) As Integer
        leggifileindir = 0
    End Function
End Module
