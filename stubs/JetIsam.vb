' Part of the Jet stand-in (see OleDb.vb): the bracketed names of Jet's outside sources. A text
' file named as [Text;DATABASE=folder].[file] is read the way the Schema.ini of its folder says
' (FixedLength or Delimited(x), ColN = name type, '"' as text qualifier) into a temporary table of
' the connection, which takes its place in the statement. A plain [table] stays as it is.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Friend Module JetIsam
        Private nTabla As Integer = 0

        Public Function Tabla(ByVal k As String, ByVal t As List(Of String), ByRef i As Integer, ByVal cn As SqliteConnection) As String
            i += 1
            Dim m As Match = Regex.Match(k, "^\[Text;DATABASE=(.*)\]\.\[(.*)\]$", RegexOptions.IgnoreCase)
            If Not m.Success Then Return k
            Return TablaDeTexto(m.Groups(1).Value.Replace("\"c, Path.DirectorySeparatorChar), m.Groups(2).Value, cn)
        End Function

        Private Function TablaDeTexto(ByVal carpeta As String, ByVal archivo As String, ByVal cn As SqliteConnection) As String
            Dim formato As String = "Delimited(,)"
            Dim columnas As New List(Of String)
            Dim seccion As Boolean = False
            For Each linea As String In File.ReadAllLines(Path.Combine(carpeta, "Schema.ini"))
                Dim l As String = linea.Trim()
                If l.StartsWith("[") Then
                    seccion = String.Equals(l.Trim("["c, "]"c), archivo, StringComparison.OrdinalIgnoreCase)
                ElseIf seccion AndAlso l.Contains("=") Then
                    Dim clave As String = l.Substring(0, l.IndexOf("="c)).Trim()
                    Dim valor As String = l.Substring(l.IndexOf("="c) + 1).Trim()
                    If clave.Equals("Format", StringComparison.OrdinalIgnoreCase) Then formato = valor
                    If Regex.IsMatch(clave, "^Col\d+$", RegexOptions.IgnoreCase) Then columnas.Add(valor.Split(" "c)(0))
                End If
            Next

            Dim nombre As String = "texto" & Threading.Interlocked.Increment(nTabla)
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "CREATE TEMP TABLE " & nombre & " (" & String.Join(", ", columnas.Select(Function(x) "[" & x & "] TEXT")) & ")"
                c.ExecuteNonQuery()
                c.CommandText = "INSERT INTO " & nombre & " VALUES (" & String.Join(", ", columnas.Select(Function(x, n) "@p" & n)) & ")"
                Dim separador As Char = If(formato.StartsWith("Delimited(", StringComparison.OrdinalIgnoreCase), formato.Substring(10, 1)(0), ControlChars.NullChar)
                Using tr As SqliteTransaction = cn.BeginTransaction()
                    For Each linea As String In File.ReadAllLines(Path.Combine(carpeta, archivo), Encoding.GetEncoding(1252))
                        If linea.Trim() = String.Empty Then Continue For
                        Dim campos As List(Of String) = If(separador = ControlChars.NullChar, New List(Of String) From {linea.TrimEnd()}, Divide(linea, separador))
                        c.Parameters.Clear()
                        For n As Integer = 0 To columnas.Count - 1
                            c.Parameters.AddWithValue("@p" & n, If(n < campos.Count AndAlso campos(n) <> String.Empty, CObj(campos(n)), DBNull.Value))
                        Next
                        c.ExecuteNonQuery()
                    Next
                    tr.Commit()
                End Using
            End Using
            Return nombre
        End Function

        ' Splits a delimited line; a field between quotes may hold the separator.
        Private Function Divide(ByVal linea As String, ByVal separador As Char) As List(Of String)
            Dim campos As New List(Of String)
            Dim actual As New StringBuilder()
            Dim entreComillas As Boolean = False
            For Each ch As Char In linea
                If ch = """"c Then
                    entreComillas = Not entreComillas
                ElseIf ch = separador AndAlso Not entreComillas Then
                    campos.Add(actual.ToString().Trim())
                    actual.Clear()
                Else
                    actual.Append(ch)
                End If
            Next
            campos.Add(actual.ToString().Trim())
            Return campos
        End Function

        ' Jet turns a day written as text into a date when it goes into a date column, reading it
        ' by the regional settings; here, after an INSERT, those columns of its table get the form
        ' in which the database keeps dates.
        Public Sub FechasDeTexto(ByVal sql As String, ByVal cn As SqliteConnection)
            Dim m As Match = Regex.Match(sql, "^\s*INSERT\s+INTO\s+\[?(\w+)\]?", RegexOptions.IgnoreCase)
            If Not m.Success Then Return
            Dim columnas As New List(Of String)
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "PRAGMA table_info([" & m.Groups(1).Value & "])"
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        If r("type").ToString().ToUpperInvariant() = "DATETIME" Then columnas.Add(r("name").ToString())
                    End While
                End Using
                For Each columna As String In columnas
                    Dim cambios As New Dictionary(Of Long, String)
                    c.CommandText = "SELECT rowid, CAST([" & columna & "] AS TEXT) FROM [" & m.Groups(1).Value & "] WHERE [" & columna & "] LIKE '%/%'"
                    Using r As SqliteDataReader = c.ExecuteReader()
                        While r.Read()
                            Dim d As Date
                            If Date.TryParse(r.GetString(1), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then cambios(r.GetInt64(0)) = d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                        End While
                    End Using
                    c.CommandText = "UPDATE [" & m.Groups(1).Value & "] SET [" & columna & "] = @d WHERE rowid = @id"
                    For Each cambio In cambios
                        c.Parameters.Clear()
                        c.Parameters.AddWithValue("@d", cambio.Value)
                        c.Parameters.AddWithValue("@id", cambio.Key)
                        c.ExecuteNonQuery()
                    Next
                Next
            End Using
        End Sub
    End Module
End Namespace
