Imports System.Data.OleDb
Imports System.Globalization
#Region "dbGlobal 2"
''' <summary>
''' Wraps a clsGlobal helper and turns each call into a hand-built SQL string. Queries go through
''' GetDataTable and return a DataTable. Inserts, updates and deletes go through AddDelUpdRegistro.
''' Text values are quoted through EscapaTexto, and numbers are concatenated as they are.
''' </summary>
Public Class dbGlobal
    ''' <summary>
    ''' Each dbGlobal instance, including each nested ErrorArchivo, gets its own clsGlobal, and
    ''' every method below runs its SQL through it.
    ''' </summary>
    Private objGlobal As New clsGlobal()

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal by doubling each apostrophe, so l'eau
    ''' becomes l''eau. Nothing becomes an empty string, so a null parameter is stored as '' and not
    ''' as NULL.
    ''' </summary>
    Private Shared Function EscapaTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return String.Empty
        Return valor.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Runs the caller's statement as it is, without a transaction; the text must already be
    ''' complete, valid SQL.
    ''' </summary>
    Public Sub ActualizaRegistroEncaje(ByVal strConsulta As String)
        Call Me.objGlobal.AddDelUpdRegistro(strConsulta)
    End Sub

    ''' <summary>
    ''' Passes the caller's SELECT straight to GetDataTable and returns its table without checking
    ''' it.
    ''' </summary>
    Public Function ObtieneEncaje(ByVal strConsulta As String) As DataTable
        Dim dtDatos As DataTable
        dtDatos = Me.objGlobal.GetDataTable(strConsulta)
        Return dtDatos
    End Function
    ''' <summary>
    ''' Returns the first row of the query's result. An empty result makes Rows(0) throw, and the
    ''' Catch turns that, or any other failure in the query, into Nothing, so callers must test for
    ''' Nothing.
    ''' </summary>
    Public Function GetConsultaSimple(ByVal strConsulta As String) As DataRow

        Try
            GetConsultaSimple = Me.objGlobal.GetDataTable(strConsulta).Rows(0)
            Return GetConsultaSimple
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Takes an optional OleDbTransaction so the insert can share a transaction the caller already
    ''' opened; with Nothing it runs on its own.
    ''' </summary>
    Public Sub InsertarFecha(ByVal dFHabil As Date, Optional ByVal oTrans As OleDbTransaction = Nothing)

        Dim sSql As String
        ' The & operator turns the Date into text with the current culture's format before it is
        ' quoted, so the stored text depends on the machine's regional settings.
        sSql = "INSERT INTO mcvrFechaHabil(fhabil) " & _
               "VALUES('" & dFHabil & "')"

        Call Me.objGlobal.AddDelUpdRegistro(sSql, oTrans)

    End Sub

    ''' <summary>
    ''' Removes the mcvrFechaHabil rows equal to the given date. Date and time must both match,
    ''' because the literal carries hours, minutes and seconds.
    ''' </summary>
    Public Sub EliminarFecha(ByVal dFHabil As Date, Optional ByVal oTrans As OleDbTransaction = Nothing)

        Dim sSql As String
        ' The date is written with the invariant culture as MM/dd/yyyy HH:mm:ss between # signs,
        ' so the literal reads month first whatever the current culture is.
        sSql = "DELETE FROM mcvrFechaHabil WHERE fhabil = #" & dFHabil.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
        Call Me.objGlobal.AddDelUpdRegistro(sSql, oTrans)

    End Sub
    ''' <summary>
    ''' Runs any statement passed in, outside a transaction.
    ''' </summary>
    Public Sub EjecutaConsultas(ByVal sql As String)
        Call Me.objGlobal.AddDelUpdRegistro(sql)
    End Sub

    ''' <summary>
    ''' Returns a one-row table whose Contador column holds the number of non-null fhabil values; an
    ''' empty table still yields one row holding 0.
    ''' </summary>
    Public Function ContadorFecha() As DataTable

        Dim sSql As String
        sSql = "SELECT COUNT(VRFH.fhabil) AS Contador FROM mcvrFechaHabil AS VRFH"
        Dim dtDatos As DataTable
        dtDatos = Me.objGlobal.GetDataTable(sSql)

        Return dtDatos

    End Function

    ''' <summary>
    ''' Lists every fhabil value in no set order, since the SELECT has no ORDER BY.
    ''' </summary>
    Public Function ListaFecha() As DataTable
        Dim sSql As String
        sSql = "SELECT VRFH.fhabil AS fhabil FROM mcvrFechaHabil AS VRFH"
        Dim dtDatos As DataTable
        dtDatos = Me.objGlobal.GetDataTable(sSql)

        Return dtDatos

    End Function

    ''' <summary>
    ''' Inserts one mctrEntidad row. The integer parameters go in unquoted; the text parameters are
    ''' escaped and quoted. Passing oTrans lets this insert commit or roll back with the caller's
    ''' other statements.
    ''' </summary>
    Public Sub InsertaEntidad(ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, ByVal CodigoEnvio As String, ByVal tDetalleEntidad As String, ByVal cTipoEntidad As String, ByVal cTipoPersona As Integer, ByVal bEsEmisor As Integer, ByVal bEsAuditor As Integer, ByVal bFondoInversionAbierto As Integer, ByVal cSAFI As Integer, ByVal tSAFI As String, ByVal bEntidadSeleccionada As Integer, ByVal dFechaCreacion As Date, Optional ByVal oTrans As OleDbTransaction = Nothing)
        ' dFechaCreacion is quoted after the & operator's culture-dependent conversion, like
        ' InsertarFecha, and not as a # literal.
        Dim strSql As String =
            "INSERT INTO mctrEntidad(cEntidad, cCodigoEntidad, tSiglaEntidad, CodigoEnvio, tDetalleEntidad, cTipoEntidad, cTipoPersona, bEsEmisor, bEsAuditor, bFondoInversionAbierto, cSAFI, tSAFI, bEntidadSeleccionada, dFechaCreacion) " & _
            "VALUES(" & cEntidad & ", '" & EscapaTexto(cCodigoEntidad) & "', '" & EscapaTexto(tSiglaEntidad) & "', '" & EscapaTexto(CodigoEnvio) & "', '" & EscapaTexto(tDetalleEntidad) & "', '" & EscapaTexto(cTipoEntidad) & "', " & _
            cTipoPersona & ", " & bEsEmisor & ", " & bEsAuditor & ", " & bFondoInversionAbierto & ", " & cSAFI & ", '" & EscapaTexto(tSAFI) & "', " & bEntidadSeleccionada & ", '" & dFechaCreacion & "')"

        Call Me.objGlobal.AddDelUpdRegistro(strSql, oTrans)

    End Sub

    ''' <summary>
    ''' Overwrites every column except the key of the mctrEntidad row whose cEntidad matches. When
    ''' no row matches, the statement changes nothing, and no error is raised here.
    ''' </summary>
    Public Sub ActualizaEntidad(ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, ByVal CodigoEnvio As String, ByVal tDetalleEntidad As String, ByVal cTipoEntidad As String, ByVal cTipoPersona As Integer, ByVal bEsEmisor As Integer, ByVal bEsAuditor As Integer, ByVal bFondoInversionAbierto As Integer, ByVal cSAFI As Integer, ByVal tSAFI As String, ByVal bEntidadSeleccionada As Integer, ByVal dFechaCreacion As Date, Optional ByVal oTrans As OleDbTransaction = Nothing)
        ' The column list follows the same order and quoting as InsertaEntidad, so a change to one
        ' statement usually needs the same change in the other.
        Dim strSQl As String =
            "UPDATE mctrEntidad " & _
            "SET cCodigoEntidad = '" & EscapaTexto(cCodigoEntidad) & "', " & _
            "tSiglaEntidad = '" & EscapaTexto(tSiglaEntidad) & "', CodigoEnvio = '" & EscapaTexto(CodigoEnvio) & "',tDetalleEntidad='" & EscapaTexto(tDetalleEntidad) & "', " & _
            "cTipoEntidad = '" & EscapaTexto(cTipoEntidad) & "', " & _
            "cTipoPersona = " & cTipoPersona & ", " & _
            "bEsEmisor = " & bEsEmisor & ", " & _
            "bEsAuditor = " & bEsAuditor & "," & _
            "bFondoInversionAbierto = " & bFondoInversionAbierto & ", " & _
            "cSAFI = " & cSAFI & ", " & _
            "tSAFI = '" & EscapaTexto(tSAFI) & "', " & _
            "bEntidadSeleccionada = " & bEntidadSeleccionada & ", " & _
            "dFechaCreacion = '" & dFechaCreacion & "' WHERE cEntidad = " & cEntidad

        Call Me.objGlobal.AddDelUpdRegistro(strSQl, oTrans)

    End Sub

    ''' <summary>
    ''' Records which entity a version/file pair belongs to, with the user and the modification
    ''' time.
    ''' </summary>
    Public Sub InsertaArchivoEntidad(ByVal cVersion As Integer, ByVal cArchivo As Integer, _
                                     ByVal cTipoEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, _
                                     ByVal cEntidad As Integer, ByVal tUsuario As String, ByVal dUltimaModificacion As Date)

        Dim strSql As String = "INSERT INTO mctrArchivoEntidad(cVersion, cArchivo, cTipoEntidad, cCodigoEntidad, tSiglaEntidad, cEntidad, tUsuario, dUltimaModificacion) " & _
                          "VALUES(" & cVersion & ", " & cArchivo & ", '" & EscapaTexto(cTipoEntidad) & "', '" & EscapaTexto(cCodigoEntidad) & "', '" & EscapaTexto(tSiglaEntidad) & "', " & cEntidad & ", '" & EscapaTexto(tUsuario) & "', '" & dUltimaModificacion & "')"

        ' No transaction parameter is offered here, so this insert always commits on its own.
        Call Me.objGlobal.AddDelUpdRegistro(strSql)

    End Sub

    ''' <summary>
    ''' Fecha is placed unquoted, so the caller must pass a ready SQL literal or expression for that
    ''' column. Tipo is upper-cased, so 'c' is stored as 'C'.
    ''' </summary>
    Public Sub InsertaTipoCambio(ByVal Fecha As String, ByVal Tipo As Char, ByVal Monto As Double)
        ' Monto is formatted with the invariant culture so the decimal separator is always a dot,
        ' e.g. 3.75 becomes 3.75 even where the culture uses a comma.
        Dim strSql As String = "INSERT INTO TipoCambioDolar(Fecha, Tipo, Monto) " & _
                               "VALUES(" & Fecha & ", '" & Tipo.ToString.ToUpper & "', " & Monto.ToString(CultureInfo.InvariantCulture) & ")"

        Call Me.objGlobal.AddDelUpdRegistro(strSql)

    End Sub

    ''' <summary>
    ''' Updates Tipo and Monto of the TipoCambioDolar rows whose Fecha equals the literal passed in,
    ''' which the caller must format the same way as for InsertaTipoCambio.
    ''' </summary>
    Public Sub ActualizaTipoCambio(ByVal Fecha As String, ByVal Tipo As Char, ByVal Monto As Double)
        ' Here Monto goes through the & operator's default conversion, which follows the current
        ' culture, unlike the invariant formatting used on insert.
        Dim strSql As String = "UPDATE TipoCambioDolar SET " & _
                                "Tipo = '" & Tipo.ToString.ToUpper & "',  Monto = " & Monto & _
                               " WHERE Fecha = " & Fecha
        Call Me.objGlobal.AddDelUpdRegistro(strSql)

    End Sub

    ''' <summary>
    ''' Returns nOrden, field name and tFormatoFecha for the fields of one version and file that
    ''' have cTipoDato 3, ordered by nOrden. It is the same cTipoDato filter that
    ''' ObtieneValidaFechaEnvio uses.
    ''' </summary>
    Public Function GetObtieneFormatoFecha(ByVal cVersion As Integer, ByVal cArchivo As Integer) As DataTable

        Dim dtDatos As DataTable
        Dim sSql As String

        sSql = "SELECT FAR.nOrden, FAR.tNombreCampo, FAR.tFormatoFecha " & _
               "FROM mctrFormatoArchivo AS FAR WHERE FAR.cTipoDato = 3 AND FAR.cVersion = " & cVersion & _
               " AND FAR.cArchivo = " & cArchivo & " ORDER BY FAR.nOrden"

        dtDatos = Me.objGlobal.GetDataTable(sSql)

        Return dtDatos

    End Function

    ''' <summary>
    ''' Returns the group's name and abbreviation next to the requested periodicity code for one
    ''' version.
    ''' </summary>
    Public Function ObtieneGrupoPeriodicidad(ByVal cGrupo As Integer, ByVal cVersion As Integer, ByVal cPeriodicidad As Integer) As DataTable
        Dim dt As DataTable
        Dim strSql As String

        ' mctrPeriodicidad is not joined to the other tables, only filtered by code, so it adds
        ' the same cPeriodicidad to every row. DISTINCT collapses the repeats that come from the
        ' group having several mctrArchivoGrupo rows.
        strSql = "SELECT DISTINCT TGR.cGrupo, TPE.cPeriodicidad, TGR.tGrupoNombre, TGR.tGrupoSigla " & _
                 "FROM mctrPeriodicidad AS TPE, mctrArchivoGrupo AS TAG, mctrGrupo AS TGR " & _
                 "WHERE TAG.cGrupo = TGR.cGrupo AND TAG.cGrupo = " & cGrupo & " AND TPE.cPeriodicidad = " & cPeriodicidad & " AND TAG.cVersion = " & cVersion

        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function

    ''' <summary>
    ''' Lists the version codes and names; DISTINCT drops repeated pairs.
    ''' </summary>
    Public Function ObtieneVersion() As DataTable
        Dim dt As DataTable
        Dim strSql As String

        strSql = "SELECT DISTINCT TVER.cVersion, TVER.tVersion " & _
                 "FROM mctrVersion AS TVER"

        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function
    'obtiene el tNombreCampo, tFormatoFecha comparando el tNombreCampo, cArchivo, tTablaDeDatos
    Public Function ObtieneValidaFechaEnvio(ByVal strNombreTabla As String, ByVal intcArchivo As Integer) As DataTable
        ' Finds the fields of the file stored in strNombreTabla that are flagged
        ' bFechaDelPeriodoDeEnvio = 1 with cTipoDato 3, together with their tFormatoFecha.
        ' ObtieneCondicionWhere turns these into date conditions.
        Dim dt As DataTable
        Dim strSql As String

        strSql = "SELECT DISTINCT TARC.tArchivo, TARC.tTablaDeDatos, TFAR.tNombreCampo, TFAR.tDescripcionCampo, TFAR.tFormatoFecha " & _
                 "FROM mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR " & _
                 "WHERE TARC.cVersion = TFAR.cVersion And TARC.cArchivo = TFAR.cArchivo And TARC.cArchivo = " & intcArchivo & _
                       "And TARC.tTablaDeDatos = '" & EscapaTexto(strNombreTabla) & _
                       "' And TFAR.bFechaDelPeriodoDeEnvio = 1 And TFAR.cTipoDato = 3"

        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function
    'obtiene los datos tArchivo, tTablaDeDatos, tNombreCampo... validando el valor unico
    Public Function ObtieneValidaUnicoValorCampo(ByVal strNombreTabla As String, ByVal intcArchivo As Integer) As DataTable
        ' Returns the unique-flagged fields of the file that are neither send-period date fields
        ' nor tied to an entity column through tValidaCampo. A tValidaCampo that is NULL or only
        ' blanks counts as empty.
        Dim dt As DataTable
        Dim strSql As String

        strSql = "SELECT DISTINCT TARC.tArchivo, TARC.tTablaDeDatos, TFAR.tNombreCampo, TFAR.tDescripcionCampo, TTDA.tTipoDato " & _
                 "FROM mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR, mctrTipoDato AS TTDA " & _
                 "WHERE TARC.cVersion = TFAR.cVersion And TARC.cArchivo = TFAR.cArchivo And TARC.tTablaDeDatos = '" & EscapaTexto(strNombreTabla) & _
                        "' And TARC.cArchivo = " & intcArchivo & " And TFAR.bUnico = 1 And TFAR.bFechaDelPeriodoDeEnvio = 0 And (TFAR.tValidaCampo IS NULL Or LTRIM(RTRIM(TFAR.tValidaCampo)) = '') " & _
                        "And TFAR.cTipoDato = TTDA.cTipoDato"


        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function

    ''' <summary>
    ''' Returns every field flagged bUnico = 1, with no exclusions, ordered by nOrden. nOrden is in
    ''' the select list because DISTINCT needs the ORDER BY column among the selected ones.
    ''' </summary>
    Public Function ObtieneValidaValorUnicoCampo(ByVal strNombreTabla As String, ByVal intcArchivo As Integer) As DataTable
        Dim dt As DataTable
        Dim strSql As String

        strSql = "SELECT DISTINCT TFAR.nOrden, TARC.tArchivo, TARC.tTablaDeDatos, TFAR.tNombreCampo, TFAR.tDescripcionCampo, TTDA.tTipoDato " & _
                 "FROM mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR, mctrTipoDato AS TTDA " & _
                 "WHERE TARC.cVersion = TFAR.cVersion And TARC.cArchivo = TFAR.cArchivo And TARC.tTablaDeDatos = '" & EscapaTexto(strNombreTabla) & _
                        "' And TARC.cArchivo = " & intcArchivo & " And TFAR.bUnico = 1 " & _
                        "And TFAR.cTipoDato = TTDA.cTipoDato ORDER BY TFAR.nOrden"
        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function

    ''' <summary>
    ''' Returns only the fields whose tValidaCampo is filled in, which is the complement of the
    ''' tValidaCampo filter in ObtieneValidaUnicoValorCampo. tValidaCampo names a column of
    ''' mctrEntidad that ObtieneCondicionWhere reads.
    ''' </summary>
    Public Function ObtieneValidaCampoEntidad(ByVal strNombreTabla As String, ByVal intcArchivo As Integer) As DataTable
        Dim dt As DataTable
        Dim strSql As String

        strSql = "SELECT DISTINCT TARC.tArchivo, TARC.tTablaDeDatos, TFAR.tNombreCampo, TFAR.tDescripcionCampo, TFAR.tValidaCampo, TFAR.cTipoDato, TTDA.tTipoDato " & _
                 "FROM mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR, mctrTipoDato AS TTDA " & _
                 "WHERE TARC.cVersion = TFAR.cVersion And TARC.cArchivo = TFAR.cArchivo And TARC.tTablaDeDatos = '" & EscapaTexto(strNombreTabla) & _
                        "' And TARC.cArchivo = " & intcArchivo & " And (TFAR.tValidaCampo IS NOT NULL And LTRIM(RTRIM(TFAR.tValidaCampo)) <> '') " & _
                        "And TFAR.cTipoDato = TTDA.cTipoDato"

        dt = objGlobal.GetDataTable(strSql)

        Return dt
    End Function

    ''' <summary>
    ''' Reads one column of the entity row, chosen by name at run time, and returns it trimmed. If
    ''' no entity has that cEntidad, Rows(0) throws.
    ''' </summary>
    Public Function ObtieneValorValidaEntidad(ByVal tCampoValidaEntidad As String, ByVal cEntidad As Integer) As String

        Dim dt As DataTable
        Dim strSql As String

        ' The column name is concatenated into the SELECT, so it must be a real mctrEntidad
        ' column; it is read back under the same name below.
        strSql = "SELECT DISTINCT ENT." & tCampoValidaEntidad & " " & _
                 "FROM mctrEntidad AS ENT WHERE ENT.cEntidad = " & cEntidad
        dt = objGlobal.GetDataTable(strSql)
        Dim strCampoEntidad As String = dt.Rows(0).Item(tCampoValidaEntidad).ToString.Trim()
        ObtieneValorValidaEntidad = strCampoEntidad
        Return ObtieneValorValidaEntidad

    End Function

    ''' <summary>
    ''' Passes arbitrary SQL to GetDataTable and returns the table as it comes back.
    ''' </summary>
    Public Function ObtieneConsultaGeneral(ByVal sqlConsulta As String) As DataTable
        Return Me.objGlobal.GetDataTable(sqlConsulta)
    End Function
    'Obtiene la(s) condiciones asociada(s) al vaor unico del archivo
    Public Function ObtieneCondicionWhere(ByVal strNombreTabla As String, ByVal dFechaCorte As Date, ByVal tSiglaEntidad As String, ByVal cArchivo As Integer, ByVal cEntidad As Integer) As String

        ' Builds a WHERE fragment, without the WHERE keyword, that matches the unique-value rows
        ' of one entity and cutoff date in the file's data table. The result is an empty string
        ' when neither metadata query returns rows.
        Dim strReturn As String = String.Empty
        Dim dtValidaCampo As DataTable
        Dim dtValidaFechaEnvio As DataTable
        Dim dtStatic As DataTable
        Dim strCampoValidaEntidad As String = String.Empty
        Dim strValorValidaEntidad As String = String.Empty
        Dim strCampoFecha As String = String.Empty
        Dim strFormatoCampoFecha As String = String.Empty
        Dim strValorFechaCorte As String = String.Empty

        ' The entity row supplies values only through the columns it selects (tSiglaEntidad,
        ' cEntidad, cCodigoEntidad, cTipoEntidad, CodigoEnvio). A tValidaCampo naming any other
        ' column, or an entity with no row, makes the lookup below throw.
        dtStatic = ObtieneCodigoEntidad(cEntidad)
        dtValidaCampo = ObtieneValidaCampoEntidad(strNombreTabla, cArchivo)
        If dtValidaCampo IsNot Nothing Then
            If dtValidaCampo.Rows.Count > 0 Then
                For Each item As DataRow In dtValidaCampo.Rows
                    ' tValidaCampo picks the entity column to read the value from; tNombreCampo,
                    ' read afterwards, is the data-table column the condition is written against.
                    strCampoValidaEntidad = item("tValidaCampo").ToString().Trim
                    strValorValidaEntidad = String.Empty
                    ' Rows(0) assumes the entity exists, so it is only reached when at least one
                    ' validation field is defined.
                    strValorValidaEntidad = dtStatic.Rows(0).Item(strCampoValidaEntidad).ToString()
                    strCampoValidaEntidad = item("tNombreCampo").ToString().Trim
                    If strReturn = String.Empty Then
                        ' cTipoDato 2 is written unquoted; any other type is escaped and quoted.
                        ' For example, tNombreCampo CodEnt with entity value 123 gives CodEnt=123
                        ' when the type is 2, and CodEnt='123' otherwise. Later conditions are
                        ' joined with " And ".
                        If CInt(item("cTipoDato").ToString()) = 2 Then 'si es numerico
                            strReturn &= strCampoValidaEntidad & "=" & strValorValidaEntidad
                        Else
                            strReturn &= strCampoValidaEntidad & "='" & EscapaTexto(strValorValidaEntidad) & "'"
                        End If
                    Else
                        If CInt(item("cTipoDato").ToString()) = 2 Then 'si es numerico
                            strReturn &= " And " & strCampoValidaEntidad & "=" & strValorValidaEntidad
                        Else
                            strReturn &= " And " & strCampoValidaEntidad & "='" & EscapaTexto(strValorValidaEntidad) & "'"
                        End If
                    End If
                Next
            End If
        End If
        ' Date conditions are appended after the entity conditions, using the same empty-check, so
        ' the first condition never starts with And.
        dtValidaFechaEnvio = ObtieneValidaFechaEnvio(strNombreTabla, cArchivo)
        If dtValidaFechaEnvio IsNot Nothing Then
            If dtValidaFechaEnvio.Rows.Count > 0 Then
                For Each item As DataRow In dtValidaFechaEnvio.Rows
                    strCampoValidaEntidad = item("tNombreCampo").ToString()
                    strFormatoCampoFecha = item("tFormatoFecha").ToString()
                    ' The cutoff is written with the field's own tFormatoFecha, so yyyyMMdd gives
                    ' eight digits between # signs. Separators in the format follow the current
                    ' culture.
                    strValorFechaCorte = dFechaCorte.ToString(strFormatoCampoFecha)
                    If strReturn = String.Empty Then
                        strReturn &= strCampoValidaEntidad & "=#" & strValorFechaCorte & "#"
                    Else
                        strReturn &= " And " & strCampoValidaEntidad & "=#" & strValorFechaCorte & "#"
                    End If
                Next
            End If
        End If
        ' The caller must add WHERE itself, and must handle the empty string returned when no
        ' conditions exist.
        Return strReturn
    End Function

    ''' <summary>
    ''' Returns the entity's identifying columns; ObtieneCondicionWhere reads its first row by the
    ''' column names given in tValidaCampo.
    ''' </summary>
    Public Function ObtieneCodigoEntidad(ByVal cEntidad As Integer) As DataTable

        Dim dt As DataTable
        Dim strSql As String

        ' An unknown cEntidad gives an empty table, not Nothing.
        strSql = "SELECT DISTINCT tSiglaEntidad, cEntidad, cCodigoEntidad, cTipoEntidad, CodigoEnvio " & _
                 "FROM mctrEntidad " & _
                 "WHERE cEntidad = " & cEntidad

        dt = objGlobal.GetDataTable(strSql)

        ObtieneCodigoEntidad = dt

        Return ObtieneCodigoEntidad

    End Function

    ''' <summary>
    ''' Returns the entity's tDetalleEntidad trimmed and upper-cased. It throws when no row matches,
    ''' because Rows(0) is read without a check.
    ''' </summary>
    Public Function ObtieneDescripcionEntidad(ByVal cEntidad As Integer) As String
        Dim dt As DataTable
        Dim strSql As String
        Dim strDescripcionEntidad As String
        strSql = "SELECT DISTINCT tDetalleEntidad FROM mctrEntidad WHERE cEntidad = " & cEntidad
        dt = objGlobal.GetDataTable(strSql)
        ' A DBNull detail converts to an empty string through ToString before Trim and ToUpper.
        strDescripcionEntidad = dt.Rows(0).Item("tDetalleEntidad").ToString.Trim.ToUpper
        ObtieneDescripcionEntidad = strDescripcionEntidad
        Return ObtieneDescripcionEntidad
    End Function


    ''' <summary>
    ''' Holds one validation error and writes it to mctrError. Being nested in dbGlobal lets it
    ''' reach the private objGlobal and EscapaTexto. Inheriting dbGlobal gives each instance its own
    ''' clsGlobal.
    ''' </summary>
    Public Class ErrorArchivo
        Inherits dbGlobal

        ''' <summary>
        ''' These fields hold the error row. Set them through the p* properties before calling
        ''' Insertar, Actualizar or Eliminar, because those methods read the fields directly.
        ''' </summary>
        Private cVersion As Integer
        Private cArchivo As Integer
        Private Entidad As String
        Private dFechaCorte As Date
        Private cTipoError As Integer
        Private cTipoValidacion As Integer
        Private tFila As String
        Private tColumna As String
        Private tCampoValor As String
        Private tTipoDato As String
        Private tDescripcionCampo As String
        Private tDescripcionError As String
        Private cIdValidacion As Decimal
        Private bEsCampo As Integer

        Public Property pVersion() As Integer
            Get
                Return cVersion
            End Get
            Set(ByVal value As Integer)
                cVersion = value
            End Set
        End Property

        Public Property pArchivo() As Integer
            Get
                Return cArchivo
            End Get
            Set(ByVal value As Integer)
                cArchivo = value
            End Set
        End Property

        Public Property pEntidad() As String
            Get
                Return Entidad
            End Get
            Set(ByVal value As String)
                Entidad = value
            End Set
        End Property

        Public Property pFechaCorte() As Date
            Get
                Return dFechaCorte
            End Get
            Set(ByVal value As Date)
                dFechaCorte = value
            End Set
        End Property

        Public Property pTipoError() As Integer
            Get
                Return cTipoError
            End Get
            Set(ByVal value As Integer)
                cTipoError = value
            End Set
        End Property

        Public Property pTipoValidacion() As Integer
            Get
                Return cTipoValidacion
            End Get
            Set(ByVal value As Integer)
                cTipoValidacion = value
            End Set
        End Property

        Public Property pFila() As String
            Get
                Return tFila
            End Get
            Set(ByVal value As String)
                tFila = value
            End Set
        End Property

        Public Property pColumna() As String
            Get
                Return tColumna
            End Get
            Set(ByVal value As String)
                tColumna = value
            End Set
        End Property

        Public Property pCampoValor() As String
            Get
                Return tCampoValor
            End Get
            Set(ByVal value As String)
                tCampoValor = value
            End Set
        End Property

        Public Property pTipoDato() As String
            Get
                Return tTipoDato
            End Get
            Set(ByVal value As String)
                tTipoDato = value
            End Set
        End Property

        Public Property pDescripcionCampo() As String
            Get
                Return tDescripcionCampo
            End Get
            Set(ByVal value As String)
                tDescripcionCampo = value
            End Set
        End Property

        Public Property pDescripcionError() As String
            Get
                Return tDescripcionError
            End Get
            Set(ByVal value As String)
                tDescripcionError = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes cIdValidacion, which Insertar writes unquoted into the cIdValidacion
        ''' column.
        ''' </summary>
        Public Property pValidacion() As Decimal
            Get
                Return cIdValidacion
            End Get
            Set(ByVal value As Decimal)
                cIdValidacion = value
            End Set
        End Property

        Public Property pEsCampo() As Integer
            Get
                Return bEsCampo
            End Get
            Set(ByVal value As Integer)
                bEsCampo = value
            End Set
        End Property

        ''' <summary>
        ''' Inserts the error using every field. Each text field is escaped, so a field left as
        ''' Nothing is stored as '' and not as NULL.
        ''' </summary>
        Sub Insertar()
            ' dFechaCorte is written as an invariant MM/dd/yyyy HH:mm:ss literal between # signs.
            ' This is the same form Actualizar and Eliminar compare against, so the time part must
            ' match too.
            Dim sSql As String = "INSERT INTO mctrError " & _
                                 "(cVersion, cArchivo, Entidad, dFechaCorte, cTipoError, " & _
                                 "cTipoValidacion, tFila, tColumna, tCampoValor, tTipoDato, " & _
                                 "tNombreCampo, tDescripcionError, cIdValidacion, bEsCampo)" & _
                                 "VALUES (" & cVersion & "," & cArchivo & ",'" & EscapaTexto(Entidad) & "',#" & _
                                 dFechaCorte.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#," & cTipoError & "," & cTipoValidacion & ",'" & _
                                 EscapaTexto(tFila) & "','" & EscapaTexto(tColumna) & "','" & EscapaTexto(tCampoValor) & "','" & EscapaTexto(tTipoDato) & "','" & _
                                 EscapaTexto(tDescripcionCampo) & "','" & EscapaTexto(tDescripcionError) & "'," & cIdValidacion & "," & bEsCampo & ")"

            Call Me.objGlobal.AddDelUpdRegistro(sSql)
        End Sub

        ''' <summary>
        ''' Rewrites the descriptive columns of every mctrError row that shares the version, file,
        ''' entity and cutoff. Several stored errors for that key all get the same values.
        ''' </summary>
        Sub Actualizar()
            ' cIdValidacion and bEsCampo are not part of the SET list, so they keep the values
            ' written by Insertar.
            Dim sSql As String = "UPDATE mctrError " & _
                                 "SET cTipoError =" & cTipoError & _
                                 ",cTipoValidacion =" & cTipoValidacion & _
                                 ",tFila ='" & EscapaTexto(tFila) & "'" & _
                                 ",tColumna ='" & EscapaTexto(tColumna) & "'" & _
                                 ",tCampoValor ='" & EscapaTexto(tCampoValor) & "'" & _
                                 ",tTipoDato ='" & EscapaTexto(tTipoDato) & "'" & _
                                 ",tDescripcionCampo ='" & EscapaTexto(tDescripcionCampo) & "'" & _
                                 ",tDescripcionError ='" & EscapaTexto(tDescripcionError) & "'" & _
                                  " WHERE cVersion = " & cVersion & _
                                  " AND cArchivo = " & cArchivo & _
                                  " AND Entidad ='" & EscapaTexto(Entidad) & "'" & _
                                  " AND dFechaCorte =#" & dFechaCorte.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
            Call Me.objGlobal.AddDelUpdRegistro(sSql)

        End Sub

        ''' <summary>
        ''' Deletes every error stored for the version, file, entity and exact cutoff date-time. It
        ''' is useful for clearing earlier results before a file is validated again.
        ''' </summary>
        Sub Eliminar()
            ' The key matches the WHERE clause of Actualizar, so both methods act on the same set
            ' of rows.
            Dim sSql As String = "DELETE FROM mctrError" & _
                                 " WHERE cVersion =" & cVersion & _
                                 " AND cArchivo =" & cArchivo & _
                                 " AND Entidad ='" & EscapaTexto(Entidad) & "'" & _
                                 " AND dFechaCorte =#" & dFechaCorte.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"

            Call Me.objGlobal.AddDelUpdRegistro(sSql)

        End Sub

    End Class

End Class
#End Region
