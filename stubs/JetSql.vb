' Part of the Jet stand-in (see OleDb.vb): turns the Jet SQL that the program writes into SQLite's:
' DELETE *, #date# literals (MM/dd/yyyy HH:mm:ss month first, as Jet reads them) and dates written as text, & joining (Null as empty), IIF, SWITCH,
' ISNULL, NZ, MID, LEFT, RIGHT, LCASE, UCASE, LEN, CDBL/CINT/CLNG/CSTR/VAL, YEAR/MONTH/DAY, NOW,
' DATE, TOP n, LIKE's * and ?, numbers glued to keywords, and / that divides as floating point.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetSql
        Private ReadOnly FormatosFecha As String() = {"yyyy/MM/dd", "yyyy-MM-dd", "yyyy/MM/dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss", "yyyyMMdd"}

        Public Function Valor(ByVal cadena As String, ByVal clave As String) As String
            Dim m As Match = Regex.Match(cadena, "(?i)(^|;)\s*" & clave & "\s*=\s*([^;]*)")
            Return If(m.Success, m.Groups(2).Value.Trim().Replace("\"c, Path.DirectorySeparatorChar), String.Empty)
        End Function

        ' The database ships as SQL text beside the file it builds (SCIP.sql for SCIP.mdb).
        Public Sub CreaBaseDatos(ByVal archivo As String)
            Dim script As String = Path.ChangeExtension(archivo, ".sql")
            Using cn As New SqliteConnection("Data Source=" & archivo & ";Version=3")
                cn.Open()
                If File.Exists(script) Then
                    Using c As SqliteCommand = cn.CreateCommand()
                        c.CommandText = File.ReadAllText(script)
                        c.ExecuteNonQuery()
                    End Using
                End If
            End Using
        End Sub

        Public Function FechaSql(ByVal d As Date) As String
            Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
        End Function

        Private Function LeeFecha(ByVal texto As String, ByRef d As Date) As Boolean
            texto = texto.Trim()
            Return Date.TryParseExact(texto, FormatosFecha, CultureInfo.InvariantCulture, DateTimeStyles.None, d) _
                OrElse Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        End Function

        Private Function Tokens(ByVal sql As String) As List(Of String)
            Dim lista As New List(Of String)
            Dim i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                Dim j As Integer = i + 1
                If Char.IsWhiteSpace(ch) Then
                    i += 1
                    Continue While
                ElseIf ch = "'"c OrElse ch = """"c Then
                    Dim sb As New StringBuilder()
                    While j < sql.Length
                        If sql(j) = ch Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = ch Then
                                sb.Append(ch) : j += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(j)) : j += 1
                    End While
                    lista.Add("'" & sb.ToString().Replace("'", "''") & "'")
                    i = j + 1
                    Continue While
                ElseIf ch = "#"c OrElse ch = "["c Then
                    j = sql.IndexOf(If(ch = "#"c, "#"c, "]"c), i + 1) + 1
                    If j = 0 Then j = sql.Length
                ElseIf Char.IsDigit(ch) Then
                    While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                ElseIf Char.IsLetter(ch) OrElse ch = "_"c OrElse ch = "@"c Then
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                ElseIf j < sql.Length AndAlso {"<=", ">=", "<>", "!=", "||"}.Contains(sql.Substring(i, 2)) Then
                    j += 1
                End If
                lista.Add(sql.Substring(i, j - i))
                i = j
            End While
            Return lista
        End Function

        <SqliteFunction(Name:="JET", FuncType:=FunctionType.Collation)>
        Public Class OrdenRegional
            Inherits SqliteFunction

            Public Overrides Function Compare(ByVal a As String, ByVal b As String) As Integer
                Return CultureInfo.CurrentCulture.CompareInfo.Compare(a, b, CompareOptions.IgnoreCase)
            End Function
        End Class

        Public Function Traduce(ByVal sql As String, ByVal cn As SqliteConnection) As String
            Dim t As List(Of String) = Tokens(sql)
            Dim i As Integer = 0
            Dim fin As String = Nothing
            Dim r As String = Nivel(t, i, False, fin, cn)
            Return OrdenJet(r)
        End Function

        ' Jet sorts text by the regional settings (signs before digits before letters): each term
        ' of the statement's last ORDER BY outside parentheses sorts with the collation JET.
        Private Function OrdenJet(ByVal sql As String) As String
            Dim nivelActual As Integer = 0
            Dim inicio As Integer = -1
            Dim comilla As Boolean = False
            For n As Integer = 0 To sql.Length - 1
                Dim ch As Char = sql(n)
                If ch = "'"c Then comilla = Not comilla
                If comilla Then Continue For
                If ch = "("c Then nivelActual += 1
                If ch = ")"c Then nivelActual -= 1
                If nivelActual = 0 AndAlso String.Compare(sql, n, "ORDER BY ", 0, 9, StringComparison.OrdinalIgnoreCase) = 0 Then inicio = n + 9
            Next
            If inicio < 0 Then Return sql
            Dim terminos As New List(Of String)
            nivelActual = 0
            Dim actual As New Text.StringBuilder()
            For Each ch As Char In sql.Substring(inicio)
                If ch = "("c Then nivelActual += 1
                If ch = ")"c Then nivelActual -= 1
                If ch = ","c AndAlso nivelActual = 0 Then
                    terminos.Add(actual.ToString()) : actual.Clear()
                Else
                    actual.Append(ch)
                End If
            Next
            terminos.Add(actual.ToString())
            ' A compound SELECT (UNION) takes a collation only on a term that is a column number.
            Dim compuesta As Boolean = Regex.IsMatch(sql.Substring(0, inicio), "\bUNION\b", RegexOptions.IgnoreCase)
            Return sql.Substring(0, inicio) & String.Join(", ", terminos.Select(Function(x) If(compuesta AndAlso Not Regex.IsMatch(x, "^\s*\d+\b"), x.Trim(),
                Regex.Replace(x.Trim(), "^(.*?)(\s+(ASC|DESC))?(\s+LIMIT\s+\d+)?$", "$1 COLLATE JET$2$4", RegexOptions.IgnoreCase Or RegexOptions.Singleline))))
        End Function

        ' Translates the tokens of one level (up to its closing parenthesis, or a comma in a
        ' function's arguments) into units, so that & and TOP can see their neighbours.
        Private Function Nivel(ByVal t As List(Of String), ByRef i As Integer, ByVal enArgs As Boolean, ByRef fin As String, ByVal cn As SqliteConnection) As String
            Dim u As New List(Of String)
            Dim envuelveSiguiente As Boolean = False
            Dim limite As String = Nothing
            fin = Nothing
            While i < t.Count
                Dim k As String = t(i)
                ' A qualified name (alias.column, [db].[table]) is one unit.
                While (Char.IsLetter(k(0)) OrElse k(0) = "_"c OrElse k(0) = "["c) AndAlso i + 2 < t.Count AndAlso t(i + 1) = "."
                    k &= "." & t(i + 2)
                    t.RemoveRange(i + 1, 2)
                    t(i) = k
                End While
                Dim unidad As String = Nothing
                Dim avanza As Boolean = True
                If k = ")" OrElse (enArgs AndAlso k = ",") Then
                    fin = k : i += 1 : Exit While
                ElseIf k = "(" Then
                    i += 1
                    Dim f As String = Nothing
                    unidad = "(" & Nivel(t, i, False, f, cn) & ")"
                    avanza = False
                ElseIf (Char.IsLetter(k(0)) OrElse k(0) = "_"c) AndAlso i + 1 < t.Count AndAlso t(i + 1) = "(" Then
                    i += 2
                    Dim args As New List(Of String)
                    Dim f As String = ","
                    While f = "," AndAlso i < t.Count
                        Dim a As String = Nivel(t, i, True, f, cn)
                        If a <> "" OrElse f = "," Then args.Add(a)
                    End While
                    unidad = Funcion(k, args)
                    avanza = False
                ElseIf k = "." AndAlso u.Count > 0 AndAlso i + 1 < t.Count Then
                    u(u.Count - 1) &= "." & t(i + 1)
                    i += 2
                    Continue While
                ElseIf k.StartsWith("#") Then
                    Dim d As Date
                    ' A literal that misses this exact month-first form, such as one without the
                    ' time, goes to LeeFecha, which after the ISO forms reads it by the regional
                    ' settings and may take the day first; Jet reads such a literal month first.
                    unidad = If(Date.TryParseExact(k.Trim("#"c), "MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse LeeFecha(k.Trim("#"c), d), FechaSql(d), "'" & k.Trim("#"c) & "'")
                ElseIf k.StartsWith("'") Then
                    Dim d As Date
                    Dim texto As String = k.Substring(1, k.Length - 2)
                    If Regex.IsMatch(texto, "^\d{1,4}[/-]\d{1,2}[/-]\d{1,4}( \d{1,2}:\d{2}(:\d{2})?( ?[AaPp]\.? ?[Mm]\.?)?)?$") AndAlso LeeFecha(texto, d) Then
                        unidad = FechaSql(d)
                    ElseIf u.Count > 0 AndAlso u(u.Count - 1).ToUpper() = "LIKE" Then
                        ' Only * and ? are turned into % and _. Jet's # for a digit and its [ ]
                        ' character lists stay as they are, so SQLite's LIKE matches them as plain
                        ' characters.
                        unidad = k.Replace("*", "%").Replace("?", "_")
                    Else
                        unidad = k
                    End If
                ElseIf k.StartsWith("[") Then
                    unidad = JetIsam.Tabla(k, t, i, cn)
                    avanza = False
                ElseIf k = "*" AndAlso u.Count > 0 AndAlso u(u.Count - 1).ToUpper() = "DELETE" Then
                    i += 1
                    Continue While
                ElseIf k.ToUpper() = "TOP" AndAlso i + 1 < t.Count AndAlso u.Count > 0 AndAlso u(u.Count - 1).ToUpper().EndsWith("SELECT") Then
                    ' TOP n becomes LIMIT n, which stops at exactly n rows, while Jet's TOP also
                    ' returns rows tied with the last one on the ORDER BY.
                    limite = t(i + 1)
                    i += 2
                    Continue While
                ElseIf k = "/" Then
                    unidad = "* 1.0 /"
                ElseIf k = "&" Then
                    If u.Count > 0 Then u(u.Count - 1) = "IFNULL(" & u(u.Count - 1) & ",'')"
                    u.Add("||")
                    envuelveSiguiente = True
                    i += 1
                    Continue While
                Else
                    unidad = k
                End If
                If envuelveSiguiente Then unidad = "IFNULL(" & unidad & ",'')" : envuelveSiguiente = False
                u.Add(unidad)
                If avanza Then i += 1
            End While
            If limite IsNot Nothing Then u.Add("LIMIT " & limite)
            Return String.Join(" ", u)
        End Function

        Private Function Funcion(ByVal nombre As String, ByVal a As List(Of String)) As String
            Select Case nombre.ToUpper()
                Case "IIF" : Return "IIF(" & a(0) & ", " & a(1) & ", " & If(a.Count > 2, a(2), "NULL") & ")"
                Case "SWITCH"
                    Dim sb As New StringBuilder("(CASE")
                    For n As Integer = 0 To a.Count - 2 Step 2
                        sb.Append(" WHEN " & a(n) & " THEN " & a(n + 1))
                    Next
                    Return sb.Append(" END)").ToString()
                Case "ISNULL" : Return "((" & a(0) & ") IS NULL)"
                Case "NZ" : Return "IFNULL(" & a(0) & ", " & If(a.Count > 1, a(1), "''") & ")"
                Case "MID" : Return "SUBSTR(" & String.Join(", ", a) & ")"
                Case "LEFT" : Return "SUBSTR(" & a(0) & ", 1, " & a(1) & ")"
                Case "RIGHT" : Return "SUBSTR(" & a(0) & ", -(" & a(1) & "))"
                Case "LCASE" : Return "LOWER(" & a(0) & ")"
                Case "UCASE" : Return "UPPER(" & a(0) & ")"
                Case "LEN" : Return "LENGTH(" & a(0) & ")"
                ' CCUR gives a floating-point REAL here, whereas Jet's Currency is fixed point
                ' with four decimal places.
                Case "CDBL", "VAL", "CCUR" : Return "CAST(" & a(0) & " AS REAL)"
                ' SQLite's ROUND takes halves away from zero, so CINT(2.5) gives 3 here, while
                ' Jet's CInt and CLng round halves to even and give 2.
                Case "CINT", "CLNG" : Return "CAST(ROUND(" & a(0) & ") AS INTEGER)"
                Case "CSTR" : Return "CAST(" & a(0) & " AS TEXT)"
                ' The argument passes through unchanged, so no conversion to a date takes place,
                ' unlike Jet's CDate.
                Case "CDATE" : Return a(0)
                Case "YEAR" : Return "CAST(STRFTIME('%Y', " & a(0) & ") AS INTEGER)"
                Case "MONTH" : Return "CAST(STRFTIME('%m', " & a(0) & ") AS INTEGER)"
                Case "DAY" : Return "CAST(STRFTIME('%d', " & a(0) & ") AS INTEGER)"
                Case "NOW" : Return "DATETIME('now', 'localtime')"
                Case "DATE" : If a.Count = 0 Then Return "DATETIME('now', 'localtime', 'start of day')"
            End Select
            Return nombre & "(" & String.Join(", ", a) & ")"
        End Function

        ' Jet's shapes of the errors the program parses: a missing related record names the table
        ' in quotes; any other message carries no apostrophe.
        Public Function ErrorJet(ByVal ex As SqliteException, ByVal c As SqliteCommand) As Exception
            If ex.Message.Contains("FOREIGN KEY") Then
                Dim tabla As String = Nothing
                Try
                    Using tr As SqliteTransaction = c.Connection.BeginTransaction()
                        Using p As SqliteCommand = c.Connection.CreateCommand()
                            p.CommandText = "PRAGMA defer_foreign_keys = ON"
                            p.ExecuteNonQuery()
                            c.ExecuteNonQuery()
                            p.CommandText = "PRAGMA foreign_key_check"
                            Using r As SqliteDataReader = p.ExecuteReader()
                                If r.Read() Then tabla = r.GetString(2)
                            End Using
                        End Using
                        tr.Rollback()
                    End Using
                Catch
                End Try
                Return New InvalidOperationException("No se puede agregar o cambiar el registro porque se necesita un registro relacionado en la tabla '" & tabla & "'.")
            End If
            Return New InvalidOperationException(ex.Message.Replace("'", " "))
        End Function
    End Module
End Namespace
