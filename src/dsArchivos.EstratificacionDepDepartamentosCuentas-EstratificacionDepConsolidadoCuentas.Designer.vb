Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepDepartamentosCuentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepDepartamentosCuentasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EstratificacionDepDepartamentosCuentasRowChangingEvent) Is Nothing) Then
                RaiseEvent EstratificacionDepDepartamentosCuentasRowChanging(Me, New EstratificacionDepDepartamentosCuentasRowChangeEvent(CType(e.Row,EstratificacionDepDepartamentosCuentasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstratificacionDepDepartamentosCuentasRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstratificacionDepDepartamentosCuentasRowDeleted(Me, New EstratificacionDepDepartamentosCuentasRowChangeEvent(CType(e.Row,EstratificacionDepDepartamentosCuentasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstratificacionDepDepartamentosCuentasRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstratificacionDepDepartamentosCuentasRowDeleting(Me, New EstratificacionDepDepartamentosCuentasRowChangeEvent(CType(e.Row,EstratificacionDepDepartamentosCuentasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEstratificacionDepDepartamentosCuentasRow(ByVal row As EstratificacionDepDepartamentosCuentasRow)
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
            attribute2.FixedValue = "EstratificacionDepDepartamentosCuentasDataTable"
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
    Partial Public Class EstratificacionDepConsolidadoCuentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepConsolidadoCuentasRow)
        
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
            Me.TableName = "EstratificacionDepConsolidadoCuentas"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TONCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INMNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINMNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINMEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INMMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINMMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINUFV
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstratificacionDepConsolidadoCuentasRow
            Get
                Return CType(Me.Rows(index),EstratificacionDepConsolidadoCuentasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoCuentasRowChanging As EstratificacionDepConsolidadoCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoCuentasRowChanged As EstratificacionDepConsolidadoCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoCuentasRowDeleting As EstratificacionDepConsolidadoCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepConsolidadoCuentasRowDeleted As EstratificacionDepConsolidadoCuentasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEstratificacionDepConsolidadoCuentasRow(ByVal row As EstratificacionDepConsolidadoCuentasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEstratificacionDepConsolidadoCuentasRow( _
                    ByVal TDAGR As String,  _
                    ByVal CodigoEstrato As Integer,  _
                    ByVal MontoMenor As String,  _
                    ByVal MontoMayor As String,  _
                    ByVal EFMNC As Decimal,  _
                    ByVal EFMEX As Decimal,  _
                    ByVal EFMMV As Decimal,  _
                    ByVal EFUFV As Decimal,  _
                    ByVal PJMNC As Decimal,  _
                    ByVal PJMEX As Decimal,  _
                    ByVal PJMMV As Decimal,  _
                    ByVal PJUFV As Decimal,  _
                    ByVal PNMNC As Decimal,  _
                    ByVal PNMEX As Decimal,  _
                    ByVal PNMMV As Decimal,  _
                    ByVal PNUFV As Decimal,  _
                    ByVal CFMNC As Decimal,  _
                    ByVal CFMEX As Decimal,  _
                    ByVal CFMMV As Decimal,  _
                    ByVal CFUFV As Decimal,  _
                    ByVal EFNCT As Decimal,  _
                    ByVal PJNCT As Decimal,  _
                    ByVal PNNCT As Decimal,  _
                    ByVal CFNCT As Decimal,  _
                    ByVal INNCT As String,  _
                    ByVal TOMNC As String,  _
                    ByVal TOMEX As String,  _
                    ByVal TOMMV As String,  _
                    ByVal TOUFV As String,  _
                    ByVal TONCT As String,  _
                    ByVal INMNC As String,  _
                    ByVal INMEX As String,  _
                    ByVal INMMV As String,  _
                    ByVal INUFV As String,  _
                    ByVal DescripcionPais As String) As EstratificacionDepConsolidadoCuentasRow
            Dim rowEstratificacionDepConsolidadoCuentasRow As EstratificacionDepConsolidadoCuentasRow = CType(Me.NewRow,EstratificacionDepConsolidadoCuentasRow)
            Dim columnValuesArray() As Object = New Object() {TDAGR, CodigoEstrato, MontoMenor, MontoMayor, EFMNC, EFMEX, EFMMV, EFUFV, PJMNC, PJMEX, PJMMV, PJUFV, PNMNC, PNMEX, PNMMV, PNUFV, CFMNC, CFMEX, CFMMV, CFUFV, EFNCT, PJNCT, PNNCT, CFNCT, INNCT, TOMNC, TOMEX, TOMMV, TOUFV, TONCT, INMNC, INMEX, INMMV, INUFV, DescripcionPais}
            rowEstratificacionDepConsolidadoCuentasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstratificacionDepConsolidadoCuentasRow)
            Return rowEstratificacionDepConsolidadoCuentasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstratificacionDepConsolidadoCuentasDataTable = CType(MyBase.Clone,EstratificacionDepConsolidadoCuentasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstratificacionDepConsolidadoCuentasDataTable()
        End Function
        
    End Class
    
End Class
