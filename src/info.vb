' Builds a summary screen from values already on form obridex. It copies the per-period and
' per-week contribution texts, adds them up, and gets per-week cassa amounts from
' calcola_importi.CALCOLA_RITENUTE_cassa. It then divides the net weekly totals by the week hours
' to get applied hourly rates. Next it fills the header with employer, worker and pay text, an
' effective hourly wage raised by a pdf_indennita share, and a per-hour contribution from
' calcola_importi.CALCOLA_RITENUTE. The registered totals on obridex are checked against the
' computed ones at two decimals, and any mismatch reveals the warning labels. Everything runs once
' in the Load handler, reading shared values such as ORE_SETTIMANA_per_cassa, SETTIMANA and
' rispondi_a_domanda_se_spalmare_ferie that this form never assigns.
Partial Public Class info
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the summary from the controls of form obridex. Later totals are parsed back from this
    ''' form's own label texts, so every copy must come before the sum that reads it. All formatting
    ''' passes run at the end.
    ''' </summary>
    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''decreto ferie x pranzo e cena

        '''''''''''''''''''''ESIGENZE DI STAMPA
        diff_dat.Text = -rendinumero(obridex.diff_dat.Text)
        diff_lav.Text = -rendinumero(obridex.diff_lav.Text)
        ' Copied as text with no parsing or sign change, unlike the difference and adjustment
        ' labels around it.
        ore_eff_u_sett.Text = obridex.ore_eff_u_sett.Text
        conguaglio_dat.Text = -rendinumero(obridex.conguaglio_dat.Text)
        conguaglio_lav.Text = -rendinumero(obridex.conguaglio_lav.Text)

        GG_malattia_ANNO.Text = obridex.GG_malattia_anno.Text
        malattia.Text = obridex.malattia.Text
        infortunio.Text = obridex.infortunio.Text
        ' obridex.trim and trim_lav are read at indices 0 to 5. The contr_sett, contr_sett_lav,
        ' trim_contr and trim_contr_lav arrays below are read from index 1, so their index 0 is
        ' never shown on this form.
        trim_0.Text = obridex.trim(0).Text
        trim_1.Text = obridex.trim(1).Text
        trim_2.Text = obridex.trim(2).Text
        trim_3.Text = obridex.trim(3).Text
        trim_4.Text = obridex.trim(4).Text
        trim_5.Text = obridex.trim(5).Text
        trim_lav_0.Text = obridex.trim_lav(0).Text
        trim_lav_1.Text = obridex.trim_lav(1).Text
        trim_lav_2.Text = obridex.trim_lav(2).Text
        trim_lav_3.Text = obridex.trim_lav(3).Text
        trim_lav_4.Text = obridex.trim_lav(4).Text
        trim_lav_5.Text = obridex.trim_lav(5).Text

        CONTR_SETT_LAV_1.Text = obridex.contr_sett_lav(1).Text
        CONTR_SETT_LAV_2.Text = obridex.contr_sett_lav(2).Text
        CONTR_SETT_LAV_3.Text = obridex.contr_sett_lav(3).Text
        CONTR_SETT_LAV_4.Text = obridex.contr_sett_lav(4).Text
        CONTR_SETT_LAV_5.Text = obridex.contr_sett_lav(5).Text
        CONTR_SETT_LAV_6.Text = obridex.contr_sett_lav(6).Text
        ' Reads back the six texts just assigned, so the total adds exactly what is displayed. A
        ' copy moved below this line would be missing from the sum.
        CONTR_SETT_lav_tot.Text = rendinumero(CONTR_SETT_LAV_1.Text) + rendinumero(CONTR_SETT_LAV_2.Text) + rendinumero(CONTR_SETT_LAV_3.Text) + rendinumero(CONTR_SETT_LAV_4.Text) + rendinumero(CONTR_SETT_LAV_5.Text) + rendinumero(CONTR_SETT_LAV_6.Text)

        CONTR_SETT_1.Text = obridex.contr_sett(1).Text
        CONTR_SETT_2.Text = obridex.contr_sett(2).Text
        CONTR_SETT_3.Text = obridex.contr_sett(3).Text
        CONTR_SETT_4.Text = obridex.contr_sett(4).Text
        CONTR_SETT_5.Text = obridex.contr_sett(5).Text
        CONTR_SETT_6.Text = obridex.contr_sett(6).Text
        CONTR_SETT_tot.Text = rendinumero(CONTR_SETT_1.Text) + rendinumero(CONTR_SETT_2.Text) + rendinumero(CONTR_SETT_3.Text) + rendinumero(CONTR_SETT_4.Text) + rendinumero(CONTR_SETT_5.Text) + rendinumero(CONTR_SETT_6.Text)

        ' Per-week total of the two contribution columns: tot_n pairs CONTR_SETT_n with
        ' CONTR_SETT_LAV_n, so for example 40 and 15 give 55.
        tot_1.Text = rendinumero(CONTR_SETT_1.Text) + rendinumero(CONTR_SETT_LAV_1.Text)
        tot_2.Text = rendinumero(CONTR_SETT_2.Text) + rendinumero(CONTR_SETT_LAV_2.Text)
        tot_3.Text = rendinumero(CONTR_SETT_3.Text) + rendinumero(CONTR_SETT_LAV_3.Text)
        tot_4.Text = rendinumero(CONTR_SETT_4.Text) + rendinumero(CONTR_SETT_LAV_4.Text)
        tot_5.Text = rendinumero(CONTR_SETT_5.Text) + rendinumero(CONTR_SETT_LAV_5.Text)
        tot_6.Text = rendinumero(CONTR_SETT_6.Text) + rendinumero(CONTR_SETT_LAV_6.Text)
        ' tot_7 comes from the two column totals, not from tot_1 to tot_6. It therefore equals
        ' their sum only as far as the displayed texts round the same way.
        tot_7.Text = rendinumero(CONTR_SETT_tot.Text) + rendinumero(CONTR_SETT_lav_tot.Text)

        ore_effetive_ultima_settimana.Text = obridex.ore_effetive_ultima_settimana.Text

        ' Only indices 1 to 5 are shown for trim_contr and trim_contr_lav.
        trim_contr_1.Text = obridex.trim_contr(1).Text
        trim_contr_2.Text = obridex.trim_contr(2).Text
        trim_contr_3.Text = obridex.trim_contr(3).Text
        trim_contr_4.Text = obridex.trim_contr(4).Text
        trim_contr_5.Text = obridex.trim_contr(5).Text

        trim_contr_lav_1.Text = obridex.trim_contr_lav(1).Text
        trim_contr_lav_2.Text = obridex.trim_contr_lav(2).Text
        trim_contr_lav_3.Text = obridex.trim_contr_lav(3).Text
        trim_contr_lav_4.Text = obridex.trim_contr_lav(4).Text
        trim_contr_lav_5.Text = obridex.trim_contr_lav(5).Text


        '''''''''''''''''''''ESIGENZE DI STAMPA


        If rispondi_a_domanda_se_spalmare_ferie = vbYes Then

            ' Week n's label takes ORE_SETTIMANA_per_cassa(n). These texts are the divisors for
            ' the weekly hourly rates further down and the terms of ore_lav_sett_tot.
            ore_lav_sett_1.Text = ORE_SETTIMANA_per_cassa(1)
            ore_lav_sett_2.Text = ORE_SETTIMANA_per_cassa(2)
            ore_lav_sett_3.Text = ORE_SETTIMANA_per_cassa(3)
            ore_lav_sett_4.Text = ORE_SETTIMANA_per_cassa(4)
            ore_lav_sett_5.Text = ORE_SETTIMANA_per_cassa(5)
            ore_lav_sett_6.Text = ORE_SETTIMANA_per_cassa(6)

        Else

            ' Fills the same labels from the same array entries as the Yes branch, so the answer
            ' does not change the hours shown.
            ore_lav_sett_1.Text = ORE_SETTIMANA_per_cassa(1)
            ore_lav_sett_2.Text = ORE_SETTIMANA_per_cassa(2)
            ore_lav_sett_3.Text = ORE_SETTIMANA_per_cassa(3)
            ore_lav_sett_4.Text = ORE_SETTIMANA_per_cassa(4)
            ore_lav_sett_5.Text = ORE_SETTIMANA_per_cassa(5)
            ore_lav_sett_6.Text = ORE_SETTIMANA_per_cassa(6)


        End If


        ' Total weekly hours, for example 10, 12, 8, 0, 0, 0 give 30. It is the divisor for
        ' contr_orario_applicato_7 and for contr_orario_applicato_registrato.
        ore_lav_sett_tot.Text = rendinumero(ore_lav_sett_1.Text) + rendinumero(ore_lav_sett_2.Text) + rendinumero(ore_lav_sett_3.Text) + rendinumero(ore_lav_sett_4.Text) + rendinumero(ore_lav_sett_5.Text) + rendinumero(ore_lav_sett_6.Text)

        ' Passed as the first argument of every CALCOLA_RITENUTE_cassa call below and never
        ' reassigned, so all twelve calls made on either branch receive 0 there.
        Dim importo_per_cassa_x_giorno_senza_ferie As Object = 0

        ' One result per week for the calls whose fourth argument is 1. They are declared As
        ' Object, so the additions into cassa_n are late-bound.
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_1 As Object
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_2 As Object
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_3 As Object
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_4 As Object
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_5 As Object
        Dim importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_6 As Object

        ' One result per week for the matching calls whose fourth argument is 0.
        Dim importo_cassa_ogni_GG_x_1_contr_sett_1 As Object
        Dim importo_cassa_ogni_GG_x_1_contr_sett_2 As Object
        Dim importo_cassa_ogni_GG_x_1_contr_sett_3 As Object
        Dim importo_cassa_ogni_GG_x_1_contr_sett_4 As Object
        Dim importo_cassa_ogni_GG_x_1_contr_sett_5 As Object
        Dim importo_cassa_ogni_GG_x_1_contr_sett_6 As Object

        'decreto ferie x pranzo e cena
        If rispondi_a_domanda_se_spalmare_ferie = vbYes Then

            ' The second argument is always moltiplicatori_causali_orarie(0, 2) and the third is
            ' week n's hours. The sixth looks hours up through SETTIMANA(n), an indirect index, so
            ' the third and sixth can differ whenever SETTIMANA(n) is not n.
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_1 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(1), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(1)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_2 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(2), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(2)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_3 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(3), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(3)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_4 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(4), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(4)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_5 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(5), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(5)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_6 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(6), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(6)))


            ' Same calls as the set above except for a fourth argument of 0. The two results for
            ' each week are added into cassa_n below.
            importo_cassa_ogni_GG_x_1_contr_sett_1 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(1), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(1)))
            importo_cassa_ogni_GG_x_1_contr_sett_2 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(2), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(2)))
            importo_cassa_ogni_GG_x_1_contr_sett_3 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(3), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(3)))
            importo_cassa_ogni_GG_x_1_contr_sett_4 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(4), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(4)))
            importo_cassa_ogni_GG_x_1_contr_sett_5 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(5), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(5)))
            importo_cassa_ogni_GG_x_1_contr_sett_6 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(6), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(6)))

        Else

            ' The calls in this branch carry the same arguments as in the Yes branch, for both
            ' sets.
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_1 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(1), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(1)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_2 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(2), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(2)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_3 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(3), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(3)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_4 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(4), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(4)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_5 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(5), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(5)))
            importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_6 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(6), 1, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(6)))


            importo_cassa_ogni_GG_x_1_contr_sett_1 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(1), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(1)))
            importo_cassa_ogni_GG_x_1_contr_sett_2 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(2), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(2)))
            importo_cassa_ogni_GG_x_1_contr_sett_3 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(3), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(3)))
            importo_cassa_ogni_GG_x_1_contr_sett_4 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(4), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(4)))
            importo_cassa_ogni_GG_x_1_contr_sett_5 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(5), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(5)))
            importo_cassa_ogni_GG_x_1_contr_sett_6 = calcola_importi.CALCOLA_RITENUTE_cassa(importo_per_cassa_x_giorno_senza_ferie, moltiplicatori_causali_orarie(0, 2), ORE_SETTIMANA_per_cassa(6), 0, 0, ORE_SETTIMANA_per_cassa(SETTIMANA(6)))

        End If

        ' Adds the fourth-argument-1 and fourth-argument-0 results for week n. cassa_tot below
        ' reparses these texts rather than using the locals.
        cassa_1.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_1 + importo_cassa_ogni_GG_x_1_contr_sett_1
        cassa_2.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_2 + importo_cassa_ogni_GG_x_1_contr_sett_2
        cassa_3.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_3 + importo_cassa_ogni_GG_x_1_contr_sett_3
        cassa_4.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_4 + importo_cassa_ogni_GG_x_1_contr_sett_4
        cassa_5.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_5 + importo_cassa_ogni_GG_x_1_contr_sett_5
        cassa_6.Text = importo_cassa_ferie_e_malattia_ogni_GG_x_1_contr_sett_6 + importo_cassa_ogni_GG_x_1_contr_sett_6

        ' Sum of the six cassa texts. It is subtracted from both tot_7 and tot_registrato for the
        ' overall hourly rates.
        cassa_tot.Text = rendinumero(cassa_1.Text) + rendinumero(cassa_2.Text) + rendinumero(cassa_3.Text) + rendinumero(cassa_4.Text) + rendinumero(cassa_5.Text) + rendinumero(cassa_6.Text)


        ' Applied hourly rate for week n is the week total minus its cassa amount, divided by that
        ' week's hours, shown to two decimals with group separators. Example: tot 30, cassa 2 and
        ' 14 hours give 28 / 14 = 2, shown as 2.00 with the current culture's separators.
        contr_orario_applicato_1.Text = Format(((rendinumero(tot_1.Text) - rendinumero(cassa_1.Text)) / rendinumero(ore_lav_sett_1.Text)), "#,##0.00")
        contr_orario_applicato_2.Text = Format(((rendinumero(tot_2.Text) - rendinumero(cassa_2.Text)) / rendinumero(ore_lav_sett_2.Text)), "#,##0.00")
        contr_orario_applicato_3.Text = Format(((rendinumero(tot_3.Text) - rendinumero(cassa_3.Text)) / rendinumero(ore_lav_sett_3.Text)), "#,##0.00")
        contr_orario_applicato_4.Text = Format(((rendinumero(tot_4.Text) - rendinumero(cassa_4.Text)) / rendinumero(ore_lav_sett_4.Text)), "#,##0.00")
        contr_orario_applicato_5.Text = Format(((rendinumero(tot_5.Text) - rendinumero(cassa_5.Text)) / rendinumero(ore_lav_sett_5.Text)), "#,##0.00")
        contr_orario_applicato_6.Text = Format(((rendinumero(tot_6.Text) - rendinumero(cassa_6.Text)) / rendinumero(ore_lav_sett_6.Text)), "#,##0.00")
        ' Same formula on the totals, which is not the average of the weekly rates when hours
        ' differ. Weeks of 30 minus 2 over 14 and 10 minus 0 over 10 give 2.00 and 1.00, but
        ' overall it is 38 / 24 = 1.58.
        contr_orario_applicato_7.Text = Format(((rendinumero(tot_7.Text) - rendinumero(cassa_tot.Text)) / rendinumero(ore_lav_sett_tot.Text)), "#,##0.00")

        'decreto ferie x pranzo e cena



        Me.Width = 1000
        ' Width is fixed while height follows obridex, 20 less than it. The header widths below
        ' depend on Me.Width being set first.
        Me.Height = obridex.Height - 20


        TITOLO.Width = Me.Width
        TITOLO.Text = obridex.TITOLO.Text

        ' Each value label fills the form width left over by its caption label, so a width of 1000
        ' with T1A at 200 leaves T1B at 800.
        T1B.Width = Me.Width - T1A.Width
        T2B.Width = Me.Width - T2A.Width
        T3B.Width = Me.Width - T3A.Width

        ' When persona_fisica is checked the employer shows as surname then name; otherwise
        ' denominazione_datore is used.
        If obridex.persona_fisica.Checked = True Then
            T1B.Text = obridex.cognome_datore.Text + " " + obridex.nome_datore.Text
        Else
            'persona giuridica
            T1B.Text = obridex.denominazione_datore.Text
        End If

        T2B.Text = obridex.cognome_lavoratore.Text + " " + obridex.nome_lavoratore.Text


        ' Registered hourly pay; later code reads it only when CALC_RETR_ORA is checked.
        Dim RETR_ORA_REGISTRATA As Double = 0

        If obridex.CALC_RETR_ORA.Checked = True Then

            ' Hourly mode: retribuzione_oraria plus bonus_scatti, shown as the amount on T3B.
            RETR_ORA_REGISTRATA = rendinumero(obridex.retribuzione_oraria.Text) + rendinumero(obridex.bonus_scatti.Text)
            T3B.Text = "oraria: € " & Format(RETR_ORA_REGISTRATA, "#,##0.00") + " (esclusa di indennità di vitto e alloggio e rivalutazione di 1.0833)"
        Else
            RETR_ORA_REGISTRATA = (rendinumero(obridex.retribuzione_lorda.Text) + rendinumero(obridex.bonus_scatti.Text)) / (4.333 * rendinumero(obridex.tot_ore.Text))
            ' The label shows the monthly sum itself, not an hourly figure.
            T3B.Text = "mensile: € " & Format(rendinumero(obridex.retribuzione_lorda.Text) + rendinumero(obridex.bonus_scatti.Text), "#,##0.00") + " (esclusa di indennità di vitto e alloggio e rivalutazione di 1.0833)"

        End If

        ' Daily sum of the COLAZIONE, pranzo, CENA and ALLOGGIO amounts. CALCOLA_RITENUTE below
        ' receives it times tot_giorni_mese divided by 4.333.
        Dim totale_importi_vitto_alloggio As Double = rendinumero(obridex.COLAZIONE.Text) + rendinumero(obridex.pranzo.Text) + rendinumero(obridex.CENA.Text) + rendinumero(obridex.ALLOGGIO.Text)

        Dim retr_ora_ferie As Double
        If obridex.CALC_RETR_ORA.Checked = True Then
            retr_ora_ferie = RETR_ORA_REGISTRATA
        Else
            If rendinumero(obridex.ore_lavorabili_mese_x_info.Text) = 0 Then
                retr_ora_ferie = 0
            Else
                retr_ora_ferie = (rendinumero(obridex.retribuzione_lorda.Text) + rendinumero(obridex.bonus_scatti.Text) + (totale_importi_vitto_alloggio) * rendinumero(obridex.tot_giorni_mese.Text)) / rendinumero(obridex.ore_lavorabili_mese_x_info.Text)
            End If

        End If





        'non dovrebbero servire per le tredicesime

        Dim retr_eff_oraria_valore As Double = rendinumero(obridex.retribuzione_oraria_effettiva.Text) * 1.0833


        Dim contr_orario As Double = rendinumero(obridex.retribuzione_oraria_effettiva.Text) * 1.0833

        Dim RAPPORTI_DA_TRIM As Object = 0


        If rendinumero(obridex.giorno_settimana_1.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_2.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_3.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_4.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_5.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_6.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If
        If rendinumero(obridex.giorno_settimana_7.Text) > 0 Then
            RAPPORTI_DA_TRIM = RAPPORTI_DA_TRIM + 1
        End If

        ' Declared Object so it can hold either the integer 0 or the Double quotient below.
        Dim indennita_vitto_alloggio_arrotondata_perfetta_per_reg_indennita_ore As Object
        ' pdf_indennita is this worker's only after this call.
        carica_valori_per_pdf()

        ' Any text whose numeric value is zero takes the zero branch. Otherwise tot_ore is nonzero
        ' in the division.
        If rendinumero(obridex.tot_ore.Text) = 0 Then
            indennita_vitto_alloggio_arrotondata_perfetta_per_reg_indennita_ore = 0
        Else
            ' Divides left to right: pdf_indennita times 30, over 4.333, over weekly hours.
            ' Example: 5 with 25 hours gives 150 / 4.333 / 25 ≈ 1.38.
            indennita_vitto_alloggio_arrotondata_perfetta_per_reg_indennita_ore = rendinumero(pdf_indennita) * 30 / 4.333 / rendinumero(obridex.tot_ore.Text)

        End If

        ' Adds that hourly share to retribuzione_oraria_effettiva already scaled by 1.0833,
        ' matching what the retr_eff_oraria text says the figure includes.
        retr_eff_oraria_valore = retr_eff_oraria_valore + indennita_vitto_alloggio_arrotondata_perfetta_per_reg_indennita_ore

        ' The Double is passed through rendinumero again before being formatted to two decimals.
        retr_eff_oraria.Text = "€ " + Format(rendinumero(retr_eff_oraria_valore), "#,##0.00") + " (complessiva di indennità di vitto e alloggio e rivalutazione di 1.0833)"


        ' Sets retr_ora_ferie right before CALCOLA_RITENUTE uses it. In monthly mode only gross
        ' pay plus bonus counts here, while the totale_importi_vitto_alloggio share reaches
        ' CALCOLA_RITENUTE separately as its fifth argument.
        If obridex.CALC_RETR_ORA.Checked = True Then
            retr_ora_ferie = RETR_ORA_REGISTRATA
        Else

            If rendinumero(obridex.ore_lavorabili_mese_x_info.Text) = 0 Then
                retr_ora_ferie = 0
            Else
                ' Example: gross 1000, bonus 50 and 105 workable hours give 1050 / 105 = 10 per
                ' hour.
                retr_ora_ferie = (rendinumero(obridex.retribuzione_lorda.Text) + rendinumero(obridex.bonus_scatti.Text)) / rendinumero(obridex.ore_lavorabili_mese_x_info.Text)
            End If
        End If

        ' The fifth argument turns the daily total into a weekly one: 5 a day over 30 days gives
        ' 150 / 4.333 ≈ 34.62. This call and the next differ only in the fourth argument, 1 here
        ' and 0 there, and their results are added.
        Dim contribuzione_x_contr_orario As Object = calcola_importi.CALCOLA_RITENUTE(retr_ora_ferie, 1, rendinumero(obridex.tot_ore.Text), 1, (totale_importi_vitto_alloggio * rendinumero(obridex.tot_giorni_mese.Text) / 4.333), rendinumero(obridex.tot_ore.Text))

        contribuzione_x_contr_orario = contribuzione_x_contr_orario + calcola_importi.CALCOLA_RITENUTE(retr_ora_ferie, 1, rendinumero(obridex.tot_ore.Text), 0, (totale_importi_vitto_alloggio * rendinumero(obridex.tot_giorni_mese.Text) / 4.333), rendinumero(obridex.tot_ore.Text))

        ' Turns the weekly contribution into a per-hour figure, 0 without weekly hours.
        If rendinumero(obridex.tot_ore.Text) = 0 Then
            contribuzione_x_contr_orario = 0
        Else
            contribuzione_x_contr_orario = contribuzione_x_contr_orario / rendinumero(obridex.tot_ore.Text)
        End If
        If obridex.cassa_colf.Checked = True Then
            ' Runs after the division, so the two cassa amounts come off the per-hour figure. When
            ' tot_ore is zero it also runs after the zero case, leaving a negative value.
            contribuzione_x_contr_orario = contribuzione_x_contr_orario - (cassa_carico_lavoratore + cassa_carico_datore)
        End If
        ' The hour count in the text is the raw obridex.tot_ore string, not a reparsed number.
        contr_retr_eff_oraria.Text = "€ " + Format(contribuzione_x_contr_orario, "#,##0.00") + "  (valore per " + obridex.tot_ore.Text + " ore a settimana)"


        ' Registered employer total from obridex, checked against the CONTR_SETT_tot sum computed
        ' above.
        CONTR_SETT_tot_registrato.Text = obridex.ritenute_dat.Text

        Dim test As Object = rendinumero(CONTR_SETT_tot_registrato.Text)
        Dim test1 As Object = rendinumero(CONTR_SETT_tot.Text)

        ' Both sides are rounded to two decimals before comparing, with halves rounded to even. So
        ' 120.004 against 120.00 counts as equal, while 120.006 becomes 120.01 and raises the
        ' warning.
        test = Math.Round(test, 2)
        test1 = Math.Round(test1, 2)
        If test <> test1 Then
            ' Only a mismatch changes colours or shows warningmsg; matching totals keep the
            ' designer's appearance.
            CONTR_SETT_tot_registrato.BackColor = Color.Red
            CONTR_SETT_tot_registrato.ForeColor = Color.White
            warningmsg.Visible = True
        End If

        ' Same check for the worker column against obridex.ritenute, reusing test and test1.
        CONTR_SETT_lav_tot_registrato.Text = obridex.ritenute.Text
        test = rendinumero(CONTR_SETT_lav_tot_registrato.Text)
        test1 = rendinumero(CONTR_SETT_lav_tot.Text)

        test = Math.Round(test, 2)
        test1 = Math.Round(test1, 2)

        If test <> test1 Then
            CONTR_SETT_lav_tot_registrato.BackColor = Color.Red
            CONTR_SETT_lav_tot_registrato.ForeColor = Color.White
            warningmsg.Visible = True
        End If

        ' Registered grand total, built like tot_7 but from the obridex figures.
        tot_registrato.Text = rendinumero(CONTR_SETT_lav_tot_registrato.Text) + rendinumero(CONTR_SETT_tot_registrato.Text)

        ' Uses the same cassa_tot and ore_lav_sett_tot as contr_orario_applicato_7. The two rates
        ' therefore match closely whenever both checks pass.
        contr_orario_applicato_registrato.Text = Format(((rendinumero(tot_registrato.Text) - rendinumero(cassa_tot.Text)) / rendinumero(ore_lav_sett_tot.Text)), "#,##0.00")

        ' Either mismatch is enough. The registered totals and their hourly rate are then shown
        ' beside the computed ones, and the rate is always marked red in this case.
        If warningmsg.Visible = True Then
            CONTR_SETT_tot_registrato.Visible = True
            CONTR_SETT_lav_tot_registrato.Visible = True
            tot_registrato.Visible = True
            warningmsg2.Visible = True
            tot_registrato.BackColor = Color.Red
            tot_registrato.ForeColor = Color.White
            contr_orario_applicato_registrato.BackColor = Color.Red
            contr_orario_applicato_registrato.ForeColor = Color.White
            contr_orario_applicato_registrato.Visible = True
        End If


        ' Centres only after width and height have their final values.
        Me.CenterToScreen()

        ' Every label passed from here on has already been read by all the sums and divisions
        ' above. diff_dat, conguaglio_dat, conguaglio_lav and the registered labels are not
        ' passed.
        METTI_MENO_SE_NON_HA_VALORE(trim_0)
        METTI_MENO_SE_NON_HA_VALORE(trim_1)
        METTI_MENO_SE_NON_HA_VALORE(trim_2)
        METTI_MENO_SE_NON_HA_VALORE(trim_3)
        METTI_MENO_SE_NON_HA_VALORE(trim_4)
        METTI_MENO_SE_NON_HA_VALORE(trim_5)

        METTI_MENO_SE_NON_HA_VALORE(trim_lav_0)
        METTI_MENO_SE_NON_HA_VALORE(trim_lav_1)
        METTI_MENO_SE_NON_HA_VALORE(trim_lav_2)
        METTI_MENO_SE_NON_HA_VALORE(trim_lav_3)
        METTI_MENO_SE_NON_HA_VALORE(trim_lav_4)
        METTI_MENO_SE_NON_HA_VALORE(trim_lav_5)

        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_1)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_2)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_3)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_4)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_5)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_LAV_6)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_lav_tot)

        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_1)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_2)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_3)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_4)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_5)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_6)
        METTI_MENO_SE_NON_HA_VALORE(CONTR_SETT_tot)

        METTI_MENO_SE_NON_HA_VALORE(tot_1)
        METTI_MENO_SE_NON_HA_VALORE(tot_2)
        METTI_MENO_SE_NON_HA_VALORE(tot_3)
        METTI_MENO_SE_NON_HA_VALORE(tot_4)
        METTI_MENO_SE_NON_HA_VALORE(tot_5)
        METTI_MENO_SE_NON_HA_VALORE(tot_6)
        METTI_MENO_SE_NON_HA_VALORE(tot_7)

        METTI_MENO_SE_NON_HA_VALORE(trim_contr_1)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_2)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_3)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_4)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_5)

        METTI_MENO_SE_NON_HA_VALORE(trim_contr_lav_1)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_lav_2)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_lav_3)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_lav_4)
        METTI_MENO_SE_NON_HA_VALORE(trim_contr_lav_5)

        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_1)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_2)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_3)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_4)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_5)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_6)
        METTI_MENO_SE_NON_HA_VALORE(ore_lav_sett_tot)

        METTI_MENO_SE_NON_HA_VALORE(cassa_1)
        METTI_MENO_SE_NON_HA_VALORE(cassa_2)
        METTI_MENO_SE_NON_HA_VALORE(cassa_3)
        METTI_MENO_SE_NON_HA_VALORE(cassa_4)
        METTI_MENO_SE_NON_HA_VALORE(cassa_5)
        METTI_MENO_SE_NON_HA_VALORE(cassa_6)
        METTI_MENO_SE_NON_HA_VALORE(cassa_tot)

        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_1)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_2)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_3)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_4)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_5)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_6)
        METTI_MENO_SE_NON_HA_VALORE(contr_orario_applicato_7)


    End Sub

End Class
