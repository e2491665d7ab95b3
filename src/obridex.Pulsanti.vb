' Form button handlers: one sets a new archive folder, saving it to CONFIG_INI and rebuilding the
' archive structure when it changes; the other forwards to BOTTONE_FESTIVITA_Click.
Imports ADODB


Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Dim newdir As String = ""
        Dim ndir As Object = UCase(InputBox(archivio_dir, "inserisci il path da utilizzare"))
        ' An empty reply, as from Cancel, leaves everything unchanged.
        If ndir <> "" Then
            ' Appends a trailing backslash, so C:\DATI becomes C:\DATI\.
            If Strings.Right(ndir, 1) <> "\" Then
                ndir = ndir & "\"
            End If
            Dim fso
            fso = CreateObject("Scripting.FileSystemObject")
            If fso.folderexists(ndir) Then
                newdir = ndir
                ' Single quotes are doubled for the SQL literal, and the row is written even when
                ' the folder is unchanged.
                rsEsegui.Open("UPDATE CONFIG_INI SET archive_dir = '" & Replace(newdir, "'", "''") & "'")
                If newdir <> archivio_dir And newdir <> "" Then
                    archivio_dir = newdir
                    crea_struttura_archivio()
                End If
            Else
                MsgBox("PATH INSERITO NON VALIDO!" & vbCrLf & ndir)
            End If
        End If

    End Sub

    Private Sub arbutton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles arbutton1.Click
        BOTTONE_FESTIVITA_Click()
    End Sub
End Class
