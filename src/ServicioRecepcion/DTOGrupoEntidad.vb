' Carries one entity group record between this client and the WCF service: the group text, a
' periodicity code and description, and a send-grouping number. The DataContract name and
' namespace must match the service side for the DataContractSerializer to map incoming members
' onto these properties. Each property setter stores a value only when it differs and then raises
' PropertyChanged, so bound controls refresh. ExtensionData holds members the service sends that
' this class does not declare, so they survive a round trip back to the service.
Option Strict On
Option Explicit On


Namespace ServicioRecepcion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOGrupoEntidad", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOGrupoEntidad
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from classic Serializable formatting; the data contract serializer reaches this
        ''' store through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter deserialize older data that lacks this field without
        ''' failing, and the same holds for the three fields below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cAgrupadorEnvioField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cPeriodicidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tGrupoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tPeriodicidadField As String
        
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
        Public Property cAgrupadorEnvio() As Integer
            Get
                Return Me.cAgrupadorEnvioField
            End Get
            Set
                ' Integers compare by value, so assigning the current number again raises no
                ' event.
                If (Me.cAgrupadorEnvioField.Equals(value) <> true) Then
                    Me.cAgrupadorEnvioField = value
                    Me.RaisePropertyChanged("cAgrupadorEnvio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cPeriodicidad() As String
            Get
                Return Me.cPeriodicidadField
            End Get
            Set
                ' Strings compare by reference here, so an equal string held in a different
                ' instance still counts as a change and raises the event. Assigning Nothing over
                ' Nothing does not raise it.
                If (Object.ReferenceEquals(Me.cPeriodicidadField, value) <> true) Then
                    Me.cPeriodicidadField = value
                    Me.RaisePropertyChanged("cPeriodicidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tGrupo() As String
            Get
                Return Me.tGrupoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.tGrupoField, value) <> true) Then
                    Me.tGrupoField = value
                    Me.RaisePropertyChanged("tGrupo")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify too; RaiseEvent does nothing when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
