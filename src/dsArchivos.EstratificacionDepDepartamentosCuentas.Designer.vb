Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepDepartamentosCuentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstratificacionDepDepartamentosCuentasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstratificacionDepDepartamentosCuentas"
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
        Public ReadOnly Property LocalizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalizacion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstratificacionDepDepartamentosCuentasRow
            Get
                Return CType(Me.Rows(index),EstratificacionDepDepartamentosCuentasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepDepartamentosCuentasRowChanging As EstratificacionDepDepartamentosCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepDepartamentosCuentasRowChanged As EstratificacionDepDepartamentosCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepDepartamentosCuentasRowDeleting As EstratificacionDepDepartamentosCuentasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstratificacionDepDepartamentosCuentasRowDeleted As EstratificacionDepDepartamentosCuentasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEstratificacionDepDepartamentosCuentasRow(ByVal row As EstratificacionDepDepartamentosCuentasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEstratificacionDepDepartamentosCuentasRow( _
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
                    ByVal Localizacion As String,  _
                    ByVal DescripcionPais As String) As EstratificacionDepDepartamentosCuentasRow
            Dim rowEstratificacionDepDepartamentosCuentasRow As EstratificacionDepDepartamentosCuentasRow = CType(Me.NewRow,EstratificacionDepDepartamentosCuentasRow)
            Dim columnValuesArray() As Object = New Object() {TDAGR, CodigoEstrato, MontoMenor, MontoMayor, EFMNC, EFMEX, EFMMV, EFUFV, PJMNC, PJMEX, PJMMV, PJUFV, PNMNC, PNMEX, PNMMV, PNUFV, CFMNC, CFMEX, CFMMV, CFUFV, EFNCT, PJNCT, PNNCT, CFNCT, INNCT, TOMNC, TOMEX, TOMMV, TOUFV, TONCT, INMNC, INMEX, INMMV, INUFV, Localizacion, DescripcionPais}
            rowEstratificacionDepDepartamentosCuentasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstratificacionDepDepartamentosCuentasRow)
            Return rowEstratificacionDepDepartamentosCuentasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstratificacionDepDepartamentosCuentasDataTable = CType(MyBase.Clone,EstratificacionDepDepartamentosCuentasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstratificacionDepDepartamentosCuentasDataTable()
        End Function
        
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
            Me.columnLocalizacion = MyBase.Columns("Localizacion")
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
            Me.columnLocalizacion = New Global.System.Data.DataColumn("Localizacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalizacion)
            Me.columnDescripcionPais = New Global.System.Data.DataColumn("DescripcionPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPais)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEstratificacionDepDepartamentosCuentasRow() As EstratificacionDepDepartamentosCuentasRow
            Return CType(Me.NewRow,EstratificacionDepDepartamentosCuentasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstratificacionDepDepartamentosCuentasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstratificacionDepDepartamentosCuentasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EstratificacionDepDepartamentosCuentasRowChangedEvent) Is Nothing) Then
                RaiseEvent EstratificacionDepDepartamentosCuentasRowChanged(Me, New EstratificacionDepDepartamentosCuentasRowChangeEvent(CType(e.Row,EstratificacionDepDepartamentosCuentasRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
