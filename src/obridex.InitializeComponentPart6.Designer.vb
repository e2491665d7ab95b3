Partial Class obridex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(obridex))
        Me.giorno_settimana_1.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_1.Location = New System.Drawing.Point(64, 20)
        Me.giorno_settimana_1.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_1.Name = "giorno_settimana_1"
        Me.giorno_settimana_1.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_1.TabIndex = 121
        '
        'Label109
        '
        Me.Label109.Enabled = False
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(23, 231)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 16)
        Me.Label109.TabIndex = 120
        Me.Label109.Text = "TOT"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Enabled = False
        Me.Label103.Location = New System.Drawing.Point(22, 202)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 17)
        Me.Label103.TabIndex = 118
        Me.Label103.Text = "DOM"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Enabled = False
        Me.Label102.Location = New System.Drawing.Point(26, 172)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(35, 17)
        Me.Label102.TabIndex = 116
        Me.Label102.Text = "SAB"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Enabled = False
        Me.Label101.Location = New System.Drawing.Point(25, 142)
        Me.Label101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(36, 17)
        Me.Label101.TabIndex = 114
        Me.Label101.Text = "VEN"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Enabled = False
        Me.Label100.Location = New System.Drawing.Point(28, 112)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(33, 17)
        Me.Label100.TabIndex = 112
        Me.Label100.Text = "GIO"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Enabled = False
        Me.Label99.Location = New System.Drawing.Point(23, 82)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 17)
        Me.Label99.TabIndex = 110
        Me.Label99.Text = "MER"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Enabled = False
        Me.Label98.Location = New System.Drawing.Point(23, 52)
        Me.Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 17)
        Me.Label98.TabIndex = 108
        Me.Label98.Text = "MAR"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Enabled = False
        Me.Label97.Location = New System.Drawing.Point(26, 22)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(36, 17)
        Me.Label97.TabIndex = 106
        Me.Label97.Text = "LUN"
        '
        'Label12
        '
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 324)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(224, 16)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "retr. totale oraria con scatti"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'retribuzione_oraria_effettiva
        '
        Me.retribuzione_oraria_effettiva.Enabled = False
        Me.retribuzione_oraria_effettiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retribuzione_oraria_effettiva.Location = New System.Drawing.Point(232, 324)
        Me.retribuzione_oraria_effettiva.Margin = New System.Windows.Forms.Padding(2)
        Me.retribuzione_oraria_effettiva.Name = "retribuzione_oraria_effettiva"
        Me.retribuzione_oraria_effettiva.Size = New System.Drawing.Size(82, 23)
        Me.retribuzione_oraria_effettiva.TabIndex = 77
        '
        'Label_RETR_ORARIA
        '
        Me.Label_RETR_ORARIA.Enabled = False
        Me.Label_RETR_ORARIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RETR_ORARIA.Location = New System.Drawing.Point(119, 370)
        Me.Label_RETR_ORARIA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_RETR_ORARIA.Name = "Label_RETR_ORARIA"
        Me.Label_RETR_ORARIA.Size = New System.Drawing.Size(193, 16)
        Me.Label_RETR_ORARIA.TabIndex = 76
        Me.Label_RETR_ORARIA.Text = "MIN:"
        Me.Label_RETR_ORARIA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_RETR_MESE
        '
        Me.LABEL_RETR_MESE.Enabled = False
        Me.LABEL_RETR_MESE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_RETR_MESE.Location = New System.Drawing.Point(120, 406)
        Me.LABEL_RETR_MESE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LABEL_RETR_MESE.Name = "LABEL_RETR_MESE"
        Me.LABEL_RETR_MESE.Size = New System.Drawing.Size(193, 16)
        Me.LABEL_RETR_MESE.TabIndex = 75
        Me.LABEL_RETR_MESE.Text = "MIN:"
        Me.LABEL_RETR_MESE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label111
        '
        Me.Label111.Enabled = False
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(36, 386)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(193, 16)
        Me.Label111.TabIndex = 74
        Me.Label111.Text = "retribuzione totale mensile"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'retribuzione_lorda
        '
        Me.retribuzione_lorda.Enabled = False
        Me.retribuzione_lorda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retribuzione_lorda.Location = New System.Drawing.Point(232, 386)
        Me.retribuzione_lorda.Margin = New System.Windows.Forms.Padding(2)
        Me.retribuzione_lorda.Name = "retribuzione_lorda"
        Me.retribuzione_lorda.Size = New System.Drawing.Size(82, 23)
        Me.retribuzione_lorda.TabIndex = 73
        '
        'Label110
        '
        Me.Label110.Enabled = False
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(58, 347)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(172, 16)
        Me.Label110.TabIndex = 72
        Me.Label110.Text = "retribuzione totale oraria"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'retribuzione_oraria
        '
        Me.retribuzione_oraria.Enabled = False
        Me.retribuzione_oraria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retribuzione_oraria.Location = New System.Drawing.Point(232, 347)
        Me.retribuzione_oraria.Margin = New System.Windows.Forms.Padding(2)
        Me.retribuzione_oraria.Name = "retribuzione_oraria"
        Me.retribuzione_oraria.Size = New System.Drawing.Size(82, 23)
        Me.retribuzione_oraria.TabIndex = 71
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.GG_congedo_violenza)
        Me.TabPage4.Controls.Add(Me.ore_lavorabili_mese_x_info)
        Me.TabPage4.Controls.Add(Me.ore_effetive_ultima_settimana)
        Me.TabPage4.Controls.Add(Me.GG_INFORTUNIO)
        Me.TabPage4.Controls.Add(Me.GG_malattia)
        Me.TabPage4.Controls.Add(Me.LabelOREDALAL)
        Me.TabPage4.Controls.Add(Me.arbutton1)
        Me.TabPage4.Controls.Add(Me.Label1_34)
        Me.TabPage4.Controls.Add(Me.causale_dal)
        Me.TabPage4.Controls.Add(Me.causale_al)
        Me.TabPage4.Controls.Add(Me.command3)
        Me.TabPage4.Controls.Add(Me.causale_ore)
        Me.TabPage4.Controls.Add(Me.causale)
        Me.TabPage4.Controls.Add(Me.contr_lav_eff_us)
        Me.TabPage4.Controls.Add(Me.contr_dat_eff_us)
        Me.TabPage4.Controls.Add(Me.diff_lav)
        Me.TabPage4.Controls.Add(Me.diff_dat)
        Me.TabPage4.Controls.Add(Me.ore_effettive_ultima_settimana)
        Me.TabPage4.Controls.Add(Me.TITOLO)
        Me.TabPage4.Controls.Add(Me.ripristina_cedolino)
        Me.TabPage4.Controls.Add(Me.vedi_cedolino)
        Me.TabPage4.Controls.Add(Me.etichetta_117)
        Me.TabPage4.Controls.Add(Me.etichetta_116)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "CEDOLINO"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(974, 570)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(182, 50)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "esporta dati cedolini su EXCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GG_congedo_violenza
        '
        Me.GG_congedo_violenza.Location = New System.Drawing.Point(431, 507)
        Me.GG_congedo_violenza.Margin = New System.Windows.Forms.Padding(2)
        Me.GG_congedo_violenza.Name = "GG_congedo_violenza"
        Me.GG_congedo_violenza.Size = New System.Drawing.Size(67, 22)
        Me.GG_congedo_violenza.TabIndex = 25
        Me.GG_congedo_violenza.Visible = False
        '
        'ore_lavorabili_mese_x_info
        '
        Me.ore_lavorabili_mese_x_info.Location = New System.Drawing.Point(322, 507)
        Me.ore_lavorabili_mese_x_info.Margin = New System.Windows.Forms.Padding(2)
        Me.ore_lavorabili_mese_x_info.Name = "ore_lavorabili_mese_x_info"
        Me.ore_lavorabili_mese_x_info.Size = New System.Drawing.Size(78, 22)
        Me.ore_lavorabili_mese_x_info.TabIndex = 24
        Me.ore_lavorabili_mese_x_info.Visible = False
        '
        'ore_effetive_ultima_settimana
        '
        Me.ore_effetive_ultima_settimana.Location = New System.Drawing.Point(210, 507)
        Me.ore_effetive_ultima_settimana.Margin = New System.Windows.Forms.Padding(2)
        Me.ore_effetive_ultima_settimana.Name = "ore_effetive_ultima_settimana"
        Me.ore_effetive_ultima_settimana.Size = New System.Drawing.Size(78, 22)
        Me.ore_effetive_ultima_settimana.TabIndex = 23
        Me.ore_effetive_ultima_settimana.Visible = False
        '
        'GG_INFORTUNIO
        '
        Me.GG_INFORTUNIO.Location = New System.Drawing.Point(120, 496)
        Me.GG_INFORTUNIO.Margin = New System.Windows.Forms.Padding(2)
        Me.GG_INFORTUNIO.Name = "GG_INFORTUNIO"
        Me.GG_INFORTUNIO.Size = New System.Drawing.Size(68, 22)
        Me.GG_INFORTUNIO.TabIndex = 22
        Me.GG_INFORTUNIO.Visible = False
        '
        'GG_malattia
        '
        Me.GG_malattia.Location = New System.Drawing.Point(28, 496)
        Me.GG_malattia.Margin = New System.Windows.Forms.Padding(2)
        Me.GG_malattia.Name = "GG_malattia"
        Me.GG_malattia.Size = New System.Drawing.Size(67, 22)
        Me.GG_malattia.TabIndex = 21
        Me.GG_malattia.Visible = False
        '
        'LabelOREDALAL
        '
        Me.LabelOREDALAL.Location = New System.Drawing.Point(588, 187)
        Me.LabelOREDALAL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelOREDALAL.Name = "LabelOREDALAL"
        Me.LabelOREDALAL.Size = New System.Drawing.Size(226, 17)
        Me.LabelOREDALAL.TabIndex = 20
        Me.LabelOREDALAL.Text = "ORE                DAL                  AL"
        Me.LabelOREDALAL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'arbutton1
        '
        Me.arbutton1.Location = New System.Drawing.Point(16, 42)
        Me.arbutton1.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton1.Name = "arbutton1"
        Me.arbutton1.Size = New System.Drawing.Size(125, 22)
        Me.arbutton1.TabIndex = 19
        Me.arbutton1.Text = "FESTIVITA' ?"
        Me.arbutton1.UseVisualStyleBackColor = True
        '
        'Label1_34
        '
        Me.Label1_34.Location = New System.Drawing.Point(14, 132)
        Me.Label1_34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(1140, 16)
        Me.Label1_34.TabIndex = 18
        Me.Label1_34.Text = "ORE NON LAVORATE E STRAORIDNARI"
        Me.Label1_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'causale_dal
        '
        Me.causale_dal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.causale_dal.Location = New System.Drawing.Point(668, 206)
        Me.causale_dal.Margin = New System.Windows.Forms.Padding(2)
        Me.causale_dal.Name = "causale_dal"
        Me.causale_dal.Size = New System.Drawing.Size(69, 26)
        Me.causale_dal.TabIndex = 13
        '
        'causale_al
        '
        Me.causale_al.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.causale_al.Location = New System.Drawing.Point(754, 206)
        Me.causale_al.Margin = New System.Windows.Forms.Padding(2)
        Me.causale_al.Name = "causale_al"
        Me.causale_al.Size = New System.Drawing.Size(69, 26)
        Me.causale_al.TabIndex = 14
        '
        'command3
        '
        Me.command3.Location = New System.Drawing.Point(840, 206)
        Me.command3.Margin = New System.Windows.Forms.Padding(2)
        Me.command3.Name = "command3"
        Me.command3.Size = New System.Drawing.Size(113, 32)
        Me.command3.TabIndex = 15
        Me.command3.Text = "conferma"
        Me.command3.UseVisualStyleBackColor = True
        '
        'causale_ore
        '
        Me.causale_ore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.causale_ore.Location = New System.Drawing.Point(586, 206)
        Me.causale_ore.Margin = New System.Windows.Forms.Padding(2)
        Me.causale_ore.Name = "causale_ore"
        Me.causale_ore.Size = New System.Drawing.Size(69, 26)
        Me.causale_ore.TabIndex = 12
        '
        'causale
        '
        Me.causale.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.causale.AllowColumnReorder = True
        Me.causale.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codice, Me.descizione, Me.retribuzione})
        Me.causale.FullRowSelect = True
        Me.causale.HideSelection = False
        Me.causale.Location = New System.Drawing.Point(22, 206)
        Me.causale.Margin = New System.Windows.Forms.Padding(2)
        Me.causale.MultiSelect = False
        Me.causale.Name = "causale"
        Me.causale.Size = New System.Drawing.Size(552, 124)
        Me.causale.TabIndex = 11
        Me.causale.UseCompatibleStateImageBehavior = False
        '
        'codice
        '
        Me.codice.Text = "codice"
        '
        'descizione
        '
        Me.descizione.Text = "descizione"
        Me.descizione.Width = 300
        '
        'retribuzione
        '
        Me.retribuzione.Text = "retribuzione"
        '
        'contr_lav_eff_us
        '
        Me.contr_lav_eff_us.Enabled = False
        Me.contr_lav_eff_us.Location = New System.Drawing.Point(362, 452)
        Me.contr_lav_eff_us.Margin = New System.Windows.Forms.Padding(2)
        Me.contr_lav_eff_us.Name = "contr_lav_eff_us"
        Me.contr_lav_eff_us.Size = New System.Drawing.Size(69, 22)
        Me.contr_lav_eff_us.TabIndex = 10
        Me.contr_lav_eff_us.Visible = False
        '
        'contr_dat_eff_us
        '
        Me.contr_dat_eff_us.Enabled = False
        Me.contr_dat_eff_us.Location = New System.Drawing.Point(280, 452)
        Me.contr_dat_eff_us.Margin = New System.Windows.Forms.Padding(2)
        Me.contr_dat_eff_us.Name = "contr_dat_eff_us"
        Me.contr_dat_eff_us.Size = New System.Drawing.Size(69, 22)
        Me.contr_dat_eff_us.TabIndex = 9
        Me.contr_dat_eff_us.Visible = False
        '
        'diff_lav
        '
        Me.diff_lav.Enabled = False
        Me.diff_lav.Location = New System.Drawing.Point(198, 452)
        Me.diff_lav.Margin = New System.Windows.Forms.Padding(2)
        Me.diff_lav.Name = "diff_lav"
        Me.diff_lav.Size = New System.Drawing.Size(69, 22)
        Me.diff_lav.TabIndex = 8
        Me.diff_lav.Visible = False
        '
        'diff_dat
        '
        Me.diff_dat.Enabled = False
        Me.diff_dat.Location = New System.Drawing.Point(112, 452)
        Me.diff_dat.Margin = New System.Windows.Forms.Padding(2)
        Me.diff_dat.Name = "diff_dat"
        Me.diff_dat.Size = New System.Drawing.Size(69, 22)
        Me.diff_dat.TabIndex = 7
        Me.diff_dat.Visible = False
        '
        'ore_effettive_ultima_settimana
        '
        Me.ore_effettive_ultima_settimana.Enabled = False
        Me.ore_effettive_ultima_settimana.Location = New System.Drawing.Point(27, 452)
        Me.ore_effettive_ultima_settimana.Margin = New System.Windows.Forms.Padding(2)
        Me.ore_effettive_ultima_settimana.Name = "ore_effettive_ultima_settimana"
        Me.ore_effettive_ultima_settimana.Size = New System.Drawing.Size(69, 22)
        Me.ore_effettive_ultima_settimana.TabIndex = 6
        '
        'TITOLO
        '
        Me.TITOLO.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TITOLO.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TITOLO.Location = New System.Drawing.Point(14, 4)
        Me.TITOLO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TITOLO.Name = "TITOLO"
        Me.TITOLO.Size = New System.Drawing.Size(1137, 27)
        Me.TITOLO.TabIndex = 5
        Me.TITOLO.Text = "periodo di calcolo:"
        Me.TITOLO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ripristina_cedolino
        '
        Me.ripristina_cedolino.FormattingEnabled = True
        Me.ripristina_cedolino.Location = New System.Drawing.Point(972, 724)
        Me.ripristina_cedolino.Margin = New System.Windows.Forms.Padding(2)
        Me.ripristina_cedolino.Name = "ripristina_cedolino"
        Me.ripristina_cedolino.Size = New System.Drawing.Size(184, 24)
        Me.ripristina_cedolino.TabIndex = 4
        '
        'vedi_cedolino
        '
        Me.vedi_cedolino.FormattingEnabled = True
        Me.vedi_cedolino.Location = New System.Drawing.Point(973, 656)
        Me.vedi_cedolino.Margin = New System.Windows.Forms.Padding(2)
        Me.vedi_cedolino.Name = "vedi_cedolino"
        Me.vedi_cedolino.Size = New System.Drawing.Size(184, 24)
        Me.vedi_cedolino.TabIndex = 3
        '
        'etichetta_117
        '
        Me.etichetta_117.Location = New System.Drawing.Point(970, 700)
        Me.etichetta_117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.etichetta_117.Name = "etichetta_117"
        Me.etichetta_117.Size = New System.Drawing.Size(148, 20)
        Me.etichetta_117.TabIndex = 2
        Me.etichetta_117.Text = "ripristina  cedolino del"
        '
        'etichetta_116
        '
        Me.etichetta_116.Location = New System.Drawing.Point(971, 633)
        Me.etichetta_116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.etichetta_116.Name = "etichetta_116"
        Me.etichetta_116.Size = New System.Drawing.Size(140, 19)
        Me.etichetta_116.TabIndex = 1
        Me.etichetta_116.Text = "vedi cedolino del"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.sett)
        Me.GroupBox1.Controls.Add(Me.nuovo_netto)
        Me.GroupBox1.Controls.Add(Me.conguaglio_mese_dat)
        Me.GroupBox1.Controls.Add(Me.conguaglio_mese_lav)
        Me.GroupBox1.Controls.Add(Me.label_conguaglio)
        Me.GroupBox1.Controls.Add(Me.info_calcoli)
        Me.GroupBox1.Controls.Add(Me.includitfr)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.ferie_res)
        Me.GroupBox1.Controls.Add(Me.ferie_god)
        Me.GroupBox1.Controls.Add(Me.ferie_mat)
        Me.GroupBox1.Controls.Add(Me.ferie_res_prec)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.tfr_totale)
        Me.GroupBox1.Controls.Add(Me.tfr_anticipato_mese)
        Me.GroupBox1.Controls.Add(Me.tfr_anticipato_prec)
        Me.GroupBox1.Controls.Add(Me.tfr_mese)
        Me.GroupBox1.Controls.Add(Me.tfr_mese_prec)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.descr_varie_esenticontributi)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.varie_esenticontributi)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.includi_correzione)
        Me.GroupBox1.Controls.Add(Me.retr_netta)
        Me.GroupBox1.Controls.Add(Me.ritenute_dat)
        Me.GroupBox1.Controls.Add(Me.ritenute)
        Me.GroupBox1.Controls.Add(Me.retr_lorda)
        Me.GroupBox1.Controls.Add(Me.festivita)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tredicesima)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tot_giorni_mese)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tot_ore_mese)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 560)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(953, 207)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Riepilogo mensile"
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.CausesValidation = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(692, 52)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 25)
        Me.Button1.TabIndex = 49
        Me.Button1.UseVisualStyleBackColor = True
        '
        'sett
        '
        Me.sett.Location = New System.Drawing.Point(434, 120)
        Me.sett.Margin = New System.Windows.Forms.Padding(2)
        Me.sett.Name = "sett"
        Me.sett.Size = New System.Drawing.Size(36, 22)
        Me.sett.TabIndex = 48
        Me.sett.Visible = False
        '
        'nuovo_netto
        '
        Me.nuovo_netto.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.nuovo_netto.Enabled = False
        Me.nuovo_netto.Location = New System.Drawing.Point(332, 126)
        Me.nuovo_netto.Margin = New System.Windows.Forms.Padding(2)
        Me.nuovo_netto.Name = "nuovo_netto"
        Me.nuovo_netto.Size = New System.Drawing.Size(60, 22)
        Me.nuovo_netto.TabIndex = 47
        Me.nuovo_netto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'conguaglio_mese_dat
        '
        Me.conguaglio_mese_dat.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.conguaglio_mese_dat.Enabled = False
        Me.conguaglio_mese_dat.ForeColor = System.Drawing.Color.Red
        Me.conguaglio_mese_dat.Location = New System.Drawing.Point(332, 100)
        Me.conguaglio_mese_dat.Margin = New System.Windows.Forms.Padding(2)
        Me.conguaglio_mese_dat.Name = "conguaglio_mese_dat"
        Me.conguaglio_mese_dat.Size = New System.Drawing.Size(60, 22)
        Me.conguaglio_mese_dat.TabIndex = 46
        Me.conguaglio_mese_dat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'conguaglio_mese_lav
        '
        Me.conguaglio_mese_lav.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.conguaglio_mese_lav.Enabled = False
        Me.conguaglio_mese_lav.ForeColor = System.Drawing.Color.Red
        Me.conguaglio_mese_lav.Location = New System.Drawing.Point(332, 76)
        Me.conguaglio_mese_lav.Margin = New System.Windows.Forms.Padding(2)
        Me.conguaglio_mese_lav.Name = "conguaglio_mese_lav"
        Me.conguaglio_mese_lav.Size = New System.Drawing.Size(60, 22)
        Me.conguaglio_mese_lav.TabIndex = 45
        Me.conguaglio_mese_lav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label_conguaglio
        '
        Me.label_conguaglio.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_conguaglio.ForeColor = System.Drawing.Color.Red
        Me.label_conguaglio.Location = New System.Drawing.Point(314, 40)
        Me.label_conguaglio.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label_conguaglio.Name = "label_conguaglio"
        Me.label_conguaglio.Size = New System.Drawing.Size(93, 35)
        Me.label_conguaglio.TabIndex = 44
        Me.label_conguaglio.Text = "conguaglio mese prec."
        Me.label_conguaglio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'info_calcoli
        '
        Me.info_calcoli.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.info_calcoli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.info_calcoli.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info_calcoli.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.info_calcoli.Image = CType(resources.GetObject("info_calcoli.Image"), System.Drawing.Image)
        Me.info_calcoli.Location = New System.Drawing.Point(294, 74)
        Me.info_calcoli.Margin = New System.Windows.Forms.Padding(2)
        Me.info_calcoli.Name = "info_calcoli"
        Me.info_calcoli.Size = New System.Drawing.Size(30, 25)
        Me.info_calcoli.TabIndex = 43
        Me.info_calcoli.UseVisualStyleBackColor = True
        '
        'includitfr
        '
        Me.includitfr.Enabled = False
        Me.includitfr.Location = New System.Drawing.Point(136, 150)
        Me.includitfr.Margin = New System.Windows.Forms.Padding(2)
        Me.includitfr.Name = "includitfr"
        Me.includitfr.Size = New System.Drawing.Size(32, 22)
        Me.includitfr.TabIndex = 42
        Me.includitfr.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(476, 102)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 16)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "residue totali"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ferie_res
        '
        Me.ferie_res.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ferie_res.Enabled = False
        Me.ferie_res.Location = New System.Drawing.Point(578, 100)
        Me.ferie_res.Margin = New System.Windows.Forms.Padding(2)
        Me.ferie_res.Name = "ferie_res"
        Me.ferie_res.Size = New System.Drawing.Size(60, 22)
        Me.ferie_res.TabIndex = 40
        Me.ferie_res.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ferie_god
        '
        Me.ferie_god.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ferie_god.Enabled = False
        Me.ferie_god.Location = New System.Drawing.Point(578, 79)
        Me.ferie_god.Margin = New System.Windows.Forms.Padding(2)
        Me.ferie_god.Name = "ferie_god"
        Me.ferie_god.Size = New System.Drawing.Size(60, 22)
        Me.ferie_god.TabIndex = 39
        Me.ferie_god.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ferie_mat
        '
        Me.ferie_mat.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ferie_mat.Enabled = False
        Me.ferie_mat.Location = New System.Drawing.Point(578, 58)
        Me.ferie_mat.Margin = New System.Windows.Forms.Padding(2)
        Me.ferie_mat.Name = "ferie_mat"
        Me.ferie_mat.Size = New System.Drawing.Size(60, 22)
        Me.ferie_mat.TabIndex = 38
        Me.ferie_mat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ferie_res_prec
        '
        Me.ferie_res_prec.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ferie_res_prec.Enabled = False
        Me.ferie_res_prec.Location = New System.Drawing.Point(578, 36)
        Me.ferie_res_prec.Margin = New System.Windows.Forms.Padding(2)
        Me.ferie_res_prec.Name = "ferie_res_prec"
        Me.ferie_res_prec.Size = New System.Drawing.Size(60, 22)
        Me.ferie_res_prec.TabIndex = 37
        Me.ferie_res_prec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(495, 78)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 16)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "godute "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(492, 57)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 16)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "maturate "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(446, 36)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 16)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "residue anno prec."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(710, 122)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(156, 16)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "TOTALE"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tfr_totale
        '
        Me.tfr_totale.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tfr_totale.Enabled = False
        Me.tfr_totale.Location = New System.Drawing.Point(873, 122)
        Me.tfr_totale.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_totale.Name = "tfr_totale"
        Me.tfr_totale.Size = New System.Drawing.Size(64, 22)
        Me.tfr_totale.TabIndex = 32
        Me.tfr_totale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tfr_anticipato_mese
        '
        Me.tfr_anticipato_mese.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tfr_anticipato_mese.Location = New System.Drawing.Point(873, 100)
        Me.tfr_anticipato_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_anticipato_mese.Name = "tfr_anticipato_mese"
        Me.tfr_anticipato_mese.Size = New System.Drawing.Size(64, 22)
        Me.tfr_anticipato_mese.TabIndex = 31
        Me.tfr_anticipato_mese.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tfr_anticipato_prec
        '
        Me.tfr_anticipato_prec.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tfr_anticipato_prec.Enabled = False
        Me.tfr_anticipato_prec.Location = New System.Drawing.Point(873, 79)
        Me.tfr_anticipato_prec.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_anticipato_prec.Name = "tfr_anticipato_prec"
        Me.tfr_anticipato_prec.Size = New System.Drawing.Size(64, 22)
        Me.tfr_anticipato_prec.TabIndex = 30
        Me.tfr_anticipato_prec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tfr_mese
        '
        Me.tfr_mese.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tfr_mese.Enabled = False
        Me.tfr_mese.Location = New System.Drawing.Point(873, 58)
        Me.tfr_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_mese.Name = "tfr_mese"
        Me.tfr_mese.Size = New System.Drawing.Size(64, 22)
        Me.tfr_mese.TabIndex = 29
        Me.tfr_mese.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tfr_mese_prec
        '
        Me.tfr_mese_prec.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tfr_mese_prec.Enabled = False
        Me.tfr_mese_prec.Location = New System.Drawing.Point(873, 36)
        Me.tfr_mese_prec.Margin = New System.Windows.Forms.Padding(2)
        Me.tfr_mese_prec.Name = "tfr_mese_prec"
        Me.tfr_mese_prec.Size = New System.Drawing.Size(64, 22)
        Me.tfr_mese_prec.TabIndex = 28
        Me.tfr_mese_prec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(710, 100)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 16)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "anticipato questo mese"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(708, 78)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(162, 16)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "anticipato al mese prec."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(714, 57)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 16)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "maturato questo mese "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(712, 36)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(158, 16)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "maturato al mese prec."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(578, 18)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 16)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "FERIE"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(878, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "TFR"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'descr_varie_esenticontributi
        '
        Me.descr_varie_esenticontributi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.descr_varie_esenticontributi.Location = New System.Drawing.Point(607, 154)
        Me.descr_varie_esenticontributi.Margin = New System.Windows.Forms.Padding(2)
        Me.descr_varie_esenticontributi.Multiline = True
        Me.descr_varie_esenticontributi.Name = "descr_varie_esenticontributi"
        Me.descr_varie_esenticontributi.Size = New System.Drawing.Size(322, 39)
        Me.descr_varie_esenticontributi.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.Location = New System.Drawing.Point(410, 154)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(194, 42)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "testo descrittivo per correzione (esente contributi)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'varie_esenticontributi
        '
        Me.varie_esenticontributi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.varie_esenticontributi.Location = New System.Drawing.Point(318, 164)
        Me.varie_esenticontributi.Margin = New System.Windows.Forms.Padding(2)
        Me.varie_esenticontributi.Name = "varie_esenticontributi"
        Me.varie_esenticontributi.Size = New System.Drawing.Size(77, 22)
        Me.varie_esenticontributi.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Location = New System.Drawing.Point(161, 166)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(158, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "correzione retribuzione"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'includi_correzione
        '
        Me.includi_correzione.AutoSize = True
        Me.includi_correzione.BackColor = System.Drawing.SystemColors.HotTrack
        Me.includi_correzione.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.includi_correzione.Location = New System.Drawing.Point(23, 166)
        Me.includi_correzione.Margin = New System.Windows.Forms.Padding(2)
        Me.includi_correzione.Name = "includi_correzione"
        Me.includi_correzione.Size = New System.Drawing.Size(113, 21)
        Me.includi_correzione.TabIndex = 17
        Me.includi_correzione.Text = "includi a TFR"
        Me.includi_correzione.UseVisualStyleBackColor = False
        '
        'retr_netta
        '
        Me.retr_netta.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.retr_netta.Enabled = False
        Me.retr_netta.ForeColor = System.Drawing.SystemColors.Window
        Me.retr_netta.Location = New System.Drawing.Point(233, 124)
        Me.retr_netta.Margin = New System.Windows.Forms.Padding(2)
        Me.retr_netta.Name = "retr_netta"
        Me.retr_netta.Size = New System.Drawing.Size(60, 22)
        Me.retr_netta.TabIndex = 16
        Me.retr_netta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ritenute_dat
        '
        Me.ritenute_dat.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ritenute_dat.Enabled = False
        Me.ritenute_dat.Location = New System.Drawing.Point(233, 100)
        Me.ritenute_dat.Margin = New System.Windows.Forms.Padding(2)
        Me.ritenute_dat.Name = "ritenute_dat"
        Me.ritenute_dat.Size = New System.Drawing.Size(60, 22)
        Me.ritenute_dat.TabIndex = 15
        Me.ritenute_dat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ritenute
        '
        Me.ritenute.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ritenute.Enabled = False
        Me.ritenute.Location = New System.Drawing.Point(233, 74)
        Me.ritenute.Margin = New System.Windows.Forms.Padding(2)
        Me.ritenute.Name = "ritenute"
        Me.ritenute.Size = New System.Drawing.Size(60, 22)
        Me.ritenute.TabIndex = 14
        Me.ritenute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'retr_lorda
        '
        Me.retr_lorda.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.retr_lorda.Enabled = False
        Me.retr_lorda.Location = New System.Drawing.Point(233, 48)
        Me.retr_lorda.Margin = New System.Windows.Forms.Padding(2)
        Me.retr_lorda.Name = "retr_lorda"
        Me.retr_lorda.Size = New System.Drawing.Size(60, 22)
        Me.retr_lorda.TabIndex = 13
        Me.retr_lorda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'festivita
        '
        Me.festivita.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.festivita.Enabled = False
        Me.festivita.Location = New System.Drawing.Point(233, 22)
        Me.festivita.Margin = New System.Windows.Forms.Padding(2)
        Me.festivita.Name = "festivita"
        Me.festivita.Size = New System.Drawing.Size(60, 22)
        Me.festivita.TabIndex = 12
        Me.festivita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(90, 126)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
    End Sub

End Class
