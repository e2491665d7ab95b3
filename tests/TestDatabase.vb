''' <summary>
''' A fresh copy of the database template for each test, opened through the program's own connetti.
''' </summary>
Module TestDatabase
    Function NuovoDatabase() As String
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "obridex-test-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Dim percorso As String = IO.Path.Combine(cartella, "obridex.mdb")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "modelli", "obridex.mdb"), percorso)
        DATABASE_NAME = percorso
        connetti(percorso)
        Return percorso
    End Function

    ''' <summary>Adds a row to a table through TABSET_edit and returns the new row's id column.</summary>
    Function Aggiungi(ByVal tabella As String, ByVal id As String, ParamArray campi() As Object) As Object
        TABSET_edit.Open(tabella)
        TABSET_edit.AddNew()
        For i As Integer = 0 To campi.Length - 1 Step 2
            TABSET_edit.Fields(campi(i)).Value = campi(i + 1)
        Next
        TABSET_edit.Update()
        Aggiungi = If(id = "", Nothing, TABSET_edit.Fields(id).Value)
        TABSET_edit.Close()
    End Function
End Module
