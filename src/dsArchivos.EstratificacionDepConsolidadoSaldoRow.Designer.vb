Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstratificacionDepConsolidadoSaldoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstratificacionDepConsolidadoSaldo As EstratificacionDepConsolidadoSaldoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMNC' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMEX' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNMMV' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PNUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNUFV' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PNUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMNC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMNCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMNC' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMEX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMEXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMEX' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFMMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMMV' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.CFMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.CFUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFUFV' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.CFUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.EFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFNCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.EFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PJNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJNCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PJNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.PNNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNNCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.PNNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFNCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.CFNCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFNCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.CFNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INNCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.INNCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INNCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.INNCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMNC' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMEX' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMMV' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.TOMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.TOUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOUFV' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.TOUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TONCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.TONCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONCT' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.TONCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.INMNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMNC' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.INMNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.INMEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMEX' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.INMEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INMMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.INMMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMMV' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.INMMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INUFV() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.INUFVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INUFV' in table 'EstratificacionDepConsolidadoSaldo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.INUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescripcionPais() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstratificacionDepConsolidadoSaldo.DescripcionPaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPais' in table 'EstratificacionDepConsolidadoSaldo"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstratificacionDepConsolidadoSaldo.DescripcionPaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTDAGRNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.TDAGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTDAGRNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.TDAGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoEstratoNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.CodigoEstratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoEstratoNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.CodigoEstratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMenorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.MontoMenorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontoMenorNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.MontoMenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontoMayorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.MontoMayorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontoMayorNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.MontoMayorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.EFMNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMNCNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.EFMNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.EFMEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMEXNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.EFMEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.EFMMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMMVNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.EFMMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.EFUFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFUFVNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.EFUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPJMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PJMNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPJMNCNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PJMNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPJMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PJMEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPJMEXNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PJMEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPJMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PJMMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPJMMVNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PJMMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPJUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PJUFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPJUFVNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PJUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPNMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PNMNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPNMNCNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPNMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PNMEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPNMEXNull()
            Me(Me.tableEstratificacionDepConsolidadoSaldo.PNMEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPNMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepConsolidadoSaldo.PNMMVColumn)
        End Function
        
    End Class
    
End Class
