' Part of the Jet stand-in (see OleDb.vb): the bracketed names of Jet's outside sources. A text
' file named as [Text;DATABASE=folder].[file] is read the way the Schema.ini of its folder says
' (FixedLength or Delimited(x), ColN = name type, '"' as text qualifier) into a temporary table of
' the connection, which takes its place in the statement; so is a sheet [name$] of the workbook an
' Excel connection names (first row the column names, every value as text, read with ExcelDataReader).
' [MS Access;Database=file].[table] is the table of that database, attached to the connection. A
' plain [table] stays as it is.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports ExcelDataReader
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Friend Module JetIsam
        Private nTabla As Integer = 0

        ' The workbook of each Excel connection.
        Friend ReadOnly Libros As New Runtime.CompilerServices.ConditionalWeakTable(Of SqliteConnection, String)

        Public Function Tabla(ByVal k As String, ByVal t As List(Of String), ByRef i As Integer, ByVal cn As SqliteConnection) As String
            i += 1
            Dim libro As String = Nothing
            If k.EndsWith("$]") AndAlso Libros.TryGetValue(cn, libro) Then Return TablaDeHoja(libro, k.Substring(1, k.Length - 3), cn)
            Dim a As Match = Regex.Match(k, "^\[MS Access;Database=([^;\]]*)[^\]]*\]\.(\[.*\])$", RegexOptions.IgnoreCase)
            If a.Success Then Return BaseAdjunta(a.Groups(1).Value.Trim().Replace("\"c, Path.DirectorySeparatorChar), cn) & "." & a.Groups(2).Value
            Dim m As Match = Regex.Match(k, "^\[Text;DATABASE=(.*)\]\.\[(.*)\]$", RegexOptions.IgnoreCase)
            If Not m.Success Then Return k
            Return TablaDeTexto(m.Groups(1).Value.Replace("\"c, Path.DirectorySeparatorChar), m.Groups(2).Value, cn)
        End Function

        Private Function BaseAdjunta(ByVal archivo As String, ByVal cn As SqliteConnection) As String
            If Not File.Exists(archivo) Then JetSql.CreaBaseDatos(archivo)
            Dim nombre As String = "base" & Threading.Interlocked.Increment(nTabla)
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "ATTACH DATABASE @archivo AS " & nombre
                c.Parameters.AddWithValue("@archivo", archivo)
                c.ExecuteNonQuery()
            End Using
            Return nombre
        End Function

        Private Function TablaDeHoja(ByVal libro As String, ByVal hoja As String, ByVal cn As SqliteConnection) As String
            Using flujo As FileStream = File.Open(libro, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using lector As IExcelDataReader = ExcelReaderFactory.CreateReader(flujo)
                    Do
                        If String.Equals(lector.Name, hoja, StringComparison.OrdinalIgnoreCase) AndAlso lector.Read() Then
                            Dim columnas As New List(Of String)
                            For n As Integer = 0 To lector.FieldCount - 1
                                columnas.Add(Convert.ToString(lector.GetValue(n)).Trim())
                            Next
                            Dim filas As New List(Of List(Of Object))
                            While lector.Read()
                                Dim fila As New List(Of Object)
                                For n As Integer = 0 To columnas.Count - 1
                                    fila.Add(TextoDeCelda(lector.GetValue(n)))
                                Next
                                filas.Add(fila)
                            End While
                            Return TablaTemporal(columnas, filas, cn)
                        End If
                    Loop While lector.NextResult()
                End Using
            End Using
            Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & hoja & "$'.")
        End Function

        ' As Jet gives a sheet's cells with IMEX=1 and "." as the decimal separator: dates by the
        ' regional settings.
        Private Function TextoDeCelda(ByVal valor As Object) As Object
            If valor Is Nothing OrElse Convert.ToString(valor, CultureInfo.InvariantCulture) = String.Empty Then Return DBNull.Value
            If TypeOf valor Is Date Then Return CDate(valor).ToString("d", CultureInfo.CurrentCulture)
            Return Convert.ToString(valor, CultureInfo.InvariantCulture)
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

            Dim separador As Char = If(formato.StartsWith("Delimited(", StringComparison.OrdinalIgnoreCase), formato.Substring(10, 1)(0), ControlChars.NullChar)
            Dim filas As New List(Of List(Of Object))
            For Each linea As String In File.ReadAllLines(Path.Combine(carpeta, archivo), Encoding.GetEncoding(1252))
                If linea.Trim() = String.Empty Then Continue For
                Dim campos As List(Of String) = If(separador = ControlChars.NullChar, New List(Of String) From {linea.TrimEnd()}, Divide(linea, separador))
                filas.Add(columnas.Select(Function(x, n) If(n < campos.Count AndAlso campos(n) <> String.Empty, CObj(campos(n)), DBNull.Value)).ToList())
            Next
            Return TablaTemporal(columnas, filas, cn)
        End Function

        ' A temporary table of text columns with these rows, named for the statement.
        Private Function TablaTemporal(ByVal columnas As List(Of String), ByVal filas As List(Of List(Of Object)), ByVal cn As SqliteConnection) As String
            Dim nombre As String = "texto" & Threading.Interlocked.Increment(nTabla)
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "CREATE TEMP TABLE " & nombre & " (" & String.Join(", ", columnas.Select(Function(x) "[" & x & "] TEXT")) & ")"
                c.ExecuteNonQuery()
                c.CommandText = "INSERT INTO " & nombre & " VALUES (" & String.Join(", ", columnas.Select(Function(x, n) "@p" & n)) & ")"
                Using tr As SqliteTransaction = cn.BeginTransaction()
                    For Each fila In filas
                        c.Parameters.Clear()
                        For n As Integer = 0 To columnas.Count - 1
                            c.Parameters.AddWithValue("@p" & n, fila(n))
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
            Dim m As Match = Regex.Match(sql, "^\s*INSERT\s+INTO\s+((?:\w+\.)?)\[?(\w+)\]?", RegexOptions.IgnoreCase)
            ' Only rows read from a file or a sheet (a temporary table of TablaTemporal) bring such text.
            If Not m.Success OrElse Not Regex.IsMatch(sql, "\bFROM\s+texto\d+\b", RegexOptions.IgnoreCase) Then Return
            Dim tabla As String = m.Groups(1).Value & "[" & m.Groups(2).Value & "]"
            Dim columnas As New List(Of String)
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "PRAGMA " & m.Groups(1).Value & "table_info([" & m.Groups(2).Value & "])"
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        If r("type").ToString().ToUpperInvariant() = "DATETIME" Then columnas.Add(r("name").ToString())
                    End While
                End Using
                For Each columna As String In columnas
                    Dim cambios As New Dictionary(Of Long, String)
                    c.CommandText = "SELECT rowid, CAST([" & columna & "] AS TEXT) FROM " & tabla & " WHERE [" & columna & "] LIKE '%/%'"
                    Using r As SqliteDataReader = c.ExecuteReader()
                        While r.Read()
                            Dim d As Date
                            If Date.TryParse(r.GetString(1), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then cambios(r.GetInt64(0)) = d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                        End While
                    End Using
                    c.CommandText = "UPDATE " & tabla & " SET [" & columna & "] = @d WHERE rowid = @id"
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
