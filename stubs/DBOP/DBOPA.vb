' Stand-in for the DBOP data-access library: DBOPA runs the program's Access (Jet) style SQL on a
' SQLite database through Mono.Data.Sqlite.
' - Database: the file named by the environment variable STORAGE_DB, else Storage.db beside the
'   program. A missing file is created by running Storage.sql, which ships beside the program.
' - Each call opens and closes its own connection, so an object still works after close()/Dispose().
' - Errors are thrown to the caller (the callers' Try/Catch report them).
' - The SQL is changed only where SQLite reads it differently from Jet:
'   #date# becomes a quoted literal; a quoted date or date-time of the current culture becomes
'   'yyyy-MM-dd HH:mm:ss'; & becomes ||; + with a quoted string on one side and no number on the
'   other becomes ||; a number glued to a word ("0and") gets a space. Text inside '…' and […] is
'   left alone.
' - Parameters (for new SQL): search(sql, values…) and Update(sql, values…) bind the values, in
'   order, to the ? marks in sql (SQLite positional parameters). Date values are stored as
'   'yyyy-MM-dd HH:mm:ss' text; Nothing is stored as NULL.
Public Class DBOPA
    Private Const DateText As String = "yyyy-MM-dd HH:mm:ss"

    ' Looks like a date (a 4-digit year plus month and day), optionally with a time.
    Private Shared ReadOnly DateShape As New Regex(
        "^\s*(\d{4}[-/.]\d{1,2}[-/.]\d{1,2}|\d{1,2}[-/.]\d{1,2}[-/.]\d{4})" &
        "(\s+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?(\s*[^\s\d]{1,4})?)?\s*$")

    Public Function search(ByVal sql As String) As DataSet
        Return search(sql, New Object() {})
    End Function

    Public Function search(ByVal sql As String, ByVal ParamArray values() As Object) As DataSet
        Dim ds As New DataSet
        Using cn As SqliteConnection = Open(), cmd As SqliteCommand = Command(cn, sql, values)
            Using rd As SqliteDataReader = cmd.ExecuteReader()
                Dim dt As New DataTable("Table")
                Dim types(rd.FieldCount - 1) As Type
                For i As Integer = 0 To rd.FieldCount - 1
                    types(i) = rd.GetFieldType(i)
                    If types(i) Is GetType(Single) Then types(i) = GetType(Double)
                Next
                Dim rows As New List(Of Object())
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As Object
                    For i As Integer = 0 To rd.FieldCount - 1
                        row(i) = Value(rd, i)
                    Next
                    rows.Add(row)
                End While
                ' A column takes the type its declaration gives (REAL read as Double); a column
                ' whose values differ in type (no declared type, as in views) holds Object.
                For i As Integer = 0 To rd.FieldCount - 1
                    Dim t As Type = types(i)
                    For Each row As Object() In rows
                        If row(i) IsNot DBNull.Value AndAlso row(i).GetType() IsNot t Then t = GetType(Object)
                    Next
                    Dim name As String = rd.GetName(i), k As Integer = 0
                    While dt.Columns.Contains(name) ' a repeated name gets a number, as DataAdapter.Fill does
                        k += 1 : name = rd.GetName(i) & k
                    End While
                    dt.Columns.Add(name, t)
                Next
                For Each row As Object() In rows
                    dt.Rows.Add(row)
                Next
                ds.Tables.Add(dt)
            End Using
        End Using
        Return ds
    End Function

    ' Mono.Data.Sqlite reads a column declared REAL as Single, losing digits: read it as Double.
    Private Shared Function Value(ByVal rd As SqliteDataReader, ByVal i As Integer) As Object
        If rd.IsDBNull(i) Then Return DBNull.Value
        If rd.GetFieldType(i) Is GetType(Single) Then
            Try
                Return rd.GetDouble(i)
            Catch ex As InvalidCastException ' text in a REAL column
                Return CDbl(rd.GetValue(i))
            End Try
        End If
        Return rd.GetValue(i)
    End Function

    Public Function Update(ByVal sql As String) As Boolean
        Return Update(sql, New Object() {})
    End Function

    Public Function Update(ByVal sql As String, ByVal ParamArray values() As Object) As Boolean
        Using cn As SqliteConnection = Open(), cmd As SqliteCommand = Command(cn, sql, values)
            cmd.ExecuteNonQuery()
        End Using
        Return True
    End Function

    ' Nothing stays open between calls, so there is nothing to release.
    Public Sub close()
    End Sub

    Public Sub Dispose()
    End Sub

    Private Shared Function Open() As SqliteConnection
        Dim file As String = Environment.GetEnvironmentVariable("STORAGE_DB")
        If String.IsNullOrEmpty(file) Then file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Storage.db")
        Dim schema As String = Nothing
        If Not System.IO.File.Exists(file) Then
            schema = System.IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Storage.sql"))
        End If
        Dim cn As New SqliteConnection("Data Source=" & file)
        cn.Open()
        If schema IsNot Nothing Then
            Try
                Using cmd As New SqliteCommand(schema, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Catch
                ' A half-made file would never be made again.
                cn.Dispose()
                System.IO.File.Delete(file)
                Throw
            End Try
        End If
        Return cn
    End Function

    Private Shared Function Command(ByVal cn As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(Jet(sql), cn)
        For Each v As Object In values
            If TypeOf v Is Date Then v = CDate(v).ToString(DateText, CultureInfo.InvariantCulture)
            If v Is Nothing Then v = DBNull.Value
            cmd.Parameters.Add(New SqliteParameter With {.Value = v})
        Next
        Return cmd
    End Function

    ' Jet SQL → SQLite SQL. Splits the text into tokens, changes the ones listed at the top.
    Private Shared Function Jet(ByVal sql As String) As String
        Dim toks As New List(Of String)
        Dim kinds As New List(Of Char) ' s = quoted string, n = number, w = word or [name], " " = space, o = other
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            Dim j As Integer = i + 1
            Dim kind As Char = "o"c
            Dim text As String
            If c = "'"c Then
                Do While j < sql.Length
                    If sql(j) <> "'"c Then
                        j += 1
                    ElseIf j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                        j += 2
                    Else
                        Exit Do
                    End If
                Loop
                j = Math.Min(j + 1, sql.Length)
                text = Literal(sql.Substring(i, j - i)) : kind = "s"c
            ElseIf c = "#"c AndAlso sql.IndexOf("#"c, j) > 0 Then
                j = sql.IndexOf("#"c, j) + 1
                text = Literal("'" & sql.Substring(i + 1, j - i - 2).Replace("'", "''") & "'") : kind = "s"c
            ElseIf c = "["c Then
                j = sql.IndexOf("]"c, j) + 1
                If j = 0 Then j = sql.Length
                text = sql.Substring(i, j - i) : kind = "w"c
            ElseIf c = "&"c Then
                text = "||"
            ElseIf Char.IsDigit(c) Then
                While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                End While
                text = sql.Substring(i, j - i) : kind = "n"c
                If j < sql.Length AndAlso (Char.IsLetter(sql(j)) OrElse sql(j) = "_"c) Then text &= " "
            ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                    j += 1
                End While
                text = sql.Substring(i, j - i) : kind = "w"c
            ElseIf Char.IsWhiteSpace(c) Then
                While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                    j += 1
                End While
                text = sql.Substring(i, j - i) : kind = " "c
            Else
                text = c
            End If
            toks.Add(text) : kinds.Add(kind)
            i = j
        End While
        For t As Integer = 0 To toks.Count - 1
            If toks(t) = "+" Then
                Dim l As Char = Beside(kinds, t, -1), r As Char = Beside(kinds, t, 1)
                If (l = "s"c AndAlso r <> "n"c) OrElse (r = "s"c AndAlso l <> "n"c) Then toks(t) = "||"
            End If
        Next
        Return String.Concat(toks)
    End Function

    ' Kind of the nearest token before (dir -1) or after (dir 1) token t that is not a space.
    Private Shared Function Beside(ByVal kinds As List(Of Char), ByVal t As Integer, ByVal dir As Integer) As Char
        t += dir
        While t >= 0 AndAlso t < kinds.Count AndAlso kinds(t) = " "c
            t += dir
        End While
        If t < 0 OrElse t >= kinds.Count Then Return " "c
        Return kinds(t)
    End Function

    ' A quoted literal that is a date of the current culture becomes 'yyyy-MM-dd HH:mm:ss'.
    Private Shared Function Literal(ByVal quoted As String) As String
        Dim d As Date
        If quoted.Length < 2 OrElse Not quoted.EndsWith("'") Then Return quoted
        Dim inner As String = quoted.Substring(1, quoted.Length - 2)
        If DateShape.IsMatch(inner) AndAlso Date.TryParse(inner, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then
            Return "'" & d.ToString(DateText, CultureInfo.InvariantCulture) & "'"
        End If
        Return quoted
    End Function
End Class
