CREATE TABLE Cartera (
  CodEnvio TEXT COLLATE NOCASE,
  FechaCorte DATETIME,
  Moneda INT,
  CodigoTipoCredito TEXT COLLATE NOCASE,
  MontoCredito DOUBLE);
