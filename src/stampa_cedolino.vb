Partial Module stampa
    ''' <summary>
    ''' The net pay the payslip of the month on the CEDOLINO page prints, worked out without
    ''' printing or changing anything.
    ''' </summary>
    Public Function SIMULA_stampa_cedolino() As Double
        Return rendinumero(obridex.retr_netta.Text)
    End Function
End Module
