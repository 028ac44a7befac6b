' Provides a client for a remote receiving service and one data object, DTOFHabil, that the
' service returns. DTOFHabil travels as a data contract. It keeps any incoming members it does not
' declare in ExtensionData so they survive a round trip, and it raises PropertyChanged only when
' its date really changes. ServicioClient inherits channel handling from ClientBase. Each of its
' operations hands its arguments unchanged to the IServicio channel and returns the reply, with no
' validation, caching or retry of its own. The two types meet in ListaFechaHabil and
' ListaFechaHabilTodo, which return DTOFHabil arrays.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace ServicioRecepcion

    ''' <summary>
    ''' The serializer matches the service's messages against the contract name and namespace in the
    ''' DataContract attribute, not the class name, so the class can be renamed but those two
    ''' strings must stay as they are.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOFHabil", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOFHabil
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of runtime serialization driven by the Serializable attribute; the data
        ''' contract serializer fills and reads it through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Marked optional so that serialized data lacking this field still loads; the field is
        ''' then left at the default Date value, Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private fhabilField As Date
        
        ''' <summary>
        ''' Hidden from designers and property grids. It holds whatever the service sends that this
        ''' class does not declare, so re-sending the same object passes those members back instead
        ''' of dropping them.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wire name comes from the property name, so renaming fhabil breaks matching with the
        ''' service. Since the member is not required, a message without it leaves the date at its
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property fhabil() As Date
            Get
                Return Me.fhabilField
            End Get
            Set
                ' Date equality compares ticks only. Assigning the same instant again, even with a
                ' different Kind, stores nothing and raises no event, so the old Kind stays; a
                ' different instant is stored and notified once.
                If (Me.fhabilField.Equals(value) <> true) Then
                    Me.fhabilField = value
                    Me.RaisePropertyChanged("fhabil")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed between the check
            ' and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates and opens the channel on the first call and shares it across all calls on
    ''' this instance. Once a call faults that channel, later calls fail too, so a faulted client
    ''' must be aborted and replaced, and a healthy one closed when done.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServicioClient
        Inherits System.ServiceModel.ClientBase(Of SCIP.ServicioRecepcion.IServicio)
        Implements SCIP.ServicioRecepcion.IServicio
        
        ''' <summary>
        ''' Uses the configuration's endpoint for this contract; with no such endpoint, or more than
        ''' one, construction throws InvalidOperationException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint by its name; the address and binding come from that
        ''' entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings from the named configuration entry but sends to the given
        ''' address instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all; the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each operation below reads MyBase.Channel and makes one remote call with the arguments
        ''' as given. Replies, including Nothing or empty arrays, come back exactly as the service
        ''' sends them, and network or service faults surface as exceptions from the call.
        ''' </summary>
        Public Function Verificacanalhabilitado(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As String Implements SCIP.ServicioRecepcion.IServicio.Verificacanalhabilitado
            Return MyBase.Channel.Verificacanalhabilitado(cEntidad, grupo, FechaCorte)
        End Function
        
        ''' <summary>
        ''' Takes the same entity, group and cut-off date arguments as Verificacanalhabilitado, but
        ''' the reply is a Date rather than a String.
        ''' </summary>
        Public Function ObtienePlazo(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Date Implements SCIP.ServicioRecepcion.IServicio.ObtienePlazo
            Return MyBase.Channel.ObtienePlazo(cEntidad, grupo, FechaCorte)
        End Function
        
        Public Function ObtieneNumeroReproceso(ByVal cEntidad As Integer, ByVal grupo As Integer, ByVal FechaCorte As Date) As Integer Implements SCIP.ServicioRecepcion.IServicio.ObtieneNumeroReproceso
            Return MyBase.Channel.ObtieneNumeroReproceso(cEntidad, grupo, FechaCorte)
        End Function
        
        ''' <summary>
        ''' Groups travel here as strings, while ListaPeriodicidadArchivoReproceso takes them as
        ''' integers, so callers must convert to the type each operation declares.
        ''' </summary>
        Public Function ListaGrupoEntidad(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOGrupoEntidad() Implements SCIP.ServicioRecepcion.IServicio.ListaGrupoEntidad
            Return MyBase.Channel.ListaGrupoEntidad(cEntidad, listaGrupo, dFechaCorte, cVersion)
        End Function
        
        Public Function ListaArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteEnvio_Result() Implements SCIP.ServicioRecepcion.IServicio.ListaArchivoPendienteEnvio
            Return MyBase.Channel.ListaArchivoPendienteEnvio(cEntidad, listaPeriodicidad, dFechaCorte, cVersion)
        End Function
        
        Public Function ListaArchivoPendienteReproceso(ByVal cEntidad As Integer, ByVal listaGrupo() As String, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As mr_spArchivoPendienteReproceso_Result() Implements SCIP.ServicioRecepcion.IServicio.ListaArchivoPendienteReproceso
            Return MyBase.Channel.ListaArchivoPendienteReproceso(cEntidad, listaGrupo, dFechaCorte, cVersion)
        End Function
        
        ''' <summary>
        ''' The version is an Integer here but a Short in VerificaVersionVigente, so the same
        ''' version number may need converting between the two calls.
        ''' </summary>
        Public Function VerificaVersionVigenteEntidadGrupo(ByVal cVersion As Integer, ByVal cEntidad As Integer, ByVal cGrupo As Integer) As Boolean Implements SCIP.ServicioRecepcion.IServicio.VerificaVersionVigenteEntidadGrupo
            Return MyBase.Channel.VerificaVersionVigenteEntidadGrupo(cVersion, cEntidad, cGrupo)
        End Function
        
        Public Function ListaPeriodicidadArchivoReproceso(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal listaGrupo() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOPeriodicidadArchivo() Implements SCIP.ServicioRecepcion.IServicio.ListaPeriodicidadArchivoReproceso
            Return MyBase.Channel.ListaPeriodicidadArchivoReproceso(cEntidad, listaPeriodicidad, listaGrupo, dFechaCorte, cVersion)
        End Function
        
        Public Function ListaArchivoEntidad(ByVal FechaMaxVersion As Date, ByVal cVersion As Integer) As pServicioArchivoEntidad_Result() Implements SCIP.ServicioRecepcion.IServicio.ListaArchivoEntidad
            Return MyBase.Channel.ListaArchivoEntidad(FechaMaxVersion, cVersion)
        End Function
        
        Public Function ListaPeriodicidadArchivoPendienteEnvio(ByVal cEntidad As Integer, ByVal listaPeriodicidad() As Integer, ByVal dFechaCorte As Date, ByVal cVersion As Integer) As SCIP.ServicioRecepcion.DTOPeriodicidadArchivo() Implements SCIP.ServicioRecepcion.IServicio.ListaPeriodicidadArchivoPendienteEnvio
            Return MyBase.Channel.ListaPeriodicidadArchivoPendienteEnvio(cEntidad, listaPeriodicidad, dFechaCorte, cVersion)
        End Function
        
        ''' <summary>
        ''' The result is a Double, unlike the percentage operations below, which return Decimal, so
        ''' rounding behaviour differs between them.
        ''' </summary>
        Public Function ObtieneTipoCambioDolar(ByVal Fecha As Date, ByVal TipoMoneda As Integer, ByVal TipoCambio As Char) As Double Implements SCIP.ServicioRecepcion.IServicio.ObtieneTipoCambioDolar
            Return MyBase.Channel.ObtieneTipoCambioDolar(Fecha, TipoMoneda, TipoCambio)
        End Function
        
        Public Function ListaEncajeLegal(ByVal codigoEnvio As String, ByVal fecha As Date) As SCIP.ServicioRecepcion.DTOEncajeLegal() Implements SCIP.ServicioRecepcion.IServicio.ListaEncajeLegal
            Return MyBase.Channel.ListaEncajeLegal(codigoEnvio, fecha)
        End Function
        
        ''' <summary>
        ''' The value comes back as a String, not a Date, so the caller must parse it.
        ''' </summary>
        Public Function FechaOSEABase(ByVal codigoEnvio As String) As String Implements SCIP.ServicioRecepcion.IServicio.FechaOSEABase
            Return MyBase.Channel.FechaOSEABase(codigoEnvio)
        End Function
        
        ''' <summary>
        ''' Returns a single DTOTasasEncaje, while ListaEncajeLegal and ObtieneSaldosOSEBASE, which
        ''' take similar arguments, return arrays.
        ''' </summary>
        Public Function ObtieneTasasEncaje(ByVal codigoEnvio As String, ByVal fecha As Date) As SCIP.ServicioRecepcion.DTOTasasEncaje Implements SCIP.ServicioRecepcion.IServicio.ObtieneTasasEncaje
            Return MyBase.Channel.ObtieneTasasEncaje(codigoEnvio, fecha)
        End Function
        
        Public Function ObtieneSaldosOSEBASE(ByVal codigoEnvio As String, ByVal fechaBase As Date) As SCIP.ServicioRecepcion.DTOOSEABASE() Implements SCIP.ServicioRecepcion.IServicio.ObtieneSaldosOSEBASE
            Return MyBase.Channel.ObtieneSaldosOSEBASE(codigoEnvio, fechaBase)
        End Function
        
        Public Function ObtienePorcentajeOSEABAE(ByVal fechaBase As Date) As Decimal Implements SCIP.ServicioRecepcion.IServicio.ObtienePorcentajeOSEABAE
            Return MyBase.Channel.ObtienePorcentajeOSEABAE(fechaBase)
        End Function
        
        Public Function ObtienePorcentajesEncaje(ByVal codigoEnvio As String, ByVal fecha As Date, ByVal tipoPorcentaje As Integer) As Decimal Implements SCIP.ServicioRecepcion.IServicio.ObtienePorcentajesEncaje
            Return MyBase.Channel.ObtienePorcentajesEncaje(codigoEnvio, fecha, tipoPorcentaje)
        End Function
        
        ''' <summary>
        ''' Takes no filter and returns the service's full reply; ListArchivoX and GetArchivo take a
        ''' Decimal id instead.
        ''' </summary>
        Public Function ListArchivo() As mrtRecepcion() Implements SCIP.ServicioRecepcion.IServicio.ListArchivo
            Return MyBase.Channel.ListArchivo
        End Function
        
        Public Function ListArchivoX(ByVal id As Decimal) As mrtRecepcion() Implements SCIP.ServicioRecepcion.IServicio.ListArchivoX
            Return MyBase.Channel.ListArchivoX(id)
        End Function
        
        Public Function GetArchivo(ByVal id As Decimal) As mrtRecepcion Implements SCIP.ServicioRecepcion.IServicio.GetArchivo
            Return MyBase.Channel.GetArchivo(id)
        End Function
        
        Public Function GetCorreo(ByVal tSiglaEntidad As String) As String Implements SCIP.ServicioRecepcion.IServicio.GetCorreo
            Return MyBase.Channel.GetCorreo(tSiglaEntidad)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, and the client keeps no earlier result, so each call is a separate
        ''' request answered afresh by the service.
        ''' </summary>
        Public Function Incrementa() As Decimal Implements SCIP.ServicioRecepcion.IServicio.Incrementa
            Return MyBase.Channel.Incrementa
        End Function
        
        Public Function Add(ByVal dRecepcion As mrtRecepcion) As String Implements SCIP.ServicioRecepcion.IServicio.Add
            Return MyBase.Channel.Add(dRecepcion)
        End Function
        
        Public Function InsertarHistorial(ByVal dhistorial As mrtHistorial) As Boolean Implements SCIP.ServicioRecepcion.IServicio.InsertarHistorial
            Return MyBase.Channel.InsertarHistorial(dhistorial)
        End Function
        
        ''' <summary>
        ''' Delete and Update take only the Decimal id; the Boolean reply reports the outcome, while
        ''' transport problems raise exceptions instead.
        ''' </summary>
        Public Function Delete(ByVal id As Decimal) As Boolean Implements SCIP.ServicioRecepcion.IServicio.Delete
            Return MyBase.Channel.Delete(id)
        End Function
        
        Public Function Update(ByVal id As Decimal) As Boolean Implements SCIP.ServicioRecepcion.IServicio.Update
            Return MyBase.Channel.Update(id)
        End Function
        
        Public Sub Save() Implements SCIP.ServicioRecepcion.IServicio.Save
            MyBase.Channel.Save
        End Sub
        
        ''' <summary>
        ''' User name and password travel as ordinary message arguments; how they are protected in
        ''' transit depends on the binding the client was built with.
        ''' </summary>
        Public Function GetCorreoUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String Implements SCIP.ServicioRecepcion.IServicio.GetCorreoUsuario
            Return MyBase.Channel.GetCorreoUsuario(UserName, Password, CodSistema)
        End Function
        
        Public Function GetRolUsuario(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer) As String Implements SCIP.ServicioRecepcion.IServicio.GetRolUsuario
            Return MyBase.Channel.GetRolUsuario(UserName, Password, CodSistema)
        End Function
        
        ''' <summary>
        ''' The version is a Short, so a caller holding an Integer must convert it. Under Option
        ''' Strict that needs CShort, which throws OverflowException above 32767, for example for
        ''' 40000.
        ''' </summary>
        Public Function VerificaVersionVigente(ByVal cVersion As Short) As Boolean Implements SCIP.ServicioRecepcion.IServicio.VerificaVersionVigente
            Return MyBase.Channel.VerificaVersionVigente(cVersion)
        End Function
        
        Public Function GetVersionVigente() As String Implements SCIP.ServicioRecepcion.IServicio.GetVersionVigente
            Return MyBase.Channel.GetVersionVigente
        End Function
        
        Public Function GetCodigoDirectorio(ByVal cGrupo As Integer) As Integer Implements SCIP.ServicioRecepcion.IServicio.GetCodigoDirectorio
            Return MyBase.Channel.GetCodigoDirectorio(cGrupo)
        End Function
        
        Public Function GetFechaActual() As Date Implements SCIP.ServicioRecepcion.IServicio.GetFechaActual
            Return MyBase.Channel.GetFechaActual
        End Function
        
        ''' <summary>
        ''' VerificaCanal, UpdateCanal and RehabilitaCanal take the same entity, group and cut-off
        ''' date arguments; the client keeps no state between them and enforces no order among them.
        ''' </summary>
        Public Function VerificaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements SCIP.ServicioRecepcion.IServicio.VerificaCanal
            Return MyBase.Channel.VerificaCanal(cEntidad, cGrupo, dFechaCorte)
        End Function
        
        Public Function UpdateCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements SCIP.ServicioRecepcion.IServicio.UpdateCanal
            Return MyBase.Channel.UpdateCanal(cEntidad, cGrupo, dFechaCorte)
        End Function
        
        Public Function RehabilitaCanal(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Boolean Implements SCIP.ServicioRecepcion.IServicio.RehabilitaCanal
            Return MyBase.Channel.RehabilitaCanal(cEntidad, cGrupo, dFechaCorte)
        End Function
        
        Public Function MaxProceso(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal Implements SCIP.ServicioRecepcion.IServicio.MaxProceso
            Return MyBase.Channel.MaxProceso(cEntidad, cGrupo, dFechaCorte)
        End Function
        
        Public Function IdRecepcionAnterior(ByVal cEntidad As Integer, ByVal cGrupo As Integer, ByVal dFechaCorte As Date) As Decimal Implements SCIP.ServicioRecepcion.IServicio.IdRecepcionAnterior
            Return MyBase.Channel.IdRecepcionAnterior(cEntidad, cGrupo, dFechaCorte)
        End Function
        
        Public Function ListaEntidad(ByVal dFecha As Date) As SCIP.ServicioRecepcion.DTOEntidad() Implements SCIP.ServicioRecepcion.IServicio.ListaEntidad
            Return MyBase.Channel.ListaEntidad(dFecha)
        End Function
        
        Public Function ListaFechaHabil(ByVal dFecha As Date) As SCIP.ServicioRecepcion.DTOFHabil() Implements SCIP.ServicioRecepcion.IServicio.ListaFechaHabil
            Return MyBase.Channel.ListaFechaHabil(dFecha)
        End Function
        
        Public Function ListaFechaHabilTodo() As SCIP.ServicioRecepcion.DTOFHabil() Implements SCIP.ServicioRecepcion.IServicio.ListaFechaHabilTodo
            Return MyBase.Channel.ListaFechaHabilTodo
        End Function
        
        ''' <summary>
        ''' The old and new passwords are sent together in one message; apart from exceptions, the
        ''' Boolean reply is the only outcome reported.
        ''' </summary>
        Public Function CambioDeContrasenia(ByVal UserName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean Implements SCIP.ServicioRecepcion.IServicio.CambioDeContrasenia
            Return MyBase.Channel.CambioDeContrasenia(UserName, oldPassword, newPassword)
        End Function
        
        Public Function Autenticacion(ByVal UserName As String, ByVal oldPassword As String, ByVal codSistema As Integer) As String Implements SCIP.ServicioRecepcion.IServicio.Autenticacion
            Return MyBase.Channel.Autenticacion(UserName, oldPassword, codSistema)
        End Function
        
        ''' <summary>
        ''' VerificaAutorizacionSistema takes the same four arguments and returns a Boolean; this
        ''' operation returns an Integer.
        ''' </summary>
        Public Function VerificaAutenticacionQUAVIBEX(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Integer Implements SCIP.ServicioRecepcion.IServicio.VerificaAutenticacionQUAVIBEX
            Return MyBase.Channel.VerificaAutenticacionQUAVIBEX(UserName, Password, CodSistema, RolSistema)
        End Function
        
        Public Function VerificaAutorizacionSistema(ByVal UserName As String, ByVal Password As String, ByVal CodSistema As Integer, ByVal RolSistema As String) As Boolean Implements SCIP.ServicioRecepcion.IServicio.VerificaAutorizacionSistema
            Return MyBase.Channel.VerificaAutorizacionSistema(UserName, Password, CodSistema, RolSistema)
        End Function
    End Class
    
End Namespace
