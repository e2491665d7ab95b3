Partial Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    Friend WithEvents conferisci_tfr_a_fondo As System.Windows.Forms.CheckBox
    Friend WithEvents anticipa_tfr_nel_mese As System.Windows.Forms.CheckBox
    Friend WithEvents trattenuta_del_quinto As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents info_calcoli As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The first part of the form's construction: creates every control, places the LAVORATORE
    ''' page and its group boxes, then runs Part2, Part3 and Part4 in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabella = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.badante = New System.Windows.Forms.RadioButton()
        Me.colf_ = New System.Windows.Forms.RadioButton()
        Me.emersione = New System.Windows.Forms.CheckBox()
        Me.pensione = New System.Windows.Forms.CheckBox()
        Me.scadenza_permesso = New System.Windows.Forms.MaskedTextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.codice_INPS = New System.Windows.Forms.TextBox()
        Me.rilasciato_permesso = New System.Windows.Forms.TextBox()
        Me.numero_permesso = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.codice_asl_LAVORATORE = New System.Windows.Forms.ComboBox()
        Me.scadenza_documento_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.natoil_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.numero_documento_lavoratore = New System.Windows.Forms.TextBox()
        Me.rilasciato_documento_lavoratore = New System.Windows.Forms.TextBox()
        Me.tipo_documento_lavoratore = New System.Windows.Forms.TextBox()
        Me.email_lavoratore = New System.Windows.Forms.TextBox()
        Me.stato_lavoratore = New System.Windows.Forms.TextBox()
        Me.NUM_CIV_lettera_LAVORATORE = New System.Windows.Forms.TextBox()
        Me.NUM_CIV_LAVORATORE = New System.Windows.Forms.TextBox()
        Me.cap_lavoratore = New System.Windows.Forms.TextBox()
        Me.provincia_lavoratore = New System.Windows.Forms.TextBox()
        Me.nato_stato_lavoratore = New System.Windows.Forms.TextBox()
        Me.nato_provincia_lavoratore = New System.Windows.Forms.TextBox()
        Me.natoa_lavoratore = New System.Windows.Forms.TextBox()
        Me.sesso_lavoratore = New System.Windows.Forms.ComboBox()
        Me.codice_istat_LAVORATORE = New System.Windows.Forms.ComboBox()
        Me.citta_lavoratore = New System.Windows.Forms.TextBox()
        Me.indirizzo_lavoratore = New System.Windows.Forms.TextBox()
        Me.professione_lavoratore = New System.Windows.Forms.TextBox()
        Me.codfisc_lavoratore = New System.Windows.Forms.TextBox()
        Me.nome_lavoratore = New System.Windows.Forms.TextBox()
        Me.cognome_nubile_LAVORATORE = New System.Windows.Forms.TextBox()
        Me.cognome_lavoratore = New System.Windows.Forms.TextBox()
        Me.assicurato_inps = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.ore_eff_u_sett = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.conguaglio_lav = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.conguaglio_dat = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.tredicesima_stampata = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.GG_malattia_anno = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.infortunio = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.malattia = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CALC_FERIE_MESE = New System.Windows.Forms.RadioButton()
        Me.CALC_FERIE_ORA = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CALC_RETR_MESE = New System.Windows.Forms.RadioButton()
        Me.CALC_RETR_ORA = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.cap_LAVORATORE2 = New System.Windows.Forms.TextBox()
        Me.provincia_LAVORATORE2 = New System.Windows.Forms.TextBox()
        Me.citta_LAVORATORE2 = New System.Windows.Forms.TextBox()
        Me.indirizzo_LAVORATORE2 = New System.Windows.Forms.TextBox()
        Me.c_o_LAVORATORE = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.ferie_residue = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.FERIE_GODUTE = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.FERIE_MATURATE = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.ferie_residue_anno_prec = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.NON_autorizza_rivaluta_scatti = New System.Windows.Forms.CheckBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.num_scatti = New System.Windows.Forms.TextBox()
        Me.bonus_scatti = New System.Windows.Forms.TextBox()
        Me.data_ultimo_scatto = New System.Windows.Forms.MaskedTextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ultimo_mese_calcolato = New System.Windows.Forms.MaskedTextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.mesi_x_13ma = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.tfr_conferito_a_fondo = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.tfr_rivalutazione2000 = New System.Windows.Forms.TextBox()
        Me.tfr_anticipato2000 = New System.Windows.Forms.TextBox()
        Me.tfr2000 = New System.Windows.Forms.TextBox()
        Me.tfr_rivalutazione = New System.Windows.Forms.TextBox()
        Me.tfr_anticipato = New System.Windows.Forms.TextBox()
        Me.tfr = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.COLAZIONE = New System.Windows.Forms.TextBox()
        Me.cassa_colf = New System.Windows.Forms.CheckBox()
        Me.assegni = New System.Windows.Forms.CheckBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.ALLOGGIO = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.CENA = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.pranzo = New System.Windows.Forms.TextBox()
        Me.lavoro_tempo_determinato = New System.Windows.Forms.CheckBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.livello = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.contratto = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.giorni_preavviso = New System.Windows.Forms.TextBox()
        Me.patrono_LAVORATORE = New System.Windows.Forms.MaskedTextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.licenziatoil = New System.Windows.Forms.MaskedTextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.assuntoil = New System.Windows.Forms.MaskedTextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label_RETR_ORARIA = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.retribuzione_lorda = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.retribuzione_oraria = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.tot_ore = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.varie = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.indennita = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.premio = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.super_minimo = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.paga_base = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.giorno_settimana_7 = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.giorno_settimana_6 = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.giorno_settimana_5 = New System.Windows.Forms.ComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.giorno_settimana_4 = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.giorno_settimana_3 = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.giorno_settimana_2 = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.giorno_settimana_1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.fax_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.tel_cell_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.tel_uff_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.tel_casa_lavoratore = New System.Windows.Forms.MaskedTextBox()
        Me.FAX_LAVORATORE2 = New System.Windows.Forms.MaskedTextBox()
        Me.TEL_CELL_LAVORATORE2 = New System.Windows.Forms.MaskedTextBox()
        Me.TEL_CASA_LAVORATORE2 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.NUM_CIV_LAVORATORE_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.cap_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.provincia_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.citta_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.indirizzo_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.indennita_art34_7 = New System.Windows.Forms.CheckBox()
        Me.indennita_art34_4 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.super_minimo_NON_assorbibile = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.indennità_art34 = New System.Windows.Forms.TextBox()
        Me.label_art_34_3 = New System.Windows.Forms.Label()
        Me.indennita_art34_3 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.qualifica = New System.Windows.Forms.TextBox()
        Me.contributi_lavoratore_al_50 = New System.Windows.Forms.CheckBox()
        Me.LABEL_RETR_MESE = New System.Windows.Forms.Label()
        Me.arrotonda_netto_a = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.arrotonda_netto_contributi_lavoratore = New System.Windows.Forms.CheckBox()
        Me.stampa_tfr_cedolino = New System.Windows.Forms.CheckBox()
        Me.stampa_ferie_cedolino = New System.Windows.Forms.CheckBox()
        Me.anticipa_13a_nel_mese = New System.Windows.Forms.CheckBox()
        Me.non_stampare_foglio_presenze = New System.Windows.Forms.CheckBox()
        Me.conferisci_tfr_a_fondo = New System.Windows.Forms.CheckBox()
        Me.anticipa_tfr_nel_mese = New System.Windows.Forms.CheckBox()
        Me.trattenuta_del_quinto = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.info_calcoli = New System.Windows.Forms.Button()
        Me.tabella.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabella
        '
        Me.tabella.Controls.Add(Me.TabPage2)
        Me.tabella.Controls.Add(Me.TabPage3)
        Me.tabella.Location = New System.Drawing.Point(4, 4)
        Me.tabella.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tabella.Name = "tabella"
        Me.tabella.SelectedIndex = 0
        Me.tabella.Size = New System.Drawing.Size(1177, 774)
        Me.tabella.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "LAVORATORE"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tel_uff_lavoratore)
        Me.GroupBox4.Controls.Add(Me.tel_casa_lavoratore)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.badante)
        Me.GroupBox4.Controls.Add(Me.colf_)
        Me.GroupBox4.Controls.Add(Me.emersione)
        Me.GroupBox4.Controls.Add(Me.pensione)
        Me.GroupBox4.Controls.Add(Me.scadenza_permesso)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.Label94)
        Me.GroupBox4.Controls.Add(Me.Label95)
        Me.GroupBox4.Controls.Add(Me.Label96)
        Me.GroupBox4.Controls.Add(Me.codice_INPS)
        Me.GroupBox4.Controls.Add(Me.rilasciato_permesso)
        Me.GroupBox4.Controls.Add(Me.numero_permesso)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.codice_asl_LAVORATORE)
        Me.GroupBox4.Controls.Add(Me.scadenza_documento_lavoratore)
        Me.GroupBox4.Controls.Add(Me.Label64)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Controls.Add(Me.Label68)
        Me.GroupBox4.Controls.Add(Me.Label69)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.natoil_lavoratore)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Controls.Add(Me.Label91)
        Me.GroupBox4.Controls.Add(Me.Label92)
        Me.GroupBox4.Controls.Add(Me.numero_documento_lavoratore)
        Me.GroupBox4.Controls.Add(Me.rilasciato_documento_lavoratore)
        Me.GroupBox4.Controls.Add(Me.tipo_documento_lavoratore)
        Me.GroupBox4.Controls.Add(Me.email_lavoratore)
        Me.GroupBox4.Controls.Add(Me.stato_lavoratore)
        Me.GroupBox4.Controls.Add(Me.nato_stato_lavoratore)
        Me.GroupBox4.Controls.Add(Me.nato_provincia_lavoratore)
        Me.GroupBox4.Controls.Add(Me.natoa_lavoratore)
        Me.GroupBox4.Controls.Add(Me.sesso_lavoratore)
        Me.GroupBox4.Controls.Add(Me.codice_istat_LAVORATORE)
        Me.GroupBox4.Controls.Add(Me.professione_lavoratore)
        Me.GroupBox4.Controls.Add(Me.codfisc_lavoratore)
        Me.GroupBox4.Controls.Add(Me.nome_lavoratore)
        Me.GroupBox4.Controls.Add(Me.cognome_nubile_LAVORATORE)
        Me.GroupBox4.Controls.Add(Me.cognome_lavoratore)
        Me.GroupBox4.Controls.Add(Me.assicurato_inps)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.fax_lavoratore)
        Me.GroupBox4.Controls.Add(Me.tel_cell_lavoratore)
        Me.GroupBox4.Controls.Add(Me.qualifica)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.arrotonda_netto_contributi_lavoratore)
        Me.GroupBox4.Controls.Add(Me.stampa_tfr_cedolino)
        Me.GroupBox4.Controls.Add(Me.stampa_ferie_cedolino)
        Me.GroupBox4.Controls.Add(Me.anticipa_13a_nel_mese)
        Me.GroupBox4.Controls.Add(Me.non_stampare_foglio_presenze)
        Me.GroupBox4.Controls.Add(Me.conferisci_tfr_a_fondo)
        Me.GroupBox4.Controls.Add(Me.anticipa_tfr_nel_mese)
        Me.GroupBox4.Controls.Add(Me.trattenuta_del_quinto)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.info_calcoli)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(1144, 682)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "DATI ANAGRAFICI LAVORATORE"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.NUM_CIV_LAVORATORE_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.cap_lavoratore_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.provincia_lavoratore_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.citta_lavoratore_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.indirizzo_lavoratore_DOMICILIO)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 194)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1126, 78)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DOMICILIO"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.NUM_CIV_lettera_LAVORATORE)
        Me.GroupBox1.Controls.Add(Me.NUM_CIV_LAVORATORE)
        Me.GroupBox1.Controls.Add(Me.cap_lavoratore)
        Me.GroupBox1.Controls.Add(Me.provincia_lavoratore)
        Me.GroupBox1.Controls.Add(Me.citta_lavoratore)
        Me.GroupBox1.Controls.Add(Me.indirizzo_lavoratore)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 104)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1126, 78)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RESIDENZA"
        '
        'indirizzo_lavoratore_DOMICILIO
        '
        Me.indirizzo_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        Me.indirizzo_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_lavoratore_DOMICILIO.Location = New System.Drawing.Point(114, 24)
        Me.indirizzo_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.indirizzo_lavoratore_DOMICILIO.MaxLength = 100
        Me.indirizzo_lavoratore_DOMICILIO.Name = "indirizzo_lavoratore_DOMICILIO"
        Me.indirizzo_lavoratore_DOMICILIO.Size = New System.Drawing.Size(574, 23)
        Me.indirizzo_lavoratore_DOMICILIO.TabIndex = 7
        '
        'citta_lavoratore_DOMICILIO
        '
        Me.citta_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        Me.citta_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_lavoratore_DOMICILIO.Location = New System.Drawing.Point(114, 50)
        Me.citta_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.citta_lavoratore_DOMICILIO.MaxLength = 40
        Me.citta_lavoratore_DOMICILIO.Name = "citta_lavoratore_DOMICILIO"
        Me.citta_lavoratore_DOMICILIO.Size = New System.Drawing.Size(574, 23)
        Me.citta_lavoratore_DOMICILIO.TabIndex = 8
        '
        'provincia_lavoratore_DOMICILIO
        '
        Me.provincia_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        Me.provincia_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_lavoratore_DOMICILIO.Location = New System.Drawing.Point(958, 51)
        Me.provincia_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.provincia_lavoratore_DOMICILIO.MaxLength = 2
        Me.provincia_lavoratore_DOMICILIO.Name = "provincia_lavoratore_DOMICILIO"
        Me.provincia_lavoratore_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        Me.provincia_lavoratore_DOMICILIO.TabIndex = 16
        '
        'cap_lavoratore_DOMICILIO
        '
        Me.cap_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        Me.cap_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_lavoratore_DOMICILIO.Location = New System.Drawing.Point(1058, 51)
        Me.cap_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.cap_lavoratore_DOMICILIO.MaxLength = 10
        Me.cap_lavoratore_DOMICILIO.Name = "cap_lavoratore_DOMICILIO"
        Me.cap_lavoratore_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        Me.cap_lavoratore_DOMICILIO.TabIndex = 17
        '
        'NUM_CIV_LAVORATORE_DOMICILIO
        '
        Me.NUM_CIV_LAVORATORE_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_LAVORATORE_DOMICILIO.Location = New System.Drawing.Point(958, 26)
        Me.NUM_CIV_LAVORATORE_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.NUM_CIV_LAVORATORE_DOMICILIO.MaxLength = 50
        Me.NUM_CIV_LAVORATORE_DOMICILIO.Name = "NUM_CIV_LAVORATORE_DOMICILIO"
        Me.NUM_CIV_LAVORATORE_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        Me.NUM_CIV_LAVORATORE_DOMICILIO.TabIndex = 18
        '
        'NUM_CIV_lettera_LAVORATORE_DOMICILIO
        '
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Location = New System.Drawing.Point(1058, 26)
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.MaxLength = 1
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Name = "NUM_CIV_lettera_LAVORATORE_DOMICILIO"
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1032, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 17)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "/"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(857, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 17)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "numero civico"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1024, 51)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 17)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "cap"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(890, 51)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "provincia"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(-14, 52)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(118, 16)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = "città"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(-14, 28)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(118, 16)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "indirizzo"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'NUM_CIV_lettera_LAVORATORE
        '
        Me.NUM_CIV_lettera_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_lettera_LAVORATORE.Location = New System.Drawing.Point(1058, 26)
        Me.NUM_CIV_lettera_LAVORATORE.Margin = New System.Windows.Forms.Padding(2)
        Me.NUM_CIV_lettera_LAVORATORE.MaxLength = 1
        Me.NUM_CIV_lettera_LAVORATORE.Name = "NUM_CIV_lettera_LAVORATORE"
        Me.NUM_CIV_lettera_LAVORATORE.Size = New System.Drawing.Size(62, 23)
        Me.NUM_CIV_lettera_LAVORATORE.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1032, 26)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 17)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "/"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(857, 26)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 17)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "numero civico"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(1024, 51)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 17)
        Me.Label70.TabIndex = 59
        Me.Label70.Text = "cap"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(890, 51)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 17)
        Me.Label71.TabIndex = 58
        Me.Label71.Text = "provincia"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.tel_cell_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_cell_lavoratore.Location = New System.Drawing.Point(932, 334)
        Me.tel_cell_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_cell_lavoratore.Mask = "0000/0000000000"
        Me.tel_cell_lavoratore.Name = "tel_cell_lavoratore"
        Me.tel_cell_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_cell_lavoratore.TabIndex = 92
        '
        'qualifica
        '
        Me.qualifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualifica.Location = New System.Drawing.Point(256, 650)
        Me.qualifica.Margin = New System.Windows.Forms.Padding(2)
        Me.qualifica.MaxLength = 100
        Me.qualifica.Name = "qualifica"
        Me.qualifica.Size = New System.Drawing.Size(440, 23)
        Me.qualifica.TabIndex = 98
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(259, 627)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 16)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "qualifica:"
        '
        'arrotonda_netto_contributi_lavoratore
        '
        Me.arrotonda_netto_contributi_lavoratore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.arrotonda_netto_contributi_lavoratore.AutoSize = True
        Me.arrotonda_netto_contributi_lavoratore.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.arrotonda_netto_contributi_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arrotonda_netto_contributi_lavoratore.Location = New System.Drawing.Point(778, 616)
        Me.arrotonda_netto_contributi_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        Me.arrotonda_netto_contributi_lavoratore.Name = "arrotonda_netto_contributi_lavoratore"
        Me.arrotonda_netto_contributi_lavoratore.Size = New System.Drawing.Size(306, 21)
        Me.arrotonda_netto_contributi_lavoratore.TabIndex = 100
        Me.arrotonda_netto_contributi_lavoratore.Text = "arrotonda retr. netta quota contr. lavoratore"
        Me.arrotonda_netto_contributi_lavoratore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.arrotonda_netto_contributi_lavoratore.UseVisualStyleBackColor = True
        '
        'stampa_tfr_cedolino
        '
        Me.stampa_tfr_cedolino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stampa_tfr_cedolino.AutoSize = True
        Me.stampa_tfr_cedolino.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stampa_tfr_cedolino.Checked = True
        Me.stampa_tfr_cedolino.CheckState = System.Windows.Forms.CheckState.Checked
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
        'trattenuta_del_quinto
        '
        Me.trattenuta_del_quinto.Location = New System.Drawing.Point(1042, 648)
        Me.trattenuta_del_quinto.Margin = New System.Windows.Forms.Padding(2)
        Me.trattenuta_del_quinto.Name = "trattenuta_del_quinto"
        Me.trattenuta_del_quinto.Size = New System.Drawing.Size(42, 22)
        Me.trattenuta_del_quinto.TabIndex = 111
        Me.trattenuta_del_quinto.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(706, 650)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(338, 17)
        Me.Label12.TabIndex = 110
        Me.Label12.Text = "pignoramento presso terzi ex artt.543 e ss. c.p.c (%)"
        '
        'info_calcoli
        '
        Me.info_calcoli.Location = New System.Drawing.Point(1090, 646)
        Me.info_calcoli.Name = "info_calcoli"
        Me.info_calcoli.Size = New System.Drawing.Size(24, 24)
        Me.info_calcoli.TabIndex = 112
        Me.info_calcoli.Text = "?"
        Me.info_calcoli.UseVisualStyleBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
