Imports System.Runtime.InteropServices

''' <summary>
''' Each test starts from NuovoDatabase, adds rows with Aggiungi (table, the field whose new value
''' comes back or "" when none is needed, then name/value pairs) and reads them back through the
''' program's shared recordsets, which every test closes again before it ends.
''' </summary>
Public Class DataLayerTests

    <Fact>
    Public Sub NewRowsComeBackTypedWithTheirId()
        NuovoDatabase()
        Dim dl_id = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Rossi", "città", "Roma", "natoil", CDate("05/03/1960"), "persona_fisica", False)
        TAB_DATORE.Open("SELECT * FROM Datoredilavoro where dl_id= " & dl_id)
        Assert.Equal("Roma", TAB_DATORE.Fields("città").Value)
        Assert.Equal(New Date(1960, 3, 5), TAB_DATORE.Fields("natoil").Value)
        Assert.Equal(False, TAB_DATORE!persona_fisica)
        ' A field that Aggiungi is not given stays Null rather than empty.
        Assert.True(IsDBNull(TAB_DATORE.Fields("natoa").Value))
        TAB_DATORE.Close()
    End Sub

    <Fact>
    Public Sub TreeQueryLeavesOutAWorkerCalculatedToHisDismissalMonth()
        NuovoDatabase()
        Dim dl_id = Aggiungi("Datoredilavoro", "dl_id", "cognome", "Rossi", "nome", "Anna")
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Aperto")
        ' Chiuso was dismissed in May and calculated to May, so both dates give "05/2023" as their
        ' last seven characters in day-first text, and the query excludes him.
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Chiuso", "licenziato_il", CDate("20/05/2023"), "ultimo_mese_calcolato", CDate("01/05/2023"))
        ' Dachiudere is dismissed in May but calculated only to April: "05/2023" differs from
        ' "04/2023", so he stays in the list.
        Aggiungi("lavoratore", "", "dl_id", dl_id, "COGNOME", "Dachiudere", "licenziato_il", CDate("20/05/2023"), "ultimo_mese_calcolato", CDate("01/04/2023"))
        ' The "solo aperti" query of carica_albero_obridex, as it is written there.
        TAB_lavoratore.Open("SELECT * FROM(lavoratore) WHERE (((lavoratore.dl_id)=" & dl_id & ") AND ((lavoratore.licenziato_il) Is Null)) OR (((lavoratore.dl_id)=" & dl_id & ") AND (Not (lavoratore.ultimo_mese_calcolato) Is Null) AND ((Right([licenziato_il],7))<>Right([ultimo_mese_calcolato],7))) OR (((lavoratore.dl_id)=" & dl_id & ") AND ((lavoratore.ultimo_mese_calcolato) Is Null)) ORDER BY lavoratore.cognome;")
        Dim nomi As New List(Of String)
        Do While Not TAB_lavoratore.EOF
            nomi.Add(TAB_lavoratore.Fields("cognome").Value)
            TAB_lavoratore.MoveNext()
        Loop
        TAB_lavoratore.Close()
        ' Aperto has no dismissal date and passes the first branch; Dachiudere passes the second;
        ' ORDER BY cognome fixes their order.
        Assert.Equal({"Aperto", "Dachiudere"}, nomi)
    End Sub

    <Fact>
    Public Sub JetDateLiteralsAndCommandParametersFilterRows()
        NuovoDatabase()
        ' Month first when that is a date (#6/01/2020# is 1 June), as CARICA_LIVELLI builds it.
        Aggiungi("fogli_presenza", "", "l_id", 1, "mese", New Date(2023, 1, 1))
        Aggiungi("fogli_presenza", "", "l_id", 1, "mese", New Date(2023, 6, 1))
        ' The January row equals the literal rather than exceeding it, so only the June row
        ' passes.
        TABSET_edit.Open("SELECT * FROM fogli_presenza where mese > #01/01/2023#")
        Assert.Equal(1, TABSET_edit.RecordCount)
        Assert.Equal(New Date(2023, 6, 1), TABSET_edit.Fields("mese").Value)
        TABSET_edit.Close()
        ' search.vb: a LIKE ? parameter with % wildcards.
        Aggiungi("Datoredilavoro", "", "cognome", "Bianchi")
        Aggiungi("Datoredilavoro", "", "cognome", "Rossi")
        Dim comando As New ADODB.Command
        ' The command runs on the connection TAB_DATORE already uses, so it sees the rows added
        ' above.
        comando.let_ActiveConnection(TAB_DATORE.ActiveConnection)
        comando.CommandText = "SELECT * FROM datoredilavoro  WHERE ( COGNOME LIKE ?)"
        ' With % on both sides, "%oss%" matches Rossi but not Bianchi, so one row comes back and
        ' MoveNext reaches EOF.
        comando.Parameters.Append(comando.CreateParameter("testo", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 4, "%oss%"))
        TAB_DATORE.Open(comando)
        Assert.Equal("Rossi", TAB_DATORE.Fields("cognome").Value)
        TAB_DATORE.MoveNext()
        Assert.True(TAB_DATORE.EOF())
        TAB_DATORE.Close()
    End Sub

    <Fact>
    Public Sub ErrorsAreRaisedWhereJetRaisesThem()
        NuovoDatabase()
        ' Action statements leave the recordset closed, so it can be opened again at once.
        rsEsegui.Open("UPDATE CONFIG_INI SET archive_dir = 'C:\ARCHIVIO\'")
        rsEsegui.Open("ALTER TABLE CONFIG_INI ADD COLUMN CORREZIONI TEXT(100)")
        ' The run-once guard of AGGIORNA_RIVALUTZIONE_GENNAIO_23: the column exists now.
        Assert.ThrowsAny(Of Exception)(Sub() rsEsegui.Open("ALTER TABLE CONFIG_INI ADD COLUMN CORREZIONI TEXT(100)"))
        TABSET_edit.Open("SELECT * FROM cod_contratti where cod_contratto='9'")
        ' Assigning to a field of this result is expected to raise a COMException rather than pass
        ' silently.
        Dim errore = Assert.Throws(Of COMException)(Sub() TABSET_edit!contratto = "x")
        ' Only the low word of ErrorCode is compared, because the high word carries the HRESULT's
        ' severity and facility bits.
        Assert.Equal(3021, errore.ErrorCode And &HFFFF)
        TABSET_edit.Close()
        Dim sola_lettura As New ADODB.Recordset
        sola_lettura.ActiveConnection = conn_
        sola_lettura.Open("CONFIG_INI")
        Assert.Equal("C:\ARCHIVIO\", sola_lettura!archive_dir)
        Assert.Throws(Of COMException)(Sub() sola_lettura!archive_dir = "x")
    End Sub
End Class
