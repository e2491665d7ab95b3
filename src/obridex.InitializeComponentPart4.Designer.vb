Partial Class obridex
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(970, 514)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(96, 16)
        Me.Label151.TabIndex = 74
        Me.Label151.Text = "ore_eff_u_sett"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label151.Visible = False
        '
        'ore_eff_u_sett
        '
        Me.ore_eff_u_sett.Enabled = False
        Me.ore_eff_u_sett.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ore_eff_u_sett.Location = New System.Drawing.Point(1062, 512)
        Me.ore_eff_u_sett.Margin = New System.Windows.Forms.Padding(2)
        Me.ore_eff_u_sett.Name = "ore_eff_u_sett"
        Me.ore_eff_u_sett.Size = New System.Drawing.Size(48, 23)
        Me.ore_eff_u_sett.TabIndex = 73
        Me.ore_eff_u_sett.Visible = False
        '
        'Label150
        '
        Me.Label150.Enabled = False
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(970, 558)
        Me.Label150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(96, 16)
        Me.Label150.TabIndex = 72
        Me.Label150.Text = "conguaglio_lav"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label150.Visible = False
        '
        'conguaglio_lav
        '
        Me.conguaglio_lav.Enabled = False
        Me.conguaglio_lav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conguaglio_lav.Location = New System.Drawing.Point(1062, 557)
        Me.conguaglio_lav.Margin = New System.Windows.Forms.Padding(2)
        Me.conguaglio_lav.Name = "conguaglio_lav"
        Me.conguaglio_lav.Size = New System.Drawing.Size(48, 23)
        Me.conguaglio_lav.TabIndex = 71
        Me.conguaglio_lav.Visible = False
        '
        'Label149
        '
        Me.Label149.Enabled = False
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(970, 536)
        Me.Label149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(96, 16)
        Me.Label149.TabIndex = 70
        Me.Label149.Text = "conguaglio_dat"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label149.Visible = False
        '
        'conguaglio_dat
        '
        Me.conguaglio_dat.Enabled = False
        Me.conguaglio_dat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conguaglio_dat.Location = New System.Drawing.Point(1062, 534)
        Me.conguaglio_dat.Margin = New System.Windows.Forms.Padding(2)
        Me.conguaglio_dat.Name = "conguaglio_dat"
        Me.conguaglio_dat.Size = New System.Drawing.Size(48, 23)
        Me.conguaglio_dat.TabIndex = 69
        Me.conguaglio_dat.Visible = False
        '
        'Label148
        '
        Me.Label148.Enabled = False
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(816, 578)
        Me.Label148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(96, 16)
        Me.Label148.TabIndex = 68
        Me.Label148.Text = "13a stampata"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label148.Visible = False
        '
        'tredicesima_stampata
        '
        Me.tredicesima_stampata.Enabled = False
        Me.tredicesima_stampata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tredicesima_stampata.Location = New System.Drawing.Point(914, 578)
        Me.tredicesima_stampata.Margin = New System.Windows.Forms.Padding(2)
        Me.tredicesima_stampata.Name = "tredicesima_stampata"
        Me.tredicesima_stampata.Size = New System.Drawing.Size(48, 23)
        Me.tredicesima_stampata.TabIndex = 67
        Me.tredicesima_stampata.Visible = False
        '
        'Label147
        '
        Me.Label147.Enabled = False
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(796, 558)
        Me.Label147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(115, 16)
        Me.Label147.TabIndex = 66
        Me.Label147.Text = "GG_malattia_anno"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label147.Visible = False
        '
        'GG_malattia_anno
        '
        Me.GG_malattia_anno.Enabled = False
        Me.GG_malattia_anno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GG_malattia_anno.Location = New System.Drawing.Point(914, 558)
        Me.GG_malattia_anno.Margin = New System.Windows.Forms.Padding(2)
        Me.GG_malattia_anno.Name = "GG_malattia_anno"
        Me.GG_malattia_anno.Size = New System.Drawing.Size(48, 23)
        Me.GG_malattia_anno.TabIndex = 65
        Me.GG_malattia_anno.Visible = False
        '
        'Label146
        '
        Me.Label146.Enabled = False
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(816, 536)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(96, 16)
        Me.Label146.TabIndex = 64
        Me.Label146.Text = "infortunio"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label146.Visible = False
        '
        'infortunio
        '
        Me.infortunio.Enabled = False
        Me.infortunio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infortunio.Location = New System.Drawing.Point(914, 536)
        Me.infortunio.Margin = New System.Windows.Forms.Padding(2)
        Me.infortunio.Name = "infortunio"
        Me.infortunio.Size = New System.Drawing.Size(48, 23)
        Me.infortunio.TabIndex = 63
        Me.infortunio.Visible = False
        '
        'Label145
        '
        Me.Label145.Enabled = False
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(816, 514)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(96, 16)
        Me.Label145.TabIndex = 62
        Me.Label145.Text = "malattia"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label145.Visible = False
        '
        'malattia
        '
        Me.malattia.Enabled = False
        Me.malattia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.malattia.Location = New System.Drawing.Point(914, 514)
        Me.malattia.Margin = New System.Windows.Forms.Padding(2)
        Me.malattia.Name = "malattia"
        Me.malattia.Size = New System.Drawing.Size(48, 23)
        Me.malattia.TabIndex = 61
        Me.malattia.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CALC_FERIE_MESE)
        Me.GroupBox10.Controls.Add(Me.CALC_FERIE_ORA)
        Me.GroupBox10.Enabled = False
        Me.GroupBox10.Location = New System.Drawing.Point(403, 512)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(398, 75)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "METODO DI CALCOLO FERIE"
        '
        'CALC_FERIE_MESE
        '
        Me.CALC_FERIE_MESE.AutoSize = True
        Me.CALC_FERIE_MESE.Location = New System.Drawing.Point(206, 40)
        Me.CALC_FERIE_MESE.Margin = New System.Windows.Forms.Padding(2)
        Me.CALC_FERIE_MESE.Name = "CALC_FERIE_MESE"
        Me.CALC_FERIE_MESE.Size = New System.Drawing.Size(98, 21)
        Me.CALC_FERIE_MESE.TabIndex = 1
        Me.CALC_FERIE_MESE.TabStop = True
        Me.CALC_FERIE_MESE.Text = "A GIORNO"
        Me.CALC_FERIE_MESE.UseVisualStyleBackColor = True
        '
        'CALC_FERIE_ORA
        '
        Me.CALC_FERIE_ORA.AutoSize = True
        Me.CALC_FERIE_ORA.Location = New System.Drawing.Point(24, 40)
        Me.CALC_FERIE_ORA.Margin = New System.Windows.Forms.Padding(2)
        Me.CALC_FERIE_ORA.Name = "CALC_FERIE_ORA"
        Me.CALC_FERIE_ORA.Size = New System.Drawing.Size(82, 21)
        Me.CALC_FERIE_ORA.TabIndex = 0
        Me.CALC_FERIE_ORA.TabStop = True
        Me.CALC_FERIE_ORA.Text = "AD ORA"
        Me.CALC_FERIE_ORA.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CALC_RETR_MESE)
        Me.GroupBox9.Controls.Add(Me.CALC_RETR_ORA)
        Me.GroupBox9.Enabled = False
        Me.GroupBox9.Location = New System.Drawing.Point(6, 512)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(374, 75)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "METODO DI CALCOLO RETRIBUZIONE"
        '
        'CALC_RETR_MESE
        '
        Me.CALC_RETR_MESE.AutoSize = True
        Me.CALC_RETR_MESE.Location = New System.Drawing.Point(214, 40)
        Me.CALC_RETR_MESE.Margin = New System.Windows.Forms.Padding(2)
        Me.CALC_RETR_MESE.Name = "CALC_RETR_MESE"
        Me.CALC_RETR_MESE.Size = New System.Drawing.Size(128, 21)
        Me.CALC_RETR_MESE.TabIndex = 1
        Me.CALC_RETR_MESE.TabStop = True
        Me.CALC_RETR_MESE.Text = "BASE MENSILE"
        Me.CALC_RETR_MESE.UseVisualStyleBackColor = True
        '
        'CALC_RETR_ORA
        '
        Me.CALC_RETR_ORA.AutoSize = True
        Me.CALC_RETR_ORA.Location = New System.Drawing.Point(24, 40)
        Me.CALC_RETR_ORA.Margin = New System.Windows.Forms.Padding(2)
        Me.CALC_RETR_ORA.Name = "CALC_RETR_ORA"
        Me.CALC_RETR_ORA.Size = New System.Drawing.Size(121, 21)
        Me.CALC_RETR_ORA.TabIndex = 0
        Me.CALC_RETR_ORA.TabStop = True
        Me.CALC_RETR_ORA.Text = "BASE ORARIA"
        Me.CALC_RETR_ORA.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label119)
        Me.GroupBox7.Controls.Add(Me.Label120)
        Me.GroupBox7.Controls.Add(Me.Label121)
        Me.GroupBox7.Controls.Add(Me.Label122)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Controls.Add(Me.Label124)
        Me.GroupBox7.Controls.Add(Me.Label125)
        Me.GroupBox7.Controls.Add(Me.Label126)
        Me.GroupBox7.Controls.Add(Me.cap_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.provincia_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.citta_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.indirizzo_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.c_o_LAVORATORE)
        Me.GroupBox7.Controls.Add(Me.fax_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.tel_cell_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.tel_casa_LAVORATORE2)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 618)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(1147, 146)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "INDIRIZZO C/0 IL QUALE SI SVOLGE IL LAVORO"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Enabled = False
        Me.Label119.Location = New System.Drawing.Point(208, 107)
        Me.Label119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(Max, 17)
        Me.Label119.TabIndex = 60
        Me.Label119.Text = "cap"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label120
        '
        Me.Label120.Enabled = False
        Me.Label120.Location = New System.Drawing.Point(736, 102)
        Me.Label120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(135, 16)
        Me.Label120.TabIndex = 58
        Me.Label120.Text = "fax"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label121
        '
        Me.Label121.Enabled = False
        Me.Label121.Location = New System.Drawing.Point(736, 78)
        Me.Label121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(135, 16)
        Me.Label121.TabIndex = 57
        Me.Label121.Text = "telefono cellulare"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label122
        '
        Me.Label122.Enabled = False
        Me.Label122.Location = New System.Drawing.Point(736, 52)
        Me.Label122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(135, 16)
        Me.Label122.TabIndex = 56
        Me.Label122.Text = "telefono"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label123
        '
        Me.Label123.Enabled = False
        Me.Label123.Location = New System.Drawing.Point(20, Max)
        Me.Label123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(96, 16)
        Me.Label123.TabIndex = 41
        Me.Label123.Text = "C/O"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label124
        '
        Me.Label124.Enabled = False
        Me.Label124.Location = New System.Drawing.Point(20, 107)
        Me.Label124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(96, 16)
        Me.Label124.TabIndex = 40
        Me.Label124.Text = "provincia"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label125
        '
        Me.Label125.Enabled = False
        Me.Label125.Location = New System.Drawing.Point(20, 81)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(96, 16)
        Me.Label125.TabIndex = 37
        Me.Label125.Text = "città"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label126
        '
        Me.Label126.Enabled = False
        Me.Label126.Location = New System.Drawing.Point(20, 56)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 16)
        Me.Label126.TabIndex = 36
        Me.Label126.Text = "indirizzo"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cap_LAVORATORE2
        '
        Me.cap_LAVORATORE2.Enabled = False
        Me.cap_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_LAVORATORE2.Location = New System.Drawing.Point(248, 106)
        Me.cap_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.cap_LAVORATORE2.Name = "cap_LAVORATORE2"
        Me.cap_LAVORATORE2.Size = New System.Drawing.Size(62, 24)
        Me.cap_LAVORATORE2.TabIndex = Max
        '
        'provincia_LAVORATORE2
        '
        Me.provincia_LAVORATORE2.Enabled = False
        Me.provincia_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_LAVORATORE2.Location = New System.Drawing.Point(129, 106)
        Me.provincia_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.provincia_LAVORATORE2.Name = "provincia_LAVORATORE2"
        Me.provincia_LAVORATORE2.Size = New System.Drawing.Size(62, 24)
        Me.provincia_LAVORATORE2.TabIndex = 30
        '
        'citta_LAVORATORE2
        '
        Me.citta_LAVORATORE2.Enabled = False
        Me.citta_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_LAVORATORE2.Location = New System.Drawing.Point(129, 81)
        Me.citta_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.citta_LAVORATORE2.Name = "citta_LAVORATORE2"
        Me.citta_LAVORATORE2.Size = New System.Drawing.Size(260, 24)
        Me.citta_LAVORATORE2.TabIndex = 29
        '
        'indirizzo_LAVORATORE2
        '
        Me.indirizzo_LAVORATORE2.Enabled = False
        Me.indirizzo_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_LAVORATORE2.Location = New System.Drawing.Point(129, 56)
        Me.indirizzo_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.indirizzo_LAVORATORE2.Name = "indirizzo_LAVORATORE2"
        Me.indirizzo_LAVORATORE2.Size = New System.Drawing.Size(574, 24)
        Me.indirizzo_LAVORATORE2.TabIndex = 28
        '
        'c_o_LAVORATORE
        '
        Me.c_o_LAVORATORE.Enabled = False
        Me.c_o_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_o_LAVORATORE.Location = New System.Drawing.Point(129, Max)
        Me.c_o_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.c_o_LAVORATORE.Name = "c_o_LAVORATORE"
        Me.c_o_LAVORATORE.Size = New System.Drawing.Size(574, 24)
        Me.c_o_LAVORATORE.TabIndex = 27
        '
        'fax_LAVORATORE2
        '
        Me.fax_LAVORATORE2.Enabled = False
        Me.fax_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fax_LAVORATORE2.Location = New System.Drawing.Point(880, 102)
        Me.fax_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.fax_LAVORATORE2.Name = "fax_LAVORATORE2"
        Me.fax_LAVORATORE2.Size = New System.Drawing.Size(208, 24)
        Me.fax_LAVORATORE2.TabIndex = 26
        '
        'tel_cell_LAVORATORE2
        '
        Me.tel_cell_LAVORATORE2.Enabled = False
        Me.tel_cell_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_cell_LAVORATORE2.Location = New System.Drawing.Point(880, 78)
        Me.tel_cell_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_cell_LAVORATORE2.Name = "tel_cell_LAVORATORE2"
        Me.tel_cell_LAVORATORE2.Size = New System.Drawing.Size(208, 24)
        Me.tel_cell_LAVORATORE2.TabIndex = 25
        '
        'tel_casa_LAVORATORE2
        '
        Me.tel_casa_LAVORATORE2.Enabled = False
        Me.tel_casa_LAVORATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_casa_LAVORATORE2.Location = New System.Drawing.Point(880, 52)
        Me.tel_casa_LAVORATORE2.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_casa_LAVORATORE2.Name = "tel_casa_LAVORATORE2"
        Me.tel_casa_LAVORATORE2.Size = New System.Drawing.Size(208, 24)
        Me.tel_casa_LAVORATORE2.TabIndex = 24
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
        Me.GroupBox5.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(1139, 494)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "DATI CONTRATTUALI"
        '
        'contributi_lavoratore_al_50
        '
        Me.contributi_lavoratore_al_50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.contributi_lavoratore_al_50.AutoSize = True
        Me.contributi_lavoratore_al_50.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contributi_lavoratore_al_50.Checked = True
        Me.contributi_lavoratore_al_50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.contributi_lavoratore_al_50.Enabled = False
        Me.contributi_lavoratore_al_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contributi_lavoratore_al_50.Location = New System.Drawing.Point(26, 282)
        Me.contributi_lavoratore_al_50.Margin = New System.Windows.Forms.Padding(2)
        Me.contributi_lavoratore_al_50.Name = "contributi_lavoratore_al_50"
        Me.contributi_lavoratore_al_50.Size = New System.Drawing.Size(349, 21)
        Me.contributi_lavoratore_al_50.TabIndex = 78
        Me.contributi_lavoratore_al_50.Text = "art 1, c. 137, l. 234/2021 - contr. lavoratore al 50%"
        Me.contributi_lavoratore_al_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.contributi_lavoratore_al_50.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Location = New System.Drawing.Point(734, 25)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(392, 404)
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
        Me.GroupBox14.Location = New System.Drawing.Point(14, 318)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Size = New System.Drawing.Size(362, 80)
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
        Me.Label144.Size = New System.Drawing.Size(80, 16)
        Me.Label144.TabIndex = 71
        Me.Label144.Text = "residue tot."
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ferie_residue
        '
        Me.ferie_residue.Enabled = False
        Me.ferie_residue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ferie_residue.Location = New System.Drawing.Point(288, 43)
        Me.ferie_residue.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label143.Size = New System.Drawing.Size(70, 16)
        Me.Label143.TabIndex = 69
        Me.Label143.Text = "godute"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FERIE_GODUTE
        '
        Me.FERIE_GODUTE.Enabled = False
        Me.FERIE_GODUTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FERIE_GODUTE.Location = New System.Drawing.Point(202, 43)
        Me.FERIE_GODUTE.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label142.Size = New System.Drawing.Size(70, 16)
        Me.Label142.TabIndex = 67
        Me.Label142.Text = "maturate"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FERIE_MATURATE
        '
        Me.FERIE_MATURATE.Enabled = False
        Me.FERIE_MATURATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FERIE_MATURATE.Location = New System.Drawing.Point(110, 43)
        Me.FERIE_MATURATE.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label141.Size = New System.Drawing.Size(85, 16)
        Me.Label141.TabIndex = 65
        Me.Label141.Text = "res. a. prec."
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ferie_residue_anno_prec
        '
        Me.ferie_residue_anno_prec.Enabled = False
        Me.ferie_residue_anno_prec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ferie_residue_anno_prec.Location = New System.Drawing.Point(14, 43)
        Me.ferie_residue_anno_prec.Margin = New System.Windows.Forms.Padding(2)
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
        Me.GroupBox13.Location = New System.Drawing.Point(14, 244)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(362, 68)
        Me.GroupBox13.TabIndex = 84
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "SCATTI DI ANZIANITA'"
        '
        'NON_autorizza_rivaluta_scatti
        '
        Me.NON_autorizza_rivaluta_scatti.Checked = True
        Me.NON_autorizza_rivaluta_scatti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NON_autorizza_rivaluta_scatti.Enabled = False
        Me.NON_autorizza_rivaluta_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NON_autorizza_rivaluta_scatti.Location = New System.Drawing.Point(3, 26)
        Me.NON_autorizza_rivaluta_scatti.Margin = New System.Windows.Forms.Padding(2)
        Me.NON_autorizza_rivaluta_scatti.Name = "NON_autorizza_rivaluta_scatti"
        Me.NON_autorizza_rivaluta_scatti.Size = New System.Drawing.Size(102, 40)
        Me.NON_autorizza_rivaluta_scatti.TabIndex = 64
        Me.NON_autorizza_rivaluta_scatti.Text = "no rival. annuale"
        Me.NON_autorizza_rivaluta_scatti.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.Enabled = False
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(108, 26)
        Me.Label140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(37, 16)
        Me.Label140.TabIndex = 63
        Me.Label140.Text = "num"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label139
        '
        Me.Label139.Enabled = False
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(166, 26)
        Me.Label139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(77, 16)
        Me.Label139.TabIndex = 62
        Me.Label139.Text = "importo"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'num_scatti
        '
        Me.num_scatti.Enabled = False
        Me.num_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_scatti.Location = New System.Drawing.Point(113, 43)
        Me.num_scatti.Margin = New System.Windows.Forms.Padding(2)
        Me.num_scatti.Name = "num_scatti"
        Me.num_scatti.Size = New System.Drawing.Size(34, 23)
        Me.num_scatti.TabIndex = 61
        '
        'bonus_scatti
        '
        Me.bonus_scatti.Enabled = False
        Me.bonus_scatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bonus_scatti.Location = New System.Drawing.Point(166, 43)
        Me.bonus_scatti.Margin = New System.Windows.Forms.Padding(2)
        Me.bonus_scatti.Name = "bonus_scatti"
        Me.bonus_scatti.Size = New System.Drawing.Size(82, 23)
        Me.bonus_scatti.TabIndex = 60
        '
        'data_ultimo_scatto
        '
        Me.data_ultimo_scatto.Enabled = False
        Me.data_ultimo_scatto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.data_ultimo_scatto.Location = New System.Drawing.Point(266, 43)
        Me.data_ultimo_scatto.Margin = New System.Windows.Forms.Padding(2)
        Me.data_ultimo_scatto.Mask = "00/00/0000"
        Me.data_ultimo_scatto.Name = "data_ultimo_scatto"
        Me.data_ultimo_scatto.Size = New System.Drawing.Size(88, 23)
        Me.data_ultimo_scatto.TabIndex = 48
        Me.data_ultimo_scatto.ValidatingType = GetType(Date)
        '
        'Label135
        '
        Me.Label135.Enabled = False
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(264, 26)
        Me.Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(88, 16)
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
        Me.GroupBox12.Location = New System.Drawing.Point(14, 29)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(362, 210)
        Me.GroupBox12.TabIndex = 83
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "T.F.R."
        '
        'ultimo_mese_calcolato
        '
        Me.ultimo_mese_calcolato.Enabled = False
        Me.ultimo_mese_calcolato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ultimo_mese_calcolato.Location = New System.Drawing.Point(272, 181)
        Me.ultimo_mese_calcolato.Margin = New System.Windows.Forms.Padding(2)
        Me.ultimo_mese_calcolato.Mask = "00/0000"
        Me.ultimo_mese_calcolato.Name = "ultimo_mese_calcolato"
        Me.ultimo_mese_calcolato.Size = New System.Drawing.Size(82, 23)
        Me.ultimo_mese_calcolato.TabIndex = 81
        Me.ultimo_mese_calcolato.ValidatingType = GetType(Date)
        '
        'Label138
        '
        Me.Label138.Enabled = False
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(145, 181)
        Me.Label138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(118, 16)
        Me.Label138.TabIndex = 80
        Me.Label138.Text = "ultimo mese retribuito"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label137
        '
        Me.Label137.Enabled = False
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(105, 151)
        Me.Label137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(158, 16)
        Me.Label137.TabIndex = 79
        Me.Label137.Text = "mesi all'anno per 13a"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mesi_x_13ma
        '
        Me.mesi_x_13ma.Enabled = False
        Me.mesi_x_13ma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mesi_x_13ma.Location = New System.Drawing.Point(272, 151)
        Me.mesi_x_13ma.Margin = New System.Windows.Forms.Padding(2)
        Me.mesi_x_13ma.Name = "mesi_x_13ma"
        Me.mesi_x_13ma.Size = New System.Drawing.Size(82, 23)
        Me.mesi_x_13ma.TabIndex = 78
        '
        'Label136
        '
        Me.Label136.Enabled = False
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(12, 124)
        Me.Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(252, 16)
        Me.Label136.TabIndex = 77
        Me.Label136.Text = "TFR conferito a fondo previdenza"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tfr_conferito_a_fondo
        '
        Me.tfr_conferito_a_fondo.Enabled = False
        Me.tfr_conferito_a_fondo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_conferito_a_fondo.Location = New System.Drawing.Point(272, 121)
        Me.tfr_conferito_a_fondo.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label134.Size = New System.Drawing.Size(96, 16)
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
        Me.Label133.Size = New System.Drawing.Size(96, 16)
        Me.Label133.TabIndex = 73
        Me.Label133.Text = "al 31-12-2010"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label132
        '
        Me.Label132.Enabled = False
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(55, 90)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(96, 16)
        Me.Label132.TabIndex = 72
        Me.Label132.Text = "+ rival. ISTAT"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label131
        '
        Me.Label131.Enabled = False
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(55, 60)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(96, 16)
        Me.Label131.TabIndex = 71
        Me.Label131.Text = "anticipato"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label130
        '
        Me.Label130.Enabled = False
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(55, 36)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(96, 16)
        Me.Label130.TabIndex = 70
        Me.Label130.Text = "maturato"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tfr_rivalutazione2000
        '
        Me.tfr_rivalutazione2000.Enabled = False
        Me.tfr_rivalutazione2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_rivalutazione2000.Location = New System.Drawing.Point(166, 91)
        Me.tfr_rivalutazione2000.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_rivalutazione2000.Name = "tfr_rivalutazione2000"
        Me.tfr_rivalutazione2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr_rivalutazione2000.TabIndex = 69
        '
        'tfr_anticipato2000
        '
        Me.tfr_anticipato2000.Enabled = False
        Me.tfr_anticipato2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_anticipato2000.Location = New System.Drawing.Point(166, 61)
        Me.tfr_anticipato2000.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_anticipato2000.Name = "tfr_anticipato2000"
        Me.tfr_anticipato2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr_anticipato2000.TabIndex = 68
        '
        'tfr2000
        '
        Me.tfr2000.Enabled = False
        Me.tfr2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr2000.Location = New System.Drawing.Point(166, 33)
        Me.tfr2000.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr2000.Name = "tfr2000"
        Me.tfr2000.Size = New System.Drawing.Size(82, 23)
        Me.tfr2000.TabIndex = 67
        '
        'tfr_rivalutazione
        '
        Me.tfr_rivalutazione.Enabled = False
        Me.tfr_rivalutazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_rivalutazione.Location = New System.Drawing.Point(272, 90)
        Me.tfr_rivalutazione.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_rivalutazione.Name = "tfr_rivalutazione"
        Me.tfr_rivalutazione.Size = New System.Drawing.Size(82, 23)
        Me.tfr_rivalutazione.TabIndex = 66
        '
        'tfr_anticipato
        '
        Me.tfr_anticipato.Enabled = False
        Me.tfr_anticipato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr_anticipato.Location = New System.Drawing.Point(272, 60)
        Me.tfr_anticipato.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_anticipato.Name = "tfr_anticipato"
        Me.tfr_anticipato.Size = New System.Drawing.Size(82, 23)
        Me.tfr_anticipato.TabIndex = 65
        '
        'tfr
        '
        Me.tfr.Enabled = False
        Me.tfr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfr.Location = New System.Drawing.Point(272, 32)
        Me.tfr.Margin = New System.Windows.Forms.Padding(2)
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
        Me.GroupBox8.Location = New System.Drawing.Point(20, 332)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(356, 144)
        Me.GroupBox8.TabIndex = 76
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "indennità"
        '
        'COLAZIONE
        '
        Me.COLAZIONE.Enabled = False
    End Sub

End Class
