Imports System.Math
Imports System.Security.Cryptography
Imports ADODB
Imports System.Drawing.Printing
Imports System.Drawing.Text

Partial Public Class obridex
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(obridex))
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabella = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.cap_datore2 = New System.Windows.Forms.TextBox
        Me.provincia_datore2 = New System.Windows.Forms.TextBox
        Me.citta_datore2 = New System.Windows.Forms.TextBox
        Me.indirizzo_datore2 = New System.Windows.Forms.TextBox
        Me.c_o_datore = New System.Windows.Forms.TextBox
        Me.fax_datore2 = New System.Windows.Forms.TextBox
        Me.tel_cell_datore2 = New System.Windows.Forms.TextBox
        Me.tel_casa_datore2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.fax_datore = New System.Windows.Forms.MaskedTextBox
        Me.email_datore = New System.Windows.Forms.TextBox
        Me.scadenza_documento_datore = New System.Windows.Forms.MaskedTextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.tel_cell_datore = New System.Windows.Forms.MaskedTextBox
        Me.tel_uff_datore = New System.Windows.Forms.MaskedTextBox
        Me.tel_casa_datore = New System.Windows.Forms.MaskedTextBox
        Me.datore_patrono = New System.Windows.Forms.MaskedTextBox
        Me.natoil_datore = New System.Windows.Forms.MaskedTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.numero_documento_datore = New System.Windows.Forms.TextBox
        Me.rilasciato_documento_datore = New System.Windows.Forms.TextBox
        Me.tipo_documento_datore = New System.Windows.Forms.TextBox
        Me.stato_datore = New System.Windows.Forms.TextBox
        Me.NUM_CIV_lettera_datore = New System.Windows.Forms.TextBox
        Me.NUM_CIV_datore = New System.Windows.Forms.TextBox
        Me.cap_datore = New System.Windows.Forms.TextBox
        Me.provincia_datore = New System.Windows.Forms.TextBox
        Me.nato_stato_datore = New System.Windows.Forms.TextBox
        Me.nato_provincia_datore = New System.Windows.Forms.TextBox
        Me.natoa_datore = New System.Windows.Forms.TextBox
        Me.sesso_datore = New System.Windows.Forms.ComboBox
        Me.codice_istat_datore = New System.Windows.Forms.ComboBox
        Me.citta_datore = New System.Windows.Forms.TextBox
        Me.indirizzo_datore = New System.Windows.Forms.TextBox
        Me.professione_datore = New System.Windows.Forms.TextBox
        Me.codfisc_datore = New System.Windows.Forms.TextBox
        Me.nome_datore = New System.Windows.Forms.TextBox
        Me.cognome_nubile_datore = New System.Windows.Forms.TextBox
        Me.cognome_datore = New System.Windows.Forms.TextBox
        Me.denominazione_datore = New System.Windows.Forms.TextBox
        Me.persona_fisica = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.trattenuta_del_quinto = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.arrotonda_netto_contributi_lavoratore = New System.Windows.Forms.CheckBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.qualifica = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO = New System.Windows.Forms.TextBox
        Me.NUM_CIV_LAVORATORE_DOMICILIO = New System.Windows.Forms.TextBox
        Me.cap_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox
        Me.provincia_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox
        Me.citta_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox
        Me.indirizzo_lavoratore_DOMICILIO = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.NUM_CIV_lettera_LAVORATORE = New System.Windows.Forms.TextBox
        Me.NUM_CIV_LAVORATORE = New System.Windows.Forms.TextBox
        Me.cap_lavoratore = New System.Windows.Forms.TextBox
        Me.provincia_lavoratore = New System.Windows.Forms.TextBox
        Me.citta_lavoratore = New System.Windows.Forms.TextBox
        Me.indirizzo_lavoratore = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.fax_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.tel_cell_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.tel_uff_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.tel_casa_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.stampa_tfr_cedolino = New System.Windows.Forms.CheckBox
        Me.stampa_ferie_cedolino = New System.Windows.Forms.CheckBox
        Me.anticipa_13a_nel_mese = New System.Windows.Forms.CheckBox
        Me.non_stampare_foglio_presenze = New System.Windows.Forms.CheckBox
        Me.conferisci_tfr_a_fondo = New System.Windows.Forms.CheckBox
        Me.anticipa_tfr_nel_mese = New System.Windows.Forms.CheckBox
        Me.badante = New System.Windows.Forms.RadioButton
        Me.colf_ = New System.Windows.Forms.RadioButton
        Me.emersione = New System.Windows.Forms.CheckBox
        Me.pensione = New System.Windows.Forms.CheckBox
        Me.scadenza_permesso = New System.Windows.Forms.MaskedTextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.codice_INPS = New System.Windows.Forms.TextBox
        Me.rilasciato_permesso = New System.Windows.Forms.TextBox
        Me.numero_permesso = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.codice_asl_LAVORATORE = New System.Windows.Forms.ComboBox
        Me.scadenza_documento_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.natoil_lavoratore = New System.Windows.Forms.MaskedTextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.numero_documento_lavoratore = New System.Windows.Forms.TextBox
        Me.rilasciato_documento_lavoratore = New System.Windows.Forms.TextBox
        Me.tipo_documento_lavoratore = New System.Windows.Forms.TextBox
        Me.email_lavoratore = New System.Windows.Forms.TextBox
        Me.stato_lavoratore = New System.Windows.Forms.TextBox
        Me.nato_stato_lavoratore = New System.Windows.Forms.TextBox
        Me.nato_provincia_lavoratore = New System.Windows.Forms.TextBox
        Me.natoa_lavoratore = New System.Windows.Forms.TextBox
        Me.sesso_lavoratore = New System.Windows.Forms.ComboBox
        Me.codice_istat_LAVORATORE = New System.Windows.Forms.ComboBox
        Me.professione_lavoratore = New System.Windows.Forms.TextBox
        Me.codfisc_lavoratore = New System.Windows.Forms.TextBox
        Me.nome_lavoratore = New System.Windows.Forms.TextBox
        Me.cognome_nubile_LAVORATORE = New System.Windows.Forms.TextBox
        Me.cognome_lavoratore = New System.Windows.Forms.TextBox
        Me.assicurato_inps = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label151 = New System.Windows.Forms.Label
        Me.ore_eff_u_sett = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.conguaglio_lav = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.conguaglio_dat = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.tredicesima_stampata = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.GG_malattia_anno = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.infortunio = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.malattia = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CALC_FERIE_MESE = New System.Windows.Forms.RadioButton
        Me.CALC_FERIE_ORA = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CALC_RETR_MESE = New System.Windows.Forms.RadioButton
        Me.CALC_RETR_ORA = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.cap_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.provincia_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.citta_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.indirizzo_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.c_o_LAVORATORE = New System.Windows.Forms.TextBox
        Me.fax_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.tel_cell_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.tel_casa_LAVORATORE2 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.contributi_lavoratore_al_50 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.ferie_residue = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.FERIE_GODUTE = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.FERIE_MATURATE = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.ferie_residue_anno_prec = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.NON_autorizza_rivaluta_scatti = New System.Windows.Forms.CheckBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.num_scatti = New System.Windows.Forms.TextBox
        Me.bonus_scatti = New System.Windows.Forms.TextBox
        Me.data_ultimo_scatto = New System.Windows.Forms.MaskedTextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ultimo_mese_calcolato = New System.Windows.Forms.MaskedTextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.mesi_x_13ma = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.tfr_conferito_a_fondo = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.tfr_rivalutazione2000 = New System.Windows.Forms.TextBox
        Me.tfr_anticipato2000 = New System.Windows.Forms.TextBox
        Me.tfr2000 = New System.Windows.Forms.TextBox
        Me.tfr_rivalutazione = New System.Windows.Forms.TextBox
        Me.tfr_anticipato = New System.Windows.Forms.TextBox
        Me.tfr = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.COLAZIONE = New System.Windows.Forms.TextBox
        Me.cassa_colf = New System.Windows.Forms.CheckBox
        Me.assegni = New System.Windows.Forms.CheckBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.ALLOGGIO = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.CENA = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.pranzo = New System.Windows.Forms.TextBox
        Me.lavoro_tempo_determinato = New System.Windows.Forms.CheckBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.livello = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.contratto = New System.Windows.Forms.ComboBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.giorni_preavviso = New System.Windows.Forms.TextBox
        Me.patrono_LAVORATORE = New System.Windows.Forms.MaskedTextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.licenziatoil = New System.Windows.Forms.MaskedTextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.assuntoil = New System.Windows.Forms.MaskedTextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.arrotonda_netto_a = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.label_art_34_3 = New System.Windows.Forms.Label
        Me.indennita_art34_3 = New System.Windows.Forms.ComboBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.indennità_art34 = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.indennita_art34_7 = New System.Windows.Forms.CheckBox
        Me.indennita_art34_4 = New System.Windows.Forms.CheckBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.super_minimo_NON_assorbibile = New System.Windows.Forms.TextBox
        Me.tot_ore = New System.Windows.Forms.TextBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.varie = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.indennita = New System.Windows.Forms.TextBox
        Me.premio = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.super_minimo = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.paga_base = New System.Windows.Forms.TextBox
        Me.giorno_settimana_7 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_6 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_5 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_4 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_3 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_2 = New System.Windows.Forms.ComboBox
        Me.giorno_settimana_1 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.retribuzione_oraria_effettiva = New System.Windows.Forms.TextBox
        Me.Label_RETR_ORARIA = New System.Windows.Forms.Label
        Me.LABEL_RETR_MESE = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.retribuzione_lorda = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.retribuzione_oraria = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.GG_congedo_violenza = New System.Windows.Forms.TextBox
        Me.ore_lavorabili_mese_x_info = New System.Windows.Forms.TextBox
        Me.ore_effetive_ultima_settimana = New System.Windows.Forms.TextBox
        Me.GG_INFORTUNIO = New System.Windows.Forms.TextBox
        Me.GG_malattia = New System.Windows.Forms.TextBox
        Me.LabelOREDALAL = New System.Windows.Forms.Label
        Me.arbutton1 = New System.Windows.Forms.Button
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.causale_dal = New System.Windows.Forms.TextBox
        Me.causale_al = New System.Windows.Forms.TextBox
        Me.command3 = New System.Windows.Forms.Button
        Me.causale_ore = New System.Windows.Forms.TextBox
        Me.causale = New System.Windows.Forms.ListView
        Me.codice = New System.Windows.Forms.ColumnHeader
        Me.descizione = New System.Windows.Forms.ColumnHeader
        Me.retribuzione = New System.Windows.Forms.ColumnHeader
        Me.contr_lav_eff_us = New System.Windows.Forms.TextBox
        Me.contr_dat_eff_us = New System.Windows.Forms.TextBox
        Me.diff_lav = New System.Windows.Forms.TextBox
        Me.diff_dat = New System.Windows.Forms.TextBox
        Me.ore_effettive_ultima_settimana = New System.Windows.Forms.TextBox
        Me.TITOLO = New System.Windows.Forms.Label
        Me.ripristina_cedolino = New System.Windows.Forms.ComboBox
        Me.vedi_cedolino = New System.Windows.Forms.ComboBox
        Me.etichetta_117 = New System.Windows.Forms.Label
        Me.etichetta_116 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.sett = New System.Windows.Forms.TextBox
        Me.nuovo_netto = New System.Windows.Forms.TextBox
        Me.conguaglio_mese_dat = New System.Windows.Forms.TextBox
        Me.conguaglio_mese_lav = New System.Windows.Forms.TextBox
        Me.label_conguaglio = New System.Windows.Forms.Label
        Me.info_calcoli = New System.Windows.Forms.Button
        Me.includitfr = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.ferie_res = New System.Windows.Forms.TextBox
        Me.ferie_god = New System.Windows.Forms.TextBox
        Me.ferie_mat = New System.Windows.Forms.TextBox
        Me.ferie_res_prec = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.tfr_totale = New System.Windows.Forms.TextBox
        Me.tfr_anticipato_mese = New System.Windows.Forms.TextBox
        Me.tfr_anticipato_prec = New System.Windows.Forms.TextBox
        Me.tfr_mese = New System.Windows.Forms.TextBox
        Me.tfr_mese_prec = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.descr_varie_esenticontributi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.varie_esenticontributi = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.includi_correzione = New System.Windows.Forms.CheckBox
        Me.retr_netta = New System.Windows.Forms.TextBox
        Me.ritenute_dat = New System.Windows.Forms.TextBox
        Me.ritenute = New System.Windows.Forms.TextBox
        Me.retr_lorda = New System.Windows.Forms.TextBox
        Me.festivita = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tredicesima = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tot_giorni_mese = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tot_ore_mese = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.arbutton_3 = New System.Windows.Forms.Button
        Me.arbutton_1 = New System.Windows.Forms.Button
        Me.arbutton_13 = New System.Windows.Forms.Button
        Me.arbutton_5 = New System.Windows.Forms.Button
        Me.arbutton_7 = New System.Windows.Forms.Button
        Me.arbutton_11 = New System.Windows.Forms.Button
        Me.arbutton_4 = New System.Windows.Forms.Button
        Me.command6 = New System.Windows.Forms.Button
        Me.command5 = New System.Windows.Forms.Button
        Me.command9 = New System.Windows.Forms.Button
        Me.command4 = New System.Windows.Forms.Button
        Me.arbutton_6 = New System.Windows.Forms.Button
        Me.arbutton_2 = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SPOSTA_FILE = New System.Windows.Forms.Button
        Me.CANCELLA_NODO = New System.Windows.Forms.Button
        Me.CREA_NODO = New System.Windows.Forms.Button
        Me.archivio = New System.Windows.Forms.TreeView
        Me.arbutton2 = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.link5 = New System.Windows.Forms.Button
        Me.link4 = New System.Windows.Forms.Button
        Me.link3 = New System.Windows.Forms.Button
        Me.link2 = New System.Windows.Forms.Button
        Me.link1 = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SALVA_MEMO = New System.Windows.Forms.Button
        Me.PORTAINPRIMOPIANO = New System.Windows.Forms.CheckBox
        Me.TESTO_MEMO = New System.Windows.Forms.RichTextBox
        Me.button_open = New System.Windows.Forms.Button
        Me.Button_SEARCH = New System.Windows.Forms.Button
        Me.HELP = New System.Windows.Forms.Button
        Me.ARButton_0 = New System.Windows.Forms.Button
        Me.ARButton_8 = New System.Windows.Forms.Button
        Me.ARBUTTON3 = New System.Windows.Forms.Button
        Me.ARButton_14 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.command1 = New System.Windows.Forms.Button
        Me.command2 = New System.Windows.Forms.Button
        Me.bottone13a = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.aggiungiDatore = New System.Windows.Forms.ToolStripMenuItem
        Me.modificadatore = New System.Windows.Forms.ToolStripMenuItem
        Me.cancelladatore = New System.Windows.Forms.ToolStripMenuItem
        Me.aggiungilavoratore = New System.Windows.Forms.ToolStripMenuItem
        Me.modificalavoratore = New System.Windows.Forms.ToolStripMenuItem
        Me.cancellalavoratore = New System.Windows.Forms.ToolStripMenuItem
        Me.controllatabelle = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.IMAGE2_1 = New System.Windows.Forms.PictureBox
        Me.IMAGE2_0 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.vedi_tutti = New System.Windows.Forms.RadioButton
        Me.vedi_solo_aperti = New System.Windows.Forms.RadioButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.tabella.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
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
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.IMAGE2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMAGE2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Indent = 10
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Location = New System.Drawing.Point(8, 76)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(4)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(380, 781)
        Me.TreeView1.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "EDIT")
        Me.ImageList1.Images.SetKeyName(1, "COMPLETO")
        Me.ImageList1.Images.SetKeyName(2, "VUOTO")
        Me.ImageList1.Images.SetKeyName(3, "PARZIALE")
        Me.ImageList1.Images.SetKeyName(4, "PRODOTTO_BLU")
        Me.ImageList1.Images.SetKeyName(5, "PRODOTTO_giallo")
        Me.ImageList1.Images.SetKeyName(6, "PRODOTTO_rosso")
        Me.ImageList1.Images.SetKeyName(7, "PRODOTTO_verde")
        Me.ImageList1.Images.SetKeyName(8, "cartella_aperta_blu")
        Me.ImageList1.Images.SetKeyName(9, "cartella_aperta_giallo")
        Me.ImageList1.Images.SetKeyName(10, "cartella_aperta_rossa")
        Me.ImageList1.Images.SetKeyName(11, "cartella_aperta_verde")
        Me.ImageList1.Images.SetKeyName(12, "cartella_chiusa_blu")
        Me.ImageList1.Images.SetKeyName(13, "cartella_chiusa_giallo")
        Me.ImageList1.Images.SetKeyName(14, "cartella_chiusa_rosso")
        Me.ImageList1.Images.SetKeyName(15, "cartella_chiusa_verde")
        Me.ImageList1.Images.SetKeyName(16, "C+")
        Me.ImageList1.Images.SetKeyName(17, "PRODOTTO_verde_OUT")
        Me.ImageList1.Images.SetKeyName(18, "PRODOTTO_rosso_OUT")
        Me.ImageList1.Images.SetKeyName(19, "PRODOTTO_giallo_OUT")
        Me.ImageList1.Images.SetKeyName(20, "PRODOTTO_BLU_OUT")
        Me.ImageList1.Images.SetKeyName(21, "PDF")
        Me.ImageList1.Images.SetKeyName(22, "WORD")
        Me.ImageList1.Images.SetKeyName(23, "LAVORATORE")
        Me.ImageList1.Images.SetKeyName(24, "LAVORATORE_ROSSO")
        Me.ImageList1.Images.SetKeyName(25, "LAVORATORE_VERDE")
        '
        'tabella
        '
        Me.tabella.Controls.Add(Me.TabPage1)
        Me.tabella.Controls.Add(Me.TabPage2)
        Me.tabella.Controls.Add(Me.TabPage3)
        Me.tabella.Controls.Add(Me.TabPage4)
        Me.tabella.Controls.Add(Me.TabPage5)
        Me.tabella.Controls.Add(Me.TabPage6)
        Me.tabella.Controls.Add(Me.TabPage7)
        Me.tabella.Controls.Add(Me.TabPage8)
        Me.tabella.ItemSize = New System.Drawing.Size(117, 25)
        Me.tabella.Location = New System.Drawing.Point(405, 50)
        Me.tabella.Margin = New System.Windows.Forms.Padding(0)
        Me.tabella.Name = "tabella"
        Me.tabella.Padding = New System.Drawing.Point(40, 3)
        Me.tabella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabella.SelectedIndex = 0
        Me.tabella.Size = New System.Drawing.Size(1175, 804)
        Me.tabella.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabella.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "DATORE"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.cap_datore2)
        Me.GroupBox3.Controls.Add(Me.provincia_datore2)
        Me.GroupBox3.Controls.Add(Me.citta_datore2)
        Me.GroupBox3.Controls.Add(Me.indirizzo_datore2)
        Me.GroupBox3.Controls.Add(Me.c_o_datore)
        Me.GroupBox3.Controls.Add(Me.fax_datore2)
        Me.GroupBox3.Controls.Add(Me.tel_cell_datore2)
        Me.GroupBox3.Controls.Add(Me.tel_casa_datore2)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 588)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(1159, 166)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "INDIRIZZO C/O DOVE INVIARE I BOLLETTINI INPS"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Enabled = False
        Me.Label62.Location = New System.Drawing.Point(209, 114)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 17)
        Me.Label62.TabIndex = 60
        Me.Label62.Text = "cap"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.Enabled = False
        Me.Label59.Location = New System.Drawing.Point(786, 114)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(135, 16)
        Me.Label59.TabIndex = 58
        Me.Label59.Text = "fax"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Enabled = False
        Me.Label60.Location = New System.Drawing.Point(786, 88)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(135, 16)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "telefono cellulare"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label61
        '
        Me.Label61.Enabled = False
        Me.Label61.Location = New System.Drawing.Point(786, 64)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(135, 16)
        Me.Label61.TabIndex = 56
        Me.Label61.Text = "telefono"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Enabled = False
        Me.Label44.Location = New System.Drawing.Point(21, 38)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(96, 16)
        Me.Label44.TabIndex = 41
        Me.Label44.Text = "C/O"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Enabled = False
        Me.Label43.Location = New System.Drawing.Point(21, 114)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "provincia"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Enabled = False
        Me.Label41.Location = New System.Drawing.Point(21, 88)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 16)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "città"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Enabled = False
        Me.Label42.Location = New System.Drawing.Point(21, 64)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 16)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = "indirizzo"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cap_datore2
        '
        Me.cap_datore2.Enabled = False
        Me.cap_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_datore2.Location = New System.Drawing.Point(249, 114)
        Me.cap_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.cap_datore2.Name = "cap_datore2"
        Me.cap_datore2.Size = New System.Drawing.Size(62, 24)
        Me.cap_datore2.TabIndex = 31
        '
        'provincia_datore2
        '
        Me.provincia_datore2.Enabled = False
        Me.provincia_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_datore2.Location = New System.Drawing.Point(130, 114)
        Me.provincia_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.provincia_datore2.Name = "provincia_datore2"
        Me.provincia_datore2.Size = New System.Drawing.Size(62, 24)
        Me.provincia_datore2.TabIndex = 30
        '
        'citta_datore2
        '
        Me.citta_datore2.Enabled = False
        Me.citta_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_datore2.Location = New System.Drawing.Point(130, 88)
        Me.citta_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.citta_datore2.Name = "citta_datore2"
        Me.citta_datore2.Size = New System.Drawing.Size(260, 24)
        Me.citta_datore2.TabIndex = 29
        '
        'indirizzo_datore2
        '
        Me.indirizzo_datore2.Enabled = False
        Me.indirizzo_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_datore2.Location = New System.Drawing.Point(130, 64)
        Me.indirizzo_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.indirizzo_datore2.Name = "indirizzo_datore2"
        Me.indirizzo_datore2.Size = New System.Drawing.Size(574, 24)
        Me.indirizzo_datore2.TabIndex = 28
        '
        'c_o_datore
        '
        Me.c_o_datore.Enabled = False
        Me.c_o_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_o_datore.Location = New System.Drawing.Point(130, 38)
        Me.c_o_datore.Margin = New System.Windows.Forms.Padding(2)
        Me.c_o_datore.Name = "c_o_datore"
        Me.c_o_datore.Size = New System.Drawing.Size(574, 24)
        Me.c_o_datore.TabIndex = 27
        '
        'fax_datore2
        '
        Me.fax_datore2.Enabled = False
        Me.fax_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fax_datore2.Location = New System.Drawing.Point(929, 114)
        Me.fax_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.fax_datore2.Name = "fax_datore2"
        Me.fax_datore2.Size = New System.Drawing.Size(208, 24)
        Me.fax_datore2.TabIndex = 26
        '
        'tel_cell_datore2
        '
        Me.tel_cell_datore2.Enabled = False
        Me.tel_cell_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_cell_datore2.Location = New System.Drawing.Point(929, 88)
        Me.tel_cell_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_cell_datore2.Name = "tel_cell_datore2"
        Me.tel_cell_datore2.Size = New System.Drawing.Size(208, 24)
        Me.tel_cell_datore2.TabIndex = 25
        '
        'tel_casa_datore2
        '
        Me.tel_casa_datore2.Enabled = False
        Me.tel_casa_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_casa_datore2.Location = New System.Drawing.Point(929, 64)
        Me.tel_casa_datore2.Margin = New System.Windows.Forms.Padding(2)
        Me.tel_casa_datore2.Name = "tel_casa_datore2"
        Me.tel_casa_datore2.Size = New System.Drawing.Size(208, 24)
        Me.tel_casa_datore2.TabIndex = 24
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.fax_datore)
        Me.GroupBox2.Controls.Add(Me.email_datore)
        Me.GroupBox2.Controls.Add(Me.scadenza_documento_datore)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.tel_cell_datore)
        Me.GroupBox2.Controls.Add(Me.tel_uff_datore)
        Me.GroupBox2.Controls.Add(Me.tel_casa_datore)
        Me.GroupBox2.Controls.Add(Me.datore_patrono)
        Me.GroupBox2.Controls.Add(Me.natoil_datore)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.numero_documento_datore)
        Me.GroupBox2.Controls.Add(Me.rilasciato_documento_datore)
        Me.GroupBox2.Controls.Add(Me.tipo_documento_datore)
        Me.GroupBox2.Controls.Add(Me.stato_datore)
        Me.GroupBox2.Controls.Add(Me.NUM_CIV_lettera_datore)
        Me.GroupBox2.Controls.Add(Me.NUM_CIV_datore)
        Me.GroupBox2.Controls.Add(Me.cap_datore)
        Me.GroupBox2.Controls.Add(Me.provincia_datore)
        Me.GroupBox2.Controls.Add(Me.nato_stato_datore)
        Me.GroupBox2.Controls.Add(Me.nato_provincia_datore)
        Me.GroupBox2.Controls.Add(Me.natoa_datore)
        Me.GroupBox2.Controls.Add(Me.sesso_datore)
        Me.GroupBox2.Controls.Add(Me.codice_istat_datore)
        Me.GroupBox2.Controls.Add(Me.citta_datore)
        Me.GroupBox2.Controls.Add(Me.indirizzo_datore)
        Me.GroupBox2.Controls.Add(Me.professione_datore)
        Me.GroupBox2.Controls.Add(Me.codfisc_datore)
        Me.GroupBox2.Controls.Add(Me.nome_datore)
        Me.GroupBox2.Controls.Add(Me.cognome_nubile_datore)
        Me.GroupBox2.Controls.Add(Me.cognome_datore)
        Me.GroupBox2.Controls.Add(Me.denominazione_datore)
        Me.GroupBox2.Controls.Add(Me.persona_fisica)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1144, 538)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATI ANAGRAFICI DATORE DI LAVORO"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(796, 388)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(125, 16)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "fax"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(796, 412)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(125, 16)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "e.mail"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fax_datore
        '
        Me.fax_datore.Enabled = False
        Me.fax_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fax_datore.Location = New System.Drawing.Point(929, 388)
        Me.fax_datore.Margin = New System.Windows.Forms.Padding(2)
        Me.fax_datore.Mask = "000000000000000000"
        Me.fax_datore.Name = "fax_datore"
        Me.fax_datore.Size = New System.Drawing.Size(208, 23)
        Me.fax_datore.TabIndex = 68
        '
        'email_datore
        '
        Me.email_datore.Enabled = False
        Me.email_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email_datore.Location = New System.Drawing.Point(929, 412)
        Me.email_datore.Margin = New System.Windows.Forms.Padding(2)
        Me.email_datore.MaxLength = 50
        Me.email_datore.Name = "email_datore"
        Me.email_datore.Size = New System.Drawing.Size(208, 23)
        Me.email_datore.TabIndex = 67
        '
        'scadenza_documento_datore
        '
        Me.scadenza_documento_datore.Enabled = False
        Me.scadenza_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_documento_datore.Location = New System.Drawing.Point(484, 502)
        Me.scadenza_documento_datore.Margin = New System.Windows.Forms.Padding(2)
        Me.scadenza_documento_datore.Mask = "00/00/0000"
        Me.scadenza_documento_datore.Name = "scadenza_documento_datore"
        Me.scadenza_documento_datore.Size = New System.Drawing.Size(92, 23)
        Me.scadenza_documento_datore.TabIndex = 66
        Me.scadenza_documento_datore.ValidatingType = GetType(Date)
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Enabled = False
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(620, 110)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(76, 17)
        Me.Label63.TabIndex = 65
        Me.Label63.Text = "nazionalità"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Enabled = False
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1050, 224)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(12, 17)
        Me.Label58.TabIndex = 64
        Me.Label58.Text = "/"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Enabled = False
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(878, 224)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 17)
        Me.Label57.TabIndex = 63
        Me.Label57.Text = "numero civico"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Enabled = False
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(652, 160)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 17)
        Me.Label54.TabIndex = 62
        Me.Label54.Text = "sesso"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Enabled = False
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(614, 135)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 17)
        Me.Label55.TabIndex = 61
        Me.Label55.Text = "professione"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Enabled = False
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(768, 160)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(93, 17)
        Me.Label56.TabIndex = 60
        Me.Label56.Text = "codice fiscale"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Enabled = False
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(1042, 249)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 17)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "cap"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Enabled = False
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(911, 249)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 17)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "provincia"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Enabled = False
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

#End Region

End Class
