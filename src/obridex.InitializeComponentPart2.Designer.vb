Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.IO.Path
Imports System.Security.Cryptography
Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    'NOTA: il comando che segue è richiesto da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Label51.Location = New System.Drawing.Point(408, 504)
        Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(69, 17)
        Label51.TabIndex = 57
        Label51.Text = "scadenza"
        Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label45
        Label45.AutoSize = True
        Label45.Enabled = False
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(421, 482)
        Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(56, 17)
        Label45.TabIndex = 56
        Label45.Text = "numero"
        Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label48.Enabled = False
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.Location = New System.Drawing.Point(796, 366)
        Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(125, 16)
        Label48.TabIndex = 53
        Label48.Text = "telefono cellulare"
        Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label49.Enabled = False
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(796, 338)
        Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(125, 16)
        Label49.TabIndex = 52
        Label49.Text = "telefono ufficio"
        Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label50.Enabled = False
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(796, 312)
        Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(125, 16)
        Label50.TabIndex = 51
        Label50.Text = "telefono"
        Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        'telefonocellulare
        tel_cell_datore.Enabled = False
        tel_cell_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tel_cell_datore.Location = New System.Drawing.Point(929, 362)
        tel_cell_datore.Margin = New System.Windows.Forms.Padding(2)
        tel_cell_datore.Mask = "000000000000000000"
        tel_cell_datore.Name = "tel_cell_datore"
        tel_cell_datore.Size = New System.Drawing.Size(208, 23)
        tel_cell_datore.TabIndex = 49
        'telefonoufficio
        tel_uff_datore.Enabled = False
        tel_uff_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tel_uff_datore.Location = New System.Drawing.Point(930, 338)
        tel_uff_datore.Margin = New System.Windows.Forms.Padding(2)
        tel_uff_datore.Mask = "000000000000000000"
        tel_uff_datore.Name = "tel_uff_datore"
        tel_uff_datore.Size = New System.Drawing.Size(208, 23)
        tel_uff_datore.TabIndex = 48
        'telefonocasa
        tel_casa_datore.Enabled = False
        tel_casa_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tel_casa_datore.Location = New System.Drawing.Point(929, 312)
        tel_casa_datore.Margin = New System.Windows.Forms.Padding(2)
        tel_casa_datore.Mask = "000000000000000000"
        tel_casa_datore.Name = "tel_casa_datore"
        tel_casa_datore.Size = New System.Drawing.Size(208, 23)
        tel_casa_datore.TabIndex = 46
        'datore_patrono
        datore_patrono.Enabled = False
        datore_patrono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datore_patrono.Location = New System.Drawing.Point(130, 412)
        datore_patrono.Margin = New System.Windows.Forms.Padding(2)
        datore_patrono.Mask = "00/00"
        datore_patrono.Name = "datore_patrono"
        datore_patrono.Size = New System.Drawing.Size(92, 23)
        datore_patrono.TabIndex = 45
        datore_patrono.ValidatingType = GetType(Date)
        'datore_natoil
        natoil_datore.Enabled = False
        natoil_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        natoil_datore.Location = New System.Drawing.Point(130, 312)
        natoil_datore.Margin = New System.Windows.Forms.Padding(2)
        natoil_datore.Mask = "00/00/0000"
        natoil_datore.Name = "natoil_datore"
        natoil_datore.Size = New System.Drawing.Size(88, 23)
        natoil_datore.TabIndex = 44
        natoil_datore.ValidatingType = GetType(Date)
        'rilasciato da
        Label40.Enabled = False
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(3, 503)
        Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(118, 16)
        Label40.TabIndex = 43
        Label40.Text = "rilasicato da"
        Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        'doc. identità
        Label39.Enabled = False
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(3, 480)
        Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(118, 16)
        Label39.TabIndex = 42
        Label39.Text = "doc. identità"
        Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        'festività patrono
        Label38.Enabled = False
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(3, 412)
        Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(118, 16)
        Label38.TabIndex = 41
        Label38.Text = "festività patrono"
        Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        'stato
        Label37.Enabled = False
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(3, 362)
        Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(118, 16)
        Label37.TabIndex = 40
        Label37.Text = "stato"
        Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        'provincia
        Label36.Enabled = False
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.Location = New System.Drawing.Point(3, 338)
        Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(118, 16)
        Label36.TabIndex = 39
        Label36.Text = "provincia"
        Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        'nata a
        Label35.AutoSize = True
        Label35.Enabled = False
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(234, 312)
        Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(60, 17)
        Label35.TabIndex = 38
        Label35.Text = "nata/o a"
        Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        'nata a il
        Label34.Enabled = False
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.Location = New System.Drawing.Point(3, 312)
        Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(118, 16)
        Label34.TabIndex = 37
        Label34.Text = "nata/o il"
        Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        'codice istat
        Label33.Enabled = False
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.Location = New System.Drawing.Point(3, 388)
        Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(118, 16)
        Label33.TabIndex = 36
        Label33.Text = "codice ISTAT"
        Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        'città
        Label32.Enabled = False
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(3, 249)
        Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(118, 16)
        Label32.TabIndex = 35
        Label32.Text = "città"
        Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        'indirizzo
        Label31.Enabled = False
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(3, 224)
        Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(118, 16)
        Label31.TabIndex = 34
        Label31.Text = "indirizzo"
        Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        'nome
        Label30.Enabled = False
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.Location = New System.Drawing.Point(3, 160)
        Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(118, 16)
        Label30.TabIndex = 33
        Label30.Text = "nome"
        Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        'cognome da nubile
        Label29.Enabled = False
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(3, 135)
        Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(118, 16)
        Label29.TabIndex = 32
        Label29.Text = "(da nubile)"
        Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        'cognome
        Label28.Enabled = False
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(3, 110)
        Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(118, 16)
        Label28.TabIndex = Max
        Label28.Text = "cognome"
        Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        'denominaz se azienda
        Label27.AutoSize = True
        Label27.Enabled = False
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(130, 56)
        Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(187, 17)
        Label27.TabIndex = 30
        Label27.Text = "denominazione (se azienda)"
        Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        'numero documento identita datore
        numero_documento_datore.Enabled = False
        numero_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        numero_documento_datore.Location = New System.Drawing.Point(484, 476)
        numero_documento_datore.Margin = New System.Windows.Forms.Padding(2)
        numero_documento_datore.Name = "numero_documento_datore"
        numero_documento_datore.Size = New System.Drawing.Size(215, 23)
        numero_documento_datore.TabIndex = 29
        'rilasciato da (datore)
        rilasciato_documento_datore.Enabled = False
        rilasciato_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rilasciato_documento_datore.Location = New System.Drawing.Point(130, 502)
        rilasciato_documento_datore.Margin = New System.Windows.Forms.Padding(2)
        rilasciato_documento_datore.Name = "rilasciato_documento_datore"
        rilasciato_documento_datore.Size = New System.Drawing.Size(261, 23)
        rilasciato_documento_datore.TabIndex = 28
        'tipo documento datore
        tipo_documento_datore.Enabled = False
        tipo_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tipo_documento_datore.Location = New System.Drawing.Point(130, 478)
        tipo_documento_datore.Margin = New System.Windows.Forms.Padding(2)
        tipo_documento_datore.Name = "tipo_documento_datore"
        tipo_documento_datore.Size = New System.Drawing.Size(261, 23)
        tipo_documento_datore.TabIndex = 27
        'stato datore
        stato_datore.Enabled = False
        stato_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        stato_datore.Location = New System.Drawing.Point(704, 110)
        stato_datore.Margin = New System.Windows.Forms.Padding(2)
        stato_datore.Name = "stato_datore"
        stato_datore.Size = New System.Drawing.Size(436, 23)
        stato_datore.TabIndex = 20
        'N. civico lettera datore di lavoro
        NUM_CIV_lettera_datore.Enabled = False
        NUM_CIV_lettera_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUM_CIV_lettera_datore.Location = New System.Drawing.Point(1076, 224)
        NUM_CIV_lettera_datore.Margin = New System.Windows.Forms.Padding(2)
        NUM_CIV_lettera_datore.Name = "NUM_CIV_lettera_datore"
        NUM_CIV_lettera_datore.Size = New System.Drawing.Size(62, 23)
        NUM_CIV_lettera_datore.TabIndex = 19
        'num civ datore
        NUM_CIV_datore.Enabled = False
        NUM_CIV_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUM_CIV_datore.Location = New System.Drawing.Point(980, 224)
        NUM_CIV_datore.Margin = New System.Windows.Forms.Padding(2)
        NUM_CIV_datore.Name = "NUM_CIV_datore"
        NUM_CIV_datore.Size = New System.Drawing.Size(62, 23)
        NUM_CIV_datore.TabIndex = 18
        'cap datore
        cap_datore.Enabled = False
        cap_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cap_datore.Location = New System.Drawing.Point(1076, 249)
        cap_datore.Margin = New System.Windows.Forms.Padding(2)
        cap_datore.Name = "cap_datore"
        cap_datore.Size = New System.Drawing.Size(62, 23)
        cap_datore.TabIndex = 17
        ' provincia datore di lavoro
        provincia_datore.Enabled = False
        provincia_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        provincia_datore.Location = New System.Drawing.Point(980, 249)
        provincia_datore.Margin = New System.Windows.Forms.Padding(2)
        provincia_datore.Name = "provincia_datore"
        provincia_datore.Size = New System.Drawing.Size(62, 23)
        provincia_datore.TabIndex = 16
        'nato stato datore di lavoro
        nato_stato_datore.Enabled = False
        nato_stato_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nato_stato_datore.Location = New System.Drawing.Point(130, 362)
        nato_stato_datore.Margin = New System.Windows.Forms.Padding(2)
        nato_stato_datore.Name = "nato_stato_datore"
        nato_stato_datore.Size = New System.Drawing.Size(261, 23)
        nato_stato_datore.TabIndex = 14
        'provincia_nato datore di lavoro
        nato_provincia_datore.Enabled = False
        nato_provincia_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nato_provincia_datore.Location = New System.Drawing.Point(130, 338)
        nato_provincia_datore.Margin = New System.Windows.Forms.Padding(2)
        nato_provincia_datore.Name = "nato_provincia_datore"
        nato_provincia_datore.Size = New System.Drawing.Size(261, 23)
        nato_provincia_datore.TabIndex = 13
        'natoa_datore
        natoa_datore.Enabled = False
        natoa_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        natoa_datore.Location = New System.Drawing.Point(301, 312)
        natoa_datore.Margin = New System.Windows.Forms.Padding(2)
        natoa_datore.Name = "natoa_datore"
        natoa_datore.Size = New System.Drawing.Size(403, 23)
        natoa_datore.TabIndex = 12
        ''sesso datore di lavoro
        sesso_datore.Enabled = False
        sesso_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sesso_datore.FormattingEnabled = True
        sesso_datore.Items.AddRange(New Object() {"F", "M"})
        sesso_datore.Location = New System.Drawing.Point(704, 160)
        sesso_datore.Margin = New System.Windows.Forms.Padding(2)
        sesso_datore.Name = "sesso_datore"
        sesso_datore.Size = New System.Drawing.Size(58, 25)
        sesso_datore.TabIndex = 10
        'codice istat
        codice_istat_datore.Enabled = False
        codice_istat_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        codice_istat_datore.FormattingEnabled = True
        codice_istat_datore.Location = New System.Drawing.Point(130, 388)
        codice_istat_datore.Margin = New System.Windows.Forms.Padding(2)
        codice_istat_datore.Name = "codice_istat_datore"
        codice_istat_datore.Size = New System.Drawing.Size(262, 25)
        codice_istat_datore.TabIndex = 9
        'città datore di lavoro
        citta_datore.Enabled = False
        citta_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        citta_datore.Location = New System.Drawing.Point(130, 249)
        citta_datore.Margin = New System.Windows.Forms.Padding(2)
        citta_datore.Name = "citta_datore"
        citta_datore.Size = New System.Drawing.Size(574, 23)
        citta_datore.TabIndex = 8
        '; indirizzo datore di lavoro
        indirizzo_datore.Enabled = False
        indirizzo_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        indirizzo_datore.Location = New System.Drawing.Point(130, 224)
        indirizzo_datore.Margin = New System.Windows.Forms.Padding(2)
        indirizzo_datore.Name = "indirizzo_datore"
        indirizzo_datore.Size = New System.Drawing.Size(574, 23)
        indirizzo_datore.TabIndex = 7
        'professione datore
        professione_datore.Enabled = False
        professione_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        professione_datore.Location = New System.Drawing.Point(704, 135)
        professione_datore.Margin = New System.Windows.Forms.Padding(2)
        professione_datore.Name = "professione_datore"
        professione_datore.Size = New System.Drawing.Size(436, 23)
        professione_datore.TabIndex = 6
        'codice fiscale datore di lavoro
        codfisc_datore.Enabled = False
        codfisc_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        codfisc_datore.Location = New System.Drawing.Point(869, 160)
        codfisc_datore.Margin = New System.Windows.Forms.Padding(2)
        codfisc_datore.Name = "codfisc_datore"
        codfisc_datore.Size = New System.Drawing.Size(272, 23)
        codfisc_datore.TabIndex = 5
        'nome datore di lavoro
        nome_datore.Enabled = False
        nome_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nome_datore.Location = New System.Drawing.Point(130, 160)
        nome_datore.Margin = New System.Windows.Forms.Padding(2)
        nome_datore.Name = "nome_datore"
        nome_datore.Size = New System.Drawing.Size(392, 23)
        nome_datore.TabIndex = 4
        'cognome da nubile datore di lavoro
        cognome_nubile_datore.Enabled = False
        cognome_nubile_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cognome_nubile_datore.Location = New System.Drawing.Point(130, 135)
        cognome_nubile_datore.Margin = New System.Windows.Forms.Padding(2)
        cognome_nubile_datore.Name = "cognome_nubile_datore"
        cognome_nubile_datore.Size = New System.Drawing.Size(392, 23)
        cognome_nubile_datore.TabIndex = 3
        'cognome datore di lavoro
        cognome_datore.Enabled = False
        cognome_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cognome_datore.Location = New System.Drawing.Point(130, 110)
        cognome_datore.Margin = New System.Windows.Forms.Padding(2)
        cognome_datore.Name = "cognome_datore"
        cognome_datore.Size = New System.Drawing.Size(392, 23)
        cognome_datore.TabIndex = 2
        ' denominazione datore di lavoro
        denominazione_datore.Enabled = False
        denominazione_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        denominazione_datore.Location = New System.Drawing.Point(130, 73)
        denominazione_datore.Margin = New System.Windows.Forms.Padding(2)
        denominazione_datore.Name = "denominazione_datore"
        denominazione_datore.Size = New System.Drawing.Size(1011, 23)
        denominazione_datore.TabIndex = 1
        ' persona fisica/azienda
        persona_fisica.AutoSize = True
        persona_fisica.Checked = True
        persona_fisica.CheckState = System.Windows.Forms.CheckState.Checked
        persona_fisica.Enabled = False
        persona_fisica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        persona_fisica.Location = New System.Drawing.Point(128, 24)
        persona_fisica.Margin = New System.Windows.Forms.Padding(2)
        persona_fisica.Name = "persona_fisica"
        persona_fisica.Size = New System.Drawing.Size(118, 21)
        persona_fisica.TabIndex = 0
        persona_fisica.Text = "persona fisica"
        persona_fisica.UseVisualStyleBackColor = True
        'Tab dati lavoratore
        TabPage2.BackColor = System.Drawing.SystemColors.InactiveCaption
        TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage2.Controls.Add(Me.GroupBox4)
        TabPage2.Location = New System.Drawing.Point(4, 29)
        TabPage2.Margin = New System.Windows.Forms.Padding(4)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(4)
        TabPage2.Size = New System.Drawing.Size(1167, 771)
        TabPage2.TabIndex = 1
        TabPage2.Text = "LAVORATORE"
        'GroupBox4
        GroupBox4.Controls.Add(Me.trattenuta_del_quinto)
        GroupBox4.Controls.Add(Me.Label160)
        GroupBox4.Controls.Add(Me.arrotonda_netto_contributi_lavoratore)
        GroupBox4.Controls.Add(Me.Label158)
        GroupBox4.Controls.Add(Me.qualifica)
        GroupBox4.Controls.Add(Me.GroupBox15)
        GroupBox4.Controls.Add(Me.GroupBox16)
        GroupBox4.Controls.Add(Me.fax_lavoratore)
        GroupBox4.Controls.Add(Me.tel_cell_lavoratore)
        GroupBox4.Controls.Add(Me.tel_uff_lavoratore)
        GroupBox4.Controls.Add(Me.tel_casa_lavoratore)
        GroupBox4.Controls.Add(Me.Button3)
        GroupBox4.Controls.Add(Me.stampa_tfr_cedolino)
        GroupBox4.Controls.Add(Me.stampa_ferie_cedolino)
        GroupBox4.Controls.Add(Me.anticipa_13a_nel_mese)
        GroupBox4.Controls.Add(Me.non_stampare_foglio_presenze)
        GroupBox4.Controls.Add(Me.conferisci_tfr_a_fondo)
        GroupBox4.Controls.Add(Me.anticipa_tfr_nel_mese)
        GroupBox4.Controls.Add(Me.badante)
        GroupBox4.Controls.Add(Me.colf_)
        GroupBox4.Controls.Add(Me.emersione)
        GroupBox4.Controls.Add(Me.pensione)
        GroupBox4.Controls.Add(Me.scadenza_permesso)
        GroupBox4.Controls.Add(Me.Label93)
        GroupBox4.Controls.Add(Me.Label94)
        GroupBox4.Controls.Add(Me.Label95)
        GroupBox4.Controls.Add(Me.Label96)
        GroupBox4.Controls.Add(Me.codice_INPS)
        GroupBox4.Controls.Add(Me.rilasciato_permesso)
        GroupBox4.Controls.Add(Me.numero_permesso)
        GroupBox4.Controls.Add(Me.Label81)
        GroupBox4.Controls.Add(Me.codice_asl_LAVORATORE)
        GroupBox4.Controls.Add(Me.scadenza_documento_lavoratore)
        GroupBox4.Controls.Add(Me.Label69)
        GroupBox4.Controls.Add(Me.Label72)
        GroupBox4.Controls.Add(Me.Label73)
        GroupBox4.Controls.Add(Me.Label74)
        GroupBox4.Controls.Add(Me.Label75)
        GroupBox4.Controls.Add(Me.Label76)
        GroupBox4.Controls.Add(Me.Label77)
        GroupBox4.Controls.Add(Me.Label78)
        GroupBox4.Controls.Add(Me.Label79)
        GroupBox4.Controls.Add(Me.Label80)
        GroupBox4.Controls.Add(Me.Label82)
        GroupBox4.Controls.Add(Me.natoil_lavoratore)
        GroupBox4.Controls.Add(Me.Label83)
        GroupBox4.Controls.Add(Me.Label84)
        GroupBox4.Controls.Add(Me.Label85)
        GroupBox4.Controls.Add(Me.Label86)
        GroupBox4.Controls.Add(Me.Label89)
        GroupBox4.Controls.Add(Me.Label90)
        GroupBox4.Controls.Add(Me.Label91)
        GroupBox4.Controls.Add(Me.Label92)
        GroupBox4.Controls.Add(Me.Label112)
        GroupBox4.Controls.Add(Me.Label152)
        GroupBox4.Controls.Add(Me.Label153)
        GroupBox4.Controls.Add(Me.numero_documento_lavoratore)
        GroupBox4.Controls.Add(Me.rilasciato_documento_lavoratore)
        GroupBox4.Controls.Add(Me.tipo_documento_lavoratore)
        GroupBox4.Controls.Add(Me.email_lavoratore)
        GroupBox4.Controls.Add(Me.stato_lavoratore)
        GroupBox4.Controls.Add(Me.nato_stato_lavoratore)
        GroupBox4.Controls.Add(Me.nato_provincia_lavoratore)
        GroupBox4.Controls.Add(Me.natoa_lavoratore)
        GroupBox4.Controls.Add(Me.sesso_lavoratore)
        GroupBox4.Controls.Add(Me.codice_istat_LAVORATORE)
        GroupBox4.Controls.Add(Me.professione_lavoratore)
        GroupBox4.Controls.Add(Me.codfisc_lavoratore)
        GroupBox4.Controls.Add(Me.nome_lavoratore)
        GroupBox4.Controls.Add(Me.cognome_nubile_LAVORATORE)
        GroupBox4.Controls.Add(Me.cognome_lavoratore)
        GroupBox4.Controls.Add(Me.assicurato_inps)
        GroupBox4.Location = New System.Drawing.Point(6, 7)
        GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        GroupBox4.Size = New System.Drawing.Size(1144, 682)
        GroupBox4.TabIndex = 2
        GroupBox4.TabStop = False
        GroupBox4.Text = "DATI ANAGRAFICI LAVORATORE"
        'trattenuta_del_quinto
        trattenuta_del_quinto.Enabled = False
        trattenuta_del_quinto.Location = New System.Drawing.Point(1042, 648)
        trattenuta_del_quinto.Margin = New System.Windows.Forms.Padding(2)
        trattenuta_del_quinto.Name = "trattenuta_del_quinto"
        trattenuta_del_quinto.Size = New System.Drawing.Size(42, 22)
        trattenuta_del_quinto.TabIndex = 111
        trattenuta_del_quinto.Text = "0"
        'Label160
        Label160.AutoSize = True
        Label160.Enabled = False
        Label160.Location = New System.Drawing.Point(706, 650)
        Label160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(338, 17)
        Label160.TabIndex = 110
        Label160.Text = "pignoramento presso terzi ex artt.543 e ss. c.p.c (%)"
        'arrotonda_netto_contributi_lavoratore
        arrotonda_netto_contributi_lavoratore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        arrotonda_netto_contributi_lavoratore.AutoSize = True
        arrotonda_netto_contributi_lavoratore.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        arrotonda_netto_contributi_lavoratore.Enabled = False
        arrotonda_netto_contributi_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        arrotonda_netto_contributi_lavoratore.Location = New System.Drawing.Point(778, 616)
        arrotonda_netto_contributi_lavoratore.Margin = New System.Windows.Forms.Padding(2)
        arrotonda_netto_contributi_lavoratore.Name = "arrotonda_netto_contributi_lavoratore"
        arrotonda_netto_contributi_lavoratore.Size = New System.Drawing.Size(306, 21)
        arrotonda_netto_contributi_lavoratore.TabIndex = 100
        arrotonda_netto_contributi_lavoratore.Text = "arrotonda retr. netta quota contr. lavoratore"
        arrotonda_netto_contributi_lavoratore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        arrotonda_netto_contributi_lavoratore.UseVisualStyleBackColor = True
        'Label158
        Label158.Enabled = False
        Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label158.Location = New System.Drawing.Point(259, 627)
        Label158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(118, 16)
        Label158.TabIndex = 99
        Label158.Text = "qualifica:"
        'qualifica
        qualifica.Enabled = False
        qualifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        qualifica.Location = New System.Drawing.Point(256, 650)
        qualifica.Margin = New System.Windows.Forms.Padding(2)
        qualifica.MaxLength = 100
        qualifica.Name = "qualifica"
        qualifica.Size = New System.Drawing.Size(440, 23)
        qualifica.TabIndex = 98
        'GroupBox15 domicilio lavoratore
        GroupBox15.Controls.Add(Me.Label13)
        GroupBox15.Controls.Add(Me.Label25)
        GroupBox15.Controls.Add(Me.Label26)
        GroupBox15.Controls.Add(Me.Label64)
        GroupBox15.Controls.Add(Me.NUM_CIV_lettera_LAVORATORE_DOMICILIO)
        GroupBox15.Controls.Add(Me.NUM_CIV_LAVORATORE_DOMICILIO)
        GroupBox15.Controls.Add(Me.cap_lavoratore_DOMICILIO)
        GroupBox15.Controls.Add(Me.provincia_lavoratore_DOMICILIO)
        GroupBox15.Controls.Add(Me.citta_lavoratore_DOMICILIO)
        GroupBox15.Controls.Add(Me.indirizzo_lavoratore_DOMICILIO)
        GroupBox15.Controls.Add(Me.Label65)
        GroupBox15.Controls.Add(Me.Label66)
        GroupBox15.Enabled = False
        GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox15.Location = New System.Drawing.Point(19, 194)
        GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        GroupBox15.Size = New System.Drawing.Size(1126, 78)
        GroupBox15.TabIndex = 95
        GroupBox15.TabStop = False
        GroupBox15.Text = "DOMICILIO"
        'Label13
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(1032, 26)
        Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(12, 17)
        Label13.TabIndex = 64
        Label13.Text = "/"
        Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label25
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(857, 26)
        Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(95, 17)
        Label25.TabIndex = 63
        Label25.Text = "numero civico"
        Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label26
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(1024, 51)
        Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(Max, 17)
        Label26.TabIndex = 59
        Label26.Text = "cap"
        Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label64
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(890, 51)
        Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(65, 17)
        Label64.TabIndex = 58
        Label64.Text = "provincia"
        Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        'NUM_CIV_lettera_LAVORATORE_DOMICILIO
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.Location = New System.Drawing.Point(1058, 26)
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.MaxLength = 1
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.Name = "NUM_CIV_lettera_LAVORATORE_DOMICILIO"
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        NUM_CIV_lettera_LAVORATORE_DOMICILIO.TabIndex = 19
        'NUM_CIV_LAVORATORE_DOMICILIO
        NUM_CIV_LAVORATORE_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUM_CIV_LAVORATORE_DOMICILIO.Location = New System.Drawing.Point(958, 26)
        NUM_CIV_LAVORATORE_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        NUM_CIV_LAVORATORE_DOMICILIO.MaxLength = 50
        NUM_CIV_LAVORATORE_DOMICILIO.Name = "NUM_CIV_LAVORATORE_DOMICILIO"
        NUM_CIV_LAVORATORE_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        NUM_CIV_LAVORATORE_DOMICILIO.TabIndex = 18
        'cap_lavoratore_DOMICILIO
        cap_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        cap_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cap_lavoratore_DOMICILIO.Location = New System.Drawing.Point(1058, 51)
        cap_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        cap_lavoratore_DOMICILIO.MaxLength = 10
        cap_lavoratore_DOMICILIO.Name = "cap_lavoratore_DOMICILIO"
        cap_lavoratore_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        cap_lavoratore_DOMICILIO.TabIndex = 17
        'provincia_lavoratore_DOMICILIO
        provincia_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        provincia_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        provincia_lavoratore_DOMICILIO.Location = New System.Drawing.Point(958, 51)
        provincia_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        provincia_lavoratore_DOMICILIO.MaxLength = 2
        provincia_lavoratore_DOMICILIO.Name = "provincia_lavoratore_DOMICILIO"
        provincia_lavoratore_DOMICILIO.Size = New System.Drawing.Size(62, 23)
        provincia_lavoratore_DOMICILIO.TabIndex = 16
        'citta_lavoratore_DOMICILIO
        citta_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        citta_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        citta_lavoratore_DOMICILIO.Location = New System.Drawing.Point(114, 50)
        citta_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        citta_lavoratore_DOMICILIO.MaxLength = 40
        citta_lavoratore_DOMICILIO.Name = "citta_lavoratore_DOMICILIO"
        citta_lavoratore_DOMICILIO.Size = New System.Drawing.Size(574, 23)
        citta_lavoratore_DOMICILIO.TabIndex = 8
        'indirizzo_lavoratore_DOMICILIO
        indirizzo_lavoratore_DOMICILIO.BackColor = System.Drawing.Color.White
        indirizzo_lavoratore_DOMICILIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        indirizzo_lavoratore_DOMICILIO.Location = New System.Drawing.Point(114, 24)
        indirizzo_lavoratore_DOMICILIO.Margin = New System.Windows.Forms.Padding(2)
        indirizzo_lavoratore_DOMICILIO.MaxLength = 100
        indirizzo_lavoratore_DOMICILIO.Name = "indirizzo_lavoratore_DOMICILIO"
        indirizzo_lavoratore_DOMICILIO.Size = New System.Drawing.Size(574, 23)
        indirizzo_lavoratore_DOMICILIO.TabIndex = 7
        'Label65
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(-14, 52)
        Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(118, 16)
        Label65.TabIndex = 35
        Label65.Text = "città"
        Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label66
        Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.Location = New System.Drawing.Point(-14, 28)
        Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(118, 16)
        Label66.TabIndex = 34
        Label66.Text = "indirizzo"
        Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        'GroupBox16 residenza lavoratore
        GroupBox16.Controls.Add(Me.Label67)
        GroupBox16.Controls.Add(Me.Label68)
        GroupBox16.Controls.Add(Me.Label70)
        GroupBox16.Controls.Add(Me.Label71)
        GroupBox16.Controls.Add(Me.NUM_CIV_lettera_LAVORATORE)
        GroupBox16.Controls.Add(Me.NUM_CIV_LAVORATORE)
        GroupBox16.Controls.Add(Me.cap_lavoratore)
        GroupBox16.Controls.Add(Me.provincia_lavoratore)
        GroupBox16.Controls.Add(Me.citta_lavoratore)
        GroupBox16.Controls.Add(Me.indirizzo_lavoratore)
        GroupBox16.Controls.Add(Me.Label87)
        GroupBox16.Controls.Add(Me.Label88)
        GroupBox16.Enabled = False
        GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox16.Location = New System.Drawing.Point(19, 104)
        GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        GroupBox16.Size = New System.Drawing.Size(1126, 78)
        GroupBox16.TabIndex = 94
        GroupBox16.TabStop = False
        GroupBox16.Text = "RESIDENZA"
        'Label67
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(1032, 26)
        Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(12, 17)
        Label67.TabIndex = 64
        Label67.Text = "/"
        Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label68
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.Location = New System.Drawing.Point(857, 26)
        Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(95, 17)
        Label68.TabIndex = 63
        Label68.Text = "numero civico"
        Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label70
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(1024, 51)
        Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(Max, 17)
        Label70.TabIndex = 59
        Label70.Text = "cap"
        Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label71
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(890, 51)
        Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(65, 17)
        Label71.TabIndex = 58
        Label71.Text = "provincia"
        Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        'NUM_CIV_lettera_LAVORATORE
        NUM_CIV_lettera_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
