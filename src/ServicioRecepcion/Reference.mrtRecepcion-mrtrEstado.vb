' Defines three WCF data contracts, mrtRecepcion, mrtHistorial and mrtrEstado, that carry records
' between this client and a service under the WcfServicioDato contract namespace. Each class keeps
' its values in private backing fields. Every public property setter stores the incoming value and
' calls RaisePropertyChanged with the property's name, but only when that value differs from the
' stored one. The classes point at one another: a mrtRecepcion holds a mrtrEstado and an array of
' mrtHistorial, a mrtHistorial holds one mrtRecepcion and one mrtrEstado, and a mrtrEstado holds
' arrays of both. Because every contract is marked IsReference, the serializer writes each shared
' object once and refers back to it, which lets these cycles round-trip. Nothing here keeps
' numeric codes, object links and EntityReference wrappers consistent with one another, so callers
' must set them together.
Option Strict On
Option Explicit On


Namespace ServicioRecepcion
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mrtRecepcion", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class mrtRecepcion
        Inherits EntityObject
        
        ''' <summary>
        ''' Every backing field carries OptionalField, so the Serializable path tolerates streams
        ''' that lack a field and leaves that field at its type default. DataMember sits on the
        ''' properties instead, so DataContractSerializer fills the object through the setters.
        ''' Deserialization starts from zeroed fields, which means each arriving value that differs
        ''' from its default passes the change check and calls RaisePropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodigoEnvioField As String
        
        ''' <summary>
        ''' EsWeb is nullable, so it has three distinct states, Nothing, False and True. A missing
        ''' member stays Nothing rather than collapsing to False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EsWebField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EstadoRegistroField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaEstadoField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Held as a raw byte array; the property hands out this same array rather than a copy.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimestampField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsuarioEstadoField As String
        
        ''' <summary>
        ''' Plain Boolean fields such as this one and bEstado default to False, so a message that
        ''' omits them cannot be told apart from one that sends False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bEstaProcesoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bEstadoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cArchivoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cCodigoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cDirectorioField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEntidadField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEstadoField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEstadoAnteriorField As System.Nullable(Of Short)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cGrupoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cIdRecepcionAnteriorField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cVersionField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaCorteField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaFinProcesoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaHoraPlazoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaInicioProcesoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaIntermedioProcesoField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaLlegadaField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtHistorialField() As SCIP.ServicioRecepcion.mrtHistorial
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtrEstadoField As SCIP.ServicioRecepcion.mrtrEstado
        
        ''' <summary>
        ''' Three separate views of the state are stored: the cEstado code, the mrtrEstado object
        ''' and this reference wrapper. Each has its own setter, and none updates the others.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtrEstadoReferenceField As SCIP.ServicioRecepcion.EntityReferenceOfmrtrEstadoApCHQbwL
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private nProcesoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private nReprocesoField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tArchivoNombreField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tErrorField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tObservacionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String
        
        ''' <summary>
        ''' No Order is given, so DataContractSerializer writes members in ordinal alphabetical
        ''' order. Capitalised names such as CodigoEnvio therefore come before lower-case ones, and
        ''' bEstaProceso precedes bEstado because 'P' sorts before 'd'. Renaming a property changes
        ''' both its wire name and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodigoEnvio() As String
            Get
                Return Me.CodigoEnvioField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning a new string with the
                ' same text, for example one built by concatenation, still counts as a change and
                ' raises notification. Assigning the very instance already stored does nothing.
                If (Object.ReferenceEquals(Me.CodigoEnvioField, value) <> true) Then
                    Me.CodigoEnvioField = value
                    Me.RaisePropertyChanged("CodigoEnvio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EsWeb() As System.Nullable(Of Boolean)
            Get
                Return Me.EsWebField
            End Get
            Set
                ' Nullable(Of Boolean).Equals treats two Nothing values as equal, so Nothing to
                ' Nothing raises nothing. Nothing to False is a change, because an empty nullable
                ' equals only another empty one.
                If (Me.EsWebField.Equals(value) <> true) Then
                    Me.EsWebField = value
                    Me.RaisePropertyChanged("EsWeb")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EstadoRegistro() As String
            Get
                Return Me.EstadoRegistroField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EstadoRegistroField, value) <> true) Then
                    Me.EstadoRegistroField = value
                    Me.RaisePropertyChanged("EstadoRegistro")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaEstado() As System.Nullable(Of Date)
            Get
                Return Me.FechaEstadoField
            End Get
            Set
                ' The boxed Date comparison looks only at ticks and ignores DateTimeKind.
                ' Assigning a Utc value with the same ticks as a stored Local value is therefore
                ' not treated as a change, and the Kind of the stored value is kept.
                If (Me.FechaEstadoField.Equals(value) <> true) Then
                    Me.FechaEstadoField = value
                    Me.RaisePropertyChanged("FechaEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Timestamp() As Byte()
            Get
                Return Me.TimestampField
            End Get
            Set
                ' A byte array with identical contents but a different instance counts as a
                ' change. Editing the bytes of the array returned by the getter changes this
                ' object without any notification.
                If (Object.ReferenceEquals(Me.TimestampField, value) <> true) Then
                    Me.TimestampField = value
                    Me.RaisePropertyChanged("Timestamp")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UsuarioEstado() As String
            Get
                Return Me.UsuarioEstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioEstadoField, value) <> true) Then
                    Me.UsuarioEstadoField = value
                    Me.RaisePropertyChanged("UsuarioEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bEstaProceso() As Boolean
            Get
                Return Me.bEstaProcesoField
            End Get
            Set
                If (Me.bEstaProcesoField.Equals(value) <> true) Then
                    Me.bEstaProcesoField = value
                    Me.RaisePropertyChanged("bEstaProceso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bEstado() As Boolean
            Get
                Return Me.bEstadoField
            End Get
            Set
                ' Same check as bEstaProceso: a True to True assignment is ignored, and only a
                ' flip between True and False reaches RaisePropertyChanged.
                If (Me.bEstadoField.Equals(value) <> true) Then
                    Me.bEstadoField = value
                    Me.RaisePropertyChanged("bEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cArchivo() As Decimal
            Get
                Return Me.cArchivoField
            End Get
            Set
                ' Decimal.Equals ignores scale. If the field holds 10.0D and 10.00D is assigned,
                ' Equals returns True, so nothing is stored and ToString still yields "10.0".
                If (Me.cArchivoField.Equals(value) <> true) Then
                    Me.cArchivoField = value
                    Me.RaisePropertyChanged("cArchivo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' cCodigoEntidad, cEntidad, cTipoEntidad and tSiglaEntidad are each stored independently;
        ''' no setter derives one from another.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cCodigoEntidad() As String
            Get
                Return Me.cCodigoEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cCodigoEntidadField, value) <> true) Then
                    Me.cCodigoEntidadField = value
                    Me.RaisePropertyChanged("cCodigoEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cDirectorio() As Integer
            Get
                Return Me.cDirectorioField
            End Get
            Set
                If (Me.cDirectorioField.Equals(value) <> true) Then
                    Me.cDirectorioField = value
                    Me.RaisePropertyChanged("cDirectorio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEntidad() As Integer
            Get
                Return Me.cEntidadField
            End Get
            Set
                If (Me.cEntidadField.Equals(value) <> true) Then
                    Me.cEntidadField = value
                    Me.RaisePropertyChanged("cEntidad")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict On, only a constant or an already Short value can be assigned without
        ''' a cast. An Integer variable holding 5 needs CShort, and values outside -32768 to 32767
        ''' throw on conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEstado() As Short
            Get
                Return Me.cEstadoField
            End Get
            Set
                If (Me.cEstadoField.Equals(value) <> true) Then
                    Me.cEstadoField = value
                    Me.RaisePropertyChanged("cEstado")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The nullable code separates "no previous state" (Nothing) from a stored 0. Assigning 0
        ''' over Nothing is a change and raises notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEstadoAnterior() As System.Nullable(Of Short)
            Get
                Return Me.cEstadoAnteriorField
            End Get
            Set
                If (Me.cEstadoAnteriorField.Equals(value) <> true) Then
                    Me.cEstadoAnteriorField = value
                    Me.RaisePropertyChanged("cEstadoAnterior")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cGrupo() As Integer
            Get
                Return Me.cGrupoField
            End Get
            Set
                If (Me.cGrupoField.Equals(value) <> true) Then
                    Me.cGrupoField = value
                    Me.RaisePropertyChanged("cGrupo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Decimal, so Nothing and 0D differ. Between two values the scale rule of
        ''' cArchivo applies: 5.0D over 5D is not a change.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cIdRecepcionAnterior() As System.Nullable(Of Decimal)
            Get
                Return Me.cIdRecepcionAnteriorField
            End Get
            Set
                If (Me.cIdRecepcionAnteriorField.Equals(value) <> true) Then
                    Me.cIdRecepcionAnteriorField = value
                    Me.RaisePropertyChanged("cIdRecepcionAnterior")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoEntidad() As String
            Get
                Return Me.cTipoEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cTipoEntidadField, value) <> true) Then
                    Me.cTipoEntidadField = value
                    Me.RaisePropertyChanged("cTipoEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cVersion() As Short
            Get
                Return Me.cVersionField
            End Get
            Set
                If (Me.cVersionField.Equals(value) <> true) Then
                    Me.cVersionField = value
                    Me.RaisePropertyChanged("cVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Date. If the member is absent from an incoming message, the field keeps
        ''' Date.MinValue, midnight of 1 January of year 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaCorte() As Date
            Get
                Return Me.dFechaCorteField
            End Get
            Set
                If (Me.dFechaCorteField.Equals(value) <> true) Then
                    Me.dFechaCorteField = value
                    Me.RaisePropertyChanged("dFechaCorte")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The four process dates are nullable, so each can be left unset independently. No code
        ''' here checks their order against one another.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaFinProceso() As System.Nullable(Of Date)
            Get
                Return Me.dFechaFinProcesoField
            End Get
            Set
                If (Me.dFechaFinProcesoField.Equals(value) <> true) Then
                    Me.dFechaFinProcesoField = value
                    Me.RaisePropertyChanged("dFechaFinProceso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaHoraPlazo() As System.Nullable(Of Date)
            Get
                Return Me.dFechaHoraPlazoField
            End Get
            Set
                If (Me.dFechaHoraPlazoField.Equals(value) <> true) Then
                    Me.dFechaHoraPlazoField = value
                    Me.RaisePropertyChanged("dFechaHoraPlazo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaInicioProceso() As System.Nullable(Of Date)
            Get
                Return Me.dFechaInicioProcesoField
            End Get
            Set
                If (Me.dFechaInicioProcesoField.Equals(value) <> true) Then
                    Me.dFechaInicioProcesoField = value
                    Me.RaisePropertyChanged("dFechaInicioProceso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaIntermedioProceso() As System.Nullable(Of Date)
            Get
                Return Me.dFechaIntermedioProcesoField
            End Get
            Set
                If (Me.dFechaIntermedioProcesoField.Equals(value) <> true) Then
                    Me.dFechaIntermedioProcesoField = value
                    Me.RaisePropertyChanged("dFechaIntermedioProceso")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same default as dFechaCorte when missing: Date.MinValue, not Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaLlegada() As Date
            Get
                Return Me.dFechaLlegadaField
            End Get
            Set
                If (Me.dFechaLlegadaField.Equals(value) <> true) Then
                    Me.dFechaLlegadaField = value
                    Me.RaisePropertyChanged("dFechaLlegada")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Compared by reference. Passing a new array with the same elements raises notification,
        ''' while replacing an element inside the current array does not. Nothing and an empty array
        ''' are separate states.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtHistorial() As SCIP.ServicioRecepcion.mrtHistorial()
            Get
                Return Me.mrtHistorialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtHistorialField, value) <> true) Then
                    Me.mrtHistorialField = value
                    Me.RaisePropertyChanged("mrtHistorial")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this object does not change cEstado or mrtrEstadoReference. A caller that
        ''' changes the state has to update whichever of the three the service reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtrEstado() As SCIP.ServicioRecepcion.mrtrEstado
            Get
                Return Me.mrtrEstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtrEstadoField, value) <> true) Then
                    Me.mrtrEstadoField = value
                    Me.RaisePropertyChanged("mrtrEstado")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the wrapper instance itself. Assigning a different wrapper instance raises
        ''' notification even if it names the same target.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtrEstadoReference() As SCIP.ServicioRecepcion.EntityReferenceOfmrtrEstadoApCHQbwL
            Get
                Return Me.mrtrEstadoReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtrEstadoReferenceField, value) <> true) Then
                    Me.mrtrEstadoReferenceField = value
                    Me.RaisePropertyChanged("mrtrEstadoReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' nProceso is a plain Integer defaulting to 0, while nReproceso below is nullable, so only
        ''' the latter can express "not set".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property nProceso() As Integer
            Get
                Return Me.nProcesoField
            End Get
            Set
                If (Me.nProcesoField.Equals(value) <> true) Then
                    Me.nProcesoField = value
                    Me.RaisePropertyChanged("nProceso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property nReproceso() As System.Nullable(Of Integer)
            Get
                Return Me.nReprocesoField
            End Get
            Set
                If (Me.nReprocesoField.Equals(value) <> true) Then
                    Me.nReprocesoField = value
                    Me.RaisePropertyChanged("nReproceso")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivoNombre() As String
            Get
                Return Me.tArchivoNombreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tArchivoNombreField, value) <> true) Then
                    Me.tArchivoNombreField = value
                    Me.RaisePropertyChanged("tArchivoNombre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tEmail() As String
            Get
                Return Me.tEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tEmailField, value) <> true) Then
                    Me.tEmailField = value
                    Me.RaisePropertyChanged("tEmail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other string members, an absent value leaves the field Nothing. Changing only
        ''' the case or content of the text counts as a change, because comparison is by instance.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tError() As String
            Get
                Return Me.tErrorField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tErrorField, value) <> true) Then
                    Me.tErrorField = value
                    Me.RaisePropertyChanged("tError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tObservacion() As String
            Get
                Return Me.tObservacionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tObservacionField, value) <> true) Then
                    Me.tObservacionField = value
                    Me.RaisePropertyChanged("tObservacion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Final member of the mrtRecepcion contract in ordinal order; a new member must follow the
        ''' same DataMember-on-property and OptionalField-on-field pattern to serialize both ways.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tSiglaEntidad() As String
            Get
                Return Me.tSiglaEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tSiglaEntidadField, value) <> true) Then
                    Me.tSiglaEntidadField = value
                    Me.RaisePropertyChanged("tSiglaEntidad")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mrtHistorial", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class mrtHistorial
        Inherits EntityObject
        
        ''' <summary>
        ''' mrtHistorial links one mrtRecepcion and one mrtrEstado. Unlike the nullable FechaEstado
        ''' of mrtRecepcion, this date is a plain Date, so a missing value reads back as
        ''' Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaEstadoField As Date
        
        ''' <summary>
        ''' Short state code kept next to the mrtrEstado object and its reference wrapper; the three
        ''' are set independently.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEstadoField As Short
        
        ''' <summary>
        ''' Decimal code kept next to the mrtRecepcion object below. Setting either one leaves the
        ''' other untouched.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cRecepcionField As Decimal
        
        ''' <summary>
        ''' Back-link to the owning mrtRecepcion. Together with mrtRecepcion.mrtHistorial it forms a
        ''' cycle, which IsReference lets the serializer write once and reference afterwards.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtRecepcionField As SCIP.ServicioRecepcion.mrtRecepcion
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtRecepcionReferenceField As SCIP.ServicioRecepcion.EntityReferenceOfmrtRecepcionApCHQbwL
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtrEstadoField As SCIP.ServicioRecepcion.mrtrEstado
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtrEstadoReferenceField As SCIP.ServicioRecepcion.EntityReferenceOfmrtrEstadoApCHQbwL
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaEstado() As Date
            Get
                Return Me.FechaEstadoField
            End Get
            Set
                ' Plain Date comparison by ticks, ignoring Kind, as in mrtRecepcion.FechaEstado.
                ' Here no Nothing state exists.
                If (Me.FechaEstadoField.Equals(value) <> true) Then
                    Me.FechaEstadoField = value
                    Me.RaisePropertyChanged("FechaEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEstado() As Short
            Get
                Return Me.cEstadoField
            End Get
            Set
                If (Me.cEstadoField.Equals(value) <> true) Then
                    Me.cEstadoField = value
                    Me.RaisePropertyChanged("cEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cRecepcion() As Decimal
            Get
                Return Me.cRecepcionField
            End Get
            Set
                ' Decimal equality ignores scale, so 7D over 7.0D is not stored or announced.
                If (Me.cRecepcionField.Equals(value) <> true) Then
                    Me.cRecepcionField = value
                    Me.RaisePropertyChanged("cRecepcion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtRecepcion() As SCIP.ServicioRecepcion.mrtRecepcion
            Get
                Return Me.mrtRecepcionField
            End Get
            Set
                ' Compared by instance. Two distinct mrtRecepcion objects describing the same
                ' record still count as a change.
                If (Object.ReferenceEquals(Me.mrtRecepcionField, value) <> true) Then
                    Me.mrtRecepcionField = value
                    Me.RaisePropertyChanged("mrtRecepcion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtRecepcionReference() As SCIP.ServicioRecepcion.EntityReferenceOfmrtRecepcionApCHQbwL
            Get
                Return Me.mrtRecepcionReferenceField
            End Get
            Set
                ' Holds its own wrapper type for mrtRecepcion, separate from the one used for
                ' mrtrEstado below.
                If (Object.ReferenceEquals(Me.mrtRecepcionReferenceField, value) <> true) Then
                    Me.mrtRecepcionReferenceField = value
                    Me.RaisePropertyChanged("mrtRecepcionReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtrEstado() As SCIP.ServicioRecepcion.mrtrEstado
            Get
                Return Me.mrtrEstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtrEstadoField, value) <> true) Then
                    Me.mrtrEstadoField = value
                    Me.RaisePropertyChanged("mrtrEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtrEstadoReference() As SCIP.ServicioRecepcion.EntityReferenceOfmrtrEstadoApCHQbwL
            Get
                Return Me.mrtrEstadoReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtrEstadoReferenceField, value) <> true) Then
                    Me.mrtrEstadoReferenceField = value
                    Me.RaisePropertyChanged("mrtrEstadoReference")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mrtrEstado", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class mrtrEstado
        Inherits EntityObject
        
        ''' <summary>
        ''' mrtrEstado carries a state's codes and texts, plus arrays back to the mrtHistorial and
        ''' mrtRecepcion objects that use it. Serializing one with populated arrays pulls in every
        ''' linked object and, through them, their own links.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EstadoRegistroField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaEstadoField As Date
        
        ''' <summary>
        ''' IdEstado and cEstado are both Short and set independently; no code here ties one to the
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdEstadoField As Short
        
        ''' <summary>
        ''' Separate byte array from mrtRecepcion.Timestamp; same reference-based change check and
        ''' shared-array getter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimestampField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsuarioEstadoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEstadoField As Short
        
        ''' <summary>
        ''' Back-reference array closing the cycle with mrtHistorial.mrtrEstado.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtHistorialField() As SCIP.ServicioRecepcion.mrtHistorial
        
        ''' <summary>
        ''' Back-reference array closing the cycle with mrtRecepcion.mrtrEstado. Adding an object
        ''' here does not set that object's mrtrEstado, nor the reverse.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mrtRecepcionField() As SCIP.ServicioRecepcion.mrtRecepcion
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tEstadoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tEstadoDetalleField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EstadoRegistro() As String
            Get
                Return Me.EstadoRegistroField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EstadoRegistroField, value) <> true) Then
                    Me.EstadoRegistroField = value
                    Me.RaisePropertyChanged("EstadoRegistro")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FechaEstado() As Date
            Get
                Return Me.FechaEstadoField
            End Get
            Set
                ' Non-nullable, so an omitted date reads back as Date.MinValue.
                If (Me.FechaEstadoField.Equals(value) <> true) Then
                    Me.FechaEstadoField = value
                    Me.RaisePropertyChanged("FechaEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdEstado() As Short
            Get
                Return Me.IdEstadoField
            End Get
            Set
                If (Me.IdEstadoField.Equals(value) <> true) Then
                    Me.IdEstadoField = value
                    Me.RaisePropertyChanged("IdEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Timestamp() As Byte()
            Get
                Return Me.TimestampField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TimestampField, value) <> true) Then
                    Me.TimestampField = value
                    Me.RaisePropertyChanged("Timestamp")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UsuarioEstado() As String
            Get
                Return Me.UsuarioEstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioEstadoField, value) <> true) Then
                    Me.UsuarioEstadoField = value
                    Me.RaisePropertyChanged("UsuarioEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEstado() As Short
            Get
                Return Me.cEstadoField
            End Get
            Set
                ' A value identical to the stored one is ignored; any other Short value is stored
                ' and announced.
                If (Me.cEstadoField.Equals(value) <> true) Then
                    Me.cEstadoField = value
                    Me.RaisePropertyChanged("cEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtHistorial() As SCIP.ServicioRecepcion.mrtHistorial()
            Get
                Return Me.mrtHistorialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mrtHistorialField, value) <> true) Then
                    Me.mrtHistorialField = value
                    Me.RaisePropertyChanged("mrtHistorial")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mrtRecepcion() As SCIP.ServicioRecepcion.mrtRecepcion()
            Get
                Return Me.mrtRecepcionField
            End Get
            Set
                ' Replacing the array notifies, while changing one of its elements does not.
                ' Callers that need a notification must assign a new array.
                If (Object.ReferenceEquals(Me.mrtRecepcionField, value) <> true) Then
                    Me.mrtRecepcionField = value
                    Me.RaisePropertyChanged("mrtRecepcion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' tEstado and tEstadoDetalle are independent strings; setting one never fills or clears
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tEstado() As String
            Get
                Return Me.tEstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tEstadoField, value) <> true) Then
                    Me.tEstadoField = value
                    Me.RaisePropertyChanged("tEstado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tEstadoDetalle() As String
            Get
                Return Me.tEstadoDetalleField
            End Get
            Set
                ' Reference comparison as elsewhere: an equal but separately built string still
                ' counts as a change.
                If (Object.ReferenceEquals(Me.tEstadoDetalleField, value) <> true) Then
                    Me.tEstadoDetalleField = value
                    Me.RaisePropertyChanged("tEstadoDetalle")
                End If
            End Set
        End Property
    End Class
    
End Namespace
