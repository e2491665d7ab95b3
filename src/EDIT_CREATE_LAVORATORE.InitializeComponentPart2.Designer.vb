Partial Class EDIT_CREATE_LAVORATORE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'tel_uff_lavoratore
        '
        Me.tel_uff_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_uff_lavoratore.Location = New System.Drawing.Point(932, 319)
        Me.tel_uff_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tel_uff_lavoratore.Mask = "0000/0000000000"
        Me.tel_uff_lavoratore.Name = "tel_uff_lavoratore"
        Me.tel_uff_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_uff_lavoratore.TabIndex = 91
        '
        'tel_casa_lavoratore
        '
        Me.tel_casa_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel_casa_lavoratore.Location = New System.Drawing.Point(932, 294)
        Me.tel_casa_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tel_casa_lavoratore.Mask = "0000/0000000000"
        Me.tel_casa_lavoratore.Name = "tel_casa_lavoratore"
        Me.tel_casa_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.tel_casa_lavoratore.TabIndex = 90
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1123, 76)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 28)
        Me.Button3.TabIndex = 89
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'badante
        '
        Me.badante.AutoSize = True
        Me.badante.Location = New System.Drawing.Point(132, 677)
        Me.badante.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.badante.Name = "badante"
        Me.badante.Size = New System.Drawing.Size(82, 21)
        Me.badante.TabIndex = 82
        Me.badante.Text = "Badante"
        Me.badante.UseVisualStyleBackColor = True
        '
        'colf_
        '
        Me.colf_.AutoSize = True
        Me.colf_.Checked = True
        Me.colf_.Location = New System.Drawing.Point(132, 650)
        Me.colf_.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.colf_.Name = "colf_"
        Me.colf_.Size = New System.Drawing.Size(53, 21)
        Me.colf_.TabIndex = 81
        Me.colf_.TabStop = True
        Me.colf_.Text = "Colf"
        Me.colf_.UseVisualStyleBackColor = True
        '
        'emersione
        '
        Me.emersione.AutoSize = True
        Me.emersione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emersione.Location = New System.Drawing.Point(132, 625)
        Me.emersione.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.emersione.Name = "emersione"
        Me.emersione.Size = New System.Drawing.Size(273, 21)
        Me.emersione.TabIndex = 78
        Me.emersione.Text = "emersione lavoro irreg. art.33L.189/02"
        Me.emersione.UseVisualStyleBackColor = True
        '
        'pensione
        '
        Me.pensione.AutoSize = True
        Me.pensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pensione.Location = New System.Drawing.Point(132, 598)
        Me.pensione.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.pensione.Name = "pensione"
        Me.pensione.Size = New System.Drawing.Size(150, 21)
        Me.pensione.TabIndex = 77
        Me.pensione.Text = "titolare di pensione"
        Me.pensione.UseVisualStyleBackColor = True
        '
        'scadenza_permesso
        '
        Me.scadenza_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_permesso.Location = New System.Drawing.Point(487, 539)
        Me.scadenza_permesso.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.scadenza_permesso.Mask = "00/00/0000"
        Me.scadenza_permesso.Name = "scadenza_permesso"
        Me.scadenza_permesso.Size = New System.Drawing.Size(92, 23)
        Me.scadenza_permesso.TabIndex = 76
        Me.scadenza_permesso.ValidatingType = GetType(Date)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(410, 541)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(69, 17)
        Me.Label93.TabIndex = 75
        Me.Label93.Text = "scadenza"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(19, 425)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(99, 17)
        Me.Label94.TabIndex = 74
        Me.Label94.Text = "cod.rapp.INPS"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(6, 540)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(118, 17)
        Me.Label95.TabIndex = 73
        Me.Label95.Text = "rilasicato da"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(6, 516)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(118, 17)
        Me.Label96.TabIndex = 72
        Me.Label96.Text = "perm. di sogg."
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'codice_INPS
        '
        Me.codice_INPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_INPS.Location = New System.Drawing.Point(132, 425)
        Me.codice_INPS.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.codice_INPS.MaxLength = 15
        Me.codice_INPS.Name = "codice_INPS"
        Me.codice_INPS.Size = New System.Drawing.Size(574, 23)
        Me.codice_INPS.TabIndex = 71
        '
        'rilasciato_permesso
        '
        Me.rilasciato_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rilasciato_permesso.Location = New System.Drawing.Point(132, 539)
        Me.rilasciato_permesso.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.rilasciato_permesso.MaxLength = 50
        Me.rilasciato_permesso.Name = "rilasciato_permesso"
        Me.rilasciato_permesso.Size = New System.Drawing.Size(262, 23)
        Me.rilasciato_permesso.TabIndex = 70
        '
        'numero_permesso
        '
        Me.numero_permesso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_permesso.Location = New System.Drawing.Point(132, 515)
        Me.numero_permesso.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.numero_permesso.MaxLength = 50
        Me.numero_permesso.Name = "numero_permesso"
        Me.numero_permesso.Size = New System.Drawing.Size(262, 23)
        Me.numero_permesso.TabIndex = 69
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 398)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(118, 17)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "codice ASL"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'codice_asl_LAVORATORE
        '
        Me.codice_asl_LAVORATORE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codice_asl_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_asl_LAVORATORE.FormattingEnabled = True
        Me.codice_asl_LAVORATORE.Location = New System.Drawing.Point(132, 398)
        Me.codice_asl_LAVORATORE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.codice_asl_LAVORATORE.Name = "codice_asl_LAVORATORE"
        Me.codice_asl_LAVORATORE.Size = New System.Drawing.Size(574, 25)
        Me.codice_asl_LAVORATORE.TabIndex = 67
        '
        'scadenza_documento_lavoratore
        '
        Me.scadenza_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadenza_documento_lavoratore.Location = New System.Drawing.Point(488, 484)
        Me.scadenza_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.scadenza_documento_lavoratore.Mask = "00/00/0000"
        Me.scadenza_documento_lavoratore.Name = "scadenza_documento_lavoratore"
        Me.scadenza_documento_lavoratore.Size = New System.Drawing.Size(92, 23)
        Me.scadenza_documento_lavoratore.TabIndex = 66
        Me.scadenza_documento_lavoratore.ValidatingType = GetType(Date)
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(624, 28)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(76, 17)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "nazionalità"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(654, 79)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 17)
        Me.Label67.TabIndex = 62
        Me.Label67.Text = "sesso"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(618, 54)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(82, 17)
        Me.Label68.TabIndex = 61
        Me.Label68.Text = "professione"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(770, 80)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(93, 17)
        Me.Label69.TabIndex = 60
        Me.Label69.Text = "codice fiscale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(412, 485)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 17)
        Me.Label72.TabIndex = 57
        Me.Label72.Text = "scadenza"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(424, 464)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(56, 17)
        Me.Label73.TabIndex = 56
        Me.Label73.Text = "numero"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(798, 376)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(125, 17)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "fax"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(798, 398)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(125, 17)
        Me.Label75.TabIndex = 54
        Me.Label75.Text = "e.mail"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(798, 350)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(125, 17)
        Me.Label76.TabIndex = 53
        Me.Label76.Text = "telefono cellulare"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(798, 321)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(125, 17)
        Me.Label77.TabIndex = 52
        Me.Label77.Text = "telefono ufficio"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(798, 295)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(125, 17)
        Me.Label78.TabIndex = 51
        Me.Label78.Text = "telefono"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'natoil_lavoratore
        '
        Me.natoil_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.natoil_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoil_lavoratore.Location = New System.Drawing.Point(132, 295)
        Me.natoil_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.natoil_lavoratore.Mask = "00/00/0000"
        Me.natoil_lavoratore.Name = "natoil_lavoratore"
        Me.natoil_lavoratore.Size = New System.Drawing.Size(88, 23)
        Me.natoil_lavoratore.TabIndex = 44
        Me.natoil_lavoratore.ValidatingType = GetType(Date)
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 484)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(118, 17)
        Me.Label79.TabIndex = 43
        Me.Label79.Text = "rilasciato da"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 461)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(118, 17)
        Me.Label80.TabIndex = 42
        Me.Label80.Text = "doc. identità"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 347)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(118, 17)
        Me.Label82.TabIndex = 40
        Me.Label82.Text = "stato"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 321)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(118, 17)
        Me.Label83.TabIndex = 39
        Me.Label83.Text = "provincia"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(236, 295)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(60, 17)
        Me.Label84.TabIndex = 38
        Me.Label84.Text = "nata/o a"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(6, 295)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(118, 17)
        Me.Label85.TabIndex = 37
        Me.Label85.Text = "nata/o il"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 373)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(118, 17)
        Me.Label86.TabIndex = 36
        Me.Label86.Text = "codice ISTAT"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 79)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(118, 17)
        Me.Label89.TabIndex = 33
        Me.Label89.Text = "nome"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(6, 54)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(118, 17)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "(del marito)"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 28)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(118, 17)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "cognome"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(130, -4)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(0, 17)
        Me.Label92.TabIndex = 30
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numero_documento_lavoratore
        '
        Me.numero_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_documento_lavoratore.Location = New System.Drawing.Point(488, 458)
        Me.numero_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.numero_documento_lavoratore.MaxLength = 50
        Me.numero_documento_lavoratore.Name = "numero_documento_lavoratore"
        Me.numero_documento_lavoratore.Size = New System.Drawing.Size(218, 23)
        Me.numero_documento_lavoratore.TabIndex = 29
        '
        'rilasciato_documento_lavoratore
        '
        Me.rilasciato_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rilasciato_documento_lavoratore.Location = New System.Drawing.Point(133, 484)
        Me.rilasciato_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.rilasciato_documento_lavoratore.MaxLength = 50
        Me.rilasciato_documento_lavoratore.Name = "rilasciato_documento_lavoratore"
        Me.rilasciato_documento_lavoratore.Size = New System.Drawing.Size(262, 23)
        Me.rilasciato_documento_lavoratore.TabIndex = 28
        '
        'tipo_documento_lavoratore
        '
        Me.tipo_documento_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipo_documento_lavoratore.Location = New System.Drawing.Point(133, 460)
        Me.tipo_documento_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tipo_documento_lavoratore.MaxLength = 50
        Me.tipo_documento_lavoratore.Name = "tipo_documento_lavoratore"
        Me.tipo_documento_lavoratore.Size = New System.Drawing.Size(262, 23)
        Me.tipo_documento_lavoratore.TabIndex = 27
        '
        'email_lavoratore
        '
        Me.email_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email_lavoratore.Location = New System.Drawing.Point(932, 398)
        Me.email_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.email_lavoratore.MaxLength = 50
        Me.email_lavoratore.Name = "email_lavoratore"
        Me.email_lavoratore.Size = New System.Drawing.Size(208, 23)
        Me.email_lavoratore.TabIndex = 25
        '
        'stato_lavoratore
        '
        Me.stato_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stato_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stato_lavoratore.Location = New System.Drawing.Point(707, 28)
        Me.stato_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.stato_lavoratore.MaxLength = 50
        Me.stato_lavoratore.Name = "stato_lavoratore"
        Me.stato_lavoratore.Size = New System.Drawing.Size(436, 23)
        Me.stato_lavoratore.TabIndex = 20
        '
        'nato_stato_lavoratore
        '
        Me.nato_stato_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_stato_lavoratore.Location = New System.Drawing.Point(132, 347)
        Me.nato_stato_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.nato_stato_lavoratore.MaxLength = 50
        Me.nato_stato_lavoratore.Name = "nato_stato_lavoratore"
        Me.nato_stato_lavoratore.Size = New System.Drawing.Size(573, 23)
        Me.nato_stato_lavoratore.TabIndex = 14
        '
        'nato_provincia_lavoratore
        '
        Me.nato_provincia_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nato_provincia_lavoratore.Location = New System.Drawing.Point(132, 321)
        Me.nato_provincia_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.nato_provincia_lavoratore.MaxLength = 2
        Me.nato_provincia_lavoratore.Name = "nato_provincia_lavoratore"
        Me.nato_provincia_lavoratore.Size = New System.Drawing.Size(88, 23)
        Me.nato_provincia_lavoratore.TabIndex = 13
        '
        'natoa_lavoratore
        '
        Me.natoa_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.natoa_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoa_lavoratore.Location = New System.Drawing.Point(304, 295)
        Me.natoa_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.natoa_lavoratore.MaxLength = 40
        Me.natoa_lavoratore.Name = "natoa_lavoratore"
        Me.natoa_lavoratore.Size = New System.Drawing.Size(403, 23)
        Me.natoa_lavoratore.TabIndex = 12
        '
        'sesso_lavoratore
        '
        Me.sesso_lavoratore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sesso_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesso_lavoratore.FormattingEnabled = True
        Me.sesso_lavoratore.Items.AddRange(New Object() {"F", "M"})
        Me.sesso_lavoratore.Location = New System.Drawing.Point(707, 79)
        Me.sesso_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.sesso_lavoratore.Name = "sesso_lavoratore"
        Me.sesso_lavoratore.Size = New System.Drawing.Size(58, 25)
        Me.sesso_lavoratore.TabIndex = 10
        '
        'codice_istat_LAVORATORE
        '
        Me.codice_istat_LAVORATORE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codice_istat_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codice_istat_LAVORATORE.FormattingEnabled = True
        Me.codice_istat_LAVORATORE.Location = New System.Drawing.Point(132, 373)
        Me.codice_istat_LAVORATORE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.codice_istat_LAVORATORE.Name = "codice_istat_LAVORATORE"
        Me.codice_istat_LAVORATORE.Size = New System.Drawing.Size(574, 25)
        Me.codice_istat_LAVORATORE.TabIndex = 9
        '
        'professione_lavoratore
        '
        Me.professione_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.professione_lavoratore.Location = New System.Drawing.Point(707, 54)
        Me.professione_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.professione_lavoratore.MaxLength = 50
        Me.professione_lavoratore.Name = "professione_lavoratore"
        Me.professione_lavoratore.Size = New System.Drawing.Size(436, 23)
        Me.professione_lavoratore.TabIndex = 6
        '
        'codfisc_lavoratore
        '
        Me.codfisc_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.codfisc_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codfisc_lavoratore.Location = New System.Drawing.Point(872, 79)
        Me.codfisc_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.codfisc_lavoratore.MaxLength = 16
        Me.codfisc_lavoratore.Name = "codfisc_lavoratore"
        Me.codfisc_lavoratore.Size = New System.Drawing.Size(250, 23)
        Me.codfisc_lavoratore.TabIndex = 5
        '
        'nome_lavoratore
        '
        Me.nome_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nome_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome_lavoratore.Location = New System.Drawing.Point(132, 79)
        Me.nome_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.nome_lavoratore.MaxLength = 100
        Me.nome_lavoratore.Name = "nome_lavoratore"
        Me.nome_lavoratore.Size = New System.Drawing.Size(392, 23)
        Me.nome_lavoratore.TabIndex = 4
        '
        'cognome_nubile_LAVORATORE
        '
        Me.cognome_nubile_LAVORATORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_nubile_LAVORATORE.Location = New System.Drawing.Point(132, 54)
        Me.cognome_nubile_LAVORATORE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cognome_nubile_LAVORATORE.MaxLength = 50
        Me.cognome_nubile_LAVORATORE.Name = "cognome_nubile_LAVORATORE"
        Me.cognome_nubile_LAVORATORE.Size = New System.Drawing.Size(392, 23)
        Me.cognome_nubile_LAVORATORE.TabIndex = 3
        '
        'cognome_lavoratore
        '
        Me.cognome_lavoratore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cognome_lavoratore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome_lavoratore.Location = New System.Drawing.Point(132, 28)
        Me.cognome_lavoratore.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cognome_lavoratore.MaxLength = 50
        Me.cognome_lavoratore.Name = "cognome_lavoratore"
        Me.cognome_lavoratore.Size = New System.Drawing.Size(392, 23)
        Me.cognome_lavoratore.TabIndex = 2
        '
        'assicurato_inps
        '
        Me.assicurato_inps.AutoSize = True
        Me.assicurato_inps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assicurato_inps.Location = New System.Drawing.Point(132, 572)
        Me.assicurato_inps.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.assicurato_inps.Name = "assicurato_inps"
        Me.assicurato_inps.Size = New System.Drawing.Size(204, 21)
        Me.assicurato_inps.TabIndex = 0
        Me.assicurato_inps.Text = "già assicurato presso  INPS"
        Me.assicurato_inps.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.Label151)
        Me.TabPage3.Controls.Add(Me.ore_eff_u_sett)
        Me.TabPage3.Controls.Add(Me.Label150)
        Me.TabPage3.Controls.Add(Me.conguaglio_lav)
        Me.TabPage3.Controls.Add(Me.Label149)
        Me.TabPage3.Controls.Add(Me.conguaglio_dat)
        Me.TabPage3.Controls.Add(Me.Label148)
        Me.TabPage3.Controls.Add(Me.tredicesima_stampata)
        Me.TabPage3.Controls.Add(Me.Label147)
        Me.TabPage3.Controls.Add(Me.GG_malattia_anno)
        Me.TabPage3.Controls.Add(Me.Label146)
        Me.TabPage3.Controls.Add(Me.infortunio)
        Me.TabPage3.Controls.Add(Me.Label145)
        Me.TabPage3.Controls.Add(Me.malattia)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(1169, 746)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "CONTRATTO"
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(976, 515)
        Me.Label151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(96, 17)
        Me.Label151.TabIndex = 74
        Me.Label151.Text = "ore_eff_u_sett"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label151.Visible = False
        '
        'ore_eff_u_sett
        '
        Me.ore_eff_u_sett.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ore_eff_u_sett.Location = New System.Drawing.Point(1074, 515)
        Me.ore_eff_u_sett.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ore_eff_u_sett.Name = "ore_eff_u_sett"
        Me.ore_eff_u_sett.Size = New System.Drawing.Size(48, 23)
        Me.ore_eff_u_sett.TabIndex = 73
        Me.ore_eff_u_sett.Visible = False
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(976, 561)
        Me.Label150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(96, 17)
        Me.Label150.TabIndex = 72
        Me.Label150.Text = "conguaglio_lav"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label150.Visible = False
        '
        'conguaglio_lav
        '
        Me.conguaglio_lav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conguaglio_lav.Location = New System.Drawing.Point(1074, 561)
        Me.conguaglio_lav.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.conguaglio_lav.Name = "conguaglio_lav"
        Me.conguaglio_lav.Size = New System.Drawing.Size(48, 23)
        Me.conguaglio_lav.TabIndex = 71
        Me.conguaglio_lav.Visible = False
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(976, 537)
        Me.Label149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(96, 17)
        Me.Label149.TabIndex = 70
        Me.Label149.Text = "conguaglio_dat"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label149.Visible = False
        '
        'conguaglio_dat
        '
        Me.conguaglio_dat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conguaglio_dat.Location = New System.Drawing.Point(1074, 537)
        Me.conguaglio_dat.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.conguaglio_dat.Name = "conguaglio_dat"
        Me.conguaglio_dat.Size = New System.Drawing.Size(48, 23)
        Me.conguaglio_dat.TabIndex = 69
        Me.conguaglio_dat.Visible = False
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(822, 581)
        Me.Label148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(96, 17)
        Me.Label148.TabIndex = 68
        Me.Label148.Text = "13a stampata"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label148.Visible = False
        '
        'tredicesima_stampata
        '
        Me.tredicesima_stampata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tredicesima_stampata.Location = New System.Drawing.Point(920, 581)
        Me.tredicesima_stampata.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tredicesima_stampata.Name = "tredicesima_stampata"
        Me.tredicesima_stampata.Size = New System.Drawing.Size(48, 23)
        Me.tredicesima_stampata.TabIndex = 67
        Me.tredicesima_stampata.Visible = False
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(802, 560)
        Me.Label147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(115, 17)
        Me.Label147.TabIndex = 66
        Me.Label147.Text = "GG_malattia_anno"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label147.Visible = False
        '
        'GG_malattia_anno
        '
        Me.GG_malattia_anno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GG_malattia_anno.Location = New System.Drawing.Point(920, 560)
        Me.GG_malattia_anno.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GG_malattia_anno.Name = "GG_malattia_anno"
        Me.GG_malattia_anno.Size = New System.Drawing.Size(48, 23)
        Me.GG_malattia_anno.TabIndex = 65
        Me.GG_malattia_anno.Visible = False
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(822, 537)
        Me.Label146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(96, 17)
        Me.Label146.TabIndex = 64
        Me.Label146.Text = "infortunio"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label146.Visible = False
        '
        'infortunio
        '
        Me.infortunio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infortunio.Location = New System.Drawing.Point(920, 537)
        Me.infortunio.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.infortunio.Name = "infortunio"
        Me.infortunio.Size = New System.Drawing.Size(48, 23)
        Me.infortunio.TabIndex = 63
        Me.infortunio.Visible = False
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(822, 515)
        Me.Label145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(96, 17)
        Me.Label145.TabIndex = 62
        Me.Label145.Text = "malattia"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label145.Visible = False
        '
        'malattia
        '
        Me.malattia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.malattia.Location = New System.Drawing.Point(920, 515)
        Me.malattia.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.malattia.Name = "malattia"
        Me.malattia.Size = New System.Drawing.Size(48, 23)
        Me.malattia.TabIndex = 61
        Me.malattia.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CALC_FERIE_MESE)
        Me.GroupBox10.Controls.Add(Me.CALC_FERIE_ORA)
        Me.GroupBox10.Location = New System.Drawing.Point(406, 515)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(398, 77)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "METODO DI CALCOLO FERIE"
        '
        'CALC_FERIE_MESE
        '
        Me.CALC_FERIE_MESE.AutoSize = True
        Me.CALC_FERIE_MESE.Location = New System.Drawing.Point(206, 42)
        Me.CALC_FERIE_MESE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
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
        Me.CALC_FERIE_ORA.Location = New System.Drawing.Point(24, 42)
        Me.CALC_FERIE_ORA.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CALC_FERIE_ORA.Name = "CALC_FERIE_ORA"
        Me.CALC_FERIE_ORA.Size = New System.Drawing.Size(72, 21)
        Me.CALC_FERIE_ORA.TabIndex = 0
        Me.CALC_FERIE_ORA.TabStop = True
        Me.CALC_FERIE_ORA.Text = "A ORA"
        Me.CALC_FERIE_ORA.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CALC_RETR_MESE)
        Me.GroupBox9.Controls.Add(Me.CALC_RETR_ORA)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 515)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(374, 77)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "METODO DI CALCOLO RETRIBUZIONE"
        '
        'CALC_RETR_MESE
        '
        Me.CALC_RETR_MESE.AutoSize = True
        Me.CALC_RETR_MESE.Location = New System.Drawing.Point(214, 42)
        Me.CALC_RETR_MESE.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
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
        Me.CALC_RETR_ORA.Location = New System.Drawing.Point(24, 42)
        Me.CALC_RETR_ORA.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CALC_RETR_ORA.Name = "CALC_RETR_ORA"
        Me.CALC_RETR_ORA.Size = New System.Drawing.Size(121, 21)
        Me.CALC_RETR_ORA.TabIndex = 0
        Me.CALC_RETR_ORA.TabStop = True
        Me.CALC_RETR_ORA.Text = "BASE ORARIA"
        Me.CALC_RETR_ORA.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.FAX_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.TEL_CELL_LAVORATORE2)
        Me.GroupBox7.Controls.Add(Me.TEL_CASA_LAVORATORE2)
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
    End Sub

End Class
