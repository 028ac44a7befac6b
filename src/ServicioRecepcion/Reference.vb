' Holds data contracts for messages exchanged with a remote service: a flat record type with
' eighteen properties (six Integer, twelve String), a base class that keeps unknown message data
' and declares the PropertyChanged event, and an entity base that adds an EntityKey identity.
' Every property setter stores the incoming value only when it differs from the stored one, and
' only then calls RaisePropertyChanged with that property's own name, so bound views refresh once
' per real change. The contract attributes fix the wire names and namespaces, and
' IsReference:=true makes the serializer write a shared instance once and refer back to it rather
' than duplicating it. The KnownType lists on the base classes tell the serializer which derived
' types may appear where only the base type is declared, so any new derived type must be added
' there to be readable.
Option Strict On
Option Explicit On


Namespace ServicioRecepcion
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mr_spArchivoPendienteEnvio_Result", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato", IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class mr_spArchivoPendienteEnvio_Result
        Inherits ComplexObject

        ''' <summary>
        ''' String members start as Nothing and stay Nothing when an incoming message omits the
        ''' element, because the member is optional on read; code that consumes these values must
        ''' allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodigoEnvioField As String

        ''' <summary>
        ''' Integer members default to 0 when the element is absent, so a stored 0 cannot be told
        ''' apart from a value the sender never sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cArchivoField As Integer

        ''' <summary>
        ''' With no Order set on any DataMember, the serializer writes members in ordinal name
        ''' order, so CodigoEnvio (uppercase C) precedes cArchivo and the t-prefixed members come
        ''' last.
        ''' </summary>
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
        ''' cTipoEntidad is held as a String, unlike the Integer c-prefixed members, so its setter
        ''' uses the reference comparison of the string members rather than value equality.
        ''' </summary>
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
        Private tGrupoNombreField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tPeriodicidadField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSeparadorDeCamposField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tTablaDeDatosField As String

        '''<summary>
        '''There are no comments for CodigoEnvio in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodigoEnvio() As String
            Get
                Return Me.CodigoEnvioField
            End Get
            Set
                ' Strings are compared by reference, not by content: assigning a separately built
                ' String with the same text still stores it and raises the event, while
                ' reassigning the same instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.CodigoEnvioField, value) <> true) Then
                    Me.CodigoEnvioField = value
                    ' The field is assigned before the event is raised, so a handler that reads
                    ' CodigoEnvio back sees the new value; the literal must match the property
                    ' name exactly or bindings listening for that name will not refresh.
                    Me.RaisePropertyChanged("CodigoEnvio")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for cArchivo in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cArchivo() As Integer
            Get
                Return Me.cArchivoField
            End Get
            Set
                ' Integer.Equals compares values: with 7 stored, setting 7 raises nothing, while
                ' setting 8 stores it and raises exactly one PropertyChanged("cArchivo").
                If (Me.cArchivoField.Equals(value) <> true) Then
                    Me.cArchivoField = value
                    Me.RaisePropertyChanged("cArchivo")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for cCodigoEntidad in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for cEntidad in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cEntidad() As Integer
            Get
                Return Me.cEntidadField
            End Get
            Set
                ' The serializer fills DataMember properties through these setters, so an element
                ' carrying 0 leaves the default field unchanged and raises nothing, while a
                ' nonzero value raises the event on an object that normally has no subscribers
                ' yet.
                If (Me.cEntidadField.Equals(value) <> true) Then
                    Me.cEntidadField = value
                    Me.RaisePropertyChanged("cEntidad")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for cGrupo in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for cPeriodicidad in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for cTipoArchivo in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for cTipoEntidad in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoEntidad() As String
            Get
                Return Me.cTipoEntidadField
            End Get
            Set
                ' Because this member is a String, clearing it with Nothing raises the event only
                ' if a value was stored; a second Nothing assignment is ignored.
                If (Object.ReferenceEquals(Me.cTipoEntidadField, value) <> true) Then
                    Me.cTipoEntidadField = value
                    Me.RaisePropertyChanged("cTipoEntidad")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for cVersion in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cVersion() As Integer
            Get
                Return Me.cVersionField
            End Get
            Set
                ' A negative or zero value is stored like any other; the setter applies no range
                ' rule, only the equality check.
                If (Me.cVersionField.Equals(value) <> true) Then
                    Me.cVersionField = value
                    Me.RaisePropertyChanged("cVersion")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for tArchivo in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivo() As String
            Get
                Return Me.tArchivoField
            End Get
            Set
                ' Setting Nothing over a stored value clears it and raises
                ' PropertyChanged("tArchivo"); setting Nothing when the field is already Nothing
                ' matches by reference and raises nothing.
                If (Object.ReferenceEquals(Me.tArchivoField, value) <> true) Then
                    Me.tArchivoField = value
                    Me.RaisePropertyChanged("tArchivo")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for tArchivoIdentificador in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for tArchivoIdentificadorParaEnvio in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tArchivoIdentificadorParaEnvio() As String
            Get
                Return Me.tArchivoIdentificadorParaEnvioField
            End Get
            Set
                ' The property name is also the element name on the wire, so renaming this
                ' property or the string passed to RaisePropertyChanged changes the contract or
                ' the notification independently; both must stay in step with the service.
                If (Object.ReferenceEquals(Me.tArchivoIdentificadorParaEnvioField, value) <> true) Then
                    Me.tArchivoIdentificadorParaEnvioField = value
                    Me.RaisePropertyChanged("tArchivoIdentificadorParaEnvio")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for tDetalleEntidad in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for tGrupoNombre in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for tPeriodicidad in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for tSeparadorDeCampos in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tSeparadorDeCampos() As String
            Get
                Return Me.tSeparadorDeCamposField
            End Get
            Set
                ' The stored text is kept exactly as given, including an empty string, which is a
                ' distinct value from Nothing and does raise the event when replacing Nothing.
                If (Object.ReferenceEquals(Me.tSeparadorDeCamposField, value) <> true) Then
                    Me.tSeparadorDeCamposField = value
                    Me.RaisePropertyChanged("tSeparadorDeCampos")
                End If
            End Set
        End Property

        '''<summary>
        '''There are no comments for tSiglaEntidad in the schema.
        '''</summary>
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

        '''<summary>
        '''There are no comments for tTablaDeDatos in the schema.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tTablaDeDatos() As String
            Get
                ' The getter hands back the stored String itself; Strings are immutable, so a
                ' caller cannot change the stored text through the returned reference.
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

    '''<summary>
    '''Representa una referencia con tipos a un objeto que posee persistencia (una tabla, vista o procedimiento almacenado).
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StructuralObject", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses", IsReference:=true),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mr_spArchivoPendienteEnvio_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtrEstado)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtHistorial)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrvrVersion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrvrFechaHabil)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtRecepcion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.pServicioArchivoEntidad_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mr_spArchivoPendienteReproceso_Result)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.EntityObject)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.ComplexObject)),  _
     System.SerializableAttribute()>  _
    Partial Public Class StructuralObject
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Marked NonSerialized so binary serialization of the object skips this bag of unknown
        ''' elements; only the data contract serializer fills it and writes it back.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' When a message carries elements this contract does not declare, the serializer keeps
        ''' them here on read and emits them again on the next write, so a round trip through this
        ''' client does not drop data added by a newer contract; Browsable(false) keeps it out of
        ''' property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' No change check and no event here, unlike the data properties, because this
                ' value is exchanged with the serializer rather than bound to a view.
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Raised by every data property setter in the derived types after the stored value
        ''' actually changes; handlers receive the changed object as sender and the property name in
        ''' the arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so only this class and derived classes can raise the event; the name passed in
        ''' is not checked against the real properties, so a misspelled name notifies listeners of a
        ''' property that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no subscribers does nothing in Visual Basic, so no Nothing check is
            ' needed; a new arguments object is built on each call and handlers run synchronously
            ' on the caller's thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<summary>
    '''Se utiliza para hacer referencia a objetos de entidad en los tipos de entidad que tienen identidad.
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntityObject", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Objects.DataClasses", IsReference:=true),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtRecepcion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtrEstado)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrvrVersion)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrtHistorial)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SCIP.ServicioRecepcion.mrvrFechaHabil)),  _
     System.SerializableAttribute()>  _
    Partial Public Class EntityObject
        Inherits StructuralObject

        ''' <summary>
        ''' Defaults to Nothing when the message omits it, leaving the entity with no identity value
        ''' until one is assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityKeyField As EntityKey

        '''<summary>
        '''Obtiene o establece la identidad de la entidad.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityKey() As EntityKey
            Get
                Return Me.EntityKeyField
            End Get
            Set
                ' EntityKey is compared by reference: assigning a separate key object equal in
                ' content still counts as a change, stores the new object and raises
                ' PropertyChanged("EntityKey").
                If (Object.ReferenceEquals(Me.EntityKeyField, value) <> true) Then
                    Me.EntityKeyField = value
                    Me.RaisePropertyChanged("EntityKey")
                End If
            End Set
        End Property
    End Class
End Namespace
