' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which
' Mono does not implement. The database named by "Data Source" is an SQLite file, reached through
' Mono.Data.Sqlite. The SQL the forms send is served as written: the parts of the Jet dialect they
' use are turned into SQLite here, and values are converted to the column's type the way Jet does,
' as the current culture writes them. Only the members the forms call are here.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly DataSource As String
        Friend ReadOnly Inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetCDate))
            SqliteFunction.RegisterFunction(GetType(JetCInt))
            SqliteFunction.RegisterFunction(GetType(JetIsNumeric))
            SqliteFunction.RegisterFunction(GetType(JetCStr))
            SqliteFunction.RegisterFunction(GetType(JetDate))
        End Sub

        Public Sub New(ByVal connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso String.Equals(pair(0).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    ' Only Data Source is read; Provider and every other keyword are ignored,
                    ' whereas OleDbConnection hands them to the named provider.
                    DataSource = pair(1).Trim().Replace("\", "/")
                End If
            Next
            Inner = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            ' A missing file throws FileNotFoundException here; Jet through OleDb reports it as an
            ' OleDbException.
            If Not File.Exists(DataSource) Then Throw New FileNotFoundException("Impossibile trovare il file '" & DataSource & "'.", DataSource)
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

        Private Shared ReadOnly Schemas As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The declared type of each column of a table, read once per database file.</summary>
        Friend Function ColumnTypes(ByVal table As String) As Dictionary(Of String, String)
            Dim key As String = DataSource & "|" & table
            SyncLock Schemas
                If Not Schemas.ContainsKey(key) Then
                    If Not File.Exists(DataSource) Then Throw New FileNotFoundException("Impossibile trovare il file '" & DataSource & "'.", DataSource)
                    Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    Using cn As New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
                        cn.Open()
                        Using cmd As New SqliteCommand("PRAGMA table_info(""" & table.Trim("["c, "]"c) & """)", cn)
                            Using rd As SqliteDataReader = cmd.ExecuteReader()
                                Do While rd.Read()
                                    types(CStr(rd("name"))) = CStr(rd("type")).ToUpperInvariant()
                                Loop
                            End Using
                        End Using
                    End Using
                    Schemas(key) = types
                End If
                Return Schemas(key)
            End SyncLock
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>Jet binds "?" parameters by position; the name is not used.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>
        ''' The SQLite command for this Jet statement: "?" and the literals given to columns become
        ''' parameters holding the value converted to the column's type.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim tokens As List(Of String) = Tokenize(CommandText)
            Dim words As New List(Of Integer)
            For i As Integer = 0 To tokens.Count - 1
                If Not String.IsNullOrWhiteSpace(tokens(i)) Then words.Add(i)
            Next
            Dim columnOf As New Dictionary(Of Integer, String)
            Dim table As String = Nothing
            Dim verb As String = If(words.Count > 0, tokens(words(0)).ToUpperInvariant(), "")
            If verb = "DELETE" AndAlso words.Count > 1 AndAlso tokens(words(1)) = "*" Then tokens(words(1)) = ""
            If verb = "INSERT" AndAlso words.Count > 3 Then
                table = tokens(words(2))
                Dim columns As New List(Of String)
                Dim k As Integer = 3
                If tokens(words(k)) = "(" Then
                    k += 1
                    Do While k < words.Count AndAlso tokens(words(k)) <> ")"
                        If tokens(words(k)) <> "," Then columns.Add(tokens(words(k)).Trim("["c, "]"c))
                        k += 1
                    Loop
                    Do While k < words.Count AndAlso tokens(words(k)) <> "("
                        k += 1
                    Loop
                    Dim n As Integer = 0
                    Dim depth As Integer = 0
                    For k = k + 1 To words.Count - 1
                        Dim t As String = tokens(words(k))
                        If t = "(" Then depth += 1
                        If t = ")" Then
                            If depth = 0 Then Exit For
                            depth -= 1
                        End If
                        If t = "," AndAlso depth = 0 Then
                            n += 1
                        ElseIf depth = 0 AndAlso n < columns.Count AndAlso (t = "?" OrElse t.StartsWith("'")) Then
                            columnOf(words(k)) = columns(n)
                        End If
                    Next
                End If
            End If
            If verb = "UPDATE" AndAlso words.Count > 3 Then
                table = tokens(words(1))
                For k As Integer = 3 To words.Count - 1
                    If tokens(words(k)).ToUpperInvariant() = "WHERE" Then Exit For
                    If tokens(words(k)) = "=" AndAlso k + 1 < words.Count Then
                        Dim t As String = tokens(words(k + 1))
                        If t = "?" OrElse t.StartsWith("'") Then columnOf(words(k + 1)) = tokens(words(k - 1)).Trim("["c, "]"c)
                    End If
                Next
            End If
            Dim types As Dictionary(Of String, String) = If(table Is Nothing, Nothing, Connection.ColumnTypes(table))
            Dim cmd As New SqliteCommand()
            cmd.Connection = Connection.Inner
            Dim sql As New StringBuilder()
            Dim position As Integer = 0
            For w As Integer = 0 To words.Count - 1
                Dim i As Integer = words(w)
                Dim t As String = tokens(i)
                Dim value As Object = Nothing
                Dim isValue As Boolean = False
                If t = "?" Then
                    ' A "?" with no value added binds null in this stub, whereas Jet fails the
                    ' command with an error that a parameter has no value.
                    value = If(position < Parameters.Values.Count, Parameters.Values(position), DBNull.Value)
                    position += 1
                    isValue = True
                ElseIf t.StartsWith("'") Then
                    value = t.Substring(1, t.Length - 2).Replace("''", "'")
                    isValue = columnOf.ContainsKey(i) OrElse IsComparedDate(tokens, words, w, CStr(value))
                End If
                If isValue Then
                    If columnOf.ContainsKey(i) AndAlso types IsNot Nothing AndAlso types.ContainsKey(columnOf(i)) Then
                        value = ToColumnType(value, types(columnOf(i)))
                    ElseIf TypeOf value Is String AndAlso IsComparedDate(tokens, words, w, CStr(value)) Then
                        value = ToColumnType(value, "DATETIME")
                    ElseIf (TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal) AndAlso CDec(value) = Decimal.Truncate(CDec(value)) Then
                        ' A whole number compares as Jet writes it, so ID LIKE 2.0 matches ID 2.
                        value = Convert.ToInt64(value)
                    End If
                    Dim name As String = "@p" & cmd.Parameters.Count
                    cmd.Parameters.AddWithValue(name, value)
                    t = name
                End If
                Do
                    sql.Append(If(i = words(w), t, tokens(i)))
                    i += 1
                Loop While i < tokens.Count AndAlso (w = words.Count - 1 OrElse i < words(w + 1))
            Next
            cmd.CommandText = sql.ToString()
            Return cmd
        End Function

        ''' <summary>A quoted short date after a comparison operator, as in CDATE(SCADENZA) &lt;= '14/12/2026'.</summary>
        Private Shared Function IsComparedDate(ByVal tokens As List(Of String), ByVal words As List(Of Integer), ByVal w As Integer, ByVal text As String) As Boolean
            Dim d As DateTime
            Return w > 0 AndAlso "<><=>=".Contains(tokens(words(w - 1))) AndAlso
                DateTime.TryParseExact(text, CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        End Function

        ''' <summary>Jet's conversion of a value to a column's type; what does not convert is a type mismatch.</summary>
        Friend Shared Function ToColumnType(ByVal value As Object, ByVal declared As String) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
            Try
                If declared.Contains("DATE") Then
                    Dim d As DateTime = If(TypeOf value Is DateTime, CDate(value), DateTime.Parse(CStr(value), CultureInfo.CurrentCulture))
                    Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                ElseIf declared.Contains("INT") Then
                    Return Convert.ToInt64(ToNumber(value))
                ElseIf declared.Contains("DEC") OrElse declared.Contains("NUM") OrElse declared.Contains("REAL") OrElse declared.Contains("DOUBLE") Then
                    Return ToNumber(value)
                End If
                Return Convert.ToString(value, CultureInfo.CurrentCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
                ' Jet reports a type mismatch as an OleDbException; this stub throws
                ' InvalidOperationException instead.
                Throw New InvalidOperationException("Tipo di dati non corrispondente nell'espressione criterio.", ex)
            End Try
        End Function

        Friend Shared Function ToNumber(ByVal value As Object) As Decimal
            If TypeOf value Is String Then Return Decimal.Parse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture)
            Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Quoted literals, [names], words, blanks, two-character operators and single characters.</summary>
        Private Shared Function Tokenize(ByVal sql As String) As List(Of String)
            Dim tokens As New List(Of String)
            Dim i As Integer = 0
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                If c = "'"c Then
                    Do While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                j += 1
                            Else
                                Exit Do
                            End If
                        End If
                        j += 1
                    Loop
                    j = Math.Min(j + 1, sql.Length)
                ElseIf c = "["c Then
                    j = sql.IndexOf("]"c, i) + 1
                    If j = 0 Then j = sql.Length
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "."c Then
                    Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "."c)
                        j += 1
                    Loop
                ElseIf Char.IsWhiteSpace(c) Then
                    Do While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    Loop
                ElseIf (c = "<"c OrElse c = ">"c) AndAlso j < sql.Length AndAlso (sql(j) = "="c OrElse sql(j) = ">"c) Then
                    j += 1
                End If
                tokens.Add(sql.Substring(i, j - i))
                i = j
            Loop
            Return tokens
        End Function
    End Class

    ''' <summary>
    ''' The rows are read at once and the SQLite statement is closed, so a reader the forms leave
    ''' open holds no lock on the file, as with Jet.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly Names As New List(Of String)
        Private ReadOnly Rows As New List(Of Object())
        Private Position As Integer = -1

        Friend Sub New(ByVal reader As SqliteDataReader)
            Using reader
                For i As Integer = 0 To reader.FieldCount - 1
                    Names.Add(reader.GetName(i))
                Next
                Do While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    Rows.Add(values)
                Loop
            End Using
        End Sub

        Public Function Read() As Boolean
            Position += 1
            Return Position < Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                ' Reading with no current row, as after a Read that returned False, throws
                ' ArgumentOutOfRangeException here, whereas OleDbDataReader throws
                ' InvalidOperationException.
                Return Rows(Position)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                ' An unknown column name gives index -1 and ArgumentOutOfRangeException here;
                ' OleDbDataReader throws IndexOutOfRangeException.
                Return Rows(Position)(Names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return Item(ordinal)
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Rows.Count > 0
            End Get
        End Property

        ''' <summary>
        ''' Close does nothing in this stub, and Read keeps working after it; OleDbDataReader closes
        ''' the reader, and later reads throw.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ''' <summary>Runs any statement, as Jet's adapter does; a SELECT fills a table named "Table".</summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function
    End Class

    <SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As DateTime
            If TypeOf args(0) Is String AndAlso DateTime.TryParseExact(CStr(args(0)), "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return args(0)
            Return OleDbCommand.ToColumnType(args(0), "DATETIME")
        End Function
    End Class

    <SqliteFunction(Name:="CINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCInt
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Convert.ToInt32(OleDbCommand.ToNumber(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="CSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetCStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Convert.ToString(args(0), CultureInfo.CurrentCulture)
        End Function
    End Class

    <SqliteFunction(Name:="ISNUMERIC", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetIsNumeric
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Not IsDBNull(args(0)) AndAlso IsNumeric(args(0))
        End Function
    End Class

    ''' <summary>Jet's DATE(): today, local time, in the stored form.</summary>
    <SqliteFunction(Name:="DATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class JetDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return DateTime.Today.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
