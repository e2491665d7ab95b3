Partial Public Class Stampa_ld09
    Private Sub Stampa_ld09_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "SI"
        ' Starts at NO, overriding the designer default, so the check below decides it.
        ComboBOx2.Text = "NO"
        ComboBox3.Text = "NO"
        ComboBox4.Text = "NO"
        ComboBox5.Text = "NO"
        ComboBOx6.Text = "NO"
        ComboBox7.Text = "NO"
        ComboBox8.Text = "NO"

        ' Any meal or lodging text other than "0", even empty, answers SI to board and lodging.
        If obridex.COLAZIONE.Text <> "0" Or obridex.pranzo.Text <> "0" Or obridex.CENA.Text <> "0" Or obridex.ALLOGGIO.Text <> "0" Then
            ComboBox2.Text = "SI"
        End If

        Me.Width = 930
        Me.Height = 650
        Me.CenterToScreen()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Stampa_ld09_PDF()
        Me.Close()

    End Sub
End Class
