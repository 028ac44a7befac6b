' Defines four data-contract classes that carry values between a client and a WCF service.
' DTOEncajeLegal holds decimal amounts, a date and two currency strings; DTOTasasEncaje holds a
' factor and a percentage; DTOOSEABASE holds a currency and a balance; DTOEntidad holds codes,
' integer flags, a creation date and descriptive strings. When a message is read,
' DataContractSerializer fills each class's private backing fields. When a message is written, it
' reads them back through the DataMember properties. Elements the contract has no member for are
' kept in ExtensionData, so they survive a read-modify-send round trip. Each DataMember setter
' stores a value only when it differs from the current one and then calls RaisePropertyChanged, so
' listeners hear once per actual change; no state is shared between classes or instances.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace ServicioRecepcion
    
    ''' <summary>
    ''' The DataContract name and namespace must match what the service puts on the wire; if either
    ''' differs, incoming elements are not matched to this type. SerializableAttribute also lets the
    ''' type go through field-based formatter serialization, which ignores DataMember and works on
    ''' the private fields directly. That is why the fields carry NonSerialized and OptionalField
    ''' markers. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOEncajeLegal", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOEncajeLegal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever the incoming message contained that this contract has no member for, so
        ''' it can be written back unchanged. NonSerialized keeps it out of field-based formatter
        ''' serialization, so only the data contract path carries it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField tells a formatter reading an older stream that this field may be absent;
        ''' instead of failing, the field keeps its zero default. The same holds for every field
        ''' below (Nothing for strings, Date.MinValue for the date).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdicionaDeduceEfectivoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdicionaDeduceTitulosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Constituido40Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Constituido60Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConstituidoEfectivoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConstituidoTitulosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeficienciaExcedente40Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeficienciaExcedente60Field As Decimal
        
        ''' <summary>
        ''' Date is a value type, so a message without this element leaves Date.MinValue here rather
        ''' than Nothing; callers cannot tell "not sent" from that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FechaField As Date
        
        ''' <summary>
        ''' Strings default to Nothing when the element is missing, unlike the Decimal fields, which
        ''' default to 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonedaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MontoConstituidoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MontoOtrosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MontoRequeridoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OSEField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OSE100Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OSETitulosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Requerido40Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Requerido60Field As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequeridoEfectivoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequeridoTitulosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequeridoTotalEfectivoField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequeridoTotalTitulosField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoMonedaField As String
        
        ''' <summary>
        ''' DataContractSerializer assigns this after reading and reads it when writing.
        ''' Browsable(false) hides it from property grids and designers. Unlike the data members,
        ''' its setter neither compares nor notifies.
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
        ''' DataMember has no Name, so the wire element name is the property name, and renaming the
        ''' property breaks the contract. With no Order, the serializer writes members in ordinal
        ''' alphabetical order, which the declaration order here already follows.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdicionaDeduceEfectivo() As Decimal
            Get
                Return Me.AdicionaDeduceEfectivoField
            End Get
            Set
                ' Decimal.Equals compares numeric value, not scale. With 1.0 stored, setting 1.00
                ' counts as equal, so the field keeps 1.0 and no event fires; the trailing zero of
                ' the new value is lost.
                If (Me.AdicionaDeduceEfectivoField.Equals(value) <> true) Then
                    Me.AdicionaDeduceEfectivoField = value
                    ' Raised after the assignment so that a handler reading the property back sees
                    ' the new value.
                    Me.RaisePropertyChanged("AdicionaDeduceEfectivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdicionaDeduceTitulos() As Decimal
            Get
                Return Me.AdicionaDeduceTitulosField
            End Get
            Set
                If (Me.AdicionaDeduceTitulosField.Equals(value) <> true) Then
                    Me.AdicionaDeduceTitulosField = value
                    Me.RaisePropertyChanged("AdicionaDeduceTitulos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Constituido40() As Decimal
            Get
                Return Me.Constituido40Field
            End Get
            Set
                ' Same compare-then-notify rule as the other Decimal members. Setting the value it
                ' already holds, for example 0 on a fresh instance, raises nothing.
                If (Me.Constituido40Field.Equals(value) <> true) Then
                    Me.Constituido40Field = value
                    Me.RaisePropertyChanged("Constituido40")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Constituido60() As Decimal
            Get
                Return Me.Constituido60Field
            End Get
            Set
                If (Me.Constituido60Field.Equals(value) <> true) Then
                    Me.Constituido60Field = value
                    Me.RaisePropertyChanged("Constituido60")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConstituidoEfectivo() As Decimal
            Get
                Return Me.ConstituidoEfectivoField
            End Get
            Set
                If (Me.ConstituidoEfectivoField.Equals(value) <> true) Then
                    Me.ConstituidoEfectivoField = value
                    Me.RaisePropertyChanged("ConstituidoEfectivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConstituidoTitulos() As Decimal
            Get
                Return Me.ConstituidoTitulosField
            End Get
            Set
                If (Me.ConstituidoTitulosField.Equals(value) <> true) Then
                    Me.ConstituidoTitulosField = value
                    Me.RaisePropertyChanged("ConstituidoTitulos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DeficienciaExcedente40() As Decimal
            Get
                Return Me.DeficienciaExcedente40Field
            End Get
            Set
                ' The comparison uses only this field. Nothing here recomputes or checks this
                ' value against the Requerido or Constituido members, so keeping them consistent
                ' is up to the caller or the service.
                If (Me.DeficienciaExcedente40Field.Equals(value) <> true) Then
                    Me.DeficienciaExcedente40Field = value
                    Me.RaisePropertyChanged("DeficienciaExcedente40")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DeficienciaExcedente60() As Decimal
            Get
                Return Me.DeficienciaExcedente60Field
            End Get
            Set
                If (Me.DeficienciaExcedente60Field.Equals(value) <> true) Then
                    Me.DeficienciaExcedente60Field = value
                    Me.RaisePropertyChanged("DeficienciaExcedente60")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return Me.FechaField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. A Local and a Utc value with
                ' the same ticks count as equal, so the stored Kind is not replaced and no event
                ' fires.
                If (Me.FechaField.Equals(value) <> true) Then
                    Me.FechaField = value
                    Me.RaisePropertyChanged("Fecha")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Moneda() As String
            Get
                Return Me.MonedaField
            End Get
            Set
                ' Strings are compared by reference, not content. A separately built String with
                ' the same characters counts as different, so it is stored and the event fires
                ' although the text is unchanged. Setting Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.MonedaField, value) <> true) Then
                    Me.MonedaField = value
                    Me.RaisePropertyChanged("Moneda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MontoConstituido() As Decimal
            Get
                Return Me.MontoConstituidoField
            End Get
            Set
                ' The event name passed below must spell the property exactly, since listeners
                ' filter on that string; a mismatch silently leaves bound views stale.
                If (Me.MontoConstituidoField.Equals(value) <> true) Then
                    Me.MontoConstituidoField = value
                    Me.RaisePropertyChanged("MontoConstituido")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MontoOtros() As Decimal
            Get
                Return Me.MontoOtrosField
            End Get
            Set
                If (Me.MontoOtrosField.Equals(value) <> true) Then
                    Me.MontoOtrosField = value
                    Me.RaisePropertyChanged("MontoOtros")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MontoRequerido() As Decimal
            Get
                Return Me.MontoRequeridoField
            End Get
            Set
                If (Me.MontoRequeridoField.Equals(value) <> true) Then
                    Me.MontoRequeridoField = value
                    Me.RaisePropertyChanged("MontoRequerido")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OSE() As Decimal
            Get
                Return Me.OSEField
            End Get
            Set
                If (Me.OSEField.Equals(value) <> true) Then
                    Me.OSEField = value
                    Me.RaisePropertyChanged("OSE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OSE100() As Decimal
            Get
                Return Me.OSE100Field
            End Get
            Set
                ' Comparison and notification are per property. Setting OSE100 does not touch OSE
                ' or OSETitulos, even though they are neighbours in the contract.
                If (Me.OSE100Field.Equals(value) <> true) Then
                    Me.OSE100Field = value
                    Me.RaisePropertyChanged("OSE100")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OSETitulos() As Decimal
            Get
                Return Me.OSETitulosField
            End Get
            Set
                If (Me.OSETitulosField.Equals(value) <> true) Then
                    Me.OSETitulosField = value
                    Me.RaisePropertyChanged("OSETitulos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Requerido40() As Decimal
            Get
                Return Me.Requerido40Field
            End Get
            Set
                If (Me.Requerido40Field.Equals(value) <> true) Then
                    Me.Requerido40Field = value
                    Me.RaisePropertyChanged("Requerido40")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Requerido60() As Decimal
            Get
                Return Me.Requerido60Field
            End Get
            Set
                If (Me.Requerido60Field.Equals(value) <> true) Then
                    Me.Requerido60Field = value
                    Me.RaisePropertyChanged("Requerido60")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequeridoEfectivo() As Decimal
            Get
                Return Me.RequeridoEfectivoField
            End Get
            Set
                If (Me.RequeridoEfectivoField.Equals(value) <> true) Then
                    Me.RequeridoEfectivoField = value
                    Me.RaisePropertyChanged("RequeridoEfectivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequeridoTitulos() As Decimal
            Get
                Return Me.RequeridoTitulosField
            End Get
            Set
                If (Me.RequeridoTitulosField.Equals(value) <> true) Then
                    Me.RequeridoTitulosField = value
                    Me.RaisePropertyChanged("RequeridoTitulos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequeridoTotalEfectivo() As Decimal
            Get
                Return Me.RequeridoTotalEfectivoField
            End Get
            Set
                ' A value set here is not derived from RequeridoEfectivo or any other member. Each
                ' total is carried as sent and notified on its own.
                If (Me.RequeridoTotalEfectivoField.Equals(value) <> true) Then
                    Me.RequeridoTotalEfectivoField = value
                    Me.RaisePropertyChanged("RequeridoTotalEfectivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequeridoTotalTitulos() As Decimal
            Get
                Return Me.RequeridoTotalTitulosField
            End Get
            Set
                If (Me.RequeridoTotalTitulosField.Equals(value) <> true) Then
                    Me.RequeridoTotalTitulosField = value
                    Me.RaisePropertyChanged("RequeridoTotalTitulos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoMoneda() As String
            Get
                Return Me.TipoMonedaField
            End Get
            Set
                ' Same reference check as Moneda, so assigning an equal but distinct string still
                ' raises PropertyChanged for TipoMoneda.
                If (Object.ReferenceEquals(Me.TipoMonedaField, value) <> true) Then
                    Me.TipoMonedaField = value
                    Me.RaisePropertyChanged("TipoMoneda")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can notify for their own members through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the test and the call cannot turn the invocation into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method does nothing; setters may
            ' therefore call it freely before any binding exists.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance, so one handler shared across several DTOs can tell
                ' which object changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same data contract namespace as the other classes, and the same extension-data,
    ''' optional-field and notification pattern, applied to two decimal values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOTasasEncaje", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOTasasEncaje
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown elements from the service land here and are resent on the next write, as in
        ''' DTOEncajeLegal.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Zero when absent from the message or the formatter stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FactorField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PorcentajeField As Decimal
        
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
        Public Property Factor() As Decimal
            Get
                Return Me.FactorField
            End Get
            Set
                ' Factor and Porcentaje are stored and notified independently; setting one never
                ' updates the other.
                If (Me.FactorField.Equals(value) <> true) Then
                    Me.FactorField = value
                    Me.RaisePropertyChanged("Factor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Porcentaje() As Decimal
            Get
                Return Me.PorcentajeField
            End Get
            Set
                ' Decimal value comparison applies here too: 5 and 5.00 are equal, so switching
                ' between them neither stores nor notifies.
                If (Me.PorcentajeField.Equals(value) <> true) Then
                    Me.PorcentajeField = value
                    Me.RaisePropertyChanged("Porcentaje")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this method because each declares its own PropertyChanged
        ''' event and backing delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A two-member contract pairing a currency string with a decimal balance, using the same
    ''' change-notifying pattern as the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOOSEABASE", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOOSEABASE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps elements this contract lacks, so a newer service's extra fields are not dropped
        ''' when an instance is sent back.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nothing until set or received. The property's reference comparison treats two equal-text
        ''' strings as different.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MonedaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SaldoField As Decimal
        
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
        Public Property Moneda() As String
            Get
                Return Me.MonedaField
            End Get
            Set
                ' Assigning the same String instance raises nothing, but an equal copy, such as
                ' one read from another message, fires PropertyChanged for Moneda.
                If (Object.ReferenceEquals(Me.MonedaField, value) <> true) Then
                    Me.MonedaField = value
                    Me.RaisePropertyChanged("Moneda")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Return Me.SaldoField
            End Get
            Set
                ' Decimal.Equals is value based, so a change only in scale is ignored here.
                If (Me.SaldoField.Equals(value) <> true) Then
                    Me.SaldoField = value
                    Me.RaisePropertyChanged("Saldo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against the delegate becoming Nothing after the check if the
            ' last handler unsubscribes concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries an entity's identifying codes, several nullable integer flags, a creation date and
    ''' descriptive strings. Its members follow ordinal alphabetical order, which is why CodigoEnvio
    ''' (uppercase C) precedes the lowercase b-prefixed members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DTOEntidad", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfServicioDato"),  _
     System.SerializableAttribute()>  _
    Public Class DTOEntidad
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Preserves unrecognised elements of this entity across a receive-and-resend cycle.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodigoEnvioField As String
        
        ''' <summary>
        ''' Integer? lets the message carry "no value" distinctly from 0. If the element is missing
        ''' or nil, the field stays Nothing, which is also true of the other nullable fields here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bEntidadSeleccionadaField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bEsAuditorField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bEsEmisorField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private bFondoInversionAbiertoField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cCodigoEntidadField As String
        
        ''' <summary>
        ''' Plain Integer, so a missing element leaves 0, indistinguishable from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cEntidadField As Integer
        
        ''' <summary>
        ''' Nullable like the b-prefixed flags, unlike cEntidad and cTipoPersona, which always hold
        ''' a number.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cSAFIField? As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private cTipoPersonaField As Integer
        
        ''' <summary>
        ''' Value-type Date: when not sent it stays Date.MinValue, never Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dFechaCreacionField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tDetalleEntidadField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSAFIField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private tSiglaEntidadField As String
        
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
        Public Property CodigoEnvio() As String
            Get
                Return Me.CodigoEnvioField
            End Get
            Set
                ' The reference comparison means an equal code supplied as a new String still
                ' raises PropertyChanged for CodigoEnvio.
                If (Object.ReferenceEquals(Me.CodigoEnvioField, value) <> true) Then
                    Me.CodigoEnvioField = value
                    Me.RaisePropertyChanged("CodigoEnvio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bEntidadSeleccionada() As Integer?
            Get
                Return Me.bEntidadSeleccionadaField
            End Get
            Set
                ' Nullable Equals treats Nothing as equal only to Nothing. Nothing to Nothing
                ' raises nothing; Nothing to 0 is a change and fires; 1 to 1 raises nothing.
                If (Me.bEntidadSeleccionadaField.Equals(value) <> true) Then
                    Me.bEntidadSeleccionadaField = value
                    Me.RaisePropertyChanged("bEntidadSeleccionada")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bEsAuditor() As Integer?
            Get
                Return Me.bEsAuditorField
            End Get
            Set
                If (Me.bEsAuditorField.Equals(value) <> true) Then
                    Me.bEsAuditorField = value
                    Me.RaisePropertyChanged("bEsAuditor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bEsEmisor() As Integer?
            Get
                Return Me.bEsEmisorField
            End Get
            Set
                ' Same nullable comparison: clearing a set value back to Nothing counts as a
                ' change and is notified.
                If (Me.bEsEmisorField.Equals(value) <> true) Then
                    Me.bEsEmisorField = value
                    Me.RaisePropertyChanged("bEsEmisor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property bFondoInversionAbierto() As Integer?
            Get
                Return Me.bFondoInversionAbiertoField
            End Get
            Set
                If (Me.bFondoInversionAbiertoField.Equals(value) <> true) Then
                    Me.bFondoInversionAbiertoField = value
                    Me.RaisePropertyChanged("bFondoInversionAbierto")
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
                ' Plain Integer equality. Setting 0 on a fresh instance is not a change, because 0
                ' is already the field's default.
                If (Me.cEntidadField.Equals(value) <> true) Then
                    Me.cEntidadField = value
                    Me.RaisePropertyChanged("cEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cSAFI() As Integer?
            Get
                Return Me.cSAFIField
            End Get
            Set
                ' Moving cSAFI between Nothing and a number is notified. Nothing here keeps it in
                ' step with tSAFI.
                If (Me.cSAFIField.Equals(value) <> true) Then
                    Me.cSAFIField = value
                    Me.RaisePropertyChanged("cSAFI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoEntidad() As String
            Get
                Return Me.cTipoEntidadField
            End Get
            Set
                ' Reference comparison; an empty String replacing Nothing is a change, and so is
                ' an equal-text copy.
                If (Object.ReferenceEquals(Me.cTipoEntidadField, value) <> true) Then
                    Me.cTipoEntidadField = value
                    Me.RaisePropertyChanged("cTipoEntidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property cTipoPersona() As Integer
            Get
                Return Me.cTipoPersonaField
            End Get
            Set
                ' Integer equality; the value is stored as given, with no range check.
                If (Me.cTipoPersonaField.Equals(value) <> true) Then
                    Me.cTipoPersonaField = value
                    Me.RaisePropertyChanged("cTipoPersona")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dFechaCreacion() As Date
            Get
                Return Me.dFechaCreacionField
            End Get
            Set
                ' Ticks-only Date comparison, so a change of Kind alone does not replace the
                ' stored value.
                If (Me.dFechaCreacionField.Equals(value) <> true) Then
                    Me.dFechaCreacionField = value
                    Me.RaisePropertyChanged("dFechaCreacion")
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
        Public Property tSAFI() As String
            Get
                Return Me.tSAFIField
            End Get
            Set
                ' tSAFI and cSAFI are independent members; updating one neither changes nor
                ' notifies the other.
                If (Object.ReferenceEquals(Me.tSAFIField, value) <> true) Then
                    Me.tSAFIField = value
                    Me.RaisePropertyChanged("tSAFI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tSiglaEntidad() As String
            Get
                Return Me.tSiglaEntidadField
            End Get
            Set
                ' This is the last DataMember; in ordinal order tSiglaEntidad sorts after tSAFI
                ' because 'i' follows 'A'.
                If (Object.ReferenceEquals(Me.tSiglaEntidadField, value) <> true) Then
                    Me.tSiglaEntidadField = value
                    Me.RaisePropertyChanged("tSiglaEntidad")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters above depend on this no-op-without-subscribers behaviour, so properties can
        ''' be set during deserialization or before binding without failing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The event argument carries only the property name; listeners must read the
                ' property again to get the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
