''' <summary>
''' Answers the modal dialogs the program opens during a test, in order: a queued text that is a
''' button's caption clicks that button, an input box gets the next queued text, a message box
''' the next queued "SI"/"NO"/"Cancel" (else No, or OK when it has no No); "Cancel" cancels any other dialog.
''' The texts the dialogs showed are kept in Messaggi. NelDialogo hands the next dialog to a test's own code instead.
''' </summary>
Module Dialoghi
    Public Messaggi As New List(Of String)
    Private ReadOnly risposte As New Queue(Of String)
    Private WithEvents orologio As New Timer With {.Interval = 100}
    Private azione_dialogo As Action(Of Form)

    Sub Rispondi(ParamArray testi() As String)
        Messaggi.Clear()
        risposte.Clear()
        For Each testo In testi
            risposte.Enqueue(testo)
        Next
        orologio.Start()
    End Sub

    ''' <summary>Runs azione on the next modal dialog that opens, from its own message loop; azione closes it.</summary>
    Sub NelDialogo(ByVal azione As Action(Of Form))
        Rispondi()
        azione_dialogo = azione
    End Sub

    Private Sub orologio_Tick(sender As Object, e As EventArgs) Handles orologio.Tick
        For Each finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If finestra.Modal And finestra.Visible And azione_dialogo IsNot Nothing Then
                Dim azione = azione_dialogo
                azione_dialogo = Nothing
                finestra.BeginInvoke(New Action(Sub() azione(finestra)))
                Continue For
            End If
            If Not finestra.Modal Or finestra.DialogResult <> DialogResult.None Then Continue For
            Dim casella = Controlli(finestra).OfType(Of TextBox)().FirstOrDefault()
            Dim bottone = Controlli(finestra).OfType(Of Button)().FirstOrDefault(Function(b) risposte.Count > 0 AndAlso b.Text = risposte.Peek())
            If bottone IsNot Nothing Then
                risposte.Dequeue()
                ' Clicked from the dialog's own message loop, so that the dialogs the click opens get their answers too.
                finestra.BeginInvoke(New Action(AddressOf bottone.PerformClick))
                Continue For
            End If
            Dim testo = finestra.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If testo IsNot Nothing Then
                Messaggi.Add(testo.GetValue(finestra))
                Dim no As Boolean = Controlli(finestra).Any(Function(c) c.Text = "No")
                If risposte.Count > 0 AndAlso {"SI", "NO", "Cancel"}.Contains(risposte.Peek()) Then
                    finestra.DialogResult = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}(Array.IndexOf({"SI", "NO", "Cancel"}, risposte.Dequeue()))
                Else
                    finestra.DialogResult = If(no, DialogResult.No, DialogResult.OK)
                End If
            ElseIf risposte.Count > 0 AndAlso risposte.Peek() = "Cancel" Then
                risposte.Dequeue()
                finestra.DialogResult = DialogResult.Cancel
            ElseIf casella IsNot Nothing Then
                Messaggi.Add(String.Join(" ", Controlli(finestra).Select(Function(c) c.Text)))
                If risposte.Count > 0 Then casella.Text = risposte.Dequeue()
                finestra.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Private Function Controlli(ByVal padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controlli(c)))
    End Function
End Module
