Imports System.Net

Public Class UpdateTests

    ''' <summary>
    ''' Runs the update check of the main window with its requests sent, as through http_proxy, to
    ''' the stand-in update server answering versione (no server with Nothing), volte times in a row.
    ''' </summary>
    Private Shared Sub Controlla(ByVal versione As String, ByVal silenzio As Integer, ByVal volte As Integer, ByVal ParamArray risposte() As String)
        Dim finestra = MainWindowTests.Avvio()
        ' The port is drawn from 18000 to 18999.
        Dim porta As Integer = 18000 + New Random().Next(1000)
        Dim server As New ServerAggiornamenti(porta, versione)
        ' When versione is Nothing the server is not started, so the proxy points at a closed
        ' port.
        If versione IsNot Nothing Then server.Avvia()
        ' DefaultWebProxy sends the window's requests to the local server on that port.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & porta)
        Try
            Rispondi(risposte)
            For volta As Integer = 1 To volte
                Assert.Equal(0, finestra.controlla_aggiornamenti(silenzio))
            Next
        Finally
            ' The server is stopped even when an assertion fails, so the port is released.
            If versione IsNot Nothing Then server.Ferma()
        End Try
    End Sub

    <Fact>
    Public Sub ANewerVersionOnTheServerIsOffered()
        ' "NO" declines the offered update, so nothing is downloaded.
        Controlla("22.2.24.0", 1, 1, "NO")
        Assert.Contains(Messaggi, Function(m) m.Contains("nuova versione disponibile: 22.2.24.0"))
    End Sub

    <Fact>
    Public Sub TheSameVersionOnTheServerIsNoUpdateAtEachCheck()
        Controlla("22.2.23.0", 0, 3)
        ' With silenzio 0 each of the three checks reports no update.
        Assert.Equal(3, Messaggi.AsEnumerable().Count(Function(m) m.StartsWith("Non vi sono nuovi aggiornamenti")))
    End Sub

    <Fact>
    Public Sub NoServerEndsInAConnectionError()
        Controlla(Nothing, 0, 1)
        Assert.Contains(Messaggi, Function(m) m.StartsWith("Errore di connessione"))
    End Sub

    <Fact>
    Public Sub AFailedHelpDownloadLeavesNoFile()
        Dim finestra = MainWindowTests.Avvio()
        Rispondi()
        finestra.HELP.PerformClick()
        Assert.Contains("Errore durante il download", Messaggi)
        ' After the failed download, no supremo.exe may remain.
        Assert.False(IO.File.Exists(percorso_locale(Application.StartupPath & "\supremo.exe")))
    End Sub
End Class
