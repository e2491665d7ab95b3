''' <summary>
''' These tests drive the employer dialog EDIT_CREATE_DATORE on top of the main window that
''' MainWindowTests.Avvio starts. Apri sets crea_edit_dl before the dialog is shown: 0 creates an
''' employer and 1 edits the one selected in the tree. Compila fills the fields the dialog needs,
''' and Conta counts employer rows through TAB_DATORE. The tests compare that count and the stored
''' fields before and after a save. The last test opens the dialogs from the menu as modal windows
''' and handles them inside NelDialogo, whose callback runs in the dialog's own message loop while
''' PerformClick is still waiting.
''' </summary>
Public Class EmployerDialogTests

    ''' <summary>The employer dialog in the mode crea_edit_dl asks, shown and loaded.</summary>
    Private Shared Function Apri(ByVal modo As Integer) As EDIT_CREATE_DATORE
        MainWindowTests.Avvio()
        ' This is set before Show because showing the dialog runs its loading, which reads the
        ' mode.
        crea_edit_dl = modo
        Dim dialogo As New EDIT_CREATE_DATORE
        dialogo.Show()
        Return dialogo
    End Function

    Private Shared Sub Compila(ByVal dialogo As EDIT_CREATE_DATORE, ByVal cognome As String)
        dialogo.cognome_datore.Text = cognome
        dialogo.nome_datore.Text = "Carla"
        dialogo.codfisc_datore.Text = "VRDCRL70A41H501X"
        dialogo.stato_datore.Text = "ITALIA"
        dialogo.indirizzo_datore.Text = "Via Roma"
        dialogo.citta_datore.Text = "ROMA"
        dialogo.provincia_datore.Text = "RM"
        dialogo.cap_datore.Text = "00100"
        ' The copy button is clicked only after the address fields are filled, so anything it
        ' takes from them is already in place.
        dialogo.COPIA_INDIRIZZO.PerformClick()
        dialogo.codice_istat_datore.Text = "ROMA (RM) -->058091"
    End Sub

    Private Shared Function Conta() As Integer
        TAB_DATORE.Open("SELECT * FROM Datoredilavoro order by cognome, nome")
        ' Assigning to the function's name sets its return value, so the recordset can still be
        ' closed before the function returns.
        Conta = TAB_DATORE.RecordCount
        TAB_DATORE.Close()
    End Function

    <Fact>
    Public Sub ANewEmployerIsSavedAndShownInTheTree()
        Dim dialogo = Apri(0)
        Compila(dialogo, "Verdini")
        dialogo.natoil_datore.Text = "05/03/1970"
        dialogo.COMMAND1.PerformClick()
        ' A successful save closes and disposes the dialog, and the later checks depend on that.
        Assert.True(dialogo.IsDisposed)
        Dim finestra = MainWindowTests.Avvio()
        Assert.Equal("Verdini Carla", finestra.TreeView1.SelectedNode.Text)
        ' The employer node's ToolTipText holds the dl_id, and Val reads its leading number.
        TAB_DATORE.Open("SELECT * FROM Datoredilavoro where dl_id= " & Val(finestra.TreeView1.SelectedNode.ToolTipText))
        Assert.Equal("Via Roma", TAB_DATORE.Fields("indirizzo").Value)
        Assert.Equal("058091", TAB_DATORE.Fields("istat").Value)
        Assert.Equal(New Date(1970, 3, 5), TAB_DATORE.Fields("natoil").Value)
        Assert.True(IsDBNull(TAB_DATORE.Fields("scadenza_documento").Value))
        ' Compila never sets a home phone, yet the stored value is fifteen characters long.
        Assert.Equal(15, Len(TAB_DATORE.Fields("tel_casa").Value))
        TAB_DATORE.Close()
    End Sub

    <Fact>
    Public Sub EditingChangesOnlyTheSelectedEmployer()
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        ' Moving from the worker to his parent node selects the employer Rossi, which is the one
        ' edit mode loads.
        finestra.TreeView1.SelectedNode = finestra.TreeView1.SelectedNode.Parent
        Dim altri = Conta()
        Dim dialogo = Apri(1)
        Assert.Equal("Rossi", dialogo.cognome_datore.Text)
        Compila(dialogo, "Rossi")
        dialogo.nome_datore.Text = "Anna"
        dialogo.indirizzo_datore.Text = "Via Nuova"
        dialogo.COMMAND1.PerformClick()
        ' An unchanged count shows that the edit rewrote a row instead of adding one.
        Assert.Equal(altri, Conta())
        TAB_DATORE.Open("SELECT * FROM Datoredilavoro order by cognome, nome")
        Do While Not TAB_DATORE.EOF
            ' For every row, the address is "Via Nuova" exactly when the surname is Rossi, so no
            ' other employer was changed.
            Assert.Equal(TAB_DATORE.Fields("cognome").Value = "Rossi", TAB_DATORE.Fields("indirizzo").Value = "Via Nuova")
            TAB_DATORE.MoveNext()
        Loop
        TAB_DATORE.Close()
        Assert.Equal("Via Nuova", finestra.indirizzo_datore.Text)
    End Sub

    <Fact>
    Public Sub AMissingRequiredFieldWritesNothing()
        Dim dialogo = Apri(0)
        ' An empty surname leaves a required field missing.
        Compila(dialogo, "")
        Dim prima = Conta()
        ' With no answers queued, the warning box gets its default button and its text is still
        ' recorded.
        Rispondi()
        dialogo.COMMAND1.PerformClick()
        Assert.False(dialogo.IsDisposed)
        Assert.Equal(prima, Conta())
        dialogo.Close()
    End Sub

    <Fact>
    Public Sub EachOpeningFromTheMenuGetsAnEmptyDialog()
        Dim finestra = MainWindowTests.Avvio()
        finestra.TreeView1.SelectedNode = finestra.TreeView1.Nodes(0)
        Dim campi As String = Nothing
        NelDialogo(Sub(dialogo)
                       Compila(dialogo, "Vitali")
                       CType(dialogo, EDIT_CREATE_DATORE).COMMAND1.PerformClick()
                   End Sub)
        finestra.aggiungiDatore.PerformClick()
        Assert.Equal("Vitali Carla", finestra.TreeView1.SelectedNode.Text)
        NelDialogo(Sub(dialogo)
                       Dim datore = CType(dialogo, EDIT_CREATE_DATORE)
                       campi = datore.cognome_datore.Text & datore.codfisc_datore.Text
                       datore.COMMAND2.PerformClick()
                   End Sub)
        finestra.aggiungiDatore.PerformClick()
        ' The second menu opening must show blank fields, not the ones filled in the first.
        Assert.Equal("", campi)

        Dim contratti As Integer = 0
        NelDialogo(Sub(dialogo)
                       CType(dialogo, EDIT_CREATE_LAVORATORE).cognome_lavoratore.Text = "Popa"
                       CType(dialogo, EDIT_CREATE_LAVORATORE).Button2.PerformClick()
                   End Sub)
        finestra.aggiungilavoratore.PerformClick()
        NelDialogo(Sub(dialogo)
                       Dim lavoratore = CType(dialogo, EDIT_CREATE_LAVORATORE)
                       campi = lavoratore.cognome_lavoratore.Text
                       contratti = lavoratore.contratto.Items.Count
                       lavoratore.Button2.PerformClick()
                   End Sub)
        finestra.aggiungilavoratore.PerformClick()
        Assert.Equal("", campi)
        TABSET_edit.Open("SELECT * FROM cod_contratti")
        ' The worker dialog's contract list must hold one item per cod_contratti row.
        Assert.Equal(TABSET_edit.RecordCount, contratti)
        TABSET_edit.Close()
    End Sub
End Class
