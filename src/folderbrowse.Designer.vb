<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class folderbrowse
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.FolderBrowserDialo = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'folderbrowse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2080, 1518)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "folderbrowse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "seleziona cartella"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderBrowserDialo As System.Windows.Forms.FolderBrowserDialog
End Class
