<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EDIT_CREATE_DATORE
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EDIT_CREATE_DATORE))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.FAX_DATORE2 = New System.Windows.Forms.MaskedTextBox
        Me.TEL_CELL_DATORE2 = New System.Windows.Forms.MaskedTextBox
        Me.TEL_CASA_DATORE2 = New System.Windows.Forms.MaskedTextBox
        Me.COPIA_INDIRIZZO = New System.Windows.Forms.Button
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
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
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.fax_datore = New System.Windows.Forms.MaskedTextBox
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
        Me.email_datore = New System.Windows.Forms.TextBox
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
        Me.COMMAND2 = New System.Windows.Forms.Button
        Me.COMMAND1 = New System.Windows.Forms.Button
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FAX_DATORE2)
        Me.GroupBox3.Controls.Add(Me.TEL_CELL_DATORE2)
        Me.GroupBox3.Controls.Add(Me.TEL_CASA_DATORE2)
        Me.GroupBox3.Controls.Add(Me.COPIA_INDIRIZZO)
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
        Me.GroupBox3.Location = New System.Drawing.Point(48, 1159)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(2289, 332)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "INDIRIZZO C/O DOVE INVIARE I BOLLETTINI INPS"
        '
        'FAX_DATORE2
        '
        Me.FAX_DATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAX_DATORE2.Location = New System.Drawing.Point(1866, 230)
        Me.FAX_DATORE2.Mask = "0000/00000000000"
        Me.FAX_DATORE2.Name = "FAX_DATORE2"
        Me.FAX_DATORE2.Size = New System.Drawing.Size(411, 38)
        Me.FAX_DATORE2.TabIndex = 63
        '
        'TEL_CELL_DATORE2
        '
        Me.TEL_CELL_DATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CELL_DATORE2.Location = New System.Drawing.Point(1866, 180)
        Me.TEL_CELL_DATORE2.Mask = "0000/00000000000"
        Me.TEL_CELL_DATORE2.Name = "TEL_CELL_DATORE2"
        Me.TEL_CELL_DATORE2.Size = New System.Drawing.Size(411, 38)
        Me.TEL_CELL_DATORE2.TabIndex = 62
        '
        'TEL_CASA_DATORE2
        '
        Me.TEL_CASA_DATORE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CASA_DATORE2.Location = New System.Drawing.Point(1866, 127)
        Me.TEL_CASA_DATORE2.Mask = "0000/00000000000"
        Me.TEL_CASA_DATORE2.Name = "TEL_CASA_DATORE2"
        Me.TEL_CASA_DATORE2.Size = New System.Drawing.Size(411, 38)
        Me.TEL_CASA_DATORE2.TabIndex = 61
        '
        'COPIA_INDIRIZZO
        '
        Me.COPIA_INDIRIZZO.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.COPIA_INDIRIZZO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.COPIA_INDIRIZZO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COPIA_INDIRIZZO.Location = New System.Drawing.Point(1858, 37)
        Me.COPIA_INDIRIZZO.Name = "COPIA_INDIRIZZO"
        Me.COPIA_INDIRIZZO.Size = New System.Drawing.Size(411, 60)
        Me.COPIA_INDIRIZZO.TabIndex = 15
        Me.COPIA_INDIRIZZO.Text = "copia dati da anagrafica"
        Me.COPIA_INDIRIZZO.UseVisualStyleBackColor = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(418, 229)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(61, 32)
        Me.Label62.TabIndex = 60
        Me.Label62.Text = "cap"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(1572, 227)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(270, 32)
        Me.Label59.TabIndex = 58
        Me.Label59.Text = "fax"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(1572, 177)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(270, 32)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "telefono cellulare"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(1572, 127)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(270, 32)
        Me.Label61.TabIndex = 56
        Me.Label61.Text = "telefono"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(42, 77)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(192, 32)
        Me.Label44.TabIndex = 41
        Me.Label44.Text = "C/O"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(42, 229)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(192, 32)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "provincia"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(42, 177)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(192, 32)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "città"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(42, 127)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(192, 32)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = "indirizzo"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cap_datore2
        '
        Me.cap_datore2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cap_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_datore2.Location = New System.Drawing.Point(498, 227)
        Me.cap_datore2.MaxLength = 10
        Me.cap_datore2.Name = "cap_datore2"
        Me.cap_datore2.Size = New System.Drawing.Size(120, 41)
        Me.cap_datore2.TabIndex = 31
        '
        'provincia_datore2
        '
        Me.provincia_datore2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.provincia_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_datore2.Location = New System.Drawing.Point(261, 227)
        Me.provincia_datore2.MaxLength = 2
        Me.provincia_datore2.Name = "provincia_datore2"
        Me.provincia_datore2.Size = New System.Drawing.Size(120, 41)
        Me.provincia_datore2.TabIndex = 30
        '
        'citta_datore2
        '
        Me.citta_datore2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.citta_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_datore2.Location = New System.Drawing.Point(261, 177)
        Me.citta_datore2.MaxLength = 40
        Me.citta_datore2.Name = "citta_datore2"
        Me.citta_datore2.Size = New System.Drawing.Size(516, 41)
        Me.citta_datore2.TabIndex = 29
        '
        'indirizzo_datore2
        '
        Me.indirizzo_datore2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.indirizzo_datore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_datore2.Location = New System.Drawing.Point(261, 127)
        Me.indirizzo_datore2.MaxLength = 100
        Me.indirizzo_datore2.Name = "indirizzo_datore2"
        Me.indirizzo_datore2.Size = New System.Drawing.Size(1143, 41)
        Me.indirizzo_datore2.TabIndex = 28
        '
        'c_o_datore
        '
        Me.c_o_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c_o_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_o_datore.Location = New System.Drawing.Point(261, 77)
        Me.c_o_datore.MaxLength = 150
        Me.c_o_datore.Name = "c_o_datore"
        Me.c_o_datore.Size = New System.Drawing.Size(1143, 41)
        Me.c_o_datore.TabIndex = 27
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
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
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.fax_datore)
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
        Me.GroupBox2.Controls.Add(Me.email_datore)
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
        Me.GroupBox2.Location = New System.Drawing.Point(48, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(2289, 1077)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATI ANAGRAFICI DATORE DI LAVORO"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(2232, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 54)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'scadenza_documento_datore
        '
        Me.scadenza_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_documento_datore.Location = New System.Drawing.Point(969, 1003)
        Me.scadenza_documento_datore.Mask = "00/00/0000"
        Me.scadenza_documento_datore.Name = "scadenza_documento_datore"
        Me.scadenza_documento_datore.Size = New System.Drawing.Size(179, 38)
        Me.scadenza_documento_datore.TabIndex = 66
        Me.scadenza_documento_datore.ValidatingType = GetType(Date)
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(1241, 220)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(154, 32)
        Me.Label63.TabIndex = 65
        Me.Label63.Text = "nazionalità"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(2099, 448)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 32)
        Me.Label58.TabIndex = 64
        Me.Label58.Text = "/"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(1757, 448)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(190, 32)
        Me.Label57.TabIndex = 63
        Me.Label57.Text = "numero civico"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(1303, 320)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 32)
        Me.Label54.TabIndex = 62
        Me.Label54.Text = "sesso"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(1229, 270)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(163, 32)
        Me.Label55.TabIndex = 61
        Me.Label55.Text = "professione"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(1535, 321)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(187, 32)
        Me.Label56.TabIndex = 60
        Me.Label56.Text = "codice fiscale"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(2085, 498)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 32)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "cap"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1822, 498)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 32)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "provincia"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(816, 1007)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(137, 32)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "scadenza"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(842, 964)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(111, 32)
        Me.Label45.TabIndex = 56
        Me.Label45.Text = "numero"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(1592, 775)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(250, 32)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "fax"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(1592, 825)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(250, 32)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "e.mail"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1592, 731)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(250, 32)
        Me.Label48.TabIndex = 53
        Me.Label48.Text = "telefono cellulare"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1592, 675)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(250, 32)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "telefono ufficio"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1592, 625)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(250, 32)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "telefono"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fax_datore
        '
        Me.fax_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fax_datore.Location = New System.Drawing.Point(1858, 775)
        Me.fax_datore.Mask = "0000/00000000000"
        Me.fax_datore.Name = "fax_datore"
        Me.fax_datore.Size = New System.Drawing.Size(411, 38)
        Me.fax_datore.TabIndex = 50
        '
        'tel_cell_datore
        '
        Me.tel_cell_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_cell_datore.Location = New System.Drawing.Point(1858, 725)
        Me.tel_cell_datore.Mask = "0000/00000000000"
        Me.tel_cell_datore.Name = "tel_cell_datore"
        Me.tel_cell_datore.Size = New System.Drawing.Size(411, 38)
        Me.tel_cell_datore.TabIndex = 49
        '
        'tel_uff_datore
        '
        Me.tel_uff_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_uff_datore.Location = New System.Drawing.Point(1858, 675)
        Me.tel_uff_datore.Mask = "0000/00000000000"
        Me.tel_uff_datore.Name = "tel_uff_datore"
        Me.tel_uff_datore.Size = New System.Drawing.Size(411, 38)
        Me.tel_uff_datore.TabIndex = 48
        '
        'tel_casa_datore
        '
        Me.tel_casa_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_casa_datore.Location = New System.Drawing.Point(1858, 625)
        Me.tel_casa_datore.Mask = "0000/00000000000"
        Me.tel_casa_datore.Name = "tel_casa_datore"
        Me.tel_casa_datore.Size = New System.Drawing.Size(411, 38)
        Me.tel_casa_datore.TabIndex = 46
        '
        'datore_patrono
        '
        Me.datore_patrono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datore_patrono.Location = New System.Drawing.Point(259, 825)
        Me.datore_patrono.Mask = "00/00"
        Me.datore_patrono.Name = "datore_patrono"
        Me.datore_patrono.Size = New System.Drawing.Size(179, 38)
        Me.datore_patrono.TabIndex = 45
        Me.datore_patrono.ValidatingType = GetType(Date)
        '
        'natoil_datore
        '
        Me.natoil_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoil_datore.Location = New System.Drawing.Point(260, 625)
        Me.natoil_datore.Mask = "00/00/0000"
        Me.natoil_datore.Name = "natoil_datore"
        Me.natoil_datore.Size = New System.Drawing.Size(171, 38)
        Me.natoil_datore.TabIndex = 44
        Me.natoil_datore.ValidatingType = GetType(Date)
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 1006)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(235, 32)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "rilasicato da"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 959)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(235, 32)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "doc. identità"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 825)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(235, 32)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "festività patrono"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 725)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(235, 32)
        Me.Label37.TabIndex = 40
        Me.Label37.Text = "stato"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 675)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(235, 32)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "provincia"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(467, 625)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(118, 32)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "nata/o a"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 625)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(235, 32)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "nata/o il"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 775)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(235, 32)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "codice ISTAT"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 498)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(235, 32)
        Me.Label32.TabIndex = 35
        Me.Label32.Text = "città"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 448)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(235, 32)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "indirizzo"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 320)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(235, 32)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "nome"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 270)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(235, 32)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "(da nubile)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 220)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(235, 32)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "cognome"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(259, 111)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(373, 32)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "denominazione (se azienda)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numero_documento_datore
        '
        Me.numero_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_documento_datore.Location = New System.Drawing.Point(969, 953)
        Me.numero_documento_datore.MaxLength = 50
        Me.numero_documento_datore.Name = "numero_documento_datore"
        Me.numero_documento_datore.Size = New System.Drawing.Size(426, 38)
        Me.numero_documento_datore.TabIndex = 29
        '
        'rilasciato_documento_datore
        '
        Me.rilasciato_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rilasciato_documento_datore.Location = New System.Drawing.Point(259, 1003)
        Me.rilasciato_documento_datore.MaxLength = 50
        Me.rilasciato_documento_datore.Name = "rilasciato_documento_datore"
        Me.rilasciato_documento_datore.Size = New System.Drawing.Size(518, 38)
        Me.rilasciato_documento_datore.TabIndex = 28
        '
        'tipo_documento_datore
        '
        Me.tipo_documento_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipo_documento_datore.Location = New System.Drawing.Point(259, 956)
        Me.tipo_documento_datore.MaxLength = 50
        Me.tipo_documento_datore.Name = "tipo_documento_datore"
        Me.tipo_documento_datore.Size = New System.Drawing.Size(518, 38)
        Me.tipo_documento_datore.TabIndex = 27
        '
        'email_datore
        '
        Me.email_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email_datore.Location = New System.Drawing.Point(1858, 825)
        Me.email_datore.MaxLength = 50
        Me.email_datore.Name = "email_datore"
        Me.email_datore.Size = New System.Drawing.Size(411, 38)
        Me.email_datore.TabIndex = 25
        '
        'stato_datore
        '
        Me.stato_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stato_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stato_datore.Location = New System.Drawing.Point(1408, 220)
        Me.stato_datore.MaxLength = 50
        Me.stato_datore.Name = "stato_datore"
        Me.stato_datore.Size = New System.Drawing.Size(869, 38)
        Me.stato_datore.TabIndex = 20
        '
        'NUM_CIV_lettera_datore
        '
        Me.NUM_CIV_lettera_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_lettera_datore.Location = New System.Drawing.Point(2152, 448)
        Me.NUM_CIV_lettera_datore.MaxLength = 1
        Me.NUM_CIV_lettera_datore.Name = "NUM_CIV_lettera_datore"
        Me.NUM_CIV_lettera_datore.Size = New System.Drawing.Size(120, 38)
        Me.NUM_CIV_lettera_datore.TabIndex = 19
        '
        'NUM_CIV_datore
        '
        Me.NUM_CIV_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_CIV_datore.Location = New System.Drawing.Point(1959, 448)
        Me.NUM_CIV_datore.MaxLength = 50
        Me.NUM_CIV_datore.Name = "NUM_CIV_datore"
        Me.NUM_CIV_datore.Size = New System.Drawing.Size(120, 38)
        Me.NUM_CIV_datore.TabIndex = 18
        '
        'cap_datore
        '
        Me.cap_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cap_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap_datore.Location = New System.Drawing.Point(2152, 498)
        Me.cap_datore.MaxLength = 10
        Me.cap_datore.Name = "cap_datore"
        Me.cap_datore.Size = New System.Drawing.Size(120, 38)
        Me.cap_datore.TabIndex = 17
        '
        'provincia_datore
        '
        Me.provincia_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.provincia_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provincia_datore.Location = New System.Drawing.Point(1959, 498)
        Me.provincia_datore.MaxLength = 2
        Me.provincia_datore.Name = "provincia_datore"
        Me.provincia_datore.Size = New System.Drawing.Size(120, 38)
        Me.provincia_datore.TabIndex = 16
        '
        'nato_stato_datore
        '
        Me.nato_stato_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_stato_datore.Location = New System.Drawing.Point(259, 725)
        Me.nato_stato_datore.MaxLength = 50
        Me.nato_stato_datore.Name = "nato_stato_datore"
        Me.nato_stato_datore.Size = New System.Drawing.Size(518, 38)
        Me.nato_stato_datore.TabIndex = 14
        '
        'nato_provincia_datore
        '
        Me.nato_provincia_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_provincia_datore.Location = New System.Drawing.Point(259, 675)
        Me.nato_provincia_datore.MaxLength = 2
        Me.nato_provincia_datore.Name = "nato_provincia_datore"
        Me.nato_provincia_datore.Size = New System.Drawing.Size(518, 38)
        Me.nato_provincia_datore.TabIndex = 13
        '
        'natoa_datore
        '
        Me.natoa_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoa_datore.Location = New System.Drawing.Point(602, 625)
        Me.natoa_datore.MaxLength = 40
        Me.natoa_datore.Name = "natoa_datore"
        Me.natoa_datore.Size = New System.Drawing.Size(802, 38)
        Me.natoa_datore.TabIndex = 12
        '
        'sesso_datore
        '
        Me.sesso_datore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sesso_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesso_datore.FormattingEnabled = True
        Me.sesso_datore.Items.AddRange(New Object() {"F", "M"})
        Me.sesso_datore.Location = New System.Drawing.Point(1408, 320)
        Me.sesso_datore.Name = "sesso_datore"
        Me.sesso_datore.Size = New System.Drawing.Size(112, 39)
        Me.sesso_datore.TabIndex = 10
        '
        'codice_istat_datore
        '
        Me.codice_istat_datore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codice_istat_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_istat_datore.FormattingEnabled = True
        Me.codice_istat_datore.Location = New System.Drawing.Point(259, 775)
        Me.codice_istat_datore.Name = "codice_istat_datore"
        Me.codice_istat_datore.Size = New System.Drawing.Size(521, 39)
        Me.codice_istat_datore.TabIndex = 9
        '
        'citta_datore
        '
        Me.citta_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.citta_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta_datore.Location = New System.Drawing.Point(259, 498)
        Me.citta_datore.MaxLength = 40
        Me.citta_datore.Name = "citta_datore"
        Me.citta_datore.Size = New System.Drawing.Size(1145, 38)
        Me.citta_datore.TabIndex = 8
        '
        'indirizzo_datore
        '
        Me.indirizzo_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.indirizzo_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indirizzo_datore.Location = New System.Drawing.Point(259, 448)
        Me.indirizzo_datore.MaxLength = 100
        Me.indirizzo_datore.Name = "indirizzo_datore"
        Me.indirizzo_datore.Size = New System.Drawing.Size(1145, 38)
        Me.indirizzo_datore.TabIndex = 7
        '
        'professione_datore
        '
        Me.professione_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.professione_datore.Location = New System.Drawing.Point(1408, 270)
        Me.professione_datore.MaxLength = 50
        Me.professione_datore.Name = "professione_datore"
        Me.professione_datore.Size = New System.Drawing.Size(869, 38)
        Me.professione_datore.TabIndex = 6
        '
        'codfisc_datore
        '
        Me.codfisc_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.codfisc_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codfisc_datore.Location = New System.Drawing.Point(1738, 320)
        Me.codfisc_datore.MaxLength = 16
        Me.codfisc_datore.Name = "codfisc_datore"
        Me.codfisc_datore.Size = New System.Drawing.Size(488, 38)
        Me.codfisc_datore.TabIndex = 5
        '
        'nome_datore
        '
        Me.nome_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nome_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome_datore.Location = New System.Drawing.Point(259, 320)
        Me.nome_datore.MaxLength = 100
        Me.nome_datore.Name = "nome_datore"
        Me.nome_datore.Size = New System.Drawing.Size(780, 38)
        Me.nome_datore.TabIndex = 4
        '
        'cognome_nubile_datore
        '
        Me.cognome_nubile_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_nubile_datore.Location = New System.Drawing.Point(259, 270)
        Me.cognome_nubile_datore.MaxLength = 50
        Me.cognome_nubile_datore.Name = "cognome_nubile_datore"
        Me.cognome_nubile_datore.Size = New System.Drawing.Size(780, 38)
        Me.cognome_nubile_datore.TabIndex = 3
        '
        'cognome_datore
        '
        Me.cognome_datore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cognome_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_datore.Location = New System.Drawing.Point(259, 220)
        Me.cognome_datore.MaxLength = 50
        Me.cognome_datore.Name = "cognome_datore"
        Me.cognome_datore.Size = New System.Drawing.Size(780, 38)
        Me.cognome_datore.TabIndex = 2
        '
        'denominazione_datore
        '
        Me.denominazione_datore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.denominazione_datore.Location = New System.Drawing.Point(259, 146)
        Me.denominazione_datore.MaxLength = 50
        Me.denominazione_datore.Name = "denominazione_datore"
        Me.denominazione_datore.Size = New System.Drawing.Size(2018, 38)
        Me.denominazione_datore.TabIndex = 1
        '
        'persona_fisica
        '
        Me.persona_fisica.AutoSize = True
        Me.persona_fisica.Checked = True
        Me.persona_fisica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.persona_fisica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.persona_fisica.Location = New System.Drawing.Point(257, 49)
        Me.persona_fisica.Name = "persona_fisica"
        Me.persona_fisica.Size = New System.Drawing.Size(229, 36)
        Me.persona_fisica.TabIndex = 0
        Me.persona_fisica.Text = "persona fisica"
        Me.persona_fisica.UseVisualStyleBackColor = True
        '
        'COMMAND2
        '
        Me.COMMAND2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.COMMAND2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.COMMAND2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND2.Location = New System.Drawing.Point(1906, 1521)
        Me.COMMAND2.Name = "COMMAND2"
        Me.COMMAND2.Size = New System.Drawing.Size(411, 60)
        Me.COMMAND2.TabIndex = 61
        Me.COMMAND2.Text = "ESCI SENZA SALVARE"
        Me.COMMAND2.UseVisualStyleBackColor = False
        '
        'COMMAND1
        '
        Me.COMMAND1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.COMMAND1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.COMMAND1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND1.Location = New System.Drawing.Point(1442, 1521)
        Me.COMMAND1.Name = "COMMAND1"
        Me.COMMAND1.Size = New System.Drawing.Size(411, 60)
        Me.COMMAND1.TabIndex = 62
        Me.COMMAND1.Text = "SALVA MODIFICHE"
        Me.COMMAND1.UseVisualStyleBackColor = False
        '
        'EDIT_CREATE_DATORE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(2393, 1621)
        Me.ControlBox = False
        Me.Controls.Add(Me.COMMAND1)
        Me.Controls.Add(Me.COMMAND2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EDIT_CREATE_DATORE"
        Me.RightToLeftLayout = True
        Me.Text = "crea/modifica DATORE DI LAVORO"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cap_datore2 As System.Windows.Forms.TextBox
    Friend WithEvents provincia_datore2 As System.Windows.Forms.TextBox
    Friend WithEvents citta_datore2 As System.Windows.Forms.TextBox
    Friend WithEvents indirizzo_datore2 As System.Windows.Forms.TextBox
    Friend WithEvents c_o_datore As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents scadenza_documento_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents fax_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_cell_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_uff_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tel_casa_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents datore_patrono As System.Windows.Forms.MaskedTextBox
    Friend WithEvents natoil_datore As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numero_documento_datore As System.Windows.Forms.TextBox
    Friend WithEvents rilasciato_documento_datore As System.Windows.Forms.TextBox
    Friend WithEvents tipo_documento_datore As System.Windows.Forms.TextBox
    Friend WithEvents email_datore As System.Windows.Forms.TextBox
    Friend WithEvents stato_datore As System.Windows.Forms.TextBox
    Friend WithEvents NUM_CIV_lettera_datore As System.Windows.Forms.TextBox
    Friend WithEvents NUM_CIV_datore As System.Windows.Forms.TextBox
    Friend WithEvents cap_datore As System.Windows.Forms.TextBox
    Friend WithEvents provincia_datore As System.Windows.Forms.TextBox
    Friend WithEvents nato_stato_datore As System.Windows.Forms.TextBox
    Friend WithEvents nato_provincia_datore As System.Windows.Forms.TextBox
    Friend WithEvents natoa_datore As System.Windows.Forms.TextBox
    Friend WithEvents sesso_datore As System.Windows.Forms.ComboBox
    Friend WithEvents codice_istat_datore As System.Windows.Forms.ComboBox
    Friend WithEvents citta_datore As System.Windows.Forms.TextBox
    Friend WithEvents indirizzo_datore As System.Windows.Forms.TextBox
    Friend WithEvents professione_datore As System.Windows.Forms.TextBox
    Friend WithEvents codfisc_datore As System.Windows.Forms.TextBox
    Friend WithEvents nome_datore As System.Windows.Forms.TextBox
    Friend WithEvents cognome_nubile_datore As System.Windows.Forms.TextBox
    Friend WithEvents cognome_datore As System.Windows.Forms.TextBox
    Friend WithEvents denominazione_datore As System.Windows.Forms.TextBox
    Friend WithEvents persona_fisica As System.Windows.Forms.CheckBox
    Friend WithEvents COPIA_INDIRIZZO As System.Windows.Forms.Button
    Friend WithEvents COMMAND2 As System.Windows.Forms.Button
    Friend WithEvents COMMAND1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FAX_DATORE2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TEL_CELL_DATORE2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TEL_CASA_DATORE2 As System.Windows.Forms.MaskedTextBox
End Class
