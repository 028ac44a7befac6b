' Part of the reception-service stand-in (see Servicio.vb): the tables of its data file.
Namespace ServicioRecepcion
    Public Module Datos
        Private Function Tabla(ByVal ds As DataSet, ByVal nombre As String, ByVal columnas As String) As DataTable
            Dim t As DataTable = ds.Tables.Add(nombre)
            For Each c As String In columnas.Split(","c)
                Dim partes As String() = c.Trim().Split(" "c)
                t.Columns.Add(partes(0), Type.GetType("System." & If(partes.Length > 1, partes(1), "String")))
            Next
            Return t
        End Function

        Public Function Esquema() As DataSet
            Dim ds As New DataSet("Datos")
            Tabla(ds, "Usuario", "UserName, Password, cEntidad Int32, Rol, Correo, CodSistema Int32")
            With Tabla(ds, "Entidad", "cEntidad Int32, cCodigoEntidad, tSiglaEntidad, CodigoEnvio, tDetalleEntidad, cTipoEntidad, cTipoPersona Int32, bEsEmisor Int32, bEsAuditor Int32, bFondoInversionAbierto Int32, cSAFI Int32, tSAFI, dFechaCreacion DateTime, Correo")
                .PrimaryKey = { .Columns("cEntidad")}
            End With
            Tabla(ds, "FechaHabil", "fhabil DateTime")
            Tabla(ds, "TipoCambio", "Fecha DateTime, Moneda Int32, Tipo, Monto Double")
            Tabla(ds, "Archivo", "cVersion Int32, cArchivo Int32, cGrupo Int32, cPeriodicidad Int32, tGrupoNombre, tPeriodicidad, tArchivo, tTablaDeDatos, tArchivoIdentificador, tArchivoIdentificadorParaEnvio, tSeparadorDeCampos, cTipoArchivo Int32, cTipoEntidad")
            With Tabla(ds, "Grupo", "cGrupo Int32, cDirectorio Int32, nDiasPlazo Int32")
                .PrimaryKey = { .Columns("cGrupo")}
            End With
            Tabla(ds, "Canal", "cEntidad Int32, cGrupo Int32, dFechaCorte DateTime, bAbierto Boolean")
            With Tabla(ds, "Recepcion", "cArchivo Decimal, cEntidad Int32, CodigoEnvio, cGrupo Int32, dFechaCorte DateTime, nProceso Int32, nReproceso Int32, cIdRecepcionAnterior Decimal, cDirectorio Int32, tArchivoNombre, tEmail, dFechaLlegada DateTime, UsuarioEstado")
                .PrimaryKey = { .Columns("cArchivo")}
            End With
            Tabla(ds, "EncajeLegal", "CodigoEnvio, Fecha DateTime, Moneda, TipoMoneda, AdicionaDeduceEfectivo Decimal, AdicionaDeduceTitulos Decimal, Constituido40 Decimal, Constituido60 Decimal, " &
                  "ConstituidoEfectivo Decimal, ConstituidoTitulos Decimal, DeficienciaExcedente40 Decimal, DeficienciaExcedente60 Decimal, MontoConstituido Decimal, MontoOtros Decimal, " &
                  "MontoRequerido Decimal, OSE Decimal, OSE100 Decimal, OSETitulos Decimal, Requerido40 Decimal, Requerido60 Decimal, RequeridoEfectivo Decimal, RequeridoTitulos Decimal, " &
                  "RequeridoTotalEfectivo Decimal, RequeridoTotalTitulos Decimal")
            Tabla(ds, "OSEABase", "CodigoEnvio, FechaBase DateTime, Moneda, Saldo Decimal")
            Tabla(ds, "PorcentajeOSEABAE", "FechaBase DateTime, Porcentaje Decimal")
            Tabla(ds, "TasasEncaje", "CodigoEnvio, Fecha DateTime, Factor Decimal, Porcentaje Decimal")
            Tabla(ds, "PorcentajeEncaje", "CodigoEnvio, Fecha DateTime, Tipo Int32, Porcentaje Decimal")
            Return ds
        End Function
    End Module
End Namespace
