' Evaluates one comparison rule between two values already produced by queries, adds the outcome
' to a results table as a row with a severity icon, and logs failures through a shared
' dbGlobal.ErrorArchivo instance. TipoValidacion turns the rule's criticality text into a number
' and, for validation type 5, picks one of the five Verifica* methods by the operator sign. Each
' Verifica* method parses both values as Decimal. On failure it calls VerificaQuery with the
' rule's error text and then InsertaErrorArchivo; on success it calls only VerificaQuery, with
' criticality 4. The caller's DataTable is changed in place and returned, so rows accumulate
' across calls.
Imports System.Data
Imports System.Data.SqlClient
Public Class clsComparacion

    ''' <summary>
    ''' Shared by every InsertaErrorArchivo call. Each call overwrites every property it uses before
    ''' Insertar, so values from an earlier error do not carry over into the next one.
    ''' </summary>
    Dim objErrorArchivo As New dbGlobal.ErrorArchivo

    ''' <summary>
    ''' Returns dtDetalleValidacion with at most one new row. Only type 5 reaches a comparison.
    ''' Types 1 to 4, any other type and any unmatched sign return the table unchanged.
    ''' </summary>
    Public Function TipoValidacion(ByVal dtDetalleValidacion As DataTable, ByVal strSigno As String, ByVal intTipoValidacion As Integer, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable
        ' Stays 0 when the criticality text matches none of the three labels. A failing comparison
        ' then adds a row with no icon and logs error type 0.
        Dim intCriticidad As Integer = 0

        ' Matching is exact after trimming, so any difference in case or spelling falls through to
        ' 0. A lower number means more severe.
        Select Case drValidacionArchivo("tValidacionCriticidad").ToString.Trim 'SE SELECCIONA LA CRITICIDAD DE LA VALIDACION
            Case "ERROR"
                intCriticidad = 1
            Case "SEGUNDO NIVEL DE ALERTA"
                intCriticidad = 2
            Case "ALERTA"
                intCriticidad = 3
        End Select

        Select Case intTipoValidacion
            Case CInt("1")
                Select Case strSigno
                    Case "="
                    Case ">"
                    Case "<"
                    Case ">="
                    Case "<="

                End Select
            Case CInt("2")
            Case CInt("3")
            Case CInt("4")
            Case CInt("5")
                ' The sign names the condition that must hold for the first value against the
                ' second. For example, ">" with first 10 and second 12 fails because 10 <= 12.
                Select Case strSigno
                    Case "="
                        dtDetalleValidacion = VerificaIgualdad(dtDetalleValidacion, strValorPrimConsulta, strValorSegConsulta, drValidacionArchivo, drArchivoCorrecto, intCriticidad, strRutaDirectorioProyecto, cVersion, cArchivo, tSiglaEntidad, dFechaCorte)
                    Case ">"
                        dtDetalleValidacion = VerificaMayor(dtDetalleValidacion, strValorPrimConsulta, strValorSegConsulta, drValidacionArchivo, drArchivoCorrecto, intCriticidad, strRutaDirectorioProyecto, cVersion, cArchivo, tSiglaEntidad, dFechaCorte)
                    Case "<"
                        dtDetalleValidacion = VerificaMenor(dtDetalleValidacion, strValorPrimConsulta, strValorSegConsulta, drValidacionArchivo, drArchivoCorrecto, intCriticidad, strRutaDirectorioProyecto, cVersion, cArchivo, tSiglaEntidad, dFechaCorte)
                    Case ">="
                        dtDetalleValidacion = VerificaMayorIgual(dtDetalleValidacion, strValorPrimConsulta, strValorSegConsulta, drValidacionArchivo, drArchivoCorrecto, intCriticidad, strRutaDirectorioProyecto, cVersion, cArchivo, tSiglaEntidad, dFechaCorte)
                    Case "<="
                        dtDetalleValidacion = VerificaMenorIgual(dtDetalleValidacion, strValorPrimConsulta, strValorSegConsulta, drValidacionArchivo, drArchivoCorrecto, intCriticidad, strRutaDirectorioProyecto, cVersion, cArchivo, tSiglaEntidad, dFechaCorte)
                End Select
        End Select

        Return dtDetalleValidacion
    End Function

    ''' <summary>
    ''' Passes when both strings parse to equal decimals, so "5" and "5.00" match. CDec parses with
    ''' the current culture. Empty or non-numeric text throws InvalidCastException out of this
    ''' method before any row is added.
    ''' </summary>
    Public Function VerificaIgualdad(ByVal dtDetalleValidacion As DataTable, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable

        ' On failure the rule's description fills both DescripcionError and DetalleError. The row
        ' is added before the error is persisted, so if Insertar throws, the row is already in the
        ' table.
        If CDec(strValorPrimConsulta) <> CDec(strValorSegConsulta) Then 'NO SE CUMPLE LA COMPARACION
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
            ' cIdValidacion is passed as text and converted implicitly to the Decimal parameter,
            ' so a non-numeric id throws at this call.
            InsertaErrorArchivo(cVersion, cArchivo, tSiglaEntidad, dFechaCorte, intCriticidad, drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
        Else
            ' Criticality 4 marks a pass: VerificaQuery shows the OK icon and stores Tipo 4, and
            ' nothing is logged.
            intCriticidad = 4
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), "La validación está correcta.", "", drValidacionArchivo("cIdValidacion").ToString().Trim)
        End If

        Return dtDetalleValidacion

    End Function

    ''' <summary>
    ''' Requires the first value to be strictly greater. The test checks the negation (&lt;=), so
    ''' equal values fail. For example, 12 vs 10 passes and 10 vs 10 fails.
    ''' </summary>
    Public Function VerificaMayor(ByVal dtDetalleValidacion As DataTable, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable

        If CDec(strValorPrimConsulta) <= CDec(strValorSegConsulta) Then 'NO SE CUMPLE LA COMPARACION
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
            InsertaErrorArchivo(cVersion, cArchivo, tSiglaEntidad, dFechaCorte, intCriticidad, drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
        Else
            intCriticidad = 4
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), "La validación está correcta.", "", drValidacionArchivo("cIdValidacion").ToString().Trim)
        End If

        Return dtDetalleValidacion

    End Function

    ''' <summary>
    ''' Requires the first value to be strictly less. Equal values fail because the failure test is
    ''' &gt;=. For example, 3 vs 7 passes with Tipo 4.
    ''' </summary>
    Public Function VerificaMenor(ByVal dtDetalleValidacion As DataTable, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable

        If CDec(strValorPrimConsulta) >= CDec(strValorSegConsulta) Then 'NO SE CUMPLE LA COMPARACION
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
            InsertaErrorArchivo(cVersion, cArchivo, tSiglaEntidad, dFechaCorte, intCriticidad, drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
        Else
            intCriticidad = 4
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), "La validación está correcta.", "", drValidacionArchivo("cIdValidacion").ToString().Trim)
        End If

        Return dtDetalleValidacion

    End Function

    ''' <summary>
    ''' Passes when first &gt;= second; only a strictly smaller first value fails. For example, 7 vs
    ''' 7 passes and 6.99 vs 7 fails.
    ''' </summary>
    Public Function VerificaMayorIgual(ByVal dtDetalleValidacion As DataTable, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable

        If CDec(strValorPrimConsulta) < CDec(strValorSegConsulta) Then 'NO SE CUMPLE LA COMPARACION
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
            InsertaErrorArchivo(cVersion, cArchivo, tSiglaEntidad, dFechaCorte, intCriticidad, drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
        Else
            intCriticidad = 4
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), "La validación está correcta.", "", drValidacionArchivo("cIdValidacion").ToString().Trim)
        End If

        Return dtDetalleValidacion

    End Function

    ''' <summary>
    ''' Passes when first &lt;= second and fails only when the first is strictly greater. For
    ''' example, 100.01 vs 100 fails and is logged with the rule's criticality.
    ''' </summary>
    Public Function VerificaMenorIgual(ByVal dtDetalleValidacion As DataTable, ByVal strValorPrimConsulta As String, ByVal strValorSegConsulta As String, ByVal drValidacionArchivo As DataRow, ByVal drArchivoCorrecto As DataRow, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date) As DataTable

        If CDec(strValorPrimConsulta) > CDec(strValorSegConsulta) Then 'NO SE CUMPLE LA COMPARACION
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
            InsertaErrorArchivo(cVersion, cArchivo, tSiglaEntidad, dFechaCorte, intCriticidad, drValidacionArchivo("tValidacionDescripcionError").ToString(), drValidacionArchivo("cIdValidacion").ToString().Trim)
        Else
            intCriticidad = 4
            dtDetalleValidacion = VerificaQuery(dtDetalleValidacion, intCriticidad, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString(), drArchivoCorrecto("DescripcionTabla").ToString(), "La validación está correcta.", "", drValidacionArchivo("cIdValidacion").ToString().Trim)
        End If

        Return dtDetalleValidacion

    End Function

    ''' <summary>
    ''' Persists one comparison failure through the shared objErrorArchivo. Row, column, value, data
    ''' type and field description are emptied and pEsCampo is set to 0, because a comparison result
    ''' points to no single cell of the file.
    ''' </summary>
    Public Sub InsertaErrorArchivo(ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSiglaEntidad As String, ByVal dFechaCorte As Date, ByVal intCriticidad As Integer, ByVal tDescripcionError As String, ByVal cIdValidacion As Decimal)
        objErrorArchivo.pVersion = cVersion
        objErrorArchivo.pArchivo = cArchivo
        objErrorArchivo.pEntidad = tSiglaEntidad
        objErrorArchivo.pFechaCorte = dFechaCorte
        objErrorArchivo.pTipoError = intCriticidad
        objErrorArchivo.pTipoValidacion = 3 'IDENTIFICA VALIDACION TIPO COMPARACION
        objErrorArchivo.pFila = ""
        objErrorArchivo.pColumna = ""
        objErrorArchivo.pCampoValor = ""
        objErrorArchivo.pTipoDato = ""
        objErrorArchivo.pDescripcionCampo = ""
        objErrorArchivo.pDescripcionError = tDescripcionError
        objErrorArchivo.pValidacion = cIdValidacion
        objErrorArchivo.pEsCampo = 0
        objErrorArchivo.Insertar()
    End Sub

    ''' <summary>
    ''' Builds one row from dtDetalleValidacion's own schema. The table must already have the
    ''' columns Imagen, NombreArchivo, NombreTabla, DescripcionError, DetalleError and Tipo, or the
    ''' string indexer throws ArgumentException.
    ''' </summary>
    Public Function VerificaQuery(ByVal dtDetalleValidacion As DataTable, ByVal intCriticidad As Integer, ByVal strRutaDirectorioProyecto As String, ByVal NombreArchivo As String, ByVal NombreTabla As String, ByVal DescripcionError As String, ByVal DetalleError As String, ByVal cIdValidacion As Decimal) As DataTable

        Try

            Dim drDetalleValidacion As DataRow

            drDetalleValidacion = dtDetalleValidacion.NewRow()

            Dim ArchivoImagen As Byte()

            ' The icon is chosen by criticality 1 to 4; any other value leaves Imagen unset. Paths
            ' are built by plain concatenation, so strRutaDirectorioProyecto must end with a
            ' directory separator, as in "proj\" + "Error.ico".
            Select Case intCriticidad
                Case CInt("1")
                    ArchivoImagen = ReadBinaryFile(strRutaDirectorioProyecto + "Error.ico")
                    drDetalleValidacion("Imagen") = ArchivoImagen

                Case CInt("2")
                    ArchivoImagen = ReadBinaryFile(strRutaDirectorioProyecto + "Warning4.ico")
                    drDetalleValidacion("Imagen") = ArchivoImagen

                Case CInt("3")
                    ArchivoImagen = ReadBinaryFile(strRutaDirectorioProyecto + "Warning.ico")
                    drDetalleValidacion("Imagen") = ArchivoImagen

                Case CInt("4")
                    ArchivoImagen = ReadBinaryFile(strRutaDirectorioProyecto + "button_ok.ico")
                    drDetalleValidacion("Imagen") = ArchivoImagen

            End Select

            drDetalleValidacion("NombreArchivo") = NombreArchivo.ToString
            drDetalleValidacion("NombreTabla") = NombreTabla.ToString
            drDetalleValidacion("DescripcionError") = DescripcionError.ToString 'DESCRIPCION DENTRO DE LA TABLA
            drDetalleValidacion("DetalleError") = DetalleError.ToString 'DETALLE QUE MUESTRA EL GRID
            ' Tipo stores the numeric criticality, with 4 for a passing rule.
            drDetalleValidacion("Tipo") = intCriticidad
            dtDetalleValidacion.Rows.Add(drDetalleValidacion)
            ' AcceptChanges marks every row of the table as Unchanged, so GetChanges or an adapter
            ' update afterwards will not see these rows as added.
            dtDetalleValidacion.AcceptChanges()

            Return dtDetalleValidacion

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns the whole file as bytes, or Nothing when the file does not exist or when opening or
    ''' reading throws. The array is sized from fs.Length through CInt, so a length beyond Integer
    ''' range throws OverflowException, which is caught and yields Nothing.
    ''' </summary>
    Private Function ReadBinaryFile(ByVal fileName As String) As Byte()
        Dim bytesRead() As Byte
        If Not System.IO.File.Exists(fileName) Then Return Nothing

        Dim fs As System.IO.FileStream = Nothing
        Try
            fs = New System.IO.FileStream(fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ReDim bytesRead(CInt(fs.Length) - 1)
            fs.Read(bytesRead, 0, CInt(fs.Length))
            fs.Close()
            Return bytesRead

        Catch ex As Exception
            ' Closes the stream on the error path as well. The exception is swallowed and Nothing
            ' is returned.
            If fs IsNot Nothing Then fs.Close()
            Return Nothing
        End Try

    End Function

#Region " METODOS PRIVADOS "

#End Region

End Class
