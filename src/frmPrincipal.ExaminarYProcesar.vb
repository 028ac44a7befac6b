Imports System.IO
Imports SCIP.ServicioRecepcion

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Private objGlobal As New clsGlobal                              'Objeto Global
    Private objDB As New dbGlobal                                   'Objeto de acceso a la base de datos
    Private objGestionArchivo As New clsGestionArchivo
    Private objEntidad As New clsEntidad
    Private objValidacion As New clsValidacion
    Private objValidaControl As New clsValidaControl
    Private objUsuario As New clsUsuario

    Private strRutaDirectorioImagen As String = String.Empty          'Ruta para formatos 
    Private lstEntidadActiva As New List(Of EntidadEntity)
    Private dtTablaError As New DataTable("TablaError")
    Private dtTodo As New DataTable("TablaTodo")
    Private dtArchivoTodo As New DataTable("TablaArchivoTodo")
    Private dtArchivoCorrecto As New DataTable("TablaCorrectoArchivo")  'Tabla con los archivos correctos
    Private dtGrupoEntidad As New DataTable("TablaGrupoEntidad")
    ''' <summary>
    ''' The endpoint name must match an endpoint in the application configuration. The client is
    ''' built together with the form, so a missing entry fails at construction.
    ''' </summary>
    Private cliente As New SCIP.ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")  'Datos para comunicaciones con el servicio
    Private dsAdministracionUsuario = New DataSet("AdministracionUsuario")
    Private dtPeriodicidadArchivoEntidad As New DataTable("PeriodicidadArchivoEntidad")
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty

    Private strcEntidad As String = String.Empty
    Private strcCodigoEntidad As String = String.Empty
    Private strtSiglaEntidad As String = String.Empty
    Private strcTipoEntidad As String = String.Empty

    Private gblPeriodicidad As String = String.Empty
    Private gblListaPeriodicidadReproceso As New List(Of Integer)               'Lista de Periodicidad para los archivos que se encuentran el directorio seleccionado
    Private gblListaGrupo As New List(Of String)                                'Lista de Grupos para los archivos que se encuentran el directorio seleccionado
    Private gblTipoEnvio As String = String.Empty
    Private gblCodigoTodosGrupos As String = String.Empty
    Private intcGrupo As String = String.Empty
    Private gblcEntidad As Integer = 0
    Private gblSiglaEntidad As String = String.Empty
    Private gbltDetalleEntidad As String = String.Empty

    Private cPeriodicidad As String = String.Empty

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String,
                   ByVal cEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String,
                   ByVal cTipoEntidad As String, ByVal DetalleEntidad As String)

        ' Runs InitializeComponent before the fields below are set.
        Me.New()
        Me.strUsuario = Usuario
        Me.strRolUsuario = RolUsuario

        Me.strcEntidad = cEntidad
        ' The same text goes into an Integer field through implicit conversion, so cEntidad must
        ' be numeric text or the constructor throws InvalidCastException.
        Me.gblcEntidad = cEntidad
        Me.strcCodigoEntidad = cCodigoEntidad
        Me.strtSiglaEntidad = tSiglaEntidad
        Me.strcTipoEntidad = cTipoEntidad

        Me.gblSiglaEntidad = tSiglaEntidad
        Me.gbltDetalleEntidad = DetalleEntidad

    End Sub

    ''' <summary>
    ''' Lists the expected files for the chosen date, period and folder, and marks a group
    ''' incomplete when any of its files is missing. btnAdicionar is shown only when at least one
    ''' group is complete.
    ''' </summary>
    Private Sub btnAdicionarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionarArchivo.Click

        pbxFormato.Visible = False     'Ocultamos pantalla con información de sistema.

        ' Clearing drops the groups found for an earlier selection, so they are not counted as
        ' complete on this run; the columns stay.
        dtGrupoEntidad.Clear()          'Inicializamos tabla de grupos de archivos encontrados, pertenecientes a la entidad seleccionada.
        dtGrupoEntidad.Dispose()        'Liberamos memoria ocupada por la tabla transitoria llamada dtGrupoEntidad.

        lblSeleccionar.Text = String.Empty
        lblProcesoArchivo.Text = String.Empty

        If ValidaControl() Then

            btnValidar.Enabled = False
            btnValidar.Visible = False
            lblCantidad.Visible = False
            lblCargado.Visible = False
            lblCantidad.Text = "0"
            lblProcesoArchivo.Enabled = False
            lblProcesoArchivo.Visible = False

            Dim index As Integer
            dtTablaError = TablaError()

            dtArchivoTodo = ArchivoTodo()               ' Estructura de tabla utilizada para mostrar todos los archivos como son encontrados por el validador.
            Dim dtArchivoCorrecto As New DataTable("TablaCorrectoArchivo")
            dtArchivoCorrecto.Locale = System.Globalization.CultureInfo.InvariantCulture
            dtArchivoCorrecto = CorrectoArchivo()       ' Estructura de tabla utilizada para archivos validados correctamente.
            Dim dtArchivoError As New DataTable("TablaErrorArchivo")
            dtArchivoError.Locale = System.Globalization.CultureInfo.InvariantCulture
            dtArchivoError = ErrorArchivo()             ' Estructura de tabla utilizada para archivos con error en nombre.

            'Limpiamos la tabla de errores para futuros registros.
            If Not dtTablaError Is Nothing Then

                ' Walking from the last index down keeps the remaining indexes valid, because
                ' AcceptChanges after each Delete removes the row from Rows at once.
                For index = dtTablaError.Rows.Count - 1 To 0 Step -1

                    dtTablaError.Rows(index).Delete()
                    dtTablaError.AcceptChanges()

                Next

            End If
            
            'Reestablecemos el listbos donde se mostardán las tablas encontradas, erruneas y correctas.
            lstRutaArchivo.Items.Clear()

            lstEntidadActiva = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)

            If lstEntidadActiva.Count > 0 Then

                If ValidaControl() Then

                    tcSeleccionar.Enabled = True
                    tcSeleccionar.Start()
                    lblSeleccionar.Visible = True
                    lblSeleccionar.Enabled = True
                    lblSeleccionar.Text = "Seleccionando archivos . . ."

                    'Declaramos variables a utilizar
                    Dim strRutaDirectorio As String = String.Empty

                    ' The same selected day feeds all three date fields; of these, only
                    ' dFechaActual is passed to ListaArchivos here.
                    dFechaActual = mcCalendario.SelectionRange.Start
                    gblFechaSeleccionada = mcCalendario.SelectionRange.Start
                    dFechaCorte = mcCalendario.SelectionRange.Start

                    strRutaDirectorio = objGestionArchivo.LocalizaArchivo()

                    'Si no selecciono ubicación, no entra al ciclo, por lo tanto sumira 0 regitros.
                    If strRutaDirectorio = String.Empty Then
                        MsgBox("No seleccionó ningún archivo para procesar.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
                        tcSeleccionar.Stop()
                        lblSeleccionar.Visible = False
                        Exit Sub
                    End If

                    'Llamamos al método qie nos devuelve los archivos que se encontraron.
                    'srtRutaDirectorio contiene la concatenación del path, Directorio, tSiglasEntidad para obtener la ruta, 
                    'de donde provienen los archivos y esta concatenado ya con el períodos seleccionado de la consulta, más las fechas encontradas de las tablas.
                    'fiRutaDirectorioOrigen trae el path, las tablas que se reportan por la entidad seleccionada y además los archivos existentes en el directorio destino seleccionado por el usuario.
                    If CStr(cboPeriodo.SelectedValue) <> "0" Then


                        ' The value holds Periodicidad;Grupo pairs joined by "|". For "1;3|2;5"
                        ' the loop yields cPeriodicidad "1, 2" and intcGrupo "3, 5". Every pair
                        ' must contain ";" or the index 1 lookup throws IndexOutOfRangeException.
                        ' Pairs after the first go through an Integer conversion, so they must be
                        ' numeric.
                        Dim strCadena As String = CType(cboPeriodo.SelectedValue, String)
                        'Inicializamos la variable con cadenas Vacias.

                        cPeriodicidad = String.Empty
                        ' For "-1" and "-2" both stay empty and are passed empty to ListaArchivos.
                        intcGrupo = String.Empty

                        'explotamos la cadena creando un arreglo con Grupo; Periodicidad | Grupo; Periodicidad
                        arrGrupos = Split(strCadena, "|")

                        'Si seleccion algún grupo del combo
                        If arrGrupos.Length > 0 And CStr(cboPeriodo.SelectedValue) <> "-1" And CStr(cboPeriodo.SelectedValue) <> "-2" Then

                            Dim flag As Boolean = True

                            'Si selecciona un grupo debe armar el cPeriodicidad completo, para futuras reconstruccion.
                            For index = 0 To arrGrupos.Length - 1

                                'obtenemos los valores del grupo completo y periodicidad
                                arrIdentificador = Split(arrGrupos(index), ";")

                                If flag Then
                                    cPeriodicidad = arrIdentificador(0).ToString
                                    intcGrupo = arrIdentificador(1).ToString()

                                    flag = False
                                Else

                                    'Periodicidad
                                    cPeriodicidad = cPeriodicidad + ", " + CType(CType(arrIdentificador(0), Integer), String)

                                    'Grupo
                                    intcGrupo = intcGrupo + ", " + CType(CType(arrIdentificador(1), Integer), String)

                                End If

                            Next

                        ElseIf CStr(cboPeriodo.SelectedValue) = "0" Then

                            'Obtenemos los valores de cPeriodicidad y cGrupo del servicio
                            arrIdentificador = Split(strCadena, ";")

                            cPeriodicidad = arrIdentificador(0).ToString
                            intcGrupo = arrIdentificador(1).ToString()

                        End If

                    End If

                    ' Only DirectoryName of this FileInfo is used below, in the Descripcion text
                    ' of each row.
                    fiRutaDirectorioOrigen = New FileInfo(strRutaDirectorio)
                    dtListaArchivos = objGestionArchivo.ListaArchivos(lstRutaArchivo, fiRutaDirectorioOrigen, dFechaActual,
                                                               lstEntidadActiva, cPeriodicidad, intcGrupo, dtGrupoEntidad, gblTipoEnvio, dtPeriodicidadArchivoEntidad)

                    ' A Nothing result ends the handler before the grid is bound.
                    If IsNothing(dtListaArchivos) Then
                        tcSeleccionar.Stop()
                        lblSeleccionar.Visible = False
                        Exit Sub
                    End If

                    If dtListaArchivos.Rows.Count > 0 Or Not (dtListaArchivos Is Nothing) Then

                        Dim row1, row2 As DataRow

                        ' Every row needs Existe as "True" or "False" text and cEntidad as Int32
                        ' text. Otherwise the conversions throw and the loop stops partway,
                        ' leaving only the rows added so far.
                        For Each row1 In dtListaArchivos.Rows

                            'Creamos variable fila que almacena datos
                            row2 = dtArchivoTodo.NewRow

                            'Condición que evalua si el archivo dtListaArchivos que regreso tiene un valor "Existe" = True.
                            If Convert.ToBoolean(row1("Existe").ToString()) Then

                                row2("Imagene") = ReadBinaryFile(strRutaDirectorioImagen + "imagenes\button_ok.ico")                        'Condiciones Optimas para el Archivo
                                row2("NombreArchivo") = Convert.ToString(row1("NombreArchivo").ToString())                                  'Se necesita porque contentrá añosYmeses 
                                row2("NombreTabla") = Convert.ToString(row1("NombreTabla").ToString())
                                row2("DescripcionTabla") = Convert.ToString(row1("DescripcionTabla").ToString())
                                row2("Descripcion") = "El Nombre del Archivo existe en el Directorio:'" +
                                                            Convert.ToString(fiRutaDirectorioOrigen.DirectoryName.ToString()) + "'."
                                row2("Existe") = Convert.ToBoolean(row1("Existe").ToString()) 'Cuando esta recepcionando documento

                                'Texto:
                                row2("tSiglaEntidad") = row1("tSiglaEntidad").ToString().Trim()

                                'Numero:
                                row2("cEntidad") = CType(row1("cEntidad").ToString().Trim(), Int32)

                                'Texto:
                                row2("cCodigoEntidad") = row1("cCodigoEntidad").ToString().Trim()

                                'Texto:
                                row2("cTipoEntidad") = row1("cTipoEntidad").ToString().Trim()

                                'Texto:
                                row2("CodigoEnvio") = row1("CodigoEnvio").ToString().Trim()

                            Else

                                'Condiciones para cuando no existe el Archivo, en este caso actualizamos la tabla dtGrupoEntidad
                                'removiendo el codEnvio que no existe en disco del loop y del CodEnvio que es Identico.
                                Dim row3 As DataRow

                                ' One missing file marks every dtGrupoEntidad row with the same
                                ' trimmed CodigoEnvio and cGrupo as incomplete. A group is
                                ' therefore complete only if all its files exist. Only values
                                ' change here and no rows are added or removed, so iterating Rows
                                ' with For Each stays valid.
                                For Each row3 In dtGrupoEntidad.Rows

                                    ' And evaluates both sides, so cGrupo must convert to Integer
                                    ' in both rows even when the CodigoEnvio values differ.
                                    If row3("CodigoEnvio").ToString().Trim() = row1("CodigoEnvio").ToString().Trim() And CType(row3("cGrupo"), Integer) = CType(row1("cGrupo"), Integer) Then
                                        row3("bGrupoCompleto") = False
                                        dtGrupoEntidad.AcceptChanges()
                                    End If
                                Next

                                row2("Imagene") = ReadBinaryFile(strRutaDirectorioImagen + "imagenes\button_cancel.ico")         'Condiciones erroneas para el Archivo
                                row2("NombreArchivo") = Convert.ToString(row1("NombreArchivo").ToString())
                                row2("NombreTabla") = Convert.ToString(row1("NombreTabla").ToString())
                                row2("DescripcionTabla") = Convert.ToString(row1("DescripcionTabla").ToString())
                                row2("Descripcion") = "El Nombre del Archivo 'No Existe' en el Directorio: '" +
                                            Convert.ToString(fiRutaDirectorioOrigen.DirectoryName.ToString()) +
                                            "', seleccione el Directorio donde se encuentren los archivos o cree los archivos ASCII."
                                row2("Existe") = Convert.ToBoolean(row1("Existe").ToString())

                                'Texto:
                                row2("tSiglaEntidad") = row1("tSiglaEntidad").ToString().Trim()

                                'Numero:
                                row2("cEntidad") = CType(row1("cEntidad").ToString().Trim(), Int32)

                                'Texto:
                                row2("cCodigoEntidad") = row1("cCodigoEntidad").ToString().Trim()

                                'Texto:
                                row2("cTipoEntidad") = row1("cTipoEntidad").ToString().Trim()

                                'Texto:
                                row2("CodigoEnvio") = row1("CodigoEnvio").ToString().Trim()

                            End If

                            'Agrega la fila a la coleccion de filas
                            dtArchivoTodo.Rows.Add(row2)                                                                                'Necesita agregarse a la tabla creada.
                            dtArchivoTodo.AcceptChanges()                                                                               'Acepta los cambios a la tabla creada.

                        Next

                        'Aquí agregamos el archivo a la grilla.
                        dtArchivoTodo.DefaultView.Sort = "Existe DESC"
                        ' A DataGridView bound to a DataTable shows its DefaultView, so the sort
                        ' set above lists found files first.
                        dgvArchivo.DataSource = dtArchivoTodo

                        'Asignamos los datos Leidos del Archivo a dtTodo para luego generar TablaError acá, 
                        'sino se repetiran los resultados.
                        dtTodo = dtArchivoTodo

                        Dim dGrupo() As DataRow
                        ' True.ToString() yields "True", which the filter expression reads as a
                        ' Boolean literal.
                        dGrupo = dtGrupoEntidad.Select("bGrupoCompleto =" + True.ToString())

                        If dGrupo.Length > 0 Then
                            btnAdicionar.Enabled = True
                            btnAdicionar.Visible = True
                        Else
                            btnAdicionar.Enabled = False
                            btnAdicionar.Visible = False
                            MsgBox("En el directorio seleccionado, no existen archivos para procesar o el grupo de Archivos no esta completo.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                            tcSeleccionar.Stop()
                            lblSeleccionar.Visible = False
                            Exit Sub
                        End If

                    Else
                        Exit Sub
                    End If

                Else

                    MsgBox("Seleccione periodicidad de envío.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)

                End If

            Else
                MessageBox.Show("Debe seleccionar la Entidad de la que desea analizar la información.")

                Exit Sub

            End If

            'Finalizamos el timer que llama a un proceso para réplica
            tcSeleccionar.Enabled = False
            tcSeleccionar.Stop()
            tcSeleccionar.Dispose()
            lblSeleccionar.Text = "Ya fueron seleccionados los archivos . . ."

        Else
            MsgBox("Seleccione periodicidad de envío.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
        End If

    End Sub

    ''' <summary>
    ''' Drops the files of incomplete groups from the list and shows a summary when some group is
    ''' incomplete. It then starts the background processing of the files that remain.
    ''' </summary>
    Private Sub btnAdicionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click

        lblProcesoArchivo.Text = String.Empty

        Dim dGrupoValidar() As DataRow
        dGrupoValidar = dtGrupoEntidad.Select("bGrupoCompleto =" + False.ToString())

        If dGrupoValidar.Count > 0 Then

            For h As Integer = 0 To dGrupoValidar.Count - 1

                Dim dTmp() As DataRow
                ' CodigoEnvio is placed between single quotes in the filter expression, so a value
                ' containing a quote makes Select fail.
                dTmp = dtListaArchivos.Select("CodigoEnvio = '" & dGrupoValidar(h).Item("CodigoEnvio") & "' And cGrupo = " & CType(dGrupoValidar(h).Item("cGrupo"), Integer).ToString())

                For m As Integer = 0 To dTmp.Length - 1

                    ' Copying the incomplete flag onto each file row lets the two Select calls
                    ' below split the files by whether their group is complete.
                    dTmp(m).Item("bGrupoCompleto") = False

                Next

                dtListaArchivos.AcceptChanges()

            Next

        End If

        'aca capturamos el evaluado nocompleto para borrarlo de la lista de seleccionados
        Dim dListaArchivo() As DataRow
        dListaArchivo = dtListaArchivos.Select("bGrupoCompleto = " + True.ToString())

        Dim dListArchivoError() As DataRow
        dListArchivoError = dtListaArchivos.Select("bGrupoCompleto = " + False.ToString())

        Dim intContador As Integer = 0

        Do While intContador < dListArchivoError.Length

            ' Each file of an incomplete group is matched against the list box entries by file
            ' name alone. Exit For leaves the enumeration right after the Remove, so the loop
            ' never continues over the changed Items collection. Only the first matching entry is
            ' removed for each error row.
            For Each itm As String In lstRutaArchivo.Items
                Dim Temp As String = itm
                fiRutaDirectorioOrigen = New FileInfo(itm)
                Dim strArchivo As String = fiRutaDirectorioOrigen.Name.ToString()
                Dim filetmp As String = dListArchivoError(intContador)("NombreArchivo").ToString().Trim()
                If strArchivo = filetmp Then
                    lstRutaArchivo.Items.Remove(Temp)
                    Exit For
                End If

            Next

            intContador = intContador + 1

        Loop


        btnValidar.Enabled = False
        btnValidar.Visible = False

        lblProcesoArchivo.Visible = True
        lblProcesoArchivo.Enabled = True
        lblProcesoArchivo.Text = "Procesando archivos . . ."

        tcProcesar.Enabled = True
        tcProcesar.Start()
        ' Counted after the removals above, so only files of complete groups remain.
        Dim cantidadArchivos As Integer = CType(lstRutaArchivo.Items.Count, Integer)


        If cantidadArchivos > 0 Then

            ' The summary dialog appears only when some group is incomplete. When every group is
            ' complete, processing starts without confirmation.
            If dGrupoValidar.Length > 0 Then

                Dim queryCodEnvio = From rowCodigoEnvio In dtGrupoEntidad
                                        Group rowCodigoEnvio By cCodigoEnvio = rowCodigoEnvio.Field(Of String)("CodigoEnvio") Into GroupCodigoEnvio = Group
                                            Order By cCodigoEnvio
                                                Select New With {.CodEnvio = cCodigoEnvio}

                ' Field(Of Int16) requires cGrupo to be stored as Int16 and non-null; any other
                ' stored type throws InvalidCastException. The grouping yields each distinct
                ' cGrupo and cPeriodicidad pair, ordered by periodicity.
                Dim queryGrupo = From rowGrupo In dtListaArchivos
                                        Group rowGrupo By NumeroGrupo = rowGrupo.Field(Of Int16)("cGrupo"),
                                                          tPeriodicidad = rowGrupo.Field(Of String)("cPeriodicidad") Into GroupGrupo = Group
                                            Order By tPeriodicidad
                                                Select NumeroGrupo, tPeriodicidad

                'Creamos la estructura de la tabla donde agregaremos el detalle 
                Dim dtDetalleEnvio As New DataTable("DetalleEnvio")
                dtDetalleEnvio = DetalleEnvio()

                ' Builds one summary row per group and CodigoEnvio pair, even when a pair has no
                ' files; such rows carry empty lists. For example, 2 groups and 3 codes give 6
                ' rows.
                For Each grupo In queryGrupo

                    'Llenamos según periodicidad 'D'; 'M'; 'A' de los archivos encontrados.
                    For Each itemCodigoEnvio In queryCodEnvio

                        'Creamos la variable que tiene la información que estamos iterando
                        Dim iteracion = (From archivo In dtListaArchivos
                           Where archivo.Field(Of Short)("cGrupo") = grupo.NumeroGrupo And
                                 archivo.Field(Of String)("CodigoEnvio") = itemCodigoEnvio.CodEnvio And
                                 archivo.Field(Of Boolean)("Existe") = True
                           Select archivo.Field(Of String)("tArchivo")).Distinct()

                        Dim strArchivoExiste As String = String.Empty

                        Dim rowDetalle As DataRow = dtDetalleEnvio.NewRow

                        For Each itemArchivo In iteracion

                            ' Names are joined upper-cased and trimmed; for example, "ab" and "cd"
                            ' give "AB, CD".
                            If strArchivoExiste = String.Empty Then
                                strArchivoExiste = itemArchivo.ToUpper().Trim

                            Else
                                strArchivoExiste = strArchivoExiste + ", " + itemArchivo.ToUpper().Trim
                            End If
                        Next

                        ' Unlike the found list, this one has no Distinct, so a name repeated
                        ' across rows repeats in the text.
                        Dim listArchivoNoExiste = From archivo In dtListaArchivos
                           Where archivo.Field(Of Short)("cGrupo") = grupo.NumeroGrupo And
                                 archivo.Field(Of String)("CodigoEnvio") = itemCodigoEnvio.CodEnvio And
                                 archivo.Field(Of Boolean)("Existe") = False
                           Select New With {.archivo = archivo.Field(Of String)("tArchivo")}

                        Dim varArchivos As String = String.Empty

                        For Each itemArchivos In listArchivoNoExiste

                            If varArchivos = String.Empty Then
                                varArchivos = CType(itemArchivos.archivo, String).ToUpper().Trim

                            Else
                                varArchivos = varArchivos + ", " + CType(itemArchivos.archivo, String).ToUpper().Trim
                            End If
                        Next

                        rowDetalle("tPeriodicidades") = grupo.tPeriodicidad
                        rowDetalle("tArchivosEncontrados") = strArchivoExiste
                        rowDetalle("tArchivosNoEncontrados") = varArchivos
                        rowDetalle("tEntidades") = itemCodigoEnvio.CodEnvio

                        dtDetalleEnvio.Rows.Add(rowDetalle)
                        dtDetalleEnvio.AcceptChanges()
                    Next


                Next

                Dim frmDetalle As New frmDetalleEnvio(True, True, strUsuario)
                frmDetalle.DetalleEnvio(dtDetalleEnvio)
                ' ShowDialog blocks until the summary form closes, so bSiNoContinuar already holds
                ' the user's answer on the next line.
                frmDetalle.ShowDialog()

                'Aca se evalua el MsgBox del formulario
                If frmDetalle.bSiNoContinuar Then
                    lblSeleccionar.Visible = False
                    lblProcesoArchivo.Visible = False
                    pbxFormato.Visible = True
                    ' RunWorkerAsync throws InvalidOperationException while the worker is still
                    ' busy from an earlier run. The 1 reaches the DoWork handler as e.Argument.
                    bgpProgreso.RunWorkerAsync(1)
                Else

                    tcProcesar.Stop()
                    lblProcesoArchivo.Visible = False
                    Exit Sub

                End If

            Else
                lblSeleccionar.Visible = False
                lblProcesoArchivo.Visible = False
                pbxFormato.Visible = True
                bgpProgreso.RunWorkerAsync(1)

            End If

        Else
            btnAdicionar.Enabled = False
            btnAdicionar.Visible = False
            tcProcesar.Stop()
            lblProcesoArchivo.Visible = False
            MsgBox("En el directorio seleccionado, no existen archivos para procesar.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
            Exit Sub
        End If

        ' RunWorkerAsync returns at once, so these lines run while the background work may still
        ' be going. The closing text does not mean processing has ended. Declining the summary
        ' returns before reaching these lines.
        tcProcesar.Enabled = False
        tcProcesar.Stop()

        lblProcesoArchivo.Text = "Ya fueron procesados los archivos . . ."

        btnAdicionar.Visible = False

    End Sub

    ''' <summary>
    ''' Builds the empty four-column schema of the summary table. The column names must match those
    ''' written to rowDetalle in btnAdicionar_Click.
    ''' </summary>
    Private Function DetalleEnvio() As DataTable

        Dim tableDetalleEnvio As New DataTable("DetalleEnvio")

        Dim tPeriodicidad As New DataColumn("tPeriodicidades", GetType(System.String))
        tableDetalleEnvio.Columns.Add(tPeriodicidad)

        Dim tArchivosEncontrados As New DataColumn("tArchivosEncontrados", GetType(System.String))
        tableDetalleEnvio.Columns.Add(tArchivosEncontrados)

        Dim tArchivosNoEncontrados As New DataColumn("tArchivosNoEncontrados", GetType(System.String))
        tableDetalleEnvio.Columns.Add(tArchivosNoEncontrados)

        Dim tEntidades As New DataColumn("tEntidades", GetType(System.String))
        tableDetalleEnvio.Columns.Add(tEntidades)

        Return tableDetalleEnvio

    End Function


    Private Sub frmPrincipal_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        CierraCliente(cliente)
    End Sub

End Class
