''' <summary>
''' Ricerca opens the main window, then a new search form, types the pattern and runs the search
''' with Button1. Results are read from the ListView: subitem 1 holds the record id and subitem 2
''' the surname. Clicking a row through the protected OnClick selects the focused row's record in
''' the main window's tree.
''' </summary>
Public Class SearchTests

    Private Shared Function Ricerca(ByVal testo As String) As search
        MainWindowTests.Avvio()
        Dim finestra As New search
        finestra.Show()
        finestra.TextBox1.Text = testo
        finestra.Button1.PerformClick()
        Return finestra
    End Function

    Private Shared Function Cognomi(ByVal finestra As search) As List(Of String)
        Return finestra.ListView1.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(2).Text).ToList()
    End Function

    <Fact>
    Public Sub ASurnamePatternListsTheMatchingWorkersOnly()
        Dim finestra = Ricerca("B*chi")
        Assert.Contains("Bianchi", Cognomi(finestra))
        Assert.DoesNotContain("Verdi", Cognomi(finestra))
        finestra.check_datore.Checked = True
        ' Ticking check_datore empties the list at once, before any new search is run.
        Assert.Empty(Cognomi(finestra))
        finestra.TextBox1.Text = "Ros"
        finestra.Button1.PerformClick()
        Assert.Equal({"Rossi"}, Cognomi(finestra))
        finestra.Close()
    End Sub

    <Fact>
    Public Sub ClickingARowSelectsItsWorkerInTheTree()
        Dim finestra = Ricerca("Verdi")
        finestra.ListView1.Items(0).Focused = True
        ' The handler acts on the focused item, so Focused is set before the reflected click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(finestra.ListView1, {EventArgs.Empty})
        Dim albero = MainWindowTests.Avvio().TreeView1
        Assert.Equal(finestra.ListView1.Items(0).SubItems(1).Text, albero.SelectedNode.ToolTipText)
        Assert.Equal("Verdi", MainWindowTests.Avvio().cognome_lavoratore.Text)
        finestra.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAnEmployerSelectsHisNodeWhenAnotherNameBeginsWithHis()
        Dim finestra = MainWindowTests.Avvio()
        Dim maria = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Serra", "nome", "Maria")
        Dim mariangela = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Serra", "nome", "Mariangela")
        carica_albero_obridex()
        finestra.Button_SEARCH.PerformClick()
        ' Button_SEARCH shows the default instance of the search form, so the test reaches it
        ' through My.Forms instead of creating one.
        Dim ricerca = Global.obridex.My.MyProject.Forms.search
        ricerca.check_datore.Checked = True
        ricerca.TextBox1.Text = "Serr"
        ricerca.Button1.PerformClick()
        ' The longer name is picked first, then the shorter one. This checks that the shorter name
        ' does not land on the node of the name that begins with it.
        For Each id In {mariangela, maria}
            ricerca.ListView1.Items.Cast(Of ListViewItem).First(Function(r) r.SubItems(1).Text = CStr(id)).Focused = True
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ricerca.ListView1, {EventArgs.Empty})
            Assert.Equal(CStr(id), finestra.TreeView1.SelectedNode.ToolTipText)
        Next
        ricerca.Close()
    End Sub
End Class
