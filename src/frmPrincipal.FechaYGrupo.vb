' Form code that gathers a cut date and a send group, then builds the list of files to send.
' Picking a date on the calendar reads or fetches the buy exchange rate for that day. It then sets
' gblPeriodicidad and the group lists, and resets the controls. Choosing an option in cboPeriodo
' reads those values and loads dtPeriodicidadArchivoEntidad by group, for all groups, for pending
' reprocess or for pending send, then shows the file identifiers. So a date must be chosen before
' the combo. A background worker runs the format validation and sends its error table to the grid.
' IniciaValidacion passes the collected state to frmValidacion.
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "

#End Region

#Region "Declaraciones"

#End Region

#Region "Procesos"

    ''' <summary>
    ''' Hashes the file through objGestionArchivo and opens frmValidacion modally with the user,
    ''' entity, cut date, group codes, accepted-file table, hash and source folder. Because
    ''' ShowDialog blocks, this form is closed and disposed only after the validation form returns.
    ''' </summary>
    Public Sub IniciaValidacion()
        ' The empty table made here is replaced at once by the result of ArchivoHash; only that
        ' result reaches frmValidacion.
        Dim dtHash As New DataTable("HashArchivo")

        'Obtener hash sha-1 del archivo 
        dtHash = objGestionArchivo.ArchivoHash()

        Dim frmValidacion As New frmValidacion(strUsuario, strRolUsuario, cPeriodicidad, _
                                               strcEntidad, strcCodigoEntidad, strtSiglaEntidad, strcTipoEntidad, dFechaCorte, intcGrupo, dtArchivoCorrecto, dtHash, _
                                               fiRutaDirectorioOrigen, dtGrupoEntidad, gbltDetalleEntidad)
        frmValidacion.ShowDialog()

        ' Close and Dispose run after the modal dialog has ended, so this form does not outlive
        ' the validation step.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' One of the calls made below must set gblEsViernes again for the message to appear.
    ''' </summary>
    Private Sub mcCalendario_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mcCalendario.DateSelected
        '********************************************************************************
        ' Descripción: Evento que se desencadena al hacer clic en el calendario, 
        '   cuando se escoje una fecha.
        '   Se actualizan datos y se inhabilitan controles.
        ' Parametros de Entrada:
        '       sender - Objeto donde se desencacena el evento, no se usa.
        '       e - Eventos que de desencadena al hacer clic en el calendario.
        ' Parametros de Salida: Ninguno
        '********************************************************************************
        gblEsViernes = False 'ESTO LO HACE LA VARIABLE Y UNA VEZ INVOCADA EL MENSAJE, YA NO PASARA MAS EN VIERNES Y PONE FALSE

        Dim nTiposCambio As Integer
        Dim dFechaAnterior As Date

        ' Both values are the start of the selection; the local copy drives the exchange-rate
        ' lookup and AveriguaPeriodicidad, while gblFechaSeleccionada keeps the date for the rest
        ' of the form.
        dFechaAnterior = mcCalendario.SelectionRange.Start
        gblFechaSeleccionada = mcCalendario.SelectionRange.Start

        ' Obtiene la fecha seleccionada del calendario.
        Dim dataquery As String
        Dim cuantos As DataTable

        ' The date is written as a #yyyy-MM-dd# literal inside the SQL text; only rows of type 'C'
        ' for that exact day are counted.
        dataquery = "SELECT COUNT(0) AS Contador FROM TipoCambioDolar WHERE Tipo='C' AND Fecha = " & "#" & dFechaAnterior.ToString("yyyy-MM-dd") & "#"
        cuantos = objGlobal.GetDataTable(dataquery)
        ' COUNT always returns one row, so row 0's Contador holds the number of stored rates for
        ' the day.
        nTiposCambio = CInt(cuantos.AsEnumerable()(0)("Contador"))
        ' If several rows exist for the date, the first Monto is used.
        If nTiposCambio > 0 Then
            dataquery = "SELECT Monto FROM TipoCambioDolar WHERE Tipo='C' AND Fecha = " & "#" & dFechaAnterior.ToString("yyyy-MM-dd") & "#"
            cuantos = objGlobal.GetDataTable(dataquery)
            gblTipoCambio = cuantos.AsEnumerable()(0)("Monto")
        Else
            ' If no rate is stored for the day, it is fetched from the service client and then
            ' saved with InsertaTipoCambio. Selecting the same date again is then served by the
            ' local query above.
            gblTipoCambio = cliente.ObtieneTipoCambioDolar(dFechaAnterior, "2", "C"c)
            objDB.InsertaTipoCambio("#" & dFechaAnterior.ToString("yyyy-MM-dd") & "#", "C"c, gblTipoCambio)
        End If

        ' The date goes in twice in yyyy/MM/dd form, together with the combo and the entity code
        ' as an integer. The returned string is later passed to ObtienePendienteEnvio, which
        ' strips parentheses and splits it on commas, so each piece must convert to an integer
        ' there.
        gblPeriodicidad = objGestionArchivo.AveriguaPeriodicidad(dFechaAnterior.ToString("yyyy/MM/dd"), cboPeriodo, CInt(strcEntidad), gblFechaSeleccionada.ToString("yyyy/MM/dd"))

        ' The message form is shown only when both the Friday flag and gblcMercado = 4 hold; it is
        ' disposed right after it closes.
        If gblEsViernes Then
            If gblcMercado = 4 Then
                Dim Vale As New frmMensaje
                Vale.ShowDialog()
                Vale.Dispose()
            End If
        End If

        ' gblCodigoTodosGrupos is the comma-separated list later split by
        ' ObtienePendientesReproceso when the combo value is "-1".
        gblListaGrupo = objGestionArchivo.ListaGrupo(gblPeriodicidad, CInt(strcEntidad))

        gblCodigoTodosGrupos = objGestionArchivo.ListaTodosLosGrupos(gblPeriodicidad, CInt(strcEntidad))

        ' Actualiza datos y la vista.
        rtxtArchivos.Text = String.Empty
        ' Inhabilita los controles.
        InhabilitaControles()
    End Sub
    ''' <summary>
    ''' Values "0", "-1" and "-2" pick special lists, and "-3" loads nothing. Any other value is one
    ''' or more "periodicity;group" pairs joined by "|". Every path still ends in ValidaControl and
    ''' InhabilitaControles.
    ''' </summary>
    Private Sub cboPeriodo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriodo.SelectionChangeCommitted
        '********************************************************************************
        ' Descripción: Evento que se desecadena cuando se selecciona una opción en el  
        '   combo de periodicidad, actualiza datos y hace visibles los controles.
        ' Parametros de Entrada:
        '       sender - Objeto desde donde se desencadena el evento, no se usa.
        '       e - parámetros del evento.
        ' Parametros de Salida: Ninguno
        '********************************************************************************

        Dim strPeriodicidad As String
        pbxFormato.Visible = False
        ' Set first to the raw combo value; the group branch below replaces it with the group
        ' list.
        gblTipoEnvio = CType(Me.cboPeriodo.SelectedValue, String)

        If CStr(cboPeriodo.SelectedValue) <> "-3" Then

            strPeriodicidad = CStr(cboPeriodo.SelectedValue)
            dFechaActual = mcCalendario.SelectionRange.Start
            gblFechaSeleccionada = mcCalendario.SelectionRange.Start

            Dim bandera As Boolean
            Dim i, limite As Integer

            ' Cleared so a previous selection's codes do not carry over; in the "0" branch they
            ' reach ObtieneArchivoEnvio still empty.
            cPeriodicidad = String.Empty
            intcGrupo = String.Empty

            If CStr(Me.cboPeriodo.SelectedValue) <> "0" And CStr(Me.cboPeriodo.SelectedValue) <> "-1" And CStr(Me.cboPeriodo.SelectedValue) <> "-2" Then
                ' Worked example: "1;3|2;5" splits into "1;3" and "2;5". The first pair sets
                ' cPeriodicidad "1" and intcGrupo "3". The second appends, giving "1, 2" and "3,
                ' 5", and gblTipoEnvio becomes "3, 5".
                arrGrupos = Split(strPeriodicidad, "|")

                If arrGrupos.Length > 0 Then
                    bandera = True
                    limite = arrGrupos.Length - 1

                    For i = 0 To limite
                        ' Each entry must hold at least two ";"-separated parts, or index 1
                        ' throws. The first entry is kept as text, while later entries go through
                        ' CInt and must be numeric.
                        arrIdentificador = Split(arrGrupos(i), ";")

                        If bandera Then
                            Me.cPeriodicidad = arrIdentificador(0).ToString
                            Me.intcGrupo = arrIdentificador(1).ToString
                            bandera = False
                        Else
                            Me.cPeriodicidad = cPeriodicidad & ", " & CInt(arrIdentificador(0))
                            Me.intcGrupo = intcGrupo & ", " & CInt(arrIdentificador(1))
                        End If
                    Next

                    ' After the loop gblTipoEnvio carries the same comma-joined group codes as
                    ' intcGrupo.
                    gblTipoEnvio = Me.intcGrupo
                Else
                    arrIdentificador = Split(strPeriodicidad, ";")
                    cPeriodicidad = arrIdentificador(0).ToString
                    intcGrupo = arrIdentificador(1).ToString
                    gblTipoEnvio = intcGrupo 'tipo Envio tiene el cTipoEnvio que es lo mismo que intcGrupo
                End If

                dtPeriodicidadArchivoEntidad = objGestionArchivo.ObtieneArchivoEnvio(Me.dFechaActual, _
                       Me.lstEntidadActiva, cPeriodicidad, intcGrupo, gblcEntidad, gblPeriodicidad, gblTipoEnvio)

            ElseIf CStr(Me.cboPeriodo.SelectedValue) = "0" Then
                dtPeriodicidadArchivoEntidad = objGestionArchivo.ObtieneArchivoEnvio(Me.dFechaActual, _
                                       Me.lstEntidadActiva, cPeriodicidad, intcGrupo, gblcEntidad, gblPeriodicidad, gblTipoEnvio)

            ElseIf CStr(Me.cboPeriodo.SelectedValue) = "-1" Then
                ' Pending reprocess uses gblCodigoTodosGrupos, which only the date handler sets.
                dtPeriodicidadArchivoEntidad = ObtienePendientesReproceso(CInt(strcEntidad), gblCodigoTodosGrupos, dFechaActual, gblcVersion)

            ElseIf CStr(Me.cboPeriodo.SelectedValue) = "-2" Then
                ' Pending send uses gblPeriodicidad from the date handler as its list of periods.
                dtPeriodicidadArchivoEntidad = ObtienePendienteEnvio(CInt(strcEntidad), Me.gblPeriodicidad, dFechaActual, gblcVersion)

            End If

            ' The active-entity list is refreshed from dsAdministracionUsuario before the
            ' identifiers are built from it.
            Me.lstEntidadActiva = objUsuario.VerificaEntidadActiva(Me.dsAdministracionUsuario)

            ' The returned text is a sentinel or a list. "NO" means the entity has no files
            ' assigned and disables the add button. Any other non-blank text is shown in blue with
            ' the add button enabled. Blank text leaves the controls as they were.
            rtxtArchivos.Text = objGestionArchivo.ObtieneIdentificadoresArchivo(Me.dFechaActual, _
                Me.lstEntidadActiva, Me.cPeriodicidad, Me.intcGrupo, Me.gblcEntidad, Me.gblPeriodicidad, Me.gblTipoEnvio, dtPeriodicidadArchivoEntidad)
            If rtxtArchivos.Text.Trim = "NO" Then
                rtxtArchivos.Enabled = True
                rtxtArchivos.Visible = True
                rtxtArchivos.Text = "LA ENTIDAD NO TIENE ASIGNADO ARCHIVOS PARA ENVIAR A QUAVIBEX."
                rtxtArchivos.ForeColor = Color.Red
                btnAdicionarArchivo.Enabled = False
                btnAdicionarArchivo.Visible = False
            ElseIf rtxtArchivos.Text.Trim <> String.Empty Then
                rtxtArchivos.Enabled = True
                rtxtArchivos.Visible = True
                rtxtArchivos.ForeColor = Color.RoyalBlue
                btnAdicionarArchivo.Enabled = True
                btnAdicionarArchivo.Visible = True
                lblArchivosEnviar.Enabled = True
                lblArchivosEnviar.Visible = True
            End If

        End If

        ' Both outcomes call InhabilitaControles, so only the validation call's own effects on
        ' cboPeriodo and epPeriodo differ.
        If ValidaControl() Then
            InhabilitaControles()
        Else
            InhabilitaControles()
        End If

    End Sub
    ''' <summary>
    ''' Splits the comma list of group codes into strings and sends them with the entity, date and
    ''' version to the service. Each returned record is copied into a table built by
    ''' CreaDataTableReproceso. On any exception the error is shown and Nothing is returned, and the
    ''' caller stores that in dtPeriodicidadArchivoEntidad.
    ''' </summary>
    Private Function ObtienePendientesReproceso(ByVal cEntidad As Integer, ByVal TodosGrupos As String, ByVal FechaActual As Date, ByVal cVersion As Integer) As DataTable
        Try
            Dim arrPendientes() As String
            Dim arrPeriodicidad As List(Of String)
            Dim Archivo As Integer 'cambio de 1 a lista de archivos
            Dim arrcArchivoUltimo() As ServicioRecepcion.mr_spArchivoPendienteReproceso_Result

            'Separar todos los codigos de envio
            arrPendientes = Split(TodosGrupos, ",")
            arrPeriodicidad = New List(Of String)

            ' Pieces are kept as text exactly as split, so "3,4" gives "3" and "4", and any spaces
            ' around the codes stay.
            For Archivo = 0 To arrPendientes.Length - 1
                arrPeriodicidad.Add(arrPendientes(Archivo))
            Next
            arrcArchivoUltimo = cliente.ListaArchivoPendienteReproceso(cEntidad, arrPeriodicidad.ToArray, FechaActual, cVersion)
            ' The form field is filled here and also receives the return value in the caller, so
            ' both hold the same table.
            dtPeriodicidadArchivoEntidad = CreaDataTableReproceso()

            ' A Nothing result from the service leaves an empty table that still has every column,
            ' rather than Nothing.
            If Not IsNothing(arrcArchivoUltimo) Then

                For Each dato As ServicioRecepcion.mr_spArchivoPendienteReproceso_Result In arrcArchivoUltimo

                    Dim nuevoArchivo As DataRow = dtPeriodicidadArchivoEntidad.NewRow
                    nuevoArchivo("cVersion") = dato.cVersion
                    nuevoArchivo("cArchivo") = dato.cArchivo
                    nuevoArchivo("cPeriodicidad") = dato.cPeriodicidad 'cambio
                    nuevoArchivo("cGrupo") = dato.cGrupo 'cambio
                    nuevoArchivo("tArchivo") = dato.tArchivo
                    nuevoArchivo("tTablaDeDatos") = dato.tTablaDeDatos
                    nuevoArchivo("tArchivoIdentificador") = dato.tArchivoIdentificador
                    nuevoArchivo("tArchivoIdentificadorParaEnvio") = dato.tArchivoIdentificadorParaEnvio
                    nuevoArchivo("tSeparadorDeCampos") = dato.tSeparadorDeCampos
                    nuevoArchivo("cEntidad") = dato.cEntidad
                    nuevoArchivo("cCodigoEntidad") = dato.cCodigoEntidad
                    nuevoArchivo("tSiglaEntidad") = dato.tSiglaEntidad
                    nuevoArchivo("cTipoEntidad") = dato.cTipoEntidad
                    nuevoArchivo("cTipoArchivo") = dato.cTipoArchivo
                    nuevoArchivo("CodigoEnvio") = dato.CodigoEnvio
                    nuevoArchivo("tDetalleEntidad") = dato.tDetalleEntidad
                    nuevoArchivo("tPeriodicidad") = dato.tPeriodicidad
                    nuevoArchivo("tGrupoNombre") = dato.tGrupoNombre
                    dtPeriodicidadArchivoEntidad.Rows.Add(nuevoArchivo)
                Next
                ' AcceptChanges marks the copied rows as unchanged, so they are not treated as
                ' pending additions.
                dtPeriodicidadArchivoEntidad.AcceptChanges()
            End If

            Return dtPeriodicidadArchivoEntidad

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Does the same as ObtienePendientesReproceso but for files pending send, with the period
    ''' codes converted to integers before the service call.
    ''' </summary>
    Private Function ObtienePendienteEnvio(ByVal cEntidad As Integer, ByVal TodosPeriodos As String, ByVal FechaActual As Date, ByVal cVersion As Integer) As DataTable
        Try
            Dim arrPendientes() As String
            Dim arrPeriodicidad As List(Of Integer)
            Dim Archivo As Integer 'cambio de 1 a lista de archivos
            Dim arrcArchivoUltimo() As ServicioRecepcion.mr_spArchivoPendienteEnvio_Result


            ' Worked example: "(1,2)" becomes "1,2" and then the integers 1 and 2. A piece that is
            ' not numeric makes CInt throw, which is caught below and returns Nothing.
            TodosPeriodos = TodosPeriodos.Replace("(", "").Replace(")", "")

            'Separar todos los codigos de envio
            arrPendientes = Split(TodosPeriodos, ",")
            arrPeriodicidad = New List(Of Integer)

            For Archivo = 0 To arrPendientes.Length - 1
                arrPeriodicidad.Add(CInt(arrPendientes(Archivo)))
            Next

            arrcArchivoUltimo = cliente.ListaArchivoPendienteEnvio(gblcEntidad, arrPeriodicidad.ToArray, dFechaActual, gblcVersion)
            ' Reuses the reprocess schema, so both pending lists reach
            ' ObtieneIdentificadoresArchivo with identical columns.
            dtPeriodicidadArchivoEntidad = CreaDataTableReproceso()

            If Not IsNothing(arrcArchivoUltimo) Then

                For Each dato As ServicioRecepcion.mr_spArchivoPendienteEnvio_Result In arrcArchivoUltimo

                    Dim nuevoArchivo As DataRow = dtPeriodicidadArchivoEntidad.NewRow
                    nuevoArchivo("cVersion") = dato.cVersion
                    nuevoArchivo("cArchivo") = dato.cArchivo
                    nuevoArchivo("cPeriodicidad") = dato.cPeriodicidad 'CAMBIO
                    nuevoArchivo("cGrupo") = dato.cGrupo 'CAMBIO
                    nuevoArchivo("tArchivo") = dato.tArchivo
                    nuevoArchivo("tTablaDeDatos") = dato.tTablaDeDatos
                    nuevoArchivo("tArchivoIdentificador") = dato.tArchivoIdentificador
                    nuevoArchivo("tArchivoIdentificadorParaEnvio") = dato.tArchivoIdentificadorParaEnvio
                    nuevoArchivo("tSeparadorDeCampos") = dato.tSeparadorDeCampos
                    nuevoArchivo("cEntidad") = dato.cEntidad
                    nuevoArchivo("cCodigoEntidad") = dato.cCodigoEntidad
                    nuevoArchivo("tSiglaEntidad") = dato.tSiglaEntidad
                    nuevoArchivo("cTipoEntidad") = dato.cTipoEntidad
                    nuevoArchivo("cTipoArchivo") = dato.cTipoArchivo
                    nuevoArchivo("CodigoEnvio") = dato.CodigoEnvio
                    nuevoArchivo("tDetalleEntidad") = dato.tDetalleEntidad
                    nuevoArchivo("tPeriodicidad") = dato.tPeriodicidad
                    nuevoArchivo("tGrupoNombre") = dato.tGrupoNombre
                    dtPeriodicidadArchivoEntidad.Rows.Add(nuevoArchivo)
                Next

                dtPeriodicidadArchivoEntidad.AcceptChanges()

            End If

            Return dtPeriodicidadArchivoEntidad

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the 18-column schema that both pending loaders fill. Every name they assign must
    ''' exist here or the row assignment throws, and values written to the Int32 columns must
    ''' convert to integers.
    ''' </summary>
    Private Function CreaDataTableReproceso()
        Dim dtReproceso As New DataTable("ArchivoReprocesos")

        dtReproceso.Columns.Add(New DataColumn("cArchivo", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("cVersion", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("cPeriodicidad", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("cGrupo", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("tArchivo", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tTablaDeDatos", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tArchivoIdentificador", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tArchivoIdentificadorParaEnvio", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tSeparadorDeCampos", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("cEntidad", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tSiglaEntidad", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("cTipoArchivo", GetType(Int32)))
        dtReproceso.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tDetalleEntidad", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tPeriodicidad", GetType(String)))
        dtReproceso.Columns.Add(New DataColumn("tGrupoNombre", GetType(String)))
        Return dtReproceso
    End Function

    ''' <summary>
    ''' Returns True unless the combo check through objValidaControl fails; the message is passed
    ''' along with epPeriodo.
    ''' </summary>
    Private Function ValidaControl() As Boolean
        Dim blnValor As Boolean = True

        ' Validar que se haya seleccionado una opción del combo periodicidad.
        If Not objValidaControl.ValidaControl(cboPeriodo, epPeriodo, "Debe seleccionar un grupo.") Then
            blnValor = False
        End If

        Return blnValor
    End Function

    Private Sub InhabilitaControles()
        '********************************************************************************
        ' Descripción: Inhabilita los controles del formularios y le asigna los 
        '   valores iniciales a las variables.
        ' Parametros de Entrada: Ninguno
        ' Parametros de Salida: Ninguno
        '********************************************************************************

        Me.lstRutaArchivo.Items.Clear()

        ' The three resets run after the path list is emptied, in this order.
        Call ArchivoTodo()
        Call ErrorArchivo()
        Call CorrectoArchivo()

        ' The validate and add buttons are hidden and disabled until a later step shows them
        ' again.
        Me.btnValidar.Enabled = False
        Me.btnValidar.Visible = False

        Me.btnAdicionar.Enabled = False
        Me.btnAdicionar.Visible = False

        Me.tcSeleccionar.Enabled = False
        ' tcSeleccionar is both disabled and stopped, so it does not fire after a reset.
        Me.tcSeleccionar.Stop()

        Me.lblSeleccionar.Visible = False
        Me.lblSeleccionar.Enabled = False
        Me.lblSeleccionar.Text = String.Empty

        Me.tcProcesar.Enabled = True
        Me.tcProcesar.Stop()

        ' The progress label is hidden and emptied so text from an earlier run is not shown.
        Me.lblProcesoArchivo.Visible = False
        Me.lblProcesoArchivo.Enabled = False
        Me.lblProcesoArchivo.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Adds the 14 error-detail columns to the table passed in. Adding a name the table already has
    ''' throws DuplicateNameException, so it must be called once per table. The Int16 columns accept
    ''' only -32768 to 32767.
    ''' </summary>
    Private Sub dtmctrError(ByVal dtmctrError As DataTable)

        Dim dtccVersion As New DataColumn("cVersion", Type.GetType("System.Int16"))
        Dim dtccArchivo As New DataColumn("cArchivo", Type.GetType("System.Int16"))
        Dim dtctEntidad As New DataColumn("Entidad", Type.GetType("System.String"))

        Dim dtcdFechaCorte As New DataColumn("dFechaCorte", Type.GetType("System.DateTime"))
        Dim dcctipoError As New DataColumn("cTipoError", Type.GetType("System.Int16"))
        Dim dcctipoValidacion As New DataColumn("cTipoValidacion", Type.GetType("System.Int16"))
        Dim dtctFila As New DataColumn("tFila", Type.GetType("System.String"))
        Dim dtctColumna As New DataColumn("tColumna", Type.GetType("System.String"))
        Dim dtctCampoValor As New DataColumn("tCampoValor", Type.GetType("System.String"))
        Dim dtctTipoDato As New DataColumn("tTipoDato", Type.GetType("System.String"))
        Dim dtctNombreCampo As New DataColumn("tNombreCampo", Type.GetType("System.String"))
        Dim dtctDescripcionError As New DataColumn("tDescripcionError", Type.GetType("System.String"))
        Dim dtcidValidacion As New DataColumn("cIdValidacion", Type.GetType("System.Int32"))
        Dim dtcbEsCampo As New DataColumn("bEsCampo", Type.GetType("System.Int16"))

        dtmctrError.Columns.Add(dtccVersion)
        dtmctrError.Columns.Add(dtccArchivo)
        dtmctrError.Columns.Add(dtctEntidad)
        dtmctrError.Columns.Add(dtcdFechaCorte)
        dtmctrError.Columns.Add(dcctipoError)
        dtmctrError.Columns.Add(dcctipoValidacion)
        dtmctrError.Columns.Add(dtctFila)
        dtmctrError.Columns.Add(dtctColumna)
        dtmctrError.Columns.Add(dtctCampoValor)
        dtmctrError.Columns.Add(dtctTipoDato)
        dtmctrError.Columns.Add(dtctNombreCampo)
        dtmctrError.Columns.Add(dtctDescripcionError)
        dtmctrError.Columns.Add(dtcidValidacion)
        dtmctrError.Columns.Add(dtcbEsCampo)

    End Sub

    ''' <summary>
    ''' Adds the seven group-status columns to the given table; like dtmctrError, it must run only
    ''' once per table because duplicate column names throw.
    ''' </summary>
    Private Sub MapeaGrupoEntidad(ByVal dtGrupoEntidad As DataTable)

        Dim dccCodigoEnvio As New DataColumn("CodigoEnvio", Type.GetType("System.String"))
        Dim dccbGrupoCompleto As New DataColumn("bGrupoCompleto", Type.GetType("System.Boolean"))
        Dim dccSinErrorFormato As New DataColumn("bSinErrorFormato", Type.GetType("System.Boolean"))
        Dim dcccumpleValidacion As New DataColumn("bCumpleValidacion", Type.GetType("System.Boolean"))

        Dim dcccPeriodicidad As New DataColumn("cPeriodicidad", Type.GetType("System.Int16"))
        Dim dcccGrupo As New DataColumn("cGrupo", Type.GetType("System.Int16"))
        Dim dtccArchivo As New DataColumn("cArchivo", Type.GetType("System.Int16"))

        dtGrupoEntidad.Columns.Add(dccCodigoEnvio)
        dtGrupoEntidad.Columns.Add(dccbGrupoCompleto)
        dtGrupoEntidad.Columns.Add(dccSinErrorFormato)
        dtGrupoEntidad.Columns.Add(dcccumpleValidacion)
        dtGrupoEntidad.Columns.Add(dcccPeriodicidad)
        dtGrupoEntidad.Columns.Add(dcccGrupo)
        dtGrupoEntidad.Columns.Add(dtccArchivo)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Once the format validation finishes, BeginInvoke queues
    ''' CargaDetalleFormato on the grid's thread with dtTablaError and returns without waiting. An
    ''' exception thrown here reaches RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub bgpProgreso_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgpProgreso.DoWork
        Try
            RealizaValidacionFormato()
            Me.gvListaError.BeginInvoke(New InvocaDelegado(AddressOf CargaDetalleFormato), New Object() {Me.dtTablaError})
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Hides the progress picture and shows the labels again whether or not the work failed; an
    ''' error is then reported in a message box.
    ''' </summary>
    Private Sub bgpProgreso_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgpProgreso.RunWorkerCompleted

        Me.pbxFormato.Visible = False
        Me.lblSeleccionar.Visible = True
        Me.lblProcesoArchivo.Visible = True

        If e.Error IsNot Nothing Then
            System.Windows.Forms.MessageBox.Show(e.Error.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End If
    End Sub

#End Region

End Class
