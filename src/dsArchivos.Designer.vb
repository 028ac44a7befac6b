'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsArchivos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Private tableEnvios As EnviosDataTable
    
    Private tableDiferenciaCentralBalance As DiferenciaCentralBalanceDataTable
    
    Private tableDiferenciaCentralBalanceCarteraComputable As DiferenciaCentralBalanceCarteraComputableDataTable
    
    Private tableDiferenciaCarteraCentralBalance As DiferenciaCarteraCentralBalanceDataTable
    
    Private tableDiferenciaGarantiaCentralBalance As DiferenciaGarantiaCentralBalanceDataTable
    
    Private tableDiferenciaPrevisionCentralBalance As DiferenciaPrevisionCentralBalanceDataTable
    
    Private tableDiferenciaSaldosCenralBalance As DiferenciaSaldosCenralBalanceDataTable
    
    Private tableSituacionPatrimonial As SituacionPatrimonialDataTable
    
    Private tableCartera As CarteraDataTable
    
    Private tablePonderacion As PonderacionDataTable
    
    Private tableCuadreBalanceCIC As CuadreBalanceCICDataTable
    
    Private tableReporteValidacion As ReporteValidacionDataTable
    
    Private tablePosicionEnMonedaExtranjera As PosicionEnMonedaExtranjeraDataTable
    
    Private tablePosicionCambiariaUFV As PosicionCambiariaUFVDataTable
    
    Private tablePosicionCambiariaConsolidado As PosicionCambiariaConsolidadoDataTable
    
    Private tablePonderacionResumenPorDia As PonderacionResumenPorDiaDataTable
    
    Private tableCarteraComputable As CarteraComputableDataTable
    
    Private tableCarteraDestinoCredito As CarteraDestinoCreditoDataTable
    
    Private tableDetalleOperacionesSucursal As DetalleOperacionesSucursalDataTable
    
    Private tableMontosGarantiasRealesPresentadas As MontosGarantiasRealesPresentadasDataTable
    
    Private tableMontosContablesGarantiasReales As MontosContablesGarantiasRealesDataTable
    
    Private tableDetalleOperacionObligados As DetalleOperacionObligadosDataTable
    
    Private tableDetalleOperacionGarantia As DetalleOperacionGarantiaDataTable
    
    Private tableCarteraNumeroReprogramacion As CarteraNumeroReprogramacionDataTable
    
    Private tableDeudoresTipoCalificacion As DeudoresTipoCalificacionDataTable
    
    Private tableCarteraTipoCredito As CarteraTipoCreditoDataTable
    
    Private tableDetalleOperacionCuentaContable As DetalleOperacionCuentaContableDataTable
    
    Private tableCatalogoObligados As CatalogoObligadosDataTable
    
    Private tableDiferenciaCentralBalanceCarteraComputable1 As DiferenciaCentralBalanceCarteraComputable1DataTable
    
    Private tableCarteraTipoCalificacion As CarteraTipoCalificacionDataTable
    
    Private tableFlujoCajaProyectado As FlujoCajaProyectadoDataTable
    
    Private tableEstratificacionDepDepartamentosCuentas As EstratificacionDepDepartamentosCuentasDataTable
    
    Private tableEstratificacionDepConsolidadoCuentas As EstratificacionDepConsolidadoCuentasDataTable
    
    Private tableEstratificacionDepConsolidadoSaldo As EstratificacionDepConsolidadoSaldoDataTable
    
    Private tableEstratificacionDepDepartamentosSaldo As EstratificacionDepDepartamentosSaldoDataTable
    
    Private tableBalanceConsolidadoPerdidasGanancias As BalanceConsolidadoPerdidasGananciasDataTable
    
    Private tableBalanceDepartamentalizadoPerdidasGanancias As BalanceDepartamentalizadoPerdidasGananciasDataTable
    
    Private tableSeguimientoPrevisionCiclica As SeguimientoPrevisionCiclicaDataTable
    
    Private tableAnalisisLimiteInterno As AnalisisLimiteInternoDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Envios")) Is Nothing) Then
                MyBase.Tables.Add(New EnviosDataTable(ds.Tables("Envios")))
            End If
            If (Not (ds.Tables("DiferenciaCentralBalance")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaCentralBalanceDataTable(ds.Tables("DiferenciaCentralBalance")))
            End If
            If (Not (ds.Tables("DiferenciaCentralBalanceCarteraComputable")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaCentralBalanceCarteraComputableDataTable(ds.Tables("DiferenciaCentralBalanceCarteraComputable")))
            End If
            If (Not (ds.Tables("DiferenciaCarteraCentralBalance")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaCarteraCentralBalanceDataTable(ds.Tables("DiferenciaCarteraCentralBalance")))
            End If
            If (Not (ds.Tables("DiferenciaGarantiaCentralBalance")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaGarantiaCentralBalanceDataTable(ds.Tables("DiferenciaGarantiaCentralBalance")))
            End If
            If (Not (ds.Tables("DiferenciaPrevisionCentralBalance")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaPrevisionCentralBalanceDataTable(ds.Tables("DiferenciaPrevisionCentralBalance")))
            End If
            If (Not (ds.Tables("DiferenciaSaldosCenralBalance")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaSaldosCenralBalanceDataTable(ds.Tables("DiferenciaSaldosCenralBalance")))
            End If
            If (Not (ds.Tables("SituacionPatrimonial")) Is Nothing) Then
                MyBase.Tables.Add(New SituacionPatrimonialDataTable(ds.Tables("SituacionPatrimonial")))
            End If
            If (Not (ds.Tables("Cartera")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraDataTable(ds.Tables("Cartera")))
            End If
            If (Not (ds.Tables("Ponderacion")) Is Nothing) Then
                MyBase.Tables.Add(New PonderacionDataTable(ds.Tables("Ponderacion")))
            End If
            If (Not (ds.Tables("CuadreBalanceCIC")) Is Nothing) Then
                MyBase.Tables.Add(New CuadreBalanceCICDataTable(ds.Tables("CuadreBalanceCIC")))
            End If
            If (Not (ds.Tables("ReporteValidacion")) Is Nothing) Then
                MyBase.Tables.Add(New ReporteValidacionDataTable(ds.Tables("ReporteValidacion")))
            End If
            If (Not (ds.Tables("PosicionEnMonedaExtranjera")) Is Nothing) Then
                MyBase.Tables.Add(New PosicionEnMonedaExtranjeraDataTable(ds.Tables("PosicionEnMonedaExtranjera")))
            End If
            If (Not (ds.Tables("PosicionCambiariaUFV")) Is Nothing) Then
                MyBase.Tables.Add(New PosicionCambiariaUFVDataTable(ds.Tables("PosicionCambiariaUFV")))
            End If
            If (Not (ds.Tables("PosicionCambiariaConsolidado")) Is Nothing) Then
                MyBase.Tables.Add(New PosicionCambiariaConsolidadoDataTable(ds.Tables("PosicionCambiariaConsolidado")))
            End If
            If (Not (ds.Tables("PonderacionResumenPorDia")) Is Nothing) Then
                MyBase.Tables.Add(New PonderacionResumenPorDiaDataTable(ds.Tables("PonderacionResumenPorDia")))
            End If
            If (Not (ds.Tables("CarteraComputable")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraComputableDataTable(ds.Tables("CarteraComputable")))
            End If
            If (Not (ds.Tables("CarteraDestinoCredito")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraDestinoCreditoDataTable(ds.Tables("CarteraDestinoCredito")))
            End If
            If (Not (ds.Tables("DetalleOperacionesSucursal")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleOperacionesSucursalDataTable(ds.Tables("DetalleOperacionesSucursal")))
            End If
            If (Not (ds.Tables("MontosGarantiasRealesPresentadas")) Is Nothing) Then
                MyBase.Tables.Add(New MontosGarantiasRealesPresentadasDataTable(ds.Tables("MontosGarantiasRealesPresentadas")))
            End If
            If (Not (ds.Tables("MontosContablesGarantiasReales")) Is Nothing) Then
                MyBase.Tables.Add(New MontosContablesGarantiasRealesDataTable(ds.Tables("MontosContablesGarantiasReales")))
            End If
            If (Not (ds.Tables("DetalleOperacionObligados")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleOperacionObligadosDataTable(ds.Tables("DetalleOperacionObligados")))
            End If
            If (Not (ds.Tables("DetalleOperacionGarantia")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleOperacionGarantiaDataTable(ds.Tables("DetalleOperacionGarantia")))
            End If
            If (Not (ds.Tables("CarteraNumeroReprogramacion")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraNumeroReprogramacionDataTable(ds.Tables("CarteraNumeroReprogramacion")))
            End If
            If (Not (ds.Tables("DeudoresTipoCalificacion")) Is Nothing) Then
                MyBase.Tables.Add(New DeudoresTipoCalificacionDataTable(ds.Tables("DeudoresTipoCalificacion")))
            End If
            If (Not (ds.Tables("CarteraTipoCredito")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraTipoCreditoDataTable(ds.Tables("CarteraTipoCredito")))
            End If
            If (Not (ds.Tables("DetalleOperacionCuentaContable")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleOperacionCuentaContableDataTable(ds.Tables("DetalleOperacionCuentaContable")))
            End If
            If (Not (ds.Tables("CatalogoObligados")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogoObligadosDataTable(ds.Tables("CatalogoObligados")))
            End If
            If (Not (ds.Tables("DiferenciaCentralBalanceCarteraComputable1")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciaCentralBalanceCarteraComputable1DataTable(ds.Tables("DiferenciaCentralBalanceCarteraComputable1")))
            End If
            If (Not (ds.Tables("CarteraTipoCalificacion")) Is Nothing) Then
                MyBase.Tables.Add(New CarteraTipoCalificacionDataTable(ds.Tables("CarteraTipoCalificacion")))
            End If
            If (Not (ds.Tables("FlujoCajaProyectado")) Is Nothing) Then
                MyBase.Tables.Add(New FlujoCajaProyectadoDataTable(ds.Tables("FlujoCajaProyectado")))
            End If
            If (Not (ds.Tables("EstratificacionDepDepartamentosCuentas")) Is Nothing) Then
                MyBase.Tables.Add(New EstratificacionDepDepartamentosCuentasDataTable(ds.Tables("EstratificacionDepDepartamentosCuentas")))
            End If
            If (Not (ds.Tables("EstratificacionDepConsolidadoCuentas")) Is Nothing) Then
                MyBase.Tables.Add(New EstratificacionDepConsolidadoCuentasDataTable(ds.Tables("EstratificacionDepConsolidadoCuentas")))
            End If
            If (Not (ds.Tables("EstratificacionDepConsolidadoSaldo")) Is Nothing) Then
                MyBase.Tables.Add(New EstratificacionDepConsolidadoSaldoDataTable(ds.Tables("EstratificacionDepConsolidadoSaldo")))
            End If
            If (Not (ds.Tables("EstratificacionDepDepartamentosSaldo")) Is Nothing) Then
                MyBase.Tables.Add(New EstratificacionDepDepartamentosSaldoDataTable(ds.Tables("EstratificacionDepDepartamentosSaldo")))
            End If
            If (Not (ds.Tables("BalanceConsolidadoPerdidasGanancias")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceConsolidadoPerdidasGananciasDataTable(ds.Tables("BalanceConsolidadoPerdidasGanancias")))
            End If
            If (Not (ds.Tables("BalanceDepartamentalizadoPerdidasGanancias")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceDepartamentalizadoPerdidasGananciasDataTable(ds.Tables("BalanceDepartamentalizadoPerdidasGanancias")))
            End If
            If (Not (ds.Tables("SeguimientoPrevisionCiclica")) Is Nothing) Then
                MyBase.Tables.Add(New SeguimientoPrevisionCiclicaDataTable(ds.Tables("SeguimientoPrevisionCiclica")))
            End If
            If (Not (ds.Tables("AnalisisLimiteInterno")) Is Nothing) Then
                MyBase.Tables.Add(New AnalisisLimiteInternoDataTable(ds.Tables("AnalisisLimiteInterno")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Envios() As EnviosDataTable
        Get
            Return Me.tableEnvios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaCentralBalance() As DiferenciaCentralBalanceDataTable
        Get
            Return Me.tableDiferenciaCentralBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaCentralBalanceCarteraComputable() As DiferenciaCentralBalanceCarteraComputableDataTable
        Get
            Return Me.tableDiferenciaCentralBalanceCarteraComputable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaCarteraCentralBalance() As DiferenciaCarteraCentralBalanceDataTable
        Get
            Return Me.tableDiferenciaCarteraCentralBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaGarantiaCentralBalance() As DiferenciaGarantiaCentralBalanceDataTable
        Get
            Return Me.tableDiferenciaGarantiaCentralBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaPrevisionCentralBalance() As DiferenciaPrevisionCentralBalanceDataTable
        Get
            Return Me.tableDiferenciaPrevisionCentralBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciaSaldosCenralBalance() As DiferenciaSaldosCenralBalanceDataTable
        Get
            Return Me.tableDiferenciaSaldosCenralBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SituacionPatrimonial() As SituacionPatrimonialDataTable
        Get
            Return Me.tableSituacionPatrimonial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cartera() As CarteraDataTable
        Get
            Return Me.tableCartera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ponderacion() As PonderacionDataTable
        Get
            Return Me.tablePonderacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CuadreBalanceCIC() As CuadreBalanceCICDataTable
        Get
            Return Me.tableCuadreBalanceCIC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReporteValidacion() As ReporteValidacionDataTable
        Get
            Return Me.tableReporteValidacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosicionEnMonedaExtranjera() As PosicionEnMonedaExtranjeraDataTable
        Get
            Return Me.tablePosicionEnMonedaExtranjera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosicionCambiariaUFV() As PosicionCambiariaUFVDataTable
        Get
            Return Me.tablePosicionCambiariaUFV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosicionCambiariaConsolidado() As PosicionCambiariaConsolidadoDataTable
        Get
            Return Me.tablePosicionCambiariaConsolidado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PonderacionResumenPorDia() As PonderacionResumenPorDiaDataTable
        Get
            Return Me.tablePonderacionResumenPorDia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CarteraComputable() As CarteraComputableDataTable
        Get
            Return Me.tableCarteraComputable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CarteraDestinoCredito() As CarteraDestinoCreditoDataTable
        Get
            Return Me.tableCarteraDestinoCredito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleOperacionesSucursal() As DetalleOperacionesSucursalDataTable
        Get
            Return Me.tableDetalleOperacionesSucursal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontosGarantiasRealesPresentadas() As MontosGarantiasRealesPresentadasDataTable
        Get
            Return Me.tableMontosGarantiasRealesPresentadas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontosContablesGarantiasReales() As MontosContablesGarantiasRealesDataTable
        Get
            Return Me.tableMontosContablesGarantiasReales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleOperacionObligados() As DetalleOperacionObligadosDataTable
        Get
            Return Me.tableDetalleOperacionObligados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleOperacionGarantia() As DetalleOperacionGarantiaDataTable
        Get
            Return Me.tableDetalleOperacionGarantia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CarteraNumeroReprogramacion() As CarteraNumeroReprogramacionDataTable
        Get
            Return Me.tableCarteraNumeroReprogramacion
        End Get
    End Property
    
End Class
