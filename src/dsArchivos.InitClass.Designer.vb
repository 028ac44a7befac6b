Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEnvios = CType(MyBase.Tables("Envios"), EnviosDataTable)
        If (initTable = True) Then
            If (Me.tableEnvios Is Nothing) = False Then
                Me.tableEnvios.InitVars()
            End If
        End If
        Me.tableDiferenciaCentralBalance = CType(MyBase.Tables("DiferenciaCentralBalance"), DiferenciaCentralBalanceDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaCentralBalance Is Nothing) = False Then
                Me.tableDiferenciaCentralBalance.InitVars()
            End If
        End If
        Me.tableDiferenciaCentralBalanceCarteraComputable = CType(MyBase.Tables("DiferenciaCentralBalanceCarteraComputable"), DiferenciaCentralBalanceCarteraComputableDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaCentralBalanceCarteraComputable Is Nothing) = False Then
                Me.tableDiferenciaCentralBalanceCarteraComputable.InitVars()
            End If
        End If
        Me.tableDiferenciaCarteraCentralBalance = CType(MyBase.Tables("DiferenciaCarteraCentralBalance"), DiferenciaCarteraCentralBalanceDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaCarteraCentralBalance Is Nothing) = False Then
                Me.tableDiferenciaCarteraCentralBalance.InitVars()
            End If
        End If
        Me.tableDiferenciaGarantiaCentralBalance = CType(MyBase.Tables("DiferenciaGarantiaCentralBalance"), DiferenciaGarantiaCentralBalanceDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaGarantiaCentralBalance Is Nothing) = False Then
                Me.tableDiferenciaGarantiaCentralBalance.InitVars()
            End If
        End If
        Me.tableDiferenciaPrevisionCentralBalance = CType(MyBase.Tables("DiferenciaPrevisionCentralBalance"), DiferenciaPrevisionCentralBalanceDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaPrevisionCentralBalance Is Nothing) = False Then
                Me.tableDiferenciaPrevisionCentralBalance.InitVars()
            End If
        End If
        Me.tableDiferenciaSaldosCenralBalance = CType(MyBase.Tables("DiferenciaSaldosCenralBalance"), DiferenciaSaldosCenralBalanceDataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaSaldosCenralBalance Is Nothing) = False Then
                Me.tableDiferenciaSaldosCenralBalance.InitVars()
            End If
        End If
        Me.tableSituacionPatrimonial = CType(MyBase.Tables("SituacionPatrimonial"), SituacionPatrimonialDataTable)
        If (initTable = True) Then
            If (Me.tableSituacionPatrimonial Is Nothing) = False Then
                Me.tableSituacionPatrimonial.InitVars()
            End If
        End If
        Me.tableCartera = CType(MyBase.Tables("Cartera"), CarteraDataTable)
        If (initTable = True) Then
            If (Me.tableCartera Is Nothing) = False Then
                Me.tableCartera.InitVars()
            End If
        End If
        Me.tablePonderacion = CType(MyBase.Tables("Ponderacion"), PonderacionDataTable)
        If (initTable = True) Then
            If (Me.tablePonderacion Is Nothing) = False Then
                Me.tablePonderacion.InitVars()
            End If
        End If
        Me.tableCuadreBalanceCIC = CType(MyBase.Tables("CuadreBalanceCIC"), CuadreBalanceCICDataTable)
        If (initTable = True) Then
            If (Me.tableCuadreBalanceCIC Is Nothing) = False Then
                Me.tableCuadreBalanceCIC.InitVars()
            End If
        End If
        Me.tableReporteValidacion = CType(MyBase.Tables("ReporteValidacion"), ReporteValidacionDataTable)
        If (initTable = True) Then
            If (Me.tableReporteValidacion Is Nothing) = False Then
                Me.tableReporteValidacion.InitVars()
            End If
        End If
        Me.tablePosicionEnMonedaExtranjera = CType(MyBase.Tables("PosicionEnMonedaExtranjera"), PosicionEnMonedaExtranjeraDataTable)
        If (initTable = True) Then
            If (Me.tablePosicionEnMonedaExtranjera Is Nothing) = False Then
                Me.tablePosicionEnMonedaExtranjera.InitVars()
            End If
        End If
        Me.tablePosicionCambiariaUFV = CType(MyBase.Tables("PosicionCambiariaUFV"), PosicionCambiariaUFVDataTable)
        If (initTable = True) Then
            If (Me.tablePosicionCambiariaUFV Is Nothing) = False Then
                Me.tablePosicionCambiariaUFV.InitVars()
            End If
        End If
        Me.tablePosicionCambiariaConsolidado = CType(MyBase.Tables("PosicionCambiariaConsolidado"), PosicionCambiariaConsolidadoDataTable)
        If (initTable = True) Then
            If (Me.tablePosicionCambiariaConsolidado Is Nothing) = False Then
                Me.tablePosicionCambiariaConsolidado.InitVars()
            End If
        End If
        Me.tablePonderacionResumenPorDia = CType(MyBase.Tables("PonderacionResumenPorDia"), PonderacionResumenPorDiaDataTable)
        If (initTable = True) Then
            If (Me.tablePonderacionResumenPorDia Is Nothing) = False Then
                Me.tablePonderacionResumenPorDia.InitVars()
            End If
        End If
        Me.tableCarteraComputable = CType(MyBase.Tables("CarteraComputable"), CarteraComputableDataTable)
        If (initTable = True) Then
            If (Me.tableCarteraComputable Is Nothing) = False Then
                Me.tableCarteraComputable.InitVars()
            End If
        End If
        Me.tableCarteraDestinoCredito = CType(MyBase.Tables("CarteraDestinoCredito"), CarteraDestinoCreditoDataTable)
        If (initTable = True) Then
            If (Me.tableCarteraDestinoCredito Is Nothing) = False Then
                Me.tableCarteraDestinoCredito.InitVars()
            End If
        End If
        Me.tableDetalleOperacionesSucursal = CType(MyBase.Tables("DetalleOperacionesSucursal"), DetalleOperacionesSucursalDataTable)
        If (initTable = True) Then
            If (Me.tableDetalleOperacionesSucursal Is Nothing) = False Then
                Me.tableDetalleOperacionesSucursal.InitVars()
            End If
        End If
        Me.tableMontosGarantiasRealesPresentadas = CType(MyBase.Tables("MontosGarantiasRealesPresentadas"), MontosGarantiasRealesPresentadasDataTable)
        If (initTable = True) Then
            If (Me.tableMontosGarantiasRealesPresentadas Is Nothing) = False Then
                Me.tableMontosGarantiasRealesPresentadas.InitVars()
            End If
        End If
        Me.tableMontosContablesGarantiasReales = CType(MyBase.Tables("MontosContablesGarantiasReales"), MontosContablesGarantiasRealesDataTable)
        If (initTable = True) Then
            If (Me.tableMontosContablesGarantiasReales Is Nothing) = False Then
                Me.tableMontosContablesGarantiasReales.InitVars()
            End If
        End If
        Me.tableDetalleOperacionObligados = CType(MyBase.Tables("DetalleOperacionObligados"), DetalleOperacionObligadosDataTable)
        If (initTable = True) Then
            If (Me.tableDetalleOperacionObligados Is Nothing) = False Then
                Me.tableDetalleOperacionObligados.InitVars()
            End If
        End If
        Me.tableDetalleOperacionGarantia = CType(MyBase.Tables("DetalleOperacionGarantia"), DetalleOperacionGarantiaDataTable)
        If (initTable = True) Then
            If (Me.tableDetalleOperacionGarantia Is Nothing) = False Then
                Me.tableDetalleOperacionGarantia.InitVars()
            End If
        End If
        Me.tableCarteraNumeroReprogramacion = CType(MyBase.Tables("CarteraNumeroReprogramacion"), CarteraNumeroReprogramacionDataTable)
        If (initTable = True) Then
            If (Me.tableCarteraNumeroReprogramacion Is Nothing) = False Then
                Me.tableCarteraNumeroReprogramacion.InitVars()
            End If
        End If
        Me.tableDeudoresTipoCalificacion = CType(MyBase.Tables("DeudoresTipoCalificacion"), DeudoresTipoCalificacionDataTable)
        If (initTable = True) Then
            If (Me.tableDeudoresTipoCalificacion Is Nothing) = False Then
                Me.tableDeudoresTipoCalificacion.InitVars()
            End If
        End If
        Me.tableCarteraTipoCredito = CType(MyBase.Tables("CarteraTipoCredito"), CarteraTipoCreditoDataTable)
        If (initTable = True) Then
            If (Me.tableCarteraTipoCredito Is Nothing) = False Then
                Me.tableCarteraTipoCredito.InitVars()
            End If
        End If
        Me.tableDetalleOperacionCuentaContable = CType(MyBase.Tables("DetalleOperacionCuentaContable"), DetalleOperacionCuentaContableDataTable)
        If (initTable = True) Then
            If (Me.tableDetalleOperacionCuentaContable Is Nothing) = False Then
                Me.tableDetalleOperacionCuentaContable.InitVars()
            End If
        End If
        Me.tableCatalogoObligados = CType(MyBase.Tables("CatalogoObligados"), CatalogoObligadosDataTable)
        If (initTable = True) Then
            If (Me.tableCatalogoObligados Is Nothing) = False Then
                Me.tableCatalogoObligados.InitVars()
            End If
        End If
        Me.tableDiferenciaCentralBalanceCarteraComputable1 = CType(MyBase.Tables("DiferenciaCentralBalanceCarteraComputable1"), DiferenciaCentralBalanceCarteraComputable1DataTable)
        If (initTable = True) Then
            If (Me.tableDiferenciaCentralBalanceCarteraComputable1 Is Nothing) = False Then
                Me.tableDiferenciaCentralBalanceCarteraComputable1.InitVars()
            End If
        End If
        Me.tableCarteraTipoCalificacion = CType(MyBase.Tables("CarteraTipoCalificacion"), CarteraTipoCalificacionDataTable)
        If (initTable = True) Then
            If (Me.tableCarteraTipoCalificacion Is Nothing) = False Then
                Me.tableCarteraTipoCalificacion.InitVars()
            End If
        End If
        Me.tableFlujoCajaProyectado = CType(MyBase.Tables("FlujoCajaProyectado"), FlujoCajaProyectadoDataTable)
        If (initTable = True) Then
            If (Me.tableFlujoCajaProyectado Is Nothing) = False Then
                Me.tableFlujoCajaProyectado.InitVars()
            End If
        End If
        Me.tableEstratificacionDepDepartamentosCuentas = CType(MyBase.Tables("EstratificacionDepDepartamentosCuentas"), EstratificacionDepDepartamentosCuentasDataTable)
        If (initTable = True) Then
            If (Me.tableEstratificacionDepDepartamentosCuentas Is Nothing) = False Then
                Me.tableEstratificacionDepDepartamentosCuentas.InitVars()
            End If
        End If
        Me.tableEstratificacionDepConsolidadoCuentas = CType(MyBase.Tables("EstratificacionDepConsolidadoCuentas"), EstratificacionDepConsolidadoCuentasDataTable)
        If (initTable = True) Then
            If (Me.tableEstratificacionDepConsolidadoCuentas Is Nothing) = False Then
                Me.tableEstratificacionDepConsolidadoCuentas.InitVars()
            End If
        End If
        Me.tableEstratificacionDepConsolidadoSaldo = CType(MyBase.Tables("EstratificacionDepConsolidadoSaldo"), EstratificacionDepConsolidadoSaldoDataTable)
        If (initTable = True) Then
            If (Me.tableEstratificacionDepConsolidadoSaldo Is Nothing) = False Then
                Me.tableEstratificacionDepConsolidadoSaldo.InitVars()
            End If
        End If
        Me.tableEstratificacionDepDepartamentosSaldo = CType(MyBase.Tables("EstratificacionDepDepartamentosSaldo"), EstratificacionDepDepartamentosSaldoDataTable)
        If (initTable = True) Then
            If (Me.tableEstratificacionDepDepartamentosSaldo Is Nothing) = False Then
                Me.tableEstratificacionDepDepartamentosSaldo.InitVars()
            End If
        End If
        Me.tableBalanceConsolidadoPerdidasGanancias = CType(MyBase.Tables("BalanceConsolidadoPerdidasGanancias"), BalanceConsolidadoPerdidasGananciasDataTable)
        If (initTable = True) Then
            If (Me.tableBalanceConsolidadoPerdidasGanancias Is Nothing) = False Then
                Me.tableBalanceConsolidadoPerdidasGanancias.InitVars()
            End If
        End If
        Me.tableBalanceDepartamentalizadoPerdidasGanancias = CType(MyBase.Tables("BalanceDepartamentalizadoPerdidasGanancias"), BalanceDepartamentalizadoPerdidasGananciasDataTable)
        If (initTable = True) Then
            If (Me.tableBalanceDepartamentalizadoPerdidasGanancias Is Nothing) = False Then
                Me.tableBalanceDepartamentalizadoPerdidasGanancias.InitVars()
            End If
        End If
        Me.tableSeguimientoPrevisionCiclica = CType(MyBase.Tables("SeguimientoPrevisionCiclica"), SeguimientoPrevisionCiclicaDataTable)
        If (initTable = True) Then
            If (Me.tableSeguimientoPrevisionCiclica Is Nothing) = False Then
                Me.tableSeguimientoPrevisionCiclica.InitVars()
            End If
        End If
        Me.tableAnalisisLimiteInterno = CType(MyBase.Tables("AnalisisLimiteInterno"), AnalisisLimiteInternoDataTable)
        If (initTable = True) Then
            If (Me.tableAnalisisLimiteInterno Is Nothing) = False Then
                Me.tableAnalisisLimiteInterno.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "dsArchivos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsArchivos.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEnvios = New EnviosDataTable()
        MyBase.Tables.Add(Me.tableEnvios)
        Me.tableDiferenciaCentralBalance = New DiferenciaCentralBalanceDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaCentralBalance)
        Me.tableDiferenciaCentralBalanceCarteraComputable = New DiferenciaCentralBalanceCarteraComputableDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaCentralBalanceCarteraComputable)
        Me.tableDiferenciaCarteraCentralBalance = New DiferenciaCarteraCentralBalanceDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaCarteraCentralBalance)
        Me.tableDiferenciaGarantiaCentralBalance = New DiferenciaGarantiaCentralBalanceDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaGarantiaCentralBalance)
        Me.tableDiferenciaPrevisionCentralBalance = New DiferenciaPrevisionCentralBalanceDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaPrevisionCentralBalance)
        Me.tableDiferenciaSaldosCenralBalance = New DiferenciaSaldosCenralBalanceDataTable()
        MyBase.Tables.Add(Me.tableDiferenciaSaldosCenralBalance)
        Me.tableSituacionPatrimonial = New SituacionPatrimonialDataTable()
        MyBase.Tables.Add(Me.tableSituacionPatrimonial)
        Me.tableCartera = New CarteraDataTable()
        MyBase.Tables.Add(Me.tableCartera)
        Me.tablePonderacion = New PonderacionDataTable()
        MyBase.Tables.Add(Me.tablePonderacion)
        Me.tableCuadreBalanceCIC = New CuadreBalanceCICDataTable()
        MyBase.Tables.Add(Me.tableCuadreBalanceCIC)
        Me.tableReporteValidacion = New ReporteValidacionDataTable()
        MyBase.Tables.Add(Me.tableReporteValidacion)
        Me.tablePosicionEnMonedaExtranjera = New PosicionEnMonedaExtranjeraDataTable()
        MyBase.Tables.Add(Me.tablePosicionEnMonedaExtranjera)
        Me.tablePosicionCambiariaUFV = New PosicionCambiariaUFVDataTable()
        MyBase.Tables.Add(Me.tablePosicionCambiariaUFV)
        Me.tablePosicionCambiariaConsolidado = New PosicionCambiariaConsolidadoDataTable()
        MyBase.Tables.Add(Me.tablePosicionCambiariaConsolidado)
        Me.tablePonderacionResumenPorDia = New PonderacionResumenPorDiaDataTable()
        MyBase.Tables.Add(Me.tablePonderacionResumenPorDia)
        Me.tableCarteraComputable = New CarteraComputableDataTable()
        MyBase.Tables.Add(Me.tableCarteraComputable)
        Me.tableCarteraDestinoCredito = New CarteraDestinoCreditoDataTable()
        MyBase.Tables.Add(Me.tableCarteraDestinoCredito)
        Me.tableDetalleOperacionesSucursal = New DetalleOperacionesSucursalDataTable()
        MyBase.Tables.Add(Me.tableDetalleOperacionesSucursal)
        Me.tableMontosGarantiasRealesPresentadas = New MontosGarantiasRealesPresentadasDataTable()
        MyBase.Tables.Add(Me.tableMontosGarantiasRealesPresentadas)
        Me.tableMontosContablesGarantiasReales = New MontosContablesGarantiasRealesDataTable()
        MyBase.Tables.Add(Me.tableMontosContablesGarantiasReales)
        Me.tableDetalleOperacionObligados = New DetalleOperacionObligadosDataTable()
        MyBase.Tables.Add(Me.tableDetalleOperacionObligados)
        Me.tableDetalleOperacionGarantia = New DetalleOperacionGarantiaDataTable()
        MyBase.Tables.Add(Me.tableDetalleOperacionGarantia)
        Me.tableCarteraNumeroReprogramacion = New CarteraNumeroReprogramacionDataTable()
        MyBase.Tables.Add(Me.tableCarteraNumeroReprogramacion)
        Me.tableDeudoresTipoCalificacion = New DeudoresTipoCalificacionDataTable()
        MyBase.Tables.Add(Me.tableDeudoresTipoCalificacion)
        Me.tableCarteraTipoCredito = New CarteraTipoCreditoDataTable()
        MyBase.Tables.Add(Me.tableCarteraTipoCredito)
        Me.tableDetalleOperacionCuentaContable = New DetalleOperacionCuentaContableDataTable()
        MyBase.Tables.Add(Me.tableDetalleOperacionCuentaContable)
        Me.tableCatalogoObligados = New CatalogoObligadosDataTable()
        MyBase.Tables.Add(Me.tableCatalogoObligados)
        Me.tableDiferenciaCentralBalanceCarteraComputable1 = New DiferenciaCentralBalanceCarteraComputable1DataTable()
        MyBase.Tables.Add(Me.tableDiferenciaCentralBalanceCarteraComputable1)
        Me.tableCarteraTipoCalificacion = New CarteraTipoCalificacionDataTable()
        MyBase.Tables.Add(Me.tableCarteraTipoCalificacion)
        Me.tableFlujoCajaProyectado = New FlujoCajaProyectadoDataTable()
        MyBase.Tables.Add(Me.tableFlujoCajaProyectado)
        Me.tableEstratificacionDepDepartamentosCuentas = New EstratificacionDepDepartamentosCuentasDataTable()
        MyBase.Tables.Add(Me.tableEstratificacionDepDepartamentosCuentas)
        Me.tableEstratificacionDepConsolidadoCuentas = New EstratificacionDepConsolidadoCuentasDataTable()
        MyBase.Tables.Add(Me.tableEstratificacionDepConsolidadoCuentas)
        Me.tableEstratificacionDepConsolidadoSaldo = New EstratificacionDepConsolidadoSaldoDataTable()
        MyBase.Tables.Add(Me.tableEstratificacionDepConsolidadoSaldo)
        Me.tableEstratificacionDepDepartamentosSaldo = New EstratificacionDepDepartamentosSaldoDataTable()
        MyBase.Tables.Add(Me.tableEstratificacionDepDepartamentosSaldo)
        Me.tableBalanceConsolidadoPerdidasGanancias = New BalanceConsolidadoPerdidasGananciasDataTable()
        MyBase.Tables.Add(Me.tableBalanceConsolidadoPerdidasGanancias)
        Me.tableBalanceDepartamentalizadoPerdidasGanancias = New BalanceDepartamentalizadoPerdidasGananciasDataTable()
        MyBase.Tables.Add(Me.tableBalanceDepartamentalizadoPerdidasGanancias)
        Me.tableSeguimientoPrevisionCiclica = New SeguimientoPrevisionCiclicaDataTable()
        MyBase.Tables.Add(Me.tableSeguimientoPrevisionCiclica)
        Me.tableAnalisisLimiteInterno = New AnalisisLimiteInternoDataTable()
        MyBase.Tables.Add(Me.tableAnalisisLimiteInterno)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeEnvios() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaCentralBalance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaCentralBalanceCarteraComputable() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaCarteraCentralBalance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaGarantiaCentralBalance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaPrevisionCentralBalance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaSaldosCenralBalance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeSituacionPatrimonial() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCartera() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePonderacion() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCuadreBalanceCIC() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeReporteValidacion() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePosicionEnMonedaExtranjera() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePosicionCambiariaUFV() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePosicionCambiariaConsolidado() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePonderacionResumenPorDia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCarteraComputable() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCarteraDestinoCredito() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDetalleOperacionesSucursal() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeMontosGarantiasRealesPresentadas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeMontosContablesGarantiasReales() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDetalleOperacionObligados() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDetalleOperacionGarantia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCarteraNumeroReprogramacion() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDeudoresTipoCalificacion() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCarteraTipoCredito() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDetalleOperacionCuentaContable() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCatalogoObligados() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDiferenciaCentralBalanceCarteraComputable1() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeCarteraTipoCalificacion() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeFlujoCajaProyectado() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeEstratificacionDepDepartamentosCuentas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeEstratificacionDepConsolidadoCuentas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeEstratificacionDepConsolidadoSaldo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeEstratificacionDepDepartamentosSaldo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeBalanceConsolidadoPerdidasGanancias() As Boolean
        Return False
    End Function

End Class
