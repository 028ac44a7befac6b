Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepConsolidadoCuentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepConsolidadoCuentasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTDAGR = MyBase.Columns("TDAGR")
            Me.columnCodigoEstrato = MyBase.Columns("CodigoEstrato")
            Me.columnMontoMenor = MyBase.Columns("MontoMenor")
            Me.columnMontoMayor = MyBase.Columns("MontoMayor")
            Me.columnEFMNC = MyBase.Columns("EFMNC")
            Me.columnEFMEX = MyBase.Columns("EFMEX")
            Me.columnEFMMV = MyBase.Columns("EFMMV")
            Me.columnEFUFV = MyBase.Columns("EFUFV")
            Me.columnPJMNC = MyBase.Columns("PJMNC")
            Me.columnPJMEX = MyBase.Columns("PJMEX")
            Me.columnPJMMV = MyBase.Columns("PJMMV")
            Me.columnPJUFV = MyBase.Columns("PJUFV")
            Me.columnPNMNC = MyBase.Columns("PNMNC")
            Me.columnPNMEX = MyBase.Columns("PNMEX")
            Me.columnPNMMV = MyBase.Columns("PNMMV")
            Me.columnPNUFV = MyBase.Columns("PNUFV")
            Me.columnCFMNC = MyBase.Columns("CFMNC")
            Me.columnCFMEX = MyBase.Columns("CFMEX")
            Me.columnCFMMV = MyBase.Columns("CFMMV")
            Me.columnCFUFV = MyBase.Columns("CFUFV")
            Me.columnEFNCT = MyBase.Columns("EFNCT")
            Me.columnPJNCT = MyBase.Columns("PJNCT")
            Me.columnPNNCT = MyBase.Columns("PNNCT")
            Me.columnCFNCT = MyBase.Columns("CFNCT")
            Me.columnINNCT = MyBase.Columns("INNCT")
            Me.columnTOMNC = MyBase.Columns("TOMNC")
            Me.columnTOMEX = MyBase.Columns("TOMEX")
            Me.columnTOMMV = MyBase.Columns("TOMMV")
            Me.columnTOUFV = MyBase.Columns("TOUFV")
            Me.columnTONCT = MyBase.Columns("TONCT")
            Me.columnINMNC = MyBase.Columns("INMNC")
            Me.columnINMEX = MyBase.Columns("INMEX")
            Me.columnINMMV = MyBase.Columns("INMMV")
            Me.columnINUFV = MyBase.Columns("INUFV")
            Me.columnDescripcionPais = MyBase.Columns("DescripcionPais")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTDAGR = New Global.System.Data.DataColumn("TDAGR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDAGR)
            Me.columnCodigoEstrato = New Global.System.Data.DataColumn("CodigoEstrato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEstrato)
            Me.columnMontoMenor = New Global.System.Data.DataColumn("MontoMenor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoMenor)
            Me.columnMontoMayor = New Global.System.Data.DataColumn("MontoMayor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoMayor)
            Me.columnEFMNC = New Global.System.Data.DataColumn("EFMNC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFMNC)
            Me.columnEFMEX = New Global.System.Data.DataColumn("EFMEX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFMEX)
            Me.columnEFMMV = New Global.System.Data.DataColumn("EFMMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFMMV)
            Me.columnEFUFV = New Global.System.Data.DataColumn("EFUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFUFV)
            Me.columnPJMNC = New Global.System.Data.DataColumn("PJMNC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJMNC)
            Me.columnPJMEX = New Global.System.Data.DataColumn("PJMEX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJMEX)
            Me.columnPJMMV = New Global.System.Data.DataColumn("PJMMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJMMV)
            Me.columnPJUFV = New Global.System.Data.DataColumn("PJUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJUFV)
            Me.columnPNMNC = New Global.System.Data.DataColumn("PNMNC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNMNC)
            Me.columnPNMEX = New Global.System.Data.DataColumn("PNMEX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNMEX)
            Me.columnPNMMV = New Global.System.Data.DataColumn("PNMMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNMMV)
            Me.columnPNUFV = New Global.System.Data.DataColumn("PNUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNUFV)
            Me.columnCFMNC = New Global.System.Data.DataColumn("CFMNC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFMNC)
            Me.columnCFMEX = New Global.System.Data.DataColumn("CFMEX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFMEX)
            Me.columnCFMMV = New Global.System.Data.DataColumn("CFMMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFMMV)
            Me.columnCFUFV = New Global.System.Data.DataColumn("CFUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFUFV)
            Me.columnEFNCT = New Global.System.Data.DataColumn("EFNCT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFNCT)
            Me.columnPJNCT = New Global.System.Data.DataColumn("PJNCT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJNCT)
            Me.columnPNNCT = New Global.System.Data.DataColumn("PNNCT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNNCT)
            Me.columnCFNCT = New Global.System.Data.DataColumn("CFNCT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFNCT)
            Me.columnINNCT = New Global.System.Data.DataColumn("INNCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINNCT)
            Me.columnTOMNC = New Global.System.Data.DataColumn("TOMNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOMNC)
            Me.columnTOMEX = New Global.System.Data.DataColumn("TOMEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOMEX)
            Me.columnTOMMV = New Global.System.Data.DataColumn("TOMMV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOMMV)
            Me.columnTOUFV = New Global.System.Data.DataColumn("TOUFV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOUFV)
            Me.columnTONCT = New Global.System.Data.DataColumn("TONCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONCT)
            Me.columnINMNC = New Global.System.Data.DataColumn("INMNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINMNC)
            Me.columnINMEX = New Global.System.Data.DataColumn("INMEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINMEX)
            Me.columnINMMV = New Global.System.Data.DataColumn("INMMV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINMMV)
            Me.columnINUFV = New Global.System.Data.DataColumn("INUFV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINUFV)
            Me.columnDescripcionPais = New Global.System.Data.DataColumn("DescripcionPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPais)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEstratificacionDepConsolidadoCuentasRow() As EstratificacionDepConsolidadoCuentasRow
            Return CType(Me.NewRow,EstratificacionDepConsolidadoCuentasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstratificacionDepConsolidadoCuentasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstratificacionDepConsolidadoCuentasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstratificacionDepConsolidadoCuentasRowChanged(Me, New EstratificacionDepConsolidadoCuentasRowChangeEvent(CType(e.Row,EstratificacionDepConsolidadoCuentasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstratificacionDepConsolidadoCuentasRowChanging(Me, New EstratificacionDepConsolidadoCuentasRowChangeEvent(CType(e.Row,EstratificacionDepConsolidadoCuentasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstratificacionDepConsolidadoCuentasRowDeleted(Me, New EstratificacionDepConsolidadoCuentasRowChangeEvent(CType(e.Row,EstratificacionDepConsolidadoCuentasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstratificacionDepConsolidadoCuentasRowDeleting(Me, New EstratificacionDepConsolidadoCuentasRowChangeEvent(CType(e.Row,EstratificacionDepConsolidadoCuentasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEstratificacionDepConsolidadoCuentasRow(ByVal row As EstratificacionDepConsolidadoCuentasRow)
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
            attribute2.FixedValue = "EstratificacionDepConsolidadoCuentasDataTable"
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
    Partial Public Class EstratificacionDepConsolidadoSaldoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepConsolidadoSaldoRow)
        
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
        
        Private columnDescripcionPais As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstratificacionDepConsolidadoSaldo"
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
        Public ReadOnly Property TDAGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDAGR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodigoEstratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEstrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoMenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoMenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MontoMayorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoMayor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFMEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJMEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNMEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFMEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFNCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFNCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJNCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJNCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNNCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNNCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFNCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFNCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INNCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINNCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOMEX
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoSaldoRowChanging As EstratificacionDepConsolidadoSaldoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoSaldoRowChanged As EstratificacionDepConsolidadoSaldoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoSaldoRowDeleting As EstratificacionDepConsolidadoSaldoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoSaldoRowDeleted As EstratificacionDepConsolidadoSaldoRowChangeEventHandler
        
    End Class
    
End Class
