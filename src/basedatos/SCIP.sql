-- The local database (the Access file basedatos\SCIP.mdb of the program), as SQL text: the Jet
-- stand-in builds the SQLite file from it when the file is missing. Schema first, then the seed.
CREATE TABLE mctrVersion (cVersion INT PRIMARY KEY, tVersion TEXT COLLATE NOCASE);
CREATE TABLE mctrEntidad (cEntidad INT PRIMARY KEY, cCodigoEntidad TEXT COLLATE NOCASE, tSiglaEntidad TEXT COLLATE NOCASE,
  CodigoEnvio TEXT COLLATE NOCASE, tDetalleEntidad TEXT COLLATE NOCASE, cTipoEntidad TEXT COLLATE NOCASE, cTipoPersona INT,
  bEsEmisor INT, bEsAuditor INT, bFondoInversionAbierto INT, cSAFI INT, tSAFI TEXT COLLATE NOCASE, bEntidadSeleccionada INT,
  dFechaCreacion DATETIME);
CREATE TABLE mcvrFechaHabil (fhabil DATETIME PRIMARY KEY);
CREATE TABLE mctrArchivoEntidad (cVersion INT, cArchivo INT, cEntidad INT REFERENCES mctrEntidad (cEntidad),
  cTipoEntidad TEXT COLLATE NOCASE, PRIMARY KEY (cVersion, cArchivo, cEntidad));
CREATE TABLE MedioDeEnvio (cVersion INT, cArchivo INT, CodTipoEntidad TEXT COLLATE NOCASE, MedioEnvio TEXT COLLATE NOCASE);
CREATE TABLE mctrFtp (cVersion INT, tFtp TEXT, tFtpIp TEXT, tFtpUsuario TEXT, tFtpContrasenia TEXT, bActivo INT);
CREATE TABLE Error (Error TEXT COLLATE NOCASE);
CREATE TABLE TipoCambioDolar (Fecha DATETIME, Tipo TEXT COLLATE NOCASE, Monto DOUBLE);

INSERT INTO mctrVersion VALUES (1, '1.0');
INSERT INTO mctrEntidad VALUES (1, '001', 'ASF', 'ASF', 'Autoridad de Supervisión', 'REG', 1, 0, 0, 0, 90000, '', 0, '2024-01-01 00:00:00');
INSERT INTO mctrEntidad VALUES (1001, '1001', 'BCO', 'BCO', 'Banco de Prueba S.A.', 'BCO', 1, 0, 0, 0, 90000, '', 0, '2024-01-01 00:00:00');
INSERT INTO mctrArchivoEntidad VALUES (1, 1, 1001, 'BCO');
INSERT INTO MedioDeEnvio VALUES (1, 1, 'BCO', 'Windows');
INSERT INTO mctrFtp VALUES (1, 'sftp', '127.0.0.1', 'scip', 'scip2026', 1);
INSERT INTO mcvrFechaHabil VALUES ('2026-12-14 00:00:00');
INSERT INTO TipoCambioDolar VALUES ('2026-12-14 00:00:00', 'C', 6.96);
