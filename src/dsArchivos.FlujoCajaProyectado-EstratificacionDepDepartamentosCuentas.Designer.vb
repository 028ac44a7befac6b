Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FlujoCajaProyectadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FlujoCajaProyectadoRow)
        
        Private columnDescripcionFlujo As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcionPais As Global.System.Data.DataColumn
        
        Private columnDiaUno As Global.System.Data.DataColumn
        
        Private columnDiaDos As Global.System.Data.DataColumn
        
        Private columnDiaTres As Global.System.Data.DataColumn
        
        Private columnDiaCuatro As Global.System.Data.DataColumn
        
        Private columnDiaCinco As Global.System.Data.DataColumn
        
        Private columnSemDos As Global.System.Data.DataColumn
        
        Private columnSemTres As Global.System.Data.DataColumn
        
        Private columnSemCuatro As Global.System.Data.DataColumn
        
        Private columnCodigoFlujoCaja As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FlujoCajaProyectado"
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
        Public ReadOnly Property DescripcionFlujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFlujo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescripcionPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiaUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiaDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiaTresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaTres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiaCuatroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaCuatro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiaCincoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaCinco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SemDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SemTresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemTres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SemCuatroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSemCuatro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodigoFlujoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoFlujoCaja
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FlujoCajaProyectadoRow
            Get
                Return CType(Me.Rows(index),FlujoCajaProyectadoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlujoCajaProyectadoRowChanging As FlujoCajaProyectadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlujoCajaProyectadoRowChanged As FlujoCajaProyectadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlujoCajaProyectadoRowDeleting As FlujoCajaProyectadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlujoCajaProyectadoRowDeleted As FlujoCajaProyectadoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFlujoCajaProyectadoRow(ByVal row As FlujoCajaProyectadoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFlujoCajaProyectadoRow( _
                    ByVal DescripcionFlujo As String,  _
                    ByVal Moneda As Integer,  _
                    ByVal Descripcion As String,  _
                    ByVal DescripcionPais As String,  _
                    ByVal DiaUno As Decimal,  _
                    ByVal DiaDos As Decimal,  _
                    ByVal DiaTres As Decimal,  _
                    ByVal DiaCuatro As Decimal,  _
                    ByVal DiaCinco As Decimal,  _
                    ByVal SemDos As Decimal,  _
                    ByVal SemTres As Decimal,  _
                    ByVal SemCuatro As Decimal,  _
                    ByVal CodigoFlujoCaja As Integer) As FlujoCajaProyectadoRow
            Dim rowFlujoCajaProyectadoRow As FlujoCajaProyectadoRow = CType(Me.NewRow,FlujoCajaProyectadoRow)
            Dim columnValuesArray() As Object = New Object() {DescripcionFlujo, Moneda, Descripcion, DescripcionPais, DiaUno, DiaDos, DiaTres, DiaCuatro, DiaCinco, SemDos, SemTres, SemCuatro, CodigoFlujoCaja}
            rowFlujoCajaProyectadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFlujoCajaProyectadoRow)
            Return rowFlujoCajaProyectadoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FlujoCajaProyectadoDataTable = CType(MyBase.Clone,FlujoCajaProyectadoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FlujoCajaProyectadoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDescripcionFlujo = MyBase.Columns("DescripcionFlujo")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcionPais = MyBase.Columns("DescripcionPais")
            Me.columnDiaUno = MyBase.Columns("DiaUno")
            Me.columnDiaDos = MyBase.Columns("DiaDos")
            Me.columnDiaTres = MyBase.Columns("DiaTres")
            Me.columnDiaCuatro = MyBase.Columns("DiaCuatro")
            Me.columnDiaCinco = MyBase.Columns("DiaCinco")
            Me.columnSemDos = MyBase.Columns("SemDos")
            Me.columnSemTres = MyBase.Columns("SemTres")
            Me.columnSemCuatro = MyBase.Columns("SemCuatro")
            Me.columnCodigoFlujoCaja = MyBase.Columns("CodigoFlujoCaja")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDescripcionFlujo = New Global.System.Data.DataColumn("DescripcionFlujo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFlujo)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcionPais = New Global.System.Data.DataColumn("DescripcionPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPais)
            Me.columnDiaUno = New Global.System.Data.DataColumn("DiaUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaUno)
            Me.columnDiaDos = New Global.System.Data.DataColumn("DiaDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaDos)
            Me.columnDiaTres = New Global.System.Data.DataColumn("DiaTres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaTres)
            Me.columnDiaCuatro = New Global.System.Data.DataColumn("DiaCuatro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaCuatro)
            Me.columnDiaCinco = New Global.System.Data.DataColumn("DiaCinco", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaCinco)
            Me.columnSemDos = New Global.System.Data.DataColumn("SemDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemDos)
            Me.columnSemTres = New Global.System.Data.DataColumn("SemTres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemTres)
            Me.columnSemCuatro = New Global.System.Data.DataColumn("SemCuatro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemCuatro)
            Me.columnCodigoFlujoCaja = New Global.System.Data.DataColumn("CodigoFlujoCaja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoFlujoCaja)
            Me.columnDescripcionFlujo.Caption = "tdscr"
            Me.columnCodigoFlujoCaja.Caption = "cfcja"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFlujoCajaProyectadoRow() As FlujoCajaProyectadoRow
            Return CType(Me.NewRow,FlujoCajaProyectadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FlujoCajaProyectadoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FlujoCajaProyectadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FlujoCajaProyectadoRowChangedEvent) Is Nothing) Then
                RaiseEvent FlujoCajaProyectadoRowChanged(Me, New FlujoCajaProyectadoRowChangeEvent(CType(e.Row,FlujoCajaProyectadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FlujoCajaProyectadoRowChangingEvent) Is Nothing) Then
                RaiseEvent FlujoCajaProyectadoRowChanging(Me, New FlujoCajaProyectadoRowChangeEvent(CType(e.Row,FlujoCajaProyectadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FlujoCajaProyectadoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FlujoCajaProyectadoRowDeleted(Me, New FlujoCajaProyectadoRowChangeEvent(CType(e.Row,FlujoCajaProyectadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FlujoCajaProyectadoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FlujoCajaProyectadoRowDeleting(Me, New FlujoCajaProyectadoRowChangeEvent(CType(e.Row,FlujoCajaProyectadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFlujoCajaProyectadoRow(ByVal row As FlujoCajaProyectadoRow)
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
            attribute2.FixedValue = "FlujoCajaProyectadoDataTable"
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
    Partial Public Class EstratificacionDepDepartamentosCuentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepDepartamentosCuentasRow)
        
        Private columnTDAGR As Global.System.Data.DataColumn
        
        Private columnCodigoEstrato As Global.System.Data.DataColumn
        
        Private columnMontoMenor As Global.System.Data.DataColumn
        
        Private columnMontoMayor As Global.System.Data.DataColumn
        
        Private columnEFMNC As Global.System.Data.DataColumn
        
        Private columnEFMEX As Global.System.Data.DataColumn
        
        Private columnEFMMV As Global.System.Data.DataColumn
        
        Private columnEFUFV As Global.System.Data.DataColumn
        
        Private columnPJMNC As Global.System.Data.DataColumn
        
        Private columnPJMEX As Global.System.Data.DataColumn
        
        Private columnPJMMV As Global.System.Data.DataColumn
        
        Private columnPJUFV As Global.System.Data.DataColumn
        
        Private columnPNMNC As Global.System.Data.DataColumn
        
        Private columnPNMEX As Global.System.Data.DataColumn
        
        Private columnPNMMV As Global.System.Data.DataColumn
        
        Private columnPNUFV As Global.System.Data.DataColumn
        
        Private columnCFMNC As Global.System.Data.DataColumn
        
        Private columnCFMEX As Global.System.Data.DataColumn
        
        Private columnCFMMV As Global.System.Data.DataColumn
        
        Private columnCFUFV As Global.System.Data.DataColumn
        
        Private columnEFNCT As Global.System.Data.DataColumn
        
        Private columnPJNCT As Global.System.Data.DataColumn
        
        Private columnPNNCT As Global.System.Data.DataColumn
        
        Private columnCFNCT As Global.System.Data.DataColumn
        
        Private columnINNCT As Global.System.Data.DataColumn
        
        Private columnTOMNC As Global.System.Data.DataColumn
        
        Private columnTOMEX As Global.System.Data.DataColumn
        
        Private columnTOMMV As Global.System.Data.DataColumn
        
        Private columnTOUFV As Global.System.Data.DataColumn
        
        Private columnTONCT As Global.System.Data.DataColumn
        
        Private columnINMNC As Global.System.Data.DataColumn
        
        Private columnINMEX As Global.System.Data.DataColumn
        
        Private columnINMMV As Global.System.Data.DataColumn
        
        Private columnINUFV As Global.System.Data.DataColumn
        
        Private columnLocalizacion As Global.System.Data.DataColumn
        
        Private columnDescripcionPais As Global.System.Data.DataColumn
        
    End Class
    
End Class
