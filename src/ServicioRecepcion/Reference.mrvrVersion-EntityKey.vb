' Defines the data-contract classes that DataContractSerializer uses to carry records between
' client and service in the ServicioRecepcion namespace. mrvrVersion and mrvrFechaHabil derive
' from EntityObject. The two _Result classes derive from ComplexObject, which derives from
' StructuralObject. EntityKey stands alone and declares its own change event. Every DataMember
' property follows one pattern: the getter returns a private backing field, and the setter stores
' the value and calls RaisePropertyChanged with the property's name only when the value differs
' from the stored one. The serializer matches the contract Name and Namespace strings on the wire,
' not the VB class names, so those strings must stay in step with the service.
Option Strict On
Option Explicit On


Namespace ServicioRecepcion
    
    ''' <summary>
    ''' Carries one version record. IsReference:=true makes the serializer write each instance once
    ''' and refer to it by id afterwards, so one object reached twice in a graph comes back as a
    ''' single shared instance rather than two copies. SerializableAttribute also lets field-based
    ''' binary formatters serialize the private fields directly, which is why each field carries its
    ''' own attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mrvrVersion", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class mrvrVersion
        Inherits EntityObject
        
        ''' <summary>
        ''' OptionalFieldAttribute lets field-based deserialization accept a payload in which this
        ''' field is absent. The field then keeps its default, False here, instead of causing a
        ''' failure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bVersionActivaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bVersionCerradaField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bVersionGeneradaField As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767. A wider value can only reach this field through an explicit
        ''' narrowing conversion, because Option Strict On rejects implicit ones.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cVersionField As Short
        
        ''' <summary>
        ''' String fields start as Nothing, not as an empty string, until a value is assigned or
        ''' deserialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tVersionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tVersionDetalleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tVersionUrlField As String
        
        ''' <summary>
        ''' DataMemberAttribute sits on the property, not the field, so DataContractSerializer reads
        ''' through the getter and writes through the setter. Incoming values therefore pass the
        ''' same change check and notification as assignments made in code.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bVersionActiva() As Boolean
            Get
                Return Me.bVersionActivaField
            End Get
            Set
                ' Boolean.Equals compares values. On a new instance the field is False, so
                ' assigning False stores nothing and raises no event. Assigning True stores it and
                ' raises one notification, and a second True assignment is silent again.
                If (Me.bVersionActivaField.Equals(value) <> true) Then
                    Me.bVersionActivaField = value
                    ' The notification is raised after the store, so a handler that reads
                    ' bVersionActiva back sees the new value.
                    Me.RaisePropertyChanged("bVersionActiva")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bVersionCerrada() As Boolean
            Get
                Return Me.bVersionCerradaField
            End Get
            Set
                ' The class enforces no relationship between this flag, bVersionActiva and
                ' bVersionGenerada, so any combination of the three can be stored and sent.
                If (Me.bVersionCerradaField.Equals(value) <> true) Then
                    Me.bVersionCerradaField = value
                    Me.RaisePropertyChanged("bVersionCerrada")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bVersionGenerada() As Boolean
            Get
                Return Me.bVersionGeneradaField
            End Get
            Set
                If (Me.bVersionGeneradaField.Equals(value) <> true) Then
                    Me.bVersionGeneradaField = value
                    Me.RaisePropertyChanged("bVersionGenerada")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cVersion() As Short
            Get
                Return Me.cVersionField
            End Get
            Set
                ' Short.Equals compares numbers, so setting cVersion to 3 twice raises one
                ' notification, for the first assignment only.
                If (Me.cVersionField.Equals(value) <> true) Then
                    Me.cVersionField = value
                    Me.RaisePropertyChanged("cVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tVersion() As String
            Get
                Return Me.tVersionField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning Nothing while the
                ' field is Nothing is ignored. Assigning a different String instance with the same
                ' text, such as one freshly read from the wire, still counts as a change and
                ' raises the notification.
                If (Object.ReferenceEquals(Me.tVersionField, value) <> true) Then
                    Me.tVersionField = value
                    Me.RaisePropertyChanged("tVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tVersionDetalle() As String
            Get
                Return Me.tVersionDetalleField
            End Get
            Set
                ' Under the reference rule, passing the very instance already stored is the only
                ' non-Nothing assignment that does nothing.
                If (Object.ReferenceEquals(Me.tVersionDetalleField, value) <> true) Then
                    Me.tVersionDetalleField = value
                    Me.RaisePropertyChanged("tVersionDetalle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tVersionUrl() As String
            Get
                Return Me.tVersionUrlField
            End Get
            Set
                ' Setting Nothing over a stored string counts as a change, so clearing this
                ' property also raises the notification.
                If (Object.ReferenceEquals(Me.tVersionUrlField, value) <> true) Then
                    Me.tVersionUrlField = value
                    Me.RaisePropertyChanged("tVersionUrl")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single date under the contract name mrvrFechaHabil. Like mrvrVersion, it preserves
    ''' object identity through IsReference, and the serializer matches its one member by the name
    ''' fhabil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mrvrFechaHabil", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class mrvrFechaHabil
        Inherits EntityObject
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue when the member is missing from the payload or
        ''' never set, so that value cannot be told apart from an absent one here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private fhabilField As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property fhabil() As Date
            Get
                Return Me.fhabilField
            End Get
            Set
                ' Date.Equals compares the tick count only. Two values for the same instant that
                ' differ only in Kind are therefore treated as equal, and the second is neither
                ' stored nor announced.
                If (Me.fhabilField.Equals(value) <> true) Then
                    Me.fhabilField = value
                    Me.RaisePropertyChanged("fhabil")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base contract for the result types. Each KnownTypeAttribute names a derived type the
    ''' serializer will accept wherever a ComplexObject is declared. A further subclass sent in that
    ''' position fails deserialization unless it is added here too. The contract namespace is split
    ''' across two literals joined with &amp;, which the compiler folds into one constant string.
    ''' The class adds no members of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(pServicioArchivoEntidad_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteReproceso_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteEnvio_Result)),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ComplexObject", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.Data"& _ 
        "Classes", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class ComplexObject
        Inherits StructuralObject
    End Class
    
    ''' <summary>
    ''' Carries one result row of eighteen members. Because it is listed as a known type of
    ''' ComplexObject, it can travel in a member declared as ComplexObject as well as in one of its
    ''' own type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mr_spArchivoPendienteReproceso_Result", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class mr_spArchivoPendienteReproceso_Result
        Inherits ComplexObject
        
        ''' <summary>
        ''' This member alone starts with an upper-case letter. The serializer matches data members
        ''' by exact, case-sensitive name, so CodigoEnvio must keep this spelling.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodigoEnvioField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cArchivoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cCodigoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEntidadField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cGrupoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cPeriodicidadField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoArchivoField As Integer
        
        ''' <summary>
        ''' cTipoEntidad and cCodigoEntidad are Strings, while the other six c-prefixed members of
        ''' this class are Integer. Their values travel as text with no numeric check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoEntidadField As String
        
        ''' <summary>
        ''' cVersion is Integer here but Short in mrvrVersion and pServicioArchivoEntidad_Result.
        ''' Copying from this class into either needs CShort under Option Strict On, and
        ''' CShort(40000) throws OverflowException. Copying the other way widens implicitly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cVersionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tArchivoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tArchivoIdentificadorField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tArchivoIdentificadorParaEnvioField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tDetalleEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tGrupoNombreField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tPeriodicidadField As String
        
        ''' <summary>
        ''' Stored as a String, so it may hold more than one character, or Nothing when the payload
        ''' omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSeparadorDeCamposField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tTablaDeDatosField As String
        
        ''' <summary>
        ''' With no Order set, DataContractSerializer writes base-class members first and then this
        ''' class's members in ordinal name order. CodigoEnvio therefore goes before cArchivo,
        ''' because upper-case C sorts before lower-case c.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodigoEnvio() As String
            Get
                Return Me.CodigoEnvioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodigoEnvioField, value) <> true) Then
                    Me.CodigoEnvioField = value
                    Me.RaisePropertyChanged("CodigoEnvio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cArchivo() As Integer
            Get
                Return Me.cArchivoField
            End Get
            Set
                ' Integer.Equals compares values: changing cArchivo from 0 to 15 notifies once,
                ' and setting 15 again does not.
                If (Me.cArchivoField.Equals(value) <> true) Then
                    Me.cArchivoField = value
                    Me.RaisePropertyChanged("cArchivo")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cPeriodicidad() As Integer
            Get
                Return Me.cPeriodicidadField
            End Get
            Set
                If (Me.cPeriodicidadField.Equals(value) <> true) Then
                    Me.cPeriodicidadField = value
                    Me.RaisePropertyChanged("cPeriodicidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoArchivo() As Integer
            Get
                Return Me.cTipoArchivoField
            End Get
            Set
                If (Me.cTipoArchivoField.Equals(value) <> true) Then
                    Me.cTipoArchivoField = value
                    Me.RaisePropertyChanged("cTipoArchivo")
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
        Public Property cVersion() As Integer
            Get
                Return Me.cVersionField
            End Get
            Set
                If (Me.cVersionField.Equals(value) <> true) Then
                    Me.cVersionField = value
                    ' The event carries the literal "cVersion". Renaming the property without
                    ' changing this string would make handlers that filter by property name miss
                    ' the change.
                    Me.RaisePropertyChanged("cVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivo() As String
            Get
                Return Me.tArchivoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tArchivoField, value) <> true) Then
                    Me.tArchivoField = value
                    Me.RaisePropertyChanged("tArchivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivoIdentificador() As String
            Get
                Return Me.tArchivoIdentificadorField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tArchivoIdentificadorField, value) <> true) Then
                    Me.tArchivoIdentificadorField = value
                    Me.RaisePropertyChanged("tArchivoIdentificador")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivoIdentificadorParaEnvio() As String
            Get
                Return Me.tArchivoIdentificadorParaEnvioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tArchivoIdentificadorParaEnvioField, value) <> true) Then
                    Me.tArchivoIdentificadorParaEnvioField = value
                    Me.RaisePropertyChanged("tArchivoIdentificadorParaEnvio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tDetalleEntidad() As String
            Get
                Return Me.tDetalleEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tDetalleEntidadField, value) <> true) Then
                    Me.tDetalleEntidadField = value
                    Me.RaisePropertyChanged("tDetalleEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tGrupoNombre() As String
            Get
                Return Me.tGrupoNombreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tGrupoNombreField, value) <> true) Then
                    Me.tGrupoNombreField = value
                    Me.RaisePropertyChanged("tGrupoNombre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tPeriodicidad() As String
            Get
                Return Me.tPeriodicidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tPeriodicidadField, value) <> true) Then
                    Me.tPeriodicidadField = value
                    Me.RaisePropertyChanged("tPeriodicidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tSeparadorDeCampos() As String
            Get
                Return Me.tSeparadorDeCamposField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tSeparadorDeCamposField, value) <> true) Then
                    Me.tSeparadorDeCamposField = value
                    Me.RaisePropertyChanged("tSeparadorDeCampos")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tTablaDeDatos() As String
            Get
                Return Me.tTablaDeDatosField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tTablaDeDatosField, value) <> true) Then
                    Me.tTablaDeDatosField = value
                    Me.RaisePropertyChanged("tTablaDeDatos")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one result row of eight members. Its cVersion is Short, like mrvrVersion's, so a
    ''' value can move between those two classes without conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="pServicioArchivoEntidad_Result", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class pServicioArchivoEntidad_Result
        Inherits ComplexObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cArchivoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cCodigoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEntidadField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cVersionField As Short
        
        ''' <summary>
        ''' Defaults to Date.MinValue when absent from the payload, so that minimum value cannot be
        ''' told from a missing one by this field alone.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dUltimaModificacionField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tUsuarioField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cArchivo() As Integer
            Get
                Return Me.cArchivoField
            End Get
            Set
                If (Me.cArchivoField.Equals(value) <> true) Then
                    Me.cArchivoField = value
                    Me.RaisePropertyChanged("cArchivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cCodigoEntidad() As String
            Get
                Return Me.cCodigoEntidadField
            End Get
            Set
                ' cCodigoEntidad and cEntidad are separate members of different types, and neither
                ' setter updates the other.
                If (Object.ReferenceEquals(Me.cCodigoEntidadField, value) <> true) Then
                    Me.cCodigoEntidadField = value
                    Me.RaisePropertyChanged("cCodigoEntidad")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dUltimaModificacion() As Date
            Get
                Return Me.dUltimaModificacionField
            End Get
            Set
                ' Assigning the same instant again, for example from an unchanged row read a
                ' second time, raises no notification.
                If (Me.dUltimaModificacionField.Equals(value) <> true) Then
                    Me.dUltimaModificacionField = value
                    Me.RaisePropertyChanged("dUltimaModificacion")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tUsuario() As String
            Get
                Return Me.tUsuarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tUsuarioField, value) <> true) Then
                    Me.tUsuarioField = value
                    Me.RaisePropertyChanged("tUsuario")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes an entity key: a container name, a set name and an array of key members. It
    ''' derives from Object rather than EntityObject, so it declares its own PropertyChanged event
    ''' and RaisePropertyChanged instead of inheriting them. It implements IExtensibleDataObject so
    ''' that members this contract does not know survive a round trip.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityKey", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Public Class EntityKey
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerializedAttribute keeps the extension data out of field-based binary serialization.
        ''' DataContractSerializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityContainerNameField As String
        
        ''' <summary>
        ''' Holds Nothing until an array is assigned or deserialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityKeyValuesField() As EntityKeyMember
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntitySetNameField As String
        
        ''' <summary>
        ''' DataContractSerializer stores here any incoming elements that match no DataMember and
        ''' writes them back out when the object is serialized again, so extra members from a newer
        ''' contract are not lost. BrowsableAttribute(false) hides the property from property grids.
        ''' Unlike the members below, its setter neither compares nor notifies.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityContainerName() As String
            Get
                Return Me.EntityContainerNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EntityContainerNameField, value) <> true) Then
                    Me.EntityContainerNameField = value
                    Me.RaisePropertyChanged("EntityContainerName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityKeyValues() As EntityKeyMember()
            Get
                Return Me.EntityKeyValuesField
            End Get
            Set
                ' The array is compared by reference. Changing elements inside the existing array
                ' raises nothing, while assigning a new array, even one with identical members,
                ' raises EntityKeyValues once. Code that edits keys and relies on notification
                ' must assign a new array.
                If (Object.ReferenceEquals(Me.EntityKeyValuesField, value) <> true) Then
                    Me.EntityKeyValuesField = value
                    Me.RaisePropertyChanged("EntityKeyValues")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntitySetName() As String
            Get
                Return Me.EntitySetNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EntitySetNameField, value) <> true) Then
                    Me.EntitySetNameField = value
                    Me.RaisePropertyChanged("EntitySetName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this EntityKey as sender and the changed property's name in the event
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and its subclasses can raise the event. In VB, RaiseEvent
        ''' does nothing when no handler is attached, so no Nothing check is needed first. Handlers
        ''' run synchronously on the setter's thread, before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
