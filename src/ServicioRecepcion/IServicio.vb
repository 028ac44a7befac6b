Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace ServicioRecepcion
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the endpoint in configuration.
    ''' ServicioClient finds its endpoint through this name, so changing one without the other
    ''' breaks construction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServicioRecepcion.IServicio")>  _
    Public Interface IServicio
        
        ''' <summary>
        ''' The service dispatches on Action, so every Action and ReplyAction in this interface must
        ''' match its operation exactly, or the call returns an ActionNotSupported fault. Parameter
        ''' names become element names in the message, so renaming a parameter changes what the
        ''' service receives. Operation names must stay unique: an overloaded method without a
        ''' distinct Name makes channel creation throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Verificacanalhabilitado", ReplyAction:="http://tempuri.org/IServicio/VerificacanalhabilitadoResponse")>  _
        Function Verificacanalhabilitado(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As String
        
        ''' <summary>
        ''' ObtienePlazo takes the same three arguments as Verificacanalhabilitado, in the same
        ''' order. Wrapped parameters are written into the body in declared order under their own
        ''' names, so reordering them changes the message just as renaming would.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtienePlazo", ReplyAction:="http://tempuri.org/IServicio/ObtienePlazoResponse")>  _
        Function ObtienePlazo(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Date
        
        ''' <summary>
        ''' A Date is a value type in Visual Basic, so passing Nothing for FechaCorte sends the
        ''' minimum Date value rather than leaving the element out. The service receives a real,
        ''' very early date, not a missing one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtieneNumeroReproceso", ReplyAction:="http://tempuri.org/IServicio/ObtieneNumeroReprocesoResponse")>  _
        Function ObtieneNumeroReproceso(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Integer
        
        ''' <summary>
        ''' Group codes are strings here and in ListaArchivoPendienteReproceso, but
        ''' ListaPeriodicidadArchivoReproceso takes them as integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaGrupoEntidad", ReplyAction:="http://tempuri.org/IServicio/ListaGrupoEntidadResponse")>  _
        Function ListaGrupoEntidad(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOGrupoEntidad()
        
        ''' <summary>
        ''' When listaPeriodicidad is Nothing, the serializer sends a nil element; an empty array is
        ''' sent as an empty element. The service can therefore tell the two apart and may answer
        ''' them differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaArchivoPendienteEnvio", ReplyAction:="http://tempuri.org/IServicio/ListaArchivoPendienteEnvioResponse")>  _
        Function ListaArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteEnvio_Result()
        
        ''' <summary>
        ''' A nil reply deserializes to Nothing rather than to an empty array. A For Each over the
        ''' result therefore needs a Nothing check first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaArchivoPendienteReproceso", ReplyAction:="http://tempuri.org/IServicio/ListaArchivoPendienteReprocesoResponse")>  _
        Function ListaArchivoPendienteReproceso(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteReproceso_Result()
        
        ''' <summary>
        ''' The version comes first here, while the neighbouring operations put the entity first.
        ''' All three arguments are Integer, so a call written as (5, 12, 3) meaning entity 5
        ''' compiles and sends 5 as the version.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/VerificaVersionVigenteEntidadGrupo", ReplyAction:="http://tempuri.org/IServicio/VerificaVersionVigenteEntidadGrupoResponse")>  _
        Function VerificaVersionVigenteEntidadGrupo(ByVal cVersion As Integer, ByVal cEntidad As Integer, ByVal cGrupo As Integer) As Boolean
        
        ''' <summary>
        ''' The two arrays travel as separate elements, and nothing in the contract ties their
        ''' lengths together. A group code held as the string "07" must be converted to the integer
        ''' 7 to go here, so its leading zero is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaPeriodicidadArchivoReproceso", ReplyAction:="http://tempuri.org/IServicio/ListaPeriodicidadArchivoReprocesoResponse")>  _
        Function ListaPeriodicidadArchivoReproceso(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal listaGrupo() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOPeriodicidadArchivo()
        
        ''' <summary>
        ''' Unlike the other list operations, this one takes no entity. The reply is selected only
        ''' by FechaMaxVersion and cVersion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaArchivoEntidad", ReplyAction:="http://tempuri.org/IServicio/ListaArchivoEntidadResponse")>  _
        Function ListaArchivoEntidad(ByVal FechaMaxVersion As Date, ByVal cVersion As Integer) As pServicioArchivoEntidad_Result()
        
        ''' <summary>
        ''' The parameters match ListaArchivoPendienteEnvio, but the result type is the
        ''' DTOPeriodicidadArchivo array that ListaPeriodicidadArchivoReproceso returns, not an
        ''' mr_sp result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaPeriodicidadArchivoPendienteEnvio", ReplyAction:="http://tempuri.org/IServicio/ListaPeriodicidadArchivoPendienteEnvioResponse")>  _
        Function ListaPeriodicidadArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOPeriodicidadArchivo()
        
        ''' <summary>
        ''' A single Char, so a caller holding a String must reduce it to one character first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtieneTipoCambioDolar", ReplyAction:="http://tempuri.org/IServicio/ObtieneTipoCambioDolarResponse")>  _
        Function ObtieneTipoCambioDolar(ByVal Fecha As Date, ByVal TipoMoneda As Integer, ByVal TipoCambio As Char) As Double
        
        ''' <summary>
        ''' The Kind of fecha decides how it is written: Utc gets a Z suffix, Local gets the machine
        ''' offset, and Unspecified gets no offset. With Local at UTC-5, local midnight is written
        ''' with a -05:00 offset, which is 05:00 in UTC, and a service that converts it can land on
        ''' a different calendar day.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaEncajeLegal", ReplyAction:="http://tempuri.org/IServicio/ListaEncajeLegalResponse")>  _
        Function ListaEncajeLegal(ByVal codigoEnvio As String, ByVal fecha As Date) As SCIP.ServicioRecepcion.DTOEncajeLegal()
        
        ''' <summary>
        ''' The reply is a String, not a Date, so deserialization does no date checking. Turning it
        ''' into a Date is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/FechaOSEABase", ReplyAction:="http://tempuri.org/IServicio/FechaOSEABaseResponse")>  _
        Function FechaOSEABase(ByVal codigoEnvio As String) As String
        
        ''' <summary>
        ''' This operation returns a single DTOTasasEncaje rather than an array. A nil reply arrives
        ''' as Nothing, so members must not be read without a check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtieneTasasEncaje", ReplyAction:="http://tempuri.org/IServicio/ObtieneTasasEncajeResponse")>  _
        Function ObtieneTasasEncaje(ByVal codigoEnvio As String, ByVal fecha As Date) As SCIP.ServicioRecepcion.DTOTasasEncaje
        
        ''' <summary>
        ''' The date parameter is named fechaBase, not fecha as in the other codigoEnvio operations,
        ''' and that name is the element the service reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtieneSaldosOSEBASE", ReplyAction:="http://tempuri.org/IServicio/ObtieneSaldosOSEBASEResponse")>  _
        Function ObtieneSaldosOSEBASE(ByVal codigoEnvio As String, ByVal fechaBase As Date) As SCIP.ServicioRecepcion.DTOOSEABASE()
        
        ''' <summary>
        ''' Decimal travels as xs:decimal, so a value such as 0.15 arrives exactly.
        ''' ObtieneTipoCambioDolar, in contrast, returns a binary Double, which can carry rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtienePorcentajeOSEABAE", ReplyAction:="http://tempuri.org/IServicio/ObtienePorcentajeOSEABAEResponse")>  _
        Function ObtienePorcentajeOSEABAE(ByVal fechaBase As Date) As Decimal
        
        ''' <summary>
        ''' This operation uses the same codigoEnvio and fecha pair as ListaEncajeLegal and
        ''' ObtieneTasasEncaje. Only the integer tipoPorcentaje is added to pick which percentage
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ObtienePorcentajesEncaje", ReplyAction:="http://tempuri.org/IServicio/ObtienePorcentajesEncajeResponse")>  _
        Function ObtienePorcentajesEncaje(ByVal codigoEnvio As String, ByVal fecha As Date, ByVal tipoPorcentaje As Integer) As Decimal
        
        ''' <summary>
        ''' No filter: the reply carries every record and is bounded by the binding's message size
        ''' limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListArchivo", ReplyAction:="http://tempuri.org/IServicio/ListArchivoResponse")>  _
        Function ListArchivo() As mrtRecepcion()
        
        ''' <summary>
        ''' ListArchivoX takes the same Decimal id as GetArchivo but answers with an array of
        ''' mrtRecepcion. A nil or empty array has to be handled as well as a populated one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListArchivoX", ReplyAction:="http://tempuri.org/IServicio/ListArchivoXResponse")>  _
        Function ListArchivoX(ByVal id As Decimal) As mrtRecepcion()
        
        ''' <summary>
        ''' The reply is one mrtRecepcion. It deserializes to Nothing when the service sends a nil
        ''' body element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetArchivo", ReplyAction:="http://tempuri.org/IServicio/GetArchivoResponse")>  _
        Function GetArchivo(ByVal id As Decimal) As mrtRecepcion
        
        ''' <summary>
        ''' The entity is identified by the string tSiglaEntidad here, not by the integer cEntidad
        ''' that the other entity operations use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetCorreo", ReplyAction:="http://tempuri.org/IServicio/GetCorreoResponse")>  _
        Function GetCorreo(ByVal tSiglaEntidad As String) As String
        
        ''' <summary>
        ''' No input, so each call is a separate request to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Incrementa", ReplyAction:="http://tempuri.org/IServicio/IncrementaResponse")>  _
        Function Incrementa() As Decimal
        
        ''' <summary>
        ''' The whole mrtRecepcion is serialized under the element name dRecepcion, according to
        ''' that type's data contract. Members that are not part of the contract never reach the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Add", ReplyAction:="http://tempuri.org/IServicio/AddResponse")>  _
        Function Add(ByVal dRecepcion As mrtRecepcion) As String
        
        ''' <summary>
        ''' False and a fault are distinct outcomes. A service exception surfaces as a
        ''' FaultException on the client, not as a False result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/InsertarHistorial", ReplyAction:="http://tempuri.org/IServicio/InsertarHistorialResponse")>  _
        Function InsertarHistorial(ByVal dhistorial As mrtHistorial) As Boolean
        
        ''' <summary>
        ''' The id is a Decimal, the same type that GetArchivo, ListArchivoX, Update and
        ''' IdRecepcionAnterior use for records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Delete", ReplyAction:="http://tempuri.org/IServicio/DeleteResponse")>  _
        Function Delete(ByVal id As Decimal) As Boolean
        
        ''' <summary>
        ''' Only the id is sent. No record fields travel with this call, so whatever the update
        ''' changes is decided by the service alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Update", ReplyAction:="http://tempuri.org/IServicio/UpdateResponse")>  _
        Function Update(ByVal id As Decimal) As Boolean
        
        ''' <summary>
        ''' Without IsOneWay this Sub is still request-reply. The caller blocks until the service
        ''' answers or faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Save", ReplyAction:="http://tempuri.org/IServicio/SaveResponse")>  _
        Sub Save()
        
        ''' <summary>
        ''' UserName and Password travel in the message body on every call that takes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetCorreoUsuario", ReplyAction:="http://tempuri.org/IServicio/GetCorreoUsuarioResponse")>  _
        Function GetCorreoUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String
        
        ''' <summary>
        ''' GetRolUsuario takes the same three arguments as GetCorreoUsuario. Each is its own
        ''' request, so the user is checked again on every call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetRolUsuario", ReplyAction:="http://tempuri.org/IServicio/GetRolUsuarioResponse")>  _
        Function GetRolUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String
        
        ''' <summary>
        ''' Takes a Short, while VerificaVersionVigenteEntidadGrupo takes an Integer version.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/VerificaVersionVigente", ReplyAction:="http://tempuri.org/IServicio/VerificaVersionVigenteResponse")>  _
        Function VerificaVersionVigente(ByVal cVersion As Short) As Boolean
        
        ''' <summary>
        ''' The version comes back as a String, but VerificaVersionVigente needs a Short. Converting
        ''' "40000" overflows the Short range of -32768 to 32767 and throws on the client before any
        ''' call is made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetVersionVigente", ReplyAction:="http://tempuri.org/IServicio/GetVersionVigenteResponse")>  _
        Function GetVersionVigente() As String
        
        ''' <summary>
        ''' A group code goes in and an Integer directory code comes out. The mapping itself lives
        ''' entirely on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetCodigoDirectorio", ReplyAction:="http://tempuri.org/IServicio/GetCodigoDirectorioResponse")>  _
        Function GetCodigoDirectorio(ByVal cGrupo As Integer) As Integer
        
        ''' <summary>
        ''' The value comes from the service, so it follows the service's clock and not the
        ''' client's. Its Kind after deserialization depends on how the service wrote it: a Z suffix
        ''' gives Utc, an offset gives Local, and no offset gives Unspecified.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/GetFechaActual", ReplyAction:="http://tempuri.org/IServicio/GetFechaActualResponse")>  _
        Function GetFechaActual() As Date
        
        ''' <summary>
        ''' VerificaCanal, UpdateCanal and RehabilitaCanal take the same three arguments. Each is a
        ''' separate request, so a check followed by an update is two round trips with no lock held
        ''' between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/VerificaCanal", ReplyAction:="http://tempuri.org/IServicio/VerificaCanalResponse")>  _
        Function VerificaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean
        
        ''' <summary>
        ''' The Boolean carries the service's answer. A failure on the service side arrives as a
        ''' fault rather than as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/UpdateCanal", ReplyAction:="http://tempuri.org/IServicio/UpdateCanalResponse")>  _
        Function UpdateCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean
        
        ''' <summary>
        ''' The arguments match UpdateCanal exactly. Swapping cEntidad and cGrupo still compiles,
        ''' because both are Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/RehabilitaCanal", ReplyAction:="http://tempuri.org/IServicio/RehabilitaCanalResponse")>  _
        Function RehabilitaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean
        
        ''' <summary>
        ''' The result is a Decimal, like the record ids, so it can be compared with them without
        ''' conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/MaxProceso", ReplyAction:="http://tempuri.org/IServicio/MaxProcesoResponse")>  _
        Function MaxProceso(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal
        
        ''' <summary>
        ''' The Decimal returned here has the same type as the id that GetArchivo, Delete and Update
        ''' take, so it can be passed straight to them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/IdRecepcionAnterior", ReplyAction:="http://tempuri.org/IServicio/IdRecepcionAnteriorResponse")>  _
        Function IdRecepcionAnterior(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal
        
        ''' <summary>
        ''' The only filter is dFecha. The reply is an array that can come back as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaEntidad", ReplyAction:="http://tempuri.org/IServicio/ListaEntidadResponse")>  _
        Function ListaEntidad(ByVal dFecha As Date) As SCIP.ServicioRecepcion.DTOEntidad()
        
        ''' <summary>
        ''' ListaFechaHabil is filtered by dFecha, while ListaFechaHabilTodo below takes no argument
        ''' at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaFechaHabil", ReplyAction:="http://tempuri.org/IServicio/ListaFechaHabilResponse")>  _
        Function ListaFechaHabil(ByVal dFecha As Date) As SCIP.ServicioRecepcion.DTOFHabil()
        
        ''' <summary>
        ''' With no argument, every DTOFHabil comes back in one reply. That reply is bounded by the
        ''' binding's message size limit, just as ListArchivo is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/ListaFechaHabilTodo", ReplyAction:="http://tempuri.org/IServicio/ListaFechaHabilTodoResponse")>  _
        Function ListaFechaHabilTodo() As SCIP.ServicioRecepcion.DTOFHabil()
        
        ''' <summary>
        ''' The old and the new password are separate elements named oldPassword and newPassword.
        ''' Their names and order fix what the service reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/CambioDeContrasenia", ReplyAction:="http://tempuri.org/IServicio/CambioDeContraseniaResponse")>  _
        Function CambioDeContrasenia(ByVal UserName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean
        
        ''' <summary>
        ''' The second element on the wire is named oldPassword. Renaming the parameter would change
        ''' the element the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/Autenticacion", ReplyAction:="http://tempuri.org/IServicio/AutenticacionResponse")>  _
        Function Autenticacion(ByVal UserName As String, ByVal oldPassword As String, ByVal codSistema As Integer) As String
        
        ''' <summary>
        ''' Returns an Integer, unlike VerificaAutorizacionSistema, which returns a Boolean for the
        ''' same four arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/VerificaAutenticacionQUAVIBEX", ReplyAction:="http://tempuri.org/IServicio/VerificaAutenticacionQUAVIBEXResponse")>  _
        Function VerificaAutenticacionQUAVIBEX(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Integer
        
        ''' <summary>
        ''' The four arguments are the same as for VerificaAutenticacionQUAVIBEX, including the
        ''' RolSistema string. Passing Nothing for that string sends a nil element, not an empty
        ''' one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServicio/VerificaAutorizacionSistema", ReplyAction:="http://tempuri.org/IServicio/VerificaAutorizacionSistemaResponse")>  _
        Function VerificaAutorizacionSistema(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Boolean
    End Interface
    
End Namespace
