' Downloads an executable from a fixed HTTPS address into the startup folder as soon as the form
' loads, and shows progress in a progress bar and label. Progress events store the received byte
' count, which two other handlers read. The completion handler keeps the file only if some bytes
' arrived, then closes the form. Mouse entry over the form acts as a stall check: two checks in a
' row with no byte growth show an error and end the application. A separate helper reads one value
' from a chosen registry hive.
Imports System.Net
Imports Microsoft.Win32

Public Class download_iperiusremote

    ''' <summary>
    ''' The latest BytesReceived value from the progress handler.
    ''' </summary>
    Private byte_scaricati As Long
    ''' <summary>
    ''' The byte count seen at the previous mouse-entry check.
    ''' </summary>
    Private byte_temp As Long
    Private download_complete As Boolean
    Private errore As Boolean
    Private application_update As String
    Private versione_aggiornata As String
    ''' <summary>
    ''' Each progress event sets this back to True. A mouse-entry check that sees no growth clears
    ''' it, and the next check then reports the error.
    ''' </summary>
    Private prima_prova As Boolean
    Private download_terminato As Boolean
    Dim objParent As Microsoft.Win32.RegistryKey
    Private WithEvents Downloader As New System.Net.WebClient


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Dim contatore As Integer = 0
            Dim dimensione As Long = 0


            download_complete = False
            errore = False

            byte_scaricati = 0
            prima_prova = True

            ' The OR adds one protocol flag to the process-wide setting and keeps the protocols
            ' already enabled. It has to run before the request starts.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or CType(3072, SecurityProtocolType)
            ' The call returns at once, so the Catch only covers starting the request. Progress
            ' and completion arrive later through the handlers below.
            Downloader.DownloadFileAsync(New Uri("https://www.vendor-downloads.example/supremo.exe"), percorso_locale(System.Windows.Forms.Application.StartupPath & "\supremo.exe"))
        Catch ex As Exception


            MsgBox("Errore di connessione, impossibile scaricare il software")
        End Try

    End Sub

    ''' <summary>
    ''' This runs whether the download succeeded, failed or was cancelled. The result is judged only
    ''' by the byte count, not by e.Error.
    ''' </summary>
    Private Sub Downloader_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles Downloader.DownloadFileCompleted

        ' A download counts as complete once any bytes were reported. With zero bytes the user
        ' sees the error and the empty file is removed, so that Help tries the download again.
        If byte_scaricati > 0 Then
            download_complete = True
        Else
            IO.File.Delete(percorso_locale(System.Windows.Forms.Application.StartupPath & "\supremo.exe"))
            MsgBox("Errore durante il download")
        End If



        ProgressBar1.Value = 0
        Label1.Hide()
        Me.Close()
    End Sub

    Private Sub Downloader_DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs) Handles Downloader.DownloadProgressChanged


        prima_prova = True
        byte_scaricati = e.BytesReceived
        ProgressBar1.Value = e.ProgressPercentage
        Label1.Show()
        Label1.Text = "Download supremo.exe in corso... " & e.ProgressPercentage & "%"


    End Sub


    ''' <summary>
    ''' Example: bytes at 5000 and byte_temp at 0 sets byte_temp to 5000. A later entry with no new
    ''' progress finds 5000 is not below 5000 and clears prima_prova. The entry after that
    ''' terminates the application. While no bytes have arrived, nothing happens here.
    ''' </summary>
    Private Sub Form1_MouseEnter(sender As Object, e As System.EventArgs) Handles Me.MouseEnter


        If download_complete = False Then
            If prima_prova Then
                If byte_scaricati > 0 Then

                    If byte_temp < byte_scaricati Then
                        byte_temp = byte_scaricati
                    Else
                        prima_prova = False
                    End If

                End If
            Else
                prima_prova = True
                errore = True
                MsgBox("Errore durante il download ")
                ProgressBar1.Value = 0
                Label1.Hide()
                End

            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns the value as a string, or "" when the key or value is missing. Through ByRef ErrInfo
    ''' the caller gets the exception message, or a not-found message when nothing was read.
    ''' </summary>
    Public Function RegValue(
    ByVal Hive As RegistryHive,
    ByVal Key As String,
    ByVal ValueName As String,
    Optional ByRef ErrInfo As String = "") _
    As String


        Dim objKey As RegistryKey
        Dim sRet As String


        sRet = "" ' init return value to empty string


        Select Case Hive

            Case RegistryHive.ClassesRoot ' = &H80000000
                objParent = Registry.ClassesRoot

            Case RegistryHive.CurrentConfig ' = &H80000005
                objParent = Registry.CurrentConfig

            Case RegistryHive.CurrentUser ' = &H80000001
                objParent = Registry.CurrentUser

            Case RegistryHive.DynData ' = &H80000006
                objParent = Registry.PerformanceData

            Case RegistryHive.LocalMachine ' = &H80000002
                objParent = Registry.LocalMachine

            Case RegistryHive.PerformanceData ' = &H80000004
                objParent = Registry.PerformanceData

            Case RegistryHive.Users ' = &H80000003
                objParent = Registry.Users


        End Select


        Try

            ' open user-specified root key:
            objKey = objParent.OpenSubKey(Key)
            If Not objKey Is Nothing Then
                ' GetValue returns an Object, which is converted implicitly to String. A missing
                ' value name yields Nothing.
                sRet = objKey.GetValue(ValueName)
            Else
                '''' Not found
            End If


        Catch ex As Exception
            ErrInfo = ex.Message ' either key or valuename invalid

        Finally
            ' The Finally runs on both paths. Checking ErrInfo first keeps an exception message
            ' from being overwritten.
            If ErrInfo = "" And sRet = "" Then ErrInfo = "No value found for requested registry key"

        End Try


        Return sRet ' if the key was found, it will have been set


    End Function

End Class
