Option Strict Off
Option Explicit On

Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepConsolidadoCuentasRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstratificacionDepConsolidadoCuentas As EstratificacionDepConsolidadoCuentasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.EFUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.EFUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMNC' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMEX' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMMV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PJMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PJUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PJUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMNC' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMEX' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMMV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PNMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PNUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PNUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMNC' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMEX' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMMV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.CFMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.CFUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.CFUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.EFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFNCT' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.EFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PJNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJNCT' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PJNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.PNNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNNCT' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.PNNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.CFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFNCT' in table 'EstratificacionDepConsolidadoCuentas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.CFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INNCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.INNCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INNCT' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.INNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMNC' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMEX' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMMV' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.TOMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.TOUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.TOUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TONCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.TONCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONCT' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.TONCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.INMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMNC' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.INMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.INMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMEX' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.INMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.INMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMMV' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.INMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.INUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INUFV' in table 'EstratificacionDepConsolidadoCuentas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.INUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescripcionPais() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoCuentas.DescripcionPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPais' in table 'EstratificacionDepConsolidadoCuenta"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoCuentas.DescripcionPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTDAGRNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.TDAGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTDAGRNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.TDAGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoEstratoNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.CodigoEstratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoEstratoNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.CodigoEstratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMenorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.MontoMenorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontoMenorNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.MontoMenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMayorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.MontoMayorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontoMayorNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.MontoMayorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.EFMNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMNCNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.EFMNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.EFMEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMEXNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.EFMEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.EFMMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMMVNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.EFMMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.EFUFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFUFVNull()
            Me(Me.tableEstratificacionDepConsolidadoCuentas.EFUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPJMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoCuentas.PJMNCColumn)
        End Function
        
    End Class
    
End Class
