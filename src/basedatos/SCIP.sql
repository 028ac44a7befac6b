-- The local database of the program (the Access file basedatos\SCIP.mdb), as SQL text: the Jet
-- stand-in builds the SQLite file from it when the file is missing. First the fixed tables that the
-- program's SQL names, then the data tables of the seeded file format, then the seed.
CREATE TABLE ArchivoReporte (
  cArchivo INT,
  Consulta TEXT COLLATE NOCASE,
  cVersion INT,
  EstadoRegistro TEXT COLLATE NOCASE,
  Formulario TEXT COLLATE NOCASE,
  IdReporte INT,
  Metodos TEXT COLLATE NOCASE,
  NecesitaFecha INT,
  Nombre TEXT COLLATE NOCASE,
  Periodicidad INT,
  Plantilla TEXT COLLATE NOCASE,
  TieneTipoCambio INT,
  TipoInformacion TEXT COLLATE NOCASE,
  PRIMARY KEY (IdReporte));
CREATE TABLE Error (
  Error TEXT COLLATE NOCASE);
CREATE TABLE mctrArchivo (
  Accion INT,
  bActivo INT,
  bPermiteVacio INT,
  cArchivo INT,
  cMercado INT,
  cOrigenDatos INT,
  cPeriodicidad INT,
  cPlazoId INT,
  cTipoArchivo INT,
  cVersion INT,
  dFechaCrea DATETIME,
  dFechaModifica DATETIME,
  tArchivo TEXT COLLATE NOCASE,
  tArchivoIdentificador TEXT COLLATE NOCASE,
  tArchivoIdentificadorParaEnvio TEXT COLLATE NOCASE,
  tSeparadorDeCampos TEXT COLLATE NOCASE,
  tTablaDeDatos TEXT COLLATE NOCASE,
  tUsuarioCrea TEXT COLLATE NOCASE,
  tUsuarioModifica TEXT COLLATE NOCASE,
  PRIMARY KEY (cVersion, cArchivo));
CREATE TABLE mctrArchivoEntidad (
  cArchivo INT,
  cCodigoEntidad TEXT COLLATE NOCASE,
  cEntidad INT,
  cTipoEntidad TEXT COLLATE NOCASE,
  cVersion INT,
  dUltimaModificacion DATETIME,
  tSiglaEntidad TEXT COLLATE NOCASE,
  tUsuario TEXT COLLATE NOCASE,
  PRIMARY KEY (cVersion, cArchivo, cEntidad),
  FOREIGN KEY (cEntidad) REFERENCES mctrEntidad (cEntidad));
CREATE TABLE mctrArchivoGrupo (
  cArchivo INT,
  cGrupo INT,
  cVersion INT,
  PRIMARY KEY (cVersion, cArchivo, cGrupo));
CREATE TABLE mctrArchivoNombre (
  cArchivo INT,
  cArchivoNombreGrupo INT,
  cVersion INT,
  nArchivoNombreGrupoLetrasMax INT,
  nArchivoNombreGrupoLetrasMin INT,
  nOrden INT,
  PRIMARY KEY (cVersion, cArchivo, nOrden));
CREATE TABLE mctrArchivoNombreGrupo (
  cArchivoNombreGrupo INT,
  tArchivoNombreGrupo TEXT COLLATE NOCASE,
  tArchivoNombreGrupoTipo TEXT COLLATE NOCASE,
  tArchivoNombreGrupoTipoDetalle TEXT COLLATE NOCASE,
  PRIMARY KEY (cArchivoNombreGrupo));
CREATE TABLE mctrEntidad (
  bEntidadSeleccionada INT,
  bEsAuditor INT,
  bEsEmisor INT,
  bFondoInversionAbierto INT,
  cCodigoEntidad TEXT COLLATE NOCASE,
  cEntidad INT,
  CodigoEnvio TEXT COLLATE NOCASE,
  cSAFI INT,
  cTipoEntidad TEXT COLLATE NOCASE,
  cTipoPersona INT,
  dFechaCreacion DATETIME,
  tDetalleEntidad TEXT COLLATE NOCASE,
  tSAFI TEXT COLLATE NOCASE,
  tSiglaEntidad TEXT COLLATE NOCASE,
  PRIMARY KEY (cEntidad));
CREATE TABLE mctrFormatoArchivo (
  bFechaDelPeriodoDeEnvio INT,
  bPermiteVacio INT,
  bUnico INT,
  cArchivo INT,
  cTablaReferencia INT,
  cTipoDato INT,
  cValidaContraPeriodoEnvio INT,
  cVersion INT,
  nCantidadDecimales INT,
  nLongitudMax INT,
  nLongitudMin INT,
  nOrden INT,
  tCampoEncerradoEntre TEXT COLLATE NOCASE,
  tCampoReferencia TEXT COLLATE NOCASE,
  tDescripcionCampo TEXT COLLATE NOCASE,
  tFormatoFecha TEXT COLLATE NOCASE,
  tNombreCampo TEXT COLLATE NOCASE,
  tValidaCampo TEXT COLLATE NOCASE,
  PRIMARY KEY (cVersion, cArchivo, nOrden));
CREATE TABLE mctrFtp (
  bActivo INT,
  cVersion INT,
  tFtp TEXT COLLATE NOCASE,
  tFtpContrasenia TEXT COLLATE NOCASE,
  tFtpIp TEXT COLLATE NOCASE,
  tFtpUsuario TEXT COLLATE NOCASE);
CREATE TABLE mctrGrupo (
  cGrupo INT,
  cPeriodicidad INT,
  tGrupoNombre TEXT COLLATE NOCASE,
  tGrupoSigla TEXT COLLATE NOCASE,
  PRIMARY KEY (cGrupo));
CREATE TABLE mctrMercado (
  cMercado INT,
  tMercado TEXT COLLATE NOCASE,
  PRIMARY KEY (cMercado));
CREATE TABLE mctrMultasOrigenDatos (
  cOrigenDatos INT,
  tBaseOrigen TEXT COLLATE NOCASE,
  PRIMARY KEY (cOrigenDatos));
CREATE TABLE mctrPeriodicidad (
  cPeriodicidad INT,
  tPeriodicidad TEXT COLLATE NOCASE,
  PRIMARY KEY (cPeriodicidad));
CREATE TABLE mctrPlazo (
  cPlazoId INT,
  tPlazoDetalle TEXT COLLATE NOCASE,
  PRIMARY KEY (cPlazoId));
CREATE TABLE mctrReporte (
  cReporte INT,
  nAnchoPagina INT,
  nTamanoLetra INT,
  tNombreReporte TEXT COLLATE NOCASE,
  PRIMARY KEY (cReporte));
CREATE TABLE mctrReporteCampo (
  cReporte INT,
  cReporteCampo INT,
  cTabla INT,
  nAnchoColumna INT,
  tNombreCampo TEXT COLLATE NOCASE,
  tNombreMostrar TEXT COLLATE NOCASE);
CREATE TABLE mctrReportePropiedad (
  cPropiedadNombre TEXT COLLATE NOCASE,
  cReporte INT,
  cReporteCampo INT,
  cTabla INT,
  tPropiedad TEXT COLLATE NOCASE);
CREATE TABLE mctrReporteTabla (
  bIncluirBorde INT,
  bIncluirEspacio INT,
  bMostrarNombre INT,
  cReporte INT,
  cTabla INT,
  nNroCampo INT,
  nTamanoLetra INT,
  tNombreTabla TEXT COLLATE NOCASE,
  tQuery TEXT COLLATE NOCASE);
CREATE TABLE mctrTablasCamposDeReferencia (
  cTablaDeReferencia INT,
  cTipoDato INT,
  cVersion INT,
  nLongitudMax INT,
  nLongitudMin INT,
  tCampoDeReferencia TEXT COLLATE NOCASE);
CREATE TABLE mctrTablasDeReferencia (
  cTablaDeReferencia INT,
  cVersion INT,
  tTablaDeReferencia TEXT COLLATE NOCASE,
  tTablaDeReferenciaDetalle TEXT COLLATE NOCASE,
  PRIMARY KEY (cVersion, cTablaDeReferencia));
CREATE TABLE mctrTipoArchivo (
  cTipoArchivo INT,
  tTipoArchivo TEXT COLLATE NOCASE,
  PRIMARY KEY (cTipoArchivo));
CREATE TABLE mctrTipoDato (
  cTipoDato INT,
  tTipoDato TEXT COLLATE NOCASE,
  PRIMARY KEY (cTipoDato));
CREATE TABLE mctrValidaCampoContraPeriodoEnvio (
  cValidaContraPeriodoEnvio INT,
  tValidaContraPeriodoEnvio TEXT COLLATE NOCASE,
  PRIMARY KEY (cValidaContraPeriodoEnvio));
CREATE TABLE mctrValidacion (
  bValidacionSoloQUAVIBEX INT,
  cArchivo INT,
  cIdValidacion INT,
  cValidacionOperador INT,
  cValidacionTipo INT,
  cVersion INT,
  tFormulaOQueryOConstante TEXT COLLATE NOCASE,
  tQueryOConstante TEXT COLLATE NOCASE,
  tValidacionCriticidad TEXT COLLATE NOCASE,
  tValidacionDescripcion TEXT COLLATE NOCASE,
  tValidacionDescripcionError TEXT COLLATE NOCASE,
  tValidacionTitulo TEXT COLLATE NOCASE,
  PRIMARY KEY (cIdValidacion));
CREATE TABLE mctrValidacionOperador (
  cValidacionOperador INT,
  tValidacionOperadorDescripcion TEXT COLLATE NOCASE,
  tValidacionOperadorSigno TEXT COLLATE NOCASE,
  PRIMARY KEY (cValidacionOperador));
CREATE TABLE mctrValidacionTipo (
  cValidacionTipo INT,
  tValidacionTipo TEXT COLLATE NOCASE,
  PRIMARY KEY (cValidacionTipo));
CREATE TABLE mctrVersion (
  cVersion INT,
  dFechaVersion DATETIME,
  tVersion TEXT COLLATE NOCASE,
  PRIMARY KEY (cVersion));
CREATE TABLE mcvrFechaHabil (
  fhabil TEXT COLLATE NOCASE,
  PRIMARY KEY (fHabil));
CREATE TABLE MedioDeEnvio (
  cArchivo INT,
  CodTipoEntidad TEXT COLLATE NOCASE,
  cVersion INT,
  MedioEnvio TEXT COLLATE NOCASE);
CREATE TABLE TipoCambioDolar (
  Fecha DATETIME,
  Monto DOUBLE,
  Tipo TEXT COLLATE NOCASE);
CREATE TABLE Moneda (
  CodMoneda INT PRIMARY KEY,
  Descripcion TEXT COLLATE NOCASE);
-- The reserve (encaje) reports: the positional INSERTs of frmReporteGeneral fill these columns in
-- this order; the two groupings of accounts say which balances count for the reserve.
CREATE TABLE EncajeLegal (
  Moneda INT,
  TipoMoneda TEXT COLLATE NOCASE,
  Fecha DATETIME,
  OSE100 DOUBLE, OSETitulos DOUBLE, OSE DOUBLE, RequeridoEfectivo DOUBLE, AdicionaDeduceEfectivo DOUBLE, RequeridoTotalEfectivo DOUBLE,
  ConstituidoEfectivo DOUBLE, RequeridoTitulos DOUBLE, AdicionaDeduceTitulos DOUBLE, RequeridoTotalTitulos DOUBLE, ConstituidoTitulos DOUBLE,
  MontoOtros DOUBLE, MontoRequerido DOUBLE, MontoConstituido DOUBLE, Requerido40 DOUBLE, Constituido40 DOUBLE, DeficienciaExcedente40 DOUBLE,
  Requerido60 DOUBLE, Constituido60 DOUBLE, DeficienciaExcedente60 DOUBLE);
CREATE TABLE EncajeMultas (
  Moneda INT,
  TipoMoneda TEXT COLLATE NOCASE,
  TipoEncaje TEXT COLLATE NOCASE,
  Requerido DOUBLE, Constituido DOUBLE, Tasa DOUBLE, ExcedenteDeficiencia DOUBLE, Multa DOUBLE,
  LiteralMulta TEXT COLLATE NOCASE,
  MultasNegativas DOUBLE);
CREATE TABLE vAgrupacionEncaje (
  Capitulo TEXT COLLATE NOCASE, Grupo TEXT COLLATE NOCASE, Cuenta TEXT COLLATE NOCASE, SubCuenta TEXT COLLATE NOCASE,
  Moneda TEXT COLLATE NOCASE, Agrupador TEXT COLLATE NOCASE);
CREATE TABLE vCuentaEncaje (
  Capitulo TEXT COLLATE NOCASE, Grupo TEXT COLLATE NOCASE, Cuenta TEXT COLLATE NOCASE, SubCuenta TEXT COLLATE NOCASE,
  Moneda TEXT COLLATE NOCASE, Analitica TEXT COLLATE NOCASE, CodigoDiferenciacion TEXT COLLATE NOCASE, CuentaEncajeAdicional TEXT COLLATE NOCASE);
CREATE TABLE Cartera (
  CodEnvio TEXT COLLATE NOCASE,
  FechaCorte DATETIME,
  Moneda INT REFERENCES Moneda (CodMoneda),
  CodigoTipoCredito TEXT COLLATE NOCASE,
  MontoCredito DOUBLE,
  CodigoCalificacion TEXT COLLATE NOCASE,
  CodigoDestinoCredito TEXT COLLATE NOCASE,
  CodigoOtorgacionCredito TEXT COLLATE NOCASE,
  CodigoTipoCartera TEXT COLLATE NOCASE,
  CodigoTipoReduccion TEXT COLLATE NOCASE);
CREATE TABLE BalanceDiario (
  CodEnvio TEXT COLLATE NOCASE,
  FechaCorte DATETIME,
  Capitulo TEXT COLLATE NOCASE, Grupo TEXT COLLATE NOCASE, Cuenta TEXT COLLATE NOCASE, SubCuenta TEXT COLLATE NOCASE,
  Moneda TEXT COLLATE NOCASE, CodigoDiferenciacion TEXT COLLATE NOCASE, Analitica TEXT COLLATE NOCASE,
  SaldoActual DOUBLE);

INSERT INTO mctrVersion (cVersion, tVersion, dFechaVersion) VALUES (1, '2026.1', '2026-01-01 00:00:00');
INSERT INTO mctrPeriodicidad (cPeriodicidad, tPeriodicidad) VALUES (1, 'Diaria'), (2, 'Semanal'), (3, 'Mensual');
INSERT INTO mctrGrupo (cGrupo, cPeriodicidad, tGrupoNombre, tGrupoSigla) VALUES (1, 1, 'Diario', 'D'), (2, 3, 'Mensual', 'M'), (3, 1, 'Encaje legal', 'E');
INSERT INTO mctrMercado (cMercado, tMercado) VALUES (1, 'Bancario');
INSERT INTO mctrPlazo (cPlazoId, tPlazoDetalle) VALUES (1, 'Hasta el día hábil siguiente');
INSERT INTO mctrTipoArchivo (cTipoArchivo, tTipoArchivo) VALUES (1, 'ASCII'), (2, 'EXCEL');
INSERT INTO mctrTipoDato (cTipoDato, tTipoDato) VALUES (1, 'Text'), (2, 'Number'), (3, 'Date');
INSERT INTO mctrMultasOrigenDatos (cOrigenDatos, tBaseOrigen) VALUES (1, 'dbRecepcionArchivo');
INSERT INTO mctrValidaCampoContraPeriodoEnvio (cValidaContraPeriodoEnvio, tValidaContraPeriodoEnvio) VALUES (0, 'NO VALIDA'), (1, 'FECHA DE CORTE');
INSERT INTO mctrValidacionTipo (cValidacionTipo, tValidacionTipo) VALUES (1, 'QUERY');
INSERT INTO mctrValidacionOperador (cValidacionOperador, tValidacionOperadorSigno, tValidacionOperadorDescripcion) VALUES (1, '=', 'Igual');

INSERT INTO mctrEntidad (cEntidad, cCodigoEntidad, tSiglaEntidad, CodigoEnvio, tDetalleEntidad, cTipoEntidad, cTipoPersona, bEsEmisor, bEsAuditor, bFondoInversionAbierto, cSAFI, tSAFI, bEntidadSeleccionada, dFechaCreacion)
  VALUES (1, '001', 'ASF', 'ASF', 'Autoridad de Supervisión', 'REG', 1, 0, 0, 0, 90000, '', 0, '2024-01-01 00:00:00'),
         (1001, '1001', 'BCO', 'BCO', 'Banco de Prueba S.A.', 'BCO', 1, 0, 0, 0, 90000, '', 0, '2024-01-01 00:00:00');

INSERT INTO mctrArchivo (cVersion, cArchivo, tArchivo, tTablaDeDatos, tArchivoIdentificador, tArchivoIdentificadorParaEnvio, tSeparadorDeCampos, cTipoArchivo, cPeriodicidad, cPlazoId, cMercado, cOrigenDatos, bActivo, bPermiteVacio, Accion, dFechaCrea, tUsuarioCrea)
  VALUES (1, 1, 'Cartera de créditos', 'Cartera', 'C', 'C', '|', 1, 1, 1, 1, 1, 1, 0, 1, '2026-01-01 00:00:00', 'administrador');
INSERT INTO mctrArchivoGrupo (cVersion, cArchivo, cGrupo) VALUES (1, 1, 1);
INSERT INTO mctrArchivoEntidad (cVersion, cArchivo, cEntidad, cTipoEntidad, cCodigoEntidad, tSiglaEntidad, tUsuario, dUltimaModificacion)
  VALUES (1, 1, 1001, 'BCO', '1001', 'BCO', 'administrador', '2026-01-01 00:00:00');
INSERT INTO MedioDeEnvio (cVersion, cArchivo, CodTipoEntidad, MedioEnvio) VALUES (1, 1, 'BCO', 'Windows');
-- The supervisor (entity 1) receives the portfolio file too, so it can be chosen as the active entity.
INSERT INTO mctrArchivoEntidad (cVersion, cArchivo, cEntidad, cTipoEntidad, cCodigoEntidad, tSiglaEntidad, tUsuario, dUltimaModificacion)
  VALUES (1, 1, 1, 'REG', '001', 'ASF', 'administrador', '2026-01-01 00:00:00');
INSERT INTO MedioDeEnvio (cVersion, cArchivo, CodTipoEntidad, MedioEnvio) VALUES (1, 1, 'REG', 'Windows');
INSERT INTO mctrTablasDeReferencia (cVersion, cTablaDeReferencia, tTablaDeReferencia, tTablaDeReferenciaDetalle) VALUES (1, 1, 'Moneda', 'Monedas');
INSERT INTO mctrTablasCamposDeReferencia (cVersion, cTablaDeReferencia, tCampoDeReferencia, cTipoDato, nLongitudMin, nLongitudMax) VALUES (1, 1, 'CodMoneda', 2, 1, 2);
INSERT INTO mctrFormatoArchivo (cVersion, cArchivo, nOrden, tNombreCampo, tDescripcionCampo, cTipoDato, nLongitudMin, nLongitudMax, nCantidadDecimales, tFormatoFecha, bPermiteVacio, bUnico, tCampoEncerradoEntre, cValidaContraPeriodoEnvio, bFechaDelPeriodoDeEnvio, tValidaCampo, cTablaReferencia, tCampoReferencia)
  VALUES (1, 1, 1, 'CodEnvio', 'Código de envío de la entidad', 1, 3, 5, 0, '', 0, 0, '', 0, 0, 'CodigoEnvio', NULL, NULL),
         (1, 1, 2, 'FechaCorte', 'Fecha de corte', 3, 10, 10, 0, 'dd/MM/yyyy', 0, 0, '', 1, 1, '', NULL, NULL),
         (1, 1, 3, 'Moneda', 'Código de moneda', 2, 1, 99, 0, '', 0, 0, '', 0, 0, '', 1, 'CodMoneda'),
         (1, 1, 4, 'CodigoTipoCredito', 'Tipo de crédito', 1, 1, 3, 0, '', 1, 0, '', 0, 0, '', NULL, NULL),
         (1, 1, 5, 'MontoCredito', 'Monto del crédito', 2, 0, 999999999, 2, '', 0, 0, '', 0, 0, '', NULL, NULL);
INSERT INTO mctrArchivoNombreGrupo (cArchivoNombreGrupo, tArchivoNombreGrupo, tArchivoNombreGrupoTipo, tArchivoNombreGrupoTipoDetalle)
  VALUES (1, 'Prefijo', 'VALOR FIJO', 'C'),
         (2, 'Entidad', 'REF', 'SELECT CodigoEnvio FROM mctrEntidad WHERE bEntidadSeleccionada=1'),
         (3, 'Fecha', 'FECHA', 'yyyyMMdd'),
         (4, 'Extensión', 'VALOR FIJO', '.CAR');
INSERT INTO mctrArchivoNombre (cVersion, cArchivo, nOrden, cArchivoNombreGrupo, nArchivoNombreGrupoLetrasMin, nArchivoNombreGrupoLetrasMax)
  VALUES (1, 1, 1, 1, 1, 1), (1, 1, 2, 2, 3, 5), (1, 1, 3, 3, 8, 8), (1, 1, 4, 4, 4, 4);
INSERT INTO mctrValidacion (cIdValidacion, cVersion, cArchivo, cValidacionTipo, cValidacionOperador, bValidacionSoloQUAVIBEX, tValidacionCriticidad, tValidacionTitulo, tValidacionDescripcion, tValidacionDescripcionError, tFormulaOQueryOConstante, tQueryOConstante)
  VALUES (1, 1, 1, 1, 1, 1, 'E', 'Monto positivo', 'El monto del crédito debe ser mayor a cero.', 'EL MONTO DEL CREDITO DEBE SER MAYOR A CERO.',
          'SELECT ''Monto '' & C.MontoCredito & '' de tipo '' & C.CodigoTipoCredito FROM Cartera AS C WHERE C.@Entidad AND C.FechaCorte = @Fecha AND C.MontoCredito <= 0', ''),
         (2, 1, 1, 1, 1, 1, 'A', 'Tipo de crédito', 'Conviene informar el tipo de crédito.', 'CREDITO SIN TIPO DE CREDITO.',
          'SELECT ''Monto '' & C.MontoCredito & '' sin tipo de crédito'' FROM Cartera AS C WHERE C.@Entidad AND C.FechaCorte = @Fecha AND (C.CodigoTipoCredito IS NULL OR C.CodigoTipoCredito = '''')', '');

INSERT INTO ArchivoReporte (IdReporte, cVersion, cArchivo, TipoInformacion, Periodicidad, Nombre, Consulta, Plantilla, Formulario, TieneTipoCambio, Metodos, NecesitaFecha, EstadoRegistro)
  VALUES (1, 1, 1, 'CIC', 1, 'Cartera por moneda',
          'SELECT M.Descripcion AS Moneda, COUNT(*) AS Creditos, SUM(C.MontoCredito) AS Monto, SUM(C.MontoCredito) / @TipoCambio AS MontoDolares FROM Cartera AS C, Moneda AS M WHERE C.Moneda = M.CodMoneda AND C.@Entidad AND C.FechaCorte = @Fecha GROUP BY M.Descripcion ORDER BY M.Descripcion',
          'rptCarteraMoneda', 'dsCarteraMoneda', 1, '', 0, 'A');

-- The daily balance (file 2, BBCOyyyyMMdd.BAL, in the group 'Encaje legal') and the two-week reserve
-- penalties report, which computes the reserve from the balance and the service's reserve data.
INSERT INTO mctrArchivo (cVersion, cArchivo, tArchivo, tTablaDeDatos, tArchivoIdentificador, tArchivoIdentificadorParaEnvio, tSeparadorDeCampos, cTipoArchivo, cPeriodicidad, cPlazoId, cMercado, cOrigenDatos, bActivo, bPermiteVacio, Accion, dFechaCrea, tUsuarioCrea)
  VALUES (1, 2, 'Balance diario', 'BalanceDiario', 'B', 'B', '|', 1, 1, 1, 1, 1, 1, 0, 1, '2026-01-01 00:00:00', 'administrador');
INSERT INTO mctrArchivoGrupo (cVersion, cArchivo, cGrupo) VALUES (1, 2, 3);
INSERT INTO MedioDeEnvio (cVersion, cArchivo, CodTipoEntidad, MedioEnvio) VALUES (1, 2, 'BCO', 'Windows');
INSERT INTO mctrArchivoNombreGrupo (cArchivoNombreGrupo, tArchivoNombreGrupo, tArchivoNombreGrupoTipo, tArchivoNombreGrupoTipoDetalle)
  VALUES (5, 'Prefijo', 'VALOR FIJO', 'B'), (6, 'Extensión', 'VALOR FIJO', '.BAL');
INSERT INTO mctrArchivoNombre (cVersion, cArchivo, nOrden, cArchivoNombreGrupo, nArchivoNombreGrupoLetrasMin, nArchivoNombreGrupoLetrasMax)
  VALUES (1, 2, 1, 5, 1, 1), (1, 2, 2, 2, 3, 5), (1, 2, 3, 3, 8, 8), (1, 2, 4, 6, 4, 4);
INSERT INTO mctrArchivoEntidad (cVersion, cArchivo, cEntidad, cTipoEntidad, cCodigoEntidad, tSiglaEntidad, tUsuario, dUltimaModificacion)
  VALUES (1, 2, 1001, 'BCO', '1001', 'BCO', 'administrador', '2026-01-01 00:00:00');
INSERT INTO mctrFormatoArchivo (cVersion, cArchivo, nOrden, tNombreCampo, tDescripcionCampo, cTipoDato, nLongitudMin, nLongitudMax, nCantidadDecimales, tFormatoFecha, bPermiteVacio, bUnico, tCampoEncerradoEntre, cValidaContraPeriodoEnvio, bFechaDelPeriodoDeEnvio, tValidaCampo, cTablaReferencia, tCampoReferencia)
  VALUES (1, 2, 1, 'CodEnvio', 'Código de envío de la entidad', 1, 3, 5, 0, '', 0, 0, '', 0, 0, 'CodigoEnvio', NULL, NULL),
         (1, 2, 2, 'FechaCorte', 'Fecha de corte', 3, 10, 10, 0, 'dd/MM/yyyy', 0, 0, '', 1, 1, '', NULL, NULL),
         (1, 2, 3, 'Capitulo', 'Capítulo', 1, 1, 1, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 4, 'Grupo', 'Grupo', 1, 1, 1, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 5, 'Cuenta', 'Cuenta', 1, 1, 1, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 6, 'SubCuenta', 'Subcuenta', 1, 2, 2, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 7, 'Moneda', 'Código de moneda', 1, 1, 1, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 8, 'CodigoDiferenciacion', 'Código de diferenciación', 1, 1, 1, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 9, 'Analitica', 'Analítica', 1, 2, 2, 0, '', 0, 0, '', 0, 0, '', NULL, NULL),
         (1, 2, 10, 'SaldoActual', 'Saldo actual', 2, 0, 999999999, 2, '', 0, 0, '', 0, 0, '', NULL, NULL);
INSERT INTO ArchivoReporte (IdReporte, cVersion, cArchivo, TipoInformacion, Periodicidad, Nombre, Consulta, Plantilla, Formulario, TieneTipoCambio, Metodos, NecesitaFecha, EstadoRegistro)
  VALUES (2, 1, 2, 'SIF', 2, 'Multas de encaje legal',
          'SELECT Moneda, TipoMoneda, TipoEncaje, Requerido, Constituido, Tasa, ExcedenteDeficiencia, Multa, LiteralMulta FROM EncajeMultas ORDER BY Moneda, TipoEncaje',
          'rptEncajeMultas', 'dsEncajeMultas', 0, 'ObtenerMultasEncaje', 1, 'A');
-- Deposits (211.01) are the obligations subject to reserve, and count for the additional reserve.
INSERT INTO vAgrupacionEncaje (Capitulo, Grupo, Cuenta, SubCuenta, Moneda, Agrupador) VALUES ('2', '1', '1', '01', '1', '01'), ('2', '1', '1', '01', '2', '01');
INSERT INTO vCuentaEncaje (Capitulo, Grupo, Cuenta, SubCuenta, Moneda, Analitica, CodigoDiferenciacion, CuentaEncajeAdicional)
  VALUES ('2', '1', '1', '01', '1', '00', '0', '1'), ('2', '1', '1', '01', '2', '00', '0', '1');

INSERT INTO Moneda (CodMoneda, Descripcion) VALUES (1, 'Bolivianos'), (2, 'Dólares');
INSERT INTO mctrFtp (cVersion, tFtp, tFtpIp, tFtpUsuario, tFtpContrasenia, bActivo) VALUES (1, 'sftp', '127.0.0.1', 'scip', 'scip2026', 1);
INSERT INTO mcvrFechaHabil (fHabil) VALUES ('2026-12-01 00:00:00'), ('2026-12-02 00:00:00'), ('2026-12-03 00:00:00'), ('2026-12-04 00:00:00'),
  ('2026-12-07 00:00:00'), ('2026-12-08 00:00:00'), ('2026-12-09 00:00:00'), ('2026-12-10 00:00:00'), ('2026-12-11 00:00:00'), ('2026-12-14 00:00:00');
INSERT INTO TipoCambioDolar (Fecha, Tipo, Monto) VALUES ('2026-12-11 00:00:00', 'C', 6.96), ('2026-12-14 00:00:00', 'C', 6.96);
