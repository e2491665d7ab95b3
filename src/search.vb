' Lets the user search employers or workers in the database and jump to the matching entry in the
' main form's tree. CARICALISTA rebuilds ListView1's columns for the mode chosen by check_datore,
' runs a parameterised LIKE query on the field picked by the radio buttons, and fills one row per
' record through the shared recordset TAB_DATORE. It runs on load, on check_lavoratore changes and
' on Button1. Clicking a row reads the id in column 1 and highlights the matching node in
' obridex.TreeView1, while clicking a header re-sorts the rows and marks that header with a
' direction prefix.
Imports System
Imports ADODB
Imports obridex.Modulo1
Imports System.Drawing
Imports System.Windows.Forms


Public Class search
    ''' <summary>
    ''' Header currently marked as sorted; while it is held here its text carries a two-character
    ''' "&gt; " or "&lt; " prefix, which ListView1_ColumnClick strips before moving on.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader
    ''' <summary>
    ''' Sorter installed by CARICALISTA after each load; a header click replaces it with a
    ''' ListViewComparer.
    ''' </summary>
    Dim lvwColumnSorter_search As ListViewColumnSorter

  
    ''' <summary>
    ''' Finds the tree node for the focused row using the id in column 1, expands it, highlights it
    ''' light green and scrolls it into view.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click

        Dim i As Integer

        If check_datore.Checked Then
            '''''RICERCA SU DATORI DI LAVORO'''''''''''
            For Each RtrNode In obridex.TreeView1.Nodes(0).Nodes()

                ' Employer mode matches the first-level node whose id (ToolTipText) is the row's
                ' id, so one employer whose name begins another's is not taken for it.
                If RtrNode.ToolTipText = ListView1.FocusedItem.SubItems(1).Text Then
                    RtrNode.Expand()
                    i = RtrNode.Index
                    ' The old selection is repainted white first, otherwise every node selected
                    ' earlier would stay green.
                    If Not (IsNothing(obridex.TreeView1.SelectedNode)) Then
                        obridex.TreeView1.SelectedNode.BackColor = Color.White
                    End If
                    obridex.TreeView1.SelectedNode = obridex.TreeView1.Nodes(0).Nodes(i)
                    obridex.TreeView1.SelectedNode.BackColor = Color.LightGreen
                    obridex.TreeView1.SelectedNode.EnsureVisible()

                End If

            Next
        Else
            ' Worker mode searches the second level, where each node's text holds the id in
            ' parentheses followed by a space.
            For Each nodes In obridex.TreeView1.Nodes(0).Nodes()

                For Each moreNodes In nodes.Nodes()


                    ' The brackets and trailing space stop partial matches: for id 1 the pattern
                    ' is "(1) ", which "(12) " does not contain.
                    If InStr(moreNodes.Text, "(" & ListView1.FocusedItem.SubItems(1).Text & ") ") > 0 Then
                        ' Both the parent node and the matched node are expanded so the selection
                        ' is visible, and the first match ends the search.
                        nodes.Expand()
                        moreNodes.Expand()
                        If Not (IsNothing(obridex.TreeView1.SelectedNode)) Then
                            obridex.TreeView1.SelectedNode.BackColor = Color.White
                        End If
                        obridex.TreeView1.SelectedNode = obridex.TreeView1.Nodes(0).Nodes(nodes.Index).nodes(moreNodes.Index)
                        obridex.TreeView1.SelectedNode.BackColor = Color.LightGreen
                        obridex.TreeView1.SelectedNode.EnsureVisible()
                        '''"nodo trovato l'ho selezionato"
                        Exit Sub
                    End If


                Next

            Next
        End If


    End Sub

    ''' <summary>
    ''' Clicking the same header toggles the direction, while a new header starts ascending.
    ''' Example: a first click on cognome gives "&gt; cognome" ascending, a second gives "&lt;
    ''' cognome" descending, and a third gives ascending again.
    ''' </summary>
    Private Sub ListView1_ColumnClick(sender As Object, e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Dim new_sorting_column As ColumnHeader = ListView1.Columns(e.Column)

        Dim sort_order As System.Windows.Forms.SortOrder
        If (m_SortingColumn Is Nothing) Then
            sort_order = SortOrder.Ascending

        Else

            If (new_sorting_column.Equals(m_SortingColumn)) Then

                ' The direction is read back from the header's own prefix rather than stored
                ' separately.
                If (m_SortingColumn.Text.StartsWith("> ")) Then
                    sort_order = SortOrder.Descending

                Else
                    sort_order = SortOrder.Ascending
                End If
            Else

                sort_order = SortOrder.Ascending
            End If

            ' Removes the old prefix. CARICALISTA rebuilds the columns, so after a reload this
            ' field holds a removed header, Equals fails and the next click sorts ascending.
            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If

        m_SortingColumn = new_sorting_column

        If (sort_order = SortOrder.Ascending) Then
            m_SortingColumn.Text = "> " + m_SortingColumn.Text

        Else
            m_SortingColumn.Text = "< " + m_SortingColumn.Text

        End If

        ' The comparer receives the clicked column index and the direction, and it replaces
        ' whatever sorter was set before.
        ListView1.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)

        ListView1.Sort()
    End Sub

    Function CARICALISTA()
        Dim id_save = 0
        ListView1.Columns.Clear()
        ListView1.Items.Clear()
        ListView1.View = View.Details
        ' Only the first column differs between modes; column 1 must stay the id because
        ' ListView1_Click reads SubItems(1).
        If check_datore.Checked Then

            ListView1.Columns.Add("Presona fisica", 100, HorizontalAlignment.Left)
        Else
            ListView1.Columns.Add("ultimo cedolino", 100, HorizontalAlignment.Left)
        End If


        ListView1.Columns.Add("id", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("cognome", 160, HorizontalAlignment.Left)
        ListView1.Columns.Add("nome", 160, HorizontalAlignment.Left)
        ListView1.Columns.Add("cod.fiscale", 130, HorizontalAlignment.Left)
        ListView1.Columns.Add("indirizzo", 140, HorizontalAlignment.Left)
        ListView1.Columns.Add("città", 120, HorizontalAlignment.Left)
        ListView1.Columns.Add("provincia", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("cap", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("nazione", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("tel.", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("tel. cellulare", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("email", 150, HorizontalAlignment.Left)
        ListView1.Columns.Add("fax", 100, HorizontalAlignment.Left)
        Dim linea1 As ListViewItem

        Dim query As String

        If check_datore.Checked Then
            query = "SELECT * FROM datoredilavoro "
        Else
            query = "SELECT * FROM lavoratore "
        End If

        ' Wraps the text for a contains search and turns * into the SQL wildcard: "ros*i" becomes
        ' "%ros%i%", and empty text gives "%%", which matches every non-null value.
        Dim testo_cercato As String = "%" & Replace(TextBox1.Text, "*", "%") & "%"
        Dim con_filtro As Boolean = False

        ' Each checked radio button adds a WHERE on its field with one positional ? placeholder;
        ' with none checked the query has no filter and no parameter is bound.
        If RadioButton1.Checked Then
            query = query & " WHERE ( COGNOME LIKE ?)"
            con_filtro = True
        End If
        If RadioButton2.Checked Then
            query = query & " WHERE ( nome LIKE ?)"
            con_filtro = True
        End If

        If RadioButton3.Checked Then
            query = query & " WHERE ( città LIKE ?)"
            con_filtro = True

        End If
        If RadioButton4.Checked Then
            query = query & " WHERE ( INDIRIZZO LIKE ?)"
            con_filtro = True

        End If

        Dim comando As New ADODB.Command
        ' The command borrows the connection already held by TAB_DATORE, so that recordset must
        ' have an active connection before the first load.
        comando.let_ActiveConnection(TAB_DATORE.ActiveConnection)
        comando.CommandText = query
        If con_filtro Then
            ' The search text is bound as a parameter rather than joined into the SQL; its size is
            ' the pattern length, which is at least 2 because of the added % signs.
            comando.Parameters.Append(comando.CreateParameter("testo", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, testo_cercato.Length), testo_cercato))
        End If

        TAB_DATORE.Open(comando)
        Dim nomedelcampo1 As Field


        While (Not TAB_DATORE.EOF())
            ' Subitems are appended in the same order as the columns added above, so adding or
            ' moving a column means changing both places.
            If check_datore.Checked Then
                If TAB_DATORE.Fields("persona_fisica").Value = True Then
                    linea1 = ListView1.Items.Add("si")
                Else
                    linea1 = ListView1.Items.Add("no")
                End If
                nomedelcampo1 = TAB_DATORE.Fields("dl_id")
                linea1.SubItems.Add(nomedelcampo1.Value)

            Else
                ' A null last month shows as a blank first cell.
                If IsDBNull(TAB_DATORE.Fields("ultimo_mese_calcolato").Value) Then

                    linea1 = ListView1.Items.Add(" ")
                Else
                    nomedelcampo1 = TAB_DATORE.Fields("ultimo_mese_calcolato")
                    linea1 = ListView1.Items.Add(nomedelcampo1.Value)
                End If
                nomedelcampo1 = TAB_DATORE.Fields("l_id")
                linea1.SubItems.Add(nomedelcampo1.Value)

            End If

            nomedelcampo1 = TAB_DATORE.Fields("cognome")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("nome")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("codfisc")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("indirizzo")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("città")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("provincia")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("cap")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("stato")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("tel_casa")
            linea1.SubItems.Add(nomedelcampo1.Value)

            nomedelcampo1 = TAB_DATORE.Fields("tel_cell")
            linea1.SubItems.Add(nomedelcampo1.Value)

            ' Email is the other field checked for null, and it also shows as a blank.
            If IsDBNull(TAB_DATORE.Fields("Email").Value) = False Then
                nomedelcampo1 = TAB_DATORE.Fields("Email")
                linea1.SubItems.Add(nomedelcampo1.Value)
            Else
                linea1.SubItems.Add(" ")
            End If

            nomedelcampo1 = TAB_DATORE.Fields("fax")
            linea1.SubItems.Add(nomedelcampo1.Value)

            TAB_DATORE.MoveNext()

        End While

        ' Closing the recordset lets the next call open it again with a new command.
        TAB_DATORE.Close()
        ' Create an instance of a ListView column sorter and assign 
        ' it to the ListView control.
        lvwColumnSorter_search = New ListViewColumnSorter()
        ' Installs a fresh sorter, dropping any ListViewComparer left by an earlier header click.
        ListView1.ListViewItemSorter = lvwColumnSorter_search
        ListView1.AllowColumnReorder = True

        Return id_save
    End Function

    ''' <summary>
    ''' Loads the rows and resets the main form's cursor, then sizes the form twice: the second
    ''' sizing reads the list's bounds after the first, leaving 35 px to its right and 50 px below
    ''' it, and the form is centred again.
    ''' </summary>
    Private Sub search_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CARICALISTA()
        Me.Width = 1070
        Me.Height = 600
        Me.CenterToScreen()
        obridex.Cursor = Cursors.Default
        Me.Width = ListView1.Left + ListView1.Width + 35
        Me.Height = ListView1.Top + ListView1.Height + 50
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' The mode itself is read from check_datore inside CARICALISTA; this handler only triggers the
    ''' reload.
    ''' </summary>
    Private Sub check_lavoratore_CheckedChanged(sender As Object, e As EventArgs) Handles check_lavoratore.CheckedChanged
        Call CARICALISTA()
    End Sub

    ''' <summary>
    ''' Reruns the search with the current text and radio choice.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call CARICALISTA()
    End Sub
End Class
