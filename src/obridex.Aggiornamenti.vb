Imports System.IO

Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the date format to day-first, then checks it by storing the text "25/1/2000" in a Date.
    ''' That text is valid only when the system reads dates day-first, because 25 is not a month. If
    ''' the conversion fails, the error handler switches the format to month-first. The Static
    ''' initializer runs only on the first call, so the check happens once per run.
    ''' </summary>
    Private Sub imposta_formato_data()
        KEYMANAGER.FormatoData = "dd/mm/YYYY"
        On Error GoTo dd_mm_yyyy
        Static data_assoluta As Date = "25/1/2000"
        Exit Sub
dd_mm_yyyy:
        KEYMANAGER.FormatoData = "mm/dd/YYYY"
    End Sub

    Private Sub obridex_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated


    End Sub
    ''' <summary>
    ''' Runs only when the updater program sits in the start folder. It compares the installed
    ''' version with the one published on the server and offers the update. A silenzio of 0 shows
    ''' the connection error and "already up to date" messages; any other value hides them. The
    ''' function always returns 0.
    ''' </summary>
    Function controlla_aggiornamenti(ByVal silenzio As Integer)
        controlla_aggiornamenti = 0

        Dim request As System.Net.HttpWebRequest
        Dim response As System.Net.HttpWebResponse = Nothing
        Dim reader As StreamReader


        If File.Exists(percorso_locale(Application.StartupPath + "\Updater.exe")) = True Then

            Dim consenti_aggiornamento As Boolean

            consenti_aggiornamento = False
            ' A leftover obridex1.exe in the start folder is deleted before each check.
            If File.Exists(percorso_locale(Application.StartupPath + "\obridex1.exe")) = True Then
                File.Delete(percorso_locale(Application.StartupPath + "\obridex1.exe"))
            End If
            Try
                ' The Select tests a literal string, so only the first Case runs and fetches its
                ' version file.
                Select Case "GARRAREN"
                    Case "GARRAREN"
                        request = System.Net.WebRequest.Create("http://www.garraren.com/clienti/_DOWNLOAD/OBRIDEX-E/UPDATE/NEW/versione.txt")
                        response = request.GetResponse()
                    Case "GARRARENL"
                        request = System.Net.WebRequest.Create("http://www.garraren.com/clienti/_DOWNLOAD/OBRIDEX-LT/UPDATE/NEW/versione.txt")
                        response = request.GetResponse()
                    Case "FENVEBEX"
                        request = System.Net.WebRequest.Create("http://www.garraren.com/clienti/_DOWNLOAD/OBRIDEX-EC/UPDATE/NEW/versione.txt")
                        response = request.GetResponse()
                End Select

            Catch ex As System.Exception
                If silenzio = 0 Then
                    MsgBox("Errore di connessione, impossibile verificare la disponibilità di aggiornamenti")
                End If
                ' In this method True marks a failed request: the comparison below is skipped and
                ' nothing is offered.
                consenti_aggiornamento = True
            End Try
            If consenti_aggiornamento = False Then
                reader = New StreamReader(response.GetResponseStream())
                Dim versione_jet As String
                versione_jet = reader.ReadToEnd()
                response.Close()
                Dim versione_installata As String

                ' The assembly version text has the form major.minor.build.revision, with three
                ' dots.
                versione_installata = My.Application.Info.Version.ToString


                'Die String testversioni sind jetzt initiiert
                'Diese Variablen kommen nun zum Einsatz
                Dim punto_versione_installata As Integer
                Dim punto_secondo_versione_installata As Integer
                Dim punto_terzo_versione_installata As Integer
                Dim xx As Integer
                punto_versione_installata = 0
                punto_secondo_versione_installata = 0
                punto_terzo_versione_installata = 0


                xx = 1
                Do While punto_versione_installata = 0 And xx < Len(versione_installata)
                    If Mid(versione_installata, xx, 1) = "." Then
                        punto_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop
                xx = punto_versione_installata + 1
                Do While punto_secondo_versione_installata = 0 And xx < Len(versione_installata)
                    If Mid(versione_installata, xx, 1) = "." Then
                        punto_secondo_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop
                xx = punto_secondo_versione_installata + 1
                Do While punto_terzo_versione_installata = 0 And xx < Len(versione_installata)
                    If Mid(versione_installata, xx, 1) = "." Then
                        punto_terzo_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop
                Dim anno_installato As Integer
                Dim mese_installato As Integer
                Dim giorno_installato As Integer
                Dim revisione_installata As Integer
                anno_installato = rendinumero(Strings.Left(versione_installata, punto_versione_installata - 1))
                mese_installato = rendinumero(Mid(versione_installata, punto_versione_installata + 1, punto_secondo_versione_installata - punto_versione_installata - 1))
                giorno_installato = rendinumero(Mid(versione_installata, punto_secondo_versione_installata + 1, punto_terzo_versione_installata - punto_secondo_versione_installata - 1))
                revisione_installata = rendinumero(Mid(versione_installata, punto_terzo_versione_installata + 1, 1))
                ' The dot positions are reset so the same variables can parse the server text.
                punto_versione_installata = 0
                punto_secondo_versione_installata = 0
                punto_terzo_versione_installata = 0


                ' The server text goes through the same three scans and splits as the installed
                ' version, so it must also have at least three dots.
                xx = 1
                Do While punto_versione_installata = 0 And xx < Len(versione_jet)
                    If Mid(versione_jet, xx, 1) = "." Then
                        punto_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop
                xx = punto_versione_installata + 1
                Do While punto_secondo_versione_installata = 0 And xx < Len(versione_jet)
                    If Mid(versione_jet, xx, 1) = "." Then
                        punto_secondo_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop
                xx = punto_secondo_versione_installata + 1
                Do While punto_terzo_versione_installata = 0 And xx < Len(versione_jet)
                    If Mid(versione_jet, xx, 1) = "." Then
                        punto_terzo_versione_installata = xx
                    End If
                    xx = xx + 1
                Loop

                Dim anno_server As Integer
                Dim mese_server As Integer
                Dim giorno_server As Integer
                Dim revisione_server As Integer
                anno_server = rendinumero(Strings.Left(versione_jet, punto_versione_installata - 1))
                mese_server = rendinumero(Mid(versione_jet, punto_versione_installata + 1, punto_secondo_versione_installata - punto_versione_installata - 1))
                giorno_server = rendinumero(Mid(versione_jet, punto_secondo_versione_installata + 1, punto_terzo_versione_installata - punto_secondo_versione_installata - 1))
                revisione_server = rendinumero(Mid(versione_jet, punto_terzo_versione_installata + 1, 1))

                ' Compares year, month, day and revision in that order. A later part is checked
                ' only when every earlier part is equal. The update is offered only when the
                ' server is strictly newer, so an equal or older server version offers nothing.
                Dim installa_jet As Integer
                installa_jet = 0
                If anno_server > anno_installato Then
                    installa_jet = 1
                ElseIf anno_server = anno_installato Then
                    If mese_server > mese_installato Then
                        installa_jet = 1
                    ElseIf mese_server = mese_installato Then
                        If giorno_server > giorno_installato Then
                            installa_jet = 1
                        ElseIf giorno_server = giorno_installato Then
                            If revisione_server > revisione_installata Then
                                installa_jet = 1
                            End If
                        End If
                    End If
                End If


                If installa_jet = 1 Then
                    ' The updater must still exist at this point, or the update is silently
                    ' skipped.
                    If File.Exists(percorso_locale(Application.StartupPath + "\Updater.exe")) = True Then
                        Dim msg As String
                        Me.Focus()
                        Me.Refresh()
                        msg = "É disponibile una nuova versione di OBRIDEX, vuoi eseguire l'aggiornamento?"
                        msg = msg & vbCrLf & vbCrLf
                        msg = msg & "versione attualmente installata: " & versione_installata & vbCrLf
                        msg = msg & "nuova versione disponibile: " & versione_jet & vbCrLf


                        ' On Yes, an obridex.updater marker file is created in the start folder
                        ' and the updater is started. The program then ends at once, so no code
                        ' after this point runs in that case.
                        If MessageBox.Show(msg, "Aggiornamento disponibile", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            IO.File.CreateText(percorso_locale(Application.StartupPath + "\obridex.updater"))
                            lancia_updater()
                            End
                        End If

                    End If


                Else


                    ' The "up to date" message shows only the first three parts of each version,
                    ' without the revision.
                    If silenzio = 0 Then

                        MsgBox("Non vi sono nuovi aggiornamenti da installare: ObriDex è già aggiornato all'ultima versione." & vbCrLf & "versione attuale: " & anno_installato & "." & mese_installato & "." & giorno_installato & vbCrLf & "versione su server: " & anno_server & "." & mese_server & "." & giorno_server)
                    End If
                End If
            Else
                ' Clears the failure flag after a failed request. Nothing is read from the
                ' response in this branch.
                consenti_aggiornamento = False
            End If


        End If
    End Function
    ''' <summary>
    ''' Starts the updater program and always returns 0. On Windows major version 6 or later it asks
    ''' for elevation with the "runas" verb. That verb works only because UseShellExecute is True.
    ''' </summary>
    Function lancia_updater()
        lancia_updater = 0
        Dim procesoTmp As Process = Nothing
        Dim psiTmp As New ProcessStartInfo
        psiTmp.FileName = percorso_locale(Application.StartupPath + "\Updater.exe")

        If System.Environment.OSVersion.Version.Major >= 6 Then
            psiTmp.Verb = "runas"
        Else

        End If
        ' The arguments start with a leading space, then two fixed words, then two values. The
        ' first value is the registration key read from the local machine registry under
        ' ProductToBeRegistered. The second is the machine's MAC address.
        psiTmp.Arguments = " obridex GARRAREN " & KEYMANAGER.RegValue(Microsoft.Win32.RegistryHive.LocalMachine, KEYMANAGER.ProductToBeRegistered, "RegistrationKey", (0)) & " " & KEYMANAGER.check_macaddress()
        psiTmp.WindowStyle = ProcessWindowStyle.Normal
        psiTmp.UseShellExecute = True
        ' If the start fails or is refused, the exception message is shown and the caller goes on.
        ' Disposing the Process object only frees its handle; the updater keeps running.
        Try
            procesoTmp = System.Diagnostics.Process.Start(psiTmp)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not procesoTmp Is Nothing Then procesoTmp.Dispose()
        End Try


    End Function


End Class
