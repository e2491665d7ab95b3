Imports Microsoft.Win32

Module KEYMANAGER
    Dim objParent As RegistryKey
    ' modulo per gestione della chiave di registrazione 
    ' restituisce un valore stringa dal registro (questa pu essere riversa per il cambio di programma conesso)
    '
    Public FormatoData As String
    ''' <summary>
    ''' ProductToBeRegistered is the subkey path under the local machine hive that checktry and
    ''' registralog read the license values from. It must be set before either is called.
    ''' </summary>
    Public ProductToBeRegistered
    ''' <summary>
    ''' sbox is the 256-entry permutation that RC4Initialize fills and EnDeCrypt keeps changing.
    ''' Because it is module-wide state, two encryptions cannot run interleaved.
    ''' </summary>
    Dim sbox(255)
    ''' <summary>
    ''' rc4key holds the password character codes repeated cyclically to fill 256 slots. It is used
    ''' only while RC4Initialize scrambles sbox.
    ''' </summary>
    Dim rc4key(255)
    ''' <summary>
    ''' returnstring_registrazione is the message table filled by ReturnStringRegistrazione (indices
    ''' 1-20, with 3 left empty). Load it before checktry, whose result depends on comparing
    ''' MessageToDisplay with entries 5, 9, 10 and 11.
    ''' </summary>
    Public returnstring_registrazione(20) As String
    Public MessageToDisplay
    ''' <summary>
    ''' checktry resets CancelAndCLose to 2 and sets it to 1 when the trial marker already exists,
    ''' the rebuilt key differs, or the license has expired.
    ''' </summary>
    Public CancelAndCLose
    ''' <summary>
    ''' PASS_1 and PASS_2 are the passwords of the two encryption passes in KeyBuilder. Changing
    ''' either changes every key built, so keys already stored would stop matching.
    ''' </summary>
    Public Const PASS_1 = "CHANGE_ME_1"
    Public Const PASS_2 = "CHANGE_ME_2"
    ''' <summary>
    ''' The unsuffixed hex literal is the Integer -2147483646, the same number as
    ''' RegistryHive.LocalMachine. RegValue therefore selects Registry.LocalMachine, as do the calls
    ''' that pass -2147483646 directly.
    ''' </summary>
    Public Const HKEY_LOCAL_MACHINE As Long = &H80000002

    '*************************************************************************************************************
    Public Function cancella_chiavi()
        Dim k_prod
        Dim p_p
        Dim product As String
        product = "WELTENIA-OBRIDEX"
        ' k_prod is the one-letter marker subkey name, the same letter checktry maps its product
        ' to. The registry tree is removed only when that marker holds a Registration value.
        k_prod = "G" ' product key

        ' verifica se volevi cancellare
        p_p = RegValue(HKEY_LOCAL_MACHINE, "SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\" & k_prod, "Registration", "")
        If p_p <> "" Then
            ' Any error from the deletion, such as a missing tree, is ignored so the function
            ' simply returns.
            On Error Resume Next
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WOW6432Node\WELTENIA-OBRIDEX")
        Else
        End If

    End Function


    '***************************************************************************************************
    Function checktry(ByRef prodotto As String, ByRef testodastampare As String) As Boolean
        Dim continua As Boolean = False
        Dim PCName
        Dim PhAddress
        Dim RegistrationKey
        Dim datareg1
        Dim response
        Dim anno, giorno, giorno2 As String
        Dim mese, mese1, anno1 As String
        Dim customer
        Dim Product
        Dim License_expiration
        Dim data
        Dim PCName_Key
        Dim PhAddress_Key
        Dim Keytocreate
        Dim key_prodotto
        Dim registration_key

        '
        customer = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "Customer", 0)
        PCName = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "PCName", 0)
        PhAddress = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "PhAddress", 0)
        Product = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "Product", 0)
        License_expiration = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "License expiration", 0)
        RegistrationKey = RegValue(HKEY_LOCAL_MACHINE, ProductToBeRegistered, "RegistrationKey", 0)
        ' Reorders the stored expiry when the format is not dd/mm/YYYY. For example, "10/21/2016
        ' 00:00:00" loses its time part to become "10/21/2016": mese1 takes the last four
        ' characters "2016", anno1 the part before the first slash "10", and giorno2 the middle
        ' "21". The result is "21/10/2016", with the first two parts swapped and the year kept
        ' last.
        If FormatoData <> "dd/mm/YYYY" And License_expiration <> "" Then
            If InStr(License_expiration, " ") > 0 Then
                datareg1 = Left(License_expiration, InStr(License_expiration, " ") - 1)
            Else
                datareg1 = License_expiration
            End If

            mese1 = Microsoft.VisualBasic.Right(datareg1, 4)
            anno1 = Microsoft.VisualBasic.Left(datareg1, InStr(datareg1, "/") - 1)
            giorno2 = Mid(datareg1, Len(anno1) + 2, Len(datareg1) - 2 - Len(mese1) - Len(anno1))
            datareg1 = giorno2 & "/" & anno1 & "/" & mese1 'PUò AVVENIRE CHE LA DATA MESE è UGUALE PER CUI SI PUð DARE PROBLEMI
            License_expiration = datareg1
        End If

        ' The live machine name and MAC address are what the expected key is built from. A stored
        ' key only matches on the same machine.
        PCName_Key = System.Environment.MachineName
        PhAddress_Key = check_macaddress()
        CancelAndCLose = 2

        'controllo se ci sono tutte ricostruisco la chiave
        ' controllo che non ci sia la chiave e se non ce la cambia in (X)

        If ((PCName = "") Or (PhAddress_Key = "") Or (Product = "") Or (License_expiration = "") Or (RegistrationKey = "")) Then

            ' The new expiry is one month from now. In the non-dd/mm/YYYY case it is rebuilt
            ' without leading zeros: day 5 of month 3 becomes "5/3/" followed by the year.
            data = DateAdd(DateInterval.Month, 1, Now) 'La chiave viene registrata con una proroga di 1 mese dopo oggi: 21/10/2016
            If FormatoData <> "dd/mm/YYYY" Then
                '*******
                anno = Year(data)
                mese = Month(data)
                giorno = DateAndTime.Day(data)
                data = giorno & "/" & mese & "/" & anno
            End If
            ' KeyBuilder strips dashes from the MAC, so a stored MAC that equals the live one once
            ' its dashes are removed yields the same key either way.
            If Replace(PhAddress, "-", "") = PhAddress_Key Then
                Keytocreate = KeyBuilder("", PCName_Key, PhAddress, prodotto, data)
            Else
                Keytocreate = KeyBuilder("", PCName_Key, PhAddress_Key, prodotto, data)
            End If
            ' Maps the product to its marker subkey under the Internet Settings options. Every
            ' unlisted product shares "X", so one trial marker covers all of them.
            Select Case prodotto
                Case "GPC-PLG"
                    key_prodotto = "P-08"
                Case "GPC-AS"
                    key_prodotto = "A"
                Case "GPC-PDM"
                    key_prodotto = "B"
                Case "WELTENIA-OBRIDEX"
                    key_prodotto = "G"
                Case Else
                    key_prodotto = "X"
            End Select

            registration_key = RegValue(HKEY_LOCAL_MACHINE, "SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\" & key_prodotto, "Registration", "")

            '*********************************************
            If (registration_key = "") Then
                Dim key2 As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Internet Settings\Global Options\" & key_prodotto)
                key2.SetValue("Registration", "False")


                ' The registered owner of Windows is stored as customer. It does not affect the
                ' key, because KeyBuilder receives an empty customer here.
                response = RegValue(-2147483646, "Software\Microsoft\Windows NT\CurrentVersion", "RegisteredOwner", 0)
                Dim kmrk As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\" & prodotto)
                kmrk.SetValue("customer", response)
                kmrk.SetValue("License expiration", data)
                kmrk.SetValue("PCName", PCName_Key)
                kmrk.SetValue("PhAddress", PhAddress_Key)
                kmrk.SetValue("Product", prodotto)
                kmrk.SetValue("RegistrationKey", Keytocreate)
                CancelAndCLose = 2
                registralog(PhAddress_Key, data)
            Else
                MsgBox(returnstring_registrazione(5))
                MessageToDisplay = returnstring_registrazione(5)
                testodastampare = returnstring_registrazione(10)
                MessageToDisplay = returnstring_registrazione(10)
                CancelAndCLose = 1

            End If

            ' Rebuilds the key for today plus one month and compares it with RegistrationKey as
            ' read at the start of the call, not with the value just written.
            data = DateAdd(DateInterval.Month, 1, Now)
            If FormatoData <> "dd/mm/YYYY" Then
                anno = Year(data)
                mese = Month(data)
                giorno = DateAndTime.Day(data)
                data = giorno & "/" & mese & "/" & anno
            End If

            Keytocreate = KeyBuilder("", PCName_Key, PhAddress_Key, prodotto, data)
            If Keytocreate <> RegistrationKey Then
                CancelAndCLose = 1
            End If

        Else

            ' CDate parses with the current culture. An expiry at midnight of day D counts as
            ' valid until Now reaches midnight of D+1, because it is compared with Now minus one
            ' day.
            If CDate(License_expiration) < DateAdd(DateInterval.Day, -1, Now) Then
                CancelAndCLose = 1 ' sarebbe la scadenza
                continua = False
            End If

        End If


        ' The return value is decided only by MessageToDisplay, a module field that persists
        ' between calls. Any value of continua set above is replaced here.
        If (MessageToDisplay = returnstring_registrazione(9)) Or (MessageToDisplay = returnstring_registrazione(10)) Or (MessageToDisplay = returnstring_registrazione(5)) Or (MessageToDisplay = returnstring_registrazione(11)) Then
            continua = False

        Else

            continua = True
        End If


        Return continua


    End Function

    '************************************************
    Function RegValue(ByVal Hive As RegistryHive, ByVal Key As String, ByVal ValueName As String, Optional ByRef ErrInfo As String = "") As String

        ' ritorna un valore dal registro di windows viene passato la chiave e il valore se vuoto def
        '
        ' Purpose: Return a string value from the same Hive, Key, and ValueName as would be used in the registry editor.
        ' Parameters: Hive (RegistryHive) - one of the predefined registry Hive root folders (Eg. LOCAL_MACHINE)
        '             Key (String) - the address of the key containing the requested SubKey and Value
        '             ValueName (String) - the name of the value containing the requested string
        '             ErrInfo (String) - Returned text explaining any errors encountered during the Subroutine run
        '
        ' Note:       Success is assumed if the returned ErrInfo is an EMPTY STRING

        Dim hkEnum As RegistryKey
        Dim RetVal As String = ""

        ' Picks the root key for the hive; DynData is mapped to PerformanceData. A hive not listed
        ' leaves objParent as it was from the previous call.
        Select Case Hive
            Case RegistryHive.ClassesRoot
                objParent = Registry.ClassesRoot
            Case RegistryHive.CurrentConfig
                objParent = Registry.CurrentConfig
            Case RegistryHive.CurrentUser
                objParent = Registry.CurrentUser
            Case RegistryHive.DynData
                objParent = Registry.PerformanceData
            Case RegistryHive.LocalMachine
                objParent = Registry.LocalMachine
            Case RegistryHive.PerformanceData
                objParent = Registry.PerformanceData
            Case RegistryHive.Users
                objParent = Registry.Users
        End Select

        Try
            ' OpenSubKey opens the key read-only and gives Nothing for a missing key. In that case
            ' RetVal stays empty and the Finally block reports "No value found".
            hkEnum = objParent.OpenSubKey(Key)

            If hkEnum Is Nothing = False Then
                ' GetValue returns Nothing for a missing value, which compares equal to "".
                ' Non-string data is converted to String by late binding.
                RetVal = hkEnum.GetValue(ValueName)
            End If
        Catch objError As Exception
            ErrInfo = objError.Message
        Finally
            ' ErrInfo is filled whenever the result is empty, so an empty string marks both a
            ' missing key and a missing value.
            If ErrInfo = "" And RetVal = "" Then ErrInfo = "No value found for requested registry key"
        End Try

        Return RetVal

    End Function
    '********************************************************
    Function converti_stringa_a_stringadinumeri(ByVal testo)
        '*************************************************
        '******** ritorna una stringa con valori numerici partendo da una stringa di caratteri ascii 
        Dim convertito
        Dim valore
        Dim i As Integer
        Dim numch
        convertito = ""
        'qui la converto in stringa numerica e poi la sommo e poi vedo
        For i = 1 To Len(testo)
            valore = Mid(testo, i, 1)
            'aggiungo la stringa con due zeri davanti tanto la codifica viene massimo a 127
            numch = Asc(Mid(testo, i, 1))
            If numch < 100 Then
                If numch < 9 Then
                    convertito = convertito & "00" & numch
                Else
                    convertito = convertito & "0" & numch
                End If
            Else
                convertito = convertito & numch
            End If

        Next i
        converti_stringa_a_stringadinumeri = convertito

    End Function


    '*************************************************

    Function ReturnStringRegistrazione(ByVal lang As String)
        ' Only "ITA" and "ENG" fill the table; any other code leaves earlier texts in place.
        ' Entries 12 and 13 are a prefix and a suffix meant to surround a count of remaining days.
        Select Case lang
            Case "ITA"
                returnstring_registrazione(1) = "chiave non valida!"
                returnstring_registrazione(2) = "registrazione ok!"
                'indice 3 = fine lista
                returnstring_registrazione(4) = "Chiave Scaduta!"
                returnstring_registrazione(5) = "Software già registrato!!!"
                returnstring_registrazione(6) = "ERRORE di conversione"
                returnstring_registrazione(7) = "chiave di registrazione incompleta!!!"
                returnstring_registrazione(8) = "non hai registrato il software, provalo o registralo ....."
                returnstring_registrazione(9) = "la chiave di registrazione non è completa."
                returnstring_registrazione(10) = "la chiave di registrazione non è corretta."
                returnstring_registrazione(11) = "la chiave di registrazione è scaduta."
                returnstring_registrazione(12) = "la chiave di registrazione è in scadenza." & vbCrLf & "Rimangono "
                returnstring_registrazione(13) = " giorni di utilizzo."
                returnstring_registrazione(14) = "registrazione"
                returnstring_registrazione(15) = "prova"
                returnstring_registrazione(16) = "chiedi chiave"
                returnstring_registrazione(17) = "registra"
                returnstring_registrazione(18) = "esci"
                returnstring_registrazione(19) = "azienda"
                returnstring_registrazione(20) = "riferire a"
            Case "ENG"
                returnstring_registrazione(1) = "invalid Key!"
                returnstring_registrazione(2) = "registration ok!"
                'indice 3 = fine lista
                returnstring_registrazione(4) = "expired key!"
                returnstring_registrazione(5) = "software already registered!!!"
                returnstring_registrazione(6) = "ERROR in conversion"
                returnstring_registrazione(7) = "registration key incomplete!!!"
                returnstring_registrazione(8) = "the software is not registered, try it or register....."
                returnstring_registrazione(9) = "the registration key is not complete."
                returnstring_registrazione(10) = "the registration key is wrong."
                returnstring_registrazione(11) = "the registration key is expired."
                returnstring_registrazione(12) = "the registration key is expiring. " & vbCrLf & "You have only "
                returnstring_registrazione(13) = " working days."
                returnstring_registrazione(14) = "registration"
                returnstring_registrazione(15) = "try it"
                returnstring_registrazione(16) = "ask for key"
                returnstring_registrazione(17) = "register"
                returnstring_registrazione(18) = "exit"
                returnstring_registrazione(19) = "company"
                returnstring_registrazione(20) = "refer to"
        End Select
        Return 0
    End Function
    '************************************************************************
    ' dati stringa restituisce la somma dei codici ascii
    '************************************************************************
    Function CharSum(ByVal stringa As String)
        ' A Long accumulator keeps long strings from overflowing. For example, "AB" sums to 65 +
        ' 66 = 131.
        Dim tot As Long
        Dim i As Integer
        tot = 0
        ' The loop count uses the trimmed length, but the characters are read from the untrimmed
        ' string starting at position 1.
        For i = 1 To Len(Trim(stringa))
            tot = tot + Asc(Mid(stringa, i, 1))
        Next i
        CharSum = tot
    End Function
    '* CalcolaJulianDate ritorna un intero calcolato dal gg/mm/aa scelto per la chiave di registrazione
    'durata
    ' trasforma la data in numero di giorni non comprende ore minuti e secondi. 
    Private Function JulianDate(ByVal datDate As String, ByVal converti As Integer) As String
        Dim valore As String
        Dim salva_data As String
        Dim giorno, mese, anno As String
        Dim temp As String
        valore = ""
        salva_data = datDate
        ' With converti = 1 and a non-dd/mm/YYYY format, the first two date parts are swapped
        ' exactly as in checktry. This puts a month-first date into the day-first order CDate is
        ' then given.
        If converti = 1 Then 'predispone il formato della data in standar italiano se no lo switch
            If FormatoData <> "dd/mm/YYYY" And Not IsDBNull(datDate) Then
                If InStr(datDate, " ") > 0 Then
                    temp = Left(datDate, InStr(datDate, " ") - 1)
                Else
                    temp = datDate
                End If
                anno = Microsoft.VisualBasic.Right(temp, 4)
                mese = Microsoft.VisualBasic.Left(temp, InStr(temp, "/") - 1)
                giorno = Mid(temp, Len(mese) + 2, Len(temp) - 2 - Len(anno) - Len(mese))
                temp = giorno & "/" & mese & "/" & anno
                salva_data = temp
            Else
                salva_data = datDate
            End If
        End If

        If salva_data <> "" Then
            ' An empty input skips parsing and the day count, so JulianDate returns "".
            salva_data = CDate(salva_data)
        End If

        If salva_data <> "" Then
            ' The result is the number of whole days since "01/01/2000", parsed by culture like
            ' the input. A date thirty days after that base gives 30.
            valore = DateDiff("d", "01/01/2000", salva_data, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        End If
        Return valore

    End Function
    '*******************************************************************************
    ' KeyBuilder ritorna la chiave di registrazione: la scadenza in giorni dal 01/01/2000 (JulianDate),
    ' poi le somme dei codici dei dati della licenza cifrati con PASS_1 e di nuovo con PASS_2.
    ' Il MAC vale con o senza trattini.
    Function KeyBuilder(ByVal customer, ByVal pcname, ByVal macaddress, ByVal prodotto, ByVal scadenza) As String
        ' giorni is both part of the encrypted text and the visible prefix of the key. The expiry
        ' can therefore be read back from a key, although checktry reads it from the separate
        ' License expiration value.
        Dim giorni As String = JulianDate(scadenza, 1)
        Dim cifrato As String = EnDeCrypt(customer & "|" & pcname & "|" & Replace(macaddress, "-", "") & "|" & prodotto & "|" & giorni, PASS_1)
        ' Each EnDeCrypt call reinitialises the cipher state, so the second pass over cifrato is
        ' independent of the first. The two sums are joined with no separator: giorni "100" with
        ' sums 5000 and 4800 gives "100-50004800". Keys are only ever compared as whole strings.
        Return giorni & "-" & CharSum(cifrato) & CharSum(EnDeCrypt(cifrato, PASS_2))
    End Function
    '*******************************************************************************
    ' check_macaddress ritorna il MAC della prima scheda Ethernet attiva, "" se non ce ne sono
    Function check_macaddress() As String
        ' Returns the first interface in enumeration order that is Ethernet and up; wireless
        ' adapters are not considered. PhysicalAddress.ToString gives hex digits without dashes.
        For Each scheda As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            If scheda.NetworkInterfaceType = System.Net.NetworkInformation.NetworkInterfaceType.Ethernet And scheda.OperationalStatus = System.Net.NetworkInformation.OperationalStatus.Up Then
                Return scheda.GetPhysicalAddress().ToString()
            End If
        Next
        Return ""
    End Function
    '*******************************************************************************
    Public Function EnDeCrypt(ByVal plaintxt, ByVal psw)
        Dim i, j, k
        Dim a, temp, Cipher
        j = 0
        k = 0
        ' The state is rebuilt from the password on every call. Applying the same password to the
        ' output therefore restores the input.
        RC4Initialize(psw)
        Dim result As String = ""
        For i = 1 To Len(plaintxt)
            ' This is the RC4 output step: swap two sbox entries and XOR the next keystream byte
            ' into the character code. Results go through Chr and Asc, so codes above 127 depend
            ' on the active code page.
            j = (j + 1) Mod 256
            k = (k + sbox(j)) Mod 256
            temp = sbox(j)
            sbox(j) = sbox(k)
            sbox(k) = temp
            a = sbox((sbox(j) + sbox(k)) Mod 256)
            Cipher = Asc(Mid(plaintxt, i, 1)) Xor a
            result &= Chr(Cipher)
        Next i
        Return result
    End Function


    '////////////////////////////////////////////////////////////////////////////

    Public Sub RC4Initialize(ByVal strPwd)
        Dim i, j, tmpSwap
        ' An empty password makes intLength zero, and the Mod in the loop below then raises a
        ' division-by-zero error.
        Dim intLength = Len(strPwd)
        For i = 0 To 255
            rc4key(i) = Asc(Mid(strPwd, (i Mod intLength) + 1, 1))
            sbox(i) = i
        Next i
        j = 0
        ' This is the RC4 key schedule: each position is swapped with one chosen by the running
        ' sum of sbox and rc4key entries modulo 256.
        For i = 0 To 255
            j = (j + sbox(i) + rc4key(i)) Mod 256
            tmpSwap = sbox(i)
            sbox(i) = sbox(j)
            sbox(j) = tmpSwap
        Next i
    End Sub
    Public Function registralog(ByVal macaddress, ByVal scadenza)
        Dim win_dir
        Dim randomvalue = 0
        win_dir = Application.StartupPath
        ' Sends the stored RegistrationKey, the MAC, the startup folder and the expiry as query
        ' parameters through ExecuteFile. The values are concatenated as they are, without
        ' encoding.
        ExecuteFile("http://www.vendor.example/clienti/site/log_key_registerd.asp?a=" & RegValue(-2147483646, ProductToBeRegistered, "RegistrationKey", 0) & "&b=" & macaddress & "&c=" & "VENDORSOFT" & "&d=" & win_dir & "&e=" & "22.2.23.0" & "-key registrata - scad:" & scadenza & "")
        Return 0
    End Function
End Module
