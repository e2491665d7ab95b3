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
End Module
