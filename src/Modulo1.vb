' Keeps the shared state and helpers for TFR and pay calculations on a password-protected Jet
' database reached through ADO: one connection, conn_, several module-wide recordsets bound to it,
' and arrays and totals per hour type that other code fills in. apridb opens the database once,
' upgrades its tables if needed and closes it again; connetti then opens it for the session.
' compattaDB closes conn_, compacts the file, keeps the old file as a dated .BAK and calls
' connetti again, which rebuilds every shared recordset on the new connection. The other helpers
' read locale separators, turn text into numbers and dates, filter keystrokes and open files.
' leggi_scrivi_coeff_rivalutazione asks for and stores the ISTAT coefficient, and
' CALCOLA_RIVALUTAZIONE_ISTAT turns it into new_rivalutazione and new_rivalutazione2000 using the
' selected worker's FOGLI_PRESENZA rows.
Partial Module MODULO1
    Public ho_gia_risposto_alla_valutazione As Integer
    ''' <summary>
    ''' The values are the Win32 LCTYPE codes passed to GetLocaleInfo: &amp;HE (14) asks for the
    ''' decimal separator and 15 for the thousands separator.
    ''' </summary>
    Public Enum LocaleSettingsEnum
        LOCALE_SDECIMAL = &HE
        LOCALE_STHOUSAND = 15

    End Enum
    ''' <summary>
    ''' The one connection all shared recordsets are bound to. connetti creates it, disconnetti
    ''' closes it, and compattaDB closes it before compacting and opens it again afterwards.
    ''' </summary>
    Public conn_ As ADODB.Connection
    Public Const ErrorHandling As Integer = 0
    Public LogFileErrori As errorlog

    Public Const rivalutazione_4_trentatre As Double = 4.333
    Public cassa_carico_lavoratore As Double
    Public cassa_carico_datore As Double

    Public Const giorni_mese_indennita_alloggio As Integer = 30


    Public Const RIVALUTAZIONE_oraria As Double = 1.0833
    ''' <summary>
    ''' Used as the Jet database password in the connection strings built by connetti and
    ''' compattaDB.
    ''' </summary>
    Public Const DatabasePassword = "<DATABASE_PASSWORD>"
    Public chiuditutto As Integer

    Public SCADENZA As String
    Public Const rivendita As String = "ALFAVENDITA"
    Public Const doc_ultima_verione As String = "\lastupdate.pdf"

    Public Const versionegeco As String = "22.2.23.0"

    Public contributi_datore_ferie_pagate_per_registrazione As Double
    Public contributi_lavoratore_ferie_pagate_per_registrazione As Double
    Public valore_trattenuta_del_quinto_su_netto As Double
    Public valore_trattenuta_del_quinto_su_tredicesima As Double
    Public valore_varie_esenti_su_tredicesima As Double
    ''' <summary>
    ''' rendinumero strips this separator from text before converting it, and CHECKDIGITINPUT checks
    ''' simbolo_virgola to decide whether a typed "," or "." is accepted.
    ''' </summary>
    Public simbolo_migliaia As String
    Public simbolo_virgola As String
    Public ANNO_PASQUA As Integer
    Public archivio_dir As String
    Public BOTTONE As Object
    Public crea_edit_dl As Integer
    Public crea_edit_l As Integer
    Public DATABASE_NAME As String
    Public DB_NAME As String
    ''' <summary>
    ''' This recordset and the six below are created anew by connetti on each connection. Each must
    ''' be closed before it is opened again, which is why the functions below close TABSET_edit on
    ''' every exit path.
    ''' </summary>
    Public dd As ADODB.Recordset
    Public festivita() As String
    Public attiva_patrono As Integer
    Public data_patrono As String
    Public GIORNO_PASQUA As Integer
    Public ho_gia_risposto As Integer
    Public ho_gia_risposto_tfr As Integer
    Public ho_gia_risposto_tfr_straordinari As Integer
    Public ho_gia_risposto_ferie As Integer
    Public ho_gia_risposto_documento_datore As Integer
    Public ho_gia_risposto_documento_lavoratore As Integer
    Public ho_gia_risposto_documento_permesso As Integer
    Public domanda_se_dettaglio_mesi_tredicesima As Integer
    Public importo_tfr_mese_da_conferire_a_fondo As Double
    Public includi_mese_in_calcolo_competenze As Double
    Public includi_mese_x_13ma As Integer
    Public includi_mese_x_tfr As Integer
    Public includi_straordinari_in_mese_x_tfr As Integer
    Public indicinodi() As Object
    Public max_sett As Integer
    Public MESE_PASQUA As Integer
    Public new_rivalutazione As Double
    Public new_rivalutazione2000 As Double
    Public numero_festivita As Integer
    Public pdf_ As String
    Public pdf_assuntoil As String
    Public pdf_calc_ferie_ora As String
    Public pdf_CALC_RETR_ORA As String
    Public PDF_CONGUAGLIO_DAT As String
    Public PDF_CONGUAGLIO_LAV As String
    Public pdf_contratto As String
    Public pdf_data_ultimo_scatto As String
    Public pdf_indennita As String
    Public pdf_indennita_ART_34 As String
    Public pdf_licenziatoil As String
    Public pdf_livello As String
    Public pdf_mese As String
    Public pdf_nuovo_netto As String
    Public pdf_paga_base As String
    Public pdf_premio As String
    Public pdf_retribuzione As String
    Public pdf_retribuzione_oraria As String
    Public pdf_scatti As String
    Public pdf_super_minimo As String
    Public pdf_super_minimo_NON_assorbibile As String
    Public pdf_tfr_anticipato As String
    Public pdf_tfr_anticipato_mese As String
    Public pdf_tfr_anticipato2000 As Object
    Public pdf_tfr_dovuto As String
    Public pdf_tfr_maturato As String
    Public pdf_tfr_maturato2000 As Object
    Public pdf_tfr_mese_a_fondo As String
    Public pdf_tfr_rivalutato As String
    Public pdf_tfr_totale_a_fondo As String
    Public pdf_valore_scatto As String
    Public pdf_varie As String
    Public peRcentuale_malattia As Double
    Public peRcentuale_malattia_ANNO As Integer
    Public peRcentuale_malattia_runtime As Double
    Public retrib_ore_a As Double
    Public retrib_ore_on As Double
    Public retrib_ore_cm As Double
    Public retrib_ore_f As Double
    Public retrib_ore_g As Double
    Public retrib_ore_i As Double
    Public retrib_ore_iR As Double
    Public retrib_ore_IN As Double
    Public retrib_ore_ls As Double
    Public retrib_ore_m As Double
    Public retrib_ore_mr As Double
    Public retrib_ore_o As Double
    Public retrib_ore_p As Double
    Public retrib_ore_pr As Double
    Public retrib_ore_s As Double
    Public retrib_ore_sf As Double
    Public retrib_ore_SM As Double
    Public retrib_ore_sn As Double
    Public retrib_ore_sr As Double
    Public retrib_ore_CV As Double
    Public retrib_totale_a As Double
    Public retrib_totale_on As Double
    Public retrib_totale_cm As Double
    Public retrib_totale_f As Double
    Public retrib_totale_fest As Double
    Public retrib_totale_g As Double
    Public retrib_totale_R As Double
    Public retrib_totale_i As Double
    Public retrib_totale_iR As Double
    Public retrib_totale_IN As Double
    Public retrib_totale_ls As Double
    Public retrib_totale_m As Double
    Public retrib_totale_mr As Double
    Public retrib_totale_o As Double
    Public retrib_totale_p As Double
    Public retrib_totale_pr As Double
    Public retrib_totale_s As Double
    Public retrib_totale_sf As Double
    Public retrib_totale_SM As Double
    Public retrib_totale_Sn As Double
    Public retrib_totale_Sr As Double
    Public retrib_totale_cv As Double
    Public ritenute_cassa_lav As Double
    Public ritenute_cassa_dat As Double
    Public RITENUTE_dat_ore_a As Double
    Public RITENUTE_dat_ore_on As Double
    Public RITENUTE_dat_ore_cm As Double
    Public RITENUTE_dat_ore_f As Double
    Public RITENUTE_dat_ore_festivita As Double
    Public RITENUTE_dat_ore_g As Double
    Public RITENUTE_dat_ore_i As Double
    Public RITENUTE_dat_ore_iR As Double
    Public RITENUTE_dat_ore_IN As Double
    Public RITENUTE_dat_ore_ls As Double
    Public RITENUTE_dat_ore_m As Double
    Public RITENUTE_dat_ore_mr As Double
    Public RITENUTE_dat_ore_o As Double
    Public RITENUTE_dat_ore_p As Double
    Public RITENUTE_dat_ore_pr As Double
    Public RITENUTE_dat_ore_s As Double
    Public RITENUTE_dat_ore_SF As Double
    Public RITENUTE_dat_ore_SM As Double
    Public RITENUTE_dat_ore_sn As Double
    Public RITENUTE_dat_ore_sr As Double
    Public RITENUTE_dat_ore_cv As Double
    Public RITENUTE_lav_ore_a As Double
    Public RITENUTE_lav_ore_cm As Double
    Public RITENUTE_lav_ore_on As Double
    Public RITENUTE_lav_ore_f As Double
    Public RITENUTE_lav_ore_festivita As Double
    Public RITENUTE_lav_ore_g As Double
    Public RITENUTE_lav_ore_i As Double
    Public RITENUTE_lav_ore_iR As Double
    Public RITENUTE_lav_ore_IN As Double
    Public RITENUTE_lav_ore_ls As Double
    Public RITENUTE_lav_ore_m As Double
    Public RITENUTE_lav_ore_mr As Double
    Public RITENUTE_lav_ore_o As Double
    Public RITENUTE_lav_ore_p As Double
    Public RITENUTE_lav_ore_pr As Double
    Public RITENUTE_lav_ore_s As Double
    Public RITENUTE_lav_ore_sf As Double
    Public RITENUTE_lav_ore_SM As Double
    Public RITENUTE_lav_ore_Sn As Double
    Public RITENUTE_lav_ore_Sr As Double
    Public RITENUTE_lav_ore_cv As Double
    Public rivalutazione_ISTAT As String
    Public rivalutazione_ISTAT2 As String
    Public tab_contratto As ADODB.Recordset
    Public TAB_DATORE As ADODB.Recordset
    Public TAB_lavoratore As ADODB.Recordset
    Public tabset As ADODB.Recordset
    Public TABSET_edit As ADODB.Recordset
    Public rsEsegui As ADODB.Recordset
    Public tipo_albero As Integer
    Public TipoCedolino As Integer
    Public tot_festivita As Double
    Public tot_ore_a As Double
    Public tot_ore_on As Double
    Public tot_ore_cm As Double
    Public tot_ore_f As Double
    Public tot_ore_festivita As Double
    Public tot_ore_g As Double
    Public tot_ore_i As Double
    Public tot_ore_iR As Double
    Public tot_ore_IN As Double
    Public tot_ore_ls As Double
    Public tot_ore_m As Double
    Public tot_ore_mr As Double
    Public tot_ore_o As Double
    Public tot_ore_p As Double
    Public tot_ore_pr As Double
    Public tot_ore_s As Double
    Public tot_ore_sf As Double
    Public tot_ore_SM As Double
    Public tot_ore_Sn As Double
    Public tot_ore_Sr As Double
    Public tot_ore_cv As Double
    Public Non_fare_domande As Integer
    Public importo_orario_causale_on As Double
    Public rispondi_a_domanda_se_spalmare_ferie As Integer
    ''' <summary>
    ''' The ANSI form of the Win32 call. It writes the requested setting into the caller's
    ''' preallocated string buffer and returns the number of characters written, or 0 on failure.
    ''' </summary>
    Public Declare Function GetLocaleInfo Lib "kernel32" Alias "GetLocaleInfoA" _
   (ByVal Locale As Integer, ByVal LCType As Integer, _
   ByVal lpLCData As String, ByVal cchData As Integer) As Integer
    ''' <summary>
    ''' VB bounds are inclusive, so (32) gives indices 0 to 32 and each ore_ array with (31) gives
    ''' indices 0 to 31.
    ''' </summary>
    Public ca_so(32) As Double
    Public ca_on(32) As Double
    ''' <summary>
    ''' Two-dimensional tables typed Object, so each cell can hold text or numbers as other code
    ''' stores them.
    ''' </summary>
    Public causaleoraria(50, 10) As Object
    Public livellocontratto(20, 15) As Object
    Public contr_dat_CASSA_trim(6) As Double
    Public contr_LAV_CASSA_trim(6) As Double
    Public FASCE_CONTRIBUTIVE(4, 7) As Object
    Public moltiplicatori_causali_orarie(20, 3) As Object
    Public FASCE_CONTRIBUTIVE_applicate(4, 11) As Object
    Public numero_giorni_assenza_a(32) As Integer
    Public numero_giorni_assenza_g(32) As Integer
    Public numero_giorni_assenza_p(32) As Integer
    Public numero_giorni_assenza_SM(32) As Integer
    Public numero_giorni_assenza_cv(32) As Integer
    Public ore_A(31) As Double
    Public ore_on(31) As Double
    Public ore_cm(31) As Double
    Public ore_f(31) As Double
    Public ore_festivita(31) As Integer
    Public ore_g(31) As Double
    Public ORE_I(31) As Double
    Public ore_iR(31) As Double
    Public ore_IN(31) As Double
    Public ore_ls(31) As Double
    Public ore_m(31) As Double
    Public ore_mr(31) As Double
    Public ore_o(31) As Double
    Public ore_p(31) As Double
    Public ore_pr(31) As Double
    Public ore_s(31) As Double
    Public ORE_SETTIMANA(7) As Double
    Public ORE_SETTIMANA_per_cassa(7) As Double
    Public ORE_SETTIMANA_per_FERIE_SPLIT(7) As Double
    Public ore_sf(31) As Double
    Public ore_SM(31) As Double
    Public ore_Sn(31) As Double
    Public ore_Sr(31) As Double
    Public ore_CV(31) As Double
    Public SETTIMANA(32) As Double
    Public SETTIMANA_per_cassa(32) As Double
    Public togli_festivita(32) As Integer

    ''' <summary>
    ''' Returns the requested separator as text, or "" when the Win32 call reports failure.
    ''' </summary>
    Public Function GetLocaleSettings(ByVal Setting As LocaleSettingsEnum) _
   As String
        Dim nLen As Long
        Dim nNullPos As Integer
        Dim sData As String
        GetLocaleSettings = ""
        ' GetLocaleInfo needs a buffer that already has room for the answer, so 255 spaces are
        ' allocated and the length is passed along with them.
        sData = Space(255)
        Try
            ' The locale argument 0 is passed as is. A DllNotFoundException off Windows is handled
            ' in the Catch block below by falling back to the current .NET culture.
            nLen = GetLocaleInfo(0, Setting, sData, Len(sData))
        Catch ex As DllNotFoundException
            ' Off Windows there is no kernel32: the current culture holds the same separators.
            If Setting = LocaleSettingsEnum.LOCALE_SDECIMAL Then Return Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Return Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator
        End Try
        ' nLen is nonzero only on success, so on failure the function keeps the "" set above.
        If nLen Then
            ' The buffer ends with a null character after the setting. For a "," answer the buffer
            ' is ",", then a null, then spaces, so nNullPos is 2 and Mid keeps only ",".
            nNullPos = InStr(sData, vbNullChar)
            If nNullPos > 1 Then
                sData = Mid$(sData, 1, nNullPos - 1)
            Else
                ' When no null character is found, or it is the very first character, the text is
                ' cut to the nLen characters the call reported.
                sData = Mid$(sData, 1, nLen)
            End If
            GetLocaleSettings = sData
        End If
    End Function

    ''' <summary>
    ''' Returns 1 when a date value counts as empty and 0 otherwise: either the literal
    ''' "00/00/0000", or text that is blank after removing "/" and "_". For example, an unfilled
    ''' mask "__/__/____" reduces to "" and gives 1.
    ''' </summary>
    Function rendi_data_vuota(ByVal valore As Object) As Integer
        rendi_data_vuota = 0
        If valore = "00/00/0000" Then
            rendi_data_vuota = 1
            Exit Function
        End If
        Dim d As String
        ' Format with an empty format string turns any value into its plain text, so the Replace
        ' calls below also work on Date or numeric values.
        d = Format(valore, "")
        d = Replace(d, "/", "")
        d = Replace(d, "_", "")
        If Trim(d) = "" Then
            rendi_data_vuota = 1
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Opens the database at percorso and binds the shared recordsets to the new connection, so
    ''' that each works with .Open(sql) alone. compattaDB calls it again after swapping the file.
    ''' </summary>
    Function connetti(ByVal percorso As String) As Integer
        conn_ = New ADODB.Connection
        conn_.Open("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password='" & DatabasePassword & "'; Data Source=" & percorso)
        ' A new recordset is created for each shared variable because the old ones stay bound to
        ' the previous connection object. That matters after compattaDB has replaced the file.
        tab_contratto = nuovo_recordset()
        TAB_DATORE = nuovo_recordset()
        TAB_lavoratore = nuovo_recordset()
        tabset = nuovo_recordset()
        TABSET_edit = nuovo_recordset()
        rsEsegui = nuovo_recordset()
        dd = nuovo_recordset()
        connetti = 0
    End Function

    ''' <summary>
    ''' A static, updatable recordset on conn_: RecordCount is real and AddNew/Update work.
    ''' </summary>
    Private Function nuovo_recordset() As ADODB.Recordset
        nuovo_recordset = New ADODB.Recordset
        nuovo_recordset.ActiveConnection = conn_
        nuovo_recordset.CursorType = ADODB.CursorTypeEnum.adOpenStatic
        nuovo_recordset.LockType = ADODB.LockTypeEnum.adLockOptimistic
    End Function

    ''' <summary>
    ''' A path written the Windows way ("dir\file") as this machine names it: off Windows the
    ''' separator is "/".
    ''' </summary>
    Public Function percorso_locale(ByVal percorso As String) As String
        ' On Linux, for example, "dati\archivio.mdb" becomes "dati/archivio.mdb"; on Windows the
        ' path is returned unchanged.
        Return If(IO.Path.DirectorySeparatorChar = "/"c, Replace(percorso, "\", "/"), percorso)
    End Function

    ''' <summary>
    ''' Opens rs on sql, its ? markers bound in order to valori.
    ''' </summary>
    Public Sub apri_con_parametri(ByVal rs As ADODB.Recordset, ByVal sql As String, ByVal ParamArray valori() As Object)
        Dim comando As New ADODB.Command
        comando.ActiveConnection = rs.ActiveConnection
        comando.CommandText = sql
        For Each valore As Object In valori
            ' The ADO parameter type comes from the .NET type: Date becomes adDate, String becomes
            ' adVarWChar, and anything else, including integers, booleans and Nothing, is sent as
            ' adDouble.
            comando.Parameters.Append(comando.CreateParameter("", If(TypeOf valore Is Date, ADODB.DataTypeEnum.adDate, If(TypeOf valore Is String, ADODB.DataTypeEnum.adVarWChar, ADODB.DataTypeEnum.adDouble)), ADODB.ParameterDirectionEnum.adParamInput, , valore))
        Next
        ' Opening through the command keeps rs's own cursor and lock settings, so results stay
        ' static and updatable as with .Open(sql).
        rs.Open(comando)
    End Sub

    ''' <summary>
    ''' Opens the chosen database once before work starts, brings its tables up to date the first
    ''' time, and closes it again; connetti then opens it for the session.
    ''' </summary>
    Sub apridb(ByVal percorso As String)
        connetti(percorso)
        ' The tables are brought up to date once for each database: the last step of the upgrade
        ' leaves the column CORREZIONI in CONFIG_INI.
        TABSET_edit.Open("SELECT * FROM CONFIG_INI")
        ' The column name is compared in lower case, so any capitalisation of CORREZIONI counts as
        ' upgraded.
        Dim aggiornato As Boolean = Enumerable.Range(0, TABSET_edit.Fields.Count).Any(Function(i) LCase(TABSET_edit.Fields(i).Name) = "correzioni")
        TABSET_edit.Close()
        If Not aggiornato Then aggiorna_tabelle()
        ' Leaves conn_ closed. The shared recordsets cannot be opened until connetti runs again.
        disconnetti()
    End Sub

    ''' <summary>
    ''' Copies the database in use beside itself as "<database>_<yyyy><m><d>.BAK", the naming of
    ''' compattaDB, replacing the copy of the same day, and returns its name; without a database
    ''' there is nothing to copy and "" is returned.
    ''' </summary>
    Function fai_backup_db() As String
        ' An empty DATABASE_NAME returns before any file is touched.
        If DATABASE_NAME = "" Then Return ""
        ' Month and day are not zero-padded, so month 3, day 5 gives the year followed by "35".
        ' This is the same pattern compattaDB builds, so both write to the same daily file.
        fai_backup_db = DATABASE_NAME & "_" & Year(Now()) & Month(Now()) & Format(DateAndTime.Day(Now()), "") & ".BAK"
        FileCopy(DATABASE_NAME, fai_backup_db)
    End Function

    ''' <summary>
    ''' Any value to a Double: text as the program writes numbers (thousands separator
    ''' simbolo_migliaia, decimal separator simbolo_virgola), numbers as they are; 0 for Nothing,
    ''' DBNull, empty or non-numeric text.
    ''' </summary>
    Public Function rendinumero(ByVal valore As Object) As Double
        rendinumero = 0
        If valore Is Nothing OrElse IsDBNull(valore) Then Exit Function
        If TypeOf valore Is String Then
            valore = Trim(valore)
            If simbolo_migliaia <> "" Then valore = Replace(valore, simbolo_migliaia, "")
        End If
        ' Text that is still not numeric after trimming, including "", leaves the 0 set at the
        ' start.
        If IsNumeric(valore) Then rendinumero = CDbl(valore)
    End Function

    ''' <summary>
    ''' Week of the year of a date given as text (day first), weeks starting on Sunday and the
    ''' first week holding 1 January, so numbering runs on to the end of December.
    ''' </summary>
    Public Function weeknumber(ByVal data As String) As Integer
        ' CDate parses the text using the current culture. With weeks starting on Sunday, a
        ' Saturday that falls on 1 January is in week 1 and the Sunday after it starts week 2.
        Return DatePart(DateInterval.WeekOfYear, CDate(data), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
    End Function
    ''' <summary>
    ''' Always returns 0. Recordsets bound to conn_ cannot be opened until connetti runs again.
    ''' </summary>
    Function disconnetti() As Integer
        conn_.Close()
        disconnetti = 0
    End Function
    ''' <summary>
    ''' Returns Err.Number: 0 when every step succeeded, otherwise the number of the first failing
    ''' step. Either way connetti has run again by the time it returns.
    ''' </summary>
    Function compattaDB(ByVal DataBase_in_Uso As String) As Object
        Dim password As String
        Dim fs1 As Object
        Dim fs As Object
        Dim DestFolder As String
        Dim srcname As String
        Dim JRO As Object
        Dim sFile As Object
        password = DatabasePassword

        ' JRO is created before On Error is set, so a failure to create it raises an exception to
        ' the caller and does not reach Errore.
        JRO = CreateObject("JRO.JetEngine")
        On Error GoTo Errore
        ' Jet cannot compact a file that is held open, so the session's connection is closed
        ' first.
        conn_.Close()
        ' The compacted copy is written beside the original as "<database>.cmp". Engine Type 5
        ' asks Jet for the Jet 4.0 file format.
        JRO.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password='" & DatabasePassword & "'; Data Source=" & DataBase_in_Uso, "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password='" & password & "'; Jet OLEDB:Engine Type=5; Data Source=" & DataBase_in_Uso & ".cmp")

        fs = CreateObject("Scripting.FileSystemObject")
        sFile = fs.GetFile(DataBase_in_Uso)
        DestFolder = DataBase_in_Uso & "_" & Year(Now()) & Month(Now()) & Format(DateAndTime.Day(Now()), "") & ".BAK"
        ' A .BAK from earlier the same day is deleted first, because Copy with overwrite False
        ' below fails if the target already exists.
        If fs.FileExists(DestFolder) <> 0 Then
            fs1 = fs.GetFile(DestFolder)
            fs1.Delete
        End If
        ' The original is kept as the dated backup before it is deleted, and only then can the
        ' .cmp file take its place.
        sFile.Copy(DestFolder, False)
        sFile.Delete()
        sFile = fs.GetFile(DataBase_in_Uso & ".cmp")
        ' File.Name takes a bare file name. For "C:\dati\geco.mdb", InStrRev finds "\" at 8 in a
        ' length of 16, so Right keeps the last 8 characters, "geco.mdb".
        srcname = Right(DataBase_in_Uso, Len(DataBase_in_Uso) - InStrRev(DataBase_in_Uso, "\"))
        sFile.Name = srcname
        sFile = Nothing
        fs = Nothing
        JRO = Nothing
' A successful run also falls through to this label, so connetti reopens the database on both
' paths and rebinds every shared recordset.
Errore:
        connetti(DataBase_in_Uso)
        compattaDB = Err.Number

    End Function
    ''' <summary>
    ''' Key filter for numeric fields: returns 1 to accept the typed character and 0 after showing a
    ''' message to reject it. Digits, backspace and Enter always pass.
    ''' </summary>
    Function CHECKDIGITINPUT(ByVal ascii As Char, ByVal TEXT As String) As Integer
        Dim posizione_simbolo_virgola As Integer
        CHECKDIGITINPUT = 1
        Select Case ascii
            Case ChrW(8) 'ASCII (backspace=8)
            Case ChrW(13) 'ASCII (invio=13)
            Case "0"c 'ASCII (0=48)
            Case "1"c 'ASCII (1=49)
            Case "2"c 'ASCII (2=50)
            Case "3"c 'ASCII (3=51)
            Case "4"c 'ASCII (4=52)
            Case "5"c 'ASCII (5=53)
            Case "6"c 'ASCII (6=54)
            Case "7"c 'ASCII (7=55)
            Case "8"c 'ASCII (8=56)
            Case "9"c 'ASCII (9=57)
            Case ","c 'ASCII (,=44)
                ' "," is accepted only when simbolo_virgola is not ".", so only the configured
                ' decimal mark can be typed.
                If simbolo_virgola = "." Then
                    MsgBox("simbolo decimale non valido")
                    CHECKDIGITINPUT = 0
                Else
                    ' With no separator yet, the position is 0 and Right asks for more characters
                    ' than TEXT has, so it returns all of TEXT and the search finds nothing. With
                    ' TEXT "12,5", the position is 3, Right gives ",5", and the key is rejected.
                    posizione_simbolo_virgola = InStr(TEXT, simbolo_virgola)
                    If InStr(Right(TEXT, Len(TEXT) - posizione_simbolo_virgola + 1), simbolo_virgola) > 0 Then
                        MsgBox("simbolo decimale già inserito")
                        CHECKDIGITINPUT = 0
                    End If
                End If
            Case "."c 'ASCII (.=46)
                If simbolo_virgola = "," Then
                    MsgBox("simbolo decimale non valido")
                    CHECKDIGITINPUT = 0
                Else
                    posizione_simbolo_virgola = InStr(TEXT, simbolo_virgola)
                    If InStr(Right(TEXT, Len(TEXT) - posizione_simbolo_virgola + 1), simbolo_virgola) > 0 Then
                        MsgBox("simbolo decimale già inserito")
                        CHECKDIGITINPUT = 0
                    End If
                End If
            Case "-"c 'ASCII (-=45)
                ' A second minus sign is rejected wherever it would go; the position of the first
                ' one is not checked.
                If InStr(TEXT, "-") > 0 Then
                    MsgBox("simbolo negativo non inseribile")
                    CHECKDIGITINPUT = 0
                End If
            Case Else
                MsgBox("errore: numero non valido")
                CHECKDIGITINPUT = 0
        End Select
    End Function
    ''' <summary>
    ''' Like CHECKDIGITINPUT but for integer fields: only digits, backspace and Enter pass, and any
    ''' other key returns 0.
    ''' </summary>
    Function CHECKDIGIT(ByVal ascii As Char, ByVal TEXT As String) As Integer
        CHECKDIGIT = 1
        Select Case ascii
            Case ChrW(8) 'ASCII (backspace=8)
            Case ChrW(13) 'ASCII (invio=13)
            Case "0"c 'ASCII (0=48)
            Case "1"c 'ASCII (1=49)
            Case "2"c 'ASCII (2=50)
            Case "3"c 'ASCII (3=51)
            Case "4"c 'ASCII (4=52)
            Case "5"c 'ASCII (5=53)
            Case "6"c 'ASCII (6=54)
            Case "7"c 'ASCII (7=55)
            Case "8"c 'ASCII (8=56)
            Case "9"c 'ASCII (9=57)
            Case Else
                MsgBox("errore: numero non valido")
                CHECKDIGIT = 0
        End Select
    End Function

    ''' <summary>
    ''' Year and month come from CDate, which follows the current culture. The day is taken as
    ''' typed, from the text before the first "/", so ref must contain "/" or Left gets a negative
    ''' length and fails.
    ''' </summary>
    Function Formatta_data_per_sql(ByVal ref, ByVal formato) As String
        Dim giorno
        Formatta_data_per_sql = ""
        Dim mese
        Dim anno
        anno = Year(CDate(ref))

        mese = Month(CDate(ref))
        giorno = Left(ref, InStr(ref, "/") - 1)

        ' A format not listed here returns "". Both MM/DD forms give the four-digit year. With a
        ' day-first culture and text starting "05/03", MM/DD/YYYY gives "3/05/" followed by the
        ' year, because the month is not padded while the day keeps its typed form.
        Select Case UCase(formato)
            Case "DD/MM/YYYY"
                Formatta_data_per_sql = giorno & "/" & mese & "/" & anno
            Case "MM/DD/YYYY" 'nb al giorno viene aggiunto il giorno perche foxpro se non c'è da errore  comunque deve comprendere tutta  la data
                Formatta_data_per_sql = mese & "/" & giorno & "/" & anno
            Case "MM/DD/YY"
                Formatta_data_per_sql = mese & "/" & giorno & "/" & anno 'nb al giorno viene aggiunto il giorno perche foxpro se non c'è da errore  comunque deve comprendere tutta  la data
        End Select
    End Function

    Function Formatta_data_per_stampa(ByVal ref, ByVal formato) As String
        If IsDate(ref) Then
            Dim d As Date
            d = CDate(ref)
            ' formato is a .NET custom date format such as "dd/MM/yyyy".
            Formatta_data_per_stampa = d.ToString(formato)
        Else
            ' Text that is not a date prints as a single space, not as an empty string.
            Formatta_data_per_stampa = " "
        End If
    End Function

    ''' <summary>
    ''' Returns False for an empty name or a missing local file. Otherwise it returns True once
    ''' Start has been called; an exception from Start goes to the caller.
    ''' </summary>
    Public Function ExecuteFile(FileName As String) As Boolean
        ExecuteFile = False
        Dim objShell As System.Diagnostics.Process
        If FileName = "" Then
            ExecuteFile = False
            Exit Function
        End If
        ' A name containing "http" anywhere skips the existence check, so addresses are passed
        ' straight to the shell.
        If InStr(FileName, "http") Then
        Else

            Dim fso As Object
            fso = CreateObject("Scripting.FileSystemObject")
            If fso.FileExists(FileName) = 0 Then
                Exit Function
            End If
        End If
        objShell = New System.Diagnostics.Process()

        ExecuteFile = True
        objShell.StartInfo.FileName = FileName
        objShell.StartInfo.UseShellExecute = True
        ' Mono's shell execute does not reach the desktop's opener off Windows: xdg-open opens the
        ' file or address there.
        If IO.Path.DirectorySeparatorChar = "/"c Then
            objShell.StartInfo.FileName = "xdg-open"
            ' The path is quoted so that spaces survive, and backslashes become "/" so that
            ' Windows-style paths work on Linux.
            objShell.StartInfo.Arguments = """" & Replace(FileName, "\", "/") & """"
        End If

        objShell.StartInfo.RedirectStandardOutput = False

        objShell.Start()

    End Function
    ''' <summary>
    ''' Returns 0 when the file could be opened for Output and 1 on any error, such as the file
    ''' being held by another process or its folder not existing. Opening in Output mode creates a
    ''' missing file and empties an existing one.
    ''' </summary>
    Function check_file_aperto(ByVal nome) As Integer
        Dim num As Integer
        Dim namefile As String
        ' FreeFile gives a file number not in use, so this check does not clash with other open VB
        ' files.
        num = FreeFile()

        namefile = nome
        On Error GoTo Fileaperto 'gestione in caso non venga trovato
        FileOpen(num, namefile, OpenMode.Output)
        check_file_aperto = 0
        FileClose(num)
        Exit Function
Fileaperto:
        check_file_aperto = 1

        Exit Function
    End Function
    ''' <summary>
    ''' Returns 0 after storing a confirmed coefficient and 1 on cancel, an empty answer, 0 or text
    ''' that is not numeric. The ByRef rivalutazione is set only on the failure paths, to 0, and
    ''' modifica_vecchio tells the caller whether a row already existed.
    ''' </summary>
    Public Function leggi_scrivi_coeff_rivalutazione(ByRef rivalutazione, ByRef rivalutazione_ISTAT2, ByRef modifica_vecchio, ByVal anno, ByVal mese_di_termine) As Integer
        Dim t
        Dim risposta
        Dim sql As String
        rivalutazione_ISTAT2 = 0
        leggi_scrivi_coeff_rivalutazione = 0
        ' January's coefficient is stored with mese_rivalutazione 0, and every other month under
        ' its own number.
        Select Case mese_di_termine
            Case 1
                sql = "select * from tabella_rivalutazioni_istat where mese_rivalutazione=0 and anno_rivalutazione=" & anno 'tfr di gennaio

            Case Else
                sql = "select * from tabella_rivalutazioni_istat where mese_rivalutazione=" & mese_di_termine & " and anno_rivalutazione=" & anno

        End Select
        ' The value already stored, if any, becomes the default shown in the prompt below.
        TABSET_edit.Open(sql)
        With tabset
            If TABSET_edit.EOF = False Then
                rivalutazione_ISTAT2 = TABSET_edit.Fields("rivalutazione_ISTAT").Value
                modifica_vecchio = 1
            Else
                rivalutazione_ISTAT2 = 0
                modifica_vecchio = 0
            End If
        End With
        TABSET_edit.Close()
        risposta = 0
        t = 0
        ' Each path inside the loop either exits or sets t to 1, so the prompt is shown once per
        ' call.
        While t = 0
            ' A month outside 1 to 12 shows no prompt. risposta stays 0, becomes "0" after
            ' Replace, and the zero check below returns 1.
            Select Case mese_di_termine

                Case 1
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al gennaio " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)

                Case 2
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Febbraio " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 3
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Marzo " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 4
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Aprile " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 5
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Maggio " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)

                Case 6
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Giugno " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 7
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Luglio " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 8
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Agosto " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 9
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Settembre " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 10
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Ottobre " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 11
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Novembre " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
                Case 12
                    risposta = InputBox("inserisci il coefficiente di rivalutazione,in %, per il TFR al Dicembre " & anno & " (es. 3,5)", , rivalutazione_ISTAT2)
            End Select
            ' A typed "." is changed to ",", so "3.5" and "3,5" are treated alike by IsNumeric,
            ' which follows a decimal-comma culture.
            risposta = Replace(risposta, ".", ",")
            If Not IsNumeric(risposta) Then
                MsgBox("non hai inserito UN VALORE NUMERICO : impossibile registrare il cedolino")
                rivalutazione_ISTAT = 0
                rivalutazione_ISTAT2 = 0
                rivalutazione = 0
                leggi_scrivi_coeff_rivalutazione = 1
                Exit Function
            End If
            ' Cancel on InputBox returns "", which already fails the IsNumeric test above. This
            ' test catches a typed 0.
            If risposta = "" Or risposta = 0 Then
                MsgBox("non hai inserito il coefficiente di rivaluazione : impossibile registrare il cedolino")
                rivalutazione_ISTAT = 0
                rivalutazione_ISTAT2 = 0
                rivalutazione = 0
                leggi_scrivi_coeff_rivalutazione = 1
                Exit Function
            End If

            If Not IsNumeric(risposta) Then
                MsgBox("non hai inserito un numero corretto")
            Else

                If MsgBox("confermi il cofficiente di : " & risposta, vbOKCancel) = vbCancel Then
                    rivalutazione_ISTAT = 0
                    rivalutazione_ISTAT2 = 0
                    rivalutazione = 0
                    leggi_scrivi_coeff_rivalutazione = 1
                    Exit Function
                End If


                ' The module-level rivalutazione_ISTAT is set only after the row is saved. The
                ' name rivalutazione_ISTAT2 here refers to the ByRef parameter, not the module
                ' field of the same name.
                rivalutazione_ISTAT2 = risposta
                Select Case mese_di_termine
                    Case 1
                        TABSET_edit.Open("tabella_rivalutazioni_istat where anno_rivalutazione = " & anno & " and mese_rivalutazione = " & 0)
                    Case Else
                        TABSET_edit.Open("tabella_rivalutazioni_istat where anno_rivalutazione = " & anno & " and mese_rivalutazione = " & mese_di_termine)
                End Select

                With TABSET_edit
                    ' An existing row for the same year and month is overwritten in place, so
                    ' there is never a second row for the same period.
                    If modifica_vecchio = 0 Then
                        .AddNew()
                    End If
                    .Fields("anno_rivalutazione").Value = rendinumero(anno)
                    .Fields("mese_rivalutazione").Value = mese_di_termine
                    ' January is written as month 0, the same key the lookup above uses.
                    If mese_di_termine = 1 Then
                        .Fields("mese_rivalutazione").Value = 0
                    End If
                    .Fields("rivalutazione_ISTAT").Value = rendinumero(rivalutazione_ISTAT2)
                    rivalutazione_ISTAT = rendinumero(rivalutazione_ISTAT2)
                    .Update()
                End With
                TABSET_edit.Close()
                t = 1
            End If
        End While
        Exit Function



    End Function


    ''' <summary>
    ''' Returns 1 when the user cancels a prompt and 0 otherwise, including when rivalutazione_ISTAT
    ''' is 0 and nothing runs. The results go into the module fields new_rivalutazione and
    ''' new_rivalutazione2000, which keep their previous values on paths that do not set them.
    ''' </summary>
    Public Function CALCOLA_RIVALUTAZIONE_ISTAT(ByRef ASSUNZIONE, ByRef RIVALUTAZIONE, ByRef rivalutazione_ISTAT, ByVal ANNO, ByVal MESE) As Integer
        'TFR DELL'ANNO PRECEDENTE DA AGGIUNGERE A QUELLO MATURADO NEL MESE
        Dim tfr, tfrB, tfrcestato As Object
        Dim tfrcb, tfrcBa, tfr_mese_cB As Object
        Dim tr
        Dim sql
        Dim ASS, ASS2 As Object
        Dim i
        Dim risposta
        CALCOLA_RIVALUTAZIONE_ISTAT = 0
        ' rivalutazione_ISTAT here is the ByRef parameter, which hides the module field of the
        ' same name inside this function.
        If rivalutazione_ISTAT <> 0 Then
            'calcolo tfr mese = tfr_mese_a_fondo=tfr_mese-tfr_mese_a_fondo_DELL'ANNO PRECEDENTE

            sql = "select * from FOGLI_PRESENZA where l_id= " & obridex.TreeView1.SelectedNode.ToolTipText & " and mese = #" & MESE & "#"
            ' The worker is identified by the ToolTipText of the node selected on obridex's
            ' TreeView, so a node must be selected before this is called.
            TABSET_edit.Open(sql)
            With TABSET_edit
                If TABSET_edit.EOF = False Then

                    If IsDBNull(TABSET_edit.Fields("tfr_mese_conferito_a_fondo").Value) = False Then
                        ' When an amount has already gone to the fund this month, the base is tfr
                        ' minus both advances and the total sent to the fund. Otherwise the
                        ' month's tfr_mese is added back in as well.
                        If TABSET_edit.Fields("tfr_mese_conferito_a_fondo").Value > 0 Then
                            tr = rendinumero(TABSET_edit.Fields("tfr").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato_mese").Value) - rendinumero(TABSET_edit.Fields("tfr_totale_conferito_a_fondo").Value)
                        Else
                            ''CORREZIONE
                            tfr = rendinumero(TABSET_edit.Fields("tfr").Value)
                            tfrcestato = rendinumero(TABSET_edit.Fields("tfr_anticipato").Value)
                            tfrB = rendinumero(TABSET_edit.Fields("tfr_anticipato_mese").Value)
                            tfrcb = rendinumero(TABSET_edit.Fields("tfr_mese").Value)
                            tfrcBa = rendinumero(TABSET_edit.Fields("tfr_totale_conferito_a_fondo").Value)
                            tfr_mese_cB = tfr + tfrcb - tfrcBa - tfrcestato - tfrB
                            'CORREZIONE
                            tr = rendinumero(TABSET_edit.Fields("tfr").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato_mese").Value) + rendinumero(TABSET_edit.Fields("tfr_mese").Value) - rendinumero(TABSET_edit.Fields("tfr_totale_conferito_a_fondo").Value)
                        End If
                    Else
                        'caso in cui appena dopo l'assunzione viene effettuato il calcolo dell'imposta rivalutazione (cioè senza passare dalla registrazioneforesta del cedolino
                        'CORREZIONE
                        tfr = rendinumero(TABSET_edit.Fields("tfr").Value)
                        tfrcestato = rendinumero(TABSET_edit.Fields("tfr_anticipato").Value)
                        tfrB = rendinumero(TABSET_edit.Fields("tfr_anticipato_mese").Value)
                        tfrcb = rendinumero(TABSET_edit.Fields("tfr_mese").Value)
                        tfrcBa = rendinumero(TABSET_edit.Fields("tfr_totale_conferito_a_fondo").Value)
                        tfr_mese_cB = tfr + tfrcb - tfrcBa - tfrcestato - tfrB
                        'CORREZIONE
                        tr = rendinumero(TABSET_edit.Fields("tfr").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato_mese").Value) + rendinumero(TABSET_edit.Fields("tfr_mese").Value) - rendinumero(TABSET_edit.Fields("tfr_totale_conferito_a_fondo").Value)
                    End If

                    'calcolo tfr con rivalutazione dell'anno precedente
                    'il calcolo lo esegue solo se non è lo stesso anno
                    'prendo il valore di tutti i tfr dell'anno in questione
                    sql = "select * from FOGLI_PRESENZA where l_id= " & obridex.TreeView1.SelectedNode.ToolTipText & " and mese = #01/01/" & ANNO & "#"
                    ' The row for 1 January of ANNO supplies tfr_RIVALUTAZIONE. The Jet literal
                    ' #01/01/…# reads as 1 January whether it is taken month-first or day-first.
                    tab_contratto.Open(sql)
                    If tab_contratto.EOF = False Then
                        'calcolo tfr dell'anno precedente
                        tr = tr + rendinumero(tab_contratto.Fields("tfr_RIVALUTAZIONE").Value)
                        'rivalutazione
                    End If
                    tab_contratto.Close()


                    ' The base is rounded to cents before the revaluation of the current row is
                    ' added, and that is added only when the base is positive.
                    tr = Math.Round(tr, 2)
                    If tr > 0 Then
                        'de prendo il tfr rivalutado con tr rivalutato dell'anni predcende
                        tr = tr + rendinumero(TABSET_edit.Fields("tfr_rivalutazione").Value)

                    End If
                    ' The coefficient is a percentage. A base of 1000 with a coefficient of 1.5
                    ' gives 1000 × 0.01 × 1.5 = 15.
                    new_rivalutazione = tr * 0.01 * rivalutazione_ISTAT
                    ' The portion accrued up to 2000 is revalued separately, from tfr2000 minus
                    ' tfr_anticipato2000 plus its own earlier revaluation.
                    tr = rendinumero(TABSET_edit.Fields("tfr2000").Value) - rendinumero(TABSET_edit.Fields("tfr_anticipato2000").Value)

                    '' SE GIà ESISTE UN TFR DEL 2000 (PER CHI è VECCHIO DOPO VERSIONE 13
                    If tr > 0 Then
                        'de prendo il tfr rivalutado con tr rivalutato dell'anni predcende
                        tr = tr + rendinumero(TABSET_edit.Fields("tfr_rivalutazione2000").Value)

                    End If
                    new_rivalutazione2000 = tr * 0.01 * rivalutazione_ISTAT

                Else

                    '' qui gestisci la rivalutazione

                    '' data assunzione del dipendente
                    ASS = Year(CDate(ASSUNZIONE))
                    '' 31 dicembre anno precedente alla rivalutazione
                    ASS2 = Year(CDate("31/12/" & Format(ANNO - 1, "")))
                    ' With no presence row for the month, amounts are asked of the user, and only
                    ' for workers hired in a year before ANNO. Otherwise neither result is
                    ' changed.
                    If Year(CDate(ASSUNZIONE)) < Year(CDate("31/12/" & Format(ANNO, ""))) Then
                        tr = 0
                        ' Only workers hired before 2000 have a portion from before 2000. For the
                        ' others tr stays 0, so new_rivalutazione2000 becomes 0.
                        If Year(CDate(ASSUNZIONE)) < 2000 Then
                            i = 0
                            ' The amount up to 2000 is read first from obridex's text boxes. The
                            ' user is prompted only when it is 0.
                            tr = rendinumero(obridex.tfr2000.Text) - rendinumero(obridex.tfr_anticipato2000.Text)
                            If tr = 0 Then
                                i = InputBox("Attenzione: manca l'importo del TFR da rivalutare al : " & vbCrLf & "31 dicembre 2000!" & vbCrLf & vbCrLf & " Inserisci il valore", "", "0")
                                i = Replace(i, ".", ",")
                                ' OrElse stops IsNumeric-failing text from reaching the numeric
                                ' comparison. An empty answer or 0 cancels the calculation with
                                ' return value 1.
                                If i = "" OrElse (IsNumeric(i) AndAlso i = 0) Then
                                    TABSET_edit.Close()
                                    RIVALUTAZIONE = 0
                                    CALCOLA_RIVALUTAZIONE_ISTAT = 1
                                    Exit Function
                                End If
                                tr = i
                            End If
                            ' The jump skips the error message, so the value is checked once. Text
                            ' that is not numeric goes back to richiedi_tfr_2000 and is asked for
                            ' again until it is numeric or cancelled.
                            GoTo controlla_tfr_2000
richiedi_tfr_2000:
                            MsgBox("non hai inserito un numero corretto")
                            tr = InputBox("Attenzione: manca l'importo del TFR da rivalutare al : " & vbCrLf & "31 dicembre 2000!" & vbCrLf & vbCrLf & " Inserisci il valore", "", "0")
                            If tr = "" Then 'cliccata annulla
                                TABSET_edit.Close()
                                RIVALUTAZIONE = 0
                                CALCOLA_RIVALUTAZIONE_ISTAT = 1
                                Exit Function
                            End If
controlla_tfr_2000:
                            If Not IsNumeric(tr) Then
                                GoTo richiedi_tfr_2000

                            End If
                        End If
                        new_rivalutazione2000 = tr * 0.01 * rivalutazione_ISTAT
                        ' The amount at 31 December of the year before ANNO is the base for
                        ' new_rivalutazione. It is asked for every time this branch runs.
                        risposta = InputBox("Attenzione: manca l'importo del TFR da rivalutare al " & vbCrLf & "31 dicembre " & ANNO - 1 & vbCrLf & vbCrLf & " Inserisci il valore", "", "0")
                        If risposta = "" Then
                            RIVALUTAZIONE = 0
                            TABSET_edit.Close()
                            CALCOLA_RIVALUTAZIONE_ISTAT = 1
                            Exit Function
                        End If
                        If IsNumeric(risposta) Then
                            ' The decimal point is changed to a comma only after IsNumeric has
                            ' accepted the answer. The multiplication below then converts the text
                            ' using the current culture.
                            tr = Replace(risposta, ".", ",")
                            GoTo controlla_tfr_anno_precedente
                        End If
richiedi_tfr_anno_precedente:
                        MsgBox("non hai inserito un numero corretto")
                        risposta = InputBox("Attenzione: manca l'importo del TFR da rivalutare al " & vbCrLf & "31 dicembre " & ANNO - 1 & vbCrLf & vbCrLf & " Inserisci il valore", "", "0")
                        If risposta = "" Then
                            RIVALUTAZIONE = 0
                            TABSET_edit.Close()
                            CALCOLA_RIVALUTAZIONE_ISTAT = 1
                            Exit Function
                        End If
                        If IsNumeric(risposta) Then
                            tr = Replace(risposta, ".", ",")
                            GoTo controlla_tfr_anno_precedente
                        End If
' This label is reached only with a numeric risposta, so the test passes and the retry loop ends.
' An answer that was not numeric gets here only by jumping from richiedi_tfr_anno_precedente.
controlla_tfr_anno_precedente:
                        If Not IsNumeric(risposta) Then GoTo richiedi_tfr_anno_precedente
                        new_rivalutazione = tr * 0.01 * rivalutazione_ISTAT
                    End If
                End If
            End With
            TABSET_edit.Close()
        End If
    End Function

    ''' <summary>
    ''' Rounds X up to a multiple of factor. In VB, CInt(True) is -1, so subtracting it adds 1
    ''' whenever X/factor has a fractional part. For example, X 7 and factor 2 give 3.5, then Int 3,
    ''' plus 1 gives 4, times 2 is 8; X 6 gives 6; and X -7 gives Int -4, plus 1 is -3, times 2 is
    ''' -6.
    ''' </summary>
    Public Function Ceiling(ByVal X As Double, Optional ByVal factor As Double = 1) As Double
        Return (Int(X / factor) - CInt(X / factor - Int(X / factor) > 0)) * factor
    End Function
    
    
End Module
