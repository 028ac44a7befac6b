Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Public Class BalanceDepartamentalizadoPerdidasGananciasRow
        Inherits Global.System.Data.DataRow
        
        Private tableBalanceDepartamentalizadoPerdidasGanancias As BalanceDepartamentalizadoPerdidasGananciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanceDepartamentalizadoPerdidasGanancias = CType(Me.Table,BalanceDepartamentalizadoPerdidasGananciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodigoPais() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPais' in table 'BalanceDepartamentalizadoPerdidasGanancias' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEnvio' in table 'BalanceDepartamentalizadoPerdidasGanancias'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FechaCorte() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.FechaCorteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaCorte' in table 'BalanceDepartamentalizadoPerdidasGananci"& _ 
                            "as' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.FechaCorteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property xCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.xCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xCuenta' in table 'BalanceDepartamentalizadoPerdidasGanancias'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.xCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tnccn() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.tnccnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tnccn' in table 'BalanceDepartamentalizadoPerdidasGanancias' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.tnccnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nacional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.NacionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nacional' in table 'BalanceDepartamentalizadoPerdidasGanancias"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.NacionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Extranjera() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.ExtranjeraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extranjera' in table 'BalanceDepartamentalizadoPerdidasGananci"& _ 
                            "as' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.ExtranjeraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mantenimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.MantenimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mantenimiento' in table 'BalanceDepartamentalizadoPerdidasGana"& _ 
                            "ncias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.MantenimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ufv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.UfvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ufv' in table 'BalanceDepartamentalizadoPerdidasGanancias' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.UfvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'BalanceDepartamentalizadoPerdidasGanancias' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDepartamento' in table 'BalanceDepartamentalizadoPerdidas"& _ 
                            "Ganancias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoDepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'BalanceDepartamentalizadoPerdidasGanancias' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'BalanceDepartamentalizadoPerdidasGanan"& _ 
                            "cias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.DepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoPaisNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoPaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoPaisNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoPaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodEnvioNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodEnvioNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFechaCorteNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.FechaCorteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFechaCorteNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.FechaCorteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsxCuentaNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.xCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetxCuentaNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.xCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstnccnNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.tnccnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettnccnNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.tnccnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNacionalNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.NacionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNacionalNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.NacionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExtranjeraNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.ExtranjeraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExtranjeraNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.ExtranjeraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMantenimientoNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.MantenimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMantenimientoNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.MantenimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUfvNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.UfvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUfvNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.UfvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoDepartamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoDepartamentoNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.CodigoDepartamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaisNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableBalanceDepartamentalizadoPerdidasGanancias.DepartamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartamentoNull()
            Me(Me.tableBalanceDepartamentalizadoPerdidasGanancias.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SeguimientoPrevisionCiclicaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeguimientoPrevisionCiclica As SeguimientoPrevisionCiclicaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeguimientoPrevisionCiclica = CType(Me.Table,SeguimientoPrevisionCiclicaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodigoCalificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.CodigoCalificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCalificacion' in table 'SeguimientoPrevisionCiclica' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.CodigoCalificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMP_y_PYME_CalifEmp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.EMP_y_PYME_CalifEmpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_y_PYME_CalifEmp' in table 'SeguimientoPrevisionCiclica' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.EMP_y_PYME_CalifEmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMP_CalifAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.EMP_CalifAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_CalifAut' in table 'SeguimientoPrevisionCiclica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.EMP_CalifAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.HIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIP' in table 'SeguimientoPrevisionCiclica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.HIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Consumo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.ConsumoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumo' in table 'SeguimientoPrevisionCiclica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.ConsumoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MICRO_y_PYME_CalifAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.MICRO_y_PYME_CalifAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICRO_y_PYME_CalifAut' in table 'SeguimientoPrevisionCiclica' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.MICRO_y_PYME_CalifAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQTOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.REQTOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQTOT' in table 'SeguimientoPrevisionCiclica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.REQTOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQMES() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeguimientoPrevisionCiclica.REQMESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQMES' in table 'SeguimientoPrevisionCiclica' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeguimientoPrevisionCiclica.REQMESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoCalificacionNull() As Boolean
            Return Me.IsNull(Me.tableSeguimientoPrevisionCiclica.CodigoCalificacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoCalificacionNull()
            Me(Me.tableSeguimientoPrevisionCiclica.CodigoCalificacionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
