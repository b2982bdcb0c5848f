' Part of the SQL Server stand-in (see Program.vb): turns the T-SQL that the program uses into
' SQLite with SQL Server's meaning, and runs it. Datetimes are stored as text
' 'yyyy-MM-dd HH:mm:ss.fff'; results go back with the SQL Server type of each column.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Module TSql

    Public Enum Kind
        Int
        Float
        DateTime
        VarChar
    End Enum

    ''' <summary>
    ''' A result set (Columns, Kinds, Rows), or the count of rows a statement changed.
    ''' </summary>
    Public Class Result
        Public Columns As List(Of String)
        Public Kinds As New List(Of Kind)
        Public Rows As New List(Of Object())
        Public RowsAffected As Integer
    End Class

    Private ReadOnly UsEnglish As CultureInfo = CultureInfo.GetCultureInfo("en-US")
    Private ReadOnly Epoch As New Date(1900, 1, 1)

    Public Function Execute(sql As String, parameters As List(Of SqliteParameter)) As List(Of Result)
        Dim results As New List(Of Result)
        SyncLock DbLock
            Using cmd = Db.CreateCommand()
                cmd.CommandText = Translate(sql)
                ' SQLite, like SQL Server, ignores a parameter that the text doesn't use.
                cmd.Parameters.AddRange(parameters)
                Using reader = cmd.ExecuteReader()
                    Do
                        If reader.FieldCount = 0 Then Continue Do
                        Dim result As New Result With {.Columns = New List(Of String)}
                        For i = 0 To reader.FieldCount - 1
                            result.Columns.Add(reader.GetName(i))
                        Next
                        Dim declared(reader.FieldCount - 1) As String
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As Object
                            reader.GetValues(row)
                            If result.Rows.Count = 0 Then
                                For i = 0 To row.Length - 1
                                    declared(i) = reader.GetDataTypeName(i)
                                Next
                            End If
                            result.Rows.Add(row)
                        End While
                        For i = 0 To reader.FieldCount - 1
                            result.Kinds.Add(KindOf(declared(i), result.Rows, i))
                        Next
                        results.Add(result)
                    Loop While reader.NextResult()
                    If results.Count = 0 Then results.Add(New Result With {.RowsAffected = Math.Max(0, reader.RecordsAffected)})
                End Using
            End Using
        End SyncLock
        Return results
    End Function

    ''' <summary>
    ''' The SQL Server type of a column: from its declared type, or for an expression from its
    ''' first value that is not NULL.
    ''' </summary>
    Private Function KindOf(declared As String, rows As List(Of Object()), column As Integer) As Kind
        Dim t = If(declared, "").ToUpperInvariant()
        If t.Contains("DATE") Then Return Kind.DateTime
        If t.Contains("CHAR") OrElse t.Contains("TEXT") Then Return Kind.VarChar
        If t.Contains("INT") Then Return Kind.Int
        If t.Contains("REAL") OrElse t.Contains("FLOA") OrElse t.Contains("DOUB") Then Return Kind.Float
        For Each row In rows
            If TypeOf row(column) Is Long Then Return Kind.Int
            If TypeOf row(column) Is Double Then Return Kind.Float
            If TypeOf row(column) Is String Then Return Kind.VarChar
        Next
        Return Kind.Int
    End Function

    ''' <summary>
    ''' T-SQL to SQLite: dbo. goes, IDENTITY becomes AUTOINCREMENT, a varchar column refuses a
    ''' longer value and compares without case (SQL Server's default collation), CAST to FLOAT or
    ''' DATETIME becomes TOFLOAT or TODATETIME, and a text compared with such a datetime is
    ''' converted to a datetime first.
    ''' </summary>
    Public Function Translate(sql As String) As String
        Dim s = Regex.Replace(sql, "\[?\bdbo\]?\.", "", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\b(?!AS\b)(\w+)(\s+varchar\s*\(\s*(\d+)\s*\))", "$1$2 CHECK (length($1) <= $3)", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bvarchar\s*\(\s*\d+\s*\)", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
        Return TranslateCasts(s)
    End Function

    Private Function TranslateCasts(s As String) As String
        Dim output As New StringBuilder
        Dim position = 0
        Dim cast = New Regex("\bCAST\s*\(", RegexOptions.IgnoreCase)
        Dim m = cast.Match(s, position)
        While m.Success
            output.Append(s, position, m.Index - position)
            Dim open = m.Index + m.Length - 1
            Dim close = Matching(s, open)
            Dim inner = s.Substring(open + 1, close - open - 1)
            Dim asAt = Regex.Matches(inner, "(?<=[\s)])AS\s+", RegexOptions.IgnoreCase).Cast(Of Match)().Last()
            Dim expression = TranslateCasts(inner.Substring(0, asAt.Index))
            Dim type = inner.Substring(asAt.Index + asAt.Length).Trim().ToUpperInvariant()
            position = close + 1
            Select Case type
                Case "FLOAT"
                    output.Append("TOFLOAT(" & expression & ")")
                Case "DATETIME"
                    output.Append("TODATETIME(" & expression & ")")
                    Dim compared = Regex.Match(s.Substring(position), "^\s*(=|<>|!=|<=|>=|<|>)\s*(@\w+|'[^']*')")
                    If compared.Success Then
                        output.Append(compared.Groups(1).Value & "TODATETIME(" & compared.Groups(2).Value & ")")
                        position += compared.Length
                    End If
                Case Else
                    output.Append("CAST(" & expression & " AS " & type & ")")
            End Select
            m = cast.Match(s, position)
        End While
        output.Append(s, position, s.Length - position)
        Return output.ToString()
    End Function

    Private Function Matching(s As String, open As Integer) As Integer
        Dim depth = 0
        For i = open To s.Length - 1
            If s(i) = "("c Then depth += 1
            If s(i) = ")"c Then depth -= 1
            If depth = 0 Then Return i
        Next
        Throw New FormatException("Incorrect syntax: a parenthesis is not closed.")
    End Function

    Public Function Canonical(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' A datetime from stored text, or from a text as SQL Server (us_english, month first) reads
    ''' it.
    ''' </summary>
    Public Function ToDate(value As Object) As Date
        Dim d As Date
        If Date.TryParse(CStr(value), UsEnglish, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Throw New FormatException("Conversion failed when converting date and/or time from character string.")
    End Function

    Private Function IsNull(value As Object) As Boolean
        Return value Is Nothing OrElse TypeOf value Is DBNull
    End Function

    ''' <summary>
    ''' The T-SQL functions that SQLite lacks: GETDATE, YEAR, MONTH, FLOOR, and the casts of
    ''' datetimes to and from FLOAT (days since 1900-01-01).
    ''' </summary>
    Public Sub AddFunctions(db As SqliteConnection)
        db.CreateFunction("GETDATE", Function() Canonical(Date.Now))
        db.CreateFunction("YEAR", Function(v As Object) If(IsNull(v), Nothing, CObj(ToDate(v).Year)))
        db.CreateFunction("MONTH", Function(v As Object) If(IsNull(v), Nothing, CObj(ToDate(v).Month)))
        db.CreateFunction("FLOOR", Function(v As Object) If(IsNull(v), Nothing, CObj(Math.Floor(Convert.ToDouble(v, CultureInfo.InvariantCulture)))))
        db.CreateFunction("TOFLOAT", Function(v As Object)
                                         If IsNull(v) Then Return Nothing
                                         If TypeOf v Is String Then Return CObj((ToDate(v) - Epoch).TotalDays)
                                         Return CObj(Convert.ToDouble(v, CultureInfo.InvariantCulture))
                                     End Function)
        db.CreateFunction("TODATETIME", Function(v As Object)
                                            If IsNull(v) Then Return Nothing
                                            If TypeOf v Is String Then Return Canonical(ToDate(v))
                                            Return Canonical(Epoch.AddDays(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
                                        End Function)
    End Sub

End Module
