''' <summary>
''' Produces, from a database reached through clsGlobal.GetDataTable, a DataTable describing data
''' files to be sent with their hashes and row counts, an HTML report with group banners and totals
''' written to disk, and a comparison of ledger balances against reference account balances.
''' ReporteArchivos fills its result row by row through CreaDataTable, ObtieneNroRegistros and
''' AdicionaRegistroDataTable, and ActualizaRegistroDataTable later rewrites the message column of
''' that result. GeneraReporte reads report, table, field and property definitions into an array of
''' CampoPropiedad, then streams query rows through SumaAgrupacion and Decimales. The class field
''' Suma and the shared objFormatoHtml builder carry state between those calls. CuadreCuentaContable
''' rolls ledger amounts up to several account-code levels before matching each parameter account,
''' and hands its list to ConvierteCuadreDataTable.
''' </summary>
Public Class clsReporte

#Region "Declaración de variables y Objetos"

    ''' <summary>
    ''' Runs every raw SQL string built in this class through GetDataTable and gives back the result
    ''' table.
    ''' </summary>
    Private objGlobal As New clsGlobal
    Private objdbGlobal As New dbGlobal
    ''' <summary>
    ''' Source of the report, table, field and property definitions read by GeneraReporte, and of
    ''' the lists bound to the combo boxes.
    ''' </summary>
    Private objdbReporte As New dbReporte

    ''' <summary>
    ''' Accumulates the HTML of the whole report across GeneraReporte and SumaAgrupacion;
    ''' NuevoReporte starts a document and FinReporte returns the finished text.
    ''' </summary>
    Private objFormatoHtml As New clsFormatoHtml

    ''' <summary>
    ''' Set once any summed column has received a value in the current table; GeneraReporte clears
    ''' it for each table, and SumaAgrupacion only emits a totals row while it is True.
    ''' </summary>
    Private Suma As Boolean
    Private Html As String
    Private Alinear As String
    Private Valor As String

    ''' <summary>
    ''' Holds one report field's display settings, read from its properties, plus three running
    ''' sums, one per nesting level; GeneraReporte keeps an array of these whose index follows the
    ''' column order of the table's query.
    ''' </summary>
    Public Structure CampoPropiedad
        Dim Campo As String
        ''' <summary>
        ''' Label prefix for the group banner; a non-empty value makes the field a grouping column
        ''' instead of a printed cell.
        ''' </summary>
        Dim Agrupar As String
        ''' <summary>
        ''' Any non-empty text marks the field as summed; the text itself is not read for anything
        ''' else.
        ''' </summary>
        Dim Sumarizar As String
        ''' <summary>
        ''' Number of decimal places, held as text; Decimales loops from 1 to this value to build
        ''' the format mask.
        ''' </summary>
        Dim Decimales As String
        ''' <summary>
        ''' Cell alignment handed to TablaFila; an empty value falls back to Center.
        ''' </summary>
        Dim Alinear As String
        ''' <summary>
        ''' Becomes True after the field's first banner is printed, so later rows only print a
        ''' banner when the value changes.
        ''' </summary>
        Dim FlagAgrupar As Boolean
        ''' <summary>
        ''' Running sum since the last subgroup banner; SumaAgrupacion clears it on subtotals, group
        ''' totals and the grand total.
        ''' </summary>
        Dim SumaSubGrupo As Decimal
        ''' <summary>
        ''' Running sum since the last group banner; cleared by group totals and the grand total,
        ''' not by subtotals.
        ''' </summary>
        Dim SumaGrupo As Decimal
        ''' <summary>
        ''' Running sum for the whole table; only the grand total clears it.
        ''' </summary>
        Dim SumaTotal As Decimal
    End Structure

#End Region

#Region "Funciones y Procedimientos"

    ''' <summary>
    ''' Obtiene los Archivos que se Enviaron en determinada Entidad
    ''' </summary>
    ''' <param name="dtArchivos">Tabla con la relación de Archivos</param>
    ''' <param name="dtArchivoHash">Tabla con la relación de SHA y MD5</param>
    ''' <param name="Usuario">Nombre del Usuario</param>
    ''' <param name="RolUsuario">Nombre del Rol de Usuario</param>
    ''' <param name="dFechaCorte">Fecha de Corte de envío de Archivos</param>
    ''' <returns>Retorna el DAtaTable con el Reporte de Archivos Enviados</returns>
    ''' <remarks>Fecha: 27-Agosto-2010</remarks>
    Public Function ReporteArchivos(ByVal dtArchivos As DataTable, ByVal dtArchivoHash As DataTable, ByVal Usuario As String, ByVal RolUsuario As String, ByVal dFechaCorte As Date) As DataTable
        Dim dtEnvios As New DataTable("Envios")
        Dim strNombreArchivo As String, strNombreTabla As String, strDescripcionTabla As String, strSHA As String, strMD5 As String
        Dim strMensajeEnvio As String, intNroRegistros As Integer, strTSiglaEntidad As String, intcArchivo As Integer

        ' The columns must exist before AdicionaRegistroDataTable writes to them by name.
        Call CreaDataTable(dtEnvios)

        ' An inner join on NombreArchivo, so a file with no row in dtArchivoHash is left out and a
        ' file with several hash rows yields one result row per hash row. Field(Of Integer) throws
        ' if cArchivo or cEntidad is DBNull.
        Dim Consulta = From Arch In dtArchivos Join Hash In dtArchivoHash On Arch.Field(Of String)("NombreArchivo") Equals _
        Hash.Field(Of String)("NombreArchivo") Order By Arch.Field(Of String)("NombreArchivo") _
            Select New With {.NombreArchivo = Arch.Field(Of String)("NombreArchivo"), .NombreTabla = Arch.Field(Of String)("NombreTabla"), _
            .DescripcionTabla = Arch.Field(Of String)("DescripcionTabla"), .HashMD5 = Hash.Field(Of String)("HashMD5"), _
            .HashSHA1 = Hash.Field(Of String)("HashSHA"), .tSiglaEntidad = Arch.Field(Of String)("tSiglaEntidad"), .cArchivo = Arch.Field(Of Integer)("cArchivo"), _
            .cEntidad = Arch.Field(Of Integer)("cEntidad")}

        For Each Datos In Consulta
            strNombreArchivo = Datos.NombreArchivo
            strNombreTabla = Datos.NombreTabla
            strDescripcionTabla = Datos.DescripcionTabla
            strMD5 = Datos.HashMD5
            strSHA = Datos.HashSHA1
            strTSiglaEntidad = Datos.tSiglaEntidad
            intcArchivo = Datos.cArchivo
            ' The WHERE clause for the count comes from dbGlobal, built from the table name,
            ' cut-off date, entity abbreviation, file code and entity code.
            Dim strCondicion = objdbGlobal.ObtieneCondicionWhere(strNombreTabla, dFechaCorte, strTSiglaEntidad, intcArchivo, _
                                                                 Datos.cEntidad)
            ' A separate COUNT query runs for each joined row, so database round trips grow with
            ' the number of files.
            intNroRegistros = ObtieneNroRegistros(strNombreTabla, dFechaCorte, strTSiglaEntidad, strCondicion)
            ' Every row produced here carries the same pre-send message;
            ' ActualizaRegistroDataTable overwrites it later.
            strMensajeEnvio = "Información de los Archivos a Enviar"
            ' DescripcionTabla, not NombreTabla, is what lands in the NombreTabla column of the
            ' result.
            AdicionaRegistroDataTable(dtEnvios, strNombreArchivo, strDescripcionTabla, strMD5, strSHA, intNroRegistros, _
                                      Usuario, RolUsuario, strMensajeEnvio)

        Next

        ' Only the DefaultView is sorted; the Rows collection keeps insertion order, which already
        ' follows the query's Order By.
        dtEnvios.DefaultView.Sort = "NombreArchivo ASC"
        Return dtEnvios
    End Function

    ''' <summary>
    ''' Crea la Estructura de la Tabla de Envios
    ''' </summary>
    ''' <param name="dtEnvios">Tabla que se va a crear</param>
    ''' <remarks>Fecha: 28/08/2010</remarks>
    Private Sub CreaDataTable(ByVal dtEnvios As DataTable)
        ' These column names are the keys AdicionaRegistroDataTable writes to; NroRegistros is the
        ' only integer column and FechaEnvio is held as text.
        dtEnvios.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("NombreTabla", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("HashSHA1", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("NroRegistros", GetType(Integer)))
        dtEnvios.Columns.Add(New DataColumn("FechaEnvio", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("UsuarioEnvio", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("RolUsuarioEnvio", GetType(String)))
        dtEnvios.Columns.Add(New DataColumn("Mensaje", GetType(String)))
    End Sub

    ''' <summary>
    ''' Obtiene el Nro. de Registros de determinada tabla
    ''' </summary>
    ''' <param name="strNombreTabla">Nombre de la Tabla</param>
    ''' <returns>Retorna el Nro. de Registros de determinada tabla</returns>
    ''' <remarks>Fecha: 28/08/2010</remarks>
    Private Function ObtieneNroRegistros(ByVal strNombreTabla As String, ByVal dFechaCorte As Date, ByVal tSiglaEntidad As String, ByVal sqlCondicionWhere As String) As Integer
        Dim sqlConsulta As String, dtDatos As DataTable, sqlCampoFecha As String, strFecha As String, strCampoEntidad As String
        Dim intNroRegistros As Integer = 0
        strFecha = dFechaCorte.ToString("yyyy/MM/dd")
        sqlCampoFecha = ObtieneCampoFecha(strNombreTabla)
        strCampoEntidad = ObtieneCampoEntidad(strNombreTabla)
        ' The caller's condition is pasted verbatim after WHERE, so an empty condition leaves a
        ' bare WHERE that the database rejects; the table name is trimmed but otherwise inserted
        ' as given.
        sqlConsulta = "SELECT COUNT(*) AS NroRegistros FROM " & strNombreTabla.Trim & " WHERE " & sqlCondicionWhere

        dtDatos = objGlobal.GetDataTable(sqlConsulta)
        ' COUNT(*) with no GROUP BY returns exactly one row, so Rows(0) exists; the value goes
        ' through its string form to Int32.
        intNroRegistros = System.Convert.ToInt32(dtDatos.Rows(0)("NroRegistros").ToString)
        Return intNroRegistros

    End Function

    ''' <summary>
    ''' Obtiene el Campo que es Fecha
    ''' </summary>
    ''' <param name="strNombreTabla">Recibe el Nombre de la Tabla</param>
    ''' <returns>Retorna el Nombre del Campo Fecha si lo hubiese</returns>
    ''' <remarks>29/09/2010</remarks>
    Private Function ObtieneCampoFecha(ByVal strNombreTabla As String) As String
        Dim dtFecha As DataTable, sqlConsulta As String, sqlCampoFecha As String = String.Empty
        ' Joins file definitions to their field formats by version and file code and keeps the
        ' field flagged bFechaDelPeriodoDeEnvio = 1 for the given data table; single quotes in the
        ' name are doubled so the SQL literal stays well formed.
        sqlConsulta = "SELECT FAR.tNombreCampo AS fInformacion " & _
                      "FROM mctrArchivo AS ARC, mctrFormatoArchivo AS FAR " & _
                      "WHERE ARC.cVersion = FAR.cVersion AND ARC.cArchivo = FAR.cArchivo AND FAR.bFechaDelPeriodoDeEnvio = 1 AND ARC.tTablaDeDatos = '" & Replace(strNombreTabla.Trim, "'", "''") & "'"
        dtFecha = objGlobal.GetDataTable(sqlConsulta)
        ' If several fields are flagged only the first row is used; with no match the result is an
        ' empty string.
        If dtFecha.Rows.Count > 0 Then
            sqlCampoFecha = dtFecha.Rows(0)("fInformacion").ToString.Trim
        Else
            sqlCampoFecha = String.Empty
        End If
        Return sqlCampoFecha
    End Function

    ''' <summary>
    ''' Obtiene el nombre del Campo Entidad
    ''' </summary>
    ''' <param name="strNombreTabla">Recibe el Nombre de la Tabla</param>
    ''' <returns>Retorna el Nombre del Campo Entidad si existiese</returns>
    ''' <remarks>Fecha: 29/09/2010</remarks>
    Private Function ObtieneCampoEntidad(ByVal strNombreTabla As String)
        ' The function has no As clause, so the string built here is returned typed as Object.
        Dim dtFecha As DataTable, sqlConsulta As String, sqlCampoFecha As String = String.Empty
        ' Lists the field formats of the data table that carry a tValidaCampo, joined with their
        ' data type; quotes in the name are doubled as in ObtieneCampoFecha.
        sqlConsulta = "SELECT DISTINCT TARC.tArchivo, TARC.tTablaDeDatos, TFAR.tNombreCampo, TFAR.tDescripcionCampo, " & _
                      "TFAR.tValidaCampo, TFAR.cTipoDato, TTDA.tTipoDato " & _
                      "FROM  mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR, mctrTipoDato AS TTDA " & _
                      "WHERE TARC.cVersion = TFAR.cVersion " & _
                      "And TARC.cArchivo = TFAR.cArchivo " & _
                      "And TARC.tTablaDeDatos = '" & Replace(strNombreTabla, "'", "''") & "' " & _
                      "And (TFAR.tValidaCampo IS NOT NULL Or LTRIM(RTRIM(TFAR.tValidaCampo)) <> '') " & _
                      "And TFAR.cTipoDato = TTDA.cTipoDato"
        dtFecha = objGlobal.GetDataTable(sqlConsulta)
        ' Takes tValidaCampo of the first row, and DISTINCT without ORDER BY leaves the choice of
        ' first row to the database; no match returns an empty string.
        If dtFecha.Rows.Count > 0 Then
            sqlCampoFecha = dtFecha.Rows(0)("tValidaCampo").ToString.Trim
        End If
        Return sqlCampoFecha
    End Function

    ''' <summary>
    ''' Adiciona un nuevo registro a la tabla de Envios
    ''' </summary>
    ''' <param name="dtEnvios">Recibe como parámetro la tabla antes de adicionar el nuevo registro</param>
    ''' <remarks>Fecha: 28/08/2010</remarks>
    Private Sub AdicionaRegistroDataTable(ByVal dtEnvios As DataTable, ByVal NombreArchivo As String, ByVal NombreTabla As String, ByVal HashMD5 As String, _
                                          ByVal HashSHA1 As String, ByVal NroRegistros As Integer, ByVal Usuario As String, ByVal RolUsuario As String, ByVal Mensaje As String)
        Dim NewRegistro As DataRow
        ' NewRow gives a row with this table's schema, which CreaDataTable must already have set
        ' up.
        NewRegistro = dtEnvios.NewRow()
        NewRegistro("NombreArchivo") = NombreArchivo
        NewRegistro("NombreTabla") = NombreTabla
        NewRegistro("HashMD5") = HashMD5
        NewRegistro("HashSHA1") = HashSHA1
        NewRegistro("NroRegistros") = NroRegistros
        ' FechaEnvio is stamped when the row is added, as day/month/year text; the slash in the
        ' pattern becomes the current culture's date separator.
        NewRegistro("FechaEnvio") = Date.Now.ToString("dd/MM/yyyy")
        NewRegistro("UsuarioEnvio") = Usuario
        NewRegistro("RolUsuarioEnvio") = RolUsuario
        NewRegistro("Mensaje") = Mensaje
        dtEnvios.Rows.Add(NewRegistro)
        ' AcceptChanges marks the new row Unchanged, so it does not show up in GetChanges or count
        ' as an insert for a data adapter.
        dtEnvios.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Actualiza la Tabla de Envios con los Mensajes de los Archivos Enviados
    ''' </summary>
    ''' <param name="dsEnvios">Recibe como parámetro el DataSet con la información de los Archivos Enviados</param>
    ''' <returns>Retorna el DataSet con toda la Información Completa</returns>
    ''' <remarks>Fecha: 28/08/2010</remarks>
    Public Function ActualizaRegistroDataTable(ByVal dsEnvios As DataSet) As DataSet
        ' Only the first table of the DataSet is touched, and Tables(0) throws if the DataSet has
        ' none; every row gets the post-send message.
        For Each NewRegistro As DataRow In dsEnvios.Tables(0).Rows
            NewRegistro("Mensaje") = "Información de los Archivos Enviados"
            ' Committing the whole DataSet on each pass leaves every row Unchanged once the loop
            ' ends, the same state one call after the loop would give.
            dsEnvios.AcceptChanges()
        Next
        Return dsEnvios
    End Function

    ''' <summary>
    ''' Obtiene los Tipos de Reportes para los diferentes tipos de usuario
    ''' </summary>
    ''' <param name="cboTipoReporte">Recibe el Control de Tipo de reporte para cargar el DataSource</param>
    ''' <remarks>Fecha: 03/09/2010</remarks>
    Public Sub ObtieneTipoReporte(ByVal cboTipoReporte As ComboBox)
        With cboTipoReporte
            ' DataSource is set before ValueMember and DisplayMember, and both names must be
            ' columns of what objdbReporte returns.
            .DataSource = objdbReporte.ObtieneTipoReporte()
            .ValueMember = "cReporte"
            .DisplayMember = "tNombreReporte"
        End With
    End Sub

    ''' <summary>
    ''' Obtiene las Tablas de Reportes en función a la Tabla de Reportes
    ''' </summary>
    ''' <param name="cboTablaReporte">Recibe el Control de Tablas de Reportes para cargar su DataSource</param>
    ''' <param name="intTipoReporte">Recibe el código del tipo de Reporte</param>
    ''' <remarks>Fecha: 03/09/2010</remarks>
    Public Sub ObtieneTablaReporte(ByVal cboTablaReporte As ComboBox, ByVal intTipoReporte As Integer)
        With cboTablaReporte
            ' The list is filtered by the report type code passed in; cTabla becomes SelectedValue
            ' and tNombreTabla the shown text.
            .DataSource = objdbReporte.ObtieneTablaReporte(intTipoReporte)
            .ValueMember = "cTabla"
            .DisplayMember = "tNombreTabla"
        End With
    End Sub

    ''' <summary>
    ''' Genera el Reporte ya sea en HTML o en Excel 
    ''' </summary>
    ''' <param name="intReporte">Recibe el Código del Reporte</param>
    ''' <param name="intTabla">Recibe el Código de la tabla</param>
    ''' <returns>Retorna Verdadero si se generó el Reporte y Falso si no se generó</returns>
    ''' <remarks>
    ''' Realiza el Reporte de la Fecha de Corte que desea el usuario.
    ''' Para realizar el Reporte existen varias tablas que se detallan a continuación:
    ''' cReporte y cReporteTabla: En la tabla cReporte se encuentra el encabezado del reporte
    ''' cReporteCampo: Se encuentra el Nombre y el Ancho de los Campos a mostrar en el Reporte para la Tabla del Reporte respectivo
    ''' cReporteCampoPropiedad: Se encuentra en donde se van a Sumarizar, Agrupar o Decimalizar los Datos a Mostrar
    ''' Para mostrar la Información en el Reporte se utiliza:
    ''' Verde: Representa los Agrupadores y muestra cambios de Valor en loa Campos seleccionados para Agrupar
    ''' Amarillo: Representa los Sub Grupos
    ''' Rojo: Representa los Sumarizadores Numéricos
    ''' Celeste: Representa el Total de Sumarizadores
    ''' Nota: Los Sumarizadores son independientes de los Agrupadores, es decir, pueden existir 
    ''' Sumarizadores sin Agrupadores, de igual modo se puede tener un Agrupador sin algún 
    ''' Sumarizador. Toda esta información reside en la tabla cReporteCampoPropiedad.
    ''' 08/01/2012
    ''' </remarks>
    Public Function GeneraReporte(ByVal intReporte As Integer, ByVal intTabla As Integer, ByVal dFechaReporte As Date) As Boolean
        Dim dtReporte As DataTable, dtReporteCampo As DataTable, dtReporteCampoInformacion As DataTable, dtReporteCampoPropiedad As DataTable
        Dim drReporte As DataRow, drReporteCampo As DataRow, drReporteCampoInformacion As DataRow, drReporteCampoPropiedad As DataRow
        Dim sqlQueryFecha As String, strAlinear As String, strValor As String, strHTML As String
        Dim intNroColumnas As Integer
        Dim intNroCampos As Integer
        ' One CampoPropiedad per report field, rebuilt for each table; its index must line up with
        ' the column position in that table's query result.
        Dim Agrupadores() As CampoPropiedad
        Dim ValorActual As String
        Dim ValorAnterior As String
        Dim intValor As Integer, intNroAgrupaciones As Integer
        Dim objArchivo As System.IO.FileStream
        Try
            Dim Otro As String = ""
            ' The finished report reaches test.html by renaming test.txt, and Rename fails when
            ' the target exists, so an earlier report is deleted first; File.Delete does not throw
            ' when only the file is missing.
            System.IO.File.Delete("d:\test.html")

            ' Creates or truncates test.txt and closes it at once, so the later append starts from
            ' an empty file.
            objArchivo = System.IO.File.Create("d:\test.txt")
            objArchivo.Close()

            ' Each report header row starts a new HTML document in objFormatoHtml with its title
            ' and font size.
            dtReporte = objdbReporte.ObtieneCampoReporte(intReporte)
            If dtReporte.Rows.Count > 0 Then
                For Each drReporte In dtReporte.Rows
                    objFormatoHtml.Titulo = drReporte("tNombreReporte")
                    objFormatoHtml.TamanoLetra = drReporte("nTamanoLetra")
                    Call objFormatoHtml.NuevoReporte()
                    dtReporteCampo = objdbReporte.ObtieneCampoReporteTabla(intReporte, intTabla)
                    If dtReporteCampo.Rows.Count > 0 Then
                        For Each drReporteCampo In dtReporteCampo.Rows
                            ' Per-table state is reset here: row counter, field count, group
                            ' values, the Suma flag and the field array, so totals never carry
                            ' over from the previous table.
                            intValor = 0
                            intNroCampos = 0
                            intNroAgrupaciones = 0
                            ValorActual = ""
                            ValorAnterior = ""
                            Suma = False
                            ReDim Agrupadores(0)
                            ' Opens an HTML table using the page width from the report row and the
                            ' spacing, border and font size from the table row.
                            objFormatoHtml.TablaNueva(drReporte("nAnchoPagina"), drReporteCampo("bIncluirEspacio"), drReporteCampo("bIncluirBorde"), drReporteCampo("nTamanoLetra"))
                            ' The table name is printed as a centered heading row only when
                            ' bMostrarNombre is set; nNroCampo is passed along with it.
                            If drReporteCampo("bMostrarNombre") Then
                                objFormatoHtml.TablaFila(intValor, drReporteCampo("tNombreTabla"), "100", True, False, "center", True, drReporteCampo("nNroCampo"))
                            End If
                            intValor = intValor + 1
                            intNroColumnas = 0
                            ' Field definitions for the table, read in the order that fixes each
                            ' field's index in Agrupadores.
                            dtReporteCampoInformacion = objdbReporte.ObtieneCampoReporteCampo(intReporte, intTabla)
                            If dtReporteCampoInformacion.Rows.Count > 0 Then
                                For Each drReporteCampoInformacion In dtReporteCampoInformacion.Rows
                                    ' ReDim Preserve grows the array by one slot per field while
                                    ' keeping the slots already filled.
                                    ReDim Preserve Agrupadores(intNroCampos)
                                    Agrupadores(intNroCampos).Campo = drReporteCampoInformacion("tNombreMostrar")
                                    dtReporteCampoPropiedad = objdbReporte.ObtieneCampoReportePropiedad(intReporte, intTabla, drReporteCampoInformacion("cReporteCampo"))
                                    If dtReporteCampoPropiedad.Rows.Count > 0 Then
                                        For Each drReporteCampoPropiedad In dtReporteCampoPropiedad.Rows
                                            ' Property code 1 sets Agrupar, 2 Sumarizar, 3
                                            ' Decimales and 4 Alinear; other codes are ignored,
                                            ' and a later row with the same code overwrites an
                                            ' earlier one.
                                            Select Case drReporteCampoPropiedad("cPropiedadNombre")
                                                Case 1
                                                    Agrupadores(intNroCampos).Agrupar = drReporteCampoPropiedad("tPropiedad")
                                                Case 2
                                                    Agrupadores(intNroCampos).Sumarizar = drReporteCampoPropiedad("tPropiedad")
                                                Case 3
                                                    Agrupadores(intNroCampos).Decimales = drReporteCampoPropiedad("tPropiedad")
                                                Case 4
                                                    Agrupadores(intNroCampos).Alinear = drReporteCampoPropiedad("tPropiedad")
                                            End Select
                                        Next
                                    End If
                                    intNroCampos = intNroCampos + 1
                                    ' intNroColumnas equals intNroCampos minus one here, so this
                                    ' checks the field just filled: only fields without an Agrupar
                                    ' property get a header cell, since grouping fields appear as
                                    ' banners instead.
                                    If (Agrupadores(intNroColumnas).Agrupar Is Nothing) Then
                                        objFormatoHtml.TablaFila(intValor, drReporteCampoInformacion("tNombreMostrar"), drReporteCampoInformacion("nAnchoColumna"), _
                                                                         True, False, "center", False, 0)
                                    End If
                                    intNroColumnas = intNroColumnas + 1
                                Next
                            End If

                            ' The stored query text has @Fecha replaced with the report date
                            ' before it runs; its result columns are then read by position.
                            sqlQueryFecha = ReemplazaCampoFecha(drReporteCampo("tQuery"), dFechaReporte)
                            dtReporteCampoInformacion = objGlobal.GetDataTable(sqlQueryFecha)
                            If dtReporteCampoInformacion.Rows.Count > 0 Then
                                For Each drReporteCampoInformacion In dtReporteCampoInformacion.Rows
                                    intValor = intValor + 1
                                    ' Loops over the first nNroCampo columns of each row;
                                    ' nNroCampo must not exceed the fields loaded into Agrupadores
                                    ' or the query's column count, or the index goes out of range.
                                    For intx As Integer = 0 To drReporteCampo("nNroCampo") - 1
                                        ' An Agrupar that is Nothing compares equal to an empty
                                        ' string in Visual Basic, so fields without the property
                                        ' take the cell branch.
                                        If (Not Agrupadores(intx).Agrupar = "") Then
                                            Try
                                                ' Only column 0 can open a group and only column 1 a
                                                ' subgroup. With rows (A,x), (A,y), (B,x): row 1
                                                ' prints banner A, then banner x; row 2 keeps A,
                                                ' sees y differ from x, prints ST.x then banner y;
                                                ' row 3 sees B differ from A, prints ST.y and TG.A,
                                                ' clears ValorActual and prints banner B, and column
                                                ' 1 then prints banner x with no subtotal.
                                                If (Agrupadores(intx).FlagAgrupar = False Or ValorAnterior <> CStr(drReporteCampoInformacion(intx))) And intx = 0 Then
                                                    ' No totals are printed before the very first group,
                                                    ' because ValorAnterior is still empty then.
                                                    If (Not ValorAnterior = "") Then
                                                        ' The open subgroup is closed before its group, so
                                                        ' the subtotal row appears above the group total.
                                                        If Not SumaAgrupacion(Agrupadores, ValorActual, True) Then Return False
                                                        If Not SumaAgrupacion(Agrupadores, ValorAnterior, False, True) Then Return False
                                                    End If
                                                    ' Clearing ValorActual makes column 1 of the same
                                                    ' row open a fresh subgroup even when its value
                                                    ' repeats the previous one.
                                                    ValorActual = ""
                                                    Agrupadores(intx).SumaGrupo = 0
                                                    objFormatoHtml.Agrupar(Agrupadores(intx).Agrupar & " " & drReporteCampoInformacion(intx), drReporteCampo("nNroCampo"), "")
                                                    Agrupadores(intx).FlagAgrupar = True
                                                    intNroAgrupaciones = intNroAgrupaciones + 1
                                                    ' Kept as the comparison key for later rows; CStr on
                                                    ' the new row's value makes the test a text
                                                    ' comparison.
                                                    ValorAnterior = drReporteCampoInformacion(intx)
                                                ElseIf (Agrupadores(intx).FlagAgrupar = False Or ValorActual <> CStr(drReporteCampoInformacion(intx))) And intx = 1 Then
                                                    ' The first subgroup of a group has no earlier
                                                    ' subgroup to close, because ValorActual was just
                                                    ' cleared, so no subtotal is printed then.
                                                    If Not ValorActual = "" Then
                                                        If Not SumaAgrupacion(Agrupadores, ValorActual, True) Then Return False
                                                        Agrupadores(intx).SumaSubGrupo = 0
                                                    End If
                                                    ' Subgroup banners pass 2DO as the last argument of
                                                    ' Agrupar, while group banners pass an empty string.
                                                    objFormatoHtml.Agrupar(Agrupadores(intx).Agrupar & " " & drReporteCampoInformacion(intx), drReporteCampo("nNroCampo"), "2DO")
                                                    Agrupadores(intx).FlagAgrupar = True
                                                    intNroAgrupaciones = intNroAgrupaciones + 1
                                                    ValorActual = drReporteCampoInformacion(intx)
                                                End If
                                            Catch ex As Exception
                                                MsgBox("Error en la Agrupación. " & ex.Message)
                                                Return False
                                            End Try
                                        Else
                                            ' A summed cell adds to all three running sums at
                                            ' once; a non-numeric cell makes the addition throw,
                                            ' which ends the whole report with False.
                                            If Not (Agrupadores(intx).Sumarizar = "") Then
                                                Try
                                                    Agrupadores(intx).SumaSubGrupo = Agrupadores(intx).SumaSubGrupo + drReporteCampoInformacion(intx)
                                                    Agrupadores(intx).SumaGrupo = Agrupadores(intx).SumaGrupo + drReporteCampoInformacion(intx)
                                                    Agrupadores(intx).SumaTotal = Agrupadores(intx).SumaTotal + drReporteCampoInformacion(intx)
                                                    Suma = True
                                                Catch ex As Exception
                                                    MsgBox("Error en la Sumarización. " & ex.Message)
                                                    Return False
                                                End Try
                                            End If
                                            Try
                                                If Not (Agrupadores(intx).Alinear = "") Then
                                                    strAlinear = Agrupadores(intx).Alinear
                                                Else
                                                    strAlinear = "Center"
                                                End If
                                                ' With a decimal count the cell text comes from
                                                ' Decimales; otherwise the raw value is printed in
                                                ' its string form.
                                                If Not (Agrupadores(intx).Decimales = "") Then
                                                    If Not (Decimales(Agrupadores(intx), drReporteCampoInformacion(intx), strValor)) Then Return False
                                                Else
                                                    strValor = drReporteCampoInformacion(intx)
                                                End If
                                                ' Each non-grouping cell goes into row intValor of
                                                ' the current table with the alignment chosen above.
                                                objFormatoHtml.TablaFila(intValor, strValor, "", False, False, strAlinear, False, 0)
                                            Catch ex As Exception
                                                MsgBox("Error en el Formato de la Celda. " & ex.Message)
                                                Return False
                                            End Try
                                        End If
                                    Next
                                Next
                            End If
                            ' After the last row, the still-open subgroup and group are closed and
                            ' a grand total row follows; with no grouping column ValorActual and
                            ' ValorAnterior stay empty, so the labels are just ST. and TG.
                            If Suma = True Then
                                If Not SumaAgrupacion(Agrupadores, ValorActual, True) Then Return False
                                If Not SumaAgrupacion(Agrupadores, ValorAnterior, False, True) Then Return False
                                If Not SumaAgrupacion(Agrupadores, "T O T A L E S", False, False, True) Then Return False
                            End If
                            ' Closes this table's HTML before the next table definition opens
                            ' another.
                            objFormatoHtml.TablaFIN()
                        Next
                    End If
                Next
            End If
            ' One more TablaFIN is issued after all tables, before FinReporte returns the whole
            ' HTML text.
            objFormatoHtml.TablaFIN()
            strHTML = objFormatoHtml.FinReporte()
            ' Appends the HTML to the emptied test.txt; the rename then gives it the .html name.
            My.Computer.FileSystem.WriteAllText("d:\test.txt", strHTML, True)
            Rename("d:\test.txt", "d:\test.html")
            objArchivo.Close()
            ' Any exception not caught by the inner handlers shows a message box and becomes
            ' False, so callers only see the Boolean.
            GeneraReporte = True
        Catch ex As Exception
            MsgBox("Error en la generación del HTML. " & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds one totals row from Estructura: for each non-grouping field it takes the subtotal,
    ''' group total or grand total according to the flags, formats it, and clears the sums at that
    ''' level and below. The flags are tested in SubGrupo, Grupo, GranTotal order, so the first True
    ''' one decides. Returns False after a message if formatting fails.
    ''' </summary>
    Private Function SumaAgrupacion(ByRef Estructura() As CampoPropiedad, ByVal Etiqueta As String, Optional ByVal SubGrupo As Boolean = False, _
                                    Optional ByVal Grupo As Boolean = False, Optional ByVal GranTotal As Boolean = False) As Boolean
        Dim intSuma As Integer
        Dim Valores() As String
        Dim TextoSuma As String, intNrodecimales As Integer
        Dim intNroColumna As Integer
        Dim intNroValores As Integer
        Dim Suman() As String
        Try
            ReDim Suman(1)
            TextoSuma = ""
            intNrodecimales = 0
            intNroValores = 0

            ' Subtotal labels get an ST. prefix and group labels a TG. prefix; the grand total
            ' label is used unchanged.
            If SubGrupo = True Then Etiqueta = "ST." & Etiqueta
            If Grupo = True Then Etiqueta = "TG." & Etiqueta
            For intNroColumna = 0 To Estructura.Length - 1
                ' Grouping fields are skipped, so Valores holds one entry per printed column,
                ' matching the header cells GeneraReporte wrote.
                If (Estructura(intNroColumna).Agrupar Is Nothing) Then
                    ReDim Preserve Valores(intNroValores)
                    ' Both Nothing and an empty Sumarizar count as not summed.
                    If Not (Estructura(intNroColumna).Sumarizar Is Nothing OrElse Estructura(intNroColumna).Sumarizar = "") Then
                        intSuma = 1
                    Else
                        intSuma = 0
                    End If
                    If (intSuma = 1) Then
                        ' A summed column that got 10 and 15 under subgroup x and 5 under y prints
                        ' 25 for ST.x and 5 for ST.y, then 30 for TG.A, since subtotals never
                        ' clear SumaGrupo.
                        If SubGrupo = True Then
                            If Not (Estructura(intNroColumna).Decimales = "") Then
                                If Not Decimales(Estructura(intNroColumna), Estructura(intNroColumna).SumaSubGrupo, Valores(intNroValores)) Then Return False
                            Else
                                Valores(intNroValores) = Estructura(intNroColumna).SumaSubGrupo
                            End If
                            Estructura(intNroColumna).SumaSubGrupo = 0
                        ElseIf Grupo = True Then
                            If Not (Estructura(intNroColumna).Decimales = "") Then
                                If Not Decimales(Estructura(intNroColumna), Estructura(intNroColumna).SumaGrupo, Valores(intNroValores)) Then Return False
                            Else
                                Valores(intNroValores) = Estructura(intNroColumna).SumaGrupo
                            End If
                            ' A group total clears the group and subgroup sums but leaves
                            ' SumaTotal for the grand total.
                            Estructura(intNroColumna).SumaGrupo = 0
                            Estructura(intNroColumna).SumaSubGrupo = 0
                        ElseIf GranTotal = True Then
                            If Not (Estructura(intNroColumna).Decimales = "") Then
                                If Not Decimales(Estructura(intNroColumna), Estructura(intNroColumna).SumaTotal, Valores(intNroValores)) Then Return False
                            Else
                                Valores(intNroValores) = Estructura(intNroColumna).SumaTotal
                            End If
                            ' The grand total clears all three levels, leaving the array ready for
                            ' another table.
                            Estructura(intNroColumna).SumaTotal = 0
                            Estructura(intNroColumna).SumaGrupo = 0
                            Estructura(intNroColumna).SumaSubGrupo = 0
                        End If

                    Else
                        ' Columns that are not summed get the marker @@@ in their slot, and Sumar
                        ' receives it alongside the real totals.
                        Valores(intNroValores) = "@@@"
                    End If
                    intNroValores = intNroValores + 1
                End If
            Next
            ' Nothing is printed while the class field Suma is False, though the resets above
            ' still take place.
            If Suma = True Then
                Call objFormatoHtml.Sumar(Valores, Etiqueta, GranTotal)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error en Sumarizar. " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Formats Campo with the number of decimal places in Estructura.Decimales and writes the text
    ''' to Valor; without a decimal count Campo is copied unchanged.
    ''' </summary>
    Private Function Decimales(ByVal Estructura As CampoPropiedad, ByVal Campo As String, ByRef Valor As String) As Boolean
        Dim StrCadena As String, intNroDecimales As Integer
        Try
            StrCadena = ""
            intNroDecimales = 0
            If Not (Estructura.Decimales = "") Then
                StrCadena = ""
                intNroDecimales = 0
                ' Adds one zero per decimal place; Decimales is text, so a non-numeric value
                ' throws here and the function returns False after a message.
                For intNroDecimales = 1 To Estructura.Decimales
                    StrCadena = StrCadena & "0"
                Next
                ' Decimales 2 gives the mask #,###.00, so 1234.5 prints as 1,234.50 with the
                ' current culture's separators.
                StrCadena = "#,###." & StrCadena
                ' CDec parses Campo with the current culture, so Decimal sums passed in as strings
                ' convert back in that same culture.
                StrCadena = Format(CDec(Campo), StrCadena)
                Valor = StrCadena
            Else
                Valor = Campo
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error en los Decimales. " & ex.Message)
            Return False
        End Try

    End Function

    Private Function ReemplazaCampoFecha(ByVal sqlConsulta As String, ByVal dFechaReporte As Date) As String
        Dim strFechaCorte As String : Dim strFecha As String

        strFechaCorte = dFechaReporte.ToString("yyyy-MM-dd")
        strFecha = sqlConsulta.Replace("@Fecha", "#" & strFechaCorte & "#")
        Return strFecha

    End Function

    ''' <summary>
    ''' For each account in ParametrosCuentasCuadre, compares the ledger balance from CuentaContable
    ''' for one send code and cut-off date with the reference balance held in
    ''' ParametrosCuentasCuadre, returning one row per parameter account with both amounts and their
    ''' difference.
    ''' </summary>
    Public Function CuadreCuentaContable(ByVal CodigoEnvio As String, ByVal dFechaCorte As Date, ByVal TipoCambioCompra As Double) As DataTable

        Dim strFechaCorte As String
        Dim Query As String

        Dim ldtCentral As DataTable
        Dim lListCentral As List(Of CuadreCuentaContableEntidad)
        Dim lDetalleCentral As List(Of CuadreCuentaContableEntidad)
        Dim lCentralAgrupado As List(Of CuadreCuentaContableEntidad)
        Dim lDetalleAgrupado As List(Of CuadreCuentaContableEntidad)
        Dim lDetalleAnaliticaAgrupado As List(Of CuadreCuentaContableEntidad)

        Dim ldtBalance As DataTable
        Dim lListBalance As List(Of CuadreCuentaContableEntidad)

        Dim ldtParametrosCuentasCuadre As DataTable
        Dim lParametrosCuentasCuadre As List(Of CuadreCuentaContableEntidad)

        Dim Cuenta As String
        Dim SaldoBalance As Decimal
        Dim SaldoCentral As Decimal
        Dim rwParametroCuadre As DataRow
        Dim rwCentral As CuadreCuentaContableEntidad
        Dim rwBalance As CuadreCuentaContableEntidad
        Dim rwResultado As CuadreCuentaContableEntidad


        strFechaCorte = dFechaCorte.ToString("yyyy-MM-dd")
        ' Wrapped in # signs so it can be pasted into the query as a date literal.
        strFechaCorte = "#" & strFechaCorte & "#"

        ' The inner query groups CuentaContable by account parts, uses 00 for a blank analytic
        ' code and sums MontoSaldo minus the absolute MontoRegularizacion. The outer query joins
        ' the parts into a dotted code and converts by currency: codes 1 and 4 keep the amount, 2
        ' is multiplied by TipoCambioCompra, and any other code gives Null, which Field(Of
        ' Decimal) later rejects.
        Query = "SELECT T.CodEnvio, T.FechaCorte, T.CodCapituloCuenta & T.CodGrupoCuenta & T.CodCuenta & '.' & T.CodSubCuenta & '.' & T.CodMonedaCuenta & '.' & T.CodCuentaAnalitica AS Cuenta, SWITCH(T.CodMonedaCuenta='1', T.msccn, T.CodMonedaCuenta='4', T.msccn, T.CodMonedaCuenta='2', T.msccn * " & TipoCambioCompra & ", T.CodMonedaCuenta='4', T.msccn * " & TipoCambioCompra & ") AS Monto " & _
                " FROM( " & _
                " SELECT  C.CodEnvio, C.FechaCorte, C.CodCapituloCuenta, C.CodGrupoCuenta, C.CodCuenta, C.CodSubCuenta, C.CodMonedaCuenta, IIF(C.CodCuentaAnalitica <> '', C.CodCuentaAnalitica, '00') AS CodCuentaAnalitica, SUM(C.MontoSaldo - ABS(C.MontoRegularizacion)) AS msccn " & _
                " FROM CuentaContable AS C " & _
                " WHERE C.FechaCorte = " & strFechaCorte & " AND C.CodEnvio = '" & Replace(CodigoEnvio, "'", "''") & "'" & _
                " GROUP BY C.CodEnvio, C.FechaCorte, C.CodCapituloCuenta, C.CodGrupoCuenta, C.CodCuenta, C.CodSubCuenta, C.CodMonedaCuenta, IIF(C.CodCuentaAnalitica <> '', C.CodCuentaAnalitica, '00')) T ;"

        ldtCentral = Me.objGlobal.GetDataTable(Query)

        lDetalleCentral = New List(Of CuadreCuentaContableEntidad)

        ' Each query row becomes an entity; its dotted Cuenta string drives all three rollups
        ' below.
        lDetalleCentral = (From Detalle In ldtCentral _
                           Select New CuadreCuentaContableEntidad With {
                               .CodEnvio = Detalle.Field(Of String)("CodEnvio"),
                               .FechaCorte = Detalle.Field(Of Date)("FechaCorte"),
                               .Cuenta = Detalle.Field(Of String)("Cuenta"),
                               .Monto = Detalle.Field(Of Decimal)("Monto")
                           }).ToList()

        lCentralAgrupado = New List(Of CuadreCuentaContableEntidad)
        ' First rollup: Substring(1, 6) drops the first character and keeps the next six, so
        ' 1401.01.1.00 becomes 401.01, and after grouping the code reads 401.010.00 with the
        ' summed amount.
        lCentralAgrupado = (From Datos As CuadreCuentaContableEntidad In lDetalleCentral _
                            Select New CuadreCuentaContableEntidad With {
                                .CodEnvio = Datos.CodEnvio,
                                .FechaCorte = Datos.FechaCorte,
                                .Cuenta = Datos.Cuenta.Substring(1, 6),
                                .Monto = Datos.Monto
                            }).ToList()
        lCentralAgrupado = (From Datos As CuadreCuentaContableEntidad In lCentralAgrupado _
                            Group By Datos.CodEnvio, Datos.FechaCorte, CuentaAux = Datos.Cuenta _
                            Into Monto = Sum(Datos.Monto) _
                            Select New CuadreCuentaContableEntidad With {
                                .CodEnvio = CodEnvio,
                                .FechaCorte = FechaCorte,
                                .Cuenta = CuentaAux & "0.00",
                                .Monto = Monto
                            }).ToList()

        lDetalleAgrupado = New List(Of CuadreCuentaContableEntidad)

        ' Second rollup on Substring(1, 3): 1401.01.1.00 becomes 401, and the grouped code is
        ' 401.00.0.00.
        lDetalleAgrupado = (From Datos As CuadreCuentaContableEntidad In lDetalleCentral _
                            Select New CuadreCuentaContableEntidad With {
                                .CodEnvio = Datos.CodEnvio,
                                .FechaCorte = Datos.FechaCorte,
                                .Cuenta = Datos.Cuenta.Substring(1, 3),
                                .Monto = Datos.Monto
                            }).ToList()
        lDetalleAgrupado = (From Datos As CuadreCuentaContableEntidad In lDetalleAgrupado _
                            Group By Datos.CodEnvio, Datos.FechaCorte, CuentaAux = Datos.Cuenta _
                            Into Monto = Sum(Datos.Monto) _
                            Select New CuadreCuentaContableEntidad With {
                                .CodEnvio = CodEnvio,
                                .FechaCorte = FechaCorte,
                                .Cuenta = CuentaAux & ".00.0.00",
                                .Monto = Monto
                            }).ToList()

        lDetalleAnaliticaAgrupado = New List(Of CuadreCuentaContableEntidad)

        ' Third rollup keeps the six-character prefix plus the two characters at index 10:
        ' 1401.01.1.00 yields 401.01 and 00, grouped into 401.01.0.00. Every Cuenta must be at
        ' least 12 characters long or Substring throws.
        lDetalleAnaliticaAgrupado = (From Datos As CuadreCuentaContableEntidad In lDetalleCentral _
                                     Select New CuadreCuentaContableEntidad With {
                                         .CodEnvio = Datos.CodEnvio,
                                         .FechaCorte = Datos.FechaCorte,
                                         .Cuenta = Datos.Cuenta.Substring(1, 6),
                                         .CuentaAnalitica = Datos.Cuenta.Substring(10, 2),
                                         .Monto = Datos.Monto
                                     }).ToList()

        lDetalleAnaliticaAgrupado = (From Datos As CuadreCuentaContableEntidad In lDetalleAnaliticaAgrupado _
                                     Group By Datos.CodEnvio, Datos.FechaCorte, CuentaAux = Datos.Cuenta, Datos.CuentaAnalitica _
                                     Into Monto = Sum(Datos.Monto) _
                                     Select New CuadreCuentaContableEntidad With {
                                         .CodEnvio = CodEnvio,
                                         .FechaCorte = FechaCorte,
                                         .Cuenta = CuentaAux & ".0." & CuentaAnalitica,
                                         .Monto = Monto
                                     }).ToList()

        ' Detail rows and the three rollups go into one list, so a parameter account can match a
        ' ledger amount at any of these levels; Union also drops items the entity type's equality
        ' treats as duplicates.
        lDetalleCentral = lDetalleCentral.Union(lCentralAgrupado).Union(lDetalleAgrupado).Union(lDetalleAnaliticaAgrupado).ToList()


        ' Reference balances: the same dotted code is built from ParametrosCuentasCuadre, with
        ' SaldoActual as the amount.
        Query = "SELECT B.CodEnvio, B.Periodo AS FechaCorte, B.CodCapitulo & B.CodGrupo & B.CodCuenta & '.' & B.CodSubCuenta & '.' & B.CodMoneda & '.' & B.CodAnalitica AS Cuenta, B.SaldoActual As Monto " & _
                "FROM ParametrosCuentasCuadre AS B ORDER BY 3"

        ldtBalance = Me.objGlobal.GetDataTable(Query)


        lListBalance = New List(Of CuadreCuentaContableEntidad)
        lListBalance = (From Detalle In ldtBalance _
                        Select New CuadreCuentaContableEntidad With {
                            .CodEnvio = Detalle.Field(Of String)("CodEnvio"),
                            .FechaCorte = Detalle.Field(Of Date)("FechaCorte"),
                            .Cuenta = Detalle.Field(Of String)("Cuenta"),
                            .Monto = Detalle.Field(Of Decimal)("Monto")
                        }).ToList()

        lListCentral = New List(Of CuadreCuentaContableEntidad)

        ' The accounts to check come from the same table, and each row here produces one output
        ' row.
        Query = "SELECT B.CodCapitulo & B.CodGrupo & B.CodCuenta & '.' & B.CodSubCuenta & '.' & B.CodMoneda & '.' & B.CodAnalitica As Cuenta, B.Descripcion " & _
                "FROM ParametrosCuentasCuadre AS B ORDER BY 1"

        ldtParametrosCuentasCuadre = Me.objGlobal.GetDataTable(Query)

        lParametrosCuentasCuadre = New List(Of CuadreCuentaContableEntidad)

        Cuenta = String.Empty
        SaldoCentral = 0
        SaldoBalance = 0


        For Each rwParametroCuadre In ldtParametrosCuentasCuadre.Rows
            ' Trimmed so it can match the codes built by the rollups exactly.
            Cuenta = rwParametroCuadre("Cuenta").ToString.Trim
            ' rwBalance is looked up in the ledger list lDetalleCentral; FirstOrDefault gives
            ' Nothing when no level matches.
            rwBalance = (From Datos In lDetalleCentral _
                         Where Datos.Cuenta = Cuenta _
                         Select New CuadreCuentaContableEntidad With {
                             .CodEnvio = Datos.CodEnvio,
                             .FechaCorte = Datos.FechaCorte,
                             .Cuenta = Datos.Cuenta,
                             .Monto = Datos.Monto
                         }).FirstOrDefault()

            If rwBalance Is Nothing Then
                SaldoCentral = 0
            Else
                ' The ledger amount is made positive: a Monto of -500 becomes 500.
                If rwBalance.Monto < 0 Then
                    SaldoCentral = rwBalance.Monto * -1
                Else
                    SaldoCentral = rwBalance.Monto
                End If

            End If

            ' rwCentral is looked up in the reference list lListBalance.
            rwCentral = (From Datos In lListBalance _
                         Where Datos.Cuenta = Cuenta _
                         Select New CuadreCuentaContableEntidad With {
                             .CodEnvio = Datos.CodEnvio,
                             .FechaCorte = Datos.FechaCorte,
                             .Cuenta = Datos.Cuenta,
                             .Monto = Datos.Monto
                         }).FirstOrDefault()

            If rwCentral Is Nothing Then
                SaldoBalance = 0
            Else
                ' The reference amount is negated only when the ledger amount was negative, so
                ' ledger -500 with reference -480 gives 500 and 480.
                If rwBalance IsNot Nothing AndAlso rwBalance.Monto < 0 Then
                    SaldoBalance = rwCentral.Monto * -1
                Else
                    SaldoBalance = rwCentral.Monto
                End If

            End If

            'Verificar las Cuentas Pasivo y Patrimonio y Sustraer los Nombres CentPCC y CentPCM
            If Cuenta.Substring(1, 1) = "1" And Cuenta.Substring(2, 1) = "3" And Cuenta.Substring(3, 1) = "9" And Cuenta.Substring(5, 2) = "00" And Cuenta.Substring(8, 1) = "0" Then
                ' Builds an eight-character key from characters 1 to 4, the literal 08 and
                ' characters 7 to 8 of the parameter code, compared with characters 1 to 8 of each
                ' reference code; 2139.00.0.00 gives 139.08.0, matching a reference code such as
                ' 2139.08.0.00. Reference codes shorter than nine characters make Substring throw.
                Cuenta = rwParametroCuadre("Cuenta").ToString.Substring(1, 4) & "08" & rwParametroCuadre("Cuenta").ToString.Substring(7, 2)
                rwCentral = (From Datos In lListBalance _
                             Where Datos.Cuenta.Substring(1, 8) = Cuenta _
                             Select New CuadreCuentaContableEntidad With {
                                 .CodEnvio = Datos.CodEnvio,
                                 .FechaCorte = Datos.FechaCorte,
                                 .Cuenta = Datos.Cuenta,
                                 .Monto = Datos.Monto
                             }).FirstOrDefault()


                If rwCentral Is Nothing Then
                    ' Sin cuenta relacionada, el saldo de referencia queda sin reducir.
                Else
                    If rwBalance IsNot Nothing AndAlso rwBalance.Monto < 0 Then
                        ' Subtracts the related reference amount, negated when the ledger amount
                        ' was negative, following the sign rule used for SaldoBalance above.
                        SaldoBalance = SaldoBalance - rwCentral.Monto * -1
                    Else
                        SaldoBalance = SaldoBalance - rwCentral.Monto
                    End If
                End If

                ' Same lookup with 09 in place of 08, so a second related amount is also
                ' subtracted; 2139.00.0.00 gives the key 139.09.0.
                Cuenta = rwParametroCuadre("Cuenta").ToString.Substring(1, 4) & "09" & rwParametroCuadre("Cuenta").ToString.Substring(7, 2)
                rwCentral = (From Datos In lListBalance _
                             Where Datos.Cuenta.Substring(1, 8) = Cuenta _
                             Select New CuadreCuentaContableEntidad With {
                                 .CodEnvio = Datos.CodEnvio,
                                 .FechaCorte = Datos.FechaCorte,
                                 .Cuenta = Datos.Cuenta,
                                 .Monto = Datos.Monto
                             }).FirstOrDefault()


                If rwCentral Is Nothing Then
                    ' Sin cuenta relacionada, el saldo de referencia queda sin reducir.
                Else
                    If rwBalance IsNot Nothing AndAlso rwBalance.Monto < 0 Then
                        SaldoBalance = SaldoBalance - rwCentral.Monto * -1
                    Else
                        SaldoBalance = SaldoBalance - rwCentral.Monto
                    End If
                End If
            End If

            'Verificar las Cuentas Pasivo Exigible y Sustraer los Nombres CentPCMd y CentPCM
            If Cuenta.Substring(1, 1) = "2" AndAlso Cuenta.Substring(2, 1) = "5" AndAlso Cuenta.Substring(3, 1) = "1" AndAlso Cuenta.Substring(5, 2) = "00" AndAlso Cuenta.Substring(8, 1) = "0" Then
                ' Key made of characters 1 and 2, the literal 102 and characters 7 and 8 of the
                ' parameter code, compared with characters 1 to 8 of each reference code.
                Cuenta = rwParametroCuadre("Cuenta").ToString.Substring(1, 2) & "102" & rwParametroCuadre("Cuenta").ToString.Substring(7, 2)
                rwCentral = (From Datos In lListBalance _
                             Where Datos.Cuenta.Substring(1, 8) = Cuenta _
                             Select New CuadreCuentaContableEntidad With {
                                 .CodEnvio = Datos.CodEnvio,
                                 .FechaCorte = Datos.FechaCorte,
                                 .Cuenta = Datos.Cuenta,
                                 .Monto = Datos.Monto
                             }).FirstOrDefault()


                If rwCentral Is Nothing Then
                    ' Sin cuenta relacionada, el saldo de referencia queda sin reducir.
                Else
                    If rwBalance IsNot Nothing AndAlso rwBalance.Monto < 0 Then
                        SaldoBalance = SaldoBalance - rwCentral.Monto * -1
                    Else
                        SaldoBalance = SaldoBalance - rwCentral.Monto
                    End If
                End If
            End If

            'Verificar las Cuentas de control CCN y Sustraer el Nombre CentPCC 
            If Cuenta.Substring(1, 1) = "8" AndAlso Cuenta.Substring(2, 1) = "6" AndAlso Cuenta.Substring(3, 1) = "5" AndAlso Cuenta.Substring(5, 2) = "00" AndAlso Cuenta.Substring(8, 1) = "0" Then
                ' Key from characters 1 and 2, the literal 507 and characters 7 and 8 of the
                ' parameter code; a matching reference amount is subtracted like the others.
                Cuenta = rwParametroCuadre("Cuenta").ToString.Substring(1, 2) & "507" & rwParametroCuadre("Cuenta").ToString.Substring(7, 2)
                rwCentral = (From Datos In lListBalance _
                             Where Datos.Cuenta.Substring(1, 8) = Cuenta _
                             Select New CuadreCuentaContableEntidad With {
                                 .CodEnvio = Datos.CodEnvio,
                                 .FechaCorte = Datos.FechaCorte,
                                 .Cuenta = Datos.Cuenta,
                                 .Monto = Datos.Monto
                             }).FirstOrDefault()


                If rwCentral Is Nothing Then
                    ' Sin cuenta relacionada, el saldo de referencia queda sin reducir.
                Else
                    If rwBalance IsNot Nothing AndAlso rwBalance.Monto < 0 Then
                        SaldoBalance = SaldoBalance - rwCentral.Monto * -1
                    Else
                        SaldoBalance = SaldoBalance - rwCentral.Monto
                    End If
                End If

            End If

            rwResultado = New CuadreCuentaContableEntidad()
            rwResultado.CodEnvio = CodigoEnvio
            rwResultado.FechaCorte = dFechaCorte
            ' The result row takes the untouched parameter code, since Cuenta may have been
            ' rewritten into a lookup key above.
            rwResultado.Cuenta = rwParametroCuadre("Cuenta").ToString.Trim
            rwResultado.MCentral = SaldoCentral
            rwResultado.MBalance = SaldoBalance
            ' Restored for the test below for the same reason.
            Cuenta = rwParametroCuadre("Cuenta").ToString.Trim

            ' For accounts whose characters 1 to 3 are 822 or 873, a zero ledger balance gives a zero
            ' difference whatever the reference balance is.
            If Cuenta.Substring(1, 3) = "822" Or Cuenta.Substring(1, 3) = "873" Then
                If Math.Abs(SaldoCentral) <> 0 Then
                    rwResultado.MDiferencia = SaldoCentral - SaldoBalance
                Else
                    rwResultado.MDiferencia = 0
                End If
            Else
                ' For every other account the difference is ledger minus reference, so 500 and 480
                ' give 20.
                rwResultado.MDiferencia = SaldoCentral - SaldoBalance
            End If

            lParametrosCuentasCuadre.Add(rwResultado)
        Next

        Return ConvierteCuadreDataTable(lParametrosCuentasCuadre)
    End Function

    ''' <summary>
    ''' Rows.Add takes values in column order, so the arguments below must follow the order of the
    ''' six Columns.Add calls.
    ''' </summary>
    Private Function ConvierteCuadreDataTable(ByVal lCuadre As List(Of CuadreCuentaContableEntidad)) As DataTable
        Dim dtCuadre As New DataTable("Cuadre")
        dtCuadre.Columns.Add("CodEnvio", GetType(String))
        dtCuadre.Columns.Add("FechaCorte", GetType(Date))
        dtCuadre.Columns.Add("Cuenta", GetType(String))
        dtCuadre.Columns.Add("MCentral", GetType(Decimal))
        dtCuadre.Columns.Add("MBalance", GetType(Decimal))
        dtCuadre.Columns.Add("MDiferencia", GetType(Decimal))
        For Each rwCuadre As CuadreCuentaContableEntidad In lCuadre
            dtCuadre.Rows.Add(rwCuadre.CodEnvio, rwCuadre.FechaCorte, rwCuadre.Cuenta, rwCuadre.MCentral, rwCuadre.MBalance, rwCuadre.MDiferencia)
        Next
        Return dtCuadre
    End Function

    Public Function CuadrePorDepartamento(ByVal CodigoEnvio As String, ByVal dFechaCorte As Date, ByVal TipoCambioCompra As Double) As DataTable
        Dim Query As String = String.Empty
        Dim ldtParametrosCuentasCuadre As DataTable
        Dim lParametrosCuentasCuadre As List(Of CuadreCuentaContableEntidad)
        Dim lResultadoCuadre As List(Of CuadreCuentaContableEntidad)
        ' Reads the catalog accounts whose Tipo starts with C, ordered by CodCapitulo, CodGrupo,
        ' CodCuenta and CodSubCuenta.
        Query = "SELECT C.CodCapitulo, C.CodGrupo, C.CodCuenta, C.CodSubCuenta, C.Descripcion " & _
                "FROM cicvCuentaContable AS C WHERE LEFT(C.Tipo, 1) = 'C' ORDER BY 1, 2, 3, 4"
        ldtParametrosCuentasCuadre = Me.objGlobal.GetDataTable(Query)
        lParametrosCuentasCuadre = New List(Of CuadreCuentaContableEntidad)

        ' Each row becomes an entity holding the four codes and Descripcion; Field(Of String)
        ' yields Nothing for DBNull values.
        lParametrosCuentasCuadre = (From rwCuenta As DataRow In ldtParametrosCuentasCuadre _
                          Order By rwCuenta.Field(Of String)("CodCapitulo"), _
                          rwCuenta.Field(Of String)("CodGrupo"), _
                          rwCuenta.Field(Of String)("CodCuenta"), _
                          rwCuenta.Field(Of String)("CodSubCuenta") _
                          Select New CuadreCuentaContableEntidad With {
                             .CodCapitulo = rwCuenta.Field(Of String)("CodCapitulo"),
                             .CodGrupo = rwCuenta.Field(Of String)("CodGrupo"),
                             .CodCuenta = rwCuenta.Field(Of String)("CodCuenta"),
                             .CodSubCuenta = rwCuenta.Field(Of String)("CodSubCuenta"),
                             .Descripcion = rwCuenta.Field(Of String)("Descripcion")
                         }).ToList()

        lResultadoCuadre = New List(Of CuadreCuentaContableEntidad)
    End Function

#End Region


End Class
