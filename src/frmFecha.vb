' Reconciles business-day dates between the local database table and the remote arrivals service,
' and lets the user write the differences back. Load first checks that the service URL answers,
' then reads the newest local date and asks the service for dates based on it. If the service
' returns none, Load computes two differences: local-only dates and service-only dates. It keeps
' them in form fields. The update button then applies the grid rows and both differences in one
' OleDb transaction and closes the form. Closing the form releases the service client.
Imports System.Configuration
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Security
Imports SCIP.ServicioRecepcion

Public Class frmFecha
    Dim objGlobal As New clsGlobal
    Dim objDB As New dbGlobal
    Dim strConsultaEntidad As String = String.Empty
    ''' <summary>
    ''' Keeps its default value when the local table has no rows, because MAX then yields DBNull.
    ''' </summary>
    Dim dFechaMax As Date = New Date

    ''' <summary>
    ''' Both lists are filled only in Load's empty-grid branch and otherwise stay Nothing, so the
    ''' click handler checks them before looping.
    ''' </summary>
    Dim lstFechaAuxUno As IEnumerable(Of FechaHabil) = Nothing
    Dim lstFechaAuxDos As IEnumerable(Of FechaHabil) = Nothing

    ''' <summary>
    ''' Wraps a single date so local rows and service records can be compared on the same field.
    ''' </summary>
    Private Class FechaHabil
        Public Property fhabil As DateTime
    End Class

    Private cliente As ServicioClient = New ServicioClient("EP_ServicioLlegadas")

    Private Sub frmFecha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ServicePointManager.ServerCertificateValidationCallback = Function(obj, certificate, chain, errors) errors = SslPolicyErrors.None
        Dim urlServicio As String = ConfigurationManager.AppSettings("UrlRegistroLlegadas").Trim()

        Try
            ' The request only tests that the URL is reachable. Any failure here or later in Load
            ' jumps to the Catch, which shows the connection message and returns.
            Dim consultaServicio As System.Net.HttpWebRequest = System.Net.WebRequest.Create(urlServicio)
            Dim respuestaServicio As System.Net.HttpWebResponse = consultaServicio.GetResponse
            respuestaServicio.Close()
            btnActualizar.Enabled = True
            btnActualizar.Visible = True

            Dim dtDatos As New DataTable("MaxFecha")
            strConsultaEntidad = "SELECT MAX(VFHA.fhabil) AS dFecha FROM mcvrFechaHabil AS VFHA"
            dtDatos = objGlobal.GetDataTable(strConsultaEntidad)
            If Not IsDBNull(dtDatos(0)("dFecha")) Then
                dFechaMax = dtDatos(0)("dFecha").ToString.Trim
            End If

            ' The rows returned here become the grid rows that the click handler inserts one by
            ' one.
            grvFecha.DataSource = cliente.ListaFechaHabil(dFechaMax)

            ' With no rows from the service, Load falls back to a full comparison of both date
            ' sets.
            If grvFecha.Rows.Count <= 0 Then
                dtDatos = objDB.ContadorFecha()
                If Not dtDatos Is Nothing And dtDatos.Rows.Count > 0 Then
                    dtDatos = objDB.ListaFecha()
                    ' Each first-column value is converted from text to DateTime when assigned to
                    ' fhabil.
                    Dim lstFechaBase As List(Of FechaHabil) = (From row In dtDatos Select New FechaHabil With {.fhabil = row(0).ToString()}).ToList()
                    Dim lstFechaDos As DTOFHabil() = cliente.ListaFechaHabilTodo()
                    Dim lstFechaServicio As List(Of FechaHabil) = (From xx In lstFechaDos Select New FechaHabil With {.fhabil = xx.fhabil}).ToList()

                    ' Dates that exist locally but not in the service. Example: local {1,2,3} and
                    ' service {2,3,4} give {1} here and {4} in lstFechaAuxDos.
                    lstFechaAuxUno = (From xx In lstFechaBase
                                       Where Not (From yy In lstFechaServicio
                                                  Select yy.fhabil).Contains(xx.fhabil)
                                       Select xx).ToList()

                    ' The body only has an effect when the list has at least one element, and it
                    ' then shows the update button.
                    For Each objFecha In lstFechaAuxUno
                        btnActualizar.Enabled = True
                        btnActualizar.Visible = True
                        rtxtMensaje.Enabled = False
                        rtxtMensaje.Visible = False
                    Next

                    lstFechaAuxDos = (From yy In lstFechaServicio
                                      Where Not (From xx In lstFechaBase
                                                 Select xx.fhabil).Contains(yy.fhabil)
                                      Select yy).ToList()

                    For Each objFecha In lstFechaAuxDos
                        btnActualizar.Enabled = True
                        btnActualizar.Visible = True
                        rtxtMensaje.Enabled = False
                        rtxtMensaje.Visible = False
                    Next

                    ' Both differences are empty, so the sets match: hide the grid and button and
                    ' show the message.
                    If lstFechaAuxUno.Count = 0 And lstFechaAuxDos.Count = 0 Then
                        grvFecha.Enabled = False
                        grvFecha.Visible = False
                        btnActualizar.Enabled = False
                        btnActualizar.Visible = False
                        rtxtMensaje.Enabled = False
                        rtxtMensaje.Visible = True
                    End If
                Else
                    grvFecha.Enabled = False
                    grvFecha.Visible = False
                    btnActualizar.Enabled = False
                    btnActualizar.Visible = False
                    rtxtMensaje.Enabled = False
                    rtxtMensaje.Visible = True
                End If
            Else
                ' The service returned dates, so the user can insert them.
                btnActualizar.Enabled = True
                btnActualizar.Visible = True
                rtxtMensaje.Enabled = False
                rtxtMensaje.Visible = False
            End If
        Catch ex As Exception
            MsgBox("No se puede establecer conexión con el Servidor de Registro de llegadas." +
                   ControlChars.NewLine + ControlChars.NewLine +
                   "Verifique que su equipo tenga conexión a Internet.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
            Return
        End Try
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click

        Dim strCadenaConexonOle As String = objGlobal.strCadenaConexion
        Dim oConexionOle As New OleDbConnection(strCadenaConexonOle)
        oConexionOle.Open()

        ' All inserts and deletes share this transaction, so a failure in any of them rolls back
        ' every earlier one.
        Dim oTrans As OleDbTransaction = oConexionOle.BeginTransaction
        Try
            ' Grid rows are inserted first, then local-only dates are deleted, then service-only
            ' dates are inserted.
            For Each row As DataGridViewRow In grvFecha.Rows
                objDB.InsertarFecha(row.Cells("fhabil").Value, oTrans)
            Next

            If lstFechaAuxUno IsNot Nothing Then
                For Each objFecha In lstFechaAuxUno
                    objDB.EliminarFecha(objFecha.fhabil, oTrans)
                Next
            End If

            If lstFechaAuxDos IsNot Nothing Then
                For Each objFecha In lstFechaAuxDos
                    objDB.InsertarFecha(objFecha.fhabil, oTrans)
                Next
            End If

            oTrans.Commit()
            MsgBox("Se actualizó satisfactoriamente.", MsgBoxStyle.Information, My.Settings.TituloSistema)
            Return
        Catch ex As Exception
            ' After the rollback and message, the Finally block still runs.
            oTrans.Rollback()
            oConexionOle.Close()
            MsgBox("No se actualizó las entidades.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
            Me.Close()
            Return
        Finally
            ' This runs on both success and failure, so the form always closes after an update
            ' attempt.
            oConexionOle.Close()
            Me.Close()
        End Try
    End Sub

    Private Sub frmFecha_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the service client created with the form.
        CierraCliente(cliente)
    End Sub

End Class
