' Stand-in for the vendor's update server, which cannot be had here. It listens on this machine
' as an HTTP proxy: with http_proxy=http://127.0.0.1:<porta> the program's request for
' .../versione.txt reaches it unchanged and gets the version given on the command line; any other
' request gets 404. Usage: mono UpdateServer.exe <porta> <versione>
Imports System.Net
Imports System.Net.Sockets

Public Class ServerAggiornamenti
    Private ReadOnly ascolto As TcpListener
    Private ReadOnly versione As String

    Public Sub New(ByVal porta As Integer, ByVal versione As String)
        ascolto = New TcpListener(IPAddress.Loopback, porta)
        Me.versione = versione
    End Sub

    ''' <summary>Starts answering in the background.</summary>
    Public Sub Avvia()
        ascolto.Start()
        Dim servizio As New Threading.Thread(AddressOf Servi) With {.IsBackground = True}
        servizio.Start()
    End Sub

    Public Sub Ferma()
        ascolto.Stop()
    End Sub

    Private Sub Servi()
        Try
            Do
                Using cliente As TcpClient = ascolto.AcceptTcpClient(), flusso As NetworkStream = cliente.GetStream()
                    Dim lettore As New IO.StreamReader(flusso)
                    Dim richiesta As String = lettore.ReadLine()
                    Do While lettore.ReadLine() <> ""
                    Loop
                    Dim trovato As Boolean = richiesta IsNot Nothing AndAlso richiesta.StartsWith("GET ") AndAlso richiesta.Split(" "c)(1).EndsWith("/versione.txt")
                    Dim corpo As String = If(trovato, versione, "")
                    Dim risposta As Byte() = Text.Encoding.ASCII.GetBytes(If(trovato, "HTTP/1.0 200 OK", "HTTP/1.0 404 Not Found") & vbCrLf &
                        "Content-Type: text/plain" & vbCrLf & "Content-Length: " & corpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & corpo)
                    flusso.Write(risposta, 0, risposta.Length)
                End Using
            Loop
        Catch ex As SocketException
            ' Stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub
End Class

Module Programma
    Sub Main(ByVal argomenti() As String)
        Dim server As New ServerAggiornamenti(CInt(argomenti(0)), argomenti(1))
        server.Avvia()
        Console.WriteLine("Server degli aggiornamenti su 127.0.0.1:" & argomenti(0) & ", versione " & argomenti(1) & ". Invio per terminare.")
        Console.ReadLine()
        server.Ferma()
    End Sub
End Module
