' Sets up the main window when it loads and lets the user toggle holiday markers on the day grid.
' The registration dialog runs first and can end the program. Next, AGGIUNGI_TEXTBOX_TABPAGE
' builds rows of labels on the fourth tab page, each row placed under the one before it. The load
' then finds the database through obridexCHECK.ini, opens it, loads the tables and sets the final
' layout. Clicking a holiday marker hides it, rebuilds togli_festivita from which markers are
' still visible, and reloads and recalculates the table.
Imports System.Windows.Forms.Application
Imports VB = Microsoft.VisualBasic

Partial Public Class obridex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: licence check, grid rows, database, layout. Every grid row must
    ''' exist before its cells get click handlers or its arrays are read by the loading routines.
    ''' </summary>
    Private Sub obridex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim indice As Integer
        Dim c As Object
        Dim datab As Object
        Dim fsoA As Object
        Dim appo As Object
        Dim file2 As Object
        Dim altez As Single = 18
        Dim inizioY As Single = 18 + 7
        Dim leftI As Integer = 10

        ' The licence gate: the registration dialog decides whether the program goes on, before
        ' any database is opened.
        imposta_formato_data()
        ProductToBeRegistered = "SOFTWARE\" & RegistrationForm.txProduct.Text
        ' ReturnStringRegistrazione is called with "ITA" before entry 8 of
        ' returnstring_registrazione is used as the dialog's message.
        ReturnStringRegistrazione("ITA")
        MessageToDisplay = returnstring_registrazione(8)
        RegistrationForm.ShowDialog()
        ' End stops the whole application at once, so if the dialog set CancelAndCLose to 1,
        ' nothing below runs and no database is opened.
        If CancelAndCLose = 1 Then End

        disattiva_calcola_tredicesima = 0

        simbolo_migliaia = "."
        simbolo_virgola = ","
        ' The "." and "," defaults are replaced by the decimal and thousands separators read from
        ' the system locale.
        simbolo_virgola = GetLocaleSettings(LocaleSettingsEnum.LOCALE_SDECIMAL)
        simbolo_migliaia = GetLocaleSettings(LocaleSettingsEnum.LOCALE_STHOUSAND)

        ' The first row sits 10 pixels below TITOLO. Cells are 18 high, and inizioY is passed as
        ' the cell width, so day cells are 25 wide.
        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, TITOLO.Top + TITOLO.Height + 10, altez, inizioY, FESTIVO, Max)

        For indice = 0 To Max
            ' Every label in the row, header included, gets a red "F" and loses its border. The
            ' header is then renamed and hidden.
            FESTIVO(indice).Text = "F"
            FESTIVO(indice).ForeColor = Color.Red
            FESTIVO(indice).BackColor = TabPage4.BackColor
            FESTIVO(indice).Visible = True
            FESTIVO(indice).BorderStyle = BorderStyle.None
        Next indice
        FESTIVO(0).Text = "festività"
        FESTIVO(0).Visible = False
        ' arbutton1 covers the hidden header cell, 3 pixels higher and 4 pixels taller, so it
        ' takes that cell's place on screen.
        arbutton1.Top = FESTIVO(0).Top - 3
        arbutton1.Height = FESTIVO(0).Height + 4
        arbutton1.Width = FESTIVO(0).Width
        arbutton1.Left = FESTIVO(0).Left

        ' Each later row starts at the bottom of the previous row's header, so rows stack with no
        ' gap between them.
        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, FESTIVO(0).Top + FESTIVO(0).Height, altez, inizioY, PROGR, Max)
        ' PROGR
        For indice = 1 To Max
            ' Day cells show their own index as text, from 1 up to Max. The header cell stays
            ' empty and is hidden below.
            PROGR(indice).Text = Format(indice, "")
            PROGR(indice).ForeColor = Color.Black
            PROGR(indice).BackColor = TabPage4.BackColor
            PROGR(indice).Visible = True
            PROGR(indice).Width = FESTIVO(indice).Width
            PROGR(indice).Left = FESTIVO(indice).Left
        Next indice
        PROGR(0).Visible = False

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, PROGR(0).Top + PROGR(0).Height, altez, inizioY, GIORNO, Max)
        GIORNO(0).Text = "giorno"
        For indice = 0 To Max
            GIORNO(indice).Visible = True
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, GIORNO(0).Top + GIORNO(0).Height, altez, inizioY, ORE_LAVORATE, Max)
        ORE_LAVORATE(0).Text = "ORE LAVORATE"
        For indice = 0 To Max
            ORE_LAVORATE(indice).Visible = True
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, ORE_LAVORATE(0).Top + ORE_LAVORATE(0).Height, altez, inizioY, ORE_FESTIVITA, Max)
        ORE_FESTIVITA(0).Text = "ORE FESTIVITA"
        ' Label1_34 starts where the day cells start, 2 pixels under ORE_FESTIVITA. It is narrowed
        ' by the header width, and it separates the hour rows from the absence-cause rows below.
        Label1_34.Top = ORE_FESTIVITA(0).Top + ORE_FESTIVITA(0).Height + 2
        Label1_34.Left = ORE_FESTIVITA(0).Left + ORE_FESTIVITA(0).Width
        Label1_34.Width = Label1_34.Width - ORE_FESTIVITA(0).Width

        ' Absence-cause rows follow in a fixed order. In each one the day cells get either red
        ' text or a white background. The helper leaves the header cell at index 0 unstyled.
        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, Label1_34.Top + Label1_34.Height + 2, altez, inizioY, CA_A, Max)
        CA_A(0).Text = "assenza"
        For indice = 1 To Max
            CA_A(indice).ForeColor = Color.Red
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_A(0).Top + CA_A(0).Height, altez, inizioY, CA_CM, Max)
        CA_CM(0).Text = "congedo matrimoniale"
        For indice = 1 To Max
            CA_CM(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_CM(0).Top + CA_CM(0).Height, altez, inizioY, CA_F, Max)
        CA_F(0).Text = "ferie"
        For indice = 1 To Max
            CA_F(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_F(0).Top + CA_F(0).Height, altez, inizioY, CA_G, Max)
        CA_G(0).Text = "maternità"
        For indice = 1 To Max
            CA_G(indice).ForeColor = Color.Red
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_G(0).Top + CA_G(0).Height, altez, inizioY, CA_I, Max)
        CA_I(0).Text = "infortunio"
        For indice = 1 To Max
            CA_I(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_I(0).Top + CA_I(0).Height, altez, inizioY, CA_IR, Max)
        CA_IR(0).Text = "infortunio con ricovero"
        For indice = 1 To Max
            CA_IR(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_IR(0).Top + CA_IR(0).Height, altez, inizioY, CA_M, Max)
        CA_M(0).Text = "malattia"
        For indice = 1 To Max
            CA_M(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_M(0).Top + CA_M(0).Height, altez, inizioY, CA_MR, Max)
        ' CA_MR has no styling loop, so its cells keep the look the helper gives them.
        CA_MR(0).Text = "malattia con ricovero"

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_MR(0).Top + CA_MR(0).Height, altez, inizioY, CA_SM, Max)
        CA_SM(0).Text = "servizio militare"
        For indice = 1 To Max
            CA_SM(indice).ForeColor = Color.Red
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_SM(0).Top + CA_SM(0).Height, altez, inizioY, CA_P, Max)
        CA_P(0).Text = "permesso non retribuito"
        For indice = 1 To Max
            CA_P(indice).ForeColor = Color.Red
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_P(0).Top + CA_P(0).Height, altez, inizioY, CA_PR, Max)
        CA_PR(0).Text = "permesso retribuito"
        For indice = 1 To Max
            CA_PR(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_PR(0).Top + CA_PR(0).Height, altez, inizioY, CA_S, Max)
        CA_S(0).Text = "straordinario"
        For indice = 1 To Max
            CA_S(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_S(0).Top + CA_S(0).Height, altez, inizioY, CA_SN, Max)
        CA_SN(0).Text = "straordinario notturno"
        For indice = 1 To Max
            CA_SN(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_SN(0).Top + CA_SN(0).Height, altez, inizioY, CA_SF, Max)
        CA_SF(0).Text = "straordinario festivo"
        For indice = 1 To Max
            CA_SF(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_SF(0).Top + CA_SF(0).Height, altez, inizioY, CA_IN, Max)
        CA_IN(0).Text = "indennità lav.notturno"
        For indice = 1 To Max
            CA_IN(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_IN(0).Top + CA_IN(0).Height, altez, inizioY, CA_LS, Max)
        CA_LS(0).Text = "max 4 ore supp."
        For indice = 1 To Max
            CA_LS(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_LS(0).Top + CA_LS(0).Height, altez, inizioY, CA_SR, Max)
        CA_SR(0).Text = "straord. in giorno di riposo"
        For indice = 1 To Max
            CA_SR(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_SR(0).Top + CA_SR(0).Height, altez, inizioY, CA_CV, Max)
        CA_CV(0).Text = "congedo x violenza"
        For indice = 1 To Max
            CA_CV(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_CV(0).Top + CA_CV(0).Height, altez, inizioY, CA_ON, Max)
        CA_ON(0).Text = "prest. pres. nott."
        For indice = 1 To Max
            CA_ON(indice).BackColor = Color.White
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, leftI, CA_ON(0).Top + CA_ON(0).Height, altez, inizioY, TOT_CAUSALI, Max)
        TOT_CAUSALI(0).Text = "TOTALE ORE"
        For indice = 1 To Max
            TOT_CAUSALI(indice).BackColor = Color.White
        Next indice

        ' All cause rows and the total row, headers included, start hidden. Other code has to make
        ' them visible again.
        For indice = 0 To Max
            CA_A(indice).Visible = False
            CA_CM(indice).Visible = False
            CA_F(indice).Visible = False
            CA_G(indice).Visible = False
            CA_I(indice).Visible = False
            CA_IR(indice).Visible = False
            CA_M(indice).Visible = False
            CA_MR(indice).Visible = False
            CA_SM(indice).Visible = False
            CA_P(indice).Visible = False
            CA_PR(0).Visible = False
            CA_PR(indice).Visible = False
            CA_S(indice).Visible = False
            CA_SF(indice).Visible = False
            CA_IN(indice).Visible = False
            CA_LS(indice).Visible = False
            CA_SR(indice).Visible = False
            CA_SN(indice).Visible = False
            CA_CV(indice).Visible = False
            CA_ON(indice).Visible = False
            TOT_CAUSALI(indice).Visible = False
        Next indice

        ' These rows start at x 500 with 35-pixel cells. The trim rows use indices 0 to 6, the
        ' contr_sett rows 0 to 7, and all of them stay hidden.
        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, 320, altez, 35, trim, 6)
        trim(0).Text = "trim"

        For indice = 0 To 6
            trim(indice).Visible = False
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, trim(0).Top + trim(0).Height, altez, 35, trim_lav, 6)
        trim_lav(0).Text = "trim_lav"

        For indice = 0 To 6
            trim_lav(indice).Visible = False
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, trim_lav(0).Top + trim_lav(0).Height, altez, 35, contr_sett, 7)
        contr_sett(0).Text = "contr_sett"

        For indice = 0 To 7
            contr_sett(indice).Visible = False
        Next indice


        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, contr_sett(0).Top + contr_sett(0).Height, altez, 35, contr_sett_lav, 7)
        contr_sett_lav(0).Text = "contr_sett_lav"

        For indice = 0 To 7
            contr_sett_lav(indice).Visible = False
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, contr_sett_lav(0).Top + contr_sett_lav(0).Height, altez, 35, trim_contr, 6)
        trim_contr(0).Text = "trim_contr"

        For indice = 0 To 6
            trim_contr(indice).Visible = False
        Next indice

        AGGIUNGI_TEXTBOX_TABPAGE(4, 500, trim_contr(0).Top + trim_contr(0).Height, altez, 35, trim_contr_lav, 6)
        trim_contr_lav(0).Text = "trim_contr_lav"

        For indice = 0 To 6
            trim_contr_lav(indice).Visible = False
        Next indice

        Me.Width = 1280
        ' A width of 1280 gives a height of 1280 / 16 * 9 = 720. The form is centred at that size,
        ' and both values are recomputed further down.
        Me.Height = Me.Width / 16 * 9


        CenterToScreen()

        tabella.Visible = False
        Dim x As Label

        ' OfType(Of Label) skips any empty slots in FESTIVO. Every created label gets the handler,
        ' including the hidden header.
        For Each x In FESTIVO.OfType(Of Label)()
            AddHandler x.Click, AddressOf clickSUfestivita_Click
        Next


        Non_fare_domande = 0

        LogFileErrori = New errorlog
        ' ANNO_PASQUA starts as the current calendar year.
        ANNO_PASQUA = Year(Now)

        fsoA = CreateObject("Scripting.FileSystemObject")
        DATABASE_NAME = ""
        ' FileExists returns False, which compares equal to 0, when the fixed database file is
        ' missing. In that case the template in the modelli folder next to the program is copied
        ' there.
        If fsoA.FileExists("c:\gestionecolf\obridex.mdb") = 0 Then
            FileCopy(Application.StartupPath + "\modelli\obridex.mdb", "c:\gestionecolf\obridex.mdb")
        End If

        datab = ""
        c = CurDir() & "\"
        ' FreeFile supplies an unused file number. That number is used to read the ini file and is
        ' closed on every branch.
        file2 = FreeFile()

        ' The first line of obridexCHECK.ini holds the database path, with quotes removed. If that
        ' path does not exist, the database next to the program is used. Without the ini file, the
        ' fixed path under c:\gestionecolf is used.
        appo = Application.StartupPath + "\obridexCHECK.ini"
        If fsoA.FileExists(appo) = 0 Then
            datab = Application.StartupPath + "\obridex.mdb"
            datab = "c:\gestionecolf\obridex.mdb"
        Else
            FileOpen(file2, appo, OpenMode.Input)
            ' If the ini file is empty, datab stays "". The FileExists check below then fails, and
            ' no database is opened.
            If Not EOF(file2) Then
                datab = LineInput(file2)
                datab = Replace(datab, """", "")
                If fsoA.FileExists(datab) Then
                    FileClose(file2)
                Else
                    datab = Application.StartupPath + "\obridex.mdb"
                    FileClose(file2)
                End If
            Else
                FileClose(file2)
            End If
        End If

        ' apridb, connetti and the two loaders run only when the chosen file exists. Otherwise
        ' DATABASE_NAME stays "" and no tables are loaded.
        If fsoA.FileExists(datab) <> 0 Then
            apridb(datab)

            DB_NAME = datab
            DATABASE_NAME = datab
            connetti(DATABASE_NAME)

            caricatabella2()
            CARICA_CAUSALI_ORARIE()
            ' rivalutazione_ISTAT is set to the fixed value 3.5043 only after a database has been
            ' opened.
            rivalutazione_ISTAT = 3.5043
        End If

        ' fai_backup_db runs whether or not a database was opened above.
        fai_backup_db()
        Picture1.Visible = True
        ' Picture1 takes exactly the bounds of tabella and the form's background colour, so it
        ' covers the tab control until other code hides it.
        Picture1.Top = tabella.Top
        Picture1.Width = tabella.Width
        Picture1.Height = tabella.Height
        Picture1.Left = tabella.Left
        Picture1.BackColor = Me.BackColor

        IMAGE2_1.Width = 130
        IMAGE2_0.Width = 100

        ' The images are placed 30 pixels (IMAGE2_0: 10) inside the bottom-right corner, using the
        ' form size at this point, not the size set further down.
        IMAGE2_1.Top = Me.Height - IMAGE2_1.Height - 30
        IMAGE2_0.Top = Me.Height - IMAGE2_0.Height - 30

        IMAGE2_1.Left = Me.Width - IMAGE2_1.Width - 30
        IMAGE2_0.Left = Me.Width - IMAGE2_0.Width - 10

        Dim visb1 As Boolean = True

        If visb1 Then
            IMAGE2_1.Visible = True
            IMAGE2_0.Visible = False
        Else
            IMAGE2_1.Visible = False
            IMAGE2_0.Visible = True
        End If

        info_calcoli.Width = 18
        info_calcoli.Height = 18

        ' link2 to link5 are stacked under link1 with 30 pixels between each link.
        link2.Top = link1.Top + link1.Height + 30
        link3.Top = link2.Top + link2.Height + 30
        link4.Top = link3.Top + link3.Height + 30
        link5.Top = link4.Top + link4.Height + 30

        ' The final size fits the form around Button8, plus 25 pixels on the right, and around
        ' tabella, plus 50 pixels at the bottom.
        Me.Width = Button8.Left + Button8.Width + 25
        Me.Height = tabella.Top + tabella.Height + 50

        Dim larghezza As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim altezza As Integer = Screen.PrimaryScreen.Bounds.Height

        'Define here the minimal screen settings the application will work with
        If larghezza < 1280 Or altezza < 768 Then
            ' The message only warns and does not stop loading. For example, a 1024x768 screen
            ' triggers it because its width is below 1280.
            MsgBox("ATTENZIONE: " & Chr(13) & Chr(10) & "la risoluzione dello schermo (" & larghezza & "x" & altezza & ")" & " è inferiore a quella necessaria (1280x768)")
        End If
        ' The buttons are lined up from the right edge leftwards: Button8, then command1, command2
        ' and bottone13a, each 5 pixels left of the one before.
        Button8.Left = Me.Width - Button8.Width - 20
        command1.Left = Button8.Left - 5 - command1.Width
        command2.Left = command1.Left - 5 - command2.Width
        bottone13a.Left = command2.Left - 5 - bottone13a.Width


        ' lvwColumnSorter_CAUSALE becomes the sorter for the causale list, so the list orders its
        ' items through that object.
        lvwColumnSorter_CAUSALE = New ListViewColumnSorter
        causale.ListViewItemSorter = lvwColumnSorter_CAUSALE


    End Sub


    ''' <summary>
    ''' Creates one row of the day grid on tab page number pagina: the header cell at index 0, at
    ''' sinistra and as wide as the page leaves, then one cell of width larghezza for each index up
    ''' to ultimo. The cells show a border until the caller removes it.
    ''' </summary>
    Private Sub AGGIUNGI_TEXTBOX_TABPAGE(ByVal pagina As Integer, ByVal sinistra As Integer, ByVal alto As Integer, ByVal altezza As Integer, ByVal larghezza As Integer, ByVal etichette() As Label, ByVal ultimo As Integer)
        Dim indice As Integer
        ' Example: client width 1000, sinistra 10, larghezza 35, ultimo 6. The header is 1000 - 10
        ' - 210 - 4 = 776 wide, and the last cell ends at 996. On a narrow page the header shrinks
        ' to no less than one cell width.
        Dim intestazione As Integer = Math.Max(larghezza, tabella.TabPages(pagina - 1).ClientSize.Width - sinistra - ultimo * larghezza - 4)
        For indice = 0 To ultimo
            ' The labels are stored into the caller's array, so that array must already hold at
            ' least ultimo + 1 slots. Any labels already in those slots are replaced in the array.
            etichette(indice) = New Label
            etichette(indice).BorderStyle = BorderStyle.FixedSingle
            etichette(indice).TextAlign = If(indice = 0, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            etichette(indice).SetBounds(If(indice = 0, sinistra, sinistra + intestazione + (indice - 1) * larghezza), alto, If(indice = 0, intestazione, larghezza), altezza)
            ' pagina counts from 1, so page 4 is TabPages(3). BringToFront keeps each new label
            ' above controls already on the page.
            tabella.TabPages(pagina - 1).Controls.Add(etichette(indice))
            etichette(indice).BringToFront()
        Next indice
    End Sub

    ''' <summary>
    ''' Handles clicks on any FESTIVO label. It hides the clicked marker, rebuilds togli_festivita,
    ''' then reloads and recalculates the table.
    ''' </summary>
    Private Sub clickSUfestivita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim index As Integer
        Dim obj As Label
        obj = CType(sender, Label)

        ' Non_fare_domande stays 1 while the reload and recalculation run below, and returns to 0
        ' when the handler ends.
        Non_fare_domande = 1

        If sender.visible = CBool(True) Then
            sender.visible = CBool(False)

            ' togli_festivita is rebuilt for every day, not just the clicked one: 0 where the
            ' marker is visible, 1 where it is hidden.
            For index = 1 To Max
                If FESTIVO(index).Visible = True Then
                    togli_festivita(index) = 0
                Else
                    togli_festivita(index) = 1
                    ' If a hidden marker falls on the day held in attiva_patrono, attiva_patrono
                    ' becomes -1, the clicked label is shown again, and that day keeps 0.
                    If attiva_patrono = index Then
                        attiva_patrono = -1
                        sender.visible = CBool(True)
                        togli_festivita(index) = 0
                    End If
                End If
            Next index

            ' caricatabella and the two routines after it run only after togli_festivita has been
            ' filled for all days.
            caricatabella()
            controlla_minimi_retributivi_dopo_caricamento_lavoratore_obridex()
            azzera_giorni_assenza()

            causale.Visible = True

            LabelOREDALAL.Visible = True
            command3.Visible = True
            causale_dal.Visible = True
            causale_al.Visible = True
            causale_ore.Visible = True
            command3.Enabled = True
            command2.Visible = True
            Label44.Visible = True
            command1.Visible = True

            ' TipoCedolino is set to 1 before formatta_tabella and CALCOLA_ORE_LAVORATE run.
            TipoCedolino = 1
            formatta_tabella()
            CALCOLA_ORE_LAVORATE()
        End If
        Non_fare_domande = 0
    End Sub

End Class
