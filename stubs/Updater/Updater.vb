' Stand-in for Updater.exe, the vendor's updater, a program that is not here: started by the
' update check with the program's name, the vendor, the licence key and the machine's address, it
' says what it was asked and that it has nothing to install.
Imports System.Windows.Forms

Module Updater
    Sub Main(ByVal argomenti() As String)
        MessageBox.Show("Aggiornamento richiesto per: " & String.Join(" ", argomenti) & vbCrLf & "Nessun pacchetto di aggiornamento disponibile in questa installazione.", "Updater")
    End Sub
End Module
