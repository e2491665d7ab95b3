''' <summary>
''' Writes one error's function, number and description to ErrLog.txt in the application folder,
''' then shows the user a modal message. Create mode replaces the file on each call, so only the
''' latest error remains.
''' </summary>
Public Class errorlog
    Private m_nFileNumber As Integer

    Public Sub SaveErrorInfo(ByVal ErrNumber, ByVal ErrDescription, ByVal ErrFunction)
        m_nFileNumber = FreeFile()

        'Open the file.
        Dim LogFile = System.IO.File.Open(My.Application.Info.DirectoryPath & "\ErrLog.txt", System.IO.FileMode.Create)
        ' Untyped parameters are joined with &, so any value becomes text on its own
        ' CRLF-separated line.
        Dim Info() As [Byte] = New System.Text.UTF8Encoding(True).GetBytes("Errore nella funzione " & ErrFunction & vbCrLf & "Numero: " & ErrNumber & vbCrLf & "Descrizione: " & ErrDescription)
        LogFile.Write(Info, 0, Info.Length)
        ' Closing here releases the file before the dialog blocks.
        LogFile.Close()
        Dim msg As String
        ' Same message in Italian, then English.
        msg = "Impossibile effettuare questa operazione. Verificare le impostazioni del sistema e riprovare. In caso di errore ricorrente si prega di contattare l'assistenza. L'errore si è verificato nella funzione [" & ErrFunction & "] ed è stato salvato nel file ErrLog.txt" & vbCrLf & vbCrLf & "Cannot continue this operation. Please verify system settings and retry. If this is a recurrent error, please contact support team. The error occurred in function [" & ErrFunction & "] and it was saved in file ErrLog.txt"
        MsgBox(msg)

    End Sub

End Class
