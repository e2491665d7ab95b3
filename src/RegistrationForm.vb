' Lets the user register a product licence or go on in trial mode. On load the form fills in the
' PC name, MAC address, product and registered owner, and joins them into the identifier held in
' askfor. askkeybutton opens a web page with that identifier and sets CHIAVERISCHIESTA, so the
' next GotFocus opens the code prompt in registerbutton_Click. A valid code is written under the
' product's LocalMachine key, and trybutton_Click then closes the form. Whether the trial button
' is enabled comes from checktry, both on load and again when it is clicked.
Partial Public Class RegistrationForm

    ''' <summary>
    ''' This is set to 1 once the identifier has been sent, and GotFocus reads it to open the code
    ''' prompt. registerbutton_Click clears it first, so the prompt opens only once per request.
    ''' </summary>
    Public CHIAVERISCHIESTA As Integer
    Private Sub askkeybutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles askkeybutton.Click
        CHIAVERISCHIESTA = 1
        Dim k, i As Integer
        Dim sUrl As String

        k = 0

        ' The identifier goes into the k query value exactly as it appears in askfor, without
        ' encoding.
        sUrl = "http://www.vendor.example/clienti/default.asp?k=" & askfor.Text

        sUrl = Replace(sUrl, "%20", " ")

        ExecuteFile(sUrl)

        For i = 1 To 500000
        Next i

    End Sub

    Private Sub RegistrationForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub RegistrationForm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Coming back to this form after the web page has been opened is what brings up the prompt
        ' for the code.
        If CHIAVERISCHIESTA = 1 Then
            registerbutton_Click("Registra", e)
        End If
    End Sub

    ''' <summary>
    ''' Asks for the activation code received from the web page. A code that KeyBuilder gives for
    ''' this PC, MAC and product with the expiry it carries is recorded as the product's licence,
    ''' and the program goes on as "Prova il software" does; any other code is refused. sender may be
    ''' the text "Registra" (from GotFocus).
    ''' </summary>
    Private Sub registerbutton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles registerbutton.Click
        CHIAVERISCHIESTA = 0
        Dim chiave As String = Trim(InputBox(askfor.Text, registerbutton.Text))
        Dim scadenza As Date
        ' Only a code that starts with a digit and has a hyphen followed by a digit sets scadenza.
        ' Its leading number counts days from the base day given here, so "45-…" gives 45 days
        ' later, and 100000 or more is rejected.
        If chiave Like "#*-#*" And Val(chiave) < 100000 Then scadenza = DateAdd(DateInterval.Day, Val(chiave), New Date(2000, 1, 1))
        ' When the line above sets nothing, scadenza keeps the default Date, which equals Nothing,
        ' so OrElse refuses the code without calling KeyBuilder. The expiry is passed as d/M/yyyy
        ' text, the same form that is stored below.
        If scadenza = Nothing OrElse KeyBuilder("", txpcname.Text, txMACAddress.Text, txProduct.Text, Format(scadenza, "d/M/yyyy")) <> chiave Then
            MsgBox(returnstring_registrazione(1))
            Exit Sub
        End If
        ' A correctly built code whose expiry has already passed is refused with its own message.
        If scadenza < Today Then
            MsgBox(returnstring_registrazione(4))
            Exit Sub
        End If
        ' CreateSubKey also opens an existing key, so a new registration overwrites the earlier
        ' values.
        Dim kmrk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\" & txProduct.Text)
        kmrk.SetValue("License expiration", Format(scadenza, "d/M/yyyy"))
        kmrk.SetValue("PCName", txpcname.Text)
        kmrk.SetValue("PhAddress", txMACAddress.Text)
        kmrk.SetValue("Product", txProduct.Text)
        kmrk.SetValue("RegistrationKey", chiave)
        MsgBox(returnstring_registrazione(2))
        trybutton_Click(sender, e)
    End Sub

    Private Sub RegistrationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CHIAVERISCHIESTA = 0

        ' popola i dati dal win register
        MessageDisplayed.Text = MessageToDisplay
        Dim hkey As Object = CLng(Microsoft.Win32.RegistryHive.LocalMachine)
        Dim dexp As Object
        Dim rkey As Object = Nothing
        Dim dt As Object
        Dim droom As Object
        Dim dprod As Object
        Dim dipd As Object
        dipd = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "Customer")
        droom = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "PCName")
        dt = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "PhAddress")
        dprod = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "Product")
        dexp = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "License expiration")
        rkey = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, ProductToBeRegistered, "RegistrationKey")

        txRagSoc.Text = dipd
        dprod = txProduct.Text
        txpcname.Text = System.Environment.MachineName
        txMACAddress.Text = check_macaddress()
        txRagSoc.Text = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, "Software\Microsoft\Windows NT\CurrentVersion", "RegisteredOrganization")
        txRagSoc.Text = RegValue(Microsoft.Win32.RegistryHive.LocalMachine, "Software\Microsoft\Windows NT\CurrentVersion", "RegisteredOwner")
        ' An empty owner becomes "null", so the first field of the identifier is never empty.
        If txRagSoc.Text = "" Then
            txRagSoc.Text = "null"
        End If
        ' The identifier takes the form owner|||pcname|mac|product, for example
        ' "Owner|||PC01|<mac>|WELTENIA-OBRIDEX".
        askfor.Text = txRagSoc.Text & "|||" & txpcname.Text & "|" & txMACAddress.Text & "|" & txProduct.Text
        ' checktry decides whether trial use is offered, and green with white text marks the
        ' button as available.
        trybutton.Enabled = checktry(txProduct.Text, MessageDisplayed.Text)
        If trybutton.Enabled = True Then
            trybutton.BackColor = Color.Green
            trybutton.ForeColor = Color.White
        End If

        Me.Refresh()
        Me.Focus()
        Me.BringToFront()

        Me.Width = 560
        Me.CenterToScreen()
    End Sub

    Private Sub exitapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitapp.Click
        ' Closing through this button sets CancelAndCLose to 1, which trybutton_Click does not do.
        CancelAndCLose = 1
        Me.Close()
    End Sub

    Private Sub trybutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trybutton.Click

        ' The check is repeated here because registerbutton_Click also ends by calling this
        ' handler once a licence has been saved.
        trybutton.Enabled = checktry(txProduct.Text, MessageDisplayed.Text)
        If trybutton.Enabled = True Then
            trybutton.BackColor = Color.Green
            trybutton.ForeColor = Color.White
        End If
        Me.Close()

        Exit Sub

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' resetta utenza PLG
        Dim tk As Object

        ' Each listed product maps to its own subkey name, and any other product uses "X".
        Select Case txProduct.Text
            Case "GPC-PLG"
                tk = "P-08"
            Case "GPC-AS"
                tk = "A"
            Case "GPC-PDM"
                tk = "B"
            Case "WELTENIA-OBRIDEX"
                tk = "G"

            Case Else
                tk = "X"
        End Select

        ' DeleteSubKeyTree throws when the key does not exist, so a missing first key also stops
        ' the product's own key from being deleted.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\" & tk)

        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\" & txProduct.Text)

    End Sub

    Private Sub MessageDisplayed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageDisplayed.Click

    End Sub

    Private Sub txRagSoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txRagSoc.Click

    End Sub

    Private Sub MessageDisplayed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageDisplayed.DoubleClick
        ' Double-clicking the message is the only way this form reaches cancella_chiavi.
        cancella_chiavi()
    End Sub
End Class
