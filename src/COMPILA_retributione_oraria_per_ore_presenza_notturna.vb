''' <summary>
''' Fills eight hourly-rate boxes with night-presence rates for contract code 3 when the form loads,
''' then stores the rate chosen by the user in importo_orario_causale_on and closes the form. The
''' rates come from cod_livelli through the tab_contratto recordset, which is opened and closed
''' inside the load handler. They are filtered to levels valid on a reference date taken from the
''' obridex form. The button handler reads only the text boxes, so it depends on the load handler
''' having filled them first.
''' </summary>
Public Class compila_retributione_oraria_per_ore_presenza_notturna

    Private Sub compila_retributione_oraria_per_ore_presenza_notturna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim number_contratto_orario_notturno As Object = 3
        Dim data1 As Date
        ' An empty masked field reads as "  /", so the hire date is used instead.
        If My.Forms.obridex.ultimo_mese_calcolato.Text = "  /" Then
            ' Parses dd/mm/yyyy by position: characters 1–2 give the day, 4–5 the month and 7–10
            ' the year, so "05/03/2019" becomes 5 March 2019.
            data1 = New Date(CInt(Mid(My.Forms.obridex.assuntoil.Text, 7, 4)), CInt(Mid(My.Forms.obridex.assuntoil.Text, 4, 2)), CInt(Mid(My.Forms.obridex.assuntoil.Text, 1, 2)))
        Else
            ' Starts from the first day of the month after the last calculated one. Month 12 rolls
            ' over to 1 January of the next year, while for example "07/2019" gives 1 August 2019.
            If Mid(My.Forms.obridex.ultimo_mese_calcolato.Text, 1, 2) = "12" Then
                data1 = New Date(CInt(rendinumero(Mid(My.Forms.obridex.ultimo_mese_calcolato.Text, 4, 4))) + 1, 1, 1)
            Else
                data1 = New Date(CInt(Mid(My.Forms.obridex.ultimo_mese_calcolato.Text, 4, 4)), CInt(Mid(My.Forms.obridex.ultimo_mese_calcolato.Text, 1, 2)) + 1, 1)
            End If
        End If
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = tab_contratto.ActiveConnection
        ' Both placeholders are bound to data1, so only levels whose START_DATE–END_DATE range
        ' contains the reference date are returned.
        cmd.CommandText = "SELECT * FROM cod_livelli where cod_contratto='" & number_contratto_orario_notturno & "' AND START_DATE<=? AND END_DATE>=? ORDER BY COD_LIVELLO"
        cmd.Parameters.Append(cmd.CreateParameter("start_date", ADODB.DataTypeEnum.adDate, ADODB.ParameterDirectionEnum.adParamInput, , data1))
        cmd.Parameters.Append(cmd.CreateParameter("end_date", ADODB.DataTypeEnum.adDate, ADODB.ParameterDirectionEnum.adParamInput, , data1))
        tab_contratto.Open(cmd, , -1, -1, -1)
        Do While tab_contratto.EOF = False

            ' Level codes 33–40 map in order to V_A, V_A_S … V_D_S. Other codes are ignored, and a
            ' box with no matching row keeps its text.
            Select Case tab_contratto.Fields("COD_LIVELLO").Value

                Case Is = 33
                    V_A.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 34
                    V_A_S.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 35
                    V_B.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 36
                    V_B_S.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 37
                    V_C.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 38
                    V_C_S.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 39
                    V_D.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value

                Case Is = 40
                    V_D_S.Text = tab_contratto.Fields("RETRIBUZIONE_ORARIA").Value
            End Select

            tab_contratto.MoveNext()
        Loop
        tab_contratto.Close()

    End Sub

    Private Sub ARButton_14_Click(sender As Object, e As EventArgs) Handles ARButton_14.Click
        ' The tests run in sequence, so if several boxes are checked the last one wins. If none is
        ' checked, importo_orario_causale_on is left unchanged.
        If A.Checked = True Then
            importo_orario_causale_on = rendinumero(V_A.Text)
        End If
        If A_S.Checked = True Then
            importo_orario_causale_on = rendinumero(V_A_S.Text)
        End If

        If B.Checked = True Then
            importo_orario_causale_on = rendinumero(V_B.Text)
        End If
        If B_S.Checked = True Then
            importo_orario_causale_on = rendinumero(V_B_S.Text)
        End If
        If C.Checked = True Then
            importo_orario_causale_on = rendinumero(V_C.Text)
        End If
        If C_S.Checked = True Then
            importo_orario_causale_on = rendinumero(V_C_S.Text)
        End If
        If D.Checked = True Then
            importo_orario_causale_on = rendinumero(V_D.Text)
        End If
        If D_S.Checked = True Then
            importo_orario_causale_on = rendinumero(V_D_S.Text)
        End If
        Me.Close()
    End Sub
End Class
