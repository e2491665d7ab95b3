Imports Microsoft.Win32

Public Class MainWindowTests
    Private Shared database_avvio As String

    ''' <summary>
    ''' The program's start in a fresh working folder: its database at c:/gestionecolf holds an
    ''' employer with workers paid by the hour, one still employed and one already calculated to his
    ''' dismissal month, and two paid by the month (20 and 40 hours a week) whose May 2023 is next;
    ''' the registration dialog of a first run is passed with "Prova il software".
    ''' </summary>
    Friend Shared Function Avvio() As obridex
        Dim finestra = Global.obridex.My.MyProject.Forms.obridex
        If finestra.Visible Then
            ' Other tests open databases of their own: the window's one comes back.
            If DATABASE_NAME <> database_avvio Then
                DATABASE_NAME = database_avvio
                connetti(DATABASE_NAME)
            End If
            Return finestra
        End If
        IO.Directory.SetCurrentDirectory(IO.Path.GetDirectoryName(NuovoDatabase()))
        IO.Directory.CreateDirectory("c:/gestionecolf")
        Dim dl_id = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Rossi", "nome", "Anna", "PATRONO", "29/06")
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Bianchi", "NOME", "Maria", "assunto_il", New Date(2023, 3, 15), "lun", 4, "mar", 4, "mer", 4, "gio", 4, "ven", 4,
                 "CALC_RETR_ORA", True, "pagabase", 7.5, "retribuzione_oraria", 7.5, "cod_contratto", "3", "cod_LIVELLO", 37, "PATRONO", "29/06")
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Neri", "NOME", "Lia", "assunto_il", New Date(2023, 1, 2), "ultimo_mese_calcolato", New Date(2023, 3, 1), "lun", 4, "mar", 4, "mer", 4, "gio", 4, "ven", 4,
                 "CALC_RETR_ORA", True, "pagabase", 7.5, "retribuzione_oraria", 7.5, "cod_contratto", "3", "cod_LIVELLO", 37)
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Verdi", "NOME", "Luca", "assunto_il", New Date(2023, 1, 2), "licenziato_il", New Date(2023, 5, 20), "ultimo_mese_calcolato", New Date(2023, 5, 1))
        AggiungiMensile(dl_id, "Gialli", 700, 4)
        AggiungiMensile(dl_id, "Galli", 1200, 8)
        disconnetti()
        IO.File.Move(DATABASE_NAME, "c:/gestionecolf/obridex.mdb")
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\G", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WELTENIA-OBRIDEX", False)
        Rispondi("Prova il software")
        ' After ESCI the program starts again: its registration dialog is a new one, as at a first start.
        Global.obridex.My.MyProject.Forms.RegistrationForm = Nothing
        finestra.Show()
        database_avvio = DATABASE_NAME
        Return finestra
    End Function

    ''' <summary>
    ''' Adds a worker Sara cognome of employer dl_id paid mensile a month for ore hours a day from
    ''' Monday to Friday, hired on 2 January 2023 and calculated to April 2023; returns his l_id.
    ''' </summary>
    Friend Shared Function AggiungiMensile(ByVal dl_id As Object, ByVal cognome As String, ByVal mensile As Double, ByVal ore As Double) As Object
        Return Aggiungi("lavoratore", "l_id", "dl_id", dl_id, "COGNOME", cognome, "NOME", "Sara", "assunto_il", New Date(2023, 1, 2), "ultimo_mese_calcolato", New Date(2023, 4, 1), "lun", ore, "mar", ore, "mer", ore, "gio", ore, "ven", ore,
                        "CALC_RETR_ORA", False, "pagabase", mensile, "retribuzione_lorda", mensile, "cod_contratto", "3", "cod_LIVELLO", 37)
    End Function

    ''' <summary>
    ''' Selects the worker whose tree label holds cognome, as a click does, after the tree's root, so
    ''' that his pages load afresh even when he was selected already.
    ''' </summary>
    Friend Shared Function Seleziona(ByVal cognome As String) As obridex
        Dim finestra = Avvio()
        finestra.TreeView1.SelectedNode = finestra.TreeView1.Nodes(0)
        finestra.TreeView1.SelectedNode = finestra.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).SelectMany(Function(d) d.Nodes.Cast(Of TreeNode)).First(Function(n) n.Text.Contains(cognome))
        Return finestra
    End Function

    Private Shared Function Lavoratori(ByVal finestra As obridex) As List(Of String)
        Return finestra.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).SelectMany(Function(d) d.Nodes.Cast(Of TreeNode)).Select(Function(n) n.Text).ToList()
    End Function

    <Fact>
    Public Sub TheMainWindowOpensOnItsData()
        Dim finestra = Avvio()
        Assert.Equal("archivio completo", finestra.TreeView1.Nodes(0).Text)
        Assert.Equal("Rossi Anna", finestra.TreeView1.Nodes(0).Nodes(0).Text)
        Assert.StartsWith("(1) - Bianchi Maria", finestra.TreeView1.Nodes(0).Nodes(0).Nodes(0).Text)
        Assert.Same(finestra.TabPage4, finestra.CA_F(31).Parent)
        Assert.Equal(19, finestra.causale.Items.Count)
    End Sub

    <Fact>
    Public Sub SelectingAWorkerShowsHisData()
        Dim finestra = Seleziona("Bianchi")
        Assert.True(finestra.tabella.Visible)
        Assert.Equal("Bianchi", finestra.cognome_lavoratore.Text)
        Assert.Equal("15/03/2023", finestra.assuntoil.Text)
        Assert.Equal("Lavoratori non conviventi", finestra.contratto.Text)
        Assert.Equal("C", finestra.livello.Text)
        Assert.Equal("20", finestra.tot_ore.Text)
        Assert.True(finestra.CALC_RETR_ORA.Checked)
        Assert.Equal("Rossi", finestra.cognome_datore.Text)
    End Sub

    <Fact>
    Public Sub OnlyOpenFilterLeavesOutAWorkerCalculatedToHisDismissal()
        Dim finestra = Avvio()
        finestra.vedi_solo_aperti.Checked = True
        Assert.Contains(Lavoratori(finestra), Function(n) n.Contains("Bianchi"))
        Assert.DoesNotContain(Lavoratori(finestra), Function(n) n.Contains("Verdi"))
        finestra.vedi_tutti.Checked = True
        Assert.Contains(Lavoratori(finestra), Function(n) n.Contains("Verdi"))
    End Sub

    <Fact>
    Public Sub AMemoComesBackForItsWorkerOnly()
        Dim finestra = Seleziona("Bianchi")
        finestra.tabella.SelectedTab = finestra.TabPage8
        finestra.TESTO_MEMO.Text = "chiedere il permesso di soggiorno"
        Assert.True(finestra.SALVA_MEMO.Visible)
        finestra.SALVA_MEMO.PerformClick()
        Seleziona("Verdi")
        Assert.Equal("", finestra.TESTO_MEMO.Text)
        Seleziona("Bianchi")
        Assert.Equal("chiedere il permesso di soggiorno", finestra.TESTO_MEMO.Text)
    End Sub

    <Fact>
    Public Sub ExitWithAWorkerSelectedClosesTheWindowAndThenTheDatabase()
        Dim finestra = Seleziona("Bianchi")
        Dim errori As New List(Of Exception)
        Dim gestore As Threading.ThreadExceptionEventHandler = Sub(o, e) errori.Add(e.Exception)
        AddHandler Application.ThreadException, gestore
        finestra.Button8.PerformClick()
        RemoveHandler Application.ThreadException, gestore
        Assert.Empty(errori)
        Assert.True(finestra.IsDisposed)
        Assert.Throws(Of Runtime.InteropServices.COMException)(Function() disconnetti())
    End Sub
End Class
