Imports Microsoft.Win32

Public Class LicenceTests
    Private Const Segno As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\G"

    ''' <summary>An empty registry, then the gate's settings as obridex_Load makes them.</summary>
    Private Function Registrazione() As RegistrationForm
        ' Passing False makes the delete a no-op when the key is missing, so every test starts
        ' from an empty registry.
        Registry.LocalMachine.DeleteSubKeyTree(Segno, False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WELTENIA-OBRIDEX", False)
        Dim finestra As New RegistrationForm
        FormatoData = "dd/mm/YYYY"
        ProductToBeRegistered = "SOFTWARE\" & finestra.txProduct.Text
        ReturnStringRegistrazione("ITA")
        ' MessageToDisplay has to be set before the form runs, as the gate expects.
        MessageToDisplay = returnstring_registrazione(8)
        Return finestra
    End Function

    <Fact>
    Public Sub FirstRunGetsOneMonthOfTrial()
        Dim finestra = Registrazione()
        finestra.Show()
        Assert.True(finestra.trybutton.Enabled)
        finestra.trybutton.PerformClick()
        Assert.Equal(2, CancelAndCLose)
        Dim scadenza As Date = CDate(RegValue(RegistryHive.LocalMachine, ProductToBeRegistered, "License expiration"))
        ' Only the date part is compared, so the time of day stored with the expiry does not
        ' matter.
        Assert.Equal(DateAdd(DateInterval.Month, 1, Today), scadenza.Date)
    End Sub

    <Fact>
    Public Sub ExpiredTrialEndsTheProgram()
        Dim finestra = Registrazione()
        finestra.Show()
        ' The past expiry is written after Show and before the click, so the button reads it when
        ' clicked.
        Registry.LocalMachine.CreateSubKey(ProductToBeRegistered).SetValue("License expiration", "01/01/2020")
        finestra.trybutton.PerformClick()
        Assert.Equal(1, CancelAndCLose)
    End Sub

    <Fact>
    Public Sub WrongKeyIsRefused()
        Dim finestra = Registrazione()
        finestra.Show()
        Dim chiave = RegValue(RegistryHive.LocalMachine, ProductToBeRegistered, "RegistrationKey")
        Rispondi("9999-123456")
        finestra.registerbutton.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("chiave non valida!"))
        ' A refused key leaves the stored RegistrationKey exactly as it was before the click.
        Assert.Equal(chiave, RegValue(RegistryHive.LocalMachine, ProductToBeRegistered, "RegistrationKey"))
    End Sub
End Class
