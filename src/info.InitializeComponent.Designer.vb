Partial Class info
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(info))
        Me.LabelA = New System.Windows.Forms.Label
        Me.LabelC = New System.Windows.Forms.Label
        Me.CONTR_SETT_6 = New System.Windows.Forms.Label
        Me.CONTR_SETT_5 = New System.Windows.Forms.Label
        Me.CONTR_SETT_4 = New System.Windows.Forms.Label
        Me.CONTR_SETT_3 = New System.Windows.Forms.Label
        Me.CONTR_SETT_2 = New System.Windows.Forms.Label
        Me.CONTR_SETT_1 = New System.Windows.Forms.Label
        Me.ore_lav_sett_6 = New System.Windows.Forms.Label
        Me.ore_lav_sett_5 = New System.Windows.Forms.Label
        Me.ore_lav_sett_4 = New System.Windows.Forms.Label
        Me.ore_lav_sett_3 = New System.Windows.Forms.Label
        Me.ore_lav_sett_2 = New System.Windows.Forms.Label
        Me.ore_lav_sett_1 = New System.Windows.Forms.Label
        Me.LabelC6 = New System.Windows.Forms.Label
        Me.LabelC5 = New System.Windows.Forms.Label
        Me.LabelC4 = New System.Windows.Forms.Label
        Me.LabelC3 = New System.Windows.Forms.Label
        Me.LabelC2 = New System.Windows.Forms.Label
        Me.LabelC1 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_6 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_5 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_4 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_3 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_2 = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_1 = New System.Windows.Forms.Label
        Me.trim_contr_lav_LABEL = New System.Windows.Forms.Label
        Me.trim_contr_LABEL = New System.Windows.Forms.Label
        Me.CONTR_SETT_LAV_LABEL = New System.Windows.Forms.Label
        Me.CONTR_SETT_LABEL = New System.Windows.Forms.Label
        Me.CASSA_LABEL = New System.Windows.Forms.Label
        Me.cassa_6 = New System.Windows.Forms.Label
        Me.cassa_5 = New System.Windows.Forms.Label
        Me.cassa_4 = New System.Windows.Forms.Label
        Me.cassa_3 = New System.Windows.Forms.Label
        Me.cassa_2 = New System.Windows.Forms.Label
        Me.cassa_1 = New System.Windows.Forms.Label
        Me.ore_lav_sett_LABEL = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.ore_eff_u_sett = New System.Windows.Forms.Label
        Me.ore_effetive_ultima_settimana = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.conguaglio_dat = New System.Windows.Forms.Label
        Me.diff_dat = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.conguaglio_lav = New System.Windows.Forms.Label
        Me.diff_lav = New System.Windows.Forms.Label
        Me.trim_contr_lav_5 = New System.Windows.Forms.Label
        Me.trim_contr_lav_4 = New System.Windows.Forms.Label
        Me.trim_contr_lav_3 = New System.Windows.Forms.Label
        Me.trim_contr_lav_2 = New System.Windows.Forms.Label
        Me.trim_contr_lav_1 = New System.Windows.Forms.Label
        Me.trim_contr_5 = New System.Windows.Forms.Label
        Me.trim_contr_4 = New System.Windows.Forms.Label
        Me.trim_contr_3 = New System.Windows.Forms.Label
        Me.trim_contr_2 = New System.Windows.Forms.Label
        Me.trim_contr_1 = New System.Windows.Forms.Label
        Me.LabelA5 = New System.Windows.Forms.Label
        Me.LabelA4 = New System.Windows.Forms.Label
        Me.LabelA3 = New System.Windows.Forms.Label
        Me.LabelA2 = New System.Windows.Forms.Label
        Me.LabelA1 = New System.Windows.Forms.Label
        Me.LabelB = New System.Windows.Forms.Label
        Me.trim_lav_5 = New System.Windows.Forms.Label
        Me.trim_lav_4 = New System.Windows.Forms.Label
        Me.trim_lav_3 = New System.Windows.Forms.Label
        Me.trim_lav_2 = New System.Windows.Forms.Label
        Me.trim_lav_1 = New System.Windows.Forms.Label
        Me.trim_lav_0 = New System.Windows.Forms.Label
        Me.trim_5 = New System.Windows.Forms.Label
        Me.trim_4 = New System.Windows.Forms.Label
        Me.trim_3 = New System.Windows.Forms.Label
        Me.trim_2 = New System.Windows.Forms.Label
        Me.trim_1 = New System.Windows.Forms.Label
        Me.trim_0 = New System.Windows.Forms.Label
        Me.LabelB6 = New System.Windows.Forms.Label
        Me.LabelB5 = New System.Windows.Forms.Label
        Me.LabelB4 = New System.Windows.Forms.Label
        Me.LabelB3 = New System.Windows.Forms.Label
        Me.LabelB2 = New System.Windows.Forms.Label
        Me.LabelB1 = New System.Windows.Forms.Label
        Me.trim_lav_LABEL = New System.Windows.Forms.Label
        Me.TRIM_LABEL = New System.Windows.Forms.Label
        Me.cassa_tot = New System.Windows.Forms.Label
        Me.CONTR_SETT_lav_tot = New System.Windows.Forms.Label
        Me.CONTR_SETT_tot = New System.Windows.Forms.Label
        Me.ore_lav_sett_tot = New System.Windows.Forms.Label
        Me.LabelC7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GG_malattia_ANNO = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.malattia = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.infortunio = New System.Windows.Forms.Label
        Me.TITOLO = New System.Windows.Forms.Label
        Me.T1A = New System.Windows.Forms.Label
        Me.T2A = New System.Windows.Forms.Label
        Me.T3A = New System.Windows.Forms.Label
        Me.T3B = New System.Windows.Forms.Label
        Me.T2B = New System.Windows.Forms.Label
        Me.T1B = New System.Windows.Forms.Label
        Me.retr_eff_oraria = New System.Windows.Forms.Label
        Me.T4A = New System.Windows.Forms.Label
        Me.contr_retr_eff_oraria = New System.Windows.Forms.Label
        Me.T5A = New System.Windows.Forms.Label
        Me.TOT_LABEL = New System.Windows.Forms.Label
        Me.tot_6 = New System.Windows.Forms.Label
        Me.tot_5 = New System.Windows.Forms.Label
        Me.tot_4 = New System.Windows.Forms.Label
        Me.tot_3 = New System.Windows.Forms.Label
        Me.tot_2 = New System.Windows.Forms.Label
        Me.tot_1 = New System.Windows.Forms.Label
        Me.tot_7 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_LABEL = New System.Windows.Forms.Label
        Me.contr_orario_applicato_6 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_5 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_4 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_3 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_2 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_1 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_7 = New System.Windows.Forms.Label
        Me.warningmsg = New System.Windows.Forms.Label
        Me.tot_registrato = New System.Windows.Forms.Label
        Me.CONTR_SETT_lav_tot_registrato = New System.Windows.Forms.Label
        Me.CONTR_SETT_tot_registrato = New System.Windows.Forms.Label
        Me.warningmsg2 = New System.Windows.Forms.Label
        Me.contr_orario_applicato_registrato = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelA
        '
        Me.LabelA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA.Location = New System.Drawing.Point(823, 355)
        Me.LabelA.Name = "LabelA"
        Me.LabelA.Size = New System.Drawing.Size(1110, 40)
        Me.LabelA.TabIndex = 6
        Me.LabelA.Text = "contributi trimestrali al mese precedente"
        Me.LabelA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC
        '
        Me.LabelC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC.Location = New System.Drawing.Point(824, 738)
        Me.LabelC.Name = "LabelC"
        Me.LabelC.Size = New System.Drawing.Size(1333, 40)
        Me.LabelC.TabIndex = 70
        Me.LabelC.Text = "contributi settimanali questo mese"
        Me.LabelC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_6
        '
        Me.CONTR_SETT_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_6.Location = New System.Drawing.Point(1939, 863)
        Me.CONTR_SETT_6.Name = "CONTR_SETT_6"
        Me.CONTR_SETT_6.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_6.TabIndex = 118
        Me.CONTR_SETT_6.Text = "-"
        Me.CONTR_SETT_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_5
        '
        Me.CONTR_SETT_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_5.Location = New System.Drawing.Point(1716, 863)
        Me.CONTR_SETT_5.Name = "CONTR_SETT_5"
        Me.CONTR_SETT_5.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_5.TabIndex = 117
        Me.CONTR_SETT_5.Text = "-"
        Me.CONTR_SETT_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_4
        '
        Me.CONTR_SETT_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_4.Location = New System.Drawing.Point(1493, 863)
        Me.CONTR_SETT_4.Name = "CONTR_SETT_4"
        Me.CONTR_SETT_4.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_4.TabIndex = 116
        Me.CONTR_SETT_4.Text = "-"
        Me.CONTR_SETT_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_3
        '
        Me.CONTR_SETT_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_3.Location = New System.Drawing.Point(1270, 863)
        Me.CONTR_SETT_3.Name = "CONTR_SETT_3"
        Me.CONTR_SETT_3.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_3.TabIndex = 115
        Me.CONTR_SETT_3.Text = "-"
        Me.CONTR_SETT_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_2
        '
        Me.CONTR_SETT_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_2.Location = New System.Drawing.Point(1047, 863)
        Me.CONTR_SETT_2.Name = "CONTR_SETT_2"
        Me.CONTR_SETT_2.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_2.TabIndex = 114
        Me.CONTR_SETT_2.Text = "-"
        Me.CONTR_SETT_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_1
        '
        Me.CONTR_SETT_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_1.Location = New System.Drawing.Point(824, 863)
        Me.CONTR_SETT_1.Name = "CONTR_SETT_1"
        Me.CONTR_SETT_1.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_1.TabIndex = 113
        Me.CONTR_SETT_1.Text = "-"
        Me.CONTR_SETT_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_6
        '
        Me.ore_lav_sett_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_6.Location = New System.Drawing.Point(1939, 818)
        Me.ore_lav_sett_6.Name = "ore_lav_sett_6"
        Me.ore_lav_sett_6.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_6.TabIndex = 112
        Me.ore_lav_sett_6.Text = "-"
        Me.ore_lav_sett_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_5
        '
        Me.ore_lav_sett_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_5.Location = New System.Drawing.Point(1716, 818)
        Me.ore_lav_sett_5.Name = "ore_lav_sett_5"
        Me.ore_lav_sett_5.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_5.TabIndex = 111
        Me.ore_lav_sett_5.Text = "-"
        Me.ore_lav_sett_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_4
        '
        Me.ore_lav_sett_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_4.Location = New System.Drawing.Point(1493, 818)
        Me.ore_lav_sett_4.Name = "ore_lav_sett_4"
        Me.ore_lav_sett_4.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_4.TabIndex = 110
        Me.ore_lav_sett_4.Text = "-"
        Me.ore_lav_sett_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_3
        '
        Me.ore_lav_sett_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_3.Location = New System.Drawing.Point(1270, 818)
        Me.ore_lav_sett_3.Name = "ore_lav_sett_3"
        Me.ore_lav_sett_3.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_3.TabIndex = 109
        Me.ore_lav_sett_3.Text = "-"
        Me.ore_lav_sett_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_2
        '
        Me.ore_lav_sett_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_2.Location = New System.Drawing.Point(1047, 818)
        Me.ore_lav_sett_2.Name = "ore_lav_sett_2"
        Me.ore_lav_sett_2.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_2.TabIndex = 108
        Me.ore_lav_sett_2.Text = "-"
        Me.ore_lav_sett_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_1
        '
        Me.ore_lav_sett_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_lav_sett_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_1.Location = New System.Drawing.Point(824, 818)
        Me.ore_lav_sett_1.Name = "ore_lav_sett_1"
        Me.ore_lav_sett_1.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_1.TabIndex = 107
        Me.ore_lav_sett_1.Text = "-"
        Me.ore_lav_sett_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC6
        '
        Me.LabelC6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC6.Location = New System.Drawing.Point(1939, 779)
        Me.LabelC6.Name = "LabelC6"
        Me.LabelC6.Size = New System.Drawing.Size(220, 40)
        Me.LabelC6.TabIndex = 106
        Me.LabelC6.Text = "sett.6"
        Me.LabelC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC5
        '
        Me.LabelC5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC5.Location = New System.Drawing.Point(1716, 779)
        Me.LabelC5.Name = "LabelC5"
        Me.LabelC5.Size = New System.Drawing.Size(220, 40)
        Me.LabelC5.TabIndex = 105
        Me.LabelC5.Text = "sett.5"
        Me.LabelC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC4
        '
        Me.LabelC4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC4.Location = New System.Drawing.Point(1493, 779)
        Me.LabelC4.Name = "LabelC4"
        Me.LabelC4.Size = New System.Drawing.Size(220, 40)
        Me.LabelC4.TabIndex = 104
        Me.LabelC4.Text = "sett.4"
        Me.LabelC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC3
        '
        Me.LabelC3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC3.Location = New System.Drawing.Point(1270, 779)
        Me.LabelC3.Name = "LabelC3"
        Me.LabelC3.Size = New System.Drawing.Size(220, 40)
        Me.LabelC3.TabIndex = 103
        Me.LabelC3.Text = "sett.3"
        Me.LabelC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC2
        '
        Me.LabelC2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC2.Location = New System.Drawing.Point(1047, 779)
        Me.LabelC2.Name = "LabelC2"
        Me.LabelC2.Size = New System.Drawing.Size(220, 40)
        Me.LabelC2.TabIndex = 102
        Me.LabelC2.Text = "sett.2"
        Me.LabelC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC1
        '
        Me.LabelC1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC1.Location = New System.Drawing.Point(824, 779)
        Me.LabelC1.Name = "LabelC1"
        Me.LabelC1.Size = New System.Drawing.Size(220, 40)
        Me.LabelC1.TabIndex = 101
        Me.LabelC1.Text = "sett.1"
        Me.LabelC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_6
        '
        Me.CONTR_SETT_LAV_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_6.Location = New System.Drawing.Point(1939, 909)
        Me.CONTR_SETT_LAV_6.Name = "CONTR_SETT_LAV_6"
        Me.CONTR_SETT_LAV_6.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_6.TabIndex = 124
        Me.CONTR_SETT_LAV_6.Text = "-"
        Me.CONTR_SETT_LAV_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_5
        '
        Me.CONTR_SETT_LAV_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_5.Location = New System.Drawing.Point(1716, 909)
        Me.CONTR_SETT_LAV_5.Name = "CONTR_SETT_LAV_5"
        Me.CONTR_SETT_LAV_5.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_5.TabIndex = 123
        Me.CONTR_SETT_LAV_5.Text = "-"
        Me.CONTR_SETT_LAV_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_4
        '
        Me.CONTR_SETT_LAV_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_4.Location = New System.Drawing.Point(1493, 909)
        Me.CONTR_SETT_LAV_4.Name = "CONTR_SETT_LAV_4"
        Me.CONTR_SETT_LAV_4.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_4.TabIndex = 122
        Me.CONTR_SETT_LAV_4.Text = "-"
        Me.CONTR_SETT_LAV_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_3
        '
        Me.CONTR_SETT_LAV_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_3.Location = New System.Drawing.Point(1270, 909)
        Me.CONTR_SETT_LAV_3.Name = "CONTR_SETT_LAV_3"
        Me.CONTR_SETT_LAV_3.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_3.TabIndex = 121
        Me.CONTR_SETT_LAV_3.Text = "-"
        Me.CONTR_SETT_LAV_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_2
        '
        Me.CONTR_SETT_LAV_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_2.Location = New System.Drawing.Point(1047, 909)
        Me.CONTR_SETT_LAV_2.Name = "CONTR_SETT_LAV_2"
        Me.CONTR_SETT_LAV_2.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_2.TabIndex = 120
        Me.CONTR_SETT_LAV_2.Text = "-"
        Me.CONTR_SETT_LAV_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_LAV_1
        '
        Me.CONTR_SETT_LAV_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CONTR_SETT_LAV_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_1.Location = New System.Drawing.Point(824, 909)
        Me.CONTR_SETT_LAV_1.Name = "CONTR_SETT_LAV_1"
        Me.CONTR_SETT_LAV_1.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_LAV_1.TabIndex = 119
        Me.CONTR_SETT_LAV_1.Text = "-"
        Me.CONTR_SETT_LAV_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_LABEL
        '
        Me.trim_contr_lav_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.trim_contr_lav_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_LABEL.Location = New System.Drawing.Point(194, 474)
        Me.trim_contr_lav_LABEL.Name = "trim_contr_lav_LABEL"
        Me.trim_contr_lav_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.trim_contr_lav_LABEL.TabIndex = 144
        Me.trim_contr_lav_LABEL.Text = "LAVORATORE"
        Me.trim_contr_lav_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'trim_contr_LABEL
        '
        Me.trim_contr_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.trim_contr_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_LABEL.Location = New System.Drawing.Point(194, 429)
        Me.trim_contr_LABEL.Name = "trim_contr_LABEL"
        Me.trim_contr_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.trim_contr_LABEL.TabIndex = 143
        Me.trim_contr_LABEL.Text = "DATORE"
        Me.trim_contr_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CONTR_SETT_LAV_LABEL
        '
        Me.CONTR_SETT_LAV_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CONTR_SETT_LAV_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LAV_LABEL.Location = New System.Drawing.Point(195, 909)
        Me.CONTR_SETT_LAV_LABEL.Name = "CONTR_SETT_LAV_LABEL"
        Me.CONTR_SETT_LAV_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.CONTR_SETT_LAV_LABEL.TabIndex = 148
        Me.CONTR_SETT_LAV_LABEL.Text = "LAVORATORE"
        Me.CONTR_SETT_LAV_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CONTR_SETT_LABEL
        '
        Me.CONTR_SETT_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CONTR_SETT_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_LABEL.Location = New System.Drawing.Point(195, 863)
        Me.CONTR_SETT_LABEL.Name = "CONTR_SETT_LABEL"
        Me.CONTR_SETT_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.CONTR_SETT_LABEL.TabIndex = 147
        Me.CONTR_SETT_LABEL.Text = "DATORE"
        Me.CONTR_SETT_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CASSA_LABEL
        '
        Me.CASSA_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CASSA_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CASSA_LABEL.Location = New System.Drawing.Point(195, 1045)
        Me.CASSA_LABEL.Name = "CASSA_LABEL"
        Me.CASSA_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.CASSA_LABEL.TabIndex = 155
        Me.CASSA_LABEL.Text = "di cui CASSA COLF"
        Me.CASSA_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cassa_6
        '
        Me.cassa_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_6.Location = New System.Drawing.Point(1939, 1045)
        Me.cassa_6.Name = "cassa_6"
        Me.cassa_6.Size = New System.Drawing.Size(220, 45)
        Me.cassa_6.TabIndex = 154
        Me.cassa_6.Text = "-"
        Me.cassa_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cassa_5
        '
        Me.cassa_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_5.Location = New System.Drawing.Point(1716, 1045)
        Me.cassa_5.Name = "cassa_5"
        Me.cassa_5.Size = New System.Drawing.Size(220, 45)
        Me.cassa_5.TabIndex = 153
        Me.cassa_5.Text = "-"
        Me.cassa_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cassa_4
        '
        Me.cassa_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_4.Location = New System.Drawing.Point(1493, 1045)
        Me.cassa_4.Name = "cassa_4"
        Me.cassa_4.Size = New System.Drawing.Size(220, 45)
        Me.cassa_4.TabIndex = 152
        Me.cassa_4.Text = "-"
        Me.cassa_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cassa_3
        '
        Me.cassa_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_3.Location = New System.Drawing.Point(1270, 1045)
        Me.cassa_3.Name = "cassa_3"
        Me.cassa_3.Size = New System.Drawing.Size(220, 45)
        Me.cassa_3.TabIndex = 151
        Me.cassa_3.Text = "-"
        Me.cassa_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cassa_2
        '
        Me.cassa_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_2.Location = New System.Drawing.Point(1047, 1045)
        Me.cassa_2.Name = "cassa_2"
        Me.cassa_2.Size = New System.Drawing.Size(220, 45)
        Me.cassa_2.TabIndex = 150
        Me.cassa_2.Text = "-"
        Me.cassa_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cassa_1
        '
        Me.cassa_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cassa_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_1.Location = New System.Drawing.Point(824, 1045)
        Me.cassa_1.Name = "cassa_1"
        Me.cassa_1.Size = New System.Drawing.Size(220, 45)
        Me.cassa_1.TabIndex = 149
        Me.cassa_1.Text = "-"
        Me.cassa_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_LABEL
        '
        Me.ore_lav_sett_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ore_lav_sett_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_LABEL.Location = New System.Drawing.Point(195, 817)
        Me.ore_lav_sett_LABEL.Name = "ore_lav_sett_LABEL"
        Me.ore_lav_sett_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.ore_lav_sett_LABEL.TabIndex = 156
        Me.ore_lav_sett_LABEL.Text = "ORE RETRIBUITE"
        Me.ore_lav_sett_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Location = New System.Drawing.Point(195, 1158)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(600, 45)
        Me.Label78.TabIndex = 162
        Me.Label78.Text = "ore effettive ultima settimana"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ore_eff_u_sett
        '
        Me.ore_eff_u_sett.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_eff_u_sett.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_eff_u_sett.Location = New System.Drawing.Point(1047, 1158)
        Me.ore_eff_u_sett.Name = "ore_eff_u_sett"
        Me.ore_eff_u_sett.Size = New System.Drawing.Size(220, 45)
        Me.ore_eff_u_sett.TabIndex = 161
        Me.ore_eff_u_sett.Text = "-"
        Me.ore_eff_u_sett.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_effetive_ultima_settimana
        '
        Me.ore_effetive_ultima_settimana.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ore_effetive_ultima_settimana.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_effetive_ultima_settimana.Location = New System.Drawing.Point(824, 1158)
        Me.ore_effetive_ultima_settimana.Name = "ore_effetive_ultima_settimana"
        Me.ore_effetive_ultima_settimana.Size = New System.Drawing.Size(220, 45)
        Me.ore_effetive_ultima_settimana.TabIndex = 160
        Me.ore_effetive_ultima_settimana.Text = "-"
        Me.ore_effetive_ultima_settimana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.Location = New System.Drawing.Point(1047, 1117)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(220, 40)
        Me.Label81.TabIndex = 159
        Me.Label81.Text = "mese prec."
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.Location = New System.Drawing.Point(824, 1117)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(220, 40)
        Me.Label82.TabIndex = 158
        Me.Label82.Text = "questo mese"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Location = New System.Drawing.Point(195, 1268)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(600, 45)
        Me.Label83.TabIndex = 167
        Me.Label83.Text = "conguagli datore"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'conguaglio_dat
        '
        Me.conguaglio_dat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.conguaglio_dat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.conguaglio_dat.Location = New System.Drawing.Point(1047, 1268)
        Me.conguaglio_dat.Name = "conguaglio_dat"
        Me.conguaglio_dat.Size = New System.Drawing.Size(220, 45)
        Me.conguaglio_dat.TabIndex = 166
        Me.conguaglio_dat.Text = "-"
        Me.conguaglio_dat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'diff_dat
        '
        Me.diff_dat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.diff_dat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.diff_dat.Location = New System.Drawing.Point(824, 1268)
        Me.diff_dat.Name = "diff_dat"
        Me.diff_dat.Size = New System.Drawing.Size(220, 45)
        Me.diff_dat.TabIndex = 165
        Me.diff_dat.Text = "-"
        Me.diff_dat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label86.Location = New System.Drawing.Point(1047, 1227)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(220, 40)
        Me.Label86.TabIndex = 164
        Me.Label86.Text = "mese prec."
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.Location = New System.Drawing.Point(824, 1227)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(220, 40)
        Me.Label87.TabIndex = 163
        Me.Label87.Text = "mese prox"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label88.Location = New System.Drawing.Point(195, 1314)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(600, 45)
        Me.Label88.TabIndex = 170
        Me.Label88.Text = "conguagli lavoratore"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'conguaglio_lav
        '
        Me.conguaglio_lav.BackColor = System.Drawing.Color.WhiteSmoke
        Me.conguaglio_lav.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.conguaglio_lav.Location = New System.Drawing.Point(1047, 1314)
        Me.conguaglio_lav.Name = "conguaglio_lav"
        Me.conguaglio_lav.Size = New System.Drawing.Size(220, 45)
        Me.conguaglio_lav.TabIndex = 169
        Me.conguaglio_lav.Text = "-"
        Me.conguaglio_lav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'diff_lav
        '
        Me.diff_lav.BackColor = System.Drawing.Color.WhiteSmoke
        Me.diff_lav.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.diff_lav.Location = New System.Drawing.Point(824, 1314)
        Me.diff_lav.Name = "diff_lav"
        Me.diff_lav.Size = New System.Drawing.Size(220, 45)
        Me.diff_lav.TabIndex = 168
        Me.diff_lav.Text = "-"
        Me.diff_lav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_5
        '
        Me.trim_contr_lav_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_lav_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_5.Location = New System.Drawing.Point(1715, 475)
        Me.trim_contr_lav_5.Name = "trim_contr_lav_5"
        Me.trim_contr_lav_5.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_lav_5.TabIndex = 187
        Me.trim_contr_lav_5.Text = "-"
        Me.trim_contr_lav_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_4
        '
        Me.trim_contr_lav_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_lav_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_4.Location = New System.Drawing.Point(1492, 475)
        Me.trim_contr_lav_4.Name = "trim_contr_lav_4"
        Me.trim_contr_lav_4.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_lav_4.TabIndex = 186
        Me.trim_contr_lav_4.Text = "-"
        Me.trim_contr_lav_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_3
        '
        Me.trim_contr_lav_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_lav_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_3.Location = New System.Drawing.Point(1269, 475)
        Me.trim_contr_lav_3.Name = "trim_contr_lav_3"
        Me.trim_contr_lav_3.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_lav_3.TabIndex = 185
        Me.trim_contr_lav_3.Text = "-"
        Me.trim_contr_lav_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_2
        '
        Me.trim_contr_lav_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_lav_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_2.Location = New System.Drawing.Point(1046, 475)
        Me.trim_contr_lav_2.Name = "trim_contr_lav_2"
        Me.trim_contr_lav_2.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_lav_2.TabIndex = 184
        Me.trim_contr_lav_2.Text = "-"
        Me.trim_contr_lav_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_lav_1
        '
        Me.trim_contr_lav_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_lav_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_lav_1.Location = New System.Drawing.Point(823, 475)
        Me.trim_contr_lav_1.Name = "trim_contr_lav_1"
        Me.trim_contr_lav_1.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_lav_1.TabIndex = 183
        Me.trim_contr_lav_1.Text = "-"
        Me.trim_contr_lav_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_5
        '
        Me.trim_contr_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_5.Location = New System.Drawing.Point(1715, 430)
        Me.trim_contr_5.Name = "trim_contr_5"
        Me.trim_contr_5.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_5.TabIndex = 181
        Me.trim_contr_5.Text = "-"
        Me.trim_contr_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_4
        '
        Me.trim_contr_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_4.Location = New System.Drawing.Point(1492, 430)
        Me.trim_contr_4.Name = "trim_contr_4"
        Me.trim_contr_4.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_4.TabIndex = 180
        Me.trim_contr_4.Text = "-"
        Me.trim_contr_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_3
        '
        Me.trim_contr_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_3.Location = New System.Drawing.Point(1269, 430)
        Me.trim_contr_3.Name = "trim_contr_3"
        Me.trim_contr_3.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_3.TabIndex = 179
        Me.trim_contr_3.Text = "-"
        Me.trim_contr_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_2
        '
        Me.trim_contr_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_2.Location = New System.Drawing.Point(1046, 430)
        Me.trim_contr_2.Name = "trim_contr_2"
        Me.trim_contr_2.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_2.TabIndex = 178
        Me.trim_contr_2.Text = "-"
        Me.trim_contr_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_contr_1
        '
        Me.trim_contr_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_contr_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_contr_1.Location = New System.Drawing.Point(823, 430)
        Me.trim_contr_1.Name = "trim_contr_1"
        Me.trim_contr_1.Size = New System.Drawing.Size(220, 45)
        Me.trim_contr_1.TabIndex = 177
        Me.trim_contr_1.Text = "-"
        Me.trim_contr_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA5
        '
        Me.LabelA5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA5.Location = New System.Drawing.Point(1715, 389)
        Me.LabelA5.Name = "LabelA5"
        Me.LabelA5.Size = New System.Drawing.Size(220, 40)
        Me.LabelA5.TabIndex = 176
        Me.LabelA5.Text = "1° anno suc."
        Me.LabelA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA4
        '
        Me.LabelA4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA4.Location = New System.Drawing.Point(1492, 389)
        Me.LabelA4.Name = "LabelA4"
        Me.LabelA4.Size = New System.Drawing.Size(220, 40)
        Me.LabelA4.TabIndex = 175
        Me.LabelA4.Text = "4°"
        Me.LabelA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA3
        '
        Me.LabelA3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA3.Location = New System.Drawing.Point(1269, 389)
        Me.LabelA3.Name = "LabelA3"
        Me.LabelA3.Size = New System.Drawing.Size(220, 40)
        Me.LabelA3.TabIndex = 174
        Me.LabelA3.Text = "3°"
        Me.LabelA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA2
        '
        Me.LabelA2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA2.Location = New System.Drawing.Point(1046, 389)
        Me.LabelA2.Name = "LabelA2"
        Me.LabelA2.Size = New System.Drawing.Size(220, 40)
        Me.LabelA2.TabIndex = 173
        Me.LabelA2.Text = "2°"
        Me.LabelA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA1
        '
        Me.LabelA1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelA1.Location = New System.Drawing.Point(823, 389)
        Me.LabelA1.Name = "LabelA1"
        Me.LabelA1.Size = New System.Drawing.Size(220, 40)
        Me.LabelA1.TabIndex = 172
        Me.LabelA1.Text = "1°"
        Me.LabelA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB
        '
        Me.LabelB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB.Location = New System.Drawing.Point(821, 541)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(1333, 40)
        Me.LabelB.TabIndex = 189
        Me.LabelB.Text = "contributi trimestrali questo mese"
        Me.LabelB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_5
        '
        Me.trim_lav_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_5.Location = New System.Drawing.Point(1936, 669)
        Me.trim_lav_5.Name = "trim_lav_5"
        Me.trim_lav_5.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_5.TabIndex = 209
        Me.trim_lav_5.Text = "-"
        Me.trim_lav_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_4
        '
        Me.trim_lav_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_4.Location = New System.Drawing.Point(1713, 669)
        Me.trim_lav_4.Name = "trim_lav_4"
        Me.trim_lav_4.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_4.TabIndex = 208
        Me.trim_lav_4.Text = "-"
        Me.trim_lav_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_3
        '
        Me.trim_lav_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_3.Location = New System.Drawing.Point(1490, 669)
        Me.trim_lav_3.Name = "trim_lav_3"
        Me.trim_lav_3.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_3.TabIndex = 207
        Me.trim_lav_3.Text = "-"
        Me.trim_lav_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_2
        '
        Me.trim_lav_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_2.Location = New System.Drawing.Point(1267, 669)
        Me.trim_lav_2.Name = "trim_lav_2"
        Me.trim_lav_2.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_2.TabIndex = 206
        Me.trim_lav_2.Text = "-"
        Me.trim_lav_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_1
        '
        Me.trim_lav_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_1.Location = New System.Drawing.Point(1044, 669)
        Me.trim_lav_1.Name = "trim_lav_1"
        Me.trim_lav_1.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_1.TabIndex = 205
        Me.trim_lav_1.Text = "-"
        Me.trim_lav_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_0
        '
        Me.trim_lav_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_lav_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_0.Location = New System.Drawing.Point(821, 669)
        Me.trim_lav_0.Name = "trim_lav_0"
        Me.trim_lav_0.Size = New System.Drawing.Size(220, 45)
        Me.trim_lav_0.TabIndex = 204
        Me.trim_lav_0.Text = "-"
        Me.trim_lav_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_5
        '
        Me.trim_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_5.Location = New System.Drawing.Point(1936, 623)
        Me.trim_5.Name = "trim_5"
        Me.trim_5.Size = New System.Drawing.Size(220, 45)
        Me.trim_5.TabIndex = 203
        Me.trim_5.Text = "-"
        Me.trim_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_4
        '
        Me.trim_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_4.Location = New System.Drawing.Point(1713, 623)
        Me.trim_4.Name = "trim_4"
        Me.trim_4.Size = New System.Drawing.Size(220, 45)
        Me.trim_4.TabIndex = 202
        Me.trim_4.Text = "-"
        Me.trim_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_3
        '
        Me.trim_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_3.Location = New System.Drawing.Point(1490, 623)
        Me.trim_3.Name = "trim_3"
        Me.trim_3.Size = New System.Drawing.Size(220, 45)
        Me.trim_3.TabIndex = 201
        Me.trim_3.Text = "-"
        Me.trim_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_2
        '
        Me.trim_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_2.Location = New System.Drawing.Point(1267, 623)
        Me.trim_2.Name = "trim_2"
        Me.trim_2.Size = New System.Drawing.Size(220, 45)
        Me.trim_2.TabIndex = 200
        Me.trim_2.Text = "-"
        Me.trim_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_1
        '
        Me.trim_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_1.Location = New System.Drawing.Point(1044, 623)
        Me.trim_1.Name = "trim_1"
        Me.trim_1.Size = New System.Drawing.Size(220, 45)
        Me.trim_1.TabIndex = 199
        Me.trim_1.Text = "-"
        Me.trim_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_0
        '
        Me.trim_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.trim_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_0.Location = New System.Drawing.Point(821, 623)
        Me.trim_0.Name = "trim_0"
        Me.trim_0.Size = New System.Drawing.Size(220, 45)
        Me.trim_0.TabIndex = 198
        Me.trim_0.Text = "-"
        Me.trim_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB6
        '
        Me.LabelB6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB6.Location = New System.Drawing.Point(1936, 582)
        Me.LabelB6.Name = "LabelB6"
        Me.LabelB6.Size = New System.Drawing.Size(220, 40)
        Me.LabelB6.TabIndex = 197
        Me.LabelB6.Text = "1° anno suc."
        Me.LabelB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB5
        '
        Me.LabelB5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB5.Location = New System.Drawing.Point(1713, 582)
        Me.LabelB5.Name = "LabelB5"
        Me.LabelB5.Size = New System.Drawing.Size(220, 40)
        Me.LabelB5.TabIndex = 196
        Me.LabelB5.Text = "4°"
        Me.LabelB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB4
        '
        Me.LabelB4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB4.Location = New System.Drawing.Point(1490, 582)
        Me.LabelB4.Name = "LabelB4"
        Me.LabelB4.Size = New System.Drawing.Size(220, 40)
        Me.LabelB4.TabIndex = 195
        Me.LabelB4.Text = "3°"
        Me.LabelB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB3
        '
        Me.LabelB3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB3.Location = New System.Drawing.Point(1267, 582)
        Me.LabelB3.Name = "LabelB3"
        Me.LabelB3.Size = New System.Drawing.Size(220, 40)
        Me.LabelB3.TabIndex = 194
        Me.LabelB3.Text = "2°"
        Me.LabelB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB2
        '
        Me.LabelB2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB2.Location = New System.Drawing.Point(1044, 582)
        Me.LabelB2.Name = "LabelB2"
        Me.LabelB2.Size = New System.Drawing.Size(220, 40)
        Me.LabelB2.TabIndex = 193
        Me.LabelB2.Text = "1°"
        Me.LabelB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB1
        '
        Me.LabelB1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelB1.Location = New System.Drawing.Point(821, 582)
        Me.LabelB1.Name = "LabelB1"
        Me.LabelB1.Size = New System.Drawing.Size(220, 40)
        Me.LabelB1.TabIndex = 192
        Me.LabelB1.Text = "4° anno prec."
        Me.LabelB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trim_lav_LABEL
        '
        Me.trim_lav_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.trim_lav_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.trim_lav_LABEL.Location = New System.Drawing.Point(192, 669)
        Me.trim_lav_LABEL.Name = "trim_lav_LABEL"
        Me.trim_lav_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.trim_lav_LABEL.TabIndex = 191
        Me.trim_lav_LABEL.Text = "LAVORATORE"
        Me.trim_lav_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TRIM_LABEL
        '
        Me.TRIM_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TRIM_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TRIM_LABEL.Location = New System.Drawing.Point(192, 623)
        Me.TRIM_LABEL.Name = "TRIM_LABEL"
        Me.TRIM_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.TRIM_LABEL.TabIndex = 190
        Me.TRIM_LABEL.Text = "DATORE"
        Me.TRIM_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cassa_tot
        '
        Me.cassa_tot.BackColor = System.Drawing.Color.Gainsboro
        Me.cassa_tot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cassa_tot.Location = New System.Drawing.Point(2163, 1045)
        Me.cassa_tot.Name = "cassa_tot"
        Me.cassa_tot.Size = New System.Drawing.Size(220, 45)
        Me.cassa_tot.TabIndex = 214
        Me.cassa_tot.Text = "-"
        Me.cassa_tot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_lav_tot
        '
        Me.CONTR_SETT_lav_tot.BackColor = System.Drawing.Color.Gainsboro
        Me.CONTR_SETT_lav_tot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_lav_tot.Location = New System.Drawing.Point(2163, 909)
        Me.CONTR_SETT_lav_tot.Name = "CONTR_SETT_lav_tot"
        Me.CONTR_SETT_lav_tot.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_lav_tot.TabIndex = 213
        Me.CONTR_SETT_lav_tot.Text = "-"
        Me.CONTR_SETT_lav_tot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CONTR_SETT_tot
        '
        Me.CONTR_SETT_tot.BackColor = System.Drawing.Color.Gainsboro
        Me.CONTR_SETT_tot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_tot.Location = New System.Drawing.Point(2163, 863)
        Me.CONTR_SETT_tot.Name = "CONTR_SETT_tot"
        Me.CONTR_SETT_tot.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_tot.TabIndex = 212
        Me.CONTR_SETT_tot.Text = "-"
        Me.CONTR_SETT_tot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ore_lav_sett_tot
        '
        Me.ore_lav_sett_tot.BackColor = System.Drawing.Color.Gainsboro
        Me.ore_lav_sett_tot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ore_lav_sett_tot.Location = New System.Drawing.Point(2163, 818)
        Me.ore_lav_sett_tot.Name = "ore_lav_sett_tot"
        Me.ore_lav_sett_tot.Size = New System.Drawing.Size(220, 45)
        Me.ore_lav_sett_tot.TabIndex = 211
        Me.ore_lav_sett_tot.Text = "-"
        Me.ore_lav_sett_tot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC7
        '
        Me.LabelC7.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelC7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelC7.Location = New System.Drawing.Point(2163, 772)
        Me.LabelC7.Name = "LabelC7"
        Me.LabelC7.Size = New System.Drawing.Size(220, 45)
        Me.LabelC7.TabIndex = 210
        Me.LabelC7.Text = "totali"
        Me.LabelC7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(193, 1381)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(600, 45)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "giorni di malattia fatti nell'anno"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GG_malattia_ANNO
        '
        Me.GG_malattia_ANNO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GG_malattia_ANNO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GG_malattia_ANNO.Location = New System.Drawing.Point(824, 1381)
        Me.GG_malattia_ANNO.Name = "GG_malattia_ANNO"
        Me.GG_malattia_ANNO.Size = New System.Drawing.Size(220, 45)
        Me.GG_malattia_ANNO.TabIndex = 215
        Me.GG_malattia_ANNO.Text = "-"
        Me.GG_malattia_ANNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(193, 1427)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(600, 45)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "gg di malattia fino a fine mese precdente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'malattia
        '
        Me.malattia.BackColor = System.Drawing.Color.WhiteSmoke
        Me.malattia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.malattia.Location = New System.Drawing.Point(824, 1427)
        Me.malattia.Name = "malattia"
        Me.malattia.Size = New System.Drawing.Size(220, 45)
        Me.malattia.TabIndex = 217
        Me.malattia.Text = "-"
        Me.malattia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(193, 1473)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(600, 45)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "gg di inftorunio fino a fine mese precdente"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'infortunio
        '
        Me.infortunio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.infortunio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.infortunio.Location = New System.Drawing.Point(824, 1473)
        Me.infortunio.Name = "infortunio"
        Me.infortunio.Size = New System.Drawing.Size(220, 45)
        Me.infortunio.TabIndex = 219
        Me.infortunio.Text = "-"
        Me.infortunio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TITOLO
        '
        Me.TITOLO.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TITOLO.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TITOLO.Location = New System.Drawing.Point(-11, -6)
        Me.TITOLO.Name = "TITOLO"
        Me.TITOLO.Size = New System.Drawing.Size(2636, 54)
        Me.TITOLO.TabIndex = 244
        Me.TITOLO.Text = "periodo di calcolo:"
        Me.TITOLO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T1A
        '
        Me.T1A.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T1A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1A.Location = New System.Drawing.Point(0, 48)
        Me.T1A.Name = "T1A"
        Me.T1A.Size = New System.Drawing.Size(794, 45)
        Me.T1A.TabIndex = 245
        Me.T1A.Text = "DATORE"
        Me.T1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T2A
        '
        Me.T2A.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T2A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T2A.Location = New System.Drawing.Point(0, 93)
        Me.T2A.Name = "T2A"
        Me.T2A.Size = New System.Drawing.Size(794, 45)
        Me.T2A.TabIndex = 246
        Me.T2A.Text = "LAVORATORE"
        Me.T2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T3A
        '
        Me.T3A.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T3A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T3A.Location = New System.Drawing.Point(0, 138)
        Me.T3A.Name = "T3A"
        Me.T3A.Size = New System.Drawing.Size(794, 45)
        Me.T3A.TabIndex = 247
        Me.T3A.Text = "RETRIBUZIONE"
        Me.T3A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T3B
        '
        Me.T3B.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T3B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T3B.Location = New System.Drawing.Point(823, 138)
        Me.T3B.Name = "T3B"
        Me.T3B.Size = New System.Drawing.Size(1802, 45)
        Me.T3B.TabIndex = 250
        Me.T3B.Text = "RETRIBUZIONE"
        Me.T3B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'T2B
        '
        Me.T2B.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T2B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T2B.Location = New System.Drawing.Point(823, 93)
        Me.T2B.Name = "T2B"
        Me.T2B.Size = New System.Drawing.Size(1802, 45)
        Me.T2B.TabIndex = 249
        Me.T2B.Text = "LAVORATORE"
        Me.T2B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'T1B
        '
        Me.T1B.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T1B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1B.Location = New System.Drawing.Point(823, 48)
        Me.T1B.Name = "T1B"
        Me.T1B.Size = New System.Drawing.Size(1802, 45)
        Me.T1B.TabIndex = 248
        Me.T1B.Text = "DATORE"
        Me.T1B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'retr_eff_oraria
        '
        Me.retr_eff_oraria.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.retr_eff_oraria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.retr_eff_oraria.Location = New System.Drawing.Point(824, 183)
        Me.retr_eff_oraria.Name = "retr_eff_oraria"
        Me.retr_eff_oraria.Size = New System.Drawing.Size(1802, 45)
        Me.retr_eff_oraria.TabIndex = 252
        Me.retr_eff_oraria.Text = "RETRIBUZIONE"
        Me.retr_eff_oraria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'T4A
        '
        Me.T4A.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T4A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4A.Location = New System.Drawing.Point(1, 183)
        Me.T4A.Name = "T4A"
        Me.T4A.Size = New System.Drawing.Size(794, 45)
        Me.T4A.TabIndex = 251
        Me.T4A.Text = "retribuzione effettiva ora ordinaria per questo mese"
        Me.T4A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'contr_retr_eff_oraria
        '
        Me.contr_retr_eff_oraria.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.contr_retr_eff_oraria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_retr_eff_oraria.Location = New System.Drawing.Point(824, 228)
        Me.contr_retr_eff_oraria.Name = "contr_retr_eff_oraria"
        Me.contr_retr_eff_oraria.Size = New System.Drawing.Size(1802, 45)
        Me.contr_retr_eff_oraria.TabIndex = 254
        Me.contr_retr_eff_oraria.Text = "RETRIBUZIONE"
        Me.contr_retr_eff_oraria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'T5A
        '
        Me.T5A.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.T5A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T5A.Location = New System.Drawing.Point(1, 228)
        Me.T5A.Name = "T5A"
        Me.T5A.Size = New System.Drawing.Size(794, 45)
        Me.T5A.TabIndex = 253
        Me.T5A.Text = "contributo per ora retribuita ordinaria (esclusa cassa colf)"
        Me.T5A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TOT_LABEL
        '
        Me.TOT_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TOT_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TOT_LABEL.Location = New System.Drawing.Point(195, 953)
        Me.TOT_LABEL.Name = "TOT_LABEL"
        Me.TOT_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.TOT_LABEL.TabIndex = 262
        Me.TOT_LABEL.Text = "totali"
        Me.TOT_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tot_6
        '
        Me.tot_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_6.Location = New System.Drawing.Point(1939, 954)
        Me.tot_6.Name = "tot_6"
        Me.tot_6.Size = New System.Drawing.Size(220, 45)
        Me.tot_6.TabIndex = 261
        Me.tot_6.Text = "-"
        Me.tot_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_5
        '
        Me.tot_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_5.Location = New System.Drawing.Point(1716, 954)
        Me.tot_5.Name = "tot_5"
        Me.tot_5.Size = New System.Drawing.Size(220, 45)
        Me.tot_5.TabIndex = 260
        Me.tot_5.Text = "-"
        Me.tot_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_4
        '
        Me.tot_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_4.Location = New System.Drawing.Point(1493, 954)
        Me.tot_4.Name = "tot_4"
        Me.tot_4.Size = New System.Drawing.Size(220, 45)
        Me.tot_4.TabIndex = 259
        Me.tot_4.Text = "-"
        Me.tot_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_3
        '
        Me.tot_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_3.Location = New System.Drawing.Point(1270, 954)
        Me.tot_3.Name = "tot_3"
        Me.tot_3.Size = New System.Drawing.Size(220, 45)
        Me.tot_3.TabIndex = 258
        Me.tot_3.Text = "-"
        Me.tot_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_2
        '
        Me.tot_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_2.Location = New System.Drawing.Point(1047, 954)
        Me.tot_2.Name = "tot_2"
        Me.tot_2.Size = New System.Drawing.Size(220, 45)
        Me.tot_2.TabIndex = 257
        Me.tot_2.Text = "-"
        Me.tot_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_1
        '
        Me.tot_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.tot_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_1.Location = New System.Drawing.Point(824, 954)
        Me.tot_1.Name = "tot_1"
        Me.tot_1.Size = New System.Drawing.Size(220, 45)
        Me.tot_1.TabIndex = 256
        Me.tot_1.Text = "-"
        Me.tot_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot_7
        '
        Me.tot_7.BackColor = System.Drawing.Color.Gainsboro
        Me.tot_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_7.Location = New System.Drawing.Point(2163, 955)
        Me.tot_7.Name = "tot_7"
        Me.tot_7.Size = New System.Drawing.Size(220, 45)
        Me.tot_7.TabIndex = 255
        Me.tot_7.Text = "-"
        Me.tot_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_LABEL
        '
        Me.contr_orario_applicato_LABEL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.contr_orario_applicato_LABEL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_LABEL.Location = New System.Drawing.Point(195, 999)
        Me.contr_orario_applicato_LABEL.Name = "contr_orario_applicato_LABEL"
        Me.contr_orario_applicato_LABEL.Size = New System.Drawing.Size(600, 45)
        Me.contr_orario_applicato_LABEL.TabIndex = 270
        Me.contr_orario_applicato_LABEL.Text = "contributo orario applicato (media)"
        Me.contr_orario_applicato_LABEL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'contr_orario_applicato_6
        '
        Me.contr_orario_applicato_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_6.Location = New System.Drawing.Point(1939, 1000)
        Me.contr_orario_applicato_6.Name = "contr_orario_applicato_6"
        Me.contr_orario_applicato_6.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_6.TabIndex = 269
        Me.contr_orario_applicato_6.Text = "-"
        Me.contr_orario_applicato_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_5
        '
        Me.contr_orario_applicato_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_5.Location = New System.Drawing.Point(1716, 1000)
        Me.contr_orario_applicato_5.Name = "contr_orario_applicato_5"
        Me.contr_orario_applicato_5.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_5.TabIndex = 268
        Me.contr_orario_applicato_5.Text = "-"
        Me.contr_orario_applicato_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_4
        '
        Me.contr_orario_applicato_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_4.Location = New System.Drawing.Point(1493, 1000)
        Me.contr_orario_applicato_4.Name = "contr_orario_applicato_4"
        Me.contr_orario_applicato_4.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_4.TabIndex = 267
        Me.contr_orario_applicato_4.Text = "-"
        Me.contr_orario_applicato_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_3
        '
        Me.contr_orario_applicato_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_3.Location = New System.Drawing.Point(1270, 1000)
        Me.contr_orario_applicato_3.Name = "contr_orario_applicato_3"
        Me.contr_orario_applicato_3.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_3.TabIndex = 266
        Me.contr_orario_applicato_3.Text = "-"
        Me.contr_orario_applicato_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_2
        '
        Me.contr_orario_applicato_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_2.Location = New System.Drawing.Point(1047, 1000)
        Me.contr_orario_applicato_2.Name = "contr_orario_applicato_2"
        Me.contr_orario_applicato_2.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_2.TabIndex = 265
        Me.contr_orario_applicato_2.Text = "-"
        Me.contr_orario_applicato_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_1
        '
        Me.contr_orario_applicato_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.contr_orario_applicato_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_1.Location = New System.Drawing.Point(824, 1000)
        Me.contr_orario_applicato_1.Name = "contr_orario_applicato_1"
        Me.contr_orario_applicato_1.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_1.TabIndex = 264
        Me.contr_orario_applicato_1.Text = "-"
        Me.contr_orario_applicato_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'contr_orario_applicato_7
        '
        Me.contr_orario_applicato_7.BackColor = System.Drawing.Color.Gainsboro
        Me.contr_orario_applicato_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_7.Location = New System.Drawing.Point(2163, 1001)
        Me.contr_orario_applicato_7.Name = "contr_orario_applicato_7"
        Me.contr_orario_applicato_7.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_7.TabIndex = 263
        Me.contr_orario_applicato_7.Text = "-"
        Me.contr_orario_applicato_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'warningmsg
        '
        Me.warningmsg.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.warningmsg.ForeColor = System.Drawing.Color.Red
        Me.warningmsg.Location = New System.Drawing.Point(823, 273)
        Me.warningmsg.Name = "warningmsg"
        Me.warningmsg.Size = New System.Drawing.Size(1802, 66)
        Me.warningmsg.TabIndex = 271
        Me.warningmsg.Text = "* ATTENZIONE!  I CONTRIBUTI REGISTRATI SONO DIFFERENTI DA QUELLI CALCOLATI: il pro" & _
            "blema potrebbe essere dovuto a fasce contributive non ancora aggiornate al  mome" & _
            "nto della registrazione"
        Me.warningmsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.warningmsg.Visible = False
        '
        'tot_registrato
        '
        Me.tot_registrato.BackColor = System.Drawing.Color.Gainsboro
        Me.tot_registrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tot_registrato.Location = New System.Drawing.Point(2389, 956)
        Me.tot_registrato.Name = "tot_registrato"
        Me.tot_registrato.Size = New System.Drawing.Size(220, 45)
        Me.tot_registrato.TabIndex = 275
        Me.tot_registrato.Text = "-"
        Me.tot_registrato.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tot_registrato.Visible = False
        '
        'CONTR_SETT_lav_tot_registrato
        '
        Me.CONTR_SETT_lav_tot_registrato.BackColor = System.Drawing.Color.Gainsboro
        Me.CONTR_SETT_lav_tot_registrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_lav_tot_registrato.Location = New System.Drawing.Point(2389, 910)
        Me.CONTR_SETT_lav_tot_registrato.Name = "CONTR_SETT_lav_tot_registrato"
        Me.CONTR_SETT_lav_tot_registrato.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_lav_tot_registrato.TabIndex = 274
        Me.CONTR_SETT_lav_tot_registrato.Text = "-"
        Me.CONTR_SETT_lav_tot_registrato.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CONTR_SETT_lav_tot_registrato.Visible = False
        '
        'CONTR_SETT_tot_registrato
        '
        Me.CONTR_SETT_tot_registrato.BackColor = System.Drawing.Color.Gainsboro
        Me.CONTR_SETT_tot_registrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CONTR_SETT_tot_registrato.Location = New System.Drawing.Point(2389, 864)
        Me.CONTR_SETT_tot_registrato.Name = "CONTR_SETT_tot_registrato"
        Me.CONTR_SETT_tot_registrato.Size = New System.Drawing.Size(220, 45)
        Me.CONTR_SETT_tot_registrato.TabIndex = 273
        Me.CONTR_SETT_tot_registrato.Text = "-"
        Me.CONTR_SETT_tot_registrato.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CONTR_SETT_tot_registrato.Visible = False
        '
        'warningmsg2
        '
        Me.warningmsg2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.warningmsg2.ForeColor = System.Drawing.Color.Red
        Me.warningmsg2.Location = New System.Drawing.Point(2402, 772)
        Me.warningmsg2.Name = "warningmsg2"
        Me.warningmsg2.Size = New System.Drawing.Size(193, 92)
        Me.warningmsg2.TabIndex = 276
        Me.warningmsg2.Text = "contributi registrati"
        Me.warningmsg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.warningmsg2.Visible = False
        '
        'contr_orario_applicato_registrato
        '
        Me.contr_orario_applicato_registrato.BackColor = System.Drawing.Color.Gainsboro
        Me.contr_orario_applicato_registrato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.contr_orario_applicato_registrato.Location = New System.Drawing.Point(2389, 1001)
        Me.contr_orario_applicato_registrato.Name = "contr_orario_applicato_registrato"
        Me.contr_orario_applicato_registrato.Size = New System.Drawing.Size(220, 45)
        Me.contr_orario_applicato_registrato.TabIndex = 277
        Me.contr_orario_applicato_registrato.Text = "-"
        Me.contr_orario_applicato_registrato.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.contr_orario_applicato_registrato.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Location = New System.Drawing.Point(2147, 1453)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(462, 87)
        Me.Button2.TabIndex = 279
        Me.Button2.Text = "ESPORTA SU EXCEL"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(2637, 1544)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.contr_orario_applicato_registrato)
        Me.Controls.Add(Me.warningmsg2)
        Me.Controls.Add(Me.tot_registrato)
        Me.Controls.Add(Me.CONTR_SETT_lav_tot_registrato)
        Me.Controls.Add(Me.CONTR_SETT_tot_registrato)
        Me.Controls.Add(Me.warningmsg)
        Me.Controls.Add(Me.contr_orario_applicato_LABEL)
        Me.Controls.Add(Me.contr_orario_applicato_6)
        Me.Controls.Add(Me.contr_orario_applicato_5)
        Me.Controls.Add(Me.contr_orario_applicato_4)
        Me.Controls.Add(Me.contr_orario_applicato_3)
        Me.Controls.Add(Me.contr_orario_applicato_2)
        Me.Controls.Add(Me.contr_orario_applicato_1)
        Me.Controls.Add(Me.contr_orario_applicato_7)
        Me.Controls.Add(Me.TOT_LABEL)
        Me.Controls.Add(Me.tot_6)
        Me.Controls.Add(Me.tot_5)
        Me.Controls.Add(Me.tot_4)
        Me.Controls.Add(Me.tot_3)
        Me.Controls.Add(Me.tot_2)
        Me.Controls.Add(Me.tot_1)
        Me.Controls.Add(Me.tot_7)
        Me.Controls.Add(Me.contr_retr_eff_oraria)
        Me.Controls.Add(Me.T5A)
        Me.Controls.Add(Me.retr_eff_oraria)
        Me.Controls.Add(Me.T4A)
        Me.Controls.Add(Me.T3B)
        Me.Controls.Add(Me.T2B)
        Me.Controls.Add(Me.T1B)
        Me.Controls.Add(Me.T3A)
        Me.Controls.Add(Me.T2A)
        Me.Controls.Add(Me.T1A)
        Me.Controls.Add(Me.TITOLO)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.infortunio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.malattia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GG_malattia_ANNO)
        Me.Controls.Add(Me.cassa_tot)
        Me.Controls.Add(Me.CONTR_SETT_lav_tot)
        Me.Controls.Add(Me.CONTR_SETT_tot)
        Me.Controls.Add(Me.ore_lav_sett_tot)
        Me.Controls.Add(Me.LabelC7)
        Me.Controls.Add(Me.trim_lav_5)
        Me.Controls.Add(Me.trim_lav_4)
        Me.Controls.Add(Me.trim_lav_3)
        Me.Controls.Add(Me.trim_lav_2)
        Me.Controls.Add(Me.trim_lav_1)
        Me.Controls.Add(Me.trim_lav_0)
        Me.Controls.Add(Me.trim_5)
        Me.Controls.Add(Me.trim_4)
        Me.Controls.Add(Me.trim_3)
        Me.Controls.Add(Me.trim_2)
        Me.Controls.Add(Me.trim_1)
        Me.Controls.Add(Me.trim_0)
        Me.Controls.Add(Me.LabelB6)
        Me.Controls.Add(Me.LabelB5)
        Me.Controls.Add(Me.LabelB4)
        Me.Controls.Add(Me.LabelB3)
        Me.Controls.Add(Me.LabelB2)
        Me.Controls.Add(Me.LabelB1)
        Me.Controls.Add(Me.trim_lav_LABEL)
        Me.Controls.Add(Me.TRIM_LABEL)
        Me.Controls.Add(Me.LabelB)
        Me.Controls.Add(Me.trim_contr_lav_5)
        Me.Controls.Add(Me.trim_contr_lav_4)
        Me.Controls.Add(Me.trim_contr_lav_3)
        Me.Controls.Add(Me.trim_contr_lav_2)
        Me.Controls.Add(Me.trim_contr_lav_1)
        Me.Controls.Add(Me.trim_contr_5)
        Me.Controls.Add(Me.trim_contr_4)
        Me.Controls.Add(Me.trim_contr_3)
        Me.Controls.Add(Me.trim_contr_2)
        Me.Controls.Add(Me.trim_contr_1)
        Me.Controls.Add(Me.LabelA5)
        Me.Controls.Add(Me.LabelA4)
        Me.Controls.Add(Me.LabelA3)
        Me.Controls.Add(Me.LabelA2)
        Me.Controls.Add(Me.LabelA1)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.conguaglio_lav)
        Me.Controls.Add(Me.diff_lav)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.conguaglio_dat)
        Me.Controls.Add(Me.diff_dat)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.ore_eff_u_sett)
        Me.Controls.Add(Me.ore_effetive_ultima_settimana)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.ore_lav_sett_LABEL)
        Me.Controls.Add(Me.CASSA_LABEL)
        Me.Controls.Add(Me.cassa_6)
        Me.Controls.Add(Me.cassa_5)
        Me.Controls.Add(Me.cassa_4)
        Me.Controls.Add(Me.cassa_3)
        Me.Controls.Add(Me.cassa_2)
        Me.Controls.Add(Me.cassa_1)
        Me.Controls.Add(Me.CONTR_SETT_LAV_LABEL)
        Me.Controls.Add(Me.CONTR_SETT_LABEL)
        Me.Controls.Add(Me.trim_contr_lav_LABEL)
        Me.Controls.Add(Me.trim_contr_LABEL)
        Me.Controls.Add(Me.CONTR_SETT_LAV_6)
        Me.Controls.Add(Me.CONTR_SETT_LAV_5)
        Me.Controls.Add(Me.CONTR_SETT_LAV_4)
        Me.Controls.Add(Me.CONTR_SETT_LAV_3)
        Me.Controls.Add(Me.CONTR_SETT_LAV_2)
        Me.Controls.Add(Me.CONTR_SETT_LAV_1)
        Me.Controls.Add(Me.CONTR_SETT_6)
        Me.Controls.Add(Me.CONTR_SETT_5)
        Me.Controls.Add(Me.CONTR_SETT_4)
        Me.Controls.Add(Me.CONTR_SETT_3)
        Me.Controls.Add(Me.CONTR_SETT_2)
        Me.Controls.Add(Me.CONTR_SETT_1)
        Me.Controls.Add(Me.ore_lav_sett_6)
        Me.Controls.Add(Me.ore_lav_sett_5)
        Me.Controls.Add(Me.ore_lav_sett_4)
        Me.Controls.Add(Me.ore_lav_sett_3)
        Me.Controls.Add(Me.ore_lav_sett_2)
        Me.Controls.Add(Me.ore_lav_sett_1)
        Me.Controls.Add(Me.LabelC6)
        Me.Controls.Add(Me.LabelC5)
        Me.Controls.Add(Me.LabelC4)
        Me.Controls.Add(Me.LabelC3)
        Me.Controls.Add(Me.LabelC2)
        Me.Controls.Add(Me.LabelC1)
        Me.Controls.Add(Me.LabelC)
        Me.Controls.Add(Me.LabelA)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "info CONTRIBUTI"
        Me.ResumeLayout(False)

    End Sub
End Class
