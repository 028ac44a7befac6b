Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' The send of the validated files (frmReporte): signers and authorizer confirm, the zip goes to
''' the SFTP account and the reception to the service.
''' </summary>
Public Class EnvioTests
    ''' <summary>
    ''' Both signer accounts get new passwords and a security answer, since the send requires this;
    ''' the last test resets one of them to show the opposite case.
    ''' </summary>
    Public Sub New()
        BaseDeDatosNueva()
        UsuariosConEntidad()
        CambiaContrasenia("ana.firma", "Firma#2027", "Color", "rojo")
        CambiaContrasenia("beto.firma", "Firma#2028", "Color", "azul")
    End Sub

    ''' <summary>
    ''' Processes and validates a day's portfolio file, chosen under a group, and sends it; signers
    ''' answer with these passwords (Nothing: the signer cancels). What frmDetalleProceso showed, or Nothing.
    ''' </summary>
    Private Shared Function Envia(ByVal claves As Dictionary(Of String, String), ByRef mensajes As List(Of String), Optional ByVal fecha As Date = #12/14/2026#, Optional ByVal grupo As String = "1;1") As List(Of EntidadDetalleProceso)
        ' The date goes into the row as dd/MM/yyyy and into the file name as yyyyMMdd, the same
        ' form Procesa uses by default.
        Dim f As frmPrincipal = CapturaTests.Procesa("BCO|" & fecha.ToString("dd/MM/yyyy") & "|1|CON|1500.50" & vbCrLf, "CBCO" & fecha.ToString("yyyyMMdd") & ".CAR", grupo, fecha)
        Dim detalle As List(Of EntidadDetalleProceso) = Nothing
        Dim reporte As frmReporte = Nothing
        ' Responde answers Yes to the first question and passes each window that opens to the
        ' handler below; its message list comes back through mensajes.
        mensajes = Responde(Sub() f.btnValidar.PerformClick(), {"Yes"},
                 Sub(v)
                     If TypeOf v Is frmValidacion Then
                         Dim val As frmValidacion = DirectCast(v, frmValidacion)
                         ' Validation runs on a worker, and Compress is clicked only after both
                         ' the worker and its progress image are done.
                         While val.bgwValidacion.IsBusy OrElse val.pbxValidacion.Visible
                             Application.DoEvents()
                         End While
                         Application.DoEvents()
                         val.btnComprimir.PerformClick()
                     ElseIf TypeOf v Is frmReporte Then
                         reporte = DirectCast(v, frmReporte)
                         reporte.btnEnviar.PerformClick()
                         ' A second click while the send runs changes nothing.
                         If reporte.bgwEnvio.IsBusy Then reporte.btnEnviar.PerformClick()
                         ' The wait is capped at 60 seconds, and IsDisposed is checked because the
                         ' report window can close itself when the send ends.
                         Dim limite As Date = Now.AddSeconds(60)
                         While (reporte.bgwEnvio.IsBusy OrElse (reporte.pbxEnvio.Visible AndAlso Not reporte.IsDisposed)) AndAlso Now < limite
                             Application.DoEvents()
                         End While
                         ' About a second of extra pumping (20 times 50 ms) lets windows opened at
                         ' the end of the send reach this handler before the report is closed.
                         For i As Integer = 1 To 20
                             Application.DoEvents()
                             Threading.Thread.Sleep(50)
                         Next
                         If Not reporte.IsDisposed Then reporte.Close()
                     ElseIf TypeOf v Is frmCorreo Then
                         DirectCast(v, frmCorreo).txtEmail.Text = "envios@bco.com.bo"
                         DirectCast(v, frmCorreo).btnEnviar.PerformClick()
                     ElseIf TypeOf v Is frmLogin Then
                         Dim l As frmLogin = DirectCast(v, frmLogin)
                         ' A login captioned Autorizar belongs to the authorizer; any other login
                         ' is a signer, whose password comes from claves, and a Nothing entry
                         ' cancels instead of accepting; a signer missing from claves raises
                         ' KeyNotFoundException.
                         If l.btAceptar.Text = "Autorizar" Then
                             l.txtUsuario.Text = "autorizador.bco"
                             l.txtContrasenia.Text = "Autoriza2026"
                         ElseIf claves(l.txtUsuario.Text) Is Nothing Then
                             l.btSalir.PerformClick()
                             Return
                         Else
                             l.txtContrasenia.Text = claves(l.txtUsuario.Text)
                         End If
                         l.btAceptar.PerformClick()
                     Else
                         ' The detail window's rows are copied with ToList before the window
                         ' closes and become the return value; if that window never opens, the
                         ' result stays Nothing.
                         If TypeOf v Is frmDetalleProceso Then detalle = DirectCast(DirectCast(v, frmDetalleProceso).grvArchivoProcesado.DataSource, List(Of EntidadDetalleProceso)).ToList()
                         v.Close()
                     End If
                 End Sub)
        ' The main window must take input again after the whole flow.
        Assert.True(f.Enabled)
        Return detalle
    End Function

    <Fact>
    Public Sub EnviaElArchivoValidado()
        Dim antes As Decimal = New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas").MaxProceso(1001, 1, #12/14/2026#)
        ' Zips already in the SFTP folder are listed first, so Except leaves exactly the one this
        ' send wrote.
        Dim enviados = IO.Directory.GetFiles("/home/scip", "BCO-1-20261214-*.zip")
        Dim mensajes As List(Of String) = Nothing
        Dim filas As List(Of EntidadDetalleProceso) = Envia(New Dictionary(Of String, String) From {{"ana.firma", "Firma#2027"}, {"beto.firma", "Firma#2028"}}, mensajes)
        Assert.Empty(mensajes)
        Assert.Equal("CBCO20261214.CAR", filas.Single().tArchivo)
        Dim nuevo As String = IO.Directory.GetFiles("/home/scip", "BCO-1-20261214-*.zip").Except(enviados).Single()
        Using zip As New ICSharpCode.SharpZipLib.Zip.ZipFile(nuevo)
            ' Entries are keyed by name, so the sent file and the hash list can be opened
            ' directly.
            Dim entradas = zip.Cast(Of ICSharpCode.SharpZipLib.Zip.ZipEntry)().ToDictionary(Function(z) z.Name)
            Dim nombres = entradas.Keys.ToList()
            Assert.Contains("CBCO20261214.CAR", nombres)
            Assert.Contains(nombres, Function(n) n.StartsWith("SeguridadQUAVIBEX-BCO-"))
            Assert.Contains(nombres, Function(n) n.StartsWith("FirmanteQUAVIBEX-"))
            ' The hash list gives the sent file's own SHA-1.
            Dim sha As String = String.Concat(Security.Cryptography.SHA1.Create().ComputeHash(zip.GetInputStream(entradas("CBCO20261214.CAR"))).Select(Function(b) b.ToString("x2")))
            Dim hashes As String = New IO.StreamReader(zip.GetInputStream(entradas(nombres.First(Function(n) n.StartsWith("SeguridadQUAVIBEX-BCO-"))))).ReadToEnd()
            ' The hash list is split on CRLF, and its line for the file must end with a pipe and
            ' the lowercase hex digest.
            Assert.EndsWith("|" & sha, hashes.Split({vbCrLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("CBCO20261214.CAR|")))
        End Using
        ' The service's highest process number for entity 1001, file 1 and the cut-off date must
        ' grow by exactly one.
        Assert.Equal(antes + 1, New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas").MaxProceso(1001, 1, #12/14/2026#))
    End Sub

    ''' <summary>
    ''' The regulator has opened again the channel of 11/12, whose portfolio it received as reception 1
    ''' (the stand-in's Datos.xml): the file is listed under "Solicitud de Reproceso" and sent again.
    ''' </summary>
    <Fact>
    Public Sub UnReprocesoSeEnviaConLaRecepcionAnterior()
        Dim mensajes As List(Of String) = Nothing
        ' Group "-1" selects the reprocess list for that date.
        Dim filas As List(Of EntidadDetalleProceso) = Envia(New Dictionary(Of String, String) From {{"ana.firma", "Firma#2027"}, {"beto.firma", "Firma#2028"}}, mensajes, #12/11/2026#, "-1")
        Assert.Empty(mensajes)
        Assert.Equal("CBCO20261211.CAR", filas.Single().tArchivo)
        Dim datos As New DataSet()
        ' ReadXml without a schema gives text columns, so numbers are compared as strings and the
        ' cut-off date is matched with LIKE on its prefix.
        datos.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "ServicioRecepcion", "bin", "Debug", "net48", "Datos.xml"))
        ' The new reception is the single one for entity 1001 on that cut-off whose cArchivo is
        ' not 1; it must carry reprocess 1 and previous reception 1.
        Dim nueva As DataRow = datos.Tables("Recepcion").Select("cEntidad = '1001' AND cArchivo <> '1' AND dFechaCorte LIKE '2026-12-11*'").Single()
        Assert.Equal("1", nueva("nReproceso"))
        Assert.Equal("1", nueva("cIdRecepcionAnterior"))
        Dim f As frmPrincipal = CapturaTests.Principal()
        ' After the resend, the same date and group no longer list the file.
        Assert.Empty(CapturaTests.EligeFechaYGrupo(f, #12/11/2026#, "-1"))
        Assert.DoesNotContain("C -> BCO", f.rtxtArchivos.Text)
    End Sub

    <Fact>
    Public Sub SinArchivosPorEnviarNoSeEnviaNada()
        ' Accion = 0 for file 1 leaves nothing to send: Envia returns an empty list rather than
        ' Nothing, no message appears and no file is added.
        Call New clsGlobal().AddDelUpdRegistro("UPDATE mctrArchivo SET Accion = 0 WHERE cArchivo = 1")
        Dim enviados As Integer = IO.Directory.GetFiles("/home/scip").Length
        Dim mensajes As List(Of String) = Nothing
        Assert.Empty(Envia(New Dictionary(Of String, String) From {{"ana.firma", "Firma#2027"}, {"beto.firma", "Firma#2028"}}, mensajes))
        Assert.Empty(mensajes)
        Assert.Equal(enviados, IO.Directory.GetFiles("/home/scip").Length)
    End Sub

    <Fact>
    Public Sub UnaFirmaCanceladaOUnFirmanteConLaClaveInicialNoEnvian()
        Dim servicio As New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
        Dim antes As Decimal = servicio.MaxProceso(1001, 1, #12/14/2026#)
        Dim enviados As Integer = IO.Directory.GetFiles("/home/scip").Length
        Dim mensajes As List(Of String) = Nothing
        ' A cancelled signature opens no detail window, so Envia returns Nothing, and no message
        ' is expected.
        Assert.Null(Envia(New Dictionary(Of String, String) From {{"ana.firma", Nothing}}, mensajes))
        Assert.Empty(mensajes)

        Dim u As New clsUsuario()
        Dim ds As DataSet = u.LeeDataSet()
        ' The second signer's password is reset and the user file is written back, so that account
        ' is on the initial key again.
        u.ReseteaContrasenia(ds, "beto.firma")
        u.ReescribeLeeDataSet(ds)
        ' The send now stops with one message naming that signer; neither a new zip nor a new
        ' process number appears.
        Assert.Null(Envia(New Dictionary(Of String, String) From {{"ana.firma", "Firma#2027"}}, mensajes))
        Assert.StartsWith("El usuario Firmante: 'beto.firma', debe cambiar su contraseña", mensajes.Single())
        Assert.Equal(enviados, IO.Directory.GetFiles("/home/scip").Length)
        Assert.Equal(antes, servicio.MaxProceso(1001, 1, #12/14/2026#))
    End Sub
End Class
