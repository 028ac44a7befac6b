' Format validation stage of the main form. RealizaValidacionFormato hands each selected file to
' objGestionArchivo, which records results in the shared dtTablaError table. It then clears
' bSinErrorFormato on every dtGrupoEntidad row whose send code and group match a file with errors.
' CargaDetalleFormato splits the recorded rows into an error grid and a table of correct files,
' and btnValidar_Click reads the dtGrupoEntidad flags to list passing and failing entity types
' before calling IniciaValidacion. The remaining functions build empty DataTable schemas and bind
' them to grids, and two timers animate status labels.
Imports SCIP.ModeloDatos
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Net.Mail
Imports QuavibexSeguridad
Imports System.IO.Directory
Imports System.IO.Path
Imports System.ComponentModel.TypeConverter


Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every path in lstRutaArchivo, sends each matching catalogue row to
    ''' CopiaArchivosParaProcesar, then turns the error rows (Tipo 1) gathered in dtTablaError into
    ''' bSinErrorFormato = False on the matching dtGrupoEntidad rows.
    ''' </summary>
    Private Sub RealizaValidacionFormato()
        Dim fdFechaCorte As Date

        Dim rwComienzo() As DataRow
        Dim strNombreArchivoCopia As String
        For Each item As String In lstRutaArchivo.Items
            ' The cut-off date is reread from the calendar's selection start on every pass and
            ' also copied to gblFechaSeleccionada, so both hold the selected start date once the
            ' loop ends.
            fdFechaCorte = mcCalendario.SelectionRange.Start
            gblFechaSeleccionada = mcCalendario.SelectionRange.Start

            fiRutaDirectorioOrigen = New FileInfo(item)
            strNombreArchivoCopia = fiRutaDirectorioOrigen.Name.ToString()
            ' Concatenating the Boolean True renders as "True", which the filter syntax accepts as
            ' a Boolean literal. Doubling single quotes keeps a name such as O'Brien.txt from
            ' ending the string literal early, so it becomes 'O''Brien.txt'. Only rows already
            ' marked as a complete group are picked.
            rwComienzo = dtListaArchivos.Select("bGrupoCompleto = " & True & " And NombreArchivo = '" & strNombreArchivoCopia.Replace("'", "''") & "'")

            ' A file name can match several catalogue rows, and each one is processed as its own
            ' copy.
            For intIndice = 0 To rwComienzo.Count - 1
                ' The string is converted to Integer implicitly, so an empty or non-numeric
                ' cArchivo or cVersion cell throws InvalidCastException here.
                Dim intSecuenciaNombre As Integer = rwComienzo(intIndice).Item("cArchivo").ToString()
                Dim intSecuenciaVersion As Integer = rwComienzo(intIndice).Item("cVersion").ToString()
                Dim strnombreArchivoSinAsc As String = rwComienzo(intIndice).Item("NombreArchivo").ToString()
                Dim strTabla As String = rwComienzo(intIndice).Item("NombreTabla").ToString()
                Dim strIdentificador As String = rwComienzo(intIndice).Item("ArchivoIdentificador").ToString().Trim()
                Dim strSeparador As String = rwComienzo(intIndice).Item("SeparadorCampos").ToString().Trim()
                strtSiglaEntidad = rwComienzo(intIndice).Item("tSiglaEntidad").ToString().Trim()

                Dim intTipoArchivo As Integer = rwComienzo(intIndice).Item("cTipoArchivo").ToString().Trim()
                ' intGrupo is read from cTipoArchivo, the same column as intTipoArchivo, so both
                ' arguments always carry the same value.
                Dim intGrupo As Integer = rwComienzo(intIndice).Item("cTipoArchivo").ToString().Trim()
                Dim strCodigoEntidad As String = rwComienzo(intIndice).Item("cCodigoEntidad").ToString().Trim()
                Dim strTipoEntidad As String = rwComienzo(intIndice).Item("cTipoEntidad").ToString().Trim()
                Dim strCodigoEnvio As String = rwComienzo(intIndice).Item("CodigoEnvio").ToString().Trim()

                If strNombreArchivoCopia.ToString() = strnombreArchivoSinAsc.ToString() Then
                    ' The copy target is always the "archivos" subfolder of strRutaProyectoGlobal,
                    ' recomputed for every row.
                    strRutaDirectorioProyecto = strRutaProyectoGlobal & "\archivos"
                    ' The table is passed in and the returned one is stored back in dtTablaError,
                    ' so each call receives whatever the previous call returned.
                    dtTablaError = objGestionArchivo.CopiaArchivosParaProcesar(dtTablaError, dtListaArchivos, fiRutaDirectorioOrigen, strRutaDirectorioProyecto, fdFechaCorte, intSecuenciaVersion, intSecuenciaNombre, strnombreArchivoSinAsc, strTabla, strIdentificador, strSeparador, strtSiglaEntidad, intGrupo, intTipoArchivo, strCodigoEntidad, strTipoEntidad, strCodigoEnvio)
                End If
            Next

        Next

        ' Only rows with Tipo = 1 are treated as format errors here, projected to the send code
        ' and the file code.
        Dim rwError = From iDato In dtTablaError.AsEnumerable()
                     Where ((iDato.Item("Tipo")) = 1)
                     Select CodigoEnvio = iDato.Field(Of String)("CodigoEnvio"), cArchivo = iDato.Field(Of Integer)("cArchivo")
        Dim rwVariosGrupo = rwError.Distinct()
        ' Groups are keyed on the send code plus file code, so each file with errors leads to one
        ' group lookup below.
        Dim lstGrupoError = rwVariosGrupo.GroupBy(Function(x) (New With {.CodigoEnvio = x.CodigoEnvio, .cArchivo = x.cArchivo})).ToList()

        For Each lis In lstGrupoError
            ' Returns the groups this file code belongs to. Any entity in one of those groups
            ' under the same send code is considered affected.
            Dim dtCodigoPeriodicidad = objGestionArchivo.ObtieneGrupoPeriodicidadArchivo(lis.Key.cArchivo)

            Dim intGrupoE As Integer = 0
            ' Nested scan of every entity row against every group row of the file. The cost is
            ' rows times groups for each error group, which is acceptable for small catalogue
            ' tables.
            While intGrupoE < dtGrupoEntidad.Rows.Count
                Dim intGrupoTD As Integer = 0
                While intGrupoTD < dtCodigoPeriodicidad.Rows.Count

                    ' Both conditions must hold. Send codes are compared after trimming, so "A1 "
                    ' matches "A1". The cGrupo values are compared as late-bound objects.
                    If (dtGrupoEntidad(intGrupoE).Item("CodigoEnvio").ToString().Trim() = lis.Key.CodigoEnvio.ToString().Trim()) And (dtGrupoEntidad(intGrupoE).Item("cGrupo") = dtCodigoPeriodicidad(intGrupoTD).Item("cGrupo")) Then
                        dtGrupoEntidad(intGrupoE)("bSinErrorFormato") = False
                        ' AcceptChanges commits the flag straight away, so the edit is not left
                        ' pending in the table's change tracking.
                        dtGrupoEntidad.AcceptChanges()
                    End If
                    intGrupoTD = intGrupoTD + 1
                End While
                intGrupoE = intGrupoE + 1
            End While

        Next

    End Sub

    ''' <summary>
    ''' Fills the error grid from the Tipo 1 rows of the given table and builds the correct-files
    ''' table from Tipo 3 rows. Passing Nothing instead resets the file list and the all-files
    ''' table.
    ''' </summary>
    Private Sub CargaDetalleFormato(ByVal dtErrorDetalle As DataTable)

        If Not dtErrorDetalle Is Nothing Then


            Dim lstDetalleError As New List(Of ErrorArchivoEntidad)
            ' Error rows are ordered by entity code before Distinct and bound as a list of
            ' ErrorArchivoEntidad. The "Entidad" column supplies the entity argument.
            lstDetalleError = (From detalle In dtErrorDetalle.AsEnumerable()
                              Where CInt(detalle.Item("Tipo")) = 1
                              Order By CInt(detalle.Item("cEntidad"))
                              Select New ErrorArchivoEntidad(detalle.Field(Of String)("NombreTabla"), detalle.Field(Of String)("DescripcionTabla"), detalle.Field(Of String)("NombreArchivo"), detalle.Field(Of Integer)("cArchivo"), detalle.Field(Of String)("DescripcionError"), detalle.Field(Of String)("Entidad"), detalle.Field(Of String)("cCodigoEntidad"), detalle.Field(Of String)("cTipoEntidad"), detalle.Field(Of String)("CodigoEnvio"))).Distinct().ToList()

            gvListaError.DataSource = lstDetalleError

            Dim dtNuevoCorrecto = New DataTable("TablaCorrectoArchivo")

            ' CorrectoArchivo returns a fresh empty table and binds dgvCorrectos to it, so the
            ' grid of correct files is emptied before it is refilled.
            dtNuevoCorrecto = CorrectoArchivo()

            ' This reads the form's dtTablaError, not the dtErrorDetalle parameter. The inner join
            ' drops Tipo 3 rows whose send code has no dtGrupoEntidad row, and it repeats a row
            ' once per matching entity row, which Distinct then collapses. Tipo must be an Int16
            ' column for Field(Of Short) to succeed.
            Dim rwCorrecto1 = (From detalle In dtTablaError.AsEnumerable()
                                  Join entidad In dtGrupoEntidad.AsEnumerable()
                                  On detalle.Field(Of String)("CodigoEnvio") Equals entidad.Field(Of String)("CodigoEnvio")
                                  Where detalle.Field(Of Short)("Tipo") = 3
                                  Select NombreTabla = detalle.Field(Of String)("NombreTabla"), DescripcionTabla = detalle.Field(Of String)("DescripcionTabla"), NombreArchivo = detalle.Field(Of String)("NombreArchivo"), Advertencia = detalle.Field(Of String)("Advertencia"), tSiglaEntidad = detalle.Field(Of String)("Entidad"), cArchivo = detalle.Field(Of Integer)("cArchivo"), cEntidad = detalle.Field(Of Integer)("cEntidad"), cCodigoEntidad = detalle.Field(Of String)("cCodigoEntidad"), cTipoEntidad = detalle.Field(Of String)("cTipoEntidad"), CodigoEnvio = detalle.Field(Of String)("CodigoEnvio")).Distinct().ToList()

            ' All fields are Key properties, so rows identical in every field fall into a single
            ' group and become one output row.
            Dim rwCorrecto3 = rwCorrecto1.ToList().GroupBy(Function(x) (New With {Key .NombreTabla = x.NombreTabla, Key .DescripcionTabla = x.DescripcionTabla, Key .NombreArchivo = x.NombreArchivo, Key .Advertencia = x.Advertencia, Key .cArchivo = x.cArchivo, Key .cEntidad = x.cEntidad, Key .tSiglaEntidad = x.tSiglaEntidad, Key .cCodigoEntidad = x.cCodigoEntidad, Key .cTipoEntidad = x.cTipoEntidad, Key .CodigoEnvio = x.CodigoEnvio}))

            For Each listaEntidad In rwCorrecto3
                ' Collects the distinct (periodicity, group) pairs of the entity rows that share
                ' this send code.
                Dim rwPeriodicidad = From grupo In dtGrupoEntidad.AsEnumerable()
                                Where grupo.Field(Of String)("CodigoEnvio") = listaEntidad.Key.CodigoEnvio
                                Group By cPeriodicidad = grupo.Field(Of Short)("cPeriodicidad"), cGrupo = grupo.Field(Of Short)("cGrupo")
                                Into Grupo = Group
                                Select cPeriodicidad, cGrupo

                Dim rwCorrecto As DataRow = dtNuevoCorrecto.NewRow
                rwCorrecto("NombreTabla") = listaEntidad.Key.NombreTabla
                rwCorrecto("DescripcionTabla") = listaEntidad.Key.DescripcionTabla
                rwCorrecto("NombreArchivo") = listaEntidad.Key.NombreArchivo
                rwCorrecto("Advertencia") = listaEntidad.Key.Advertencia
                rwCorrecto("tSiglaEntidad") = listaEntidad.Key.tSiglaEntidad
                rwCorrecto("cArchivo") = listaEntidad.Key.cArchivo
                rwCorrecto("cEntidad") = listaEntidad.Key.cEntidad
                rwCorrecto("cCodigoEntidad") = listaEntidad.Key.cCodigoEntidad
                rwCorrecto("cTipoEntidad") = listaEntidad.Key.cTipoEntidad
                rwCorrecto("CodigoEnvio") = listaEntidad.Key.CodigoEnvio

                ' Each pass overwrites the same two cells, so the last pair wins. For pairs (1,2)
                ' then (3,4) the row ends with cPeriodicidad 3 and cGrupo 4, and with no pairs
                ' both stay DBNull.
                For Each listaPeriodicidad In rwPeriodicidad
                    rwCorrecto("cPeriodicidad") = listaPeriodicidad.cPeriodicidad
                    rwCorrecto("cGrupo") = listaPeriodicidad.cGrupo
                Next

                dtNuevoCorrecto.Rows.Add(rwCorrecto)
                ' Each added row is committed immediately, so the table reaches the grid with no
                ' pending changes.
                dtNuevoCorrecto.AcceptChanges()

            Next

            '-Obtener las entidades que tiene todos sus archivos bien
            Dim dtTodosCorrectos = dtTablaError.Select("Tipo =" & 1)

            ' CorrectoArchivo always returns a new table, so the first branch is the one taken.
            ' With zero rows the grid stays bound to the empty table and btnValidar keeps its
            ' current state.
            If Not dtNuevoCorrecto Is Nothing Then
                If dtNuevoCorrecto.Rows.Count > 0 Then
                    ' The validate button is enabled and shown only once at least one correct file
                    ' exists.
                    btnValidar.Enabled = True
                    btnValidar.Visible = True
                    gvListaError.Focus()
                    dgvCorrectos.DataSource = dtNuevoCorrecto
                    dtArchivoCorrecto = dtNuevoCorrecto
                    lblCantidad.Visible = True
                    lblCargado.Visible = True
                    ' The count shown is taken from the grid's rows after binding, not from the
                    ' table.
                    lblCantidad.Text = dgvCorrectos.Rows.Count.ToString()
                End If
            Else
                gvListaError.Focus()
                dgvCorrectos.DataSource = dtNuevoCorrecto
                dtArchivoCorrecto = dtNuevoCorrecto
                lblCantidad.Visible = True
                lblCargado.Visible = True
                lblCantidad.Text = dgvCorrectos.Rows.Count.ToString()
            End If

        Else
            ' A null detail table clears the selected paths and rebinds dgvArchivo to a new empty
            ' all-files table.
            lstRutaArchivo.Items.Clear()
            dtArchivoTodo = ArchivoTodo()


        End If

    End Sub

    ''' <summary>
    ''' Cycles the label through zero to three dots on every tick, so "Seleccionando archivos . . ."
    ''' wraps back to no dots. Any other label text matches no case and stays as it is.
    ''' </summary>
    Private Sub tcSeleccionar_Tick(sender As Object, e As EventArgs) Handles tcSeleccionar.Tick
        Select Case lblSeleccionar.Text

            Case "Seleccionando archivos"
                lblSeleccionar.Text = "Seleccionando archivos ."
            Case "Seleccionando archivos ."
                lblSeleccionar.Text = "Seleccionando archivos . ."
            Case "Seleccionando archivos . ."
                lblSeleccionar.Text = "Seleccionando archivos . . ."
            Case "Seleccionando archivos . . ."
                lblSeleccionar.Text = "Seleccionando archivos"
        End Select
    End Sub

    ''' <summary>
    ''' Same four-step dot cycle for the processing label. The animation only runs while the text
    ''' starts as one of the four listed strings.
    ''' </summary>
    Private Sub tcProcesar_Tick(sender As Object, e As EventArgs) Handles tcProcesar.Tick
        Select Case lblProcesoArchivo.Text

            Case "Procesando archivos"
                lblProcesoArchivo.Text = "Procesando archivos ."
            Case "Procesando archivos ."
                lblProcesoArchivo.Text = "Procesando archivos . ."
            Case "Procesando archivos . ."
                lblProcesoArchivo.Text = "Procesando archivos . . ."
            Case "Procesando archivos . . ."
                lblProcesoArchivo.Text = "Procesando archivos"
        End Select
    End Sub

    ''' <summary>
    ''' Empties the error grid by binding an empty list, then returns a new, unbound 25-column
    ''' schema used to record format results.
    ''' </summary>
    Private Function TablaError() As DataTable

        Dim lstErrorMonto As New List(Of ErrorArchivoEntidad)

        gvListaError.DataSource = lstErrorMonto

        Dim dtErrorArchivo As New DataTable("TablaError")
        ' Types are resolved by name through Type.GetType, and "System.Byte[]" gives a byte-array
        ' column for an image.
        Dim colDetalleImagen As DataColumn = New DataColumn("iImagen", Type.GetType("System.Byte[]"))
        Dim colDetalleVersion As DataColumn = New DataColumn("cVersion", Type.GetType("System.Int32"))
        Dim colDetalleArchivo As DataColumn = New DataColumn("cArchivo", Type.GetType("System.Int32"))
        Dim colDetalleEntidad As DataColumn = New DataColumn("Entidad", Type.GetType("System.String"))
        Dim colDetalleFechaCorte As DataColumn = New DataColumn("dFechaCorte", Type.GetType("System.DateTime"))
        Dim colDetalleNombreTabla As DataColumn = New DataColumn("NombreTabla", Type.GetType("System.String"))
        Dim colDetalleDescripcionTabla As DataColumn = New DataColumn("DescripcionTabla", Type.GetType("System.String"))
        Dim colDetalleNombreArchivo As DataColumn = New DataColumn("NombreArchivo", Type.GetType("System.String"))
        Dim colDetalleTipoDato As DataColumn = New DataColumn("TipoDato", Type.GetType("System.String"))
        Dim colDetalleValor As DataColumn = New DataColumn("Valor", Type.GetType("System.String"))
        Dim colDetalleFila As DataColumn = New DataColumn("Fila", Type.GetType("System.String"))
        Dim colDetalleColumna As DataColumn = New DataColumn("Columna", Type.GetType("System.String"))
        Dim coldescripcionCampo As DataColumn = New DataColumn("tNombreCampo", Type.GetType("System.String"))
        Dim colDetalleDescripcionCampo As DataColumn = New DataColumn("DescripcionCampo", Type.GetType("System.String"))
        Dim colDetalleDescripcion As DataColumn = New DataColumn("DescripcionError", Type.GetType("System.String"))
        Dim coldBandera As DataColumn = New DataColumn("Bandera", Type.GetType("System.Boolean"))
        Dim colDetalleAdvertencia As DataColumn = New DataColumn("Advertencia", Type.GetType("System.String"))
        ' Tipo is Int16, and this is what lets the queries read it with Field(Of Short). Fila and
        ' Columna are stored as text, not numbers.
        Dim colDetalleTipo As DataColumn = New DataColumn("Tipo", Type.GetType("System.Int16"))
        Dim colTipoValidacion As DataColumn = New DataColumn("cTipoValidacion", Type.GetType("System.Int16"))
        Dim colIdValidacion As DataColumn = New DataColumn("cIdValidacion", Type.GetType("System.Int16"))
        Dim colEsCampo As DataColumn = New DataColumn("bEsCampo", Type.GetType("System.Int16"))
        Dim colEntidad As DataColumn = New DataColumn("cEntidad", Type.GetType("System.Int32"))
        Dim colCodigoEntidad As DataColumn = New DataColumn("cCodigoEntidad", Type.GetType("System.String"))
        Dim colTipoEntidad As DataColumn = New DataColumn("cTipoEntidad", Type.GetType("System.String"))
        Dim colCodigoEnvio As DataColumn = New DataColumn("CodigoEnvio", Type.GetType("System.String"))

        ' Columns are added in a different order from their declarations, with NombreArchivo
        ' placed before DescripcionTabla. That order sets the column positions in the table.
        dtErrorArchivo.Columns.Add(colDetalleImagen)
        dtErrorArchivo.Columns.Add(colDetalleVersion)
        dtErrorArchivo.Columns.Add(colDetalleArchivo)
        dtErrorArchivo.Columns.Add(colDetalleEntidad)
        dtErrorArchivo.Columns.Add(colDetalleFechaCorte)
        dtErrorArchivo.Columns.Add(colDetalleNombreTabla)
        dtErrorArchivo.Columns.Add(colDetalleNombreArchivo)
        dtErrorArchivo.Columns.Add(colDetalleDescripcionTabla)
        dtErrorArchivo.Columns.Add(colDetalleTipoDato)
        dtErrorArchivo.Columns.Add(colDetalleValor)
        dtErrorArchivo.Columns.Add(colDetalleFila)
        dtErrorArchivo.Columns.Add(colDetalleColumna)
        dtErrorArchivo.Columns.Add(coldescripcionCampo)
        dtErrorArchivo.Columns.Add(colDetalleDescripcionCampo)
        dtErrorArchivo.Columns.Add(colDetalleDescripcion)
        dtErrorArchivo.Columns.Add(coldBandera)
        dtErrorArchivo.Columns.Add(colDetalleAdvertencia)
        dtErrorArchivo.Columns.Add(colDetalleTipo)
        dtErrorArchivo.Columns.Add(colTipoValidacion)
        dtErrorArchivo.Columns.Add(colIdValidacion)
        dtErrorArchivo.Columns.Add(colEsCampo)
        dtErrorArchivo.Columns.Add(colEntidad)
        dtErrorArchivo.Columns.Add(colCodigoEntidad)
        dtErrorArchivo.Columns.Add(colTipoEntidad)
        dtErrorArchivo.Columns.Add(colCodigoEnvio)
        TablaError = dtErrorArchivo
    End Function

    ''' <summary>
    ''' Builds the 12-column schema that CargaDetalleFormato fills with one row per correct file.
    ''' Calling it also rebinds dgvCorrectos to the empty table, which clears that grid.
    ''' </summary>
    Private Function CorrectoArchivo() As DataTable

        Dim dtCorrectoArchivo = New DataTable("TablaCorrectoArchivo")
        Dim colNombreTabla As DataColumn = New DataColumn("NombreTabla", Type.GetType("System.String"))
        Dim colDescripcionTabla As DataColumn = New DataColumn("DescripcionTabla", Type.GetType("System.String"))
        Dim colNombreArchivo As DataColumn = New DataColumn("NombreArchivo", Type.GetType("System.String"))
        Dim colDescripcionAdvertencia As DataColumn = New DataColumn("Advertencia", Type.GetType("System.String"))
        Dim colSiglaEntidad As DataColumn = New DataColumn("tSiglaEntidad", Type.GetType("System.String"))
        Dim colArchivo As DataColumn = New DataColumn("cArchivo", Type.GetType("System.Int32"))
        Dim colEntidad As DataColumn = New DataColumn("cEntidad", Type.GetType("System.Int32"))
        Dim colCodigoEntidad As DataColumn = New DataColumn("cCodigoEntidad", Type.GetType("System.String"))
        Dim colTipoEntidad As DataColumn = New DataColumn("cTipoEntidad", Type.GetType("System.String"))
        Dim colCodigoEnvio As DataColumn = New DataColumn("CodigoEnvio", Type.GetType("System.String"))
        Dim colPeriodicidad As DataColumn = New DataColumn("cPeriodicidad", Type.GetType("System.Int16"))
        Dim colGrupo As DataColumn = New DataColumn("cGrupo", Type.GetType("System.Int16"))
        dtCorrectoArchivo.Columns.Add(colNombreTabla)
        dtCorrectoArchivo.Columns.Add(colDescripcionTabla)
        dtCorrectoArchivo.Columns.Add(colNombreArchivo)
        dtCorrectoArchivo.Columns.Add(colDescripcionAdvertencia)
        dtCorrectoArchivo.Columns.Add(colSiglaEntidad)
        dtCorrectoArchivo.Columns.Add(colArchivo)
        dtCorrectoArchivo.Columns.Add(colEntidad)
        dtCorrectoArchivo.Columns.Add(colCodigoEntidad)
        dtCorrectoArchivo.Columns.Add(colTipoEntidad)
        dtCorrectoArchivo.Columns.Add(colCodigoEnvio)
        dtCorrectoArchivo.Columns.Add(colPeriodicidad)
        dtCorrectoArchivo.Columns.Add(colGrupo)

        dtCorrectoArchivo.Rows.Clear()
        dgvCorrectos.DataSource = dtCorrectoArchivo
        CorrectoArchivo = dtCorrectoArchivo
    End Function

    ''' <summary>
    ''' Builds a 15-column error table with the same core fields as TablaError. It is not bound to
    ''' any grid.
    ''' </summary>
    Private Function ErrorArchivo() As DataTable
        Dim dtErrorArchivo As New DataTable("TablaErrorArchivo")

        dtErrorArchivo.Columns.Add(New DataColumn("Imagen", GetType(Byte())))
        dtErrorArchivo.Columns.Add(New DataColumn("NombreTabla", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("DescripcionTabla", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("TipoDato", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("Valor", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("Fila", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("Columna", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("DescripcionCampo", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("DescripcionError", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("Tipo", GetType(Short)))
        dtErrorArchivo.Columns.Add(New DataColumn("cEntidad", GetType(Integer)))
        dtErrorArchivo.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))
        dtErrorArchivo.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))

        dtErrorArchivo.Rows.Clear()
        ' An invariant locale makes string comparisons and value conversions in this table's
        ' filter expressions independent of the machine's regional settings.
        dtErrorArchivo.Locale = CultureInfo.InvariantCulture


        ErrorArchivo = dtErrorArchivo
    End Function

    ''' <summary>
    ''' Builds the 11-column all-files table and binds dgvArchivo to it, so calling it also empties
    ''' that grid.
    ''' </summary>
    Private Function ArchivoTodo() As DataTable
        Dim dtArchivoTodo As New DataTable("TablaArchivoTodo")
        dtArchivoTodo.Columns.Add(New DataColumn("Imagene", GetType(Byte())))
        dtArchivoTodo.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("NombreTabla", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("DescripcionTabla", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("Descripcion", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("Existe", GetType(Boolean)))
        dtArchivoTodo.Columns.Add(New DataColumn("tSiglaEntidad", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("cEntidad", GetType(Integer)))
        dtArchivoTodo.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))
        dtArchivoTodo.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))

        dgvArchivo.DataSource = dtArchivoTodo
        ArchivoTodo = dtArchivoTodo
    End Function

    ''' <summary>
    ''' When any entity row has bEsVarios set, the user must confirm before validation starts, after
    ''' seeing which entity types pass and which fail. Otherwise validation starts at once with no
    ''' prompt.
    ''' </summary>
    Private Sub btnValidar_Click(sender As Object, e As EventArgs) Handles btnValidar.Click

        ' Collects the distinct, trimmed entity types that have bEsVarios set. Their count alone
        ' decides whether the confirmation dialog is shown.
        Dim dbResultado = From Todo In dtGrupoEntidad
                         Where Todo.Item("bEsVarios") = True
                         Select TodoTipos = Todo("TipoEntidad").ToString().Trim()
        Dim dbTResultado As IEnumerable(Of String) = dbResultado.Distinct()
        ' An entity type counts as correct when at least one of its rows has a complete group and
        ' no format error. A type can therefore also appear in the failing list below.
        Dim dbResultadoCorrecto = From Todo In dtGrupoEntidad
                         Where Todo.Item("bGrupoCompleto") = True And Todo.Item("bSinErrorFormato") = True
                         Select TodoTipos = Todo("TipoEntidad").ToString().Trim()
        Dim dbTResultadoCorrecto As IEnumerable(Of String) = dbResultadoCorrecto.Distinct()
        If (dbTResultado.Count() > 0) Then

            Dim ContadorDatoVarios As String = String.Empty
            Dim strDatoVarios As String = String.Empty
            Dim intContador = 0

            ContadorDatoVarios = ContadorDatoVarios & "Los archivos de la(s) siguiente(s) entidad(es) cumple(n) con los requerimientos de formato:"
            ContadorDatoVarios = ContadorDatoVarios & vbNewLine
            For Each item In dbTResultadoCorrecto
                intContador = intContador + 1

                ' Items are joined with "; ", and every tenth item ends its line. For 12 items,
                ' items 1–10 fill the first line and the counter resets, so item 11 starts the
                ' next line without a leading separator.
                If intContador = 1 Then
                    ContadorDatoVarios = ContadorDatoVarios & item.ToString
                ElseIf intContador = 10 Then
                    ContadorDatoVarios = ContadorDatoVarios & "; " & item.ToString & vbNewLine
                    intContador = 0
                Else
                    ContadorDatoVarios = ContadorDatoVarios & "; " & item.ToString
                End If
            Next

            ' A row fails when either flag is False. Concatenated Booleans render as "False"
            ' literals in the filter.
            Dim rwIncorrecto As DataRow() = dtGrupoEntidad.Select("bGrupoCompleto = " & False & " Or bSinErrorFormato = " & False)

            ' Field(Of Boolean) and Field(Of Short) require non-null flag and group cells, or the
            ' query throws when it is enumerated.
            Dim lstGrupoAdv = (From arGrupoEntidad In dtGrupoEntidad.AsEnumerable()
                              Where arGrupoEntidad.Field(Of Boolean)("bGrupoCompleto") = False Or arGrupoEntidad.Field(Of Boolean)("bSinErrorFormato") = False
                              Order By arGrupoEntidad.Field(Of Short)("cGrupo")
                              Select New With {Key .cGrupo = arGrupoEntidad.Field(Of Short)("cGrupo")}).ToList()
            ' Grouping by a Key-only anonymous type reduces the failing rows to one entry per
            ' group code, kept in ascending order.
            Dim lstVariosTipos = lstGrupoAdv.GroupBy(Function(x) New With {Key .cGrupo = x.cGrupo}).ToList()

            For Each itemVarios In lstVariosTipos
                Dim strNombreGrupoAdv = objGestionArchivo.ObtieneNombreGrupo(itemVarios.Key.cGrupo)
                ' The first group name brings the "Grupo(s):" header after a blank line. Every
                ' name, including the first, is indented by eight spaces on its own line.
                If strDatoVarios = String.Empty Then
                    strDatoVarios = strDatoVarios & vbNewLine & vbNewLine & "Grupo(s):" & vbNewLine & "        " & strNombreGrupoAdv
                Else
                    strDatoVarios = strDatoVarios & vbNewLine & "        " & strNombreGrupoAdv
                End If
            Next

            ' The failing types reuse the same counter scheme, reset to zero so their line breaks
            ' are counted from the first failing item.
            ContadorDatoVarios = ContadorDatoVarios & vbNewLine & vbNewLine & "Los archivos de la(s) siguiente(s) entidad(es) no cumple(n) con los requerimientos de formato:"
            ContadorDatoVarios = ContadorDatoVarios & vbNewLine
            intContador = 0
            For Each item In rwIncorrecto.Select(Function(r) r("TipoEntidad").ToString().Trim()).Distinct()
                intContador = intContador + 1
                If intContador = 1 Then
                    ContadorDatoVarios = ContadorDatoVarios & item.ToString
                ElseIf intContador = 10 Then
                    ContadorDatoVarios = ContadorDatoVarios & "; " & item.ToString & vbNewLine
                    intContador = 0
                Else
                    ContadorDatoVarios = ContadorDatoVarios & "; " & item.ToString
                End If
            Next
            ' The group names in strDatoVarios are appended after both entity lists, just before
            ' the question. Answering No leaves without validating.
            If MsgBox(ContadorDatoVarios & strDatoVarios & vbNewLine & vbNewLine & "¿ Desea continuar con el proceso de validación ?",
                          MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Settings.TituloSistema) = MsgBoxResult.Yes Then
                IniciaValidacion()

            Else
                Exit Sub

            End If


        Else

            ' With no bEsVarios rows, validation starts directly and no summary is shown.
            IniciaValidacion()

        End If


    End Sub


End Class
