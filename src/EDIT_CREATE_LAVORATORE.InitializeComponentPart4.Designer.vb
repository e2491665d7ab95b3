Partial Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EDIT_CREATE_LAVORATORE))
        'assuntoil
        '
        Me.assuntoil.Location = New System.Drawing.Point(156, 37)
        Me.assuntoil.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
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
        Me.Label113.Location = New System.Drawing.Point(30, 37)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(118, 17)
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
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.indennità_art34)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.indennita_art34_7)
        Me.GroupBox6.Controls.Add(Me.indennita_art34_4)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.super_minimo_NON_assorbibile)
        Me.GroupBox6.Controls.Add(Me.Label_RETR_ORARIA)
        Me.GroupBox6.Controls.Add(Me.LABEL_RETR_MESE)
        Me.GroupBox6.Controls.Add(Me.Label111)
        Me.GroupBox6.Controls.Add(Me.retribuzione_lorda)
        Me.GroupBox6.Controls.Add(Me.Label110)
        Me.GroupBox6.Controls.Add(Me.retribuzione_oraria)
        Me.GroupBox6.Controls.Add(Me.Label109)
        Me.GroupBox6.Controls.Add(Me.tot_ore)
        Me.GroupBox6.Controls.Add(Me.Label108)
        Me.GroupBox6.Controls.Add(Me.varie)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.indennita)
        Me.GroupBox6.Controls.Add(Me.premio)
        Me.GroupBox6.Controls.Add(Me.Label105)
        Me.GroupBox6.Controls.Add(Me.super_minimo)
        Me.GroupBox6.Controls.Add(Me.Label104)
        Me.GroupBox6.Controls.Add(Me.paga_base)
        Me.GroupBox6.Controls.Add(Me.Label103)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_7)
        Me.GroupBox6.Controls.Add(Me.Label102)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_6)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_5)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_4)
        Me.GroupBox6.Controls.Add(Me.Label99)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_3)
        Me.GroupBox6.Controls.Add(Me.Label98)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_2)
        Me.GroupBox6.Controls.Add(Me.Label97)
        Me.GroupBox6.Controls.Add(Me.giorno_settimana_1)
        Me.GroupBox6.Location = New System.Drawing.Point(392, 26)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(322, 463)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ORARIO DI LAVORO E RETRIBUZIONE"
        '
        'arrotonda_netto_a
        '
        Me.arrotonda_netto_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arrotonda_netto_a.Location = New System.Drawing.Point(232, 433)
        Me.arrotonda_netto_a.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.arrotonda_netto_a.Name = "arrotonda_netto_a"
        Me.arrotonda_netto_a.Size = New System.Drawing.Size(82, 23)
        Me.arrotonda_netto_a.TabIndex = 152
        '
        'Label159
        '
        Me.Label159.Enabled = False
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(12, 436)
        Me.Label159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(222, 17)
        Me.Label159.TabIndex = 151
        Me.Label159.Text = "arrotonda retribuzione netta a:"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'label_art_34_3
        '
        Me.label_art_34_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label_art_34_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_art_34_3.Location = New System.Drawing.Point(76, 281)
        Me.label_art_34_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label_art_34_3.Name = "label_art_34_3"
        Me.label_art_34_3.Size = New System.Drawing.Size(196, 20)
        Me.label_art_34_3.TabIndex = 87
        Me.label_art_34_3.Text = "applica art.34, 3° co."
        Me.label_art_34_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita_art34_3
        '
        Me.indennita_art34_3.FormattingEnabled = True
        Me.indennita_art34_3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.indennita_art34_3.Location = New System.Drawing.Point(275, 276)
        Me.indennita_art34_3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indennita_art34_3.Name = "indennita_art34_3"
        Me.indennita_art34_3.Size = New System.Drawing.Size(37, 24)
        Me.indennita_art34_3.TabIndex = 86
        Me.indennita_art34_3.Text = "0"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(214, 201)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 17)
        Me.Label10.TabIndex = 85
        Me.Label10.Text = "Indennità"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(124, 245)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 22)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "ART.34"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennità_art34
        '
        Me.indennità_art34.Enabled = False
        Me.indennità_art34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennità_art34.Location = New System.Drawing.Point(230, 245)
        Me.indennità_art34.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indennità_art34.Name = "indennità_art34"
        Me.indennità_art34.Size = New System.Drawing.Size(82, 23)
        Me.indennità_art34.TabIndex = 83
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(216, 125)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 17)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Superminimo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita_art34_7
        '
        Me.indennita_art34_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.indennita_art34_7.AutoSize = True
        Me.indennita_art34_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.indennita_art34_7.Enabled = False
        Me.indennita_art34_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennita_art34_7.Location = New System.Drawing.Point(129, 324)
        Me.indennita_art34_7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indennita_art34_7.Name = "indennita_art34_7"
        Me.indennita_art34_7.Size = New System.Drawing.Size(161, 21)
        Me.indennita_art34_7.TabIndex = 81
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
        Me.indennita_art34_4.Location = New System.Drawing.Point(129, 302)
        Me.indennita_art34_4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indennita_art34_4.Name = "indennita_art34_4"
        Me.indennita_art34_4.Size = New System.Drawing.Size(161, 21)
        Me.indennita_art34_4.TabIndex = 80
        Me.indennita_art34_4.Text = "applica art.34, 4° co."
        Me.indennita_art34_4.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(133, 67)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(96, 17)
        Me.Label106.TabIndex = 64
        Me.Label106.Text = "premio"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(121, 173)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 20)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "assorbibile"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'super_minimo_NON_assorbibile
        '
        Me.super_minimo_NON_assorbibile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.super_minimo_NON_assorbibile.Location = New System.Drawing.Point(232, 147)
        Me.super_minimo_NON_assorbibile.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.super_minimo_NON_assorbibile.Name = "super_minimo_NON_assorbibile"
        Me.super_minimo_NON_assorbibile.Size = New System.Drawing.Size(82, 23)
        Me.super_minimo_NON_assorbibile.TabIndex = 63
        '
        'Label_RETR_ORARIA
        '
        Me.Label_RETR_ORARIA.Enabled = False
        Me.Label_RETR_ORARIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RETR_ORARIA.Location = New System.Drawing.Point(117, 375)
        Me.Label_RETR_ORARIA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_RETR_ORARIA.Name = "Label_RETR_ORARIA"
        Me.Label_RETR_ORARIA.Size = New System.Drawing.Size(193, 17)
        Me.Label_RETR_ORARIA.TabIndex = 76
        Me.Label_RETR_ORARIA.Text = "MIN:"
        Me.Label_RETR_ORARIA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_RETR_MESE
        '
        Me.LABEL_RETR_MESE.Enabled = False
        Me.LABEL_RETR_MESE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_RETR_MESE.Location = New System.Drawing.Point(118, 412)
        Me.LABEL_RETR_MESE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LABEL_RETR_MESE.Name = "LABEL_RETR_MESE"
        Me.LABEL_RETR_MESE.Size = New System.Drawing.Size(193, 17)
        Me.LABEL_RETR_MESE.TabIndex = 75
        Me.LABEL_RETR_MESE.Text = "MIN:"
        Me.LABEL_RETR_MESE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label111
        '
        Me.Label111.Enabled = False
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(34, 392)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(193, 17)
        Me.Label111.TabIndex = 74
        Me.Label111.Text = "retribuzione totale mensile"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'retribuzione_lorda
        '
        Me.retribuzione_lorda.Enabled = False
        Me.retribuzione_lorda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retribuzione_lorda.Location = New System.Drawing.Point(230, 392)
        Me.retribuzione_lorda.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.retribuzione_lorda.Name = "retribuzione_lorda"
        Me.retribuzione_lorda.Size = New System.Drawing.Size(82, 23)
        Me.retribuzione_lorda.TabIndex = 73
        '
        'Label110
        '
        Me.Label110.Enabled = False
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(56, 351)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(172, 17)
        Me.Label110.TabIndex = 72
        Me.Label110.Text = "retribuzione totale oraria"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'retribuzione_oraria
        '
        Me.retribuzione_oraria.Enabled = False
        Me.retribuzione_oraria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retribuzione_oraria.Location = New System.Drawing.Point(230, 351)
        Me.retribuzione_oraria.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.retribuzione_oraria.Name = "retribuzione_oraria"
        Me.retribuzione_oraria.Size = New System.Drawing.Size(82, 23)
        Me.retribuzione_oraria.TabIndex = 71
        '
        'Label109
        '
        Me.Label109.Enabled = False
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(14, 250)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 17)
        Me.Label109.TabIndex = 70
        Me.Label109.Text = "TOT"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tot_ore
        '
        Me.tot_ore.Enabled = False
        Me.tot_ore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_ore.Location = New System.Drawing.Point(56, 250)
        Me.tot_ore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tot_ore.Name = "tot_ore"
        Me.tot_ore.Size = New System.Drawing.Size(67, 23)
        Me.tot_ore.TabIndex = 69
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(133, 98)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(96, 17)
        Me.Label108.TabIndex = 68
        Me.Label108.Text = "varie"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'varie
        '
        Me.varie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.varie.Location = New System.Drawing.Point(232, 98)
        Me.varie.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.varie.Name = "varie"
        Me.varie.Size = New System.Drawing.Size(82, 23)
        Me.varie.TabIndex = 61
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(132, 219)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(96, 20)
        Me.Label107.TabIndex = 66
        Me.Label107.Text = "vitto e all."
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'indennita
        '
        Me.indennita.Enabled = False
        Me.indennita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indennita.Location = New System.Drawing.Point(230, 219)
        Me.indennita.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.indennita.Name = "indennita"
        Me.indennita.Size = New System.Drawing.Size(82, 23)
        Me.indennita.TabIndex = 65
        '
        'premio
        '
        Me.premio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.premio.Location = New System.Drawing.Point(232, 67)
        Me.premio.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.premio.Name = "premio"
        Me.premio.Size = New System.Drawing.Size(82, 23)
        Me.premio.TabIndex = 60
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(137, 148)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(92, 40)
        Me.Label105.TabIndex = 62
        Me.Label105.Text = "NO assorb."
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'super_minimo
        '
        Me.super_minimo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.super_minimo.Location = New System.Drawing.Point(232, 172)
        Me.super_minimo.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.super_minimo.Name = "super_minimo"
        Me.super_minimo.Size = New System.Drawing.Size(82, 23)
        Me.super_minimo.TabIndex = 62
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(132, 36)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(96, 17)
        Me.Label104.TabIndex = 60
        Me.Label104.Text = "paga base"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'paga_base
        '
        Me.paga_base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paga_base.Location = New System.Drawing.Point(230, 36)
        Me.paga_base.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.paga_base.Name = "paga_base"
        Me.paga_base.Size = New System.Drawing.Size(82, 23)
        Me.paga_base.TabIndex = 59
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(12, 220)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 17)
        Me.Label103.TabIndex = 13
        Me.Label103.Text = "DOM"
        '
        'giorno_settimana_7
        '
        Me.giorno_settimana_7.FormattingEnabled = True
        Me.giorno_settimana_7.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_7.Location = New System.Drawing.Point(56, 220)
        Me.giorno_settimana_7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_7.Name = "giorno_settimana_7"
        Me.giorno_settimana_7.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_7.TabIndex = 12
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(16, 189)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(35, 17)
        Me.Label102.TabIndex = 11
        Me.Label102.Text = "SAB"
        '
        'giorno_settimana_6
        '
        Me.giorno_settimana_6.FormattingEnabled = True
        Me.giorno_settimana_6.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_6.Location = New System.Drawing.Point(56, 189)
        Me.giorno_settimana_6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_6.Name = "giorno_settimana_6"
        Me.giorno_settimana_6.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_6.TabIndex = 10
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(16, 158)
        Me.Label101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(36, 17)
        Me.Label101.TabIndex = 9
        Me.Label101.Text = "VEN"
        '
        'giorno_settimana_5
        '
        Me.giorno_settimana_5.FormattingEnabled = True
        Me.giorno_settimana_5.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_5.Location = New System.Drawing.Point(56, 158)
        Me.giorno_settimana_5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_5.Name = "giorno_settimana_5"
        Me.giorno_settimana_5.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_5.TabIndex = 8
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(20, 127)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(33, 17)
        Me.Label100.TabIndex = 7
        Me.Label100.Text = "GIO"
        '
        'giorno_settimana_4
        '
        Me.giorno_settimana_4.FormattingEnabled = True
        Me.giorno_settimana_4.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_4.Location = New System.Drawing.Point(56, 127)
        Me.giorno_settimana_4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_4.Name = "giorno_settimana_4"
        Me.giorno_settimana_4.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_4.TabIndex = 6
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(14, 96)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 17)
        Me.Label99.TabIndex = 5
        Me.Label99.Text = "MER"
        '
        'giorno_settimana_3
        '
        Me.giorno_settimana_3.FormattingEnabled = True
        Me.giorno_settimana_3.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_3.Location = New System.Drawing.Point(56, 96)
        Me.giorno_settimana_3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_3.Name = "giorno_settimana_3"
        Me.giorno_settimana_3.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_3.TabIndex = 4
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(14, 65)
        Me.Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 17)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "MAR"
        '
        'giorno_settimana_2
        '
        Me.giorno_settimana_2.FormattingEnabled = True
        Me.giorno_settimana_2.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_2.Location = New System.Drawing.Point(56, 65)
        Me.giorno_settimana_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_2.Name = "giorno_settimana_2"
        Me.giorno_settimana_2.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_2.TabIndex = 2
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(17, 34)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(36, 17)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "LUN"
        '
        'giorno_settimana_1
        '
        Me.giorno_settimana_1.FormattingEnabled = True
        Me.giorno_settimana_1.Items.AddRange(New Object() {"0", "0,25", "0,5", "0,75", "1", "1,25", "1,5", "1,75", "2", "2,25", "2,5", "2,75", "3", "3,25", "3,5", "3,75", "4", "4,25", "4,5", "4,75", "5", "5,25", "5,5", "5,75", "6", "6,25", "6,5", "6,75", "7", "7,25", "7,5", "7,75", "8", "8,25", "8,5", "8,75", "9", "9,25", "9,5", "9,75", "10", "10,25", "10,5", "10,75", "11", "11,25", "11,5", "11,75", "12", "12,25", "12,5", "12,75", "13", "13,25", "13,5", "13,75", "14", "14,25", "14,5", "14,75", "15", "15,25", "15,5", "15,75", "16", "16,25", "16,5", "16,75", "17", "17,25", "17,5", "17,75", "18", "18,25", "18,5", "18,75", "19", "19,25", "19,5", "19,75", "20", "20,25", "20,5", "20,75", "21", "21,25", "21,5", "21,75", "22", "22,25", "22,5", "22,75", "23", "23,25", "23,5", "23,75", "24"})
        Me.giorno_settimana_1.Location = New System.Drawing.Point(56, 34)
        Me.giorno_settimana_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.giorno_settimana_1.Name = "giorno_settimana_1"
        Me.giorno_settimana_1.Size = New System.Drawing.Size(67, 24)
        Me.giorno_settimana_1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(746, 806)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(206, 31)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "SALVA MODIFICHE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(978, 806)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(206, 31)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "ESCI SENZA SALVARE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'EDIT_CREATE_LAVORATORE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1185, 836)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.tabella)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EDIT_CREATE_LAVORATORE"
        Me.Text = "crea/modifica LAVORATORE"
        Me.tabella.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
