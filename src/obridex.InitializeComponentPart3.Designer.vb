Partial Class obridex
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'NUM_CIV_lettera_LAVORATORE
        '
        Me.NUM_CIV_lettera_LAVORATORE.Location = New System.Drawing.Point(1058, 26)
        Me.NUM_CIV_lettera_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.NUM_CIV_lettera_LAVORATORE.MaxLength = 1
        Me.NUM_CIV_lettera_LAVORATORE.Name = "NUM_CIV_lettera_LAVORATORE"
        Me.NUM_CIV_lettera_LAVORATORE.Size = New System.Drawing.Size(62, 23)
        Me.NUM_CIV_lettera_LAVORATORE.TabIndex = 19
        '
        'NUM_CIV_LAVORATORE
        '
        Me.NUM_CIV_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_LAVORATORE.Location = New System.Drawing.Point(958, 26)
        Me.NUM_CIV_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.NUM_CIV_LAVORATORE.MaxLength = 50
        Me.NUM_CIV_LAVORATORE.Name = "NUM_CIV_LAVORATORE"
        Me.NUM_CIV_LAVORATORE.Size = New System.Drawing.Size(62, 23)
        Me.NUM_CIV_LAVORATORE.TabIndex = 18
        '
        'cap_lavoratore
        '
        Me.cap_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cap_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_lavoratore.Location = New System.Drawing.Point(1058, 51)
        Me.cap_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.cap_lavoratore.MaxLength = 10
        Me.cap_lavoratore.Name = "cap_lavoratore"
        Me.cap_lavoratore.Size = New System.Drawing.Size(62, 23)
        Me.cap_lavoratore.TabIndex = 17
        '
        'provincia_lavoratore
        '
        Me.provincia_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.provincia_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_lavoratore.Location = New System.Drawing.Point(958, 51)
        Me.provincia_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.provincia_lavoratore.MaxLength = 2
        Me.provincia_lavoratore.Name = "provincia_lavoratore"
        Me.provincia_lavoratore.Size = New System.Drawing.Size(62, 23)
        Me.provincia_lavoratore.TabIndex = 16
        '
        'citta_lavoratore
        '
        Me.citta_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.citta_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_lavoratore.Location = New System.Drawing.Point(114, 50)
        Me.citta_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.citta_lavoratore.MaxLength = 40
        Me.citta_lavoratore.Name = "citta_lavoratore"
        Me.citta_lavoratore.Size = New System.Drawing.Size(574, 23)
        Me.citta_lavoratore.TabIndex = 8
        '
        'indirizzo_lavoratore
        '
        Me.indirizzo_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.indirizzo_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_lavoratore.Location = New System.Drawing.Point(114, 24)
        Me.indirizzo_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.indirizzo_lavoratore.MaxLength = 100
        Me.indirizzo_lavoratore.Name = "indirizzo_lavoratore"
        Me.indirizzo_lavoratore.Size = New System.Drawing.Size(574, 23)
        Me.indirizzo_lavoratore.TabIndex = 7
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(-14, 52)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(118, 16)
        Me.Label87.TabIndex = 35
        Me.Label87.Text = "città"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(-14, 28)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(118, 16)
        Me.Label88.TabIndex = 34
        Me.Label88.Text = "indirizzo"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fax_lavoratore
        '
        Me.fax_lavoratore.Enabled = False
        Me.fax_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fax_lavoratore.Location = New System.Drawing.Point(932, 360)
        Me.fax_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.fax_lavoratore.Mask = "0000/0000000000"
        Me.fax_lavoratore.Name = "fax_lavoratore"
        Me.fax_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.fax_lavoratore.TabIndex = 93
        '
        'tel_cell_lavoratore
        '
        Me.tel_cell_lavoratore.Enabled = False
        Me.tel_cell_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_cell_lavoratore.Location = New System.Drawing.Point(932, 334)
        Me.tel_cell_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_cell_lavoratore.Mask = "0000/0000000000"
        Me.tel_cell_lavoratore.Name = "tel_cell_lavoratore"
        Me.tel_cell_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_cell_lavoratore.TabIndex = 92
        '
        'tel_uff_lavoratore
        '
        Me.tel_uff_lavoratore.Enabled = False
        Me.tel_uff_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_uff_lavoratore.Location = New System.Drawing.Point(932, 310)
        Me.tel_uff_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_uff_lavoratore.Mask = "0000/0000000000"
        Me.tel_uff_lavoratore.Name = "tel_uff_lavoratore"
        Me.tel_uff_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_uff_lavoratore.TabIndex = 91
        '
        'tel_casa_lavoratore
        '
        Me.tel_casa_lavoratore.Enabled = False
        Me.tel_casa_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_casa_lavoratore.Location = New System.Drawing.Point(932, 284)
        Me.tel_casa_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_casa_lavoratore.Mask = "0000/0000000000"
        Me.tel_casa_lavoratore.Name = "tel_casa_lavoratore"
        Me.tel_casa_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_casa_lavoratore.TabIndex = 90
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1123, 74)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 27)
        Me.Button3.TabIndex = 89
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'stampa_tfr_cedolino
        '
        Me.stampa_tfr_cedolino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stampa_tfr_cedolino.AutoSize = True
        Me.stampa_tfr_cedolino.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stampa_tfr_cedolino.Checked = True
        Me.stampa_tfr_cedolino.CheckState = System.Windows.Forms.CheckState.Checked
        Me.stampa_tfr_cedolino.Enabled = False
        Me.stampa_tfr_cedolino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stampa_tfr_cedolino.Location = New System.Drawing.Point(897, 474)
        Me.stampa_tfr_cedolino.Margin = New System.Windows.Forms.Padding(2)
        Me.stampa_tfr_cedolino.Name = "stampa_tfr_cedolino"
        Me.stampa_tfr_cedolino.Size = New System.Drawing.Size(187, 21)
        Me.stampa_tfr_cedolino.TabIndex = 88
        Me.stampa_tfr_cedolino.Text = "stampa TFR nel cedolino"
        Me.stampa_tfr_cedolino.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stampa_tfr_cedolino.UseVisualStyleBackColor = True
        '
        'stampa_ferie_cedolino
        '
        Me.stampa_ferie_cedolino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stampa_ferie_cedolino.AutoSize = True
        Me.stampa_ferie_cedolino.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stampa_ferie_cedolino.Checked = True
        Me.stampa_ferie_cedolino.CheckState = System.Windows.Forms.CheckState.Checked
        Me.stampa_ferie_cedolino.Enabled = False
        Me.stampa_ferie_cedolino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stampa_ferie_cedolino.Location = New System.Drawing.Point(896, 446)
        Me.stampa_ferie_cedolino.Margin = New System.Windows.Forms.Padding(2)
        Me.stampa_ferie_cedolino.Name = "stampa_ferie_cedolino"
        Me.stampa_ferie_cedolino.Size = New System.Drawing.Size(188, 21)
        Me.stampa_ferie_cedolino.TabIndex = 87
        Me.stampa_ferie_cedolino.Text = "stampa ferie nel cedolino"
        Me.stampa_ferie_cedolino.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stampa_ferie_cedolino.UseVisualStyleBackColor = True
        '
        'anticipa_13a_nel_mese
        '
        Me.anticipa_13a_nel_mese.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.anticipa_13a_nel_mese.AutoSize = True
        Me.anticipa_13a_nel_mese.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.anticipa_13a_nel_mese.Enabled = False
        Me.anticipa_13a_nel_mese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anticipa_13a_nel_mese.Location = New System.Drawing.Point(916, 531)
        Me.anticipa_13a_nel_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.anticipa_13a_nel_mese.Name = "anticipa_13a_nel_mese"
        Me.anticipa_13a_nel_mese.Size = New System.Drawing.Size(168, 21)
        Me.anticipa_13a_nel_mese.TabIndex = 86
        Me.anticipa_13a_nel_mese.Text = "anticipa 13a nel mese"
        Me.anticipa_13a_nel_mese.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.anticipa_13a_nel_mese.UseVisualStyleBackColor = True
        '
        'non_stampare_foglio_presenze
        '
        Me.non_stampare_foglio_presenze.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.non_stampare_foglio_presenze.AutoSize = True
        Me.non_stampare_foglio_presenze.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.non_stampare_foglio_presenze.Enabled = False
        Me.non_stampare_foglio_presenze.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.non_stampare_foglio_presenze.Location = New System.Drawing.Point(897, 502)
        Me.non_stampare_foglio_presenze.Margin = New System.Windows.Forms.Padding(2)
        Me.non_stampare_foglio_presenze.Name = "non_stampare_foglio_presenze"
        Me.non_stampare_foglio_presenze.Size = New System.Drawing.Size(187, 21)
        Me.non_stampare_foglio_presenze.TabIndex = 85
        Me.non_stampare_foglio_presenze.Text = "non stampare calendario"
        Me.non_stampare_foglio_presenze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.non_stampare_foglio_presenze.UseVisualStyleBackColor = True
        '
        'conferisci_tfr_a_fondo
        '
        Me.conferisci_tfr_a_fondo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.conferisci_tfr_a_fondo.AutoSize = True
        Me.conferisci_tfr_a_fondo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.conferisci_tfr_a_fondo.Enabled = False
        Me.conferisci_tfr_a_fondo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conferisci_tfr_a_fondo.Location = New System.Drawing.Point(861, 588)
        Me.conferisci_tfr_a_fondo.Margin = New System.Windows.Forms.Padding(2)
        Me.conferisci_tfr_a_fondo.Name = "conferisci_tfr_a_fondo"
        Me.conferisci_tfr_a_fondo.Size = New System.Drawing.Size(223, 21)
        Me.conferisci_tfr_a_fondo.TabIndex = 84
        Me.conferisci_tfr_a_fondo.Text = "conferisci TFR a FONDO prev."
        Me.conferisci_tfr_a_fondo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.conferisci_tfr_a_fondo.UseVisualStyleBackColor = True
        '
        'anticipa_tfr_nel_mese
        '
        Me.anticipa_tfr_nel_mese.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.anticipa_tfr_nel_mese.AutoSize = True
        Me.anticipa_tfr_nel_mese.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.anticipa_tfr_nel_mese.Enabled = False
        Me.anticipa_tfr_nel_mese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anticipa_tfr_nel_mese.Location = New System.Drawing.Point(913, 560)
        Me.anticipa_tfr_nel_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.anticipa_tfr_nel_mese.Name = "anticipa_tfr_nel_mese"
        Me.anticipa_tfr_nel_mese.Size = New System.Drawing.Size(171, 21)
        Me.anticipa_tfr_nel_mese.TabIndex = 83
        Me.anticipa_tfr_nel_mese.Text = "anticipa TFR nel mese"
        Me.anticipa_tfr_nel_mese.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.anticipa_tfr_nel_mese.UseVisualStyleBackColor = True
        '
        'badante
        '
        Me.badante.AutoSize = True
        Me.badante.Enabled = False
        Me.badante.Location = New System.Drawing.Point(132, 656)
        Me.badante.Margin = New System.Windows.Forms.Padding(2)
        Me.badante.Name = "badante"
        Me.badante.Size = New System.Drawing.Size(82, 21)
        Me.badante.TabIndex = 82
        Me.badante.Text = "Badante"
        Me.badante.UseVisualStyleBackColor = True
        '
        'colf_
        '
        Me.colf_.AutoSize = True
        Me.colf_.Checked = True
        Me.colf_.Enabled = False
        Me.colf_.Location = New System.Drawing.Point(132, 630)
        Me.colf_.Margin = New System.Windows.Forms.Padding(2)
        Me.colf_.Name = "colf_"
        Me.colf_.Size = New System.Drawing.Size(53, 21)
        Me.colf_.TabIndex = 81
        Me.colf_.TabStop = True
        Me.colf_.Text = "Colf"
        Me.colf_.UseVisualStyleBackColor = True
        '
        'emersione
        '
        Me.emersione.AutoSize = True
        Me.emersione.Enabled = False
        Me.emersione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emersione.Location = New System.Drawing.Point(132, 605)
        Me.emersione.Margin = New System.Windows.Forms.Padding(2)
        Me.emersione.Name = "emersione"
        Me.emersione.Size = New System.Drawing.Size(273, 21)
        Me.emersione.TabIndex = 78
        Me.emersione.Text = "emersione lavoro irreg. art.33L.189/02"
        Me.emersione.UseVisualStyleBackColor = True
        '
        'pensione
        '
        Me.pensione.AutoSize = True
        Me.pensione.Enabled = False
        Me.pensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pensione.Location = New System.Drawing.Point(132, 580)
        Me.pensione.Margin = New System.Windows.Forms.Padding(2)
        Me.pensione.Name = "pensione"
        Me.pensione.Size = New System.Drawing.Size(150, 21)
        Me.pensione.TabIndex = 77
        Me.pensione.Text = "titolare di pensione"
        Me.pensione.UseVisualStyleBackColor = True
        '
        'scadenza_permesso
        '
        Me.scadenza_permesso.Enabled = False
        Me.scadenza_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_permesso.Location = New System.Drawing.Point(487, 522)
        Me.scadenza_permesso.Margin = New System.Windows.Forms.Padding(2)
        Me.scadenza_permesso.Mask = "00/00/0000"
        Me.scadenza_permesso.Name = "scadenza_permesso"
        Me.scadenza_permesso.Size = New System.Drawing.Size(92, 23)
        Me.scadenza_permesso.TabIndex = 76
        Me.scadenza_permesso.ValidatingType = GetType(Date)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Enabled = False
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(410, 524)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(69, 17)
        Me.Label93.TabIndex = 75
        Me.Label93.Text = "scadenza"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Enabled = False
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(19, 412)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(99, 17)
        Me.Label94.TabIndex = 74
        Me.Label94.Text = "cod.rapp.INPS"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label95
        '
        Me.Label95.Enabled = False
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(6, 524)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(118, 16)
        Me.Label95.TabIndex = 73
        Me.Label95.Text = "rilasicato da"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label96
        '
        Me.Label96.Enabled = False
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(6, 500)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(118, 16)
        Me.Label96.TabIndex = 72
        Me.Label96.Text = "perm. di sogg."
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'codice_INPS
        '
        Me.codice_INPS.Enabled = False
        Me.codice_INPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_INPS.Location = New System.Drawing.Point(132, 412)
        Me.codice_INPS.Margin = New System.Windows.Forms.Padding(2)
        Me.codice_INPS.MaxLength = 15
        Me.codice_INPS.Name = "codice_INPS"
        Me.codice_INPS.Size = New System.Drawing.Size(574, 23)
        Me.codice_INPS.TabIndex = 71
        '
        'rilasciato_permesso
        '
        Me.rilasciato_permesso.Enabled = False
        Me.rilasciato_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rilasciato_permesso.Location = New System.Drawing.Point(132, 522)
        Me.rilasciato_permesso.Margin = New System.Windows.Forms.Padding(2)
        Me.rilasciato_permesso.MaxLength = 50
        Me.rilasciato_permesso.Name = "rilasciato_permesso"
        Me.rilasciato_permesso.Size = New System.Drawing.Size(262, 23)
        Me.rilasciato_permesso.TabIndex = 70
        '
        'numero_permesso
        '
        Me.numero_permesso.Enabled = False
        Me.numero_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_permesso.Location = New System.Drawing.Point(132, 498)
        Me.numero_permesso.Margin = New System.Windows.Forms.Padding(2)
        Me.numero_permesso.MaxLength = 50
        Me.numero_permesso.Name = "numero_permesso"
        Me.numero_permesso.Size = New System.Drawing.Size(262, 23)
        Me.numero_permesso.TabIndex = 69
        '
        'Label81
        '
        Me.Label81.Enabled = False
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 386)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(118, 16)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "codice ASL"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'codice_asl_LAVORATORE
        '
        Me.codice_asl_LAVORATORE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codice_asl_LAVORATORE.Enabled = False
        Me.codice_asl_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_asl_LAVORATORE.FormattingEnabled = True
        Me.codice_asl_LAVORATORE.Location = New System.Drawing.Point(132, 386)
        Me.codice_asl_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.codice_asl_LAVORATORE.Name = "codice_asl_LAVORATORE"
        Me.codice_asl_LAVORATORE.Size = New System.Drawing.Size(574, 25)
        Me.codice_asl_LAVORATORE.TabIndex = 67
        '
        'scadenza_documento_lavoratore
        '
        Me.scadenza_documento_lavoratore.Enabled = False
        Me.scadenza_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_documento_lavoratore.Location = New System.Drawing.Point(488, 469)
        Me.scadenza_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.scadenza_documento_lavoratore.Mask = "00/00/0000"
        Me.scadenza_documento_lavoratore.Name = "scadenza_documento_lavoratore"
        Me.scadenza_documento_lavoratore.Size = New System.Drawing.Size(92, 23)
        Me.scadenza_documento_lavoratore.TabIndex = 66
        Me.scadenza_documento_lavoratore.ValidatingType = GetType(Date)
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Enabled = False
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(624, 27)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(76, 17)
        Me.Label69.TabIndex = 65
        Me.Label69.Text = "nazionalità"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Enabled = False
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(654, 77)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 17)
        Me.Label72.TabIndex = 62
        Me.Label72.Text = "sesso"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Enabled = False
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(618, 52)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(82, 17)
        Me.Label73.TabIndex = 61
        Me.Label73.Text = "professione"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Enabled = False
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(770, 78)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(93, 17)
        Me.Label74.TabIndex = 60
        Me.Label74.Text = "codice fiscale"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Enabled = False
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(412, 470)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(69, 17)
        Me.Label75.TabIndex = 57
        Me.Label75.Text = "scadenza"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Enabled = False
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(424, 450)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 17)
        Me.Label76.TabIndex = 56
        Me.Label76.Text = "numero"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.Enabled = False
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(798, 364)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(125, 16)
        Me.Label77.TabIndex = 55
        Me.Label77.Text = "fax"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label78
        '
        Me.Label78.Enabled = False
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(798, 386)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(125, 16)
        Me.Label78.TabIndex = 54
        Me.Label78.Text = "e.mail"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label79
        '
        Me.Label79.Enabled = False
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(798, 339)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(125, 16)
        Me.Label79.TabIndex = 53
        Me.Label79.Text = "telefono cellulare"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label80
        '
        Me.Label80.Enabled = False
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(798, 311)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(125, 16)
        Me.Label80.TabIndex = 52
        Me.Label80.Text = "telefono ufficio"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label82
        '
        Me.Label82.Enabled = False
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(798, 286)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(125, 16)
        Me.Label82.TabIndex = 51
        Me.Label82.Text = "telefono"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'natoil_lavoratore
        '
        Me.natoil_lavoratore.Enabled = False
        Me.natoil_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoil_lavoratore.Location = New System.Drawing.Point(132, 286)
        Me.natoil_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.natoil_lavoratore.Mask = "00/00/0000"
        Me.natoil_lavoratore.Name = "natoil_lavoratore"
        Me.natoil_lavoratore.Size = New System.Drawing.Size(88, 23)
        Me.natoil_lavoratore.TabIndex = 44
        Me.natoil_lavoratore.ValidatingType = GetType(Date)
        '
        'Label83
        '
        Me.Label83.Enabled = False
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 469)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(118, 16)
        Me.Label83.TabIndex = 43
        Me.Label83.Text = "rilasciato da"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label84
        '
        Me.Label84.Enabled = False
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(6, 447)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(118, 16)
        Me.Label84.TabIndex = 42
        Me.Label84.Text = "doc. identità"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.Enabled = False
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(6, 336)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(118, 16)
        Me.Label85.TabIndex = 40
        Me.Label85.Text = "stato"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label86
        '
        Me.Label86.Enabled = False
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 311)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(118, 16)
        Me.Label86.TabIndex = 39
        Me.Label86.Text = "provincia"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Enabled = False
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(236, 286)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 17)
        Me.Label89.TabIndex = 38
        Me.Label89.Text = "nata/o a"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label90
        '
        Me.Label90.Enabled = False
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(6, 286)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(118, 16)
        Me.Label90.TabIndex = 37
        Me.Label90.Text = "nata/o il"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label91
        '
        Me.Label91.Enabled = False
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 361)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(118, 16)
        Me.Label91.TabIndex = 36
        Me.Label91.Text = "codice ISTAT"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label92
        '
        Me.Label92.Enabled = False
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(6, 77)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(118, 16)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "nome"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label112
        '
        Me.Label112.Enabled = False
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(6, 52)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(118, 16)
        Me.Label112.TabIndex = 32
        Me.Label112.Text = "(del marito)"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label152
        '
        Me.Label152.Enabled = False
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(6, 27)
        Me.Label152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(118, 16)
        Me.Label152.TabIndex = Max
        Me.Label152.Text = "cognome"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(130, -4)
        Me.Label153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(0, 17)
        Me.Label153.TabIndex = 30
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numero_documento_lavoratore
        '
        Me.numero_documento_lavoratore.Enabled = False
        Me.numero_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_documento_lavoratore.Location = New System.Drawing.Point(488, 444)
        Me.numero_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.numero_documento_lavoratore.MaxLength = 50
        Me.numero_documento_lavoratore.Name = "numero_documento_lavoratore"
        Me.numero_documento_lavoratore.Size = New System.Drawing.Size(218, 23)
        Me.numero_documento_lavoratore.TabIndex = 29
        '
        'rilasciato_documento_lavoratore
        '
        Me.rilasciato_documento_lavoratore.Enabled = False
        Me.rilasciato_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rilasciato_documento_lavoratore.Location = New System.Drawing.Point(133, 469)
        Me.rilasciato_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.rilasciato_documento_lavoratore.MaxLength = 50
        Me.rilasciato_documento_lavoratore.Name = "rilasciato_documento_lavoratore"
        Me.rilasciato_documento_lavoratore.Size = New System.Drawing.Size(262, 23)
        Me.rilasciato_documento_lavoratore.TabIndex = 28
        '
        'tipo_documento_lavoratore
        '
        Me.tipo_documento_lavoratore.Enabled = False
        Me.tipo_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipo_documento_lavoratore.Location = New System.Drawing.Point(133, 446)
        Me.tipo_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.tipo_documento_lavoratore.MaxLength = 50
        Me.tipo_documento_lavoratore.Name = "tipo_documento_lavoratore"
        Me.tipo_documento_lavoratore.Size = New System.Drawing.Size(262, 23)
        Me.tipo_documento_lavoratore.TabIndex = 27
        '
        'email_lavoratore
        '
        Me.email_lavoratore.Enabled = False
        Me.email_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email_lavoratore.Location = New System.Drawing.Point(932, 386)
        Me.email_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.email_lavoratore.MaxLength = 50
        Me.email_lavoratore.Name = "email_lavoratore"
        Me.email_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.email_lavoratore.TabIndex = 25
        '
        'stato_lavoratore
        '
        Me.stato_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stato_lavoratore.Enabled = False
        Me.stato_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stato_lavoratore.Location = New System.Drawing.Point(707, 27)
        Me.stato_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.stato_lavoratore.MaxLength = 50
        Me.stato_lavoratore.Name = "stato_lavoratore"
        Me.stato_lavoratore.Size = New System.Drawing.Size(436, 23)
        Me.stato_lavoratore.TabIndex = 20
        '
        'nato_stato_lavoratore
        '
        Me.nato_stato_lavoratore.Enabled = False
        Me.nato_stato_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_stato_lavoratore.Location = New System.Drawing.Point(132, 336)
        Me.nato_stato_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.nato_stato_lavoratore.MaxLength = 50
        Me.nato_stato_lavoratore.Name = "nato_stato_lavoratore"
        Me.nato_stato_lavoratore.Size = New System.Drawing.Size(573, 23)
        Me.nato_stato_lavoratore.TabIndex = 14
        '
        'nato_provincia_lavoratore
        '
        Me.nato_provincia_lavoratore.Enabled = False
        Me.nato_provincia_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_provincia_lavoratore.Location = New System.Drawing.Point(132, 311)
        Me.nato_provincia_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.nato_provincia_lavoratore.MaxLength = 2
        Me.nato_provincia_lavoratore.Name = "nato_provincia_lavoratore"
        Me.nato_provincia_lavoratore.Size = New System.Drawing.Size(88, 23)
        Me.nato_provincia_lavoratore.TabIndex = 13
        '
        'natoa_lavoratore
        '
        Me.natoa_lavoratore.Enabled = False
        Me.natoa_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoa_lavoratore.Location = New System.Drawing.Point(304, 286)
        Me.natoa_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.natoa_lavoratore.MaxLength = 40
        Me.natoa_lavoratore.Name = "natoa_lavoratore"
        Me.natoa_lavoratore.Size = New System.Drawing.Size(403, 23)
        Me.natoa_lavoratore.TabIndex = 12
        '
        'sesso_lavoratore
        '
        Me.sesso_lavoratore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sesso_lavoratore.Enabled = False
        Me.sesso_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesso_lavoratore.FormattingEnabled = True
        Me.sesso_lavoratore.Items.AddRange(New Object() {"F", "M"})
        Me.sesso_lavoratore.Location = New System.Drawing.Point(707, 77)
        Me.sesso_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.sesso_lavoratore.Name = "sesso_lavoratore"
        Me.sesso_lavoratore.Size = New System.Drawing.Size(58, 25)
        Me.sesso_lavoratore.TabIndex = 10
        '
        'codice_istat_LAVORATORE
        '
        Me.codice_istat_LAVORATORE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codice_istat_LAVORATORE.Enabled = False
        Me.codice_istat_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_istat_LAVORATORE.FormattingEnabled = True
        Me.codice_istat_LAVORATORE.Location = New System.Drawing.Point(132, 361)
        Me.codice_istat_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.codice_istat_LAVORATORE.Name = "codice_istat_LAVORATORE"
        Me.codice_istat_LAVORATORE.Size = New System.Drawing.Size(574, 25)
        Me.codice_istat_LAVORATORE.TabIndex = 9
        '
        'professione_lavoratore
        '
        Me.professione_lavoratore.Enabled = False
        Me.professione_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.professione_lavoratore.Location = New System.Drawing.Point(707, 52)
        Me.professione_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.professione_lavoratore.MaxLength = 50
        Me.professione_lavoratore.Name = "professione_lavoratore"
        Me.professione_lavoratore.Size = New System.Drawing.Size(436, 23)
        Me.professione_lavoratore.TabIndex = 6
        '
        'codfisc_lavoratore
        '
        Me.codfisc_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.codfisc_lavoratore.Enabled = False
        Me.codfisc_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codfisc_lavoratore.Location = New System.Drawing.Point(872, 77)
        Me.codfisc_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.codfisc_lavoratore.MaxLength = 16
        Me.codfisc_lavoratore.Name = "codfisc_lavoratore"
        Me.codfisc_lavoratore.Size = New System.Drawing.Size(250, 23)
        Me.codfisc_lavoratore.TabIndex = 5
        '
        'nome_lavoratore
        '
        Me.nome_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nome_lavoratore.Enabled = False
        Me.nome_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome_lavoratore.Location = New System.Drawing.Point(132, 77)
        Me.nome_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.nome_lavoratore.MaxLength = 100
        Me.nome_lavoratore.Name = "nome_lavoratore"
        Me.nome_lavoratore.Size = New System.Drawing.Size(392, 23)
        Me.nome_lavoratore.TabIndex = 4
        '
        'cognome_nubile_LAVORATORE
        '
        Me.cognome_nubile_LAVORATORE.Enabled = False
        Me.cognome_nubile_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_nubile_LAVORATORE.Location = New System.Drawing.Point(132, 52)
        Me.cognome_nubile_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.cognome_nubile_LAVORATORE.MaxLength = 50
        Me.cognome_nubile_LAVORATORE.Name = "cognome_nubile_LAVORATORE"
        Me.cognome_nubile_LAVORATORE.Size = New System.Drawing.Size(392, 23)
        Me.cognome_nubile_LAVORATORE.TabIndex = 3
        '
        'cognome_lavoratore
        '
        Me.cognome_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cognome_lavoratore.Enabled = False
        Me.cognome_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_lavoratore.Location = New System.Drawing.Point(132, 27)
        Me.cognome_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.cognome_lavoratore.MaxLength = 50
        Me.cognome_lavoratore.Name = "cognome_lavoratore"
        Me.cognome_lavoratore.Size = New System.Drawing.Size(392, 23)
        Me.cognome_lavoratore.TabIndex = 2
        '
        'assicurato_inps
        '
        Me.assicurato_inps.AutoSize = True
        Me.assicurato_inps.Enabled = False
        Me.assicurato_inps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assicurato_inps.Location = New System.Drawing.Point(132, 554)
        Me.assicurato_inps.Margin = New System.Windows.Forms.Padding(2)
        Me.assicurato_inps.Name = "assicurato_inps"
        Me.assicurato_inps.Size = New System.Drawing.Size(204, 21)
        Me.assicurato_inps.TabIndex = 0
        Me.assicurato_inps.Text = "già assicurato presso  INPS"
        Me.assicurato_inps.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Controls.Add(Me.ore_eff_u_sett)
        Me.TabPage3.Controls.Add(Me.Label150)
        Me.TabPage3.Controls.Add(Me.conguaglio_lav)
        Me.TabPage3.Controls.Add(Me.Label149)
        Me.TabPage3.Controls.Add(Me.conguaglio_dat)
        Me.TabPage3.Controls.Add(Me.Label148)
        Me.TabPage3.Controls.Add(Me.tredicesima_stampata)
        Me.TabPage3.Controls.Add(Me.Label147)
        Me.TabPage3.Controls.Add(Me.GG_malattia_anno)
        Me.TabPage3.Controls.Add(Me.Label146)
        Me.TabPage3.Controls.Add(Me.infortunio)
        Me.TabPage3.Controls.Add(Me.Label145)
        Me.TabPage3.Controls.Add(Me.malattia)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "CONTRATTO"
        '
        'Label151
        '
        Me.Label151.Enabled = False
    End Sub

End Class
