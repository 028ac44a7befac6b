' Lets the user work with the entity (entidad) records in two modes chosen by the form's Tag. In
' "Seleccionar" mode, a combo is filled from the local database, and the pick becomes the active
' entity in the user dataset from clsUsuario. In "Actualizar" mode, the form first checks that the
' registration server answers. It then asks the service client for entities newer than the latest
' local creation date and shows them in a grid. On button click it inserts or updates each grid
' row inside one OleDb transaction. The service client lives as long as the form and is passed to
' CierraCliente when the form is disposed.
Imports SCIP.ServicioRecepcion
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class frmEntidad
    Private objGlobal As New clsGlobal
    Private objDB As New dbGlobal
    Private objEntidad As New clsEntidad
    Private objUsuario As New clsUsuario
    ''' <summary>
    ''' Built from the endpoint configuration name "EP_ServicioLlegadas" when the form is created,
    ''' even in "Seleccionar" mode where it is not called.
    ''' </summary>
    Private cliente As New ServicioClient("EP_ServicioLlegadas")

    ''' <summary>
    ''' These three fields hold the entity last activated or inserted; a failed update resets them
    ''' to 0 and empty strings.
    ''' </summary>
    Private gblcEntidad As Integer = 0
    Private gblSiglaEntidad As String = String.Empty
    Private gbltDetalleEntidad As String = String.Empty
    ''' <summary>
    ''' Declared without a type, so it is an Object; it is replaced by whatever LeeDataSet returns.
    ''' </summary>
    Private dsAdministracionUsuario = New DataSet("AdministracionUsuario")

    Private strConsultaEntidad As String = String.Empty
    ''' <summary>
    ''' The latest dFechaCreacion found locally, sent to ListaEntidad as the cut-off date.
    ''' </summary>
    Private dFechaMax As Date = Nothing

    Private Sub frmEntidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A Tag other than "Seleccionar" or "Actualizar" leaves every control as designed.
        If Me.Tag = "Seleccionar" Then
            Me.Text = "Seleccione a la Entidad a la cual pertenece."
            Me.grvEntidad.Enabled = False
            Me.grvEntidad.Visible = False
            Me.btnActualizar.Enabled = False
            Me.btnActualizar.Visible = False

            Me.lblEntidad.Enabled = True
            Me.lblEntidad.Visible = True
            Me.cboEntidad.Enabled = True
            Me.cboEntidad.Visible = True

            dsAdministracionUsuario = objUsuario.LeeDataSet
            Dim ListEntidad As New List(Of EntidadEntity)
            ListEntidad = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)
            ' The control box appears only when an active entity already exists; otherwise the
            ' form cannot be closed from the title bar until one is chosen.
            If ListEntidad.Count > 0 Then
                Me.ControlBox = True
            Else
                Me.ControlBox = False
            End If


            ' SWITCH maps each entity reachable through a 'Windows' send medium to itself when
            ' cSAFI = 90000, else to its cSAFI. For example, cEntidad 12 with cSAFI 90000 yields
            ' 12, and cSAFI 345 yields 345. The UNION adds a placeholder row with value '0'.
            strConsultaEntidad = "SELECT ENT.cEntidad, ENT.tDetalleEntidad" & _
                                 " FROM mctrEntidad AS ENT ,(SELECT SWITCH(TENT.cSAFI = 90000, TENT.cEntidad, TENT.cSAFI <> 90000, TENT.cSAFI) AS cEntidad" & _
            " FROM mctrArchivoEntidad AS TARE, MedioDeEnvio AS MDE, mctrEntidad AS TENT" & _
            " WHERE MDE.cVersion = TARE.cVersion" & _
            " AND MDE.cArchivo = TARE.cArchivo" & _
            " AND MDE.CodTipoEntidad = TARE.cTipoEntidad AND MDE.MedioEnvio = 'Windows'" & _
            " AND TARE.cEntidad = TENT.cEntidad" & _
            " AND TARE.cTipoEntidad = TENT.cTipoEntidad) AS ENV" & _
            " WHERE ENT.cEntidad = env.cEntidad" & _
            " UNION SELECT '0' As cEntidad, '<Seleccione Entidad>' As tDetalleEntidad FROM mctrEntidad ORDER BY tDetalleEntidad"
            Me.cboEntidad.DataSource = objGlobal.GetDataTable(strConsultaEntidad)
            Me.cboEntidad.ValueMember = "cEntidad"
            Me.cboEntidad.DisplayMember = "tDetalleEntidad"
        ElseIf Me.Tag = "Actualizar" Then
            'Se valida el certificado del servidor
            ServicePointManager.ServerCertificateValidationCallback = New RemoteCertificateValidationCallback(AddressOf ValidaCertificado)

            Me.Text = "Actualizar entidades"
            Me.ControlBox = True
            Dim url As String = System.Configuration.ConfigurationManager.AppSettings("UrlRegistroLlegadas").Trim
            Try
                Dim wrGETURL As HttpWebRequest
                ' Probe request; only its success matters, and the response is closed at once to
                ' free the connection. An error status or network failure throws and lands in the
                ' Catch.
                wrGETURL = WebRequest.Create(url)
                Dim Answer As HttpWebResponse = wrGETURL.GetResponse
                Answer.Close()

                Me.grvEntidad.Enabled = True
                Me.grvEntidad.Visible = True
                Me.lblEntidad.Enabled = False
                Me.lblEntidad.Visible = False
                Me.cboEntidad.Enabled = False
                Me.cboEntidad.Visible = False
                Me.btnActualizar.Enabled = True
                Me.btnActualizar.Visible = True

                Dim dtMaxFecha As New DataTable("MaxFecha")
                strConsultaEntidad = "SELECT MAX(TENT.dFechaCreacion) AS dFechaCreacion FROM mctrEntidad AS TENT"
                dtMaxFecha = objGlobal.GetDataTable(strConsultaEntidad)
                ' The date goes through ToString and CDate, so parsing follows the current
                ' culture. If the table is empty, MAX gives DBNull, CDate("") throws, and the
                ' connection message is shown.
                dFechaMax = CDate(dtMaxFecha(0).Item("dFechaCreacion").ToString.Trim)

                Me.grvEntidad.DataSource = cliente.ListaEntidad(dFechaMax)
                ' When the service returns no rows, the grid and button are hidden and the label
                ' shows the reason instead.
                If Me.grvEntidad.Rows.Count <= 0 Then
                    Me.lblEntidad.Enabled = True
                    Me.lblEntidad.Visible = True
                    Me.lblEntidad.Text = "No existen entidades para actualizar."

                    Me.grvEntidad.Enabled = False
                    Me.grvEntidad.Visible = False
                    Me.btnActualizar.Enabled = False
                    Me.btnActualizar.Visible = False
                End If

            Catch ex As Exception
                ' Every exception in this block gives the same connection message, including
                ' database or date errors.
                MsgBox("No se puede establecer conexión con el Servidor de Registro de llegadas." + vbNewLine + vbNewLine + _
                       "Verifique que su equipo tenga conexión a Internet.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                Exit Sub
            End Try
        End If

    End Sub

    Private Sub cboEntidad_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEntidad.SelectionChangeCommitted
        Dim strCodigo As String = String.Empty
        ' The value is converted to Int32 and back to String implicitly, so "007" compares as "7";
        ' the placeholder row gives "0".
        strCodigo = Convert.ToInt32(Me.cboEntidad.SelectedValue.ToString)
        If strCodigo = "0" Then
            MessageBox.Show("Para activar su entidad debe seleccionar una entidad.")
            Exit Sub
        End If
        dsAdministracionUsuario = objUsuario.LeeDataSet
        Dim dtEntidadActiva As DataTable
        ' The selected value is concatenated into the SQL text; it comes from the combo's cEntidad
        ' column.
        strConsultaEntidad = "SELECT DISTINCT ENT.cEntidad, ENT.cCodigoEntidad, ENT.tSiglaEntidad, ENT.tDetalleEntidad, " & _
                         "ENT.cTipoEntidad FROM mctrEntidad AS ENT WHERE ENT.cEntidad = " & cboEntidad.SelectedValue.ToString
        dtEntidadActiva = objGlobal.GetDataTable(strConsultaEntidad)

        ' The order is delete, add, then ReescribeLeeDataSet, whose result replaces the dataset
        ' that VerificaEntidadActiva reads afterwards.
        Call objUsuario.EliminaEntidad(dsAdministracionUsuario)

        ' Rows(0) assumes the query found the entity, since the selected value comes from the same
        ' table.
        gblcEntidad = CInt(dtEntidadActiva.Rows(0).Item("cEntidad"))
        gblSiglaEntidad = dtEntidadActiva.Rows(0).Item("tSiglaEntidad").ToString.Trim
        gbltDetalleEntidad = dtEntidadActiva.Rows(0).Item("tDetalleEntidad").ToString.Trim

        Call objUsuario.AdicionaEntidad(dsAdministracionUsuario, CInt(dtEntidadActiva.Rows(0).Item("cEntidad")), _
                                            dtEntidadActiva.Rows(0).Item("cCodigoEntidad").ToString.Trim, _
                                            dtEntidadActiva.Rows(0).Item("tSiglaEntidad").ToString.Trim, _
                                            dtEntidadActiva.Rows(0).Item("tDetalleEntidad").ToString.Trim, _
                                            dtEntidadActiva.Rows(0).Item("cTipoEntidad").ToString.Trim)
        dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
        Dim ListEntidad As New List(Of EntidadEntity)
        ListEntidad = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)
        ' Each item overwrites the fields, so the last entity in the list is the one shown.
        For Each itmEntidad As EntidadEntity In ListEntidad
            gblSiglaEntidad = itmEntidad.tSiglaEntidad.ToString.Trim
            gbltDetalleEntidad = itmEntidad.tDetalleEntidad.ToString
        Next
        ' The status label is updated only when the form is an MDI child; CType throws if the
        ' parent is not a frmMenu.
        If Not Me.MdiParent Is Nothing Then
            CType(Me.MdiParent, frmMenu).tsslEntidad.Text = gbltDetalleEntidad.ToString
        End If
        ' Dispose raises Disposed, which hands the service client to CierraCliente.
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Commits all grid rows together or none of them. Writes go through objDB with the shared
    ''' transaction, while the existence check uses objGlobal.GetDataTable outside that transaction.
    ''' </summary>
    Private Sub btnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar.Click

        Dim Bd As String = objGlobal.strCadenaConexion
        Dim cn As New OleDb.OleDbConnection(Bd)
        cn.Open()
        Dim oleDbTrans As OleDb.OleDbTransaction = cn.BeginTransaction()
        Try
            For Each row As DataGridViewRow In Me.grvEntidad.Rows

                ' Grid column names such as "cEntidad" must match the properties returned by
                ' ListaEntidad, or the Cells lookup throws and everything is rolled back.
                Dim strBusca As String = ("SELECT COUNT(*) AS Contador FROM mctrEntidad " + "WHERE cEntidad = ") & CInt(row.Cells("cEntidad").Value)
                Dim dtEntidad = objGlobal.GetDataTable(strBusca)
                ' A count of 0 means the entity is new and is inserted; any other count means it
                ' is updated.
                If CInt(dtEntidad(0).Item("Contador")) <= 0 Then
                    objDB.InsertaEntidad(CInt(row.Cells("cEntidad").Value), CStr(row.Cells("cCodigoEntidad").Value), _
                                         CStr(row.Cells("tSiglaEntidad").Value), CStr(row.Cells("CodigoEnvio").Value), CStr(row.Cells("tDetalleEntidad").Value), CStr(row.Cells("cTipoEntidad").Value), _
                                         CInt(row.Cells("cTipoPersona").Value), CInt(row.Cells("bEsEmisor").Value), CInt(row.Cells("bEsAuditor").Value), _
                                         CInt(row.Cells("bFondoInversionAbierto").Value), CInt(row.Cells("cSAFI").Value), CStr(row.Cells("tSAFI").Value), _
                                         CInt(row.Cells("bEntidadSeleccionada").Value), CDate(row.Cells("dFechaCreacion").Value), oleDbTrans)
                    ' Only inserted rows set these fields, so after the loop they hold the last
                    ' newly inserted entity.
                    gblcEntidad = CInt(row.Cells("cEntidad").Value)
                    gblSiglaEntidad = CStr(row.Cells("tSiglaEntidad").Value)
                    gbltDetalleEntidad = CStr(row.Cells("tDetalleEntidad").Value)
                Else
                    objDB.ActualizaEntidad(CInt(row.Cells("cEntidad").Value), CStr(row.Cells("cCodigoEntidad").Value), _
                                           CStr(row.Cells("tSiglaEntidad").Value), CStr(row.Cells("CodigoEnvio").Value), CStr(row.Cells("tDetalleEntidad").Value), CStr(row.Cells("cTipoEntidad").Value), _
                                           CInt(row.Cells("cTipoPersona").Value), CInt(row.Cells("bEsEmisor").Value), CInt(row.Cells("bEsAuditor").Value), _
                                           CInt(row.Cells("bFondoInversionAbierto").Value), CInt(row.Cells("cSAFI").Value), CStr(row.Cells("tSAFI").Value), _
                                           CInt(row.Cells("bEntidadSeleccionada").Value), CDate(row.Cells("dFechaCreacion").Value), oleDbTrans)
                End If
            Next
            oleDbTrans.Commit()
            MsgBox("Se actualizó satisfactoriamente.", MsgBoxStyle.Information, My.Settings.TituloSistema)
        Catch ex As Exception
            ' Any failing row undoes the writes of earlier rows in the same click.
            oleDbTrans.Rollback()
            cn.Close()
            gblcEntidad = 0
            gblSiglaEntidad = String.Empty
            gbltDetalleEntidad = String.Empty
            MsgBox("No se actualizó las entidades.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
            Me.Close()
            ' Finally still runs after Exit Sub, so the connection and the form get Close called a
            ' second time.
            Exit Sub
        Finally
            cn.Close()
            Me.Close()
        End Try

    End Sub

    Private Shared Function ValidaCertificado(ByVal obj As Object, ByVal certificate As X509Certificate, _
                                                    ByVal chain As X509Chain, ByVal errors As SslPolicyErrors) As Boolean
        ' Accepts the server certificate only when there are no SSL policy errors. For example, a
        ' name mismatch returns False, so the probe request fails and the connection message
        ' appears.
        Return errors = SslPolicyErrors.None

    End Function

    Private Sub frmEntidad_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Runs whichever way the form was closed, after selection, after update, or on failure.
        CierraCliente(cliente)
    End Sub

End Class
