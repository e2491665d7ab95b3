''' <summary>
''' Brings the tables of a database reached through ADO up to the columns, reference rows and
''' coefficients the program expects, and applies some one-off data corrections, all in Jet SQL.
''' aggiorna_tabelle runs the steps in order. It copies cod_livelli into memory and lets creacampi
''' add, drop and rebuild columns and tables. It then puts the copied levels back through
''' aggiungi_record_in_cod_livelli, adds contract '6' when it is absent, and writes the ISTAT
''' coefficients through INSERISCI_rivalutazione. Last, it recomputes gross pay and applies the
''' January 2023 TFR correction. The steps share the recordsets TABSET_edit and TAB_lavoratore and
''' the executor rsEsegui on conn_. Each step closes TABSET_edit before the next one reopens it,
''' because an ADO recordset cannot be opened again while it is still open.
''' </summary>
Module Aggiornamenti_tabelle


''' <summary>
''' One-off correction of the January 2023 severance revaluation, based on each worker's January
''' 2022 sheet. Always returns 0. An error in the loop ends it, and is shown and saved in
''' ErrLog.txt.
''' </summary>
Function AGGIORNA_RIVALUTZIONE_GENNAIO_23()
    ' Counts the January 2023 sheets that receive a positive amount in this run.
    Dim i As Integer = 0
    AGGIORNA_RIVALUTZIONE_GENNAIO_23 = 0
    Try

        ' If CORREZIONI already exists this ALTER throws and the Catch skips the whole
        ' correction. A second run therefore applies nothing, and the revaluation is not added
        ' twice.
        rsEsegui.Open("ALTER TABLE CONFIG_INI ADD COLUMN CORREZIONI TEXT(100)")

        ' Local recordset with a dynamic cursor and optimistic locking, so .Update writes each row
        ' in place. It is reused for two different queries in each pass, and each query is closed
        ' before the next one opens.
        Dim rsLavoratore As New ADODB.Recordset
        rsLavoratore.CursorType = ADODB.CursorTypeEnum.adOpenDynamic
        rsLavoratore.LockType = ADODB.LockTypeEnum.adLockOptimistic
        rsLavoratore.ActiveConnection = conn_

        ' Drives the loop over every January 2023 sheet, in l_id order. Each pass pairs that sheet
        ' with the same worker's January 2022 sheet.
        Dim strSQL = "select * from FOGLI_PRESENZA where   mese = #01/01/2023# order by l_id"
        TABSET_edit.Open(strSQL)

        While TABSET_edit.EOF = False
            Dim rivalutazione As Double = 0

            ' l_id goes through CLng so the SQL text gets a plain number. A worker with no January
            ' 2022 sheet gets EOF here, the amount stays 0, and the worker is skipped.
            strSQL = "select * from FOGLI_PRESENZA where l_id= " & CLng(TABSET_edit!l_id) & " AND   mese = #01/01/2022#"
            TAB_lavoratore.Open(strSQL)
            If TAB_lavoratore.EOF = False Then
                ' The 2022 balance (accrued TFR plus the month's TFR, minus both advance fields)
                ' must exceed 1. Example: 500 + 40 − 100 − 0 = 440 qualifies; a balance of 0.8
                ' leaves the amount at 0.
                If (TAB_lavoratore!TFR + TAB_lavoratore!TFR_mese - TAB_lavoratore!TFR_anticipato - TAB_lavoratore!TFR_anticipato_mese) > 1 Then
                    ' 0.09974576 is the (2022, 12) coefficient 9.974576 written by
                    ' aggiorna_rivalutazioni_ISTAT, divided by 100. Example: TFR_RIVALUTAZIONE
                    ' 1000 gives 99.74576, which rounds to 99.7458 at four decimals.
                    rivalutazione = TAB_lavoratore!TFR_RIVALUTAZIONE * 0.09974576
                    rivalutazione = Math.Round(rivalutazione, 4)
                End If
            End If
            ' Closed in each pass because the next pass reopens it with another l_id.
            TAB_lavoratore.Close()

            ' Only a positive amount changes anything. A zero or negative 2022 TFR_RIVALUTAZIONE,
            ' a missing 2022 sheet or a balance of 1 or less leaves all three tables untouched for
            ' that worker.
            If rivalutazione > 0 Then 'nel calcolo tfr al 31-12-2021 c'erano degli errori
                ' This change stays pending on the current January 2023 row until
                ' TABSET_edit.Update further down, after LAVORATORE and the later sheets have been
                ' written.
                TABSET_edit!TFR_RIVALUTAZIONE = TABSET_edit!TFR_RIVALUTAZIONE + rivalutazione

                strSQL = "select * from LAVORATORE where l_id= " & CLng(TABSET_edit!l_id)

                ' Each .Update below saves at once. If an error comes later in the same pass,
                ' these writes stay while the Catch cancels the pending January edit. If
                ' LAVORATORE has no row for the l_id, reading !TFR at EOF raises, and the Catch
                ' ends the run.
                rsLavoratore.Open(strSQL)
                With rsLavoratore
                    !TFR = !TFR + rivalutazione
                    .Update()
                End With
                rsLavoratore.Close()

                ' Every sheet after January 2023 for this worker gets the same amount added to
                ' TFR, so later months carry the corrected balance. The January 2023 sheet gets it
                ' in TFR_RIVALUTAZIONE instead. Example: amount 99.7458 and a February TFR of 2000
                ' give 2099.7458.
                strSQL = "select * from FOGLI_PRESENZA where l_id= " & CLng(TABSET_edit!l_id) & " AND   mese > #01/01/2023#"
                rsLavoratore.Open(strSQL)
                While (rsLavoratore.EOF = False)
                    rsLavoratore!TFR = rsLavoratore!TFR + rivalutazione
                    rsLavoratore.Update()
                    rsLavoratore.MoveNext()
                End While
                rsLavoratore.Close()

                ' Commits the pending TFR_RIVALUTAZIONE change, last in the pass.
                TABSET_edit.Update()
                i = i + 1
            End If
            ' Runs in both branches, so each January 2023 sheet is visited exactly once.
            TABSET_edit.MoveNext()
        End While
        TABSET_edit.Close()

    Catch ex As Exception
        ' Logging depends on TABSET_edit being open. When the ALTER at the start fails, this
        ' function has not opened it yet, so a rerun that stops at the ALTER logs nothing,
        ' provided the caller left it closed.
        If TABSET_edit.State <> ADODB.ObjectStateEnum.adStateClosed Then
            LogFileErrori.SaveErrorInfo(Err.Number, Err.Description, "Aggiornamenti_tabelle.AGGIORNA_RIVALUTZIONE_GENNAIO_23")
            ' A pending edit from TFR_RIVALUTAZIONE is cancelled first, because ADO raises on
            ' Close while an edit is in progress.
            If TABSET_edit.EditMode <> ADODB.EditModeEnum.adEditNone Then TABSET_edit.CancelUpdate()
            TABSET_edit.Close()
        End If
        ' TAB_lavoratore is open here when the error came while reading the 2022 sheet. Closing it
        ' lets later callers reopen it.
        If TAB_lavoratore.State <> ADODB.ObjectStateEnum.adStateClosed Then TAB_lavoratore.Close()
    End Try

End Function


''' <summary>
''' Recomputes retribuzione_lorda as the sum of six pay components, in the worker table and in every
''' monthly sheet, past months included. Only rows with CALC_RETR_ORA False and indennita above 0
''' change; the others keep their stored value. In Jet SQL a Null term makes the whole sum Null, so
''' this must run after creacampi has added and zeroed super_minimo_NON_assorbibile and
''' indennità_art34. The return value is 0.
''' </summary>
Function reset_valori_retributivi() As Object

    reset_valori_retributivi = 0

    Dim querys

    ' Example: pagabase 1000, superminimo 50, premio 0, varie 20, super_minimo_NON_assorbibile 0
    ' and indennità_art34 30 give 1100.
    querys = "UPDATE lavoratore SET [retribuzione_lorda] = [pagabase]+[superminimo]+[premio]+[varie]+[super_minimo_NON_assorbibile] + [indennità_art34] WHERE ((([CALC_RETR_ORA])=False) AND (([indennita])>0))"
    rsEsegui.Open(querys)
    ' The same formula and filter on the monthly sheets, so the stored history of the qualifying
    ' rows is overwritten too.
    querys = "UPDATE fogli_presenza SET [retribuzione_lorda] = [pagabase]+[superminimo]+[premio]+[varie] +[super_minimo_NON_assorbibile] + [indennità_art34]  WHERE ((([CALC_RETR_ORA])=False) AND (([indennita])>0))"
    rsEsegui.Open(querys)

End Function


''' <summary>
''' Statements before On Error Resume Next pass their errors up to the caller. After it, a failing
''' statement is skipped, so a rerun passes over ADD COLUMN and CREATE TABLE for objects that
''' already exist. The function empties, drops and rebuilds cod_livelli without its rows, so the
''' caller must copy them first, as aggiorna_tabelle does.
''' </summary>
Function creacampi()
    Dim querys As String

    ' Only rows whose TRIMS5 is still 4 for September 2007 change, so repeated runs leave rows
    ' already set to 3 alone.
    querys = "UPDATE contributi_trimestrali SET contributi_trimestrali.TRIMS5 = 3 WHERE (((contributi_trimestrali.anno)=2007) AND ((contributi_trimestrali.mese)=9) AND ((contributi_trimestrali.TRIMS5)=4))"
    rsEsegui.Open(querys)
    ' Contracts '4' and '5' get a 40-hour weekly maximum on each run.
    querys = "UPDATE cod_contratti SET cod_contratti.ore_max_sett = 40 WHERE (((cod_contratti.cod_contratto)='4' Or (cod_contratti.cod_contratto)='5'))"
    rsEsegui.Open(querys)

    ' Redefines MESI_X_TREDICESIMA as Double with default 0 in both tables, on each run. With no
    ' error handler yet, a failure here stops creacampi.
    querys = "ALTER TABLE lavoratore ALTER COLUMN MESI_X_TREDICESIMA DOUBLE DEFAULT ""0"";"
    rsEsegui.Open(querys)
    querys = "ALTER TABLE fogli_presenza ALTER COLUMN MESI_X_TREDICESIMA DOUBLE DEFAULT ""0"";"
    rsEsegui.Open(querys)


    Dim rsLavoratore1 As New ADODB.Recordset

    rsLavoratore1.CursorType = ADODB.CursorTypeEnum.adOpenDynamic
    rsLavoratore1.LockType = ADODB.LockTypeEnum.adLockOptimistic
    rsLavoratore1.ActiveConnection = conn_

    ' Opens CAUSALI_ORARIE by table name and lowercases each existing descrizione in place.
    rsLavoratore1.Open("CAUSALI_ORARIE")
    With rsLavoratore1
        While Not rsLavoratore1.EOF
            rsLavoratore1!descrizione = LCase(rsLavoratore1!descrizione)
            .Update()
            rsLavoratore1.MoveNext()
        End While
    End With
    rsLavoratore1.Close()

    ' Both statements still pass errors up, so a missing cod_livelli stops creacampi here, before
    ' the rest of the upgrade.
    rsEsegui.Open("DELETE * FROM COD_LIVELLI")
    rsEsegui.Open("DROP TABLE COD_LIVELLI")


    On Error Resume Next
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN testtttt int default 0")


    ' Makes the year–month pair the primary key, so tabella_rivalutazioni_istat holds at most one
    ' coefficient per pair, which is the pair INSERISCI_rivalutazione looks up. Once the index
    ' exists, this statement fails and is skipped.
    querys = "CREATE UNIQUE INDEX PrimaryKey ON tabella_rivalutazioni_istat (anno_rivalutazione,mese_rivalutazione) with primary;"
    rsEsegui.Open(querys)

    ' Sets fixed values, so repeating it gives the same result.
    querys = "UPDATE contributi_trimestrali SET contributi_trimestrali.TRIMS5 = 4, contributi_trimestrali.TRIMS6 = 5 WHERE ( ((contributi_trimestrali.anno)=2007) AND ((contributi_trimestrali.mese)=12));"
    rsEsegui.Open(querys)

    ' For January 2011 rows of workers whose sheet for that month and year has cassa_colf = 1, the
    ' S1–S6 sum is multiplied by the two shares. Example: a sum of 120 and cassa_carico_lavoratore
    ' 0.03 give lav1_caf 3.6.
    querys = "UPDATE fogli_presenza INNER JOIN contributi_trimestrali ON fogli_presenza.l_id = contributi_trimestrali.l_id SET contributi_trimestrali.lav1_caf = ([S1]+[S2]+[S3]+[S4]+[S5]+[S6])*cassa_carico_lavoratore, contributi_trimestrali.dat1_caf = ([S1]+[S2]+[S3]+[S4]+[S5]+[S6])*cassa_carico_datore WHERE (((contributi_trimestrali.anno)=2011) AND ((contributi_trimestrali.mese)=1) AND ((fogli_presenza.cassa_colf)=1) AND ((Month([fogli_presenza].[MESE]))=[CONTRIBUTI_TRIMESTRALI].[MESE]) AND ((Year([fogli_presenza].[MESE]))=[CONTRIBUTI_TRIMESTRALI].[ANNO]));"
    rsEsegui.Open(querys)

    ' Domicile address columns on lavoratore, skipped when already present.
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN indirizzo_domicilio TEXT(100)")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN città_domicilio TEXT(40)")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN provincia_domicilio TEXT(2)")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN cap_domicilio TEXT(10)")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN num_civico_domicilio TEXT(50)")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN num_civico_lettera_domicilio TEXT(1)")

    ' Rebuilds cod_livelli with fourteen columns, in the order of the parameters of
    ' aggiungi_record_in_cod_livelli and of the values aggiorna_tabelle copies.
    rsEsegui.Open("CREATE TABLE cod_livelli")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN COD_CONTRATTO TEXT(50)")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN COD_LIVELLO INTEGER")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN LIVELLO TEXT(50)")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN RETRIBUZIONE_MENSILE SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN RETRIBUZIONE_ORARIA SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN start_date date")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN end_date date")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_colazione SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_pranzo SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_cena SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_alloggio SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_art34_c3 SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_art34_c4 SINGLE")
    rsEsegui.Open("ALTER TABLE cod_livelli ADD COLUMN indennità_art34_c7 SINGLE")

    ' The meal and lodging allowances leave cod_contratti; cod_livelli now holds them for each
    ' level.
    rsEsegui.Open("ALTER TABLE cod_contratti DROP indennità_colazione ")
    rsEsegui.Open("ALTER TABLE cod_contratti DROP indennità_pranzo ")
    rsEsegui.Open("ALTER TABLE cod_contratti DROP indennità_cena ")
    rsEsegui.Open("ALTER TABLE cod_contratti DROP indennità_alloggio ")

    ' Dropping super_minimo_assorbibile discards its values. The new super-minimum and art. 34
    ' columns follow.
    rsEsegui.Open("ALTER TABLE lavoratore DROP super_minimo_assorbibile")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN super_minimo_NON_assorbibile SINGLE")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN indennità_art34 SINGLE")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN indennita_art34_3 integer")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN indennita_art34_4 integer")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN indennita_art34_7 integer")

    ' New columns start Null. Setting them to 0 keeps later arithmetic, such as the
    ' reset_valori_retributivi sum, from turning Null. Values already set are kept, so reruns
    ' change nothing.
    rsEsegui.Open("UPDATE lavoratore SET super_minimo_NON_assorbibile = 0 WHERE super_minimo_NON_assorbibile Is Null")
    rsEsegui.Open("UPDATE lavoratore SET indennità_art34 = 0 WHERE indennità_art34 Is Null")
    rsEsegui.Open("UPDATE lavoratore SET indennita_art34_3 = 0 WHERE indennita_art34_3 Is Null")
    rsEsegui.Open("UPDATE lavoratore SET indennita_art34_4 = 0 WHERE indennita_art34_4 Is Null")
    rsEsegui.Open("UPDATE lavoratore SET indennita_art34_7 = 0 WHERE indennita_art34_7 Is Null")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN qualifica TEXT(100)")

    ' The same column changes and Null-to-0 fills on the monthly sheets.
    rsEsegui.Open("ALTER TABLE fogli_presenza DROP super_minimo_assorbibile")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN super_minimo_NON_assorbibile SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN indennità_art34 SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN indennita_art34_3 integer")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN indennita_art34_4 integer")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN indennita_art34_7 integer")

    rsEsegui.Open("UPDATE fogli_presenza SET super_minimo_NON_assorbibile = 0 WHERE super_minimo_NON_assorbibile Is Null")
    rsEsegui.Open("UPDATE fogli_presenza SET indennità_art34 = 0 WHERE indennità_art34 Is Null")
    rsEsegui.Open("UPDATE fogli_presenza SET indennita_art34_3 = 0 WHERE indennita_art34_3 Is Null")
    rsEsegui.Open("UPDATE fogli_presenza SET indennita_art34_4 = 0 WHERE indennita_art34_4 Is Null")
    rsEsegui.Open("UPDATE fogli_presenza SET indennita_art34_7 = 0 WHERE indennita_art34_7 Is Null")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN qualifica TEXT(100)")


    ' Total and monthly leave-day counters, added to both tables, with Nulls set to 0.
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN GG_congedo_violenza SINGLE")
    rsEsegui.Open("UPDATE lavoratore SET GG_congedo_violenza = 0 WHERE GG_congedo_violenza Is Null")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN GG_congedo_violenza_MESE SINGLE")
    rsEsegui.Open("UPDATE lavoratore SET GG_congedo_violenza_MESE = 0 WHERE GG_congedo_violenza_MESE Is Null")

    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN GG_congedo_violenza SINGLE")
    rsEsegui.Open("UPDATE fogli_presenza SET GG_congedo_violenza = 0 WHERE GG_congedo_violenza Is Null")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN GG_congedo_violenza_MESE SINGLE")
    rsEsegui.Open("UPDATE fogli_presenza SET GG_congedo_violenza_MESE = 0 WHERE GG_congedo_violenza_MESE Is Null")


    ' Integer flag columns with no default; existing rows keep Null.
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN includi_mese_x_tfr integer")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN includi_mese_in_calcolo_competenze integer")

    'CAUSALI CV-ON-INFORTUNIO
    TAB_lavoratore.Open("select * from causali_orarie where cod_causale = 'CV'")
    ' Inserts cause CV only when no row with that code exists: DISPLAY 18, counted in hours,
    ' multiplier 0. TAB_lavoratore looks up the code and TABSET_edit inserts, and both are closed
    ' afterwards for reuse.
    If TAB_lavoratore.EOF Then
        TABSET_edit.Open("causali_orarie")
        With TABSET_edit
            .AddNew()
            TABSET_edit!DISPLAY = 18
            TABSET_edit!cod_causale = "CV"
            TABSET_edit!calcoloagiorno = 0
            TABSET_edit!calcoloaore = 1
            TABSET_edit!descrizione = "congedo per vittime di violenza"
            TABSET_edit!moltiplicatore = 0
            TABSET_edit!indennita = False

            .Update()
        End With
        TABSET_edit.Close()
    Else
    End If
    TAB_lavoratore.Close()

    'ON
    TAB_lavoratore.Open("select * from causali_orarie where cod_causale like 'ON'")
    ' This check uses RecordCount = 0 rather than EOF. Cause ON gets DISPLAY 19, is counted in
    ' hours and has multiplier 1.
    If TAB_lavoratore.RecordCount = 0 Then
        TABSET_edit.Open("causali_orarie")
        With TABSET_edit
            .AddNew()
            TABSET_edit!DISPLAY = 19
            TABSET_edit!cod_causale = "ON"
            TABSET_edit!calcoloagiorno = 0
            TABSET_edit!calcoloaore = 1
            TABSET_edit!descrizione = "prest. in pres. Notturna (dalle 21 alle 8)"
            TABSET_edit!moltiplicatore = 1
            TABSET_edit!indennita = False
            .Update()
        End With
        TABSET_edit.Close()
    Else
    End If
    TAB_lavoratore.Close()

    'IR INFORTUNIO AL LAVORO RICOVERO OPPURE A DOMICILIO
    TAB_lavoratore.Open("select * from causali_orarie where cod_causale like 'IR'")
    ' Cause IR is counted in days (calcoloagiorno 1), with primi3gg 1, giornioltre3 0 and DISPLAY
    ' 20.
    If TAB_lavoratore.RecordCount = 0 Then

        TABSET_edit.Open("causali_orarie")
        With TABSET_edit
            .AddNew()
            TABSET_edit!DISPLAY = 20
            TABSET_edit!cod_causale = "IR"
            TABSET_edit!primi3gg = 1
            TABSET_edit!giornioltre3 = 0
            TABSET_edit!calcoloagiorno = 1
            TABSET_edit!calcoloaore = 0
            TABSET_edit!descrizione = "infortunio con ricovero o a domicilio"
            TABSET_edit!moltiplicatore = 1
            TABSET_edit!indennita = False
            .Update()
        End With
        TABSET_edit.Close()
    Else
    End If
    TAB_lavoratore.Close()

    ' Integer flag on the monthly sheets, left Null on existing rows.
    rsEsegui.Open("ALTER TABLE  fogli_presenza ADD COLUMN rispondi_a_domanda_se_spalmare_ferie integer")

    ' TABLE_MEMO links a text note to employer and worker codes, with an integer inprimopiano
    ' flag.
    rsEsegui.Open("CREATE TABLE TABLE_MEMO")
    rsEsegui.Open("ALTER TABLE TABLE_MEMO ADD COLUMN cod_datore integer")
    rsEsegui.Open("ALTER TABLE TABLE_MEMO ADD COLUMN cod_lavoratore integer")
    rsEsegui.Open("ALTER TABLE TABLE_MEMO ADD COLUMN inprimopiano integer")
    rsEsegui.Open("ALTER TABLE TABLE_MEMO ADD COLUMN TESTO MEMO")

    ' Columns for net-pay rounding and the 50% worker-contribution option, in both tables.
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN Arrotonda_netto_a SINGLE")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN contributi_lavoratore_al_50 integer")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN arrotonda_netto_contributi_lavoratore integer")

    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN Arrotonda_netto_a SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN contributi_lavoratore_al_50 integer")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN arrotonda_netto_contributi_lavoratore integer")

    ' Amount columns in both tables, for the monthly pay and for the thirteenth-month pay.
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN trattenuta_del_quinto SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN trattenuta_del_quinto SINGLE")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN valore_trattenuta_del_quinto SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN valore_trattenuta_del_quinto SINGLE")

    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN varie_esenti_su_tredicesima SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN varie_esenti_su_tredicesima SINGLE")
    rsEsegui.Open("ALTER TABLE lavoratore ADD COLUMN valore_trattenuta_del_quinto_su_tredicesima SINGLE")
    rsEsegui.Open("ALTER TABLE fogli_presenza ADD COLUMN valore_trattenuta_del_quinto_su_tredicesima SINGLE")

    ' Copies the worker's indennita_art34_3 into sheets that still hold 0. Example: worker 2 and
    ' sheet 0 give sheet 2; a sheet already at 1 stays 1.
    rsEsegui.Open("UPDATE lavoratore INNER JOIN fogli_presenza ON lavoratore.l_id = fogli_presenza.l_id SET fogli_presenza.indennita_art34_3 = [lavoratore].[indennita_art34_3] WHERE (((fogli_presenza.indennita_art34_3)=0) AND ((lavoratore.indennita_art34_3)>0))")


End Function

''' <summary>
''' Writes one coefficient per year–month pair through INSERISCI_rivalutazione. Years 1999–2025 get
''' months 2–12 and month 0, years 1984–1998 get month 0 only, and no year gets month 1. Each call
''' overwrites an existing pair, so a rerun restores these exact values and replaces any edited by
''' hand. The call results are discarded, and the function returns 0.
''' </summary>
Function aggiorna_rivalutazioni_ISTAT() As Integer

    aggiorna_rivalutazioni_ISTAT = 0

    Dim r As Object
    ' The parentheses only group the literal, which is passed as a Double.
    r = INSERISCI_rivalutazione(2025, 12, (2.311148))
    r = INSERISCI_rivalutazione(2025, 11, (2.061356))
    r = INSERISCI_rivalutazione(2025, 10, (1.998752))
    r = INSERISCI_rivalutazione(2025, 9, (2.060940))
    r = INSERISCI_rivalutazione(2025, 8, (1.998336))
    r = INSERISCI_rivalutazione(2025, 7, (1.873336))
    r = INSERISCI_rivalutazione(2025, 6, (1.436356))
    r = INSERISCI_rivalutazione(2025, 5, (1.248960))
    r = INSERISCI_rivalutazione(2025, 4, (1.186356))
    r = INSERISCI_rivalutazione(2025, 3, (1.123752))
    r = INSERISCI_rivalutazione(2025, 2, (0.811564))
    r = INSERISCI_rivalutazione(2025, 0, (0.561772))

    r = INSERISCI_rivalutazione(2024, 12, (2.320017))
    r = INSERISCI_rivalutazione(2024, 11, (2.131939))
    r = INSERISCI_rivalutazione(2024, 10, (2.006939))
    r = INSERISCI_rivalutazione(2024, 9, (1.818860))
    r = INSERISCI_rivalutazione(2024, 8, (1.756939))
    r = INSERISCI_rivalutazione(2024, 7, (1.568860))
    r = INSERISCI_rivalutazione(2024, 6, (1.128469))
    r = INSERISCI_rivalutazione(2024, 5, (1.003469))
    r = INSERISCI_rivalutazione(2024, 4, (0.752313))
    r = INSERISCI_rivalutazione(2024, 3, (0.690391))
    r = INSERISCI_rivalutazione(2024, 2, (0.502313))
    r = INSERISCI_rivalutazione(2024, 0, (0.377313))

    r = INSERISCI_rivalutazione(2023, 12, (1.944162))
    r = INSERISCI_rivalutazione(2023, 11, (1.692259))
    r = INSERISCI_rivalutazione(2023, 10, (1.884518))
    r = INSERISCI_rivalutazione(2023, 9, (1.822970))
    r = INSERISCI_rivalutazione(2023, 8, (1.571066))
    r = INSERISCI_rivalutazione(2023, 7, (1.192259))
    r = INSERISCI_rivalutazione(2023, 6, (1.003807))
    r = INSERISCI_rivalutazione(2023, 5, (0.878807))
    r = INSERISCI_rivalutazione(2023, 4, (0.626904))
    r = INSERISCI_rivalutazione(2023, 3, (0.375000))
    r = INSERISCI_rivalutazione(2023, 2, (0.440355))
    r = INSERISCI_rivalutazione(2023, 0, (0.188452))

    ' 9.974576 is the coefficient whose hundredth AGGIORNA_RIVALUTZIONE_GENNAIO_23 applies.
    r = INSERISCI_rivalutazione(2022, 12, (9.974576))
    r = INSERISCI_rivalutazione(2022, 11, (9.637712))
    r = INSERISCI_rivalutazione(2022, 10, (9.018362))
    r = INSERISCI_rivalutazione(2022, 9, (6.280367))
    r = INSERISCI_rivalutazione(2022, 8, (5.943503))
    r = INSERISCI_rivalutazione(2022, 7, (5.182910))
    r = INSERISCI_rivalutazione(2022, 6, (4.775424))
    r = INSERISCI_rivalutazione(2022, 5, (3.732345))
    r = INSERISCI_rivalutazione(2022, 4, (2.971751))
    r = INSERISCI_rivalutazione(2022, 3, (2.987994))
    r = INSERISCI_rivalutazione(2022, 2, (2.086158))
    r = INSERISCI_rivalutazione(2022, 0, (1.184322))

    r = INSERISCI_rivalutazione(2021, 12, (4.359238))
    r = INSERISCI_rivalutazione(2021, 11, (3.867669))
    r = INSERISCI_rivalutazione(2021, 10, (3.302786))
    r = INSERISCI_rivalutazione(2021, 9, (2.737903))
    r = INSERISCI_rivalutazione(2021, 8, (2.759531))
    r = INSERISCI_rivalutazione(2021, 7, (2.267962))
    r = INSERISCI_rivalutazione(2021, 6, (1.849707))
    r = INSERISCI_rivalutazione(2021, 5, (1.578079))
    r = INSERISCI_rivalutazione(2021, 4, (1.526393))
    r = INSERISCI_rivalutazione(2021, 3, (1.108138))
    r = INSERISCI_rivalutazione(2021, 2, (0.763196))
    r = INSERISCI_rivalutazione(2021, 0, (0.564883))

    r = INSERISCI_rivalutazione(2020, 12, (1.500000))
    r = INSERISCI_rivalutazione(2020, 11, (1.375000))
    r = INSERISCI_rivalutazione(2020, 10, (1.250000))
    r = INSERISCI_rivalutazione(2020, 9, (1.125000))
    r = INSERISCI_rivalutazione(2020, 8, (1))
    r = INSERISCI_rivalutazione(2020, 7, (0.875000))
    r = INSERISCI_rivalutazione(2020, 6, (0.750000))
    r = INSERISCI_rivalutazione(2020, 5, (0.625000))
    r = INSERISCI_rivalutazione(2020, 4, (0.500000))
    r = INSERISCI_rivalutazione(2020, 3, (0.448171))
    r = INSERISCI_rivalutazione(2020, 2, (0.250000))

    r = INSERISCI_rivalutazione(2020, 0, (0.271341))

    r = INSERISCI_rivalutazione(2019, 12, (1.793830))
    r = INSERISCI_rivalutazione(2019, 11, (1.521915))
    r = INSERISCI_rivalutazione(2019, 10, (1.470372))
    r = INSERISCI_rivalutazione(2019, 9, (1.418830))
    r = INSERISCI_rivalutazione(2019, 8, (1.808031))
    r = INSERISCI_rivalutazione(2019, 7, (1.315744))
    r = INSERISCI_rivalutazione(2019, 6, (1.190744))
    r = INSERISCI_rivalutazione(2019, 5, (1.065744))
    r = INSERISCI_rivalutazione(2019, 4, (0.867287))
    r = INSERISCI_rivalutazione(2019, 3, (0.668830))
    r = INSERISCI_rivalutazione(2019, 2, (0.396915))
    r = INSERISCI_rivalutazione(2019, 0, (0.198457))

    r = INSERISCI_rivalutazione(2018, 12, (2.241840))
    r = INSERISCI_rivalutazione(2018, 11, (2.191024))
    r = INSERISCI_rivalutazione(2018, 10, (2.214392))
    r = INSERISCI_rivalutazione(2018, 9, (2.089392))
    r = INSERISCI_rivalutazione(2018, 8, (2.335312))
    r = INSERISCI_rivalutazione(2018, 7, (1.913576))
    r = INSERISCI_rivalutazione(2018, 6, (1.566024))
    r = INSERISCI_rivalutazione(2018, 5, (1.292656))
    r = INSERISCI_rivalutazione(2018, 4, (0.945104))
    r = INSERISCI_rivalutazione(2018, 3, (0.820104))
    r = INSERISCI_rivalutazione(2018, 2, (0.546736))
    r = INSERISCI_rivalutazione(2018, 0, (0.421736))

    r = INSERISCI_rivalutazione(2017, 12, (2.098205))
    r = INSERISCI_rivalutazione(2017, 11, (1.748878))
    r = INSERISCI_rivalutazione(2017, 10, (1.698654))
    r = INSERISCI_rivalutazione(2017, 9, (1.723205))
    r = INSERISCI_rivalutazione(2017, 8, (1.822500))
    r = INSERISCI_rivalutazione(2017, 7, (1.398430))
    r = INSERISCI_rivalutazione(2017, 6, (1.273400))
    r = INSERISCI_rivalutazione(2017, 5, (1.223205))
    r = INSERISCI_rivalutazione(2017, 4, (1.247757))
    r = INSERISCI_rivalutazione(2017, 3, (0.898430))
    r = INSERISCI_rivalutazione(2017, 2, (0.773400))

    r = INSERISCI_rivalutazione(2017, 0, (0.349327))

    r = INSERISCI_rivalutazione(2016, 12, (1.795304))
    r = INSERISCI_rivalutazione(2016, 11, (1.445093))
    r = INSERISCI_rivalutazione(2016, 10, (1.320093))
    r = INSERISCI_rivalutazione(2016, 9, (1.195093))
    r = INSERISCI_rivalutazione(2016, 8, (1.220234))
    r = INSERISCI_rivalutazione(2016, 7, (0.945093))
    r = INSERISCI_rivalutazione(2016, 6, (0.750000))
    r = INSERISCI_rivalutazione(2016, 5, (0.625000))
    r = INSERISCI_rivalutazione(2016, 4, (0.500000))
    r = INSERISCI_rivalutazione(2016, 3, (0.375000))
    r = INSERISCI_rivalutazione(2016, 2, (0.250000))
    r = INSERISCI_rivalutazione(2016, 0, (0.125000))

    r = INSERISCI_rivalutazione(2015, 12, (1.500000))
    r = INSERISCI_rivalutazione(2015, 11, (1.375000))
    r = INSERISCI_rivalutazione(2015, 10, (1.390187))
    r = INSERISCI_rivalutazione(2015, 9, (1.125000))
    r = INSERISCI_rivalutazione(2015, 8, (1.280374))
    r = INSERISCI_rivalutazione(2015, 7, (1.015187))
    r = INSERISCI_rivalutazione(2015, 6, (0.960280))
    r = INSERISCI_rivalutazione(2015, 5, (0.765187))
    r = INSERISCI_rivalutazione(2015, 4, (0.570093))
    r = INSERISCI_rivalutazione(2015, 3, (0.375000))
    r = INSERISCI_rivalutazione(2015, 2, (0.250000))
    r = INSERISCI_rivalutazione(2015, 0, (0.125000))

    r = INSERISCI_rivalutazione(2014, 12, (1.500000))
    r = INSERISCI_rivalutazione(2014, 11, (1.375000))
    r = INSERISCI_rivalutazione(2014, 10, (1.320028))
    r = INSERISCI_rivalutazione(2014, 9, (1.125000))
    r = INSERISCI_rivalutazione(2014, 8, (1.280112))
    r = INSERISCI_rivalutazione(2014, 7, (1.015056))
    r = INSERISCI_rivalutazione(2014, 6, (0.960084))
    r = INSERISCI_rivalutazione(2014, 5, (0.765056))
    r = INSERISCI_rivalutazione(2014, 4, (0.710084))
    r = INSERISCI_rivalutazione(2014, 3, (0.445028))
    r = INSERISCI_rivalutazione(2014, 2, (0.320028))
    r = INSERISCI_rivalutazione(2014, 0, (0.265056))

    r = INSERISCI_rivalutazione(2013, 12, (1.922535))
    r = INSERISCI_rivalutazione(2013, 11, (1.576268))
    r = INSERISCI_rivalutazione(2013, 10, (1.672535))
    r = INSERISCI_rivalutazione(2013, 9, (1.617958))
    r = INSERISCI_rivalutazione(2013, 8, (1.774648))
    r = INSERISCI_rivalutazione(2013, 7, (1.367958))
    r = INSERISCI_rivalutazione(2013, 6, (1.172535))
    r = INSERISCI_rivalutazione(2013, 5, (0.906690))
    r = INSERISCI_rivalutazione(2013, 4, (0.781690))
    r = INSERISCI_rivalutazione(2013, 3, (0.656690))
    r = INSERISCI_rivalutazione(2013, 2, (0.390845))
    r = INSERISCI_rivalutazione(2013, 0, (0.265845))

    r = INSERISCI_rivalutazione(2012, 12, (3.302885))
    r = INSERISCI_rivalutazione(2012, 11, (2.961538))
    r = INSERISCI_rivalutazione(2012, 10, (2.980769))
    r = INSERISCI_rivalutazione(2012, 9, (2.855769))
    r = INSERISCI_rivalutazione(2012, 8, (2.730769))
    r = INSERISCI_rivalutazione(2012, 7, (2.245192))
    r = INSERISCI_rivalutazione(2012, 6, (2.048077))
    r = INSERISCI_rivalutazione(2012, 5, (1.778846))
    r = INSERISCI_rivalutazione(2012, 4, (1.725962))
    r = INSERISCI_rivalutazione(2012, 3, (1.240385))
    r = INSERISCI_rivalutazione(2012, 2, (0.826923))
    r = INSERISCI_rivalutazione(2012, 0, (0.413462))

    r = INSERISCI_rivalutazione(2011, 12, (3.880058))
    r = INSERISCI_rivalutazione(2011, 11, (2.354566))
    r = INSERISCI_rivalutazione(2011, 10, (3.332442))
    r = INSERISCI_rivalutazione(2011, 9, (2.909827))
    r = INSERISCI_rivalutazione(2011, 8, (2.784827))
    r = INSERISCI_rivalutazione(2011, 7, (2.436615))
    r = INSERISCI_rivalutazione(2011, 6, (2.088403))
    r = INSERISCI_rivalutazione(2011, 5, (1.888999))
    r = INSERISCI_rivalutazione(2011, 4, (1.689595))
    r = INSERISCI_rivalutazione(2011, 3, (1.192576))
    r = INSERISCI_rivalutazione(2011, 2, (0.769960))
    r = INSERISCI_rivalutazione(2011, 0, (0.421749))

    r = INSERISCI_rivalutazione(2010, 12, (2.935935))
    r = INSERISCI_rivalutazione(2010, 11, (2.534794))
    r = INSERISCI_rivalutazione(2010, 10, (2.063881))
    r = INSERISCI_rivalutazione(2010, 9, (2.159794))
    r = INSERISCI_rivalutazione(2010, 8, (1.869109))
    r = INSERISCI_rivalutazione(2010, 7, (1.467968))
    r = INSERISCI_rivalutazione(2010, 6, (1.342968))
    r = INSERISCI_rivalutazione(2010, 5, (1.162739))
    r = INSERISCI_rivalutazione(2010, 4, (0.761598))
    r = INSERISCI_rivalutazione(2010, 3, (0.470913))
    r = INSERISCI_rivalutazione(2010, 2, (0.235457))
    r = INSERISCI_rivalutazione(2010, 0, (2.935935))

    r = INSERISCI_rivalutazione(2009, 12, (1.988383))
    r = INSERISCI_rivalutazione(2009, 11, (1.807621))
    r = INSERISCI_rivalutazione(2009, 10, (1.626859))
    r = INSERISCI_rivalutazione(2009, 9, (1.724907))
    r = INSERISCI_rivalutazione(2009, 8, (1.321097))
    r = INSERISCI_rivalutazione(2009, 7, (1.196097))
    r = INSERISCI_rivalutazione(2009, 6, (0.959572))
    r = INSERISCI_rivalutazione(2009, 5, (0.667286))
    r = INSERISCI_rivalutazione(2009, 4, (0.375000))
    r = INSERISCI_rivalutazione(2009, 3, (0.250000))
    r = INSERISCI_rivalutazione(2009, 2, (0.125000))
    r = INSERISCI_rivalutazione(2009, 0, (2.224907))

    r = INSERISCI_rivalutazione(2008, 12, (3.025228))
    r = INSERISCI_rivalutazione(2008, 11, (3.184750))
    r = INSERISCI_rivalutazione(2008, 10, (3.059750))
    r = INSERISCI_rivalutazione(2008, 9, (3.105463))
    r = INSERISCI_rivalutazione(2008, 8, (2.923558))
    r = INSERISCI_rivalutazione(2008, 7, (2.457132))
    r = INSERISCI_rivalutazione(2008, 6, (1.990706))
    r = INSERISCI_rivalutazione(2008, 5, (1.467375))
    r = INSERISCI_rivalutazione(2008, 4, (1.171662))
    r = INSERISCI_rivalutazione(2008, 3, (0.648331))
    r = INSERISCI_rivalutazione(2008, 2, (0.352618))
    r = INSERISCI_rivalutazione(2008, 0, (3.036419))

    r = INSERISCI_rivalutazione(2007, 12, (3.068925))
    r = INSERISCI_rivalutazione(2007, 11, (2.651869))
    r = INSERISCI_rivalutazione(2007, 10, (2.293224))
    r = INSERISCI_rivalutazione(2007, 9, (2.168224))
    r = INSERISCI_rivalutazione(2007, 8, (1.926402))
    r = INSERISCI_rivalutazione(2007, 7, (1.626168))
    r = INSERISCI_rivalutazione(2007, 6, (1.325935))
    r = INSERISCI_rivalutazione(2007, 5, (0.967290))
    r = INSERISCI_rivalutazione(2007, 4, (0.725467))
    r = INSERISCI_rivalutazione(2007, 3, (0.483645))
    r = INSERISCI_rivalutazione(2007, 2, (0.183411))
    r = INSERISCI_rivalutazione(2007, 0, (3.485981))

    r = INSERISCI_rivalutazione(2006, 12, (2.562648))
    r = INSERISCI_rivalutazione(2006, 11, (2.378266))
    r = INSERISCI_rivalutazione(2006, 10, (2.372031))
    r = INSERISCI_rivalutazione(2006, 9, (2.247031))
    r = INSERISCI_rivalutazione(2006, 8, (2.003266))
    r = INSERISCI_rivalutazione(2006, 7, (1.700119))
    r = INSERISCI_rivalutazione(2006, 6, (1.515736))
    r = INSERISCI_rivalutazione(2006, 5, (1.153207))
    r = INSERISCI_rivalutazione(2006, 4, (0.850059))
    r = INSERISCI_rivalutazione(2006, 3, (0.606295))
    r = INSERISCI_rivalutazione(2006, 2, (0.303147))
    r = INSERISCI_rivalutazione(2006, 0, (2.747031))

    r = INSERISCI_rivalutazione(2005, 12, (2.706719))
    r = INSERISCI_rivalutazione(2005, 11, (2.581719))
    r = INSERISCI_rivalutazione(2005, 10, (2.335654))
    r = INSERISCI_rivalutazione(2005, 9, (2.150121))
    r = INSERISCI_rivalutazione(2005, 8, (1.904056))
    r = INSERISCI_rivalutazione(2005, 7, (1.597458))
    r = INSERISCI_rivalutazione(2005, 6, (1.351392))
    r = INSERISCI_rivalutazione(2005, 5, (1.105327))
    r = INSERISCI_rivalutazione(2005, 4, (0.738196))
    r = INSERISCI_rivalutazione(2005, 3, (0.492131))
    r = INSERISCI_rivalutazione(2005, 2, (0.125000))
    r = INSERISCI_rivalutazione(2005, 0, (2.952785))

    r = INSERISCI_rivalutazione(2004, 12, (2.668103))
    r = INSERISCI_rivalutazione(2004, 11, (2.358374))
    r = INSERISCI_rivalutazione(2004, 10, (2.233374))
    r = INSERISCI_rivalutazione(2004, 9, (2.108374))
    r = INSERISCI_rivalutazione(2004, 8, (1.860222))
    r = INSERISCI_rivalutazione(2004, 7, (1.673645))
    r = INSERISCI_rivalutazione(2004, 6, (1.363916))
    r = INSERISCI_rivalutazione(2004, 5, (1.115764))
    r = INSERISCI_rivalutazione(2004, 4, (0.806034))
    r = INSERISCI_rivalutazione(2004, 3, (0.619458))
    r = INSERISCI_rivalutazione(2004, 2, (0.248153))
    r = INSERISCI_rivalutazione(2004, 0, (2.793103))

    r = INSERISCI_rivalutazione(2003, 12, (3.075252))
    r = INSERISCI_rivalutazione(2003, 11, (2.761335))
    r = INSERISCI_rivalutazione(2003, 10, (2.573363))
    r = INSERISCI_rivalutazione(2003, 9, (2.259446))
    r = INSERISCI_rivalutazione(2003, 8, (2.008501))
    r = INSERISCI_rivalutazione(2003, 7, (1.694584))
    r = INSERISCI_rivalutazione(2003, 6, (1.506612))
    r = INSERISCI_rivalutazione(2003, 5, (1.318640))
    r = INSERISCI_rivalutazione(2003, 4, (1.067695))
    r = INSERISCI_rivalutazione(2003, 3, (0.690806))
    r = INSERISCI_rivalutazione(2003, 2, (0.439861))
    r = INSERISCI_rivalutazione(2003, 0, (3.200252))

    r = INSERISCI_rivalutazione(2002, 12, (3.314655))
    r = INSERISCI_rivalutazione(2002, 11, (2.995690))
    r = INSERISCI_rivalutazione(2002, 10, (2.676724))
    r = INSERISCI_rivalutazione(2002, 9, (2.422414))
    r = INSERISCI_rivalutazione(2002, 8, (2.168103))
    r = INSERISCI_rivalutazione(2002, 7, (1.978448))
    r = INSERISCI_rivalutazione(2002, 6, (1.724138))
    r = INSERISCI_rivalutazione(2002, 5, (1.469828))
    r = INSERISCI_rivalutazione(2002, 4, (1.150862))
    r = INSERISCI_rivalutazione(2002, 3, (0.831897))
    r = INSERISCI_rivalutazione(2002, 2, (0.448276))
    r = INSERISCI_rivalutazione(2002, 0, (3.504310))

    r = INSERISCI_rivalutazione(2001, 12, (3.028439))
    r = INSERISCI_rivalutazione(2001, 11, (2.771164))
    r = INSERISCI_rivalutazione(2001, 10, (2.447751))
    r = INSERISCI_rivalutazione(2001, 9, (2.256614))
    r = INSERISCI_rivalutazione(2001, 8, (2.131614))
    r = INSERISCI_rivalutazione(2001, 7, (2.006614))
    r = INSERISCI_rivalutazione(2001, 6, (1.749339))
    r = INSERISCI_rivalutazione(2001, 5, (1.425926))
    r = INSERISCI_rivalutazione(2001, 4, (1.036376))
    r = INSERISCI_rivalutazione(2001, 3, (0.845238))
    r = INSERISCI_rivalutazione(2001, 2, (0.455688))
    r = INSERISCI_rivalutazione(2001, 0, (3.219577))

    r = INSERISCI_rivalutazione(2000, 12, (3.345109))
    r = INSERISCI_rivalutazione(2000, 11, (2.880435))
    r = INSERISCI_rivalutazione(2000, 10, (2.551630))
    r = INSERISCI_rivalutazione(2000, 9, (2.290761))
    r = INSERISCI_rivalutazione(2000, 8, (2.165761))
    r = INSERISCI_rivalutazione(2000, 7, (1.904891))
    r = INSERISCI_rivalutazione(2000, 6, (1.508152))
    r = INSERISCI_rivalutazione(2000, 5, (1.179348))
    r = INSERISCI_rivalutazione(2000, 4, (0.986413))
    r = INSERISCI_rivalutazione(2000, 3, (0.657609))
    r = INSERISCI_rivalutazione(2000, 2, (0.192935))
    r = INSERISCI_rivalutazione(2000, 0, (3.538043))

    r = INSERISCI_rivalutazione(1999, 12, (2.901364))
    r = INSERISCI_rivalutazione(1999, 11, (2.498844))
    r = INSERISCI_rivalutazione(1999, 10, (2.235083))
    r = INSERISCI_rivalutazione(1999, 9, (1.901943))
    r = INSERISCI_rivalutazione(1999, 8, (1.776943))
    r = INSERISCI_rivalutazione(1999, 7, (1.513200))
    r = INSERISCI_rivalutazione(1999, 6, (1.388182))
    r = INSERISCI_rivalutazione(1999, 5, (1.124422))
    r = INSERISCI_rivalutazione(1999, 4, (0.721901))
    r = INSERISCI_rivalutazione(1999, 3, (0.458141))
    r = INSERISCI_rivalutazione(1999, 2, (0.194380))
    r = INSERISCI_rivalutazione(1999, 0, (3.095745))

    ' From here back, each year has a single month 0 entry.
    r = INSERISCI_rivalutazione(1998, 0, (2.626761))

    r = INSERISCI_rivalutazione(1997, 0, (2.643947))

    r = INSERISCI_rivalutazione(1996, 0, (3.422172))

    r = INSERISCI_rivalutazione(1995, 0, (5.851768))

    r = INSERISCI_rivalutazione(1994, 0, (4.542453))

    r = INSERISCI_rivalutazione(1993, 0, (4.491336))

    r = INSERISCI_rivalutazione(1992, 0, (5.068057))

    r = INSERISCI_rivalutazione(1991, 0, (6.032967))

    r = INSERISCI_rivalutazione(1990, 0, (6.280235))

    r = INSERISCI_rivalutazione(1989, 0, (6.387218))

    r = INSERISCI_rivalutazione(1988, 0, (5.596916))

    r = INSERISCI_rivalutazione(1987, 0, (5.319444))

    r = INSERISCI_rivalutazione(1986, 0, (4.760869))

    r = INSERISCI_rivalutazione(1985, 0, (7.935643))

    r = INSERISCI_rivalutazione(1984, 0, (8.097846))

End Function

''' <summary>
''' Upsert keyed on month and year, which CLng turns into numbers in the SQL. Example: (2022, 12,
''' 9.974576) selects MESE_RIVALUTAZIONE=12 AND ANNO_RIVALUTAZIONE=2022. A new row is added when
''' none matches; otherwise the current row is edited. All three fields are written in both cases.
''' TABSET_edit must be closed on entry and is closed on exit. It returns 0.
''' </summary>
Function INSERISCI_rivalutazione(ANNO, mese, VALORE) As Integer

    INSERISCI_rivalutazione = 0
    Dim querys = "SELECT * FROM TABELLA_RIVALUTAZIONI_ISTAT WHERE MESE_RIVALUTAZIONE=" & CLng(mese) & " AND ANNO_RIVALUTAZIONE=" & CLng(ANNO)
    TABSET_edit.Open(querys)
    With TABSET_edit
        ' The Else is empty on purpose: with a match, the current row is the one edited.
        If .EOF Then
            .AddNew()
        Else
        End If
        !MESE_RIVALUTAZIONE = mese
        !ANNO_RIVALUTAZIONE = ANNO
        !RIVALUTAZIONE_ISTAT = VALORE
        ' Saves the new row or the edit.
        .Update()
    End With
    TABSET_edit.Close()

End Function

''' <summary>
''' Appends a row to cod_livelli with no duplicate check, so the same values passed twice give two
''' rows. The parameters are typed, so a Nothing from aggiorna_tabelle arrives as that type's
''' default, such as 0 for a Single. The return value is 0.
''' </summary>
Function aggiungi_record_in_cod_livelli(cod_contratto As String, cod_livello As Integer, livello As String, retribuzione_mensile As Single, retribuzione_oraria As Single, start_date As Date, end_date As Date, indennità_colazione As Single, indennità_pranzo As Single, indennità_cena As Single, indennità_alloggio As Single, indennità_art34_c3 As Single, indennità_art34_c4 As Single, indennità_art34_c7 As Single)
    aggiungi_record_in_cod_livelli = 0
    ' Opens the whole table by name only to append.
    TABSET_edit.Open("COD_livelli")
    With TABSET_edit
        .AddNew()
        TABSET_edit!cod_contratto = cod_contratto
        TABSET_edit!cod_livello = cod_livello
        TABSET_edit!livello = livello
        TABSET_edit!retribuzione_mensile = retribuzione_mensile
        TABSET_edit!retribuzione_oraria = retribuzione_oraria
        TABSET_edit!start_date = start_date
        TABSET_edit!end_date = end_date
        TABSET_edit!indennità_colazione = indennità_colazione
        TABSET_edit!indennità_pranzo = indennità_pranzo
        TABSET_edit!indennità_cena = indennità_cena
        TABSET_edit!indennità_alloggio = indennità_alloggio
        TABSET_edit!indennità_art34_c3 = indennità_art34_c3
        TABSET_edit!indennità_art34_c4 = indennità_art34_c4
        TABSET_edit!indennità_art34_c7 = indennità_art34_c7
        .Update()
    End With
    TABSET_edit.Close()

End Function

''' <summary>
''' Renames contracts '6', '1', '4' and '5' and sets weekly hours for '6' and '1'. It then appends
''' contract '6' and its levels 51 and 52. Under On Error Resume Next, a code with no row makes the
''' field writes and Update fail at EOF, and they are skipped silently. aggiorna_tabelle calls this
''' only when '6' is absent, so the first block changes nothing and the later AddNew creates the
''' contract.
''' </summary>
Function aggiungi_livelli_e_contratti()

    On Error Resume Next
    Dim rsLavoratore As New ADODB.Recordset
    rsLavoratore.CursorType = ADODB.CursorTypeEnum.adOpenDynamic
    rsLavoratore.LockType = ADODB.LockTypeEnum.adLockOptimistic
    rsLavoratore.ActiveConnection = conn_

    Dim strSQL = "SELECT * FROM COD_contratti where cod_contratto = '6'"
    TABSET_edit.Open(strSQL)

    With TABSET_edit
        !contratto = "Ass. non autosuff. cop. rip. dei lav. titolari"
        !ore_max_sett = 40
        .Update()
    End With
    TABSET_edit.Close()

    ' Contract '1' gets a 54-hour weekly maximum.
    strSQL = "SELECT * FROM COD_contratti where cod_contratto = '1'"
    TABSET_edit.Open(strSQL)
    With TABSET_edit
        !contratto = "Lavoratori conviventi"
        !ore_max_sett = 54
        .Update()
    End With
    TABSET_edit.Close()

    ' Contracts '4' and '5' only get their descriptions; creacampi already set their 40 hours.
    strSQL = "SELECT * FROM COD_contratti where cod_contratto = '4'"
    TABSET_edit.Open(strSQL)

    With TABSET_edit
        !contratto = "assistenza notturna (dalle 20.00 alle 8.00)"
        .Update()
    End With
    TABSET_edit.Close()

    strSQL = "SELECT * FROM COD_contratti where cod_contratto = '5'"
    TABSET_edit.Open(strSQL)

    With TABSET_edit
        !contratto = "presenza notturna (dalle 21.00 alle 8.00)"
        .Update()
    End With
    TABSET_edit.Close()

    ' No existence check here; the caller's check on contract '6' prevents a second copy.
    strSQL = "SELECT * FROM COD_contratti"
    rsLavoratore.Open(strSQL)
    With rsLavoratore
        .AddNew()
        rsLavoratore!cod_contratto = "6"
        rsLavoratore!contratto = "Ass. non autosuff. cop. rip. dei lav. titolari"
        rsLavoratore!ore_max_sett = 40
        .Update()
    End With
    rsLavoratore.Close()

    ' Levels 51 and 52 for contract '6' have zero monthly and hourly pay, with dates and
    ' allowances left unset. They are written after creacampi rebuilt cod_livelli, next to the
    ' restored levels.
    strSQL = "SELECT * FROM COD_livelli"
    rsLavoratore.Open(strSQL)
    With rsLavoratore
        .AddNew()
        rsLavoratore!cod_livello = "51"
        rsLavoratore!cod_contratto = "6"
        rsLavoratore!livello = "C super"
        rsLavoratore!retribuzione_mensile = 0
        rsLavoratore!retribuzione_oraria = 0
        .Update()

        .AddNew()
        rsLavoratore!cod_livello = "52"
        rsLavoratore!cod_contratto = "6"
        rsLavoratore!livello = "D super"
        rsLavoratore!retribuzione_mensile = 0
        rsLavoratore!retribuzione_oraria = 0
        .Update()
    End With
    rsLavoratore.Close()

End Function

''' <summary>
''' Brings the tables of the open database up to those of the program: the columns, tables and
''' corrections of creacampi, with the contract levels it empties put back; contract '6' and its
''' levels when missing; the ISTAT revaluation coefficients; the monthly pay of the workers paid
''' by components; the January 2023 correction, once. Running it again changes nothing.
''' </summary>
Sub aggiorna_tabelle()
    ' Copies the fourteen fields of each cod_livelli row before creacampi empties and drops the
    ' table. An empty table gives an empty list and nothing to restore.
    Dim livelli As New List(Of Object())
    TABSET_edit.Open("SELECT * FROM cod_livelli")
    Do While Not TABSET_edit.EOF
        livelli.Add({TABSET_edit!cod_contratto, TABSET_edit!cod_livello, TABSET_edit!livello, TABSET_edit!retribuzione_mensile, TABSET_edit!retribuzione_oraria, TABSET_edit!start_date, TABSET_edit!end_date,
                     TABSET_edit!indennità_colazione, TABSET_edit!indennità_pranzo, TABSET_edit!indennità_cena, TABSET_edit!indennità_alloggio, TABSET_edit!indennità_art34_c3, TABSET_edit!indennità_art34_c4, TABSET_edit!indennità_art34_c7})
        TABSET_edit.MoveNext()
    Loop
    TABSET_edit.Close()
    ' Must come after the copy and before the restore, because it deletes and then rebuilds
    ' cod_livelli.
    creacampi()
    ' Elements for which IsDBNull holds become Nothing so they can go into the typed parameters.
    ' Indexes 0–13 follow the read order above and the parameter order.
    For Each l In livelli.Select(Function(riga) riga.Select(Function(valore) If(IsDBNull(valore), Nothing, valore)).ToArray())
        aggiungi_record_in_cod_livelli(l(0), l(1), l(2), l(3), l(4), l(5), l(6), l(7), l(8), l(9), l(10), l(11), l(12), l(13))
    Next
    ' EOF is saved in a Boolean so TABSET_edit can close before aggiungi_livelli_e_contratti
    ' reopens it.
    TABSET_edit.Open("SELECT * FROM cod_contratti WHERE cod_contratto = '6'")
    Dim manca_contratto_6 As Boolean = TABSET_edit.EOF
    TABSET_edit.Close()
    If manca_contratto_6 Then aggiungi_livelli_e_contratti()
    ' Runs after creacampi, so the year–month primary key already limits each pair to one row.
    aggiorna_rivalutazioni_ISTAT()
    ' Needs the columns that creacampi adds and zeroes.
    reset_valori_retributivi()
    ' Runs last; its CONFIG_INI guard decides whether anything is applied.
    AGGIORNA_RIVALUTZIONE_GENNAIO_23()
End Sub

End Module
