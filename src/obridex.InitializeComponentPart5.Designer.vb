Partial Class obridex
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'COLAZIONE
        '
        Me.COLAZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COLAZIONE.Location = New System.Drawing.Point(222, 89)
        Me.COLAZIONE.Margin = New System.Windows.Forms.Padding(2)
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
        Me.cassa_colf.Enabled = False
        Me.cassa_colf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cassa_colf.Location = New System.Drawing.Point(238, 60)
        Me.cassa_colf.Margin = New System.Windows.Forms.Padding(2)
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
        Me.assegni.Checked = True
        Me.assegni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.assegni.Enabled = False
        Me.assegni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assegni.Location = New System.Drawing.Point(201, 30)
        Me.assegni.Margin = New System.Windows.Forms.Padding(2)
        Me.assegni.Name = "assegni"
        Me.assegni.Size = New System.Drawing.Size(154, 21)
        Me.assegni.TabIndex = 76
        Me.assegni.Text = "escludi contr. CUAF"
        Me.assegni.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.Enabled = False
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(12, 89)
        Me.Label127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(96, 16)
        Me.Label127.TabIndex = 74
        Me.Label127.Text = "alloggio"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ALLOGGIO
        '
        Me.ALLOGGIO.Enabled = False
        Me.ALLOGGIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALLOGGIO.Location = New System.Drawing.Point(110, 89)
        Me.ALLOGGIO.Margin = New System.Windows.Forms.Padding(2)
        Me.ALLOGGIO.Name = "ALLOGGIO"
        Me.ALLOGGIO.Size = New System.Drawing.Size(82, 23)
        Me.ALLOGGIO.TabIndex = 73
        '
        'Label128
        '
        Me.Label128.Enabled = False
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(12, 59)
        Me.Label128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(96, 16)
        Me.Label128.TabIndex = 72
        Me.Label128.Text = "cena"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CENA
        '
        Me.CENA.Enabled = False
        Me.CENA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CENA.Location = New System.Drawing.Point(110, 59)
        Me.CENA.Margin = New System.Windows.Forms.Padding(2)
        Me.CENA.Name = "CENA"
        Me.CENA.Size = New System.Drawing.Size(82, 23)
        Me.CENA.TabIndex = 71
        '
        'Label129
        '
        Me.Label129.Enabled = False
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(12, 29)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(96, 16)
        Me.Label129.TabIndex = 70
        Me.Label129.Text = "pranzo"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pranzo
        '
        Me.pranzo.Enabled = False
        Me.pranzo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pranzo.Location = New System.Drawing.Point(110, 29)
        Me.pranzo.Margin = New System.Windows.Forms.Padding(2)
        Me.pranzo.Name = "pranzo"
        Me.pranzo.Size = New System.Drawing.Size(82, 23)
        Me.pranzo.TabIndex = 69
        '
        'lavoro_tempo_determinato
        '
        Me.lavoro_tempo_determinato.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lavoro_tempo_determinato.AutoSize = True
        Me.lavoro_tempo_determinato.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lavoro_tempo_determinato.Checked = True
        Me.lavoro_tempo_determinato.CheckState = System.Windows.Forms.CheckState.Checked
        Me.lavoro_tempo_determinato.Enabled = False
        Me.lavoro_tempo_determinato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lavoro_tempo_determinato.Location = New System.Drawing.Point(57, 248)
        Me.lavoro_tempo_determinato.Margin = New System.Windows.Forms.Padding(2)
        Me.lavoro_tempo_determinato.Name = "lavoro_tempo_determinato"
        Me.lavoro_tempo_determinato.Size = New System.Drawing.Size(318, 21)
        Me.lavoro_tempo_determinato.TabIndex = 75
        Me.lavoro_tempo_determinato.Text = "lavoro a tempo determinato (CONTR. + 1,4%)"
        Me.lavoro_tempo_determinato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lavoro_tempo_determinato.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Enabled = False
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(30, 208)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(118, 16)
        Me.Label117.TabIndex = 74
        Me.Label117.Text = "livello"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'livello
        '
        Me.livello.Enabled = False
        Me.livello.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.livello.FormattingEnabled = True
        Me.livello.Location = New System.Drawing.Point(157, 208)
        Me.livello.Margin = New System.Windows.Forms.Padding(2)
        Me.livello.Name = "livello"
        Me.livello.Size = New System.Drawing.Size(220, 25)
        Me.livello.TabIndex = 73
        '
        'Label118
        '
        Me.Label118.Enabled = False
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(30, 178)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(118, 16)
        Me.Label118.TabIndex = 72
        Me.Label118.Text = "contratto"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'contratto
        '
        Me.contratto.Enabled = False
        Me.contratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contratto.FormattingEnabled = True
        Me.contratto.Location = New System.Drawing.Point(157, 178)
        Me.contratto.Margin = New System.Windows.Forms.Padding(2)
        Me.contratto.Name = "contratto"
        Me.contratto.Size = New System.Drawing.Size(220, 25)
        Me.contratto.TabIndex = 71
        '
        'Label116
        '
        Me.Label116.Enabled = False
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(25, 150)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(122, 16)
        Me.Label116.TabIndex = 70
        Me.Label116.Text = "giorni di preavviso"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'giorni_preavviso
        '
        Me.giorni_preavviso.Enabled = False
        Me.giorni_preavviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.giorni_preavviso.Location = New System.Drawing.Point(157, 148)
        Me.giorni_preavviso.Margin = New System.Windows.Forms.Padding(2)
        Me.giorni_preavviso.Name = "giorni_preavviso"
        Me.giorni_preavviso.Size = New System.Drawing.Size(88, 23)
        Me.giorni_preavviso.TabIndex = 69
        '
        'patrono_LAVORATORE
        '
        Me.patrono_LAVORATORE.Enabled = False
        Me.patrono_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrono_LAVORATORE.Location = New System.Drawing.Point(157, 118)
        Me.patrono_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label115.Location = New System.Drawing.Point(30, 118)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(118, 16)
        Me.Label115.TabIndex = 49
        Me.Label115.Text = "festività patrono"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'licenziatoil
        '
        Me.licenziatoil.Enabled = False
        Me.licenziatoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.licenziatoil.Location = New System.Drawing.Point(157, 88)
        Me.licenziatoil.Margin = New System.Windows.Forms.Padding(2)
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
        Me.Label114.Location = New System.Drawing.Point(30, 88)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(118, 16)
        Me.Label114.TabIndex = 47
        Me.Label114.Text = "termine rapporto"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'assuntoil
        '
        Me.assuntoil.Enabled = False
        Me.assuntoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assuntoil.Location = New System.Drawing.Point(157, 56)
        Me.assuntoil.Margin = New System.Windows.Forms.Padding(2)
        Me.assuntoil.Mask = "00/00/0000"
        Me.assuntoil.Name = "assuntoil"
        Me.assuntoil.Size = New System.Drawing.Size(88, 23)
        Me.assuntoil.TabIndex = 46
        Me.assuntoil.ValidatingType = GetType(Date)
        '
        'Label113
        '
        Me.Label113.Enabled = False
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(30, 56)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(118, 16)
        Me.Label113.TabIndex = 45
        Me.Label113.Text = "inizio rapporto"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.arrotonda_netto_a)
        Me.GroupBox6.Controls.Add(Me.Label159)
        Me.GroupBox6.Controls.Add(Me.label_art_34_3)
        Me.GroupBox6.Controls.Add(Me.indennita_art34_3)
        Me.GroupBox6.Controls.Add(Me.Label104)
        Me.GroupBox6.Controls.Add(Me.Label105)
        Me.GroupBox6.Controls.Add(Me.indennità_art34)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.indennita_art34_7)
        Me.GroupBox6.Controls.Add(Me.indennita_art34_4)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.Label108)
        Me.GroupBox6.Controls.Add(Me.super_minimo_NON_assorbibile)
        Me.GroupBox6.Controls.Add(Me.tot_ore)
        Me.GroupBox6.Controls.Add(Me.Label154)
        Me.GroupBox6.Controls.Add(Me.varie)
        Me.GroupBox6.Controls.Add(Me.Label155)
        Me.GroupBox6.Controls.Add(Me.indennita)
        Me.GroupBox6.Controls.Add(Me.premio)
        Me.GroupBox6.Controls.Add(Me.Label156)
        Me.GroupBox6.Controls.Add(Me.super_minimo)
        Me.GroupBox6.Controls.Add(Me.Label157)
        Me.GroupBox6.Controls.Add(Me.paga_base)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_7)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_6)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_5)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_4)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_3)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_2)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_1)
        Me.GroupBox6.Controls.Add(Me.Label109)
        Me.GroupBox6.Controls.Add(Me.Label103)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.retribuzione_oraria_effettiva)
        Me.GroupBox6.Controls.Add(Me.Label_RETR_ORARIA)
        Me.GroupBox6.Controls.Add(Me.LABEL_RETR_MESE)
        Me.GroupBox6.Controls.Add(Me.Label111)
        Me.GroupBox6.Controls.Add(Me.retribuzione_lorda)
        Me.GroupBox6.Controls.Add(Me.Label110)
        Me.GroupBox6.Controls.Add(Me.retribuzione_oraria)
        Me.GroupBox6.Location = New System.Drawing.Point(392, 25)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(322, 466)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ORARIO DI LAVORO E RETRIBUZIONE"
        '
        'arrotonda_netto_a
        '
        Me.arrotonda_netto_a.Enabled = False
        Me.arrotonda_netto_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arrotonda_netto_a.Location = New System.Drawing.Point(232, 426)
        Me.arrotonda_netto_a.Margin = New System.Windows.Forms.Padding(2)
        Me.arrotonda_netto_a.Name = "arrotonda_netto_a"
        Me.arrotonda_netto_a.Size = New System.Drawing.Size(82, 23)
        Me.arrotonda_netto_a.TabIndex = 150
        '
        'Label159
        '
        Me.Label159.Enabled = False
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(8, 429)
        Me.Label159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(222, 16)
        Me.Label159.TabIndex = 149
        Me.Label159.Text = "arrotonda retribuzione netta a:"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'label_art_34_3
        '
        Me.label_art_34_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label_art_34_3.Enabled = False
        Me.label_art_34_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_art_34_3.Location = New System.Drawing.Point(83, 258)
        Me.label_art_34_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label_art_34_3.Name = "label_art_34_3"
        Me.label_art_34_3.Size = New System.Drawing.Size(196, 19)
        Me.label_art_34_3.TabIndex = 148
        Me.label_art_34_3.Text = "applica art.34, 3° co."
        Me.label_art_34_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita_art34_3
        '
        Me.indennita_art34_3.Enabled = False
        Me.indennita_art34_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.1!)
        Me.indennita_art34_3.FormattingEnabled = True
        Me.indennita_art34_3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.indennita_art34_3.Location = New System.Drawing.Point(283, 254)
        Me.indennita_art34_3.Margin = New System.Windows.Forms.Padding(2)
        Me.indennita_art34_3.Name = "indennita_art34_3"
        Me.indennita_art34_3.Size = New System.Drawing.Size(37, 23)
        Me.indennita_art34_3.TabIndex = 147
        Me.indennita_art34_3.Text = "0"
        '
        'Label104
        '
        Me.Label104.Enabled = False
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(222, 182)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(96, 16)
        Me.Label104.TabIndex = 146
        Me.Label104.Text = "Indennità"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label105
        '
        Me.Label105.Enabled = False
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(132, 224)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(104, 21)
        Me.Label105.TabIndex = 145
        Me.Label105.Text = "ART.34"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennità_art34
        '
        Me.indennità_art34.Enabled = False
        Me.indennità_art34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennità_art34.Location = New System.Drawing.Point(238, 224)
        Me.indennità_art34.Margin = New System.Windows.Forms.Padding(2)
        Me.indennità_art34.Name = "indennità_art34"
        Me.indennità_art34.Size = New System.Drawing.Size(82, 23)
        Me.indennità_art34.TabIndex = 144
        '
        'Label106
        '
        Me.Label106.Enabled = False
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(224, 108)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(96, 16)
        Me.Label106.TabIndex = 143
        Me.Label106.Text = "Superminimo"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita_art34_7
        '
        Me.indennita_art34_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.indennita_art34_7.AutoSize = True
        Me.indennita_art34_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.indennita_art34_7.Enabled = False
        Me.indennita_art34_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennita_art34_7.Location = New System.Drawing.Point(137, 301)
        Me.indennita_art34_7.Margin = New System.Windows.Forms.Padding(2)
        Me.indennita_art34_7.Name = "indennita_art34_7"
        Me.indennita_art34_7.Size = New System.Drawing.Size(161, 21)
        Me.indennita_art34_7.TabIndex = 142
        Me.indennita_art34_7.Text = "applica art.34, 7° co."
        Me.indennita_art34_7.UseVisualStyleBackColor = True
        '
        'indennita_art34_4
        '
        Me.indennita_art34_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.indennita_art34_4.AutoSize = True
        Me.indennita_art34_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.indennita_art34_4.Enabled = False
        Me.indennita_art34_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennita_art34_4.Location = New System.Drawing.Point(137, 280)
        Me.indennita_art34_4.Margin = New System.Windows.Forms.Padding(2)
        Me.indennita_art34_4.Name = "indennita_art34_4"
        Me.indennita_art34_4.Size = New System.Drawing.Size(161, 21)
        Me.indennita_art34_4.TabIndex = 141
        Me.indennita_art34_4.Text = "applica art.34, 4° co."
        Me.indennita_art34_4.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.Enabled = False
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(141, 52)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(96, 16)
        Me.Label107.TabIndex = 135
        Me.Label107.Text = "premio"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label108
        '
        Me.Label108.Enabled = False
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(129, 155)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(108, 19)
        Me.Label108.TabIndex = 140
        Me.Label108.Text = "assorbibile"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'super_minimo_NON_assorbibile
        '
        Me.super_minimo_NON_assorbibile.Enabled = False
        Me.super_minimo_NON_assorbibile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.super_minimo_NON_assorbibile.Location = New System.Drawing.Point(240, 129)
        Me.super_minimo_NON_assorbibile.Margin = New System.Windows.Forms.Padding(2)
        Me.super_minimo_NON_assorbibile.Name = "super_minimo_NON_assorbibile"
        Me.super_minimo_NON_assorbibile.Size = New System.Drawing.Size(82, 23)
        Me.super_minimo_NON_assorbibile.TabIndex = 134
        '
        'tot_ore
        '
        Me.tot_ore.Enabled = False
        Me.tot_ore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_ore.Location = New System.Drawing.Point(64, 229)
        Me.tot_ore.Margin = New System.Windows.Forms.Padding(2)
        Me.tot_ore.Name = "tot_ore"
        Me.tot_ore.Size = New System.Drawing.Size(67, 23)
        Me.tot_ore.TabIndex = 139
        '
        'Label154
        '
        Me.Label154.Enabled = False
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(141, 82)
        Me.Label154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(96, 16)
        Me.Label154.TabIndex = 138
        Me.Label154.Text = "varie"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'varie
        '
        Me.varie.Enabled = False
        Me.varie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.varie.Location = New System.Drawing.Point(240, 82)
        Me.varie.Margin = New System.Windows.Forms.Padding(2)
        Me.varie.Name = "varie"
        Me.varie.Size = New System.Drawing.Size(82, 23)
        Me.varie.TabIndex = 131
        '
        'Label155
        '
        Me.Label155.Enabled = False
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(140, 200)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(96, 19)
        Me.Label155.TabIndex = 137
        Me.Label155.Text = "vitto e all."
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita
        '
        Me.indennita.Enabled = False
        Me.indennita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennita.Location = New System.Drawing.Point(238, 200)
        Me.indennita.Margin = New System.Windows.Forms.Padding(2)
        Me.indennita.Name = "indennita"
        Me.indennita.Size = New System.Drawing.Size(82, 23)
        Me.indennita.TabIndex = 136
        '
        'premio
        '
        Me.premio.Enabled = False
        Me.premio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.premio.Location = New System.Drawing.Point(240, 52)
        Me.premio.Margin = New System.Windows.Forms.Padding(2)
        Me.premio.Name = "premio"
        Me.premio.Size = New System.Drawing.Size(82, 23)
        Me.premio.TabIndex = 129
        '
        'Label156
        '
        Me.Label156.Enabled = False
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(145, 130)
        Me.Label156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(92, 39)
        Me.Label156.TabIndex = 132
        Me.Label156.Text = "NO assorb."
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'super_minimo
        '
        Me.super_minimo.Enabled = False
        Me.super_minimo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.super_minimo.Location = New System.Drawing.Point(240, 154)
        Me.super_minimo.Margin = New System.Windows.Forms.Padding(2)
        Me.super_minimo.Name = "super_minimo"
        Me.super_minimo.Size = New System.Drawing.Size(82, 23)
        Me.super_minimo.TabIndex = 133
        '
        'Label157
        '
        Me.Label157.Enabled = False
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(140, 22)
        Me.Label157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(96, 16)
        Me.Label157.TabIndex = 130
        Me.Label157.Text = "paga base"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'paga_base
        '
        Me.paga_base.Enabled = False
        Me.paga_base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paga_base.Location = New System.Drawing.Point(238, 22)
        Me.paga_base.Margin = New System.Windows.Forms.Padding(2)
        Me.paga_base.Name = "paga_base"
        Me.paga_base.Size = New System.Drawing.Size(82, 23)
        Me.paga_base.TabIndex = 128
        '
        'giorno_settimana_7
        '
        Me.giorno_settimana_7.Enabled = False
        Me.giorno_settimana_7.FormattingEnabled = True
        Me.giorno_settimana_7.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_7.Location = New System.Drawing.Point(64, 200)
        Me.giorno_settimana_7.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_7.Name = "giorno_settimana_7"
        Me.giorno_settimana_7.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_7.TabIndex = 127
        '
        'giorno_settimana_6
        '
        Me.giorno_settimana_6.Enabled = False
        Me.giorno_settimana_6.FormattingEnabled = True
        Me.giorno_settimana_6.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_6.Location = New System.Drawing.Point(64, 170)
        Me.giorno_settimana_6.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_6.Name = "giorno_settimana_6"
        Me.giorno_settimana_6.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_6.TabIndex = 126
        '
        'giorno_settimana_5
        '
        Me.giorno_settimana_5.Enabled = False
        Me.giorno_settimana_5.FormattingEnabled = True
        Me.giorno_settimana_5.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_5.Location = New System.Drawing.Point(64, 140)
        Me.giorno_settimana_5.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_5.Name = "giorno_settimana_5"
        Me.giorno_settimana_5.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_5.TabIndex = 125
        '
        'giorno_settimana_4
        '
        Me.giorno_settimana_4.Enabled = False
        Me.giorno_settimana_4.FormattingEnabled = True
        Me.giorno_settimana_4.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_4.Location = New System.Drawing.Point(64, 110)
        Me.giorno_settimana_4.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_4.Name = "giorno_settimana_4"
        Me.giorno_settimana_4.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_4.TabIndex = 124
        '
        'giorno_settimana_3
        '
        Me.giorno_settimana_3.Enabled = False
        Me.giorno_settimana_3.FormattingEnabled = True
        Me.giorno_settimana_3.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_3.Location = New System.Drawing.Point(64, 80)
        Me.giorno_settimana_3.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_3.Name = "giorno_settimana_3"
        Me.giorno_settimana_3.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_3.TabIndex = 123
        '
        'giorno_settimana_2
        '
        Me.giorno_settimana_2.Enabled = False
        Me.giorno_settimana_2.FormattingEnabled = True
        Me.giorno_settimana_2.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_2.Location = New System.Drawing.Point(64, 50)
        Me.giorno_settimana_2.Margin = New System.Windows.Forms.Padding(2)
        Me.giorno_settimana_2.Name = "giorno_settimana_2"
        Me.giorno_settimana_2.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_2.TabIndex = 122
        '
        'giorno_settimana_1
        '
        Me.giorno_settimana_1.Enabled = False
        Me.giorno_settimana_1.FormattingEnabled = True
        Me.giorno_settimana_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
