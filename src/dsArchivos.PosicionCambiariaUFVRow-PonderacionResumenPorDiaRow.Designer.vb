Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PosicionCambiariaUFVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MargenExcesoPosicionCorta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaUFV.MargenExcesoPosicionCortaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MargenExcesoPosicionCorta' in table 'PosicionCambiariaUFV' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaUFV.MargenExcesoPosicionCortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaUFV.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'PosicionCambiariaUFV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaUFV.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActivo_UFVNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.Activo_UFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActivo_UFVNull()
            Me(Me.tablePosicionCambiariaUFV.Activo_UFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPasivo_UFVNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.Pasivo_UFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPasivo_UFVNull()
            Me(Me.tablePosicionCambiariaUFV.Pasivo_UFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.PosicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosicionNull()
            Me(Me.tablePosicionCambiariaUFV.PosicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatrimonioContableNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.PatrimonioContableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatrimonioContableNull()
            Me(Me.tablePosicionCambiariaUFV.PatrimonioContableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitePosicionLargaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.LimitePosicionLargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitePosicionLargaNull()
            Me(Me.tablePosicionCambiariaUFV.LimitePosicionLargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExcesoPosicionLargaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.ExcesoPosicionLargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExcesoPosicionLargaNull()
            Me(Me.tablePosicionCambiariaUFV.ExcesoPosicionLargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitePosicionCortaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.LimitePosicionCortaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitePosicionCortaNull()
            Me(Me.tablePosicionCambiariaUFV.LimitePosicionCortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMargenExcesoPosicionCortaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.MargenExcesoPosicionCortaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMargenExcesoPosicionCortaNull()
            Me(Me.tablePosicionCambiariaUFV.MargenExcesoPosicionCortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaUFV.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaisNull()
            Me(Me.tablePosicionCambiariaUFV.PaisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PosicionCambiariaConsolidadoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePosicionCambiariaConsolidado As PosicionCambiariaConsolidadoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosicionCambiariaConsolidado = CType(Me.Table,PosicionCambiariaConsolidadoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Activo_ME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.Activo_MEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo_ME' in table 'PosicionCambiariaConsolidado' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.Activo_MEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pasivo_ME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.Pasivo_MEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pasivo_ME' in table 'PosicionCambiariaConsolidado' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.Pasivo_MEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'PosicionCambiariaConsolidado' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.PosicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatrimonioContable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.PatrimonioContableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatrimonioContable' in table 'PosicionCambiariaConsolidado'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.PatrimonioContableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitePosicionLarga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionLargaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitePosicionLarga' in table 'PosicionCambiariaConsolidado'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionLargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcesoPosicionLarga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionLargaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcesoPosicionLarga' in table 'PosicionCambiariaConsolidado'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionLargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitePosicionCorta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionCortaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitePosicionCorta' in table 'PosicionCambiariaConsolidado'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionCortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcesoPosicionCorta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionCortaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcesoPosicionCorta' in table 'PosicionCambiariaConsolidado'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionCortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tablePosicionCambiariaConsolidado.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'PosicionCambiariaConsolidado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosicionCambiariaConsolidado.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActivo_MENull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.Activo_MEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActivo_MENull()
            Me(Me.tablePosicionCambiariaConsolidado.Activo_MEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPasivo_MENull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.Pasivo_MEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPasivo_MENull()
            Me(Me.tablePosicionCambiariaConsolidado.Pasivo_MEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.PosicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosicionNull()
            Me(Me.tablePosicionCambiariaConsolidado.PosicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatrimonioContableNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.PatrimonioContableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatrimonioContableNull()
            Me(Me.tablePosicionCambiariaConsolidado.PatrimonioContableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitePosicionLargaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.LimitePosicionLargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitePosicionLargaNull()
            Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionLargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExcesoPosicionLargaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionLargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExcesoPosicionLargaNull()
            Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionLargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitePosicionCortaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.LimitePosicionCortaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitePosicionCortaNull()
            Me(Me.tablePosicionCambiariaConsolidado.LimitePosicionCortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExcesoPosicionCortaNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionCortaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExcesoPosicionCortaNull()
            Me(Me.tablePosicionCambiariaConsolidado.ExcesoPosicionCortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tablePosicionCambiariaConsolidado.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaisNull()
            Me(Me.tablePosicionCambiariaConsolidado.PaisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PonderacionResumenPorDiaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePonderacionResumenPorDia As PonderacionResumenPorDiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePonderacionResumenPorDia = CType(Me.Table,PonderacionResumenPorDiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaUno' in table 'PonderacionResumenPorDia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaDosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaDos' in table 'PonderacionResumenPorDia' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaTres() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaTresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaTres' in table 'PonderacionResumenPorDia' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaTresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaCuatro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaCuatroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaCuatro' in table 'PonderacionResumenPorDia' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaCuatroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaCinco() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaCincoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaCinco' in table 'PonderacionResumenPorDia' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaCincoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoriaSeis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.CategoriaSeisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaSeis' in table 'PonderacionResumenPorDia' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.CategoriaSeisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalActivoContigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePonderacionResumenPorDia.TotalActivoContigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalActivoContigente' in table 'PonderacionResumenPorDia'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePonderacionResumenPorDia.TotalActivoContigenteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
