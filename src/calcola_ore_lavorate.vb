Partial Module calcola_importi
    ''' <summary>
    ''' Calculates the month shown in the CEDOLINO grid: the hours of each causale row per day into
    ''' ore_A..ore_on, the ordinary hours worked (the planned hours less that day's absences) into
    ''' ore_o, the day totals into TOT_CAUSALI, the week slot of every day into SETTIMANA (a week
    ''' ends on Saturday), the paid hours of each week into ORE_SETTIMANA and the month's hours and
    ''' days into tot_ore_mese and tot_giorni_mese.
    ''' </summary>
    Public Sub CALCOLA_ORE_LAVORATE()
        Dim righe As Label()() = righe_causali()
        Dim ore_causali()() As Double = {ore_A, ore_cm, ore_f, ore_g, ORE_I, ore_iR, ore_m, ore_mr, ore_SM, ore_p, ore_pr, ore_s, ore_Sn, ore_sf, ore_IN, ore_ls, ore_Sr, ore_CV, ore_on}
        Dim totali(righe.Length - 1) As Double
        Dim giorno, riga, numero_settimana As Integer
        Dim assenze, straordinari, pagate As Double
        Dim giorni_pagati As Integer = 0
        For numero_settimana = 0 To 7
            ORE_SETTIMANA(numero_settimana) = 0
        Next numero_settimana
        numero_settimana = 1
        tot_ore_o = 0
        For giorno = 1 To 31
            assenze = 0
            straordinari = 0
            pagate = 0
            For riga = 0 To righe.Length - 1
                ore_causali(riga)(giorno) = rendinumero(righe(riga)(giorno).Text)
                totali(riga) += ore_causali(riga)(giorno)
                ' S SN SF LS SR ON are hours beyond the planned ones; IN is an allowance on hours
                ' already counted; the others take the place of planned hours.
                Select Case righe(riga)(0).Text
                    Case obridex.CA_IN(0).Text
                    Case obridex.CA_S(0).Text, obridex.CA_SN(0).Text, obridex.CA_SF(0).Text, obridex.CA_LS(0).Text, obridex.CA_SR(0).Text, obridex.CA_ON(0).Text
                        straordinari += ore_causali(riga)(giorno)
                    Case Else
                        assenze += ore_causali(riga)(giorno)
                        If moltiplicatore_causale(riga) > 0 Then pagate += ore_causali(riga)(giorno)
                End Select
            Next riga
            ore_o(giorno) = Math.Max(0, rendinumero(obridex.ORE_LAVORATE(giorno).Text) - assenze)
            tot_ore_o += ore_o(giorno)
            obridex.TOT_CAUSALI(giorno).Text = If(ore_o(giorno) + assenze + straordinari > 0, Format(ore_o(giorno) + assenze + straordinari, "0.##"), "")
            SETTIMANA(giorno) = numero_settimana
            ORE_SETTIMANA(numero_settimana) += ore_o(giorno) + pagate + straordinari
            If ore_o(giorno) + pagate + straordinari > 0 Then giorni_pagati += 1
            If obridex.GIORNO(giorno).Text = "SA" Then numero_settimana += 1
        Next giorno
        tot_ore_a = totali(0) : tot_ore_cm = totali(1) : tot_ore_f = totali(2) : tot_ore_g = totali(3) : tot_ore_i = totali(4)
        tot_ore_iR = totali(5) : tot_ore_m = totali(6) : tot_ore_mr = totali(7) : tot_ore_SM = totali(8) : tot_ore_p = totali(9)
        tot_ore_pr = totali(10) : tot_ore_s = totali(11) : tot_ore_Sn = totali(12) : tot_ore_sf = totali(13) : tot_ore_IN = totali(14)
        tot_ore_ls = totali(15) : tot_ore_Sr = totali(16) : tot_ore_cv = totali(17) : tot_ore_on = totali(18)
        obridex.tot_ore_mese.Text = Format(ORE_SETTIMANA.Sum(), "0.##")
        obridex.tot_giorni_mese.Text = giorni_pagati
    End Sub

    ''' <summary>
    ''' The pay multiplier of the causale of grid row riga (in the order of righe_causali), from
    ''' the CAUSALI_ORARIE rows loaded in moltiplicatori_causali_orarie.
    ''' </summary>
    Private Function moltiplicatore_causale(ByVal riga As Integer) As Double
        Dim i As Integer
        For i = 1 To 20
            If moltiplicatori_causali_orarie(i, 0) = codici_causali(riga) Then Return rendinumero(moltiplicatori_causali_orarie(i, 2))
        Next i
        Return 0
    End Function
End Module
