' Part of the ADODB stand-in: rewrites the Jet SQL the program sends into SQLite's dialect, binds
' values the way Jet stores them, and gives SQLite the VBA functions the SQL calls (Right, Month,
' Year). Dates are stored as 'yyyy-MM-dd HH:mm:ss' text in DATETIME columns.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Friend Module JetSql
        Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private registered As Boolean

        ''' <summary>The Data Source of a Jet connection string, as a path of this machine.</summary>
        Public Function DataSource(ByVal connectionString As String) As String
            Dim m = Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
            Dim path As String = m.Groups(1).Value.Trim().Trim("'"c, """"c)
            If IO.Path.DirectorySeparatorChar = "/"c Then path = path.Replace("\", "/")
            Return path
        End Function

        Public Function Translate(ByVal sql As String) As String
            sql = sql.Trim().TrimEnd(";"c).Trim()
            ' Rewrites apply outside quoted literals only.
            Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim s As String = parts(i)
                s = Regex.Replace(s, "#(\d{1,2})/(\d{1,2})/(\d{4})#", AddressOf DateLiteral)
                s = Regex.Replace(s, "\bDELETE\s*\*\s*FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\b(Right|Month|Year)\s*\(", "jet_$1(", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\b(\d+)(AND|OR)\b", "$1 $2", RegexOptions.IgnoreCase)
                parts(i) = s
            Next
            sql = String.Concat(parts)
            Dim o = RegexOptions.IgnoreCase Or RegexOptions.Singleline
            If Not Regex.IsMatch(sql, "^(SELECT|UPDATE|DELETE|INSERT|ALTER|CREATE|DROP)\b", o) Then
                ' A bare table name or "table where ...": ADO asks for every row of it.
                Return "SELECT * FROM " & sql
            End If
            ' Jet's ALTER COLUMN only changes type and default, which SQLite columns do not fix: it
            ' becomes a statement that succeeds when the column exists.
            sql = Regex.Replace(sql, "^ALTER\s+TABLE\s+(\w+)\s+ALTER\s+COLUMN\s+(\w+).*$", "UPDATE [$1] SET [$2] = [$2] WHERE 0", o)
            sql = Regex.Replace(sql, "^(ALTER\s+TABLE\s+\w+\s+DROP)\s+(?!COLUMN\b)", "$1 COLUMN ", o)
            ' SQLite needs a column to create a table; Jet creates it empty.
            sql = Regex.Replace(sql, "^(CREATE\s+TABLE\s+\w+)$", "$1 (jet_id INTEGER PRIMARY KEY)", o)
            ' Index names are per table in Jet and per database in SQLite.
            sql = Regex.Replace(sql, "^CREATE\s+UNIQUE\s+INDEX\s+(\w+)\s+ON\s+(\w+)\s*(\([^)]*\))\s*WITH\s+PRIMARY$", "CREATE UNIQUE INDEX [$1_$2] ON [$2] $3", o)
            ' Jet names the columns of a one-table UPDATE with their table, SQLite without.
            Dim u = Regex.Match(sql, "^UPDATE\s+\[?(\w+)\]?\s+SET\b", o)
            If u.Success Then sql = Regex.Replace(sql, "\[?\b" & u.Groups(1).Value & "\]?\.", "", o)
            Dim j = Regex.Match(sql, "^UPDATE\s+(\w+)\s+INNER\s+JOIN\s+(\w+)\s+ON\s+(.+?)\s+SET\s+(.+?)(?:\s+WHERE\s+(.+))?$", o)
            If j.Success Then
                ' UPDATE a INNER JOIN b ON c SET b.x = ... WHERE w  ->  UPDATE b SET x = ... FROM a WHERE (c) AND (w)
                Dim target As String = Regex.Match(j.Groups(4).Value, "^\(?\[?(\w+)\]?\.").Groups(1).Value
                Dim other As String = If(String.Equals(target, j.Groups(1).Value, StringComparison.OrdinalIgnoreCase), j.Groups(2).Value, j.Groups(1).Value)
                Dim sets As String = Regex.Replace(j.Groups(4).Value, "(^|,)\s*\[?\w+\]?\.\[?(\w+)\]?\s*=", "$1 [$2] =")
                sql = "UPDATE " & target & " SET " & sets & " FROM " & other & " WHERE (" & j.Groups(3).Value & ")" &
                      If(j.Groups(5).Success, " AND (" & j.Groups(5).Value & ")", "")
            End If
            Return sql
        End Function

        ''' <summary>Jet reads #a/b/yyyy# month first when that is a date, else day first.</summary>
        Private Function DateLiteral(ByVal m As Match) As String
            Dim a As Integer = m.Groups(1).Value, b As Integer = m.Groups(2).Value, y As Integer = m.Groups(3).Value
            Dim d As Date
            If a <= 12 AndAlso b <= Date.DaysInMonth(y, a) Then d = New Date(y, a, b) Else d = New Date(y, b, a)
            Return "'" & d.ToString(DateFormat) & "'"
        End Function

        ''' <summary>The tables named after FROM and JOIN, in order.</summary>
        Public Function Tables(ByVal sql As String) As List(Of String)
            Dim list As New List(Of String)
            For Each m As Match In Regex.Matches(sql, "\b(?:FROM|JOIN)\s*\(?\s*\[?(\w+)\]?", RegexOptions.IgnoreCase)
                If Not list.Contains(m.Groups(1).Value, StringComparer.OrdinalIgnoreCase) Then list.Add(m.Groups(1).Value)
            Next
            Return list
        End Function

        Public Function Command(ByVal db As SqliteConnection, ByVal sql As String, ByVal values As IEnumerable(Of Object)) As SqliteCommand
            If Not registered Then
                SqliteFunction.RegisterFunction(GetType(JetRight))
                SqliteFunction.RegisterFunction(GetType(JetMonth))
                SqliteFunction.RegisterFunction(GetType(JetYear))
                registered = True
            End If
            Dim cmd As New SqliteCommand(sql, db)
            For Each v In values
                If TypeOf v Is Date Then v = CDate(v).ToString(DateFormat)
                If TypeOf v Is Boolean Then v = If(v, 1, 0)
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(v, DBNull.Value)})
            Next
            Return cmd
        End Function

        ''' <summary>Declared type of each column of a table, by case-insensitive name.</summary>
        Public Function ColumnTypes(ByVal db As SqliteConnection, ByVal table As String) As Dictionary(Of String, String)
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using r = Command(db, "PRAGMA table_info([" & table & "])", New List(Of Object)).ExecuteReader()
                While r.Read()
                    types(r("name").ToString()) = r("type").ToString().ToUpperInvariant()
                End While
            End Using
            Return types
        End Function

        ''' <summary>A value assigned to a field, coerced to the column's type as the provider does;
        ''' a value that does not fit raises.</summary>
        Public Function ToStored(ByVal v As Object, ByVal type As String) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If type.Contains("DATE") OrElse type.Contains("TIME") Then Return CDate(v)
            If type = "BIT" OrElse type.Contains("BOOL") OrElse type.Contains("YESNO") Then Return CBool(v)
            If Regex.IsMatch(type, "INT|SINGLE|DOUBLE|REAL|FLOAT|NUM|DEC|CURRENCY|BYTE|LONG") Then
                If TypeOf v Is Boolean Then Return If(v, -1, 0)
                ' Jet keeps a SINGLE column as a Single: its number is the Single's own (6.61), not
                ' the Double the Single widens to (6.6100001335144).
                If type = "SINGLE" Then Return Double.Parse(CSng(v).ToString(Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture)
                Return CDbl(v)
            End If
            If type.Contains("TEXT") OrElse type.Contains("CHAR") OrElse type.Contains("MEMO") Then Return CStr(v)
            Return v
        End Function

        ''' <summary>A stored date text as VB turns a Date into text (CStr), as Jet does inside SQL.</summary>
        Friend Function JetText(ByVal v As Object) As Object
            Dim d As Date
            If TypeOf v Is String AndAlso Date.TryParseExact(v, DateFormat, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return CStr(d)
            Return v
        End Function

        Friend Function JetDate(ByVal v As Object) As Object
            Dim d As Date
            If TypeOf v Is String AndAlso Date.TryParseExact(v, DateFormat, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            Return CDate(v)
        End Function
    End Module

    <SqliteFunction(Name:="jet_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetRight
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Microsoft.VisualBasic.Right(CStr(JetText(args(0))), CInt(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d = JetDate(args(0))
            Return If(d Is Nothing, DBNull.Value, CObj(CDate(d).Month))
        End Function
    End Class

    <SqliteFunction(Name:="jet_year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d = JetDate(args(0))
            Return If(d Is Nothing, DBNull.Value, CObj(CDate(d).Year))
        End Function
    End Class

End Namespace
