' Stand-in for the regulator's reception service (contract IServicio, which the program's own
' src/ServicioRecepcion files define): a console program that hosts the contract on 127.0.0.1 with
' basicHttpBinding and answers from its data file Datos.xml (users, entities, business days,
' exchange rates, the files each kind of entity sends, reserve data, and the receptions it is
' sent, which it writes back). Operations that the program never calls throw NotSupportedException.
Imports System.Globalization
Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports SCIP.ServicioRecepcion

Namespace ServicioRecepcion

    ''' <summary>
    ''' Loads the whole data set from the XML file once, when the single hosted instance is built,
    ''' and answers the supported operations from that in-memory copy; single instance with single
    ''' concurrency makes calls run one at a time on it. The operations that change data (password
    ''' change, closing a channel, adding a reception) write the entire data set back to the same
    ''' file at once. Receptions and channels are matched by entity, group and the date part of the
    ''' cut-off date, and a group with no channel row counts as open. So the pending-send list keeps
    ''' files with no reception, and the reprocess list keeps received files whose channel is open.
    ''' Main takes the URL and data file from its arguments or from defaults, raises the message and
    ''' reader quotas to Integer.MaxValue, exposes metadata over HTTP GET and then blocks its thread
    ''' forever.
    ''' </summary>
    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single)>
    Public Class Servicio
        Implements IServicio

        Private ReadOnly archivo As String
        Private ReadOnly d As DataSet

        Public Sub New(ByVal archivoDatos As String)
            archivo = archivoDatos
            d = Datos.Esquema()
            d.ReadXml(archivo, XmlReadMode.IgnoreSchema)
        End Sub

        Private Sub Guarda()
            d.WriteXml(archivo)
        End Sub

        Public Shared Sub Main(ByVal args As String())
            Dim url As String = If(args.Length > 0, args(0), "http://127.0.0.1:8731/ServicioRecepcion/")
            Dim datos As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos.xml"))
            Dim host As New ServiceHost(New Servicio(datos), New Uri(url))
            Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}
            binding.ReaderQuotas.MaxArrayLength = Integer.MaxValue
            binding.ReaderQuotas.MaxStringContentLength = Integer.MaxValue
            host.AddServiceEndpoint(GetType(IServicio), binding, "")
            Dim metadatos As New ServiceMetadataBehavior() With {.HttpGetEnabled = True}
            host.Description.Behaviors.Add(metadatos)
            host.Open()
            Console.WriteLine("ServicioRecepcion escuchando en " & url)
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Sub

        Private Function Usuario(ByVal nombre As String, ByVal clave As String) As DataRow
            Return d.Tables("Usuario").AsEnumerable().FirstOrDefault(Function(u) String.Equals(u("UserName"), nombre, StringComparison.OrdinalIgnoreCase) AndAlso u("Password") = clave)
        End Function

        Private Function Entidad(ByVal cEntidad As Integer) As DataRow
            Return d.Tables("Entidad").AsEnumerable().FirstOrDefault(Function(e) e("cEntidad") = cEntidad)
        End Function

        Private Function Recepciones(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal fecha As Date) As IEnumerable(Of DataRow)
            Return d.Tables("Recepcion").AsEnumerable().Where(Function(r) r("cEntidad") = cEntidad AndAlso r("cGrupo") = cGrupo AndAlso CDate(r("dFechaCorte")).Date = fecha.Date)
        End Function

        Private Function Canal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal fecha As Date) As DataRow
            Return d.Tables("Canal").AsEnumerable().FirstOrDefault(Function(c) c("cEntidad") = cEntidad AndAlso c("cGrupo") = cGrupo AndAlso CDate(c("dFechaCorte")).Date = fecha.Date)
        End Function

        Public Function Autenticacion(ByVal UserName As String, ByVal oldPassword As String, ByVal codSistema As Integer) As String Implements IServicio.Autenticacion
            Dim u As DataRow = Usuario(UserName, oldPassword)
            If u Is Nothing OrElse u("CodSistema") <> codSistema Then Return String.Empty
            Return Entidad(u("cEntidad"))("tSiglaEntidad")
        End Function

        Public Function GetCorreoUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String Implements IServicio.GetCorreoUsuario
            Dim u As DataRow = Usuario(UserName, Password)
            Return If(u Is Nothing, String.Empty, u("Correo").ToString())
        End Function

        Public Function VerificaAutenticacionQUAVIBEX(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Integer Implements IServicio.VerificaAutenticacionQUAVIBEX
            Dim u As DataRow = Usuario(UserName, Password)
            If u Is Nothing OrElse u("CodSistema") <> CodSistema OrElse u("Rol") <> RolSistema Then Return 0
            Return u("cEntidad")
        End Function

        Public Function CambioDeContrasenia(ByVal UserName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean Implements IServicio.CambioDeContrasenia
            Dim u As DataRow = Usuario(UserName, oldPassword)
            If u Is Nothing OrElse String.IsNullOrEmpty(newPassword) Then Return False
            u("Password") = newPassword
            Guarda()
            Return True
        End Function

        Public Function GetCorreo(ByVal tSiglaEntidad As String) As String Implements IServicio.GetCorreo
            Dim e As DataRow = d.Tables("Entidad").AsEnumerable().FirstOrDefault(Function(x) String.Equals(x("tSiglaEntidad"), tSiglaEntidad, StringComparison.OrdinalIgnoreCase))
            Return If(e Is Nothing, String.Empty, e("Correo").ToString())
        End Function

        Public Function ListaEntidad(ByVal dFecha As Date) As DTOEntidad() Implements IServicio.ListaEntidad
            Return (From e In d.Tables("Entidad").AsEnumerable() Where CDate(e("dFechaCreacion")) > dFecha
                    Select New DTOEntidad With {.cEntidad = e("cEntidad"), .cCodigoEntidad = e("cCodigoEntidad"), .tSiglaEntidad = e("tSiglaEntidad"),
                        .CodigoEnvio = e("CodigoEnvio"), .tDetalleEntidad = e("tDetalleEntidad"), .cTipoEntidad = e("cTipoEntidad"), .cTipoPersona = e("cTipoPersona"),
                        .bEsEmisor = e("bEsEmisor"), .bEsAuditor = e("bEsAuditor"), .bFondoInversionAbierto = e("bFondoInversionAbierto"), .cSAFI = e("cSAFI"),
                        .tSAFI = e("tSAFI").ToString(), .bEntidadSeleccionada = 0, .dFechaCreacion = e("dFechaCreacion")}).ToArray()
        End Function

        Public Function ListaFechaHabil(ByVal dFecha As Date) As DTOFHabil() Implements IServicio.ListaFechaHabil
            Return ListaFechaHabilTodo().Where(Function(f) f.fhabil > dFecha).ToArray()
        End Function

        Public Function ListaFechaHabilTodo() As DTOFHabil() Implements IServicio.ListaFechaHabilTodo
            Return (From f In d.Tables("FechaHabil").AsEnumerable() Order By CDate(f("fhabil")) Select New DTOFHabil With {.fhabil = CDate(f("fhabil")).Date}).ToArray()
        End Function

        Public Function ObtieneTipoCambioDolar(ByVal Fecha As Date, ByVal TipoMoneda As Integer, ByVal TipoCambio As Char) As Double Implements IServicio.ObtieneTipoCambioDolar
            Dim tasas = (From t In d.Tables("TipoCambio").AsEnumerable() Where t("Moneda") = TipoMoneda AndAlso t("Tipo") = TipoCambio.ToString() Order By CDate(t("Fecha")) Descending).ToList()
            If tasas.Count = 0 Then Throw New FaultException("No existe tipo de cambio para la moneda " & TipoMoneda & ".")
            Return (If(tasas.FirstOrDefault(Function(t) CDate(t("Fecha")) <= Fecha), tasas.Last()))("Monto")
        End Function

        ' The files an entity's kind sends, with the entity's own fields, for the groups asked for.
        Private Iterator Function Archivos(ByVal cEntidad As Integer, ByVal cVersion As Integer, ByVal incluye As Func(Of DataRow, Boolean)) As IEnumerable(Of mr_spArchivoPendienteEnvio_Result)
            Dim e As DataRow = Entidad(cEntidad)
            If e Is Nothing Then Return
            For Each a As DataRow In d.Tables("Archivo").Rows
                If a("cVersion") <> cVersion OrElse a("cTipoEntidad") <> e("cTipoEntidad") OrElse Not incluye(a) Then Continue For
                Yield New mr_spArchivoPendienteEnvio_Result With {.cVersion = a("cVersion"), .cArchivo = a("cArchivo"), .cGrupo = a("cGrupo"), .cPeriodicidad = a("cPeriodicidad"),
                    .tGrupoNombre = a("tGrupoNombre"), .tPeriodicidad = a("tPeriodicidad"), .tArchivo = a("tArchivo"), .tTablaDeDatos = a("tTablaDeDatos"),
                    .tArchivoIdentificador = a("tArchivoIdentificador"), .tArchivoIdentificadorParaEnvio = a("tArchivoIdentificadorParaEnvio"),
                    .tSeparadorDeCampos = a("tSeparadorDeCampos"), .cTipoArchivo = a("cTipoArchivo"), .cEntidad = cEntidad, .cCodigoEntidad = e("cCodigoEntidad"),
                    .tSiglaEntidad = e("tSiglaEntidad"), .cTipoEntidad = e("cTipoEntidad"), .CodigoEnvio = e("CodigoEnvio"), .tDetalleEntidad = e("tDetalleEntidad")}
            Next
        End Function

        ' Files of the asked periodicities whose group has not been received for the cut-off date.
        Public Function ListaArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteEnvio_Result() Implements IServicio.ListaArchivoPendienteEnvio
            Return Archivos(cEntidad, cVersion, Function(a) listaPeriodicidad.Contains(CInt(a("cPeriodicidad"))) AndAlso Not Recepciones(cEntidad, a("cGrupo"), dFechaCorte).Any()).ToArray()
        End Function

        ' Files of the asked groups already received for the date whose channel was opened again.
        Public Function ListaArchivoPendienteReproceso(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteReproceso_Result() Implements IServicio.ListaArchivoPendienteReproceso
            Dim grupos As List(Of String) = listaGrupo.Select(Function(g) g.Trim()).ToList()
            Return (From a In Archivos(cEntidad, cVersion, Function(x) grupos.Contains(x("cGrupo").ToString()) AndAlso Recepciones(cEntidad, x("cGrupo"), dFechaCorte).Any() AndAlso VerificaCanal(cEntidad, x("cGrupo"), dFechaCorte))
                    Select New mr_spArchivoPendienteReproceso_Result With {.cVersion = a.cVersion, .cArchivo = a.cArchivo, .cGrupo = a.cGrupo, .cPeriodicidad = a.cPeriodicidad,
                        .tGrupoNombre = a.tGrupoNombre, .tPeriodicidad = a.tPeriodicidad, .tArchivo = a.tArchivo, .tTablaDeDatos = a.tTablaDeDatos,
                        .tArchivoIdentificador = a.tArchivoIdentificador, .tArchivoIdentificadorParaEnvio = a.tArchivoIdentificadorParaEnvio, .tSeparadorDeCampos = a.tSeparadorDeCampos,
                        .cTipoArchivo = a.cTipoArchivo, .cEntidad = a.cEntidad, .cCodigoEntidad = a.cCodigoEntidad, .tSiglaEntidad = a.tSiglaEntidad,
                        .cTipoEntidad = a.cTipoEntidad, .CodigoEnvio = a.CodigoEnvio, .tDetalleEntidad = a.tDetalleEntidad}).ToArray()
        End Function

        ' A group's channel is open for a date until a send closes it; the regulator may open it again.
        Public Function VerificaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements IServicio.VerificaCanal
            Dim c As DataRow = Canal(cEntidad, cGrupo, dFechaCorte)
            Return c Is Nothing OrElse CBool(c("bAbierto"))
        End Function

        Public Function Verificacanalhabilitado(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As String Implements IServicio.Verificacanalhabilitado
            If VerificaCanal(cEntidad, grupo, FechaCorte) Then Return "El canal de envío está habilitado."
            Return "El canal de envío del grupo " & grupo & " para la fecha " & FechaCorte.ToString("dd/MM/yyyy") & " está cerrado: la información ya fue recibida."
        End Function

        Public Function UpdateCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements IServicio.UpdateCanal
            Dim c As DataRow = Canal(cEntidad, cGrupo, dFechaCorte)
            If c Is Nothing Then c = d.Tables("Canal").Rows.Add(cEntidad, cGrupo, dFechaCorte.Date, False)
            c("bAbierto") = False
            Guarda()
            Return True
        End Function

        ' The deadline: the end of the group's number of business days after the cut-off date.
        Public Function ObtienePlazo(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Date Implements IServicio.ObtienePlazo
            Dim g As DataRow = d.Tables("Grupo").Rows.Find(grupo)
            Dim dias As Integer = If(g Is Nothing, 1, CInt(g("nDiasPlazo")))
            Dim habiles = ListaFechaHabil(FechaCorte.Date).Select(Function(f) f.fhabil).ToList()
            Return If(habiles.Count >= dias, habiles(dias - 1), FechaCorte.Date.AddDays(dias)).AddDays(1).AddSeconds(-1)
        End Function

        Public Function GetCodigoDirectorio(ByVal cGrupo As Integer) As Integer Implements IServicio.GetCodigoDirectorio
            Dim g As DataRow = d.Tables("Grupo").Rows.Find(cGrupo)
            Return If(g Is Nothing, 0, CInt(g("cDirectorio")))
        End Function

        Public Function MaxProceso(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal Implements IServicio.MaxProceso
            Return Recepciones(cEntidad, cGrupo, dFechaCorte).Select(Function(r) CDec(r("nProceso"))).DefaultIfEmpty(0).Max()
        End Function

        Public Function ObtieneNumeroReproceso(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Integer Implements IServicio.ObtieneNumeroReproceso
            Return Recepciones(cEntidad, grupo, FechaCorte).Count()
        End Function

        Public Function IdRecepcionAnterior(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal Implements IServicio.IdRecepcionAnterior
            Return Recepciones(cEntidad, cGrupo, dFechaCorte).Select(Function(r) CDec(r("cArchivo"))).DefaultIfEmpty(0).Max()
        End Function

        Public Function Incrementa() As Decimal Implements IServicio.Incrementa
            Return d.Tables("Recepcion").AsEnumerable().Select(Function(r) CDec(r("cArchivo"))).DefaultIfEmpty(0).Max() + 1
        End Function

        Public Function Add(ByVal dRecepcion As mrtRecepcion) As String Implements IServicio.Add
            If d.Tables("Recepcion").Rows.Find(dRecepcion.cArchivo) IsNot Nothing Then Return "La recepción " & dRecepcion.cArchivo & " ya existe."
            If Entidad(dRecepcion.cEntidad) Is Nothing Then Return "La entidad " & dRecepcion.cEntidad & " no existe."
            d.Tables("Recepcion").Rows.Add(dRecepcion.cArchivo, dRecepcion.cEntidad, dRecepcion.CodigoEnvio, dRecepcion.cGrupo, dRecepcion.dFechaCorte, dRecepcion.nProceso,
                If(dRecepcion.nReproceso, 0), If(dRecepcion.cIdRecepcionAnterior, 0), dRecepcion.cDirectorio, dRecepcion.tArchivoNombre, dRecepcion.tEmail, Now, dRecepcion.UsuarioEstado)
            Guarda()
            Return String.Empty
        End Function

        ' Reserve (encaje) data of an entity, from the two-week period before the date on: the client
        ' reads the day eight days back and keeps the days of the period it asks for.
        Public Function ListaEncajeLegal(ByVal codigoEnvio As String, ByVal fecha As Date) As DTOEncajeLegal() Implements IServicio.ListaEncajeLegal
            Dim lista As New List(Of DTOEncajeLegal)
            For Each r As DataRow In d.Tables("EncajeLegal").Rows
                If r("CodigoEnvio") <> codigoEnvio OrElse CDate(r("Fecha")).Date < fecha.Date.AddDays(-14) Then Continue For
                Dim e As New DTOEncajeLegal()
                For Each c As DataColumn In d.Tables("EncajeLegal").Columns
                    Dim p = GetType(DTOEncajeLegal).GetProperty(c.ColumnName)
                    If p IsNot Nothing AndAlso Not IsDBNull(r(c)) Then p.SetValue(e, Convert.ChangeType(r(c), p.PropertyType, CultureInfo.InvariantCulture))
                Next
                lista.Add(e)
            Next
            Return lista.ToArray()
        End Function

        Public Function FechaOSEABase(ByVal codigoEnvio As String) As String Implements IServicio.FechaOSEABase
            Dim f = d.Tables("OSEABase").AsEnumerable().Where(Function(r) r("CodigoEnvio") = codigoEnvio).Select(Function(r) CDate(r("FechaBase"))).DefaultIfEmpty(Date.MinValue).Max()
            Return If(f = Date.MinValue, String.Empty, f.ToString("yyyyMMdd"))
        End Function

        Public Function ObtieneSaldosOSEBASE(ByVal codigoEnvio As String, ByVal fechaBase As Date) As DTOOSEABASE() Implements IServicio.ObtieneSaldosOSEBASE
            Return (From r In d.Tables("OSEABase").AsEnumerable() Where r("CodigoEnvio") = codigoEnvio AndAlso CDate(r("FechaBase")).Date = fechaBase.Date
                    Select New DTOOSEABASE With {.Moneda = r("Moneda"), .Saldo = r("Saldo")}).ToArray()
        End Function

        Public Function ObtienePorcentajeOSEABAE(ByVal fechaBase As Date) As Decimal Implements IServicio.ObtienePorcentajeOSEABAE
            Return d.Tables("PorcentajeOSEABAE").AsEnumerable().Where(Function(r) CDate(r("FechaBase")).Date <= fechaBase.Date).OrderByDescending(Function(r) CDate(r("FechaBase"))).Select(Function(r) CDec(r("Porcentaje"))).FirstOrDefault()
        End Function

        Public Function ObtieneTasasEncaje(ByVal codigoEnvio As String, ByVal fecha As Date) As DTOTasasEncaje Implements IServicio.ObtieneTasasEncaje
            Dim t As DataRow = d.Tables("TasasEncaje").AsEnumerable().Where(Function(r) r("CodigoEnvio") = codigoEnvio AndAlso CDate(r("Fecha")).Date <= fecha.Date).OrderByDescending(Function(r) CDate(r("Fecha"))).FirstOrDefault()
            Return If(t Is Nothing, New DTOTasasEncaje(), New DTOTasasEncaje With {.Factor = t("Factor"), .Porcentaje = t("Porcentaje")})
        End Function

        Public Function ObtienePorcentajesEncaje(ByVal codigoEnvio As String, ByVal fecha As Date, ByVal tipoPorcentaje As Integer) As Decimal Implements IServicio.ObtienePorcentajesEncaje
            Return d.Tables("PorcentajeEncaje").AsEnumerable().Where(Function(r) r("CodigoEnvio") = codigoEnvio AndAlso r("Tipo") = tipoPorcentaje AndAlso CDate(r("Fecha")).Date <= fecha.Date).OrderByDescending(Function(r) CDate(r("Fecha"))).Select(Function(r) CDec(r("Porcentaje"))).FirstOrDefault()
        End Function

        Public Function ListaGrupoEntidad(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As DTOGrupoEntidad() Implements IServicio.ListaGrupoEntidad
            Throw New NotSupportedException()
        End Function
        Public Function VerificaVersionVigenteEntidadGrupo(ByVal cVersion As Integer, ByVal cEntidad As Integer, ByVal cGrupo As Integer) As Boolean Implements IServicio.VerificaVersionVigenteEntidadGrupo
            Throw New NotSupportedException()
        End Function
        Public Function ListaPeriodicidadArchivoReproceso(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal listaGrupo() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As DTOPeriodicidadArchivo() Implements IServicio.ListaPeriodicidadArchivoReproceso
            Throw New NotSupportedException()
        End Function
        Public Function ListaArchivoEntidad(ByVal FechaMaxVersion As Date, ByVal cVersion As Integer) As pServicioArchivoEntidad_Result() Implements IServicio.ListaArchivoEntidad
            Throw New NotSupportedException()
        End Function
        Public Function ListaPeriodicidadArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As DTOPeriodicidadArchivo() Implements IServicio.ListaPeriodicidadArchivoPendienteEnvio
            Throw New NotSupportedException()
        End Function
        Public Function ListArchivo() As mrtRecepcion() Implements IServicio.ListArchivo
            Throw New NotSupportedException()
        End Function
        Public Function ListArchivoX(ByVal id As Decimal) As mrtRecepcion() Implements IServicio.ListArchivoX
            Throw New NotSupportedException()
        End Function
        Public Function GetArchivo(ByVal id As Decimal) As mrtRecepcion Implements IServicio.GetArchivo
            Throw New NotSupportedException()
        End Function
        Public Function InsertarHistorial(ByVal dhistorial As mrtHistorial) As Boolean Implements IServicio.InsertarHistorial
            Throw New NotSupportedException()
        End Function
        Public Function Delete(ByVal id As Decimal) As Boolean Implements IServicio.Delete
            Throw New NotSupportedException()
        End Function
        Public Function Update(ByVal id As Decimal) As Boolean Implements IServicio.Update
            Throw New NotSupportedException()
        End Function
        Public Sub Save() Implements IServicio.Save
            Throw New NotSupportedException()
        End Sub
        Public Function GetRolUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String Implements IServicio.GetRolUsuario
            Throw New NotSupportedException()
        End Function
        Public Function VerificaVersionVigente(ByVal cVersion As Short) As Boolean Implements IServicio.VerificaVersionVigente
            Throw New NotSupportedException()
        End Function
        Public Function GetVersionVigente() As String Implements IServicio.GetVersionVigente
            Throw New NotSupportedException()
        End Function
        Public Function GetFechaActual() As Date Implements IServicio.GetFechaActual
            Throw New NotSupportedException()
        End Function
        Public Function RehabilitaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements IServicio.RehabilitaCanal
            Throw New NotSupportedException()
        End Function
        Public Function VerificaAutorizacionSistema(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Boolean Implements IServicio.VerificaAutorizacionSistema
            Throw New NotSupportedException()
        End Function
    End Class
End Namespace
