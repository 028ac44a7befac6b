Partial Public Class dsArchivos
    Inherits Global.System.Data.DataSet

    Partial Public Class EstratificacionDepDepartamentosSaldoRow
        Inherits Global.System.Data.DataRow

        Private tableEstratificacionDepDepartamentosSaldo As EstratificacionDepDepartamentosSaldoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CFMEX() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMEXColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMEX' in table 'EstratificacionDepDepartamentosSaldo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMEXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CFMMV() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMMVColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFMMV' in table 'EstratificacionDepDepartamentosSaldo' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CFUFV() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.CFUFVColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFUFV' in table 'EstratificacionDepDepartamentosSaldo' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.CFUFVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EFNCT() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.EFNCTColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFNCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.EFNCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PJNCT() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.PJNCTColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PJNCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.PJNCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PNNCT() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.PNNCTColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNNCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.PNNCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CFNCT() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.CFNCTColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFNCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.CFNCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INNCT() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.INNCTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INNCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.INNCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TOMNC() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMNCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMNC' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMNCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TOMEX() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMEXColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMEX' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMEXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TOMMV() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMMVColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOMMV' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.TOMMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TOUFV() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.TOUFVColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOUFV' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.TOUFVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TONCT() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.TONCTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONCT' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.TONCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INMNC() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.INMNCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMNC' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.INMNCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INMEX() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.INMEXColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMEX' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.INMEXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INMMV() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.INMMVColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INMMV' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.INMMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INUFV() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.INUFVColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INUFV' in table 'EstratificacionDepDepartamentosSaldo' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.INUFVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Localizacion() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.LocalizacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localizacion' in table 'EstratificacionDepDepartamentosSald" & _
                            "o' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.LocalizacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DescripcionPais() As String
            Get
                Try
                    Return CType(Me(Me.tableEstratificacionDepDepartamentosSaldo.DescripcionPaisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPais' in table 'EstratificacionDepDepartamentosSa" & _
                            "ldo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEstratificacionDepDepartamentosSaldo.DescripcionPaisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTDAGRNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.TDAGRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTDAGRNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.TDAGRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCodigoEstratoNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.CodigoEstratoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCodigoEstratoNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.CodigoEstratoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMontoMenorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.MontoMenorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMontoMenorNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.MontoMenorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMontoMayorNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.MontoMayorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMontoMayorNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.MontoMayorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEFMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.EFMNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEFMNCNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.EFMNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEFMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.EFMEXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEFMEXNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.EFMEXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEFMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.EFMMVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEFMMVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.EFMMVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEFUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.EFUFVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEFUFVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.EFUFVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPJMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PJMNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPJMNCNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PJMNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPJMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PJMEXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPJMEXNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PJMEXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPJMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PJMMVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPJMMVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PJMMVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPJUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PJUFVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPJUFVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PJUFVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPNMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PNMNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPNMNCNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PNMNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPNMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PNMEXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPNMEXNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PNMEXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPNMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PNMMVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPNMMVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PNMMVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPNUFVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.PNUFVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPNUFVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.PNUFVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCFMNCNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.CFMNCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCFMNCNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMNCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCFMEXNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.CFMEXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCFMEXNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMEXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCFMMVNull() As Boolean
            Return Me.IsNull(Me.tableEstratificacionDepDepartamentosSaldo.CFMMVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCFMMVNull()
            Me(Me.tableEstratificacionDepDepartamentosSaldo.CFMMVColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
