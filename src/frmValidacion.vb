' Validates a batch of data files against validation rules stored in a database and lists the
' findings in a grid. On load, a background worker runs RealizaValidacion. For each file and each
' rule, it fills the rule's placeholders with the file's entity, cutoff date, year and exchange
' rate. It then rewrites SQL Server syntax into a dialect that uses MID, LCASE and #-delimited
' dates, runs the query and turns each returned row into a typed result row.
' CargaDetalleValidacion runs back on the UI thread; it shows the results sorted by type and
' offers the compress step only when no type 1 (error) rows exist. The compress and export buttons
' pass the state kept in fields to frmReporte and ReporteValidacion.
Imports System.IO
Imports System.IO.Compression
Imports System.Data
Imports System.Globalization
Imports Renci


Public Class frmValidacion

    Private objGlobal As SCIP.clsGlobal = New SCIP.clsGlobal
    Private objEntidad As SCIP.clsEntidad = New SCIP.clsEntidad
    Private objValidacion As SCIP.clsValidacion = New SCIP.clsValidacion
    Private objUsuario As SCIP.clsUsuario = New SCIP.clsUsuario
    Private objGestionArchivo As SCIP.clsGestionArchivo = New SCIP.clsGestionArchivo
    Private objdbGlobal As dbGlobal = New dbGlobal
    Private objErrorArchivo As dbGlobal.ErrorArchivo = New dbGlobal.ErrorArchivo
    Private objComparacion As SCIP.clsComparacion = New SCIP.clsComparacion
    ''' <summary>
    ''' Set inside RealizaValidacion to the project path plus "\imagenes\", and handed to every
    ''' VerificaQuery call.
    ''' </summary>
    Private strRutaDirectorioProyecto As String
    ''' <summary>
    ''' Replaced by the hash table received from the constructor once validation starts, then passed
    ''' on to frmReporte by the compress button.
    ''' </summary>
    Private dtArchivoHash As DataTable = New DataTable("HashArchivo")
    '10 Cambios 1er Llegadas - Inicio 07-11-2011
    Private dtArchivos As DataTable = New DataTable()
    ''' <summary>
    ''' Copy of the origin directory made during validation; frmReporte receives it from the
    ''' compress button.
    ''' </summary>
    Private fiRutaDirectorio As FileInfo
    Private dtEntidadGrupo As DataTable = New DataTable("Grupo")
    '10 Cambios 1er Llegadas - Fin 07-11-2011
    Private dtListaValidacionReporte As DataTable = New DataTable()

    ''' <summary>
    ''' User name and role are only passed through to the report forms opened by the compress and
    ''' export buttons.
    ''' </summary>
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty

    ''' <summary>
    ''' Overwritten for every file processed, so after validation it holds the version of the last
    ''' file; both report forms receive that value.
    ''' </summary>
    Private cVersion As Integer = 0
    Private cPeriodicidad As String = String.Empty
    Private strcEntidad As String = String.Empty
    Private strcCodigoEntidad As String = String.Empty
    Private strtSiglaEntidad As String = String.Empty
    Private strcTipoEntidad As String = String.Empty
    Private dFechaCorte As DateTime
    ''' <summary>
    ''' Holds the group code as text despite the int prefix, and is passed unchanged to both report
    ''' forms.
    ''' </summary>
    Private intcGrupo As String = String.Empty

    '#######################################################################################
    Private cliente As ServicioRecepcion.ServicioClient = New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    ''' <summary>
    ''' Counts the rows returned by the current validation query; reset to 1 before each query and
    ''' used to cap recorded rows at about one hundred.
    ''' </summary>
    Private nContador As Integer = 1
    ''' <summary>
    ''' Assigned from a String parameter through implicit conversion, so a non-numeric entity code
    ''' throws InvalidCastException in the constructor.
    ''' </summary>
    Private gblcEntidad As Integer = 0
    Private gblSiglaEntidad As String = String.Empty
    Private gbltDetalleEntidad As String = String.Empty
    '#######################################################################################
    Private dtArchivoCorrecto As DataTable
    Private dtHashArchivo As DataTable
    Private fiRutaDirectorioOrigen As FileInfo
    Private dtGrupoEntidad As DataTable

    ''' <summary>
    ''' Signature used to marshal the finished result table from the worker thread back to the
    ''' grid's UI thread.
    ''' </summary>
    Public Delegate Sub InvocaDelegado(ByVal dtValidacion As DataTable)

    ''' <summary>
    ''' Designer constructor; used alone it leaves the input tables Nothing, and the validation
    ''' started on Load would then fail on dtArchivoCorrecto.Rows.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Constructor que recibe el nombre de usuario y su tipo 
    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String, ByVal Periodo As String,
                   ByVal cEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String,
                   ByVal cTipoEntidad As String, ByVal FechaCorte As DateTime, ByVal cGrupo As String,
                   ByVal dtCorrectoArchivo As DataTable, ByVal dtArchivoHash As DataTable, ByVal fiRutaOrigenDirectorio As FileInfo,
                   ByVal dtEntidadGrupo As DataTable, ByVal DetalleEntidad As String)

        ' Runs InitializeComponent before any field is set, so the controls exist before Load
        ' starts the worker.
        Me.New()
        strUsuario = Usuario
        strRolUsuario = RolUsuario
        cPeriodicidad = Periodo
        strcEntidad = cEntidad
        strcCodigoEntidad = cCodigoEntidad
        strtSiglaEntidad = tSiglaEntidad
        strcTipoEntidad = cTipoEntidad
        dFechaCorte = FechaCorte
        intcGrupo = cGrupo
        dtArchivoCorrecto = dtCorrectoArchivo
        dtHashArchivo = dtArchivoHash
        fiRutaDirectorioOrigen = fiRutaOrigenDirectorio
        dtGrupoEntidad = dtEntidadGrupo
        ' Option Strict is off here; the string entity code is converted to Integer at this
        ' assignment.
        Me.gblcEntidad = cEntidad
        Me.gblSiglaEntidad = tSiglaEntidad
        Me.gbltDetalleEntidad = DetalleEntidad
    End Sub

    ''' <summary>
    ''' Shows the busy image and adds gblCodigoEnvio to the caption. It also lets grid cells wrap
    ''' long messages, then starts the worker so the UI stays responsive during validation.
    ''' </summary>
    Private Sub frmValidacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pbxValidacion.Visible = True
        Me.Text = Me.Text + " - " + gblCodigoEnvio
        dgvValidacion.DefaultCellStyle.WrapMode = DataGridViewTriState.True

        ' Ejecuta validación en un hilo independiente que libera la aplicación
        bgwValidacion.RunWorkerAsync(1)
    End Sub

    ''' <summary>
    ''' Builds the full result table. It walks every file row and every rule for that file's version
    ''' and archive code, substitutes placeholders, translates the SQL, runs it and appends result
    ''' rows through VerificaQuery. It also copies its inputs into the fields that the compress
    ''' button later hands to frmReporte.
    ''' </summary>
    Private Function RealizaValidacion(ByVal dtArchivoCorrecto As DataTable, ByVal dtHashArchivo As DataTable,
                                       ByVal fiRutaDirectorioOrigen As FileInfo, ByVal dtGrupoEntidad As DataTable) As DataTable

        Dim dtFechaGlobalEntidadGrupo As DataTable
        Dim strDfechaGlobal As String
        Dim strSelectValidacion As String         '10 Cambios 1er Llegadas - Inicio 07-11-2011

        Dim dtEntidadGrupoValidaGrupo As DataTable '10 Cambios 1er Llegadas - Inicio 07-11-2011
        Dim dtLongCampoEntidad As DataTable
        Dim strEntidad As String                    'Validaciones 1ra Llegada - Inicio 08-11-2011 
        Dim data As Byte()                          'Validaciones 1ra Llegada - Inicio 08-11-2011 
        ' Any exception is rethrown to the worker, which surfaces it through e.Error in
        ' bgwValidacion_RunWorkerCompleted.
        Try   '8 Bug 1er Llegadas - Fin 08-11-2011
            dtArchivos = dtArchivoCorrecto
            dtArchivoHash = dtHashArchivo
            fiRutaDirectorio = fiRutaDirectorioOrigen
            Me.strRutaDirectorioProyecto = strRutaProyectoGlobal.ToString + "\imagenes\"    'Validaciones 1ra Llegada - Inicio 08-11-2011 
            dtEntidadGrupo = dtGrupoEntidad ' 3 Cambios - 1er Llegadas - Inicio 04-11-2011

            Dim strFechanCampo As String = String.Empty      'Validaciones 1ra Llegada - Inicio 08-11-2011 
            Dim strEntidadCampo As String = String.Empty
            Dim strSoloEntidadCampo As String = String.Empty
            Dim strConsulta As String = String.Empty
            Dim strFechaCorte As String = String.Empty
            Dim strFechaFormato As String = String.Empty
            Dim strEntidadSoloEntidadEnGrupo As String = String.Empty
            Dim strDescripcionTabla As String = String.Empty
            Dim strLongitudSelect As String = String.Empty   '10 Cambios 1er Llegadas - Inicio 07-11-2011
            Dim strSiglaEntidad As String = String.Empty
            Dim dtValidacionGlobal As DataTable = New DataTable("TablaDetalleValidacion")
            ' The table created on the previous line is replaced here by one with the six result
            ' columns defined in CreaDetalleValidacion.
            dtValidacionGlobal = CreaDetalleValidacion()

            ' Each row must carry NombreTabla, cGrupo, tSiglaEntidad, cTipoEntidad,
            ' cCodigoEntidad, NombreArchivo and DescripcionTabla, plus every column named by a
            ' tValidaCampo entry.
            For Each drArchivoCorrecto As DataRow In dtArchivoCorrecto.Rows
                ' Crea objeto para consultar el código de Versión y Archivo del Nombre de la Tabla
                Dim dtVersion As DataTable = objValidacion.ObtienecVersioncArchivo(drArchivoCorrecto("NombreTabla").ToString(), drArchivoCorrecto("cGrupo"))

                ' Inicio Cambio Festivo
                ' Crea objeto para identificar si al verificar los archivos por la fecha, debe tener algún rango de día no laborable
                dtFechaGlobalEntidadGrupo = objdbGlobal.ObtieneValidaFechaEnvio(drArchivoCorrecto("NombreTabla").ToString(), dtVersion.Rows(0).Item("cArchivo").ToString())

                ' When several date rows exist, the last one's format wins. With format "yyyyMMdd"
                ' the cutoff becomes eight digits, and @Fecha is later replaced with those digits
                ' between # signs. If nothing is returned, strDfechaGlobal keeps the previous
                ' file's value.
                If dtFechaGlobalEntidadGrupo IsNot Nothing Then
                    For Each drFechaGlobalEntidadGrupo As DataRow In dtFechaGlobalEntidadGrupo.Rows
                        strEntidad = drFechaGlobalEntidadGrupo.Item("tNombreCampo").ToString
                        strFechanCampo = drFechaGlobalEntidadGrupo.Item("tFormatoFecha").ToString
                        strDfechaGlobal = dFechaCorte.ToString(strFechanCampo)
                    Next
                End If
                ' Fin Cambio Festivo

                ' 8 Cambios 1er Llegadas - Inicio 07-11-2011
                strSelectValidacion = "SELECT DISTINCT ARC.tTablaDeDatos, ARC.tArchivo, FAR.nOrden, FAR.tNombreCampo, FAR.tDescripcionCampo, TDA.tTipoDato, " &
                     "FAR.nLongitudMin, FAR.nLongitudMax,  FAR.nCantidadDecimales, FAR.tFormatoFecha, FAR.cValidaContraPeriodoEnvio, VPE.tValidaContraPeriodoEnvio, FAR.bPermiteVacio, ARC.bPermiteVacio AS bArchivoVacio " &
                     " FROM mctrArchivo AS ARC, mctrFormatoArchivo AS FAR, mctrArchivoEntidad AS AEN, " &
                     "mctrTipoDato AS TDA, mctrValidaCampoContraPeriodoEnvio AS VPE " &
                     " WHERE ARC.cVersion=FAR.cVersion And ARC.cVersion=AEN.cVersion And ARC.cArchivo=AEN.cArchivo And ARC.cArchivo=FAR.cArchivo And " & _
                     "FAR.cTipoDato=TDA.cTipoDato And FAR.cValidaContraPeriodoEnvio = VPE.cValidaContraPeriodoEnvio  And ARC.tTablaDeDatos = '" & drArchivoCorrecto("NombreTabla").ToString().Replace("'", "''") & "' And ARC.cVersion = " & CInt(dtVersion.Rows(0).Item("cVersion").ToString()) & " And ARC.cArchivo = " & CInt(dtVersion.Rows(0).Item("cArchivo").ToString()) & " ORDER BY FAR.nOrden"

                Dim dtLongCampo As DataTable = objGlobal.GetDataTable(strSelectValidacion)
                ' Each returned row is one rule with its query text, type, severity, error text
                ' and identifier; Convert.ToInt16 throws OverflowException for codes above 32767.
                Dim dtArchivoValidacion As DataTable = objValidacion.GetArchivoValidacion(Convert.ToInt16(dtVersion.Rows(0).Item("cVersion").ToString), Convert.ToInt16(dtVersion.Rows(0).Item("cArchivo").ToString))
                ' Fills the error context object with this file's version, archive and cutoff
                ' date.
                objErrorArchivo.pVersion = dtVersion.Rows(0).Item("cVersion").ToString
                objErrorArchivo.pArchivo = dtVersion.Rows(0).Item("cArchivo").ToString
                objErrorArchivo.pEntidad = strSiglaEntidad
                objErrorArchivo.pFechaCorte = dFechaCorte

                ' Asigna Versión y Periodo
                cVersion = Convert.ToInt16(dtVersion.Rows(0).Item("cVersion").ToString)

                ' Realiza consulta que  afectan a la base de datos '
                For Each drConsulta As DataRow In dtArchivoValidacion.Rows

                    ' Selecciona los datos desde el archivo
                    Dim drConsultaCorrecta() As DataRow = dtArchivoCorrecto.Select(" NombreTabla = '" & _
                                                                                   drArchivoCorrecto("NombreTabla").ToString().Replace("'", "''") & _
                                                                                   "' And cArchivo = " & CInt(dtVersion.Rows(0).Item("cArchivo").ToString))

                    ' Returns the fields that identify the entity (name, data type and source
                    ' column) used to build the entity condition below.
                    Dim dtLongCampoEntidadGrupoFormato As DataTable = objdbGlobal.ObtieneValidaCampoEntidad(drArchivoCorrecto("NombreTabla").ToString(), dtVersion.Rows(0).Item("cArchivo").ToString())

                    ' Remplaza Constantes @...
                    strConsulta = drConsulta("tFormulaOQueryOConstante").ToString
                    ' Collapses double spaces in a single pass before searching for the table
                    ' alias.
                    strConsulta = strConsulta.Replace("  ", " ")

                    ' InStr is 1-based and returns 0 when absent, so a rule without ".@Entidad"
                    ' makes the next Substring throw ArgumentOutOfRangeException.
                    Dim intPos As Integer = InStr(strConsulta, ".@Entidad")
                    ' Takes the text before the first ".@Entidad" so the alias can be read from
                    ' its end.
                    Dim strEntidadPrincipal As String = strConsulta.Substring(0, intPos - 1)
                    ' Finds the last carriage return, tab and space; whichever lies furthest right
                    ' marks where the alias begins. With "FROM Cartera C WHERE C", the last space
                    ' is chosen and the trimmed result is "C". If none is found, all three are -1
                    ' and the whole prefix is kept.
                    Dim i As Integer = strEntidadPrincipal.LastIndexOf(Chr(13))
                    Dim m As Integer = strEntidadPrincipal.LastIndexOf(Chr(9))
                    Dim j As Integer = strEntidadPrincipal.LastIndexOf(" ")
                    Dim k As Integer = 0

                    If (i > m And i > j) Then
                        ' El retorno de carro está más adelante que el último tab y el espacio
                        strEntidadPrincipal = strEntidadPrincipal.Substring(i)
                    End If
                    If (m > j And m > i) Then
                        ' EL último tab está más adelante que el retorno y espacio
                        strEntidadPrincipal = strEntidadPrincipal.Substring(m)
                    End If
                    If (j > m And j > i) Then
                        ' EL  espacio está más adelante que el retorno y el tab
                        strEntidadPrincipal = strEntidadPrincipal.Substring(j)
                    End If
                    ' Substring kept the delimiter itself, so Trim removes it along with any line
                    ' feed.
                    strEntidadPrincipal = strEntidadPrincipal.Trim

                    ' Builds "alias.field = value" terms joined with " And ", one per entity
                    ' field. For example, alias C with fields TIPO (text, value "B") and CODIGO
                    ' (type 2, value "007") gives "C.TIPO = 'B' And C.CODIGO = 7". When the lookup
                    ' is Nothing, strEntidadCampo keeps the previous rule's value.
                    If Not dtLongCampoEntidadGrupoFormato Is Nothing Then
                        strEntidadCampo = String.Empty
                        strSoloEntidadCampo = String.Empty
                        For Each drLongCampoEntidadGrupoFormato As DataRow In dtLongCampoEntidadGrupoFormato.Rows
                            ' Crea campo Entidad en una cadena para su posterior uso
                            strEntidad = drLongCampoEntidadGrupoFormato.Item("tValidaCampo").ToString
                            strSiglaEntidad = drArchivoCorrecto("tSiglaEntidad").ToString.Trim
                            If strEntidadCampo = String.Empty Then
                                ' The string is compared numerically with 2 through implicit
                                ' conversion; data type 2 is written as an unquoted invariant
                                ' number, every other type as a quoted string with doubled quotes.
                                If drLongCampoEntidadGrupoFormato.Item("cTipoDato").ToString = 2 Then
                                    strEntidadCampo = strEntidadCampo + strEntidadPrincipal + "." + drLongCampoEntidadGrupoFormato.Item("tNombreCampo").ToString.Trim + " = " & _
                                                                        LiteralNumerico(drArchivoCorrecto(strEntidad))
                                Else
                                    strEntidadCampo = strEntidadCampo + strEntidadPrincipal + "." + drLongCampoEntidadGrupoFormato.Item("tNombreCampo").ToString.Trim + " = '" & _
                                                                        drArchivoCorrecto(strEntidad).ToString.Replace("'", "''") & "'"
                                End If
                            Else
                                If drLongCampoEntidadGrupoFormato.Item("cTipoDato").ToString = 2 Then
                                    strEntidadCampo = strEntidadCampo + " And " + strEntidadPrincipal + "." + drLongCampoEntidadGrupoFormato.Item("tNombreCampo").ToString.Trim + " = " & _
                                                                        LiteralNumerico(drArchivoCorrecto(strEntidad))
                                Else
                                    strEntidadCampo = strEntidadCampo + " And " + strEntidadPrincipal + "." + drLongCampoEntidadGrupoFormato.Item("tNombreCampo").ToString.Trim + " = '" & _
                                                                       drArchivoCorrecto(strEntidad).ToString.Replace("'", "''") & "'"
                                End If
                            End If

                        Next
                        strSoloEntidadCampo = strEntidadCampo
                    End If

                    Dim strTNumeroFormula As String = String.Empty
                    Dim strCNumeroFormula As String = String.Empty
                    Dim decCNumeroFormula As Decimal = Nothing
                    Dim intCLongitudMinimaDato As Integer = Nothing
                    ' Quoted and quote-escaped literals that replace @CTENT and @NCENT.
                    Dim strTipoEntidad As String = "'" & drArchivoCorrecto("cTipoEntidad").ToString.Replace("'", "''") & "'"
                    Dim strCodigoEntidad As String = "'" & drArchivoCorrecto("cCodigoEntidad").ToString.Replace("'", "''") & "'"

                    ' Starts again from the raw rule text, not the space-collapsed copy. @Fecha
                    ' and the entity placeholders in exact, lower and upper case are replaced with
                    ' the cutoff in # delimiters and the built condition.
                    strConsulta = drConsulta("tFormulaOQueryOConstante").ToString
                    strConsulta = strConsulta.Replace("@Fecha", "#" + strDfechaGlobal + "#")
                    strConsulta = strConsulta.Replace(strEntidadPrincipal + ".@Entidad", strEntidadCampo)
                    strConsulta = strConsulta.Replace(strEntidadPrincipal.ToLower + ".@Entidad", strEntidadCampo)
                    strConsulta = strConsulta.Replace(strEntidadPrincipal.ToUpper + ".@Entidad", strEntidadCampo)

                    'S 18 Bug 1er Llegadas - Inicio 10-11-2011
                    strConsulta = strConsulta.Replace(strEntidadPrincipal + ".@SoloEntidad", strEntidadCampo)
                    strConsulta = strConsulta.Replace(strEntidadPrincipal.ToLower + ".@SoloEntidad", strEntidadCampo)
                    strConsulta = strConsulta.Replace(strEntidadPrincipal.ToUpper + ".@SoloEntidad", strEntidadCampo)
                    'E 18 Bug 1er Llegadas - Inicio 10-11-2011

                    strConsulta = strConsulta.Replace("@Gestion", "'" + dFechaCorte.ToString("yyyy") + "'")
                    strConsulta = strConsulta.Replace("¿¡?", "'")
                    strConsulta = strConsulta.Replace("@CTENT", strTipoEntidad)
                    strConsulta = strConsulta.Replace("@NCENT", strCodigoEntidad)
                    strConsulta = strConsulta.Replace("@TipoCambio", gblTipoCambio.ToString(Globalization.CultureInfo.InvariantCulture))

                    strCNumeroFormula = drConsulta("tQueryOConstante").ToString

                    strCNumeroFormula = strCNumeroFormula.Replace("@Fecha", "#" + strDfechaGlobal + "#")
                    strCNumeroFormula = strCNumeroFormula.Replace("@Entidad", strEntidadCampo)
                    strCNumeroFormula = strCNumeroFormula.Replace("@Gestion", "'" + dFechaCorte.ToString("yyyy") + "'")
                    strCNumeroFormula = strCNumeroFormula.Replace("¿¡?", "'")
                    strCNumeroFormula = strCNumeroFormula.Replace("@CTENT", strTipoEntidad)
                    strCNumeroFormula = strCNumeroFormula.Replace("@NCENT", strCodigoEntidad)
                    strCNumeroFormula = strCNumeroFormula.Replace("@TipoCambio", gblTipoCambio.ToString(Globalization.CultureInfo.InvariantCulture))

                    ' ########## Inicio - Cambios Votaciones 2da llegada
                    ' Valida sólo si el formato cuenta con Query
                    ' Si no cuenta con Query, corresponde a una validación a un grupo
                    Dim strValidacionTipo As String = drConsulta("tValidacionTipo").ToString.Trim
                    '#######################################################################################
                    If (strValidacionTipo = "QUERY") Then
                        '#######################################################################################
                        ' Inicio Modificado
                        strConsulta = strConsulta.Replace("CAST(", "")
                        strConsulta = strConsulta.Replace(" AS VARCHAR)", "")
                        strConsulta = strConsulta.Replace("SUBSTRING", "MID")
                        strConsulta = strConsulta.Replace("COLLATE SQL_Latin1_General_CP1_CI_AS", "")
                        strConsulta = strConsulta.Replace("COLLATE SQL_LATIN1_GENERAL_CP1_CI_AS", "")
                        strConsulta = strConsulta.Replace("COLLATE Modern_Spanish_CI_AS", "")
                        strConsulta = strConsulta.Replace("LOWER(", "LCASE(")
                        strConsulta = strConsulta.Replace("SUMA()", "+")
                        ' Fin Modificado

                        Dim dtValidacion As DataTable = New DataTable()
                        'Valida la consulta Fallida desde la base de datos'
                        dtValidacion = objGlobal.GetDataTable(strConsulta)
                        If Not dtValidacion Is Nothing Then
                            If dtValidacion.Rows.Count > 0 Then
                                ' The counter restarts for each rule, so the cap below applies per
                                ' rule, not per file.
                                nContador = 1
                                ' Each returned row is one offending record; its first column
                                ' becomes the detail text of the result row.
                                For Each drValidacion As DataRow In dtValidacion.Rows

                                    'Inicio Innovado
                                    Dim drDetalleValidacion As DataRow
                                    drDetalleValidacion = dtValidacionGlobal.NewRow

                                    ' Severity maps to result type: ERROR is 1, SEGUNDO NIVEL DE
                                    ' ALERTA is 2, ALERTA is 3, and a passed rule is 4. Any other
                                    ' severity adds nothing, but the counter still advances.
                                    If drConsulta("tValidacionCriticidad").ToString.Trim = "ERROR" Then
                                        'Rama donde se encuentran las validaciones con criticidad Tipo ERROR
                                        If nContador > 100 Then
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 1, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, "EN EL ARCHIVO TIENEN MAS DE '100' DE REGISTROS CON EL MISMO TIPO DE ERROR, PARA ENVIAR LOS ARCHIVOS DEBE CORREGIR TODOS LOS ERRORES QUE TIENEN LA MISMA VALIDACION.", drConsulta("cIdValidacion").ToString.Trim)
                                            Exit For
                                        Else
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 1, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, drConsulta("tValidacionDescripcionError").ToString, drConsulta("cIdValidacion").ToString.Trim)
                                        End If
                                    ElseIf drConsulta("tValidacionCriticidad").ToString.Trim = "SEGUNDO NIVEL DE ALERTA" Then
                                        'Rama donde se encuentran las validaciones con criticidad Tipo ALERTA NIVEL 2
                                        If nContador > 100 Then
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 2, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, "EN EL ARCHIVO TIENEN MAS DE '100' DE REGISTROS CON LA MISMA ALERTA.", drConsulta("cIdValidacion").ToString.Trim)
                                            Exit For
                                        Else
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 2, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, drConsulta("tValidacionDescripcionError").ToString, drConsulta("cIdValidacion").ToString.Trim)
                                        End If
                                    ElseIf drConsulta("tValidacionCriticidad").ToString.Trim = "ALERTA" Then

                                        If nContador > 100 Then
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 3, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, "EN EL ARCHIVO TIENEN MAS DE '100' DE REGISTROS CON EL MISMO DE ADVERTENCIA.", drConsulta("cIdValidacion").ToString.Trim)
                                            Exit For
                                        Else
                                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 3, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, drValidacion(0).ToString, drConsulta("tValidacionDescripcionError").ToString, drConsulta("cIdValidacion").ToString.Trim)
                                        End If
                                    End If

                                    nContador = nContador + 1

                                Next
                            Else
                                ' Query ran but returned no rows, so a single type 4 row records
                                ' that the rule passed.
                                dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 4, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, "La validación está correcta.", "", drConsulta("cIdValidacion").ToString.Trim)
                            End If
                        Else
                            dtValidacionGlobal = objComparacion.VerificaQuery(dtValidacionGlobal, 4, strRutaDirectorioProyecto, drArchivoCorrecto("NombreArchivo").ToString, drArchivoCorrecto("DescripcionTabla").ToString, "La validación está correcta.", "", drConsulta("cIdValidacion").ToString.Trim)
                        End If
                    End If
                Next
            Next

            Return dtValidacionGlobal

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Expects the query to contain markers "(#y&lt;n&gt;y#|#M&lt;n&gt;M#|#d&lt;n&gt;d#)" with
    ''' year, month and day offsets, and a segment from "¿" to "?". The offsets are subtracted from
    ''' the cutoff's parts, and that segment is replaced with the resulting field conditions.
    ''' </summary>
    Private Function ConformaFechaConsulta(ByVal SqlConsulta As String, ByVal intcVersion As Integer, ByVal intcArchivo As Integer, ByVal dFechaCorte As DateTime) As String
        Dim dtFormatoFecha As DataTable
        ' InStr positions are 1-based, so start InStr+2 is the 0-based index right after "(#y",
        ' and the length excludes the closing marker. "(#y1y#|#M0M#|#d0d#)" yields offsets 1, 0
        ' and 0.
        Dim ano As Integer = CInt(SqlConsulta.Substring(InStr(SqlConsulta, "(#y") + 2, InStr(SqlConsulta, "y#|") - InStr(SqlConsulta, "(#y") - 3))
        Dim m As Integer = CInt(SqlConsulta.Substring(InStr(SqlConsulta, "|#M") + 2, InStr(SqlConsulta, "M#|") - InStr(SqlConsulta, "|#M") - 3))
        Dim d As Integer = CInt(SqlConsulta.Substring(InStr(SqlConsulta, "|#d") + 2, InStr(SqlConsulta, "d#)") - InStr(SqlConsulta, "|#d") - 3))
        dtFormatoFecha = objdbGlobal.GetObtieneFormatoFecha(intcVersion, intcArchivo)
        Dim SqlCondicion As String = String.Empty
        ' When the first format row is not a single "yyyy/MM/dd" field, each row formatted "yyyy",
        ' "MM" or "dd" adds a field = 'part minus offset' condition joined with AND. With year
        ' offset 1, a yyyy field compares to the cutoff year minus one.
        If dtFormatoFecha.Rows(0).Item("tFormatoFecha").ToString.Trim <> "yyyy/MM/dd" Then
            For Each drFormatoFecha As DataRow In dtFormatoFecha.Rows
                If SqlCondicion = String.Empty Then
                    If drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "yyyy" Then
                        SqlCondicion = SqlCondicion & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                                CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - ano & "'"
                    ElseIf drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "MM" Then
                        SqlCondicion = SqlCondicion & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                               CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - m & "'"
                    ElseIf drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "dd" Then
                        SqlCondicion = SqlCondicion & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                               CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - d & "'"
                    End If
                Else
                    If drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "yyyy" Then
                        SqlCondicion = SqlCondicion & " AND " & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                                CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - ano & "'"
                    ElseIf drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "MM" Then
                        SqlCondicion = SqlCondicion & " AND " & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                               CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - m & "'"
                    ElseIf drFormatoFecha.Item("tFormatoFecha").ToString.Trim = "dd" Then
                        SqlCondicion = SqlCondicion & " AND " & drFormatoFecha.Item("tNombreCampo").ToString & " = '" & _
                                               CInt(dFechaCorte.ToString(drFormatoFecha.Item("tFormatoFecha").ToString.Trim)) - d & "'"
                    End If
                End If
            Next
        Else
            Dim strAno As String = String.Empty
            Dim strMaes As String
            Dim strDia As String
            ' The year offset is applied only when positive. Each part is subtracted separately
            ' without borrowing, and the string-to-number-to-string round trip drops leading
            ' zeros, so month "05" with offset 0 becomes "5".
            If ano > 0 Then
                strAno = dFechaCorte.ToString("yyyy") - ano
            Else
                strAno = dFechaCorte.ToString("yyyy")
            End If
            strMaes = dFechaCorte.ToString("MM") - m
            strDia = dFechaCorte.ToString("dd") - d

            SqlCondicion = String.Empty
            SqlCondicion = SqlCondicion + dtFormatoFecha.Rows(0).Item("tNombreCampo").ToString + " = '" + strAno + "/" + strMaes + "/" + strDia + "'"
        End If

        ' Cuts from the first "¿" through the first "?", both inclusive, and replaces every
        ' occurrence of that exact text with the built condition.
        Dim strCampos As String = SqlConsulta.Substring(InStr(SqlConsulta, "¿") - 1, InStr(SqlConsulta, "?") - InStr(SqlConsulta, "¿") + 1)
        SqlConsulta = SqlConsulta.Replace(strCampos, SqlCondicion)
        Return SqlConsulta
    End Function
    ''' <summary>
    ''' Produces an invariant-culture numeric literal for SQL text. Strings may have surrounding
    ''' spaces, a sign and a decimal point, but a thousands separator or exponent throws
    ''' FormatException. Decimal keeps the scale, so " -12.50 " becomes "-12.50". DBNull fails in
    ''' Convert.ToDecimal.
    ''' </summary>
    Private Function LiteralNumerico(ByVal valor As Object) As String
        Dim decValor As Decimal
        If TypeOf valor Is String Then
            decValor = Decimal.Parse(CStr(valor), NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or _
                                     NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture)
        Else
            decValor = Convert.ToDecimal(valor, CultureInfo.InvariantCulture)
        End If
        Return decValor.ToString(CultureInfo.InvariantCulture)
    End Function
    Private Function CreaDetalleValidacion() As DataTable
        '******************************************************************************"
        'Objetivo: Crear la tabla detalle de validaciones
        '******************************************************************************
        Dim dtvalidacion As New DataTable("TablaDetalleValidacion")
        ' Tipo holds the 1 to 4 result type; CargaDetalleValidacion sorts by it and checks for
        ' type 1 to decide whether compressing is allowed.
        dtvalidacion.Columns.Add(New DataColumn("Imagen", GetType(Byte())))
        dtvalidacion.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtvalidacion.Columns.Add(New DataColumn("NombreTabla", GetType(String)))
        dtvalidacion.Columns.Add(New DataColumn("DescripcionError", GetType(String)))
        dtvalidacion.Columns.Add(New DataColumn("DetalleError", GetType(String)))
        dtvalidacion.Columns.Add(New DataColumn("Tipo", GetType(Integer)))
        Return dtvalidacion
    End Function
    ''' <summary>
    ''' Returns the whole file as bytes, or Nothing if the file is missing or any read error occurs;
    ''' the stream is closed on both paths.
    ''' </summary>
    Private Function ReadBinaryFile(ByVal fileName As String) As Byte()
        '******************************************************************************"
        'Objetivo: Crea imagen asociada a la validación
        '******************************************************************************
        If Not System.IO.File.Exists(fileName) Then Return Nothing
        Dim result As Byte()
        Dim f As IO.FileStream = Nothing
        Try
            f = New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
            result = New Byte(Convert.ToInt32(f.Length) - 1) {}
            f.Read(result, 0, Convert.ToInt32(f.Length))
            f.Close()
            Return result
        Catch exc As Exception
            If f IsNot Nothing Then f.Close()
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Available only when no type 1 rows exist. It opens frmReporte modally with the stored entity
    ''' data and the tables kept by RealizaValidacion, then closes and disposes this form once the
    ''' report is dismissed.
    ''' </summary>
    Private Sub btnComprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprimir.Click
        Dim myFormReporte As frmReporte = New frmReporte(strUsuario, strRolUsuario, fiRutaDirectorio, cVersion, strcEntidad, strcCodigoEntidad, _
                                                         gblSiglaEntidad, strcTipoEntidad, dFechaCorte, intcGrupo, gbltDetalleEntidad)
        myFormReporte.LocalizaArchivoCorrecto(dtArchivos, dtArchivoHash, dtEntidadGrupo)
        myFormReporte.ShowDialog()
        Me.Close()
        Me.Dispose()

    End Sub
    Private Sub btnDescomprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDescomprimir.Click
        Dim dtEntidadActiva As DataTable = objEntidad.EntidadActiva()
        Dim strSiglaEntidad As String = dtEntidadActiva.Rows(0).Item("tSiglaEntidad").ToString
        Dim strFecha As String = Date.Now.ToString("yyMMdd")
        Dim ZipFileName As String = strSiglaEntidad + "-" + strFecha
        Dim ZipPathEnvio As String = "C:\RutaEnvio"
        Dim ZipPathEnviado As String = "C:\RutaRecibo"
        Dim password As String = "<PASSWORD>"
    End Sub
    ''' <summary>
    ''' Adds the final hash schema to the table passed in; calling it twice on the same table throws
    ''' DuplicateNameException.
    ''' </summary>
    Private Sub CreaHashArchivoFinal(ByVal dtHashArchivoFinal As DataTable)
        dtHashArchivoFinal.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("HashSHA", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cEntidad", GetType(Integer)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("tSiglaEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cPeriodicidad", GetType(Short)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cGrupo", GetType(Short)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("Enviado", GetType(Boolean)))
    End Sub
    ''' <summary>
    ''' Adds the intermediate hash schema (name, MD5, SHA, send code, type) to the table passed in;
    ''' the same duplicate-column rule applies.
    ''' </summary>
    Private Sub CreaHashArchivoIntermedio(ByVal dtArchivoHashIntermedio As DataTable)
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("HashSHA", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("Tipo", GetType(Integer))) '2 Cambios 1er Llegadas - Inicio 01-11-2011
    End Sub
    ''' <summary>
    ''' Runs on a worker thread, so it never touches controls directly. BeginInvoke queues
    ''' CargaDetalleValidacion onto the grid's UI thread with the result table.
    ''' </summary>
    Private Sub bgwValidacion_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwValidacion.DoWork
        Try
            Dim drTvalidacion As DataTable

            drTvalidacion = Me.RealizaValidacion(dtArchivoCorrecto, dtHashArchivo, fiRutaDirectorioOrigen, dtGrupoEntidad)

            dgvValidacion.BeginInvoke(New InvocaDelegado(AddressOf CargaDetalleValidacion), drTvalidacion)


        Catch ex As Exception
            ' The rethrown exception ends DoWork, and BackgroundWorker delivers it as e.Error to
            ' bgwValidacion_RunWorkerCompleted.
            Throw ex
        End Try
    End Sub
    Private Sub CargaDetalleValidacion(ByVal dtValidacion As DataTable)
        ' Sorting the default view by Tipo makes the bound grid list errors first, then
        ' second-level alerts, alerts and passed rules.
        dtValidacion.DefaultView.Sort = "Tipo"
        dgvValidacion.DataSource = dtValidacion
        ' Keeps the result table for the export button; before this runs, export receives the
        ' empty table created with the field.
        dtListaValidacionReporte = dtValidacion
        ' Any type 1 row blocks compressing; pbReporte is shown either way.
        Dim dr As DataRow() = dtValidacion.Select("Tipo = " & 1)
        If dr.Length > 0 Then
            pbReporte.Visible = True
            btnComprimir.Visible = False
        Else
            pbReporte.Visible = True
            btnComprimir.Visible = True
        End If
    End Sub

    Private Sub bgwValidacion_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwValidacion.RunWorkerCompleted
        ' Hides the busy image whether validation succeeded or failed, and shows the error message
        ' if the worker threw.
        pbxValidacion.Visible = False
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Opens the validation report modally with the latest result list and the same entity context
    ''' given to frmReporte.
    ''' </summary>
    Private Sub btnExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportar.Click
        Dim reporteValidacion As ReporteValidacion = New ReporteValidacion(strUsuario, strRolUsuario, cVersion, strcEntidad, strcCodigoEntidad, _
                                                         gblSiglaEntidad, strcTipoEntidad, dFechaCorte, intcGrupo, dtListaValidacionReporte, gbltDetalleEntidad)
        reporteValidacion.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every disposal of the form, including the explicit Dispose after the compress flow,
    ''' and hands the service client to CierraCliente.
    ''' </summary>
    Private Sub frmValidacion_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        CierraCliente(cliente)
    End Sub

End Class
