Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepDepartamentosCuentasRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstratificacionDepDepartamentosCuentas As EstratificacionDepDepartamentosCuentasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.EFMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.EFUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.EFUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PJMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PJUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PJUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PNMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PNUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PNUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.CFMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.CFUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.CFUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.EFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFNCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.EFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PJNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJNCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PJNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.PNNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNNCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.PNNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.CFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFNCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.CFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INNCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.INNCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INNCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.INNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.TOMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.TOUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.TOUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TONCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.TONCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONCT' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.TONCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.INMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMNC' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.INMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.INMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMEX' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.INMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.INMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMMV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.INMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.INUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INUFV' in table 'EstratificacionDepDepartamentosCuentas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.INUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Localizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.LocalizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localizacion' in table 'EstratificacionDepDepartamentosCuentas'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.LocalizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescripcionPais() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosCuentas.DescripcionPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPais' in table 'EstratificacionDepDepartamentosCuent"& _ 
                            "as' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepDepartamentosCuentas.DescripcionPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTDAGRNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosCuentas.TDAGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTDAGRNull()
            Me(Me.tableEstratificacionDepDepartamentosCuentas.TDAGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoEstratoNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosCuentas.CodigoEstratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoEstratoNull()
            Me(Me.tableEstratificacionDepDepartamentosCuentas.CodigoEstratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMenorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosCuentas.MontoMenorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontoMenorNull()
            Me(Me.tableEstratificacionDepDepartamentosCuentas.MontoMenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMayorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosCuentas.MontoMayorColumn)
        End Function
        
    End Class
    
End Class
