Imports System.IO
Imports ADODB
Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(obridex))
        Me.Label9.Size = New System.Drawing.Size(134, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "RETRIB. NETTA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.Location = New System.Drawing.Point(90, 100)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "CONTRIBUTI dat."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Location = New System.Drawing.Point(90, 74)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "CONTRIBUTI lav."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Location = New System.Drawing.Point(90, 48)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "RETRIB. LORDA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Location = New System.Drawing.Point(90, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "FESTIVITA'"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Location = New System.Drawing.Point(10, 150)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(925, 48)
        Me.Label4.TabIndex = 6
        Me.tredicesima.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tredicesima.Enabled = False
        Me.tredicesima.Location = New System.Drawing.Point(13, 124)
        Me.tredicesima.Margin = New System.Windows.Forms.Padding(2)
        Me.tredicesima.Name = "tredicesima"
        Me.tredicesima.Size = New System.Drawing.Size(69, 22)
        Me.tredicesima.TabIndex = 5
        Me.tredicesima.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label3.Location = New System.Drawing.Point(13, 107)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "13a"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tot_giorni_mese.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tot_giorni_mese.Enabled = False
        Me.tot_giorni_mese.Location = New System.Drawing.Point(13, 81)
        Me.tot_giorni_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.tot_giorni_mese.Name = "tot_giorni_mese"
        Me.tot_giorni_mese.Size = New System.Drawing.Size(69, 22)
        Me.tot_giorni_mese.TabIndex = 3
        Me.tot_giorni_mese.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label2.Location = New System.Drawing.Point(14, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "gg lavorati"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tot_ore_mese.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.tot_ore_mese.Enabled = False
        Me.tot_ore_mese.Location = New System.Drawing.Point(13, 38)
        Me.tot_ore_mese.Margin = New System.Windows.Forms.Padding(2)
        Me.tot_ore_mese.Name = "tot_ore_mese"
        Me.tot_ore_mese.Size = New System.Drawing.Size(69, 22)
        Me.tot_ore_mese.TabIndex = 1
        Me.tot_ore_mese.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label1.Location = New System.Drawing.Point(14, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ore totali"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabPage5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.arbutton_3)
        Me.TabPage5.Controls.Add(Me.arbutton_1)
        Me.TabPage5.Controls.Add(Me.arbutton_13)
        Me.TabPage5.Controls.Add(Me.arbutton_5)
        Me.TabPage5.Controls.Add(Me.arbutton_7)
        Me.TabPage5.Controls.Add(Me.arbutton_11)
        Me.TabPage5.Controls.Add(Me.arbutton_4)
        Me.TabPage5.Controls.Add(Me.command6)
        Me.TabPage5.Controls.Add(Me.command5)
        Me.TabPage5.Controls.Add(Me.command9)
        Me.TabPage5.Controls.Add(Me.command4)
        Me.TabPage5.Controls.Add(Me.arbutton_6)
        Me.TabPage5.Controls.Add(Me.arbutton_2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "STAMPE"
        Me.arbutton_3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_3.Location = New System.Drawing.Point(106, 623)
        Me.arbutton_3.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_3.Name = "arbutton_3"
        Me.arbutton_3.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_3.TabIndex = 16
        Me.arbutton_3.Text = "COMUNICAZIONE DI FINE OSPITALITA' ALLA AUTORITA’ DI PUBBLICA SICUREZZA PER CITTAD" & _
            "INI EXTRACOMUNITARI"
        Me.arbutton_3.UseVisualStyleBackColor = False
        Me.arbutton_1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_1.Location = New System.Drawing.Point(106, 668)
        Me.arbutton_1.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_1.Name = "arbutton_1"
        Me.arbutton_1.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_1.TabIndex = 15
        Me.arbutton_1.Text = "DICHIARAZIONE DI NULLA A PRETENDERE"
        Me.arbutton_1.UseVisualStyleBackColor = False
        Me.arbutton_13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_13.Location = New System.Drawing.Point(106, 532)
        Me.arbutton_13.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_13.Name = "arbutton_13"
        Me.arbutton_13.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_13.TabIndex = 14
        Me.arbutton_13.Text = "STAMPA LETTERA WORD VUOTA"
        Me.arbutton_13.UseVisualStyleBackColor = False
        Me.arbutton_5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_5.Location = New System.Drawing.Point(106, 384)
        Me.arbutton_5.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_5.Name = "arbutton_5"
        Me.arbutton_5.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_5.TabIndex = 13
        Me.arbutton_5.Text = "STAMPA PROSPETTO CONTRIBUTI TRIMESTRALI"
        Me.arbutton_5.UseVisualStyleBackColor = False
        Me.arbutton_7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_7.Location = New System.Drawing.Point(106, 578)
        Me.arbutton_7.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_7.Name = "arbutton_7"
        Me.arbutton_7.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_7.TabIndex = 12
        Me.arbutton_7.Text = "STAMPA LETTERA DI LICENZIAMENTO"
        Me.arbutton_7.UseVisualStyleBackColor = False
        Me.arbutton_11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_11.Location = New System.Drawing.Point(106, 430)
        Me.arbutton_11.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_11.Name = "arbutton_11"
        Me.arbutton_11.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_11.TabIndex = 11
        Me.arbutton_11.Text = "STAMPA CONTRIBUTI DEDUCIBILI DATORE DI LAVORO"
        Me.arbutton_11.UseVisualStyleBackColor = False
        Me.arbutton_4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_4.Location = New System.Drawing.Point(106, 336)
        Me.arbutton_4.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_4.Name = "arbutton_4"
        Me.arbutton_4.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_4.TabIndex = 9
        Me.arbutton_4.Text = "STAMPA DICHIARAZIONE SOSTITUTIVA MODELLO C.U.D."
        Me.arbutton_4.UseVisualStyleBackColor = False
        Me.command6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command6.Location = New System.Drawing.Point(106, 244)
        Me.command6.Margin = New System.Windows.Forms.Padding(2)
        Me.command6.Name = "command6"
        Me.command6.Size = New System.Drawing.Size(981, 36)
        Me.command6.TabIndex = 8
        Me.command6.Text = "COMPILA MODULO - DENUNCIA DI INFORTUNIO INAIL"
        Me.command6.UseVisualStyleBackColor = False
        Me.command5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command5.Location = New System.Drawing.Point(26, 22)
        Me.command5.Margin = New System.Windows.Forms.Padding(2)
        Me.command5.Name = "command5"
        Me.command5.Size = New System.Drawing.Size(488, 24)
        Me.command5.TabIndex = 7
        Me.command5.Text = "STAMPA MODULO LD09 - DENUNCIA DI RAPPORTO DI LAVORO DOMESTICO INPS"
        Me.command5.UseVisualStyleBackColor = False
        Me.command5.Visible = True
        Me.command9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command9.Location = New System.Drawing.Point(26, 50)
        Me.command9.Margin = New System.Windows.Forms.Padding(2)
        Me.command9.Name = "command9"
        Me.command9.Size = New System.Drawing.Size(690, 20)
        Me.command9.TabIndex = 6
        Me.command9.Text = "STAMPA MODULO  DNA - DENUNCIA NOMINATIVA DEGLI ASSICURATI INAIL"
        Me.command9.UseVisualStyleBackColor = False
        Me.command9.Visible = False
        Me.command4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command4.Location = New System.Drawing.Point(106, 156)
        Me.command4.Margin = New System.Windows.Forms.Padding(2)
        Me.command4.Name = "command4"
        Me.command4.Size = New System.Drawing.Size(981, 36)
        Me.command4.TabIndex = 4
        Me.command4.Text = "STAMPA COMUNICAZIONI  DI ASSUNZIONE - PROROGA - TRASFORMAZIONE - CESSAZIONE"
        Me.command4.UseVisualStyleBackColor = False
        Me.arbutton_6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_6.Location = New System.Drawing.Point(106, 64)
        Me.arbutton_6.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_6.Name = "arbutton_6"
        Me.arbutton_6.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_6.TabIndex = 3
        Me.arbutton_6.Text = "STAMPA LETTERA DI ASSUNZIONE"
        Me.arbutton_6.UseVisualStyleBackColor = False
        Me.arbutton_2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.arbutton_2.Location = New System.Drawing.Point(106, 110)
        Me.arbutton_2.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton_2.Name = "arbutton_2"
        Me.arbutton_2.Size = New System.Drawing.Size(981, 36)
        Me.arbutton_2.TabIndex = 2
        Me.arbutton_2.Text = "COMUNICAZIONE INIZIO OSPITALITA’ ALL’AUTORITA’ DI PUBBLICA SICUREZZA PER CITTADIN" & _
            "I EXTRACOMUNITARI"
        Me.arbutton_2.UseVisualStyleBackColor = False
        Me.TabPage6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Button4)
        Me.TabPage6.Controls.Add(Me.SPOSTA_FILE)
        Me.TabPage6.Controls.Add(Me.CANCELLA_NODO)
        Me.TabPage6.Controls.Add(Me.CREA_NODO)
        Me.TabPage6.Controls.Add(Me.archivio)
        Me.TabPage6.Controls.Add(Me.arbutton2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "ARCHIVIO"
        Me.SPOSTA_FILE.BackColor = System.Drawing.Color.LightGray
        Me.SPOSTA_FILE.Enabled = False
        Me.SPOSTA_FILE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SPOSTA_FILE.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SPOSTA_FILE.Location = New System.Drawing.Point(410, 718)
        Me.SPOSTA_FILE.Margin = New System.Windows.Forms.Padding(2)
        Me.SPOSTA_FILE.Name = "SPOSTA_FILE"
        Me.SPOSTA_FILE.Size = New System.Drawing.Size(348, Max)
        Me.SPOSTA_FILE.TabIndex = 8
        Me.SPOSTA_FILE.Text = "COPIA FILE NELLA CARTELLA SELEZIONATA"
        Me.SPOSTA_FILE.UseVisualStyleBackColor = False
        Me.CANCELLA_NODO.BackColor = System.Drawing.Color.LightGray
        Me.CANCELLA_NODO.Enabled = False
        Me.CANCELLA_NODO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CANCELLA_NODO.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CANCELLA_NODO.Location = New System.Drawing.Point(50, 718)
        Me.CANCELLA_NODO.Margin = New System.Windows.Forms.Padding(2)
        Me.CANCELLA_NODO.Name = "CANCELLA_NODO"
        Me.CANCELLA_NODO.Size = New System.Drawing.Size(348, Max)
        Me.CANCELLA_NODO.TabIndex = 7
        Me.CANCELLA_NODO.Text = "CANCELLA   FILE / CARTELLA  SELEZIONATA"
        Me.CANCELLA_NODO.UseVisualStyleBackColor = False
        Me.CREA_NODO.BackColor = System.Drawing.Color.LightGray
        Me.CREA_NODO.Enabled = False
        Me.CREA_NODO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CREA_NODO.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CREA_NODO.Location = New System.Drawing.Point(766, 718)
        Me.CREA_NODO.Margin = New System.Windows.Forms.Padding(2)
        Me.CREA_NODO.Name = "CREA_NODO"
        Me.CREA_NODO.Size = New System.Drawing.Size(348, Max)
        Me.CREA_NODO.TabIndex = 6
        Me.CREA_NODO.Text = "CREA CARTELLA"
        Me.CREA_NODO.UseVisualStyleBackColor = False
        Me.archivio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.archivio.ImageIndex = 0
        Me.archivio.ImageList = Me.ImageList1
        Me.archivio.Indent = 15
        Me.archivio.ItemHeight = 20
        Me.archivio.Location = New System.Drawing.Point(50, 62)
        Me.archivio.Margin = New System.Windows.Forms.Padding(4)
        Me.archivio.Name = "archivio"
        Me.archivio.SelectedImageIndex = 0
        Me.archivio.Size = New System.Drawing.Size(1068, 646)
        Me.archivio.TabIndex = 5
        Me.arbutton2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.arbutton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.arbutton2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.arbutton2.Location = New System.Drawing.Point(50, 26)
        Me.arbutton2.Margin = New System.Windows.Forms.Padding(2)
        Me.arbutton2.Name = "arbutton2"
        Me.arbutton2.Size = New System.Drawing.Size(348, Max)
        Me.arbutton2.TabIndex = 4
        Me.arbutton2.Text = "IMPOSTA CARTELLA PER ARCHIVIO"
        Me.arbutton2.UseVisualStyleBackColor = False
        Me.TabPage7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.link5)
        Me.TabPage7.Controls.Add(Me.link4)
        Me.TabPage7.Controls.Add(Me.link3)
        Me.TabPage7.Controls.Add(Me.link2)
        Me.TabPage7.Controls.Add(Me.link1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "ONLINE"
        Me.link5.AutoSize = True
        Me.link5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.link5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.link5.Image = CType(resources.GetObject("link5.Image"), System.Drawing.Image)
        Me.link5.Location = New System.Drawing.Point(8, 452)
        Me.link5.Margin = New System.Windows.Forms.Padding(2)
        Me.link5.Name = "link5"
        Me.link5.Size = New System.Drawing.Size(906, 91)
        Me.link5.TabIndex = 17
        Me.link5.TabStop = False
        Me.link5.UseVisualStyleBackColor = False
        Me.link4.AutoSize = True
        Me.link4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.link4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.link4.Image = CType(resources.GetObject("link4.Image"), System.Drawing.Image)
        Me.link4.Location = New System.Drawing.Point(8, 339)
        Me.link4.Margin = New System.Windows.Forms.Padding(2)
        Me.link4.Name = "link4"
        Me.link4.Size = New System.Drawing.Size(906, 91)
        Me.link4.TabIndex = 16
        Me.link4.TabStop = False
        Me.link4.UseVisualStyleBackColor = False
        Me.link3.AutoSize = True
        Me.link3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.link3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.link3.Image = CType(resources.GetObject("link3.Image"), System.Drawing.Image)
        Me.link3.Location = New System.Drawing.Point(8, 226)
        Me.link3.Margin = New System.Windows.Forms.Padding(2)
        Me.link3.Name = "link3"
        Me.link3.Size = New System.Drawing.Size(906, 91)
        Me.link3.TabIndex = 15
        Me.link3.TabStop = False
        Me.link3.UseVisualStyleBackColor = False
        Me.link2.AutoSize = True
        Me.link2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.link2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.link2.Image = CType(resources.GetObject("link2.Image"), System.Drawing.Image)
        Me.link2.Location = New System.Drawing.Point(8, 121)
        Me.link2.Margin = New System.Windows.Forms.Padding(2)
        Me.link2.Name = "link2"
        Me.link2.Size = New System.Drawing.Size(906, 91)
        Me.link2.TabIndex = 14
        Me.link2.TabStop = False
        Me.link2.UseVisualStyleBackColor = False
        Me.link1.AutoSize = True
        Me.link1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.link1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.link1.Image = CType(resources.GetObject("link1.Image"), System.Drawing.Image)
        Me.link1.Location = New System.Drawing.Point(8, 14)
        Me.link1.Margin = New System.Windows.Forms.Padding(2)
        Me.link1.Name = "link1"
        Me.link1.Size = New System.Drawing.Size(906, 91)
        Me.link1.TabIndex = 13
        Me.link1.TabStop = False
        Me.link1.UseVisualStyleBackColor = False
        Me.TabPage8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.SALVA_MEMO)
        Me.TabPage8.Controls.Add(Me.PORTAINPRIMOPIANO)
        Me.TabPage8.Controls.Add(Me.TESTO_MEMO)
        Me.TabPage8.Location = New System.Drawing.Point(4, 29)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(1167, 771)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "MEMO"
        Me.SALVA_MEMO.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SALVA_MEMO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SALVA_MEMO.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SALVA_MEMO.Location = New System.Drawing.Point(738, 705)
        Me.SALVA_MEMO.Margin = New System.Windows.Forms.Padding(2)
        Me.SALVA_MEMO.Name = "SALVA_MEMO"
        Me.SALVA_MEMO.Size = New System.Drawing.Size(348, Max)
        Me.SALVA_MEMO.TabIndex = 5
        Me.SALVA_MEMO.Text = "SALVA"
        Me.SALVA_MEMO.UseVisualStyleBackColor = False
        Me.SALVA_MEMO.Visible = False
        Me.PORTAINPRIMOPIANO.AutoSize = True
        Me.PORTAINPRIMOPIANO.Location = New System.Drawing.Point(33, 718)
        Me.PORTAINPRIMOPIANO.Margin = New System.Windows.Forms.Padding(2)
        Me.PORTAINPRIMOPIANO.Name = "PORTAINPRIMOPIANO"
        Me.PORTAINPRIMOPIANO.Size = New System.Drawing.Size(250, 21)
        Me.PORTAINPRIMOPIANO.TabIndex = 1
        Me.PORTAINPRIMOPIANO.Text = "PORTA SEMPRE IN PRIMO PIANO"
        Me.PORTAINPRIMOPIANO.UseVisualStyleBackColor = True
        Me.TESTO_MEMO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TESTO_MEMO.Location = New System.Drawing.Point(28, 50)
        Me.TESTO_MEMO.Margin = New System.Windows.Forms.Padding(2)
        Me.TESTO_MEMO.Name = "TESTO_MEMO"
        Me.TESTO_MEMO.Size = New System.Drawing.Size(1060, 623)
        Me.TESTO_MEMO.TabIndex = 0
        Me.TESTO_MEMO.Text = ""
        Me.button_open.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.button_open.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.button_open.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button_open.Location = New System.Drawing.Point(10, 6)
        Me.button_open.Margin = New System.Windows.Forms.Padding(2)
        Me.button_open.Name = "button_open"
        Me.button_open.Size = New System.Drawing.Size(75, 30)
        Me.button_open.TabIndex = 2
        Me.button_open.Text = "Base dati"
        Me.button_open.UseVisualStyleBackColor = False
        Me.Button_SEARCH.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_SEARCH.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_SEARCH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SEARCH.Location = New System.Drawing.Point(87, 6)
        Me.Button_SEARCH.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_SEARCH.Name = "Button_SEARCH"
        Me.Button_SEARCH.Size = New System.Drawing.Size(75, 30)
        Me.Button_SEARCH.TabIndex = 3
        Me.Button_SEARCH.Text = "Cerca.."
        Me.Button_SEARCH.UseVisualStyleBackColor = False
        Me.HELP.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.HELP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HELP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HELP.Location = New System.Drawing.Point(164, 6)
        Me.HELP.Margin = New System.Windows.Forms.Padding(2)
        Me.HELP.Name = "HELP"
        Me.HELP.Size = New System.Drawing.Size(75, 30)
        Me.HELP.TabIndex = 4
        Me.HELP.Text = "Help"
        Me.HELP.UseVisualStyleBackColor = False
        Me.ARButton_0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ARButton_0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ARButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ARButton_0.Location = New System.Drawing.Point(242, 6)
        Me.ARButton_0.Margin = New System.Windows.Forms.Padding(2)
        Me.ARButton_0.Name = "ARButton_0"
        Me.ARButton_0.Size = New System.Drawing.Size(75, 30)
        Me.ARButton_0.TabIndex = 5
        Me.ARButton_0.Text = "Info"
        Me.ARButton_0.UseVisualStyleBackColor = False
        Me.ARButton_8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ARButton_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ARButton_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ARButton_8.Location = New System.Drawing.Point(320, 6)
        Me.ARButton_8.Margin = New System.Windows.Forms.Padding(2)
        Me.ARButton_8.Name = "ARButton_8"
        Me.ARButton_8.Size = New System.Drawing.Size(75, 30)
        Me.ARButton_8.TabIndex = 6
        Me.ARButton_8.Text = "Backup"
        Me.ARButton_8.UseVisualStyleBackColor = False
        Me.ARBUTTON3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ARBUTTON3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ARBUTTON3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ARBUTTON3.Location = New System.Drawing.Point(397, 6)
        Me.ARBUTTON3.Margin = New System.Windows.Forms.Padding(2)
        Me.ARBUTTON3.Name = "ARBUTTON3"
        Me.ARBUTTON3.Size = New System.Drawing.Size(75, 30)
        Me.ARBUTTON3.TabIndex = 7
        Me.ARBUTTON3.Text = "Stampe .."
        Me.ARBUTTON3.UseVisualStyleBackColor = False
        Me.ARButton_14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ARButton_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ARButton_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ARButton_14.Location = New System.Drawing.Point(476, 6)
        Me.ARButton_14.Margin = New System.Windows.Forms.Padding(2)
        Me.ARButton_14.Name = "ARButton_14"
        Me.ARButton_14.Size = New System.Drawing.Size(75, 30)
        Me.ARButton_14.TabIndex = 8
        Me.ARButton_14.Text = "aggiorna"
        Me.ARButton_14.UseVisualStyleBackColor = False
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(1500, 6)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 30)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "ESCI"
        Me.Button8.UseVisualStyleBackColor = False
        Me.command1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.command1.Location = New System.Drawing.Point(1316, 6)
        Me.command1.Margin = New System.Windows.Forms.Padding(2)
        Me.command1.Name = "command1"
        Me.command1.Size = New System.Drawing.Size(182, 30)
        Me.command1.TabIndex = 10
        Me.command1.Text = "facsimile Cedolino"
        Me.command1.UseVisualStyleBackColor = False
        Me.command1.Visible = False
        Me.command2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.command2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.command2.Location = New System.Drawing.Point(1124, 6)
        Me.command2.Margin = New System.Windows.Forms.Padding(2)
        Me.command2.Name = "command2"
        Me.command2.Size = New System.Drawing.Size(188, 30)
        Me.command2.TabIndex = 11
        Me.command2.Text = "Registra e stampa Cedolino"
        Me.command2.UseVisualStyleBackColor = False
        Me.command2.Visible = False
        Me.bottone13a.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bottone13a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bottone13a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bottone13a.Location = New System.Drawing.Point(934, 6)
        Me.bottone13a.Margin = New System.Windows.Forms.Padding(2)
        Me.bottone13a.Name = "bottone13a"
        Me.bottone13a.Size = New System.Drawing.Size(188, 30)
        Me.bottone13a.TabIndex = 12
        Me.bottone13a.Text = "Annulla stampa 13ma"
        Me.bottone13a.UseVisualStyleBackColor = False
        Me.bottone13a.Visible = False
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aggiungiDatore, Me.modificadatore, Me.cancelladatore, Me.aggiungilavoratore, Me.modificalavoratore, Me.cancellalavoratore, Me.controllatabelle})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(276, 172)
        Me.aggiungiDatore.Name = "aggiungiDatore"
        Me.aggiungiDatore.Size = New System.Drawing.Size(275, 24)
        Me.aggiungiDatore.Text = "Aggiungi datore di lavoro"
        Me.modificadatore.Name = "modificadatore"
        Me.modificadatore.Size = New System.Drawing.Size(275, 24)
        Me.modificadatore.Text = "Modifica datore di lavoro"
        Me.cancelladatore.Name = "cancelladatore"
        Me.cancelladatore.Size = New System.Drawing.Size(275, 24)
        Me.cancelladatore.Text = "Cancella datore di lavoro"
        Me.aggiungilavoratore.Name = "aggiungilavoratore"
        Me.aggiungilavoratore.Size = New System.Drawing.Size(275, 24)
        Me.aggiungilavoratore.Text = "Aggiungi lavoratore"
        Me.modificalavoratore.Name = "modificalavoratore"
        Me.modificalavoratore.Size = New System.Drawing.Size(275, 24)
        Me.modificalavoratore.Text = "Modifica lavoratore"
        Me.cancellalavoratore.Name = "cancellalavoratore"
        Me.cancellalavoratore.Size = New System.Drawing.Size(275, 24)
        Me.cancellalavoratore.Text = "Cancella lavoratore"
        Me.controllatabelle.Name = "controllatabelle"
        Me.controllatabelle.Size = New System.Drawing.Size(275, 24)
        Me.controllatabelle.Text = "controlla tabelle contrattauali"
        Me.IMAGE2_1.Image = CType(resources.GetObject("IMAGE2_1.Image"), System.Drawing.Image)
        Me.IMAGE2_1.Location = New System.Drawing.Point(1260, 16)
        Me.IMAGE2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.IMAGE2_1.Name = "IMAGE2_1"
        Me.IMAGE2_1.Size = New System.Drawing.Size(157, 44)
        Me.IMAGE2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMAGE2_1.TabIndex = 13
        Me.IMAGE2_1.TabStop = False
        Me.IMAGE2_0.Image = CType(resources.GetObject("IMAGE2_0.Image"), System.Drawing.Image)
        Me.IMAGE2_0.Location = New System.Drawing.Point(1404, 16)
        Me.IMAGE2_0.Margin = New System.Windows.Forms.Padding(2)
        Me.IMAGE2_0.Name = "IMAGE2_0"
        Me.IMAGE2_0.Size = New System.Drawing.Size(172, 44)
        Me.IMAGE2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IMAGE2_0.TabIndex = 14
        Me.IMAGE2_0.TabStop = False
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(397, 142)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(2)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(1172, 713)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture1.TabIndex = 15
        Me.Picture1.TabStop = False
        Me.vedi_tutti.AutoSize = True
        Me.vedi_tutti.Checked = True
        Me.vedi_tutti.Location = New System.Drawing.Point(10, 50)
        Me.vedi_tutti.Margin = New System.Windows.Forms.Padding(2)
        Me.vedi_tutti.Name = "vedi_tutti"
        Me.vedi_tutti.Size = New System.Drawing.Size(82, 21)
        Me.vedi_tutti.TabIndex = 16
        Me.vedi_tutti.TabStop = True
        Me.vedi_tutti.Text = "vedi tutti"
        Me.vedi_tutti.UseVisualStyleBackColor = True
        Me.vedi_solo_aperti.AutoSize = True
        Me.vedi_solo_aperti.Location = New System.Drawing.Point(120, 50)
        Me.vedi_solo_aperti.Margin = New System.Windows.Forms.Padding(2)
        Me.vedi_solo_aperti.Name = "vedi_solo_aperti"
        Me.vedi_solo_aperti.Size = New System.Drawing.Size(236, 21)
        Me.vedi_solo_aperti.TabIndex = 17
        Me.vedi_solo_aperti.Text = "vedi solo rapporti di lavoro aperti"
        Me.vedi_solo_aperti.UseVisualStyleBackColor = True
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(558, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.RichTextBox1.Location = New System.Drawing.Point(784, 12)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(33, 25)
        Me.RichTextBox1.TabIndex = 21
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        Me.RichTextBox2.Location = New System.Drawing.Point(842, 16)
        Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(38, 22)
        Me.RichTextBox2.TabIndex = 22
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.Location = New System.Drawing.Point(410, 26)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(348, Max)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "IMPOSTA PATH CARTELLA PER ARCHIVIO"
        Me.Button4.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1587, 848)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.vedi_solo_aperti)
        Me.Controls.Add(Me.vedi_tutti)
        Me.Controls.Add(Me.IMAGE2_0)
        Me.Controls.Add(Me.IMAGE2_1)
        Me.Controls.Add(Me.bottone13a)
        Me.Controls.Add(Me.command2)
        Me.Controls.Add(Me.command1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ARButton_14)
        Me.Controls.Add(Me.ARBUTTON3)
        Me.Controls.Add(Me.ARButton_8)
        Me.Controls.Add(Me.ARButton_0)
        Me.Controls.Add(Me.HELP)
        Me.Controls.Add(Me.Button_SEARCH)
        Me.Controls.Add(Me.button_open)
        Me.Controls.Add(Me.tabella)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.Picture1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "obridex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione Colf"
        Me.tabella.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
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
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.IMAGE2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMAGE2_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
