''' <summary>
''' Drives the main window's archive tab against a real folder, ARCHIVIO1, in the working directory.
''' Archivio is the shared setup: it selects worker Bianchi, switches to TabPage6, gives Rispondi
''' the answer ARCHIVIO1, clicks Button4 and returns the window. The tests then check where the
''' folder is stored (with a trailing backslash, both in archivio_dir and in CONFIG_INI), the worker
''' folders created under 1, the tree built from the folders, and the delete and create buttons.
''' Switching to TabPage5 and back to TabPage6 is how a test makes the tree pick up folders and
''' files it made after the setup.
''' </summary>
Public Class ArchiveTests

    Private Shared Function Archivio() As obridex
        Dim finestra = MainWindowTests.Seleziona("Bianchi")
        IO.Directory.CreateDirectory("ARCHIVIO1")
        finestra.tabella.SelectedTab = finestra.TabPage6
        Rispondi("ARCHIVIO1")
        finestra.Button4.PerformClick()
        Return finestra
    End Function

    <Fact>
    Public Sub ATypedFolderIsStoredAndGetsTheWorkerFolders()
        Archivio()
        Assert.Equal("ARCHIVIO1\", archivio_dir)
        TABSET_edit.Open("SELECT * FROM CONFIG_INI")
        Assert.Equal("ARCHIVIO1\", TABSET_edit.Fields("archive_dir").Value)
        TABSET_edit.Close()
        Assert.True(IO.Directory.Exists("ARCHIVIO1/1/LETTERE"))
        Assert.True(IO.Directory.Exists("ARCHIVIO1/1/MODELLI_R"))
    End Sub

    <Fact>
    Public Sub TheTreeShowsAFileOfTheLettersFolder()
        Dim finestra = Archivio()
        IO.File.WriteAllText("ARCHIVIO1/1/LETTERE/assunzione.pdf", "")
        finestra.tabella.SelectedTab = finestra.TabPage5
        finestra.tabella.SelectedTab = finestra.TabPage6
        Dim lettere = finestra.archivio.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "1").Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Lettere_DOC")
        Assert.Equal("assunzione.pdf", lettere.Nodes(0).Text)
        Assert.Equal("PDF", lettere.Nodes(0).ImageKey)
    End Sub

    <Fact>
    Public Sub ACancelledFolderDialogKeepsTheArchiveFolder()
        Archivio()
        Rispondi("Cancel")
        Global.obridex.My.MyProject.Forms.folderbrowse.ShowDialog()
        Assert.Equal("ARCHIVIO1\", archivio_dir)
    End Sub

    <Fact>
    Public Sub AfterADeletionTheButtonsActOnTheNewTree()
        Dim finestra = Archivio()
        IO.Directory.CreateDirectory("ARCHIVIO1/1/CEDOLINI/2025")
        finestra.tabella.SelectedTab = finestra.TabPage5
        finestra.tabella.SelectedTab = finestra.TabPage6
        Dim nodi = finestra.archivio.Nodes.Cast(Of TreeNode).SelectMany(Function(n) Tutti(n))
        ' ToolTipText holds the node's path, and turning its backslashes into "/" lets the match
        ' work whichever separator the path uses.
        finestra.archivio.SelectedNode = nodi.First(Function(n) n.ToolTipText.Replace("\", "/").EndsWith("CEDOLINI/2025"))
        Rispondi("SI")
        finestra.CANCELLA_NODO.PerformClick()
        Assert.False(IO.Directory.Exists("ARCHIVIO1/1/CEDOLINI/2025"))
        Assert.Same(finestra.archivio, finestra.archivio.SelectedNode.TreeView)
        ' After the tree is rebuilt, the delete button must be enabled exactly when the selected
        ' node sits below the root, where the root is Level 0.
        Assert.Equal(finestra.archivio.SelectedNode.Level > 0, finestra.CANCELLA_NODO.Enabled)
        Rispondi("NUOVA")
        finestra.CREA_NODO.PerformClick()
        Assert.False(IO.Directory.Exists("ARCHIVIO1/1/CEDOLINI/2025"))
    End Sub

    Private Shared Function Tutti(ByVal nodo As TreeNode) As IEnumerable(Of TreeNode)
        ' The walk is depth-first with each node before its children, so First over this sequence
        ' returns the earliest match in that order.
        Return {nodo}.Concat(nodo.Nodes.Cast(Of TreeNode).SelectMany(Function(n) Tutti(n)))
    End Function
End Class
