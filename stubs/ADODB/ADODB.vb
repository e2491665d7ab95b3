' Stand-in for the ADODB library (ActiveX Data Objects over the Jet OLE DB provider), which does not
' exist off Windows. It holds only the members the program calls and does the real work on an
' SQLite file through Mono.Data.Sqlite: the database keeps its .mdb name but is an SQLite file, and
' the Jet SQL the program sends is rewritten into SQLite's dialect (JetSql) before it runs.
' Recordsets are client-side: Open reads every row, Update writes the changed row back.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenUnspecified = -1
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
        adLockReadOnly = 1
        adLockPessimistic = 2
        adLockOptimistic = 3
        adLockBatchOptimistic = 4
    End Enum

    Public Enum DataTypeEnum
        adDouble = 5
        adDate = 7
        adVarWChar = 202
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum EditModeEnum
        adEditNone = 0
        adEditInProgress = 1
        adEditAdd = 2
    End Enum

    Public Class Connection
        Public ConnectionString As String
        Friend Db As SqliteConnection

        Public Sub Open(Optional ByVal ConnectionString As String = "")
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            If Db IsNot Nothing Then Throw AdoError(3705, "Operation is not allowed when the object is open.")
            Dim path As String = JetSql.DataSource(Me.ConnectionString)
            Dim cnn As New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            cnn.Open()
            Db = cnn
        End Sub

        Public Sub Close()
            If Db Is Nothing Then Throw AdoError(3704, "Operation is not allowed when the object is closed.")
            ' Recordsets opened on this connection stay open and keep their rows, whereas ADO's
            ' Close also closes every active recordset of the connection.
            Db.Close()
            Db = Nothing
        End Sub
    End Class

    Public Class Parameter
        Public Name As String
        Public Type As DataTypeEnum
        Public Direction As ParameterDirectionEnum
        Public Size As Integer
        Public Value As Object
    End Class

    Public Class Parameters
        Friend Items As New List(Of Parameter)
        Public Sub Append(ByVal Item As Parameter)
            Items.Add(Item)
        End Sub
    End Class

    Public Class Command
        Public ActiveConnection As Object
        Public CommandText As String
        Public ReadOnly Parameters As New Parameters

        Public Sub let_ActiveConnection(ByVal value As Object)
            ActiveConnection = value
        End Sub

        Public Function CreateParameter(Optional ByVal Name As String = "", Optional ByVal Type As DataTypeEnum = 0,
                                        Optional ByVal Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput,
                                        Optional ByVal Size As Integer = 0, Optional ByVal Value As Object = Nothing) As Parameter
            Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
        End Function
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly index As Integer
        Friend Sub New(ByVal rs As Recordset, ByVal index As Integer)
            Me.rs = rs
            Me.index = index
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return rs.Columns(index).Name
            End Get
        End Property
        Public Property Value As Object
            Get
                Return rs.GetValue(index)
            End Get
            Set(ByVal v As Object)
                rs.SetValue(index, v)
            End Set
        End Property
    End Class

    Public Class Fields
        Private ReadOnly rs As Recordset
        Friend Sub New(ByVal rs As Recordset)
            Me.rs = rs
        End Sub
        ''' <summary>The field named Index, or the Index-th (from 0) when it is a number.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                ' Only an Integer index is taken as an ordinal. A Long, Short or Byte index is
                ' turned into text and looked up as a field name, so an index of 0& raises error
                ' 3265, whereas ADO takes any numeric index as an ordinal.
                If TypeOf Index Is Integer Then Return New Field(rs, CInt(Index))
                Return New Field(rs, rs.ColumnIndex(CStr(Index)))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return rs.Columns.Count
            End Get
        End Property
    End Class

    Friend Class Column
        Public Name As String
        Public Table As String
        Public BaseColumn As String
    End Class

    Public Class Recordset
        Public ActiveConnection As Object
        Public CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly
        Public LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly
        Friend Columns As List(Of Column)
        Private rows As List(Of Object())
        Private rowids As List(Of Long?())
        Private tables As List(Of String)
        Private pos As Integer
        Private edited As New HashSet(Of Integer)
        Private adding As Boolean
        Private db As SqliteConnection

        ''' <summary>
        ''' Options is ignored here. Whether Source is a table name or SQL is told from its text by
        ''' JetSql.Translate, whereas ADO takes the command type from Options.
        ''' </summary>
        Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing,
                        Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified,
                        Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified,
                        Optional ByVal Options As Integer = -1)
            If Columns IsNot Nothing Then Throw AdoError(3705, "Operation is not allowed when the object is open.")
            If ActiveConnection IsNot Nothing Then Me.ActiveConnection = ActiveConnection
            If CursorType <> CursorTypeEnum.adOpenUnspecified Then Me.CursorType = CursorType
            If LockType <> LockTypeEnum.adLockUnspecified Then Me.LockType = LockType
            Dim sql As String, params As New List(Of Object)
            Dim cmd As Command = TryCast(Source, Command)
            If cmd IsNot Nothing Then
                sql = cmd.CommandText
                If Me.ActiveConnection Is Nothing Then Me.ActiveConnection = cmd.ActiveConnection
                For Each p As Parameter In cmd.Parameters.Items
                    ' Only each parameter's Value is bound, by position. Its Name, Type, Size and
                    ' Direction are ignored, whereas ADO converts the value to the parameter's
                    ' declared Type.
                    params.Add(p.Value)
                Next
            Else
                sql = CStr(Source)
            End If
            Dim conn As Connection = TryCast(Me.ActiveConnection, Connection)
            If conn Is Nothing OrElse conn.Db Is Nothing Then Throw AdoError(3709, "The connection cannot be used to perform this operation.")
            db = conn.Db
            sql = JetSql.Translate(sql)
            If Not Regex.IsMatch(sql, "^SELECT\b", RegexOptions.IgnoreCase) Then
                JetSql.Command(db, sql, params).ExecuteNonQuery()
                Return
            End If
            tables = JetSql.Tables(sql)
            Dim ids As New List(Of String)
            For i As Integer = 0 To tables.Count - 1
                ids.Add("[" & tables(i) & "].rowid AS jet_rowid" & i & ", ")
            Next
            sql = "SELECT " & String.Concat(ids) & sql.Substring(6)
            Columns = New List(Of Column)
            rows = New List(Of Object())
            rowids = New List(Of Long?())
            Using r = JetSql.Command(db, sql, params).ExecuteReader()
                Dim schema = r.GetSchemaTable()
                For i As Integer = tables.Count To r.FieldCount - 1
                    Columns.Add(New Column With {.Name = r.GetName(i), .Table = schema.Rows(i)("BaseTableName").ToString(),
                                                 .BaseColumn = schema.Rows(i)("BaseColumnName").ToString()})
                Next
                For Each c In Columns
                    If Columns.FindAll(Function(o) String.Equals(o.Name, c.Name, StringComparison.OrdinalIgnoreCase)).Count > 1 Then c.Name = c.Table & "." & c.Name
                Next
                While r.Read()
                    Dim ids2(tables.Count - 1) As Long?
                    For i As Integer = 0 To tables.Count - 1
                        If Not r.IsDBNull(i) Then ids2(i) = r.GetInt64(i)
                    Next
                    Dim values(Columns.Count - 1) As Object
                    For i As Integer = 0 To Columns.Count - 1
                        values(i) = r.GetValue(i + tables.Count)
                    Next
                    rows.Add(values)
                    rowids.Add(ids2)
                End While
            End Using
            pos = 0
        End Sub

        Public Sub Close()
            CheckOpen()
            ' Pending edits, and a row begun by AddNew, are dropped without being written. ADO
            ' instead raises an error on Close while an edit is in progress, so Update or
            ' CancelUpdate must come first.
            Columns = Nothing
            edited.Clear()
            adding = False
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Columns Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public ReadOnly Property EditMode As EditModeEnum
            Get
                CheckOpen()
                Return If(adding, EditModeEnum.adEditAdd, If(edited.Count > 0, EditModeEnum.adEditInProgress, EditModeEnum.adEditNone))
            End Get
        End Property

        ''' <summary>Drops the pending changes of the current row: a new row goes, an edited one is read back as stored.</summary>
        Public Sub CancelUpdate()
            CheckOpen()
            If adding Then
                rows.RemoveAt(pos)
                rowids.RemoveAt(pos)
                adding = False
            ElseIf edited.Count > 0 Then
                For t As Integer = 0 To tables.Count - 1
                    If rowids(pos)(t) IsNot Nothing Then ReadBack(t)
                Next
            End If
            edited.Clear()
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                CheckOpen()
                Return pos >= rows.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                CheckOpen()
                ' Open reads every row whatever the CursorType, so this is the true count even for
                ' a forward-only recordset, where ADO gives -1.
                Return rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw NoCurrentRecord()
            Update()
            pos += 1
        End Sub

        Public Sub MoveLast()
            CheckOpen()
            If edited.Count > 0 OrElse adding Then Update()
            pos = rows.Count - 1
        End Sub

        Public Sub AddNew()
            CheckUpdatable()
            If edited.Count > 0 OrElse adding Then Update()
            Dim values(Columns.Count - 1) As Object
            For i As Integer = 0 To values.Length - 1
                values(i) = DBNull.Value
            Next
            rows.Add(values)
            rowids.Add(New Long?(tables.Count - 1) {})
            pos = rows.Count - 1
            adding = True
        End Sub

        ''' <summary>Writes the pending changes of the current row: an INSERT after AddNew, else an UPDATE
        ''' per base table, then reads the row back so that ids, defaults and types are the stored ones.</summary>
        Public Sub Update()
            If EOF Then Throw NoCurrentRecord()
            If edited.Count = 0 AndAlso Not adding Then Return
            For t As Integer = 0 To tables.Count - 1
                Dim table As String = tables(t)
                Dim mine = edited.Where(Function(i) String.Equals(Columns(i).Table, table, StringComparison.OrdinalIgnoreCase)).ToList()
                If mine.Count = 0 AndAlso Not (adding AndAlso t = 0) Then Continue For
                Dim types = JetSql.ColumnTypes(db, table)
                Dim values As New List(Of Object)
                For Each i In mine
                    values.Add(JetSql.ToStored(rows(pos)(i), types(Columns(i).BaseColumn)))
                Next
                Dim names = mine.Select(Function(i) "[" & Columns(i).BaseColumn & "]").ToList()
                If adding Then
                    Dim sql As String = If(names.Count = 0, "INSERT INTO [" & table & "] DEFAULT VALUES",
                        "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")")
                    JetSql.Command(db, sql, values).ExecuteNonQuery()
                    rowids(pos)(t) = JetSql.Command(db, "SELECT last_insert_rowid()", New List(Of Object)).ExecuteScalar()
                    If t = 0 Then adding = False
                Else
                    If rowids(pos)(t) Is Nothing Then Throw AdoError(3251, "The row of " & table & " cannot be updated.")
                    values.Add(rowids(pos)(t))
                    JetSql.Command(db, "UPDATE [" & table & "] SET " & String.Join(", ", names.Select(Function(n) n & " = ?")) & " WHERE rowid = ?", values).ExecuteNonQuery()
                End If
                ReadBack(t)
            Next
            edited.Clear()
        End Sub

        ''' <summary>Reads the current row's columns of base table t back as stored.</summary>
        Private Sub ReadBack(ByVal t As Integer)
            Using r = JetSql.Command(db, "SELECT * FROM [" & tables(t) & "] WHERE rowid = ?", New List(Of Object) From {rowids(pos)(t)}).ExecuteReader()
                If r.Read() Then
                    For i As Integer = 0 To Columns.Count - 1
                        If String.Equals(Columns(i).Table, tables(t), StringComparison.OrdinalIgnoreCase) Then rows(pos)(i) = r(Columns(i).BaseColumn)
                    Next
                End If
            End Using
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                CheckOpen()
                Return New Fields(Me)
            End Get
        End Property

        ''' <summary>rs!name: the value of the named field of the current row.</summary>
        Default Public Property Item(ByVal Name As String) As Object
            Get
                Return Fields(Name).Value
            End Get
            Set(ByVal value As Object)
                Fields(Name).Value = value
            End Set
        End Property

        Friend Function ColumnIndex(ByVal name As String) As Integer
            CheckOpen()
            Dim i As Integer = Columns.FindIndex(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw AdoError(3265, "Item cannot be found in the collection corresponding to the requested name or ordinal: " & name)
            Return i
        End Function

        Friend Function GetValue(ByVal index As Integer) As Object
            If EOF Then Throw NoCurrentRecord()
            Return rows(pos)(index)
        End Function

        Friend Sub SetValue(ByVal index As Integer, ByVal value As Object)
            CheckUpdatable()
            If EOF Then Throw NoCurrentRecord()
            If Columns(index).Table = "" Then Throw AdoError(3251, "Field " & Columns(index).Name & " cannot be updated.")
            rows(pos)(index) = If(value, DBNull.Value)
            edited.Add(index)
        End Sub

        Private Sub CheckOpen()
            If Columns Is Nothing Then Throw AdoError(3704, "Operation is not allowed when the object is closed.")
        End Sub

        Private Sub CheckUpdatable()
            CheckOpen()
            If LockType = LockTypeEnum.adLockReadOnly OrElse LockType = LockTypeEnum.adLockUnspecified Then
                Throw AdoError(3251, "Current Recordset does not support updating.")
            End If
        End Sub

        Private Function NoCurrentRecord() As Exception
            Return AdoError(3021, "Either BOF or EOF is True, or the current record has been deleted.")
        End Function
    End Class

    Friend Module Errors
        ''' <summary>ADO errors reach Visual Basic as COM errors, so Err.Number gives ADO's own number.</summary>
        Friend Function AdoError(ByVal number As Integer, ByVal message As String) As Exception
            Return New COMException(message, &H800A0000 Or number)
        End Function
    End Module

End Namespace
