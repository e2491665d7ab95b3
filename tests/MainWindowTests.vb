Imports Microsoft.Win32

Public Class MainWindowTests

    ''' <summary>
    ''' The program's start in a fresh working folder: its database at c:/gestionecolf holds an
    ''' employer with a worker; the registration dialog of a first run is passed with "Prova il
    ''' software".
    ''' </summary>
    Friend Shared Function Avvio() As obridex
        Dim finestra = Global.obridex.My.MyProject.Forms.obridex
        If finestra.Visible Then Return finestra
        Dim cartella = IO.Path.GetDirectoryName(NuovoDatabase())
        IO.Directory.SetCurrentDirectory(cartella)
        IO.Directory.CreateDirectory("c:/gestionecolf")
        Dim dl_id = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Rossi", "nome", "Anna")
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Bianchi", "NOME", "Maria")
        disconnetti()
        IO.File.Move(DATABASE_NAME, "c:/gestionecolf/obridex.mdb")
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\G", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WELTENIA-OBRIDEX", False)
        Rispondi("Prova il software")
        finestra.Show()
        Return finestra
    End Function

    <Fact>
    Public Sub TheMainWindowOpensOnItsData()
        Dim finestra = Avvio()
        Assert.Equal("archivio completo", finestra.TreeView1.Nodes(0).Text)
        Assert.Equal("Rossi Anna", finestra.TreeView1.Nodes(0).Nodes(0).Text)
        Assert.StartsWith("(1) - Bianchi Maria", finestra.TreeView1.Nodes(0).Nodes(0).Nodes(0).Text)
        Assert.Same(finestra.TabPage4, finestra.CA_F(31).Parent)
        Assert.Equal("F", finestra.causale.Items(2).Text)
        Assert.Equal(19, finestra.causale.Items.Count)
    End Sub
End Class
