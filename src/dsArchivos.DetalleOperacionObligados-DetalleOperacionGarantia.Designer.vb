Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleOperacionObligadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleOperacionObligadosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsArchivos = New dsArchivos()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DetalleOperacionObligadosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DetalleOperacionGarantiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleOperacionGarantiaRow)
        
        Private columnCodEnvio As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnIdOperacion As Global.System.Data.DataColumn
        
        Private columnCodDptoSucursal As Global.System.Data.DataColumn
        
        Private columnCodLocalidadSucursal As Global.System.Data.DataColumn
        
        Private columncccor As Global.System.Data.DataColumn
        
        Private columnCodActividadEconomica As Global.System.Data.DataColumn
        
        Private columnDescripcionActividadEconomica As Global.System.Data.DataColumn
        
        Private columnCantidadDiasPlazo As Global.System.Data.DataColumn
        
        Private columnCodFormaPago As Global.System.Data.DataColumn
        
        Private columnTasaInteres As Global.System.Data.DataColumn
        
        Private columnCodTipoInteres As Global.System.Data.DataColumn
        
        Private columnMontoContratado As Global.System.Data.DataColumn
        
        Private columnFechaVencimiento As Global.System.Data.DataColumn
        
        Private columnCodTipoGarantia As Global.System.Data.DataColumn
        
        Private columnCodIdentificacion1 As Global.System.Data.DataColumn
        
        Private columnFechaInscripcion1 As Global.System.Data.DataColumn
        
        Private columnCodIdentificacion2 As Global.System.Data.DataColumn
        
        Private columnFechaHipoteca As Global.System.Data.DataColumn
        
        Private columnCodMoneda As Global.System.Data.DataColumn
        
        Private columnMontoGarantiaOtras As Global.System.Data.DataColumn
        
        Private columnMontoGarantiaEntidad As Global.System.Data.DataColumn
        
        Private columnMontoGarantiaNeto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetalleOperacionGarantia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEnvio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodDptoSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodDptoSucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodLocalidadSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodLocalidadSucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cccorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncccor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodActividadEconomicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodActividadEconomica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescripcionActividadEconomicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionActividadEconomica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CantidadDiasPlazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadDiasPlazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TasaInteresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaInteres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodTipoInteresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTipoInteres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoContratadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoContratado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaVencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVencimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodTipoGarantiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTipoGarantia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodIdentificacion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodIdentificacion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaInscripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInscripcion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodIdentificacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodIdentificacion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaHipotecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHipoteca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoGarantiaOtrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoGarantiaOtras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoGarantiaEntidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoGarantiaEntidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoGarantiaNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoGarantiaNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetalleOperacionGarantiaRow
            Get
                Return CType(Me.Rows(index),DetalleOperacionGarantiaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleOperacionGarantiaRowChanging As DetalleOperacionGarantiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleOperacionGarantiaRowChanged As DetalleOperacionGarantiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleOperacionGarantiaRowDeleting As DetalleOperacionGarantiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleOperacionGarantiaRowDeleted As DetalleOperacionGarantiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDetalleOperacionGarantiaRow(ByVal row As DetalleOperacionGarantiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDetalleOperacionGarantiaRow( _
                    ByVal CodEnvio As String,  _
                    ByVal FechaInicio As String,  _
                    ByVal IdOperacion As String,  _
                    ByVal CodDptoSucursal As String,  _
                    ByVal CodLocalidadSucursal As String,  _
                    ByVal cccor As String,  _
                    ByVal CodActividadEconomica As String,  _
                    ByVal DescripcionActividadEconomica As String,  _
                    ByVal CantidadDiasPlazo As String,  _
                    ByVal CodFormaPago As String,  _
                    ByVal TasaInteres As String,  _
                    ByVal CodTipoInteres As String,  _
                    ByVal MontoContratado As String,  _
                    ByVal FechaVencimiento As String,  _
                    ByVal CodTipoGarantia As String,  _
                    ByVal CodIdentificacion1 As String,  _
                    ByVal FechaInscripcion1 As String,  _
                    ByVal CodIdentificacion2 As String,  _
                    ByVal FechaHipoteca As String,  _
                    ByVal CodMoneda As String,  _
                    ByVal MontoGarantiaOtras As String,  _
                    ByVal MontoGarantiaEntidad As String,  _
                    ByVal MontoGarantiaNeto As String) As DetalleOperacionGarantiaRow
            Dim rowDetalleOperacionGarantiaRow As DetalleOperacionGarantiaRow = CType(Me.NewRow,DetalleOperacionGarantiaRow)
            Dim columnValuesArray() As Object = New Object() {CodEnvio, FechaInicio, IdOperacion, CodDptoSucursal, CodLocalidadSucursal, cccor, CodActividadEconomica, DescripcionActividadEconomica, CantidadDiasPlazo, CodFormaPago, TasaInteres, CodTipoInteres, MontoContratado, FechaVencimiento, CodTipoGarantia, CodIdentificacion1, FechaInscripcion1, CodIdentificacion2, FechaHipoteca, CodMoneda, MontoGarantiaOtras, MontoGarantiaEntidad, MontoGarantiaNeto}
            rowDetalleOperacionGarantiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleOperacionGarantiaRow)
            Return rowDetalleOperacionGarantiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetalleOperacionGarantiaDataTable = CType(MyBase.Clone,DetalleOperacionGarantiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetalleOperacionGarantiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodEnvio = MyBase.Columns("CodEnvio")
            Me.columnFechaInicio = MyBase.Columns("FechaInicio")
            Me.columnIdOperacion = MyBase.Columns("IdOperacion")
            Me.columnCodDptoSucursal = MyBase.Columns("CodDptoSucursal")
            Me.columnCodLocalidadSucursal = MyBase.Columns("CodLocalidadSucursal")
            Me.columncccor = MyBase.Columns("cccor")
            Me.columnCodActividadEconomica = MyBase.Columns("CodActividadEconomica")
            Me.columnDescripcionActividadEconomica = MyBase.Columns("DescripcionActividadEconomica")
            Me.columnCantidadDiasPlazo = MyBase.Columns("CantidadDiasPlazo")
            Me.columnCodFormaPago = MyBase.Columns("CodFormaPago")
            Me.columnTasaInteres = MyBase.Columns("TasaInteres")
            Me.columnCodTipoInteres = MyBase.Columns("CodTipoInteres")
            Me.columnMontoContratado = MyBase.Columns("MontoContratado")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnCodTipoGarantia = MyBase.Columns("CodTipoGarantia")
            Me.columnCodIdentificacion1 = MyBase.Columns("CodIdentificacion1")
            Me.columnFechaInscripcion1 = MyBase.Columns("FechaInscripcion1")
            Me.columnCodIdentificacion2 = MyBase.Columns("CodIdentificacion2")
            Me.columnFechaHipoteca = MyBase.Columns("FechaHipoteca")
            Me.columnCodMoneda = MyBase.Columns("CodMoneda")
            Me.columnMontoGarantiaOtras = MyBase.Columns("MontoGarantiaOtras")
            Me.columnMontoGarantiaEntidad = MyBase.Columns("MontoGarantiaEntidad")
            Me.columnMontoGarantiaNeto = MyBase.Columns("MontoGarantiaNeto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodEnvio = New Global.System.Data.DataColumn("CodEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEnvio)
            Me.columnFechaInicio = New Global.System.Data.DataColumn("FechaInicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicio)
            Me.columnIdOperacion = New Global.System.Data.DataColumn("IdOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOperacion)
            Me.columnCodDptoSucursal = New Global.System.Data.DataColumn("CodDptoSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDptoSucursal)
            Me.columnCodLocalidadSucursal = New Global.System.Data.DataColumn("CodLocalidadSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodLocalidadSucursal)
            Me.columncccor = New Global.System.Data.DataColumn("cccor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncccor)
            Me.columnCodActividadEconomica = New Global.System.Data.DataColumn("CodActividadEconomica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodActividadEconomica)
            Me.columnDescripcionActividadEconomica = New Global.System.Data.DataColumn("DescripcionActividadEconomica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionActividadEconomica)
            Me.columnCantidadDiasPlazo = New Global.System.Data.DataColumn("CantidadDiasPlazo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadDiasPlazo)
            Me.columnCodFormaPago = New Global.System.Data.DataColumn("CodFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFormaPago)
            Me.columnTasaInteres = New Global.System.Data.DataColumn("TasaInteres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaInteres)
            Me.columnCodTipoInteres = New Global.System.Data.DataColumn("CodTipoInteres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTipoInteres)
            Me.columnMontoContratado = New Global.System.Data.DataColumn("MontoContratado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoContratado)
            Me.columnFechaVencimiento = New Global.System.Data.DataColumn("FechaVencimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVencimiento)
            Me.columnCodTipoGarantia = New Global.System.Data.DataColumn("CodTipoGarantia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTipoGarantia)
            Me.columnCodIdentificacion1 = New Global.System.Data.DataColumn("CodIdentificacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIdentificacion1)
            Me.columnFechaInscripcion1 = New Global.System.Data.DataColumn("FechaInscripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInscripcion1)
            Me.columnCodIdentificacion2 = New Global.System.Data.DataColumn("CodIdentificacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIdentificacion2)
            Me.columnFechaHipoteca = New Global.System.Data.DataColumn("FechaHipoteca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHipoteca)
            Me.columnCodMoneda = New Global.System.Data.DataColumn("CodMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMoneda)
            Me.columnMontoGarantiaOtras = New Global.System.Data.DataColumn("MontoGarantiaOtras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoGarantiaOtras)
            Me.columnMontoGarantiaEntidad = New Global.System.Data.DataColumn("MontoGarantiaEntidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoGarantiaEntidad)
            Me.columnMontoGarantiaNeto = New Global.System.Data.DataColumn("MontoGarantiaNeto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoGarantiaNeto)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDetalleOperacionGarantiaRow() As DetalleOperacionGarantiaRow
            Return CType(Me.NewRow,DetalleOperacionGarantiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleOperacionGarantiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleOperacionGarantiaRow)
        End Function
        
    End Class
    
End Class
