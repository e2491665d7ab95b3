' Shows a folder picker as soon as the form is activated. On OK it saves the chosen archive folder
' to CONFIG_INI, updates archivio_dir when the folder changed, and then closes the form.
Imports ADODB

Partial Public Class folderbrowse

    Private Sub folderbrowse_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Top = 0
        Dim new_directory As String = ""
        Me.Top = 0
        FolderBrowserDialo.SelectedPath = archivio_dir

        Me.CenterToScreen()

        Select Case FolderBrowserDialo.ShowDialog
            Case Windows.Forms.DialogResult.OK
                ' A trailing backslash is added, so the stored path and archivio_dir always end
                ' with "\".
                If Microsoft.VisualBasic.Right(FolderBrowserDialo.SelectedPath, 1) <> "\" Then
                    new_directory = FolderBrowserDialo.SelectedPath & "\"
                Else
                    new_directory = FolderBrowserDialo.SelectedPath
                End If
                ' The UPDATE has no WHERE clause, so every CONFIG_INI row is updated. Single
                ' quotes are doubled to keep the SQL literal valid.
                rsEsegui.Open("UPDATE CONFIG_INI SET archive_dir = '" & Replace(new_directory, "'", "''") & "'")

        End Select
        ' crea_struttura_archivio runs only when a folder was chosen and the path differs.
        If new_directory <> archivio_dir And new_directory <> "" Then
            archivio_dir = new_directory

            CARICA_DATI.crea_struttura_archivio()
        End If
        Me.Close()
    End Sub

    Private Sub folderbrowse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0

    End Sub
End Class
