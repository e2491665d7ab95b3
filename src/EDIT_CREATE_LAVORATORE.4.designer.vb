Partial Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    Friend WithEvents conferisci_tfr_a_fondo As System.Windows.Forms.CheckBox
    Friend WithEvents anticipa_tfr_nel_mese As System.Windows.Forms.CheckBox
    Friend WithEvents trattenuta_del_quinto As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents info_calcoli As System.Windows.Forms.Button
End Class
