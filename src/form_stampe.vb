''' <summary>
''' A form whose buttons run bulk jobs against the main form obridex and export the employer and
''' worker records. Button1, Button2 and Button3 share one sequence that differs only in the routine
''' it calls. Each saves the sizes of tabella, bottone13a, command1 and command2 and raises two
''' shared flags. It hides and shrinks those controls, runs its crea_tutti_i_ routine and selects
''' the first tree node. It then restores the sizes, resets the flags and shows the table again.
''' Button4 and Button5 read the records through anagrafiche and write them to an Excel or text
''' file, which is then opened.
''' </summary>
Public Class form_stampe

    Public Sub New()
        InitializeComponent()
        ' Button4_Click and Button5_Click carry no Handles clause, so these two lines are their
        ' only wiring to the buttons.
        AddHandler Button4.Click, AddressOf Button4_Click
        AddHandler Button5.Click, AddressOf Button5_Click
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The eight sizes are captured before they are zeroed so that the same values can be
        ' written back once the routine has finished.
        Dim old_width_tabella As Object = obridex.tabella.Width
        Dim old_height_tabella As Object = obridex.tabella.Height
        Dim old_width_bottone13a As Object = obridex.bottone13a.Width
        Dim old_width_c1 As Object = obridex.command1.Width
        Dim old_width_c2 As Object = obridex.command2.Width
        Dim old_height_bottone13a As Object = obridex.bottone13a.Height
        Dim old_height_c1 As Object = obridex.command1.Height
        Dim old_height_c2 As Object = obridex.command2.Height

        ' Both shared flags stay raised while the routine runs and are set back to 0 and -1 at the
        ' end. No Try/Finally is used, so if the routine throws, the flags, the zero sizes and the
        ' hidden table all stay as set here.
        Non_fare_domande = 1
        rispondi_a_domanda_se_spalmare_ferie = 1

        ' Checks vedi_tutti before the routine runs; when it is already checked it is not assigned
        ' again.
        If obridex.vedi_tutti.Checked = False Then obridex.vedi_tutti.Checked = True

        obridex.tabella.Visible = False

        ' The table and the three buttons are both hidden or emptied and given zero size while the
        ' routine works.
        obridex.tabella.Width = 0 : obridex.tabella.Height = 0
        obridex.bottone13a.Width = 0 : obridex.command1.Width = 0 : obridex.command2.Width = 0
        obridex.bottone13a.Height = 0 : obridex.command1.Height = 0 : obridex.command2.Height = 0

        crea_tutti_i_contributi_trimestrali()
        ' Nodes(0) needs the tree to hold at least one root node after the routine, or this line
        ' throws.
        obridex.TreeView1.SelectedNode = obridex.TreeView1.Nodes(0)

        obridex.tabella.Width = old_width_tabella
        obridex.tabella.Height = old_height_tabella
        obridex.bottone13a.Width = old_width_bottone13a
        obridex.command1.Width = old_width_c1
        obridex.command2.Width = old_width_c2
        obridex.bottone13a.Height = old_height_bottone13a
        obridex.command1.Height = old_height_c1
        obridex.command2.Height = old_height_c2

        Non_fare_domande = 0
        rispondi_a_domanda_se_spalmare_ferie = -1
        obridex.tabella.Visible = True
    End Sub

    ''' <summary>
    ''' The same sequence as Button2_Click, except that it calls crea_tutti_i_contributi_DEDUCIBILI.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim old_width_tabella As Object = obridex.tabella.Width
        Dim old_height_tabella As Object = obridex.tabella.Height
        Dim old_width_bottone13a As Object = obridex.bottone13a.Width
        Dim old_width_c1 As Object = obridex.command1.Width
        Dim old_width_c2 As Object = obridex.command2.Width
        Dim old_height_bottone13a As Object = obridex.bottone13a.Height
        Dim old_height_c1 As Object = obridex.command1.Height
        Dim old_height_c2 As Object = obridex.command2.Height

        Non_fare_domande = 1
        rispondi_a_domanda_se_spalmare_ferie = 1

        If obridex.vedi_tutti.Checked = False Then obridex.vedi_tutti.Checked = True

        obridex.tabella.Visible = False

        obridex.tabella.Width = 0 : obridex.tabella.Height = 0
        obridex.bottone13a.Width = 0 : obridex.command1.Width = 0 : obridex.command2.Width = 0
        obridex.bottone13a.Height = 0 : obridex.command1.Height = 0 : obridex.command2.Height = 0

        crea_tutti_i_contributi_DEDUCIBILI()
        obridex.TreeView1.SelectedNode = obridex.TreeView1.Nodes(0)

        obridex.tabella.Width = old_width_tabella
        obridex.tabella.Height = old_height_tabella
        obridex.bottone13a.Width = old_width_bottone13a
        obridex.command1.Width = old_width_c1
        obridex.command2.Width = old_width_c2
        obridex.bottone13a.Height = old_height_bottone13a
        obridex.command1.Height = old_height_c1
        obridex.command2.Height = old_height_c2

        Non_fare_domande = 0
        rispondi_a_domanda_se_spalmare_ferie = -1
        obridex.tabella.Visible = True
    End Sub

    ''' <summary>
    ''' The same sequence as Button2_Click, except that it calls crea_tutti_i_cud.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim old_width_tabella As Object = obridex.tabella.Width
        Dim old_height_tabella As Object = obridex.tabella.Height
        Dim old_width_bottone13a As Object = obridex.bottone13a.Width
        Dim old_width_c1 As Object = obridex.command1.Width
        Dim old_width_c2 As Object = obridex.command2.Width
        Dim old_height_bottone13a As Object = obridex.bottone13a.Height
        Dim old_height_c1 As Object = obridex.command1.Height
        Dim old_height_c2 As Object = obridex.command2.Height

        Non_fare_domande = 1
        rispondi_a_domanda_se_spalmare_ferie = 1

        If obridex.vedi_tutti.Checked = False Then obridex.vedi_tutti.Checked = True

        obridex.tabella.Visible = False

        obridex.tabella.Width = 0 : obridex.tabella.Height = 0
        obridex.bottone13a.Width = 0 : obridex.command1.Width = 0 : obridex.command2.Width = 0
        obridex.bottone13a.Height = 0 : obridex.command1.Height = 0 : obridex.command2.Height = 0

        crea_tutti_i_cud()
        obridex.TreeView1.SelectedNode = obridex.TreeView1.Nodes(0)

        obridex.tabella.Width = old_width_tabella
        obridex.tabella.Height = old_height_tabella
        obridex.bottone13a.Width = old_width_bottone13a
        obridex.command1.Width = old_width_c1
        obridex.command2.Width = old_width_c2
        obridex.bottone13a.Height = old_height_bottone13a
        obridex.command1.Height = old_height_c1
        obridex.command2.Height = old_height_c2

        Non_fare_domande = 0
        rispondi_a_domanda_se_spalmare_ferie = -1
        obridex.tabella.Visible = True
    End Sub

    ''' <summary>
    ''' Every employer, then every worker: a line of column names before each of the two, then
    ''' one line of values per record.
    ''' </summary>
    Private Function anagrafiche() As List(Of Object())
        ' Each table adds one header line plus one line per record. A table with 4 fields and 3
        ' records gives 4 lines, each 4 values long.
        Dim righe As New List(Of Object())
        For Each tabella As String In {"Datoredilavoro", "lavoratore"}
            ' TABSET_edit is a shared recordset that is opened and closed again for each of the
            ' two tables in turn.
            TABSET_edit.Open("SELECT * FROM " & tabella)
            righe.Add(Enumerable.Range(0, TABSET_edit.Fields.Count).Select(Function(c) CObj(TABSET_edit.Fields(c).Name)).ToArray())
            Do While Not TABSET_edit.EOF
                ' A DBNull value becomes an empty string, so every line keeps one entry per field
                ' and both exports print a blank there.
                righe.Add(Enumerable.Range(0, TABSET_edit.Fields.Count).Select(Function(c) If(IsDBNull(TABSET_edit.Fields(c).Value), "", TABSET_edit.Fields(c).Value)).ToArray())
                TABSET_edit.MoveNext()
            Loop
            TABSET_edit.Close()
        Next
        Return righe
    End Function

    ''' <summary>The employers and workers into an Excel sheet the user names.</summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Dim nomefile As String = InputBox("file in cui esportare le anagrafiche:", "ESPORTA SU EXCEL", archivio_dir & "anagrafiche.xls")
        ' InputBox returns an empty string when the user cancels or clears the box, so nothing is
        ' created.
        If nomefile = "" Then Exit Sub
        Dim xls As Object = CreateObject("Excel.Application")
        ' Turning alerts off lets SaveAs replace an existing file without asking.
        xls.DisplayAlerts = False
        Dim cartella As Object = xls.Workbooks.Add()
        Dim righe As List(Of Object()) = anagrafiche()
        For riga As Integer = 0 To righe.Count - 1
            For colonna As Integer = 0 To righe(riga).Length - 1
                ' Excel cells are numbered from 1, hence the +1 on both indexes. Dates go in as
                ' dd/MM/yyyy text, and other values go in unchanged.
                cartella.Worksheets(1).Cells(riga + 1, colonna + 1).Value = If(TypeOf righe(riga)(colonna) Is Date, Format(righe(riga)(colonna), "dd/MM/yyyy"), righe(riga)(colonna))
            Next
        Next
        ' 56 is Excel's xlExcel8 format, the binary .xls workbook that matches the suggested file
        ' name.
        cartella.SaveAs(percorso_locale(nomefile), 56)
        cartella.Close()
        ' Excel is closed before the file is opened, so the process started through CreateObject
        ' does not stay running.
        xls.Quit()
        ExecuteFile(percorso_locale(nomefile))
    End Sub

    ''' <summary>The employers and workers into a text file the user names, fields split by ";".</summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Dim nomefile As String = InputBox("file in cui esportare le anagrafiche:", "ESPORTA SU FILE DI TESTO", archivio_dir & "anagrafiche.txt")
        If nomefile = "" Then Exit Sub
        ' Each record becomes one text line. A record of "A", 12 and a null becomes the line
        ' "A;12;". Only dates are formatted, and every other value goes through CStr.
        IO.File.WriteAllLines(percorso_locale(nomefile), anagrafiche().Select(Function(riga) String.Join(";", riga.Select(Function(valore) If(TypeOf valore Is Date, Format(valore, "dd/MM/yyyy"), CStr(valore))))))
        ExecuteFile(percorso_locale(nomefile))
    End Sub
End Class
