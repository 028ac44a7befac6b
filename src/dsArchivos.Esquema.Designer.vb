Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DeudoresTipoCalificacion() As DeudoresTipoCalificacionDataTable
        Get
            Return Me.tableDeudoresTipoCalificacion
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CarteraTipoCredito() As CarteraTipoCreditoDataTable
        Get
            Return Me.tableCarteraTipoCredito
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DetalleOperacionCuentaContable() As DetalleOperacionCuentaContableDataTable
        Get
            Return Me.tableDetalleOperacionCuentaContable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CatalogoObligados() As CatalogoObligadosDataTable
        Get
            Return Me.tableCatalogoObligados
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DiferenciaCentralBalanceCarteraComputable1() As DiferenciaCentralBalanceCarteraComputable1DataTable
        Get
            Return Me.tableDiferenciaCentralBalanceCarteraComputable1
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CarteraTipoCalificacion() As CarteraTipoCalificacionDataTable
        Get
            Return Me.tableCarteraTipoCalificacion
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FlujoCajaProyectado() As FlujoCajaProyectadoDataTable
        Get
            Return Me.tableFlujoCajaProyectado
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstratificacionDepDepartamentosCuentas() As EstratificacionDepDepartamentosCuentasDataTable
        Get
            Return Me.tableEstratificacionDepDepartamentosCuentas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstratificacionDepConsolidadoCuentas() As EstratificacionDepConsolidadoCuentasDataTable
        Get
            Return Me.tableEstratificacionDepConsolidadoCuentas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstratificacionDepConsolidadoSaldo() As EstratificacionDepConsolidadoSaldoDataTable
        Get
            Return Me.tableEstratificacionDepConsolidadoSaldo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EstratificacionDepDepartamentosSaldo() As EstratificacionDepDepartamentosSaldoDataTable
        Get
            Return Me.tableEstratificacionDepDepartamentosSaldo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BalanceConsolidadoPerdidasGanancias() As BalanceConsolidadoPerdidasGananciasDataTable
        Get
            Return Me.tableBalanceConsolidadoPerdidasGanancias
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BalanceDepartamentalizadoPerdidasGanancias() As BalanceDepartamentalizadoPerdidasGananciasDataTable
        Get
            Return Me.tableBalanceDepartamentalizadoPerdidasGanancias
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SeguimientoPrevisionCiclica() As SeguimientoPrevisionCiclicaDataTable
        Get
            Return Me.tableSeguimientoPrevisionCiclica
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AnalisisLimiteInterno() As AnalisisLimiteInternoDataTable
        Get
            Return Me.tableAnalisisLimiteInterno
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsArchivos = CType(MyBase.Clone, dsArchivos)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

End Class
