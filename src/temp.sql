-- The schema of temp.mdb in SQLite's SQL; the build makes temp.mdb from it beside the exe.
CREATE TABLE DALTERIA (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    CodAdicion INT, Correlativo TEXT, SecEmpleado TEXT, SSocial TEXT, Cedula TEXT,
    Apellido TEXT, Nombre TEXT, Sexo TEXT, CodExcepcion TEXT, Departamento TEXT,
    DiasEnfermedad INT, Salario DOUBLE, ImpuestoRenta DOUBLE, ClaveIR TEXT, Observaciones TEXT,
    Error TEXT, Siacap TEXT, NuevaCedula TEXT, CodPasaporte TEXT, CedulaTransformada TEXT
);

CREATE TABLE DALTERIA_TEMP (id INT, CedulaTransformada TEXT);

CREATE TABLE SIPE (
    IdPersona TEXT, Apellido TEXT, Nombre TEXT, ImpuestoRenta DECIMAL, Vacaciones DECIMAL,
    Comisiones DECIMAL, Bonificaciones DECIMAL, GastoRepresentacion DECIMAL, SalarioEspecie DECIMAL,
    Sueldo DECIMAL, HorasExtras DECIMAL, ImpRentaGastoRepresentacion DECIMAL,
    DecimoGastoRepresentacion DECIMAL, PrimasProduccion DECIMAL, Combustible DECIMAL, Dieta DECIMAL,
    Dividendo DECIMAL, PartiBenefiUtilidades DECIMAL, Decimo DECIMAL, Preaviso DECIMAL,
    Indemnizacion DECIMAL, Viaticos DECIMAL, Gratificaciones DECIMAL
);

-- The saved action queries, run by name.
CREATE TABLE SavedQueries (Name TEXT PRIMARY KEY, SQL TEXT NOT NULL);
INSERT INTO SavedQueries (Name, SQL) VALUES
    ('DALTERIA_DELETE', 'DELETE FROM DALTERIA'),
    ('SIPE_DELETE', 'DELETE FROM SIPE'),
    ('DALTERIA_TEMP_DELETE', 'DELETE FROM DALTERIA_TEMP'),
    ('DALTERIA_TEMP_ADD', 'INSERT INTO DALTERIA_TEMP (id, CedulaTransformada) SELECT id, REPLACE(TRIM(Cedula), '' '', '''') FROM DALTERIA'),
    ('DALTERIA_UPDATE', 'UPDATE DALTERIA SET CedulaTransformada = (SELECT T.CedulaTransformada FROM DALTERIA_TEMP T WHERE T.id = DALTERIA.id) WHERE id IN (SELECT id FROM DALTERIA_TEMP)');

-- The saved select queries.
CREATE VIEW [DALTERIA no coincidente con SIPE Export] AS
    SELECT D.* FROM DALTERIA D
    WHERE NOT EXISTS (SELECT 1 FROM SIPE S WHERE S.IdPersona = D.CedulaTransformada);

CREATE VIEW [SIPE no coincidente con DALTERIA Export] AS
    SELECT S.* FROM SIPE S
    WHERE NOT EXISTS (SELECT 1 FROM DALTERIA D WHERE D.CedulaTransformada = S.IdPersona);

CREATE VIEW Diferencias_DALTERIA_VS_SIPE AS
    SELECT S.IdPersona, S.Apellido, S.Nombre, S.Sueldo AS IngresosReportados,
           D.Salario AS IngresosReportadosSIS, S.Sueldo - D.Salario AS Diferencia
    FROM SIPE S INNER JOIN DALTERIA D ON D.CedulaTransformada = S.IdPersona
    WHERE S.Sueldo <> D.Salario;
