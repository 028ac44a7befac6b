Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleOperacionCuentaContableDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleOperacionCuentaContableRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDetalleOperacionCuentaContableRow( _
                    ByVal CodEnvio As String,  _
                    ByVal FechaInicio As Date,  _
                    ByVal IdOperacion As String,  _
                    ByVal CodDptoSucursal As String,  _
                    ByVal CodLocalidadSucursal As String,  _
                    ByVal cccor As String,  _
                    ByVal DescripcionCuentaContable As String,  _
                    ByVal CodActividadEconomica As String,  _
                    ByVal DescripcionActividad As String,  _
                    ByVal CantidadDiasPlazo As String,  _
                    ByVal CodFormaPago As String,  _
                    ByVal CodTipoInteres As String,  _
                    ByVal ptinte As Decimal,  _
                    ByVal MontoContratado As Decimal,  _
                    ByVal MontoComputable As Decimal,  _
                    ByVal Saldo As Decimal,  _
                    ByVal msrgl As Decimal,  _
                    ByVal FechaActualizacion As Date,  _
                    ByVal FechaIncumplimiento As Date,  _
                    ByVal FechaVencimiento As Date,  _
                    ByVal CuentaContable As String) As DetalleOperacionCuentaContableRow
            Dim rowDetalleOperacionCuentaContableRow As DetalleOperacionCuentaContableRow = CType(Me.NewRow,DetalleOperacionCuentaContableRow)
            Dim columnValuesArray() As Object = New Object() {CodEnvio, FechaInicio, IdOperacion, CodDptoSucursal, CodLocalidadSucursal, cccor, DescripcionCuentaContable, CodActividadEconomica, DescripcionActividad, CantidadDiasPlazo, CodFormaPago, CodTipoInteres, ptinte, MontoContratado, MontoComputable, Saldo, msrgl, FechaActualizacion, FechaIncumplimiento, FechaVencimiento, CuentaContable}
            rowDetalleOperacionCuentaContableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleOperacionCuentaContableRow)
            Return rowDetalleOperacionCuentaContableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetalleOperacionCuentaContableDataTable = CType(MyBase.Clone,DetalleOperacionCuentaContableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetalleOperacionCuentaContableDataTable()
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
            Me.columnDescripcionCuentaContable = MyBase.Columns("DescripcionCuentaContable")
            Me.columnCodActividadEconomica = MyBase.Columns("CodActividadEconomica")
            Me.columnDescripcionActividad = MyBase.Columns("DescripcionActividad")
            Me.columnCantidadDiasPlazo = MyBase.Columns("CantidadDiasPlazo")
            Me.columnCodFormaPago = MyBase.Columns("CodFormaPago")
            Me.columnCodTipoInteres = MyBase.Columns("CodTipoInteres")
            Me.columnptinte = MyBase.Columns("ptinte")
            Me.columnMontoContratado = MyBase.Columns("MontoContratado")
            Me.columnMontoComputable = MyBase.Columns("MontoComputable")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnmsrgl = MyBase.Columns("msrgl")
            Me.columnFechaActualizacion = MyBase.Columns("FechaActualizacion")
            Me.columnFechaIncumplimiento = MyBase.Columns("FechaIncumplimiento")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnCuentaContable = MyBase.Columns("CuentaContable")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodEnvio = New Global.System.Data.DataColumn("CodEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEnvio)
            Me.columnFechaInicio = New Global.System.Data.DataColumn("FechaInicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicio)
            Me.columnIdOperacion = New Global.System.Data.DataColumn("IdOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOperacion)
            Me.columnCodDptoSucursal = New Global.System.Data.DataColumn("CodDptoSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDptoSucursal)
            Me.columnCodLocalidadSucursal = New Global.System.Data.DataColumn("CodLocalidadSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodLocalidadSucursal)
            Me.columncccor = New Global.System.Data.DataColumn("cccor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncccor)
            Me.columnDescripcionCuentaContable = New Global.System.Data.DataColumn("DescripcionCuentaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionCuentaContable)
            Me.columnCodActividadEconomica = New Global.System.Data.DataColumn("CodActividadEconomica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodActividadEconomica)
            Me.columnDescripcionActividad = New Global.System.Data.DataColumn("DescripcionActividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionActividad)
            Me.columnCantidadDiasPlazo = New Global.System.Data.DataColumn("CantidadDiasPlazo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadDiasPlazo)
            Me.columnCodFormaPago = New Global.System.Data.DataColumn("CodFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFormaPago)
            Me.columnCodTipoInteres = New Global.System.Data.DataColumn("CodTipoInteres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTipoInteres)
            Me.columnptinte = New Global.System.Data.DataColumn("ptinte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptinte)
            Me.columnMontoContratado = New Global.System.Data.DataColumn("MontoContratado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoContratado)
            Me.columnMontoComputable = New Global.System.Data.DataColumn("MontoComputable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoComputable)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnmsrgl = New Global.System.Data.DataColumn("msrgl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsrgl)
            Me.columnFechaActualizacion = New Global.System.Data.DataColumn("FechaActualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaActualizacion)
            Me.columnFechaIncumplimiento = New Global.System.Data.DataColumn("FechaIncumplimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaIncumplimiento)
            Me.columnFechaVencimiento = New Global.System.Data.DataColumn("FechaVencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVencimiento)
            Me.columnCuentaContable = New Global.System.Data.DataColumn("CuentaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaContable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDetalleOperacionCuentaContableRow() As DetalleOperacionCuentaContableRow
            Return CType(Me.NewRow,DetalleOperacionCuentaContableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleOperacionCuentaContableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleOperacionCuentaContableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetalleOperacionCuentaContableRowChanged(Me, New DetalleOperacionCuentaContableRowChangeEvent(CType(e.Row,DetalleOperacionCuentaContableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DetalleOperacionCuentaContableRowChanging(Me, New DetalleOperacionCuentaContableRowChangeEvent(CType(e.Row,DetalleOperacionCuentaContableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DetalleOperacionCuentaContableRowDeleted(Me, New DetalleOperacionCuentaContableRowChangeEvent(CType(e.Row,DetalleOperacionCuentaContableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DetalleOperacionCuentaContableRowDeleting(Me, New DetalleOperacionCuentaContableRowChangeEvent(CType(e.Row,DetalleOperacionCuentaContableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDetalleOperacionCuentaContableRow(ByVal row As DetalleOperacionCuentaContableRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "DetalleOperacionCuentaContableDataTable"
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
    Partial Public Class CatalogoObligadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CatalogoObligadosRow)
        
        Private columnCodEnvio As Global.System.Data.DataColumn
        
        Private columnCodDptoSucursal As Global.System.Data.DataColumn
        
        Private columnCodLocalidadSucursal As Global.System.Data.DataColumn
        
        Private columnIdObligado As Global.System.Data.DataColumn
        
        Private columnNombreRazonSocial As Global.System.Data.DataColumn
        
        Private columnCodTipoRelacion As Global.System.Data.DataColumn
        
        Private columndescripcionTipoRelacion As Global.System.Data.DataColumn
        
        Private columnCodActividadEconomica As Global.System.Data.DataColumn
        
        Private columndescripcionDestinoCredito As Global.System.Data.DataColumn
        
        Private columnCodTipoPersona As Global.System.Data.DataColumn
        
        Private columndescripcionTipoPersona As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CatalogoObligados"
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
        Public ReadOnly Property IdObligadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdObligado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NombreRazonSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreRazonSocial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodTipoRelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTipoRelacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionTipoRelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcionTipoRelacion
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
        Public ReadOnly Property descripcionDestinoCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcionDestinoCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodTipoPersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTipoPersona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionTipoPersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcionTipoPersona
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CatalogoObligadosRow
            Get
                Return CType(Me.Rows(index),CatalogoObligadosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogoObligadosRowChanging As CatalogoObligadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogoObligadosRowChanged As CatalogoObligadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogoObligadosRowDeleting As CatalogoObligadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogoObligadosRowDeleted As CatalogoObligadosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCatalogoObligadosRow(ByVal row As CatalogoObligadosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCatalogoObligadosRow( _
                    ByVal CodEnvio As String,  _
                    ByVal CodDptoSucursal As String,  _
                    ByVal CodLocalidadSucursal As String,  _
                    ByVal IdObligado As String,  _
                    ByVal NombreRazonSocial As String,  _
                    ByVal CodTipoRelacion As String,  _
                    ByVal descripcionTipoRelacion As String,  _
                    ByVal CodActividadEconomica As String,  _
                    ByVal descripcionDestinoCredito As String,  _
                    ByVal CodTipoPersona As String,  _
                    ByVal descripcionTipoPersona As String) As CatalogoObligadosRow
            Dim rowCatalogoObligadosRow As CatalogoObligadosRow = CType(Me.NewRow,CatalogoObligadosRow)
            Dim columnValuesArray() As Object = New Object() {CodEnvio, CodDptoSucursal, CodLocalidadSucursal, IdObligado, NombreRazonSocial, CodTipoRelacion, descripcionTipoRelacion, CodActividadEconomica, descripcionDestinoCredito, CodTipoPersona, descripcionTipoPersona}
            rowCatalogoObligadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatalogoObligadosRow)
            Return rowCatalogoObligadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CatalogoObligadosDataTable = CType(MyBase.Clone,CatalogoObligadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CatalogoObligadosDataTable()
        End Function
        
    End Class
    
End Class
