Partial Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox7.Controls.Add(Me.citta_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.indirizzo_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.c_o_LAVORATORE)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 603)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(1147, 141)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "INDIRIZZO C/0 IL QUALE SI SVOLGE IL LAVORO"
        '
        'FAX_LAVORATORE2
        '
        Me.FAX_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAX_LAVORATORE2.Location = New System.Drawing.Point(908, 115)
        Me.FAX_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.FAX_LAVORATORE2.Mask = "0000/0000000000"
        Me.FAX_LAVORATORE2.Name = "FAX_LAVORATORE2"
        Me.FAX_LAVORATORE2.Size = New System.Drawing.Size(208, 23)
        Me.FAX_LAVORATORE2.TabIndex = 66
        '
        'TEL_CELL_LAVORATORE2
        '
        Me.TEL_CELL_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CELL_LAVORATORE2.Location = New System.Drawing.Point(908, 89)
        Me.TEL_CELL_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TEL_CELL_LAVORATORE2.Mask = "0000/0000000000"
        Me.TEL_CELL_LAVORATORE2.Name = "TEL_CELL_LAVORATORE2"
        Me.TEL_CELL_LAVORATORE2.Size = New System.Drawing.Size(208, 23)
        Me.TEL_CELL_LAVORATORE2.TabIndex = 65
        '
        'TEL_CASA_LAVORATORE2
        '
        Me.TEL_CASA_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CASA_LAVORATORE2.Location = New System.Drawing.Point(908, 62)
        Me.TEL_CASA_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TEL_CASA_LAVORATORE2.Mask = "0000/0000000000"
        Me.TEL_CASA_LAVORATORE2.Name = "TEL_CASA_LAVORATORE2"
        Me.TEL_CASA_LAVORATORE2.Size = New System.Drawing.Size(208, 23)
        Me.TEL_CASA_LAVORATORE2.TabIndex = 64
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(209, 118)
        Me.Label119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(31, 17)
        Me.Label119.TabIndex = 60
        Me.Label119.Text = "cap"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(769, 114)
        Me.Label120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(135, 17)
        Me.Label120.TabIndex = 58
        Me.Label120.Text = "fax"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(769, 88)
        Me.Label121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(135, 17)
        Me.Label121.TabIndex = 57
        Me.Label121.Text = "telefono cellulare"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(769, 62)
        Me.Label122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(135, 17)
        Me.Label122.TabIndex = 56
        Me.Label122.Text = "telefono"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label123
        '
        Me.Label123.Enabled = False
        Me.Label123.Location = New System.Drawing.Point(21, 40)
        Me.Label123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(96, 17)
        Me.Label123.TabIndex = 41
        Me.Label123.Text = "C/O"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label124
        '
        Me.Label124.Enabled = False
        Me.Label124.Location = New System.Drawing.Point(21, 118)
        Me.Label124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(96, 17)
        Me.Label124.TabIndex = 40
        Me.Label124.Text = "provincia"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label125
        '
        Me.Label125.Enabled = False
        Me.Label125.Location = New System.Drawing.Point(21, 91)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(96, 17)
        Me.Label125.TabIndex = 37
        Me.Label125.Text = "città"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label126
        '
        Me.Label126.Enabled = False
        Me.Label126.Location = New System.Drawing.Point(21, 66)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 17)
        Me.Label126.TabIndex = 36
        Me.Label126.Text = "indirizzo"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cap_LAVORATORE2
        '
        Me.cap_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_LAVORATORE2.Location = New System.Drawing.Point(249, 117)
        Me.cap_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cap_LAVORATORE2.MaxLength = 10
        Me.cap_LAVORATORE2.Name = "cap_LAVORATORE2"
        Me.cap_LAVORATORE2.Size = New System.Drawing.Size(62, 24)
        Me.cap_LAVORATORE2.TabIndex = 31
        '
        'provincia_LAVORATORE2
        '
        Me.provincia_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_LAVORATORE2.Location = New System.Drawing.Point(130, 117)
        Me.provincia_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.provincia_LAVORATORE2.MaxLength = 2
        Me.provincia_LAVORATORE2.Name = "provincia_LAVORATORE2"
        Me.provincia_LAVORATORE2.Size = New System.Drawing.Size(62, 24)
        Me.provincia_LAVORATORE2.TabIndex = 30
        '
        'citta_LAVORATORE2
        '
        Me.citta_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_LAVORATORE2.Location = New System.Drawing.Point(130, 91)
        Me.citta_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.citta_LAVORATORE2.MaxLength = 40
        Me.citta_LAVORATORE2.Name = "citta_LAVORATORE2"
        Me.citta_LAVORATORE2.Size = New System.Drawing.Size(260, 24)
        Me.citta_LAVORATORE2.TabIndex = 29
        '
        'indirizzo_LAVORATORE2
        '
        Me.indirizzo_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_LAVORATORE2.Location = New System.Drawing.Point(130, 66)
        Me.indirizzo_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indirizzo_LAVORATORE2.MaxLength = 100
        Me.indirizzo_LAVORATORE2.Name = "indirizzo_LAVORATORE2"
        Me.indirizzo_LAVORATORE2.Size = New System.Drawing.Size(574, 24)
        Me.indirizzo_LAVORATORE2.TabIndex = 28
        '
        'c_o_LAVORATORE
        '
        Me.c_o_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_o_LAVORATORE.Location = New System.Drawing.Point(130, 40)
        Me.c_o_LAVORATORE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.c_o_LAVORATORE.MaxLength = 255
        Me.c_o_LAVORATORE.Name = "c_o_LAVORATORE"
        Me.c_o_LAVORATORE.Size = New System.Drawing.Size(574, 24)
        Me.c_o_LAVORATORE.TabIndex = 27
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.contributi_lavoratore_al_50)
        Me.GroupBox5.Controls.Add(Me.GroupBox11)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.lavoro_tempo_determinato)
        Me.GroupBox5.Controls.Add(Me.Label117)
        Me.GroupBox5.Controls.Add(Me.livello)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.contratto)
        Me.GroupBox5.Controls.Add(Me.Label116)
        Me.GroupBox5.Controls.Add(Me.giorni_preavviso)
        Me.GroupBox5.Controls.Add(Me.patrono_LAVORATORE)
        Me.GroupBox5.Controls.Add(Me.Label115)
        Me.GroupBox5.Controls.Add(Me.licenziatoil)
        Me.GroupBox5.Controls.Add(Me.Label114)
        Me.GroupBox5.Controls.Add(Me.assuntoil)
        Me.GroupBox5.Controls.Add(Me.Label113)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 14)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(1139, 498)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "DATI CONTRATTUALI"
        '
        'contributi_lavoratore_al_50
        '
        Me.contributi_lavoratore_al_50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.contributi_lavoratore_al_50.AutoSize = True
        Me.contributi_lavoratore_al_50.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contributi_lavoratore_al_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contributi_lavoratore_al_50.Location = New System.Drawing.Point(18, 306)
        Me.contributi_lavoratore_al_50.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.contributi_lavoratore_al_50.Name = "contributi_lavoratore_al_50"
        Me.contributi_lavoratore_al_50.Size = New System.Drawing.Size(349, 21)
        Me.contributi_lavoratore_al_50.TabIndex = 79
        Me.contributi_lavoratore_al_50.Text = "art 1, c. 137, l. 234/2021 - contr. lavoratore al 50%"
        Me.contributi_lavoratore_al_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contributi_lavoratore_al_50.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Location = New System.Drawing.Point(734, 26)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(392, 429)
        Me.GroupBox11.TabIndex = 77
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "CONSUNTIVO RETRIBUZIONI"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label144)
        Me.GroupBox14.Controls.Add(Me.ferie_residue)
        Me.GroupBox14.Controls.Add(Me.Label143)
        Me.GroupBox14.Controls.Add(Me.FERIE_GODUTE)
        Me.GroupBox14.Controls.Add(Me.Label142)
        Me.GroupBox14.Controls.Add(Me.FERIE_MATURATE)
        Me.GroupBox14.Controls.Add(Me.Label141)
        Me.GroupBox14.Controls.Add(Me.ferie_residue_anno_prec)
        Me.GroupBox14.Location = New System.Drawing.Point(14, 328)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(362, 82)
        Me.GroupBox14.TabIndex = 85
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "FERIE"
        '
        'Label144
        '
        Me.Label144.Enabled = False
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(280, 26)
        Me.Label144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(80, 17)
        Me.Label144.TabIndex = 71
        Me.Label144.Text = "residue tot."
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ferie_residue
        '
        Me.ferie_residue.Enabled = False
        Me.ferie_residue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ferie_residue.Location = New System.Drawing.Point(288, 44)
        Me.ferie_residue.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ferie_residue.Name = "ferie_residue"
        Me.ferie_residue.Size = New System.Drawing.Size(66, 23)
        Me.ferie_residue.TabIndex = 70
        '
        'Label143
        '
        Me.Label143.Enabled = False
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(196, 26)
        Me.Label143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(70, 17)
        Me.Label143.TabIndex = 69
        Me.Label143.Text = "godute"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FERIE_GODUTE
        '
        Me.FERIE_GODUTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FERIE_GODUTE.Location = New System.Drawing.Point(202, 44)
        Me.FERIE_GODUTE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.FERIE_GODUTE.Name = "FERIE_GODUTE"
        Me.FERIE_GODUTE.Size = New System.Drawing.Size(66, 23)
        Me.FERIE_GODUTE.TabIndex = 68
        '
        'Label142
        '
        Me.Label142.Enabled = False
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(104, 26)
        Me.Label142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(70, 17)
        Me.Label142.TabIndex = 67
        Me.Label142.Text = "maturate"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FERIE_MATURATE
        '
        Me.FERIE_MATURATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FERIE_MATURATE.Location = New System.Drawing.Point(110, 44)
        Me.FERIE_MATURATE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.FERIE_MATURATE.Name = "FERIE_MATURATE"
        Me.FERIE_MATURATE.Size = New System.Drawing.Size(66, 23)
        Me.FERIE_MATURATE.TabIndex = 66
        '
        'Label141
        '
        Me.Label141.Enabled = False
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(6, 26)
        Me.Label141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(85, 17)
        Me.Label141.TabIndex = 65
        Me.Label141.Text = "res. a. prec."
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ferie_residue_anno_prec
        '
        Me.ferie_residue_anno_prec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ferie_residue_anno_prec.Location = New System.Drawing.Point(14, 44)
        Me.ferie_residue_anno_prec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ferie_residue_anno_prec.Name = "ferie_residue_anno_prec"
        Me.ferie_residue_anno_prec.Size = New System.Drawing.Size(66, 23)
        Me.ferie_residue_anno_prec.TabIndex = 64
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.NON_autorizza_rivaluta_scatti)
        Me.GroupBox13.Controls.Add(Me.Label140)
        Me.GroupBox13.Controls.Add(Me.Label139)
        Me.GroupBox13.Controls.Add(Me.num_scatti)
        Me.GroupBox13.Controls.Add(Me.bonus_scatti)
        Me.GroupBox13.Controls.Add(Me.data_ultimo_scatto)
        Me.GroupBox13.Controls.Add(Me.Label135)
        Me.GroupBox13.Location = New System.Drawing.Point(14, 251)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(362, 70)
        Me.GroupBox13.TabIndex = 84
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "SCATTI DI ANZIANITA'"
        '
        'NON_autorizza_rivaluta_scatti
        '
        Me.NON_autorizza_rivaluta_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NON_autorizza_rivaluta_scatti.Location = New System.Drawing.Point(3, 26)
        Me.NON_autorizza_rivaluta_scatti.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.NON_autorizza_rivaluta_scatti.Name = "NON_autorizza_rivaluta_scatti"
        Me.NON_autorizza_rivaluta_scatti.Size = New System.Drawing.Size(102, 41)
        Me.NON_autorizza_rivaluta_scatti.TabIndex = 64
        Me.NON_autorizza_rivaluta_scatti.Text = "no rival. annuale"
        Me.NON_autorizza_rivaluta_scatti.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(108, 26)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(37, 17)
        Me.Label140.TabIndex = 63
        Me.Label140.Text = "num"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(166, 26)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(77, 17)
        Me.Label139.TabIndex = 62
        Me.Label139.Text = "importo"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'num_scatti
        '
        Me.num_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_scatti.Location = New System.Drawing.Point(113, 44)
        Me.num_scatti.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.num_scatti.Name = "num_scatti"
        Me.num_scatti.Size = New System.Drawing.Size(34, 23)
        Me.num_scatti.TabIndex = 61
        '
        'bonus_scatti
        '
        Me.bonus_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bonus_scatti.Location = New System.Drawing.Point(166, 44)
        Me.bonus_scatti.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.bonus_scatti.Name = "bonus_scatti"
        Me.bonus_scatti.Size = New System.Drawing.Size(82, 23)
        Me.bonus_scatti.TabIndex = 60
        '
        'data_ultimo_scatto
        '
        Me.data_ultimo_scatto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_ultimo_scatto.Location = New System.Drawing.Point(266, 44)
        Me.data_ultimo_scatto.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.data_ultimo_scatto.Mask = "00/00/0000"
        Me.data_ultimo_scatto.Name = "data_ultimo_scatto"
        Me.data_ultimo_scatto.Size = New System.Drawing.Size(88, 23)
        Me.data_ultimo_scatto.TabIndex = 48
        Me.data_ultimo_scatto.ValidatingType = GetType(Date)
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(264, 26)
        Me.Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(88, 17)
        Me.Label135.TabIndex = 47
        Me.Label135.Text = "ultimo al"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ultimo_mese_calcolato)
        Me.GroupBox12.Controls.Add(Me.Label138)
        Me.GroupBox12.Controls.Add(Me.Label137)
        Me.GroupBox12.Controls.Add(Me.mesi_x_13ma)
        Me.GroupBox12.Controls.Add(Me.Label136)
        Me.GroupBox12.Controls.Add(Me.tfr_conferito_a_fondo)
        Me.GroupBox12.Controls.Add(Me.Label134)
        Me.GroupBox12.Controls.Add(Me.Label133)
        Me.GroupBox12.Controls.Add(Me.Label132)
        Me.GroupBox12.Controls.Add(Me.Label131)
        Me.GroupBox12.Controls.Add(Me.Label130)
        Me.GroupBox12.Controls.Add(Me.tfr_rivalutazione2000)
        Me.GroupBox12.Controls.Add(Me.tfr_anticipato2000)
        Me.GroupBox12.Controls.Add(Me.tfr2000)
        Me.GroupBox12.Controls.Add(Me.tfr_rivalutazione)
        Me.GroupBox12.Controls.Add(Me.tfr_anticipato)
        Me.GroupBox12.Controls.Add(Me.tfr)
        Me.GroupBox12.Location = New System.Drawing.Point(14, 30)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(362, 217)
        Me.GroupBox12.TabIndex = 83
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "T.F.R."
        '
        'ultimo_mese_calcolato
        '
        Me.ultimo_mese_calcolato.Enabled = False
        Me.ultimo_mese_calcolato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ultimo_mese_calcolato.HidePromptOnLeave = True
        Me.ultimo_mese_calcolato.Location = New System.Drawing.Point(272, 187)
        Me.ultimo_mese_calcolato.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ultimo_mese_calcolato.Mask = "00/0000"
        Me.ultimo_mese_calcolato.Name = "ultimo_mese_calcolato"
        Me.ultimo_mese_calcolato.Size = New System.Drawing.Size(82, 23)
        Me.ultimo_mese_calcolato.TabIndex = 81
        Me.ultimo_mese_calcolato.ValidatingType = GetType(Date)
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(145, 187)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(118, 17)
        Me.Label138.TabIndex = 80
        Me.Label138.Text = "ultimo mese retribuito"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(105, 156)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(158, 17)
        Me.Label137.TabIndex = 79
        Me.Label137.Text = "mesi all'anno per 13a"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mesi_x_13ma
        '
        Me.mesi_x_13ma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mesi_x_13ma.Location = New System.Drawing.Point(272, 156)
        Me.mesi_x_13ma.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.mesi_x_13ma.Name = "mesi_x_13ma"
        Me.mesi_x_13ma.Size = New System.Drawing.Size(82, 23)
        Me.mesi_x_13ma.TabIndex = 78
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(12, 129)
        Me.Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(252, 17)
        Me.Label136.TabIndex = 77
        Me.Label136.Text = "TFR conferito a fondo previdenza"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tfr_conferito_a_fondo
        '
        Me.tfr_conferito_a_fondo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_conferito_a_fondo.Location = New System.Drawing.Point(272, 125)
        Me.tfr_conferito_a_fondo.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr_conferito_a_fondo.Name = "tfr_conferito_a_fondo"
        Me.tfr_conferito_a_fondo.Size = New System.Drawing.Size(82, 23)
        Me.tfr_conferito_a_fondo.TabIndex = 76
        '
        'Label134
        '
        Me.Label134.Enabled = False
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(262, 8)
        Me.Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(96, 17)
        Me.Label134.TabIndex = 74
        Me.Label134.Text = "dal 1-1-2011"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label133
        '
        Me.Label133.Enabled = False
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(156, 8)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(96, 17)
        Me.Label133.TabIndex = 73
        Me.Label133.Text = "al 31-12-2010"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label132
        '
        Me.Label132.Enabled = False
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(55, 93)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(96, 17)
        Me.Label132.TabIndex = 72
        Me.Label132.Text = "+ rival. ISTAT"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label131
        '
        Me.Label131.Enabled = False
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(55, 62)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(96, 17)
        Me.Label131.TabIndex = 71
        Me.Label131.Text = "anticipato"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label130
        '
        Me.Label130.Enabled = False
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(55, 37)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(96, 17)
        Me.Label130.TabIndex = 70
        Me.Label130.Text = "maturato"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tfr_rivalutazione2000
        '
        Me.tfr_rivalutazione2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_rivalutazione2000.Location = New System.Drawing.Point(166, 94)
        Me.tfr_rivalutazione2000.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr_rivalutazione2000.Name = "tfr_rivalutazione2000"
        Me.tfr_rivalutazione2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr_rivalutazione2000.TabIndex = 69
        '
        'tfr_anticipato2000
        '
        Me.tfr_anticipato2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_anticipato2000.Location = New System.Drawing.Point(166, 63)
        Me.tfr_anticipato2000.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr_anticipato2000.Name = "tfr_anticipato2000"
        Me.tfr_anticipato2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr_anticipato2000.TabIndex = 68
        '
        'tfr2000
        '
        Me.tfr2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr2000.Location = New System.Drawing.Point(166, 34)
        Me.tfr2000.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr2000.Name = "tfr2000"
        Me.tfr2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr2000.TabIndex = 67
        '
        'tfr_rivalutazione
        '
        Me.tfr_rivalutazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_rivalutazione.Location = New System.Drawing.Point(272, 93)
        Me.tfr_rivalutazione.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr_rivalutazione.Name = "tfr_rivalutazione"
        Me.tfr_rivalutazione.Size = New System.Drawing.Size(82, 23)
        Me.tfr_rivalutazione.TabIndex = 66
        '
        'tfr_anticipato
        '
        Me.tfr_anticipato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_anticipato.Location = New System.Drawing.Point(272, 62)
        Me.tfr_anticipato.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr_anticipato.Name = "tfr_anticipato"
        Me.tfr_anticipato.Size = New System.Drawing.Size(82, 23)
        Me.tfr_anticipato.TabIndex = 65
        '
        'tfr
        '
        Me.tfr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr.Location = New System.Drawing.Point(272, 34)
        Me.tfr.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tfr.Name = "tfr"
        Me.tfr.Size = New System.Drawing.Size(82, 23)
        Me.tfr.TabIndex = 64
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.COLAZIONE)
        Me.GroupBox8.Controls.Add(Me.cassa_colf)
        Me.GroupBox8.Controls.Add(Me.assegni)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.ALLOGGIO)
        Me.GroupBox8.Controls.Add(Me.Label128)
        Me.GroupBox8.Controls.Add(Me.CENA)
        Me.GroupBox8.Controls.Add(Me.Label129)
        Me.GroupBox8.Controls.Add(Me.pranzo)
        Me.GroupBox8.Location = New System.Drawing.Point(19, 350)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(356, 133)
        Me.GroupBox8.TabIndex = 76
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "indennità vitto e alloggio"
        '
        'COLAZIONE
        '
        Me.COLAZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COLAZIONE.Location = New System.Drawing.Point(222, 92)
        Me.COLAZIONE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.COLAZIONE.Name = "COLAZIONE"
        Me.COLAZIONE.Size = New System.Drawing.Size(82, 23)
        Me.COLAZIONE.TabIndex = 78
        Me.COLAZIONE.Visible = False
        '
        'cassa_colf
        '
        Me.cassa_colf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cassa_colf.AutoSize = True
        Me.cassa_colf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cassa_colf.Checked = True
        Me.cassa_colf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cassa_colf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cassa_colf.Location = New System.Drawing.Point(222, 61)
        Me.cassa_colf.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cassa_colf.Name = "cassa_colf"
        Me.cassa_colf.Size = New System.Drawing.Size(115, 21)
        Me.cassa_colf.TabIndex = 77
        Me.cassa_colf.Text = "CASSA COLF"
        Me.cassa_colf.UseVisualStyleBackColor = True
        '
        'assegni
        '
        Me.assegni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.assegni.AutoSize = True
        Me.assegni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.assegni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assegni.Location = New System.Drawing.Point(190, 31)
        Me.assegni.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.assegni.Name = "assegni"
        Me.assegni.Size = New System.Drawing.Size(149, 21)
        Me.assegni.TabIndex = 76
        Me.assegni.Text = "escludi cont. CUAF"
        Me.assegni.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.Enabled = False
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(5, 92)
        Me.Label127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(96, 17)
        Me.Label127.TabIndex = 74
        Me.Label127.Text = "alloggio"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ALLOGGIO
        '
        Me.ALLOGGIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALLOGGIO.Location = New System.Drawing.Point(104, 92)
        Me.ALLOGGIO.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ALLOGGIO.Name = "ALLOGGIO"
        Me.ALLOGGIO.Size = New System.Drawing.Size(62, 23)
        Me.ALLOGGIO.TabIndex = 73
        '
        'Label128
        '
        Me.Label128.Enabled = False
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(5, 61)
        Me.Label128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(96, 17)
        Me.Label128.TabIndex = 72
        Me.Label128.Text = "cena"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CENA
        '
        Me.CENA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CENA.Location = New System.Drawing.Point(104, 61)
        Me.CENA.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CENA.Name = "CENA"
        Me.CENA.Size = New System.Drawing.Size(62, 23)
        Me.CENA.TabIndex = 71
        '
        'Label129
        '
        Me.Label129.Enabled = False
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(5, 30)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(96, 17)
        Me.Label129.TabIndex = 70
        Me.Label129.Text = "pranzo"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pranzo
        '
        Me.pranzo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pranzo.Location = New System.Drawing.Point(104, 30)
        Me.pranzo.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.pranzo.Name = "pranzo"
        Me.pranzo.Size = New System.Drawing.Size(62, 23)
        Me.pranzo.TabIndex = 69
        '
        'lavoro_tempo_determinato
        '
        Me.lavoro_tempo_determinato.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lavoro_tempo_determinato.AutoSize = True
        Me.lavoro_tempo_determinato.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lavoro_tempo_determinato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lavoro_tempo_determinato.Location = New System.Drawing.Point(49, 270)
        Me.lavoro_tempo_determinato.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lavoro_tempo_determinato.Name = "lavoro_tempo_determinato"
        Me.lavoro_tempo_determinato.Size = New System.Drawing.Size(318, 21)
        Me.lavoro_tempo_determinato.TabIndex = 75
        Me.lavoro_tempo_determinato.Text = "lavoro a tempo determinato (CONTR. + 1,4%)"
        Me.lavoro_tempo_determinato.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Enabled = False
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(18, 212)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(118, 17)
        Me.Label117.TabIndex = 74
        Me.Label117.Text = "livello"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'livello
        '
        Me.livello.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.livello.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.livello.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.livello.FormattingEnabled = True
        Me.livello.Location = New System.Drawing.Point(19, 227)
        Me.livello.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.livello.Name = "livello"
        Me.livello.Size = New System.Drawing.Size(350, 25)
        Me.livello.TabIndex = 73
        '
        'Label118
        '
        Me.Label118.Enabled = False
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(18, 164)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(118, 17)
        Me.Label118.TabIndex = 72
        Me.Label118.Text = "contratto"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'contratto
        '
        Me.contratto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.contratto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.contratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.contratto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.contratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contratto.FormattingEnabled = True
        Me.contratto.Location = New System.Drawing.Point(19, 182)
        Me.contratto.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.contratto.Name = "contratto"
        Me.contratto.Size = New System.Drawing.Size(350, 25)
        Me.contratto.TabIndex = 71
        '
        'Label116
        '
        Me.Label116.Enabled = False
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(24, 133)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(122, 17)
        Me.Label116.TabIndex = 70
        Me.Label116.Text = "giorni di preavviso"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'giorni_preavviso
        '
        Me.giorni_preavviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.giorni_preavviso.Location = New System.Drawing.Point(156, 132)
        Me.giorni_preavviso.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorni_preavviso.Name = "giorni_preavviso"
        Me.giorni_preavviso.Size = New System.Drawing.Size(88, 23)
        Me.giorni_preavviso.TabIndex = 69
        '
        'patrono_LAVORATORE
        '
        Me.patrono_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrono_LAVORATORE.Location = New System.Drawing.Point(156, 101)
        Me.patrono_LAVORATORE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.patrono_LAVORATORE.Mask = "00/00"
        Me.patrono_LAVORATORE.Name = "patrono_LAVORATORE"
        Me.patrono_LAVORATORE.Size = New System.Drawing.Size(88, 23)
        Me.patrono_LAVORATORE.TabIndex = 50
        Me.patrono_LAVORATORE.ValidatingType = GetType(Date)
        '
        'Label115
        '
        Me.Label115.Enabled = False
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(30, 101)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(118, 17)
        Me.Label115.TabIndex = 49
        Me.Label115.Text = "festività patrono"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'licenziatoil
        '
        Me.licenziatoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.licenziatoil.Location = New System.Drawing.Point(156, 69)
        Me.licenziatoil.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.licenziatoil.Mask = "00/00/0000"
        Me.licenziatoil.Name = "licenziatoil"
        Me.licenziatoil.Size = New System.Drawing.Size(88, 23)
        Me.licenziatoil.TabIndex = 48
        Me.licenziatoil.ValidatingType = GetType(Date)
        '
        'Label114
        '
        Me.Label114.Enabled = False
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(30, 69)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(118, 17)
        Me.Label114.TabIndex = 47
        Me.Label114.Text = "termine rapporto"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'assuntoil
        '
        Me.assuntoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.assuntoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
