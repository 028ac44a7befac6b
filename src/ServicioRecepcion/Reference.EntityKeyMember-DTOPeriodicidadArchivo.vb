' Declares the data contracts that the ServicioRecepcion client uses to exchange entity-key
' members, entity references and file-periodicity records with a WCF service through
' DataContractSerializer. Each class stores its data in private fields and exposes it through
' DataMember properties, and the serializer reads and writes those properties. Every setter except
' ExtensionData checks whether the value changed and only then raises PropertyChanged, so bound UI
' or observers see each real change once. EntityReference and its two empty subclasses share the
' ExtensionData storage, the PropertyChanged event and the RaisePropertyChanged helper declared on
' RelatedEnd. Elements the receiving contract does not know are kept in ExtensionData, so they
' survive a read-modify-write round trip.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace ServicioRecepcion
    
    ''' <summary>
    ''' Maps to the EntityKeyMember contract in the System.Data namespace, a key/value pair. Value
    ''' is typed Object, so the serializer can only accept a runtime type that is listed here or
    ''' otherwise known. Each KnownType line, including array forms such as Integer() and String(),
    ''' lets that type travel inside Value. Removing an entry makes a payload carrying that type
    ''' fail to serialize or deserialize. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityKeyMember", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrtrEstado)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityKey)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ComplexObject)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(RelatedEnd)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrvrVersion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrvrFechaHabil)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteEnvio_Result())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOGrupoEntidad)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOPeriodicidadArchivo())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Integer())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(String())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOFHabil)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOFHabil())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOEntidad)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOEntidad())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOOSEABASE)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOOSEABASE())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOTasasEncaje)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOEncajeLegal)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOEncajeLegal())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(pServicioArchivoEntidad_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(pServicioArchivoEntidad_Result())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOPeriodicidadArchivo)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrtRecepcion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteReproceso_Result())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteEnvio_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DTOGrupoEntidad())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrtRecepcion())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrtHistorial)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mrtHistorial())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(mr_spArchivoPendienteReproceso_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityKeyMember())),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtrEstadoApCHQbwL)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReference)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtRecepcionApCHQbwL)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StructuralObject)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityObject))>  _
    Public Class EntityKeyMember
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unrecognised XML elements kept by the data contract serializer. NonSerialized
        ''' keeps this field out of the SerializableAttribute (formatter) path, so there the extra
        ''' data is dropped rather than persisted.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it at its default (Nothing) instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        ''' <summary>
        ''' Stored as Object, so the setter's change check compares references, not contents.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Object
        
        ''' <summary>
        ''' The IExtensibleDataObject slot. The serializer fills it on read and writes it back on
        ''' write. The setter deliberately raises no PropertyChanged, unlike the data properties.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name uses the property name "Key" as the element name, and since
        ''' IsRequired defaults to False a missing element just leaves Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Key() As String
            Get
                Return Me.KeyField
            End Get
            Set
                ' Compares by reference, so setting Nothing over Nothing raises nothing, while
                ' assigning an equal string held in a different instance still counts as a change
                ' and raises the event.
                If (Object.ReferenceEquals(Me.KeyField, value) <> True) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever is placed here must be a primitive or one of the KnownType entries on this
        ''' class, or serialization of the pair will fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As Object
            Get
                Return Me.ValueField
            End Get
            Set
                ' For a value type, each assignment to this Object property boxes a new object, so
                ' setting Value = 3 twice raises PropertyChanged both times because the two boxes
                ' are different references.
                If (Object.ReferenceEquals(Me.ValueField, value) <> True) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed through INotifyPropertyChanged so data binding can listen. The event is not
        ''' serialized as data because it is not a DataMember.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that only this class raises the event. The string passed must match the
        ''' property name exactly, or bound listeners ignore the notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when no handler is attached, so no null
            ' check is needed before the call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Maps to the EntityReferenceOfmrtRecepcionApCHQbwL contract name. It adds no members and
    ''' inherits EntityKey from EntityReference. A separate class is needed so the serializer can
    ''' tell this wire contract name apart from the other reference type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityReferenceOfmrtRecepcionApCHQbwL", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses"),  _
     System.SerializableAttribute()>  _
    Public Class EntityReferenceOfmrtRecepcionApCHQbwL
        Inherits SCIP.ServicioRecepcion.EntityReference
        
    End Class
    
    ''' <summary>
    ''' Carries an EntityKey for a related entity. It inherits ExtensionData, PropertyChanged and
    ''' RaisePropertyChanged from RelatedEnd. The two KnownType entries let a member declared as
    ''' EntityReference receive either subclass by its contract name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityReference", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtRecepcionApCHQbwL)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtrEstadoApCHQbwL))>  _
    Public Class EntityReference
        Inherits SCIP.ServicioRecepcion.RelatedEnd
        
        ''' <summary>
        ''' Defaults to Nothing when the key is absent from the stream, thanks to OptionalField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityKeyField As SCIP.ServicioRecepcion.EntityKey
        
        ''' <summary>
        ''' Uses the RaisePropertyChanged inherited from RelatedEnd, so handlers attached to a
        ''' RelatedEnd-typed variable also see EntityKey changes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityKey() As SCIP.ServicioRecepcion.EntityKey
            Get
                Return Me.EntityKeyField
            End Get
            Set
                ' Same reference-equality rule as Key above: reassigning the same EntityKey
                ' instance raises nothing, but assigning a distinct instance does, even if it
                ' holds equal data.
                If (Object.ReferenceEquals(Me.EntityKeyField, value) <> True) Then
                    Me.EntityKeyField = value
                    Me.RaisePropertyChanged("EntityKey")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base contract for the reference types above. It owns the extension data and change
    ''' notification shared by the whole hierarchy. Its KnownType list names all three descendants,
    ''' so a RelatedEnd-typed member can carry any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RelatedEnd", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReference)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtrEstadoApCHQbwL)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(EntityReferenceOfmrtRecepcionApCHQbwL))>  _
    Public Class RelatedEnd
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One ExtensionData store serves RelatedEnd and all its subclasses, so unknown elements
        ''' from a derived contract are also kept here.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' As in EntityKeyMember, assignment here is silent and raises no PropertyChanged.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared once here. Subclasses have no event of their own, so they notify through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so EntityReference can raise notifications for its own EntityKey property
        ''' through this base helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Maps to the EntityReferenceOfmrtrEstadoApCHQbwL contract name. Like the other suffixed
    ''' reference it is empty and exists only to give the serializer a distinct type for that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityReferenceOfmrtrEstadoApCHQbwL", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses"),  _
     System.SerializableAttribute()>  _
    Public Class EntityReferenceOfmrtrEstadoApCHQbwL
        Inherits SCIP.ServicioRecepcion.EntityReference
        
    End Class
    
    ''' <summary>
    ''' A flat record exchanged with the service in the WcfServicioDato contract namespace. It holds
    ''' 17 data members: integer codes (cArchivo, cEntidad, cGrupo, cPeriodicidad, cTipoArchivo,
    ''' cVersion) and strings. Members carry no Order, so the serializer writes them in ordinal
    ''' alphabetical order. That order puts CodigoEnvio first, because uppercase "C" (67) sorts
    ''' before lowercase "c" (99).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOPeriodicidadArchivo", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOPeriodicidadArchivo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Preserves elements the service sends that this contract does not declare, so they are
        ''' returned unchanged when the object is sent back.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' String fields default to Nothing, not an empty string, when their element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodigoEnvioField As String
        
        ''' <summary>
        ''' Integer fields default to 0 when their element is absent, so a missing cArchivo cannot
        ''' be told apart from an explicit 0.
        ''' </summary>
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoEntidadField As String
        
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
        Private tPeriodicidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSeparadorDeCamposField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tTablaDeDatosField As String
        
        ''' <summary>
        ''' Assigned by the serializer during deserialization. Like the other classes, setting it
        ''' raises no notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name on the wire is exactly "CodigoEnvio". Renaming the property without
        ''' adding a Name argument would break the contract with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodigoEnvio() As String
            Get
                Return Me.CodigoEnvioField
            End Get
            Set
                ' String members use reference comparison, so a value freshly read or built at
                ' runtime counts as a change even when its text matches the current one.
                If (Object.ReferenceEquals(Me.CodigoEnvioField, value) <> True) Then
                    Me.CodigoEnvioField = value
                    Me.RaisePropertyChanged("CodigoEnvio")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Integer members use value equality instead of reference equality.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cArchivo() As Integer
            Get
                Return Me.cArchivoField
            End Get
            Set
                ' Equals compares by value: setting 5 over 5 raises nothing, while 5 to 7 stores 7
                ' and raises "cArchivo".
                If (Me.cArchivoField.Equals(value) <> True) Then
                    Me.cArchivoField = value
                    Me.RaisePropertyChanged("cArchivo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The code is held as a String, unlike the integer cEntidad below, and follows the string
        ''' change rule.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cCodigoEntidad() As String
            Get
                Return Me.cCodigoEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cCodigoEntidadField, value) <> True) Then
                    Me.cCodigoEntidadField = value
                    Me.RaisePropertyChanged("cCodigoEntidad")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Integer code with value-equality change detection. A default of 0 means either unset or
        ''' a real 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEntidad() As Integer
            Get
                Return Me.cEntidadField
            End Get
            Set
                If (Me.cEntidadField.Equals(value) <> True) Then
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
                If (Me.cGrupoField.Equals(value) <> True) Then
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
                If (Me.cPeriodicidadField.Equals(value) <> True) Then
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
                If (Me.cTipoArchivoField.Equals(value) <> True) Then
                    Me.cTipoArchivoField = value
                    Me.RaisePropertyChanged("cTipoArchivo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Although its name begins with "c" like the integer codes, this member is a String and
        ''' uses reference comparison.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoEntidad() As String
            Get
                Return Me.cTipoEntidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.cTipoEntidadField, value) <> True) Then
                    Me.cTipoEntidadField = value
                    Me.RaisePropertyChanged("cTipoEntidad")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A value-type member: repeating the same number is a no-op for listeners.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cVersion() As Integer
            Get
                Return Me.cVersionField
            End Get
            Set
                If (Me.cVersionField.Equals(value) <> True) Then
                    Me.cVersionField = value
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
                If (Object.ReferenceEquals(Me.tArchivoField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.tArchivoIdentificadorField, value) <> True) Then
                    Me.tArchivoIdentificadorField = value
                    Me.RaisePropertyChanged("tArchivoIdentificador")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A separate string from tArchivoIdentificador. The two are stored and notified
        ''' independently, and setting one never changes the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivoIdentificadorParaEnvio() As String
            Get
                Return Me.tArchivoIdentificadorParaEnvioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tArchivoIdentificadorParaEnvioField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.tDetalleEntidadField, value) <> True) Then
                    Me.tDetalleEntidadField = value
                    Me.RaisePropertyChanged("tDetalleEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tPeriodicidad() As String
            Get
                Return Me.tPeriodicidadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tPeriodicidadField, value) <> True) Then
                    Me.tPeriodicidadField = value
                    Me.RaisePropertyChanged("tPeriodicidad")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The separator is only stored and passed along here. Nothing in this class reads or
        ''' checks it, so an empty or Nothing separator is accepted as is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tSeparadorDeCampos() As String
            Get
                Return Me.tSeparadorDeCamposField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tSeparadorDeCamposField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.tSiglaEntidadField, value) <> True) Then
                    Me.tSiglaEntidadField = value
                    Me.RaisePropertyChanged("tSiglaEntidad")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last member in ordinal order, so it is written last by the serializer.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tTablaDeDatos() As String
            Get
                Return Me.tTablaDeDatosField
            End Get
            Set
                ' Notification fires only after the field is updated, so handlers reading
                ' tTablaDeDatos see the new value.
                If (Object.ReferenceEquals(Me.tTablaDeDatosField, value) <> True) Then
                    Me.tTablaDeDatosField = value
                    Me.RaisePropertyChanged("tTablaDeDatos")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A single event serves every property of this class. Handlers tell them apart by
        ''' PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own property name as a literal string. A mismatch would silently
        ''' stop bindings on that property from refreshing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
