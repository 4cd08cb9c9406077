-- APPCC.sql: the database the program ships. It is run once, when APPCC.mdb does not exist,
-- to create it: the tables, the saved queries Consulta and CMS (as views), the report formats
-- (Informes) and the first user (Seguridad).

CREATE TABLE Calib (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Fecha DATETIME,
    Hora TEXT,
    Equipo TEXT,
    Empresa TEXT,
    Frecuencia TEXT,
    Metodo TEXT,
    Observaciones TEXT,
    "Acciones Correctivas" TEXT
);

CREATE TABLE Control (
    Codigo TEXT NOT NULL PRIMARY KEY,
    Informe TEXT,
    Fecha DATETIME,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    Visado BOOLEAN NOT NULL DEFAULT 0,
    TareaPendiente DATETIME,
    Responsable TEXT,
    MedidaCorrectiva TEXT,
    Pasado BOOLEAN NOT NULL DEFAULT 0
);

CREATE TABLE ControlPlagas (
    Auto INTEGER PRIMARY KEY AUTOINCREMENT,
    codigo TEXT,
    detalle TEXT,
    Plaga BOOLEAN NOT NULL DEFAULT 0,
    "Observación" TEXT
);

CREATE TABLE Datos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    N TEXT,
    T TEXT
);

CREATE TABLE Exposicion (
    Codigo TEXT NOT NULL PRIMARY KEY,
    Fecha DATETIME,
    Expositor TEXT,
    TemasTra TEXT,
    "Duración" TEXT,
    LugarE TEXT,
    Responsable TEXT
);

CREATE TABLE HEU (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CodigoHEU TEXT,
    Detalle TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observación" TEXT
);

CREATE TABLE HS02 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Fecha DATETIME,
    PtoTM TEXT,
    Lectura DOUBLE,
    LyD BOOLEAN NOT NULL DEFAULT 0,
    Lectura2 DOUBLE
);

CREATE TABLE HS03 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    Observacion TEXT
);

CREATE TABLE HS04 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observación" TEXT
);

CREATE TABLE HS05 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    Observacion TEXT
);

CREATE TABLE HS061 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Area TEXT,
    Hora TEXT,
    Fumigante TEXT,
    IngAct TEXT,
    Dosificacion TEXT,
    MetApli TEXT,
    Efec TEXT
);

CREATE TABLE HS07 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    "Baño de Hombres" BOOLEAN NOT NULL DEFAULT 0,
    "Baño de Mujeres" BOOLEAN NOT NULL DEFAULT 0,
    "Vestuario de Hombres" BOOLEAN NOT NULL DEFAULT 0,
    "Vestuario de Mujeres" BOOLEAN NOT NULL DEFAULT 0,
    "Observación" TEXT
);

CREATE TABLE HS08 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Nombre TEXT,
    DNI INTEGER,
    Cargo TEXT,
    Area TEXT,
    Asistio BOOLEAN NOT NULL DEFAULT 0,
    Razones TEXT
);

CREATE TABLE HS10 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS11 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS12 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS13 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS14 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS15 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Detalle TEXT,
    Desinfectante TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    "Observacíon" TEXT
);

CREATE TABLE HS16 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Detalle TEXT,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    NecesitaA TEXT,
    Codigo TEXT,
    MedidaCorrectiva TEXT
);

CREATE TABLE HS19 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Fecha DATETIME,
    EstadoPiso BOOLEAN NOT NULL DEFAULT 0,
    Disposicion BOOLEAN NOT NULL DEFAULT 0,
    NombreDelTrans TEXT,
    NPlaca TEXT,
    Desifectante TEXT,
    Accion TEXT,
    Responsable TEXT
);

CREATE TABLE HS20 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Fecha DATETIME,
    Cantidad INTEGER,
    Producto TEXT,
    NombreT TEXT,
    NPlaca TEXT,
    NRUC TEXT,
    LugarD TEXT,
    Observacion TEXT,
    Responsable TEXT
);

CREATE TABLE HS21 (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Codigo TEXT,
    Hora DATETIME,
    Visado BOOLEAN NOT NULL DEFAULT 0,
    Cliente TEXT,
    "Observación" TEXT,
    MC TEXT
);

CREATE TABLE Informes (
    Informe TEXT,
    Codigo TEXT NOT NULL PRIMARY KEY,
    "Categoría" TEXT
);

CREATE TABLE MS (
    Codigo TEXT NOT NULL PRIMARY KEY,
    Satisfactorio BOOLEAN NOT NULL DEFAULT 0,
    Hora TEXT,
    "Observación" TEXT
);

CREATE TABLE Seguridad (
    Password TEXT NOT NULL PRIMARY KEY,
    Responsable TEXT,
    Area TEXT,
    HS BOOLEAN NOT NULL DEFAULT 0,
    ViHS BOOLEAN NOT NULL DEFAULT 0,
    MS BOOLEAN NOT NULL DEFAULT 0,
    ViMS BOOLEAN NOT NULL DEFAULT 0,
    Calib BOOLEAN NOT NULL DEFAULT 0,
    ViCalib BOOLEAN NOT NULL DEFAULT 0,
    Consulta BOOLEAN NOT NULL DEFAULT 0
);

CREATE VIEW Consulta AS
SELECT Informes.Codigo AS Informes_Codigo,
       Informes.Informe AS Informe,
       Control.Fecha AS Fecha,
       Control.Satisfactorio AS Satisfactorio,
       Control.Visado AS Visado,
       Control.TareaPendiente AS TareaPendiente,
       Control.Responsable AS Responsable,
       Control.MedidaCorrectiva AS MedidaCorrectiva,
       Control.Codigo AS Control_Codigo,
       Control.Pasado AS Pasado
FROM Informes INNER JOIN Control ON Informes.Codigo = Control.Informe;

CREATE VIEW CMS AS
SELECT Control.Codigo AS Codigo,
       Control.Informe AS Informe,
       Control.Fecha AS Fecha,
       Control.TareaPendiente AS TareaPendiente,
       MS.Satisfactorio AS Satisfactorio,
       MS.Hora AS Hora,
       MS."Observación" AS "Observación",
       Control.Responsable AS Responsable,
       Control.Visado AS Visado
FROM Control INNER JOIN MS ON Control.Codigo = MS.Codigo;

-- One row for every format code the forms write into Control.Informe. Categoría is the number
-- of days to the next task. "Calib - NN" rows are added by the program.
INSERT INTO Informes (Informe, Codigo, "Categoría") VALUES
('Verificación de Control de Plagas', 'HS - AP - 01', '30'),
('Control del nivel de cloro residual', 'HS - AP - 02', '15'),
('Control Físico Químico y Microbiológico del Agua', 'HS - AP - 03', '15'),
('Verificación de las Condiciones Higiénicas de los Almacenes - ALMACEN DE MATERIA PRIMA', 'HS - AP - 04 - 1', '7'),
('Verificación de las Condiciones Higiénicas de los Almacenes - ALMACEN DE PRODUCTO TERMINADO', 'HS - AP - 04 - 2', '7'),
('Verificación de las Condiciones Higiénicas de los Almacenes - SISTEMA DE REFRIGERACIÓN', 'HS - AP - 04 - 3', '7'),
('Verificación del manejo y disposición de desechos - TACHOS', 'HS - AP - 05 - 1', '1'),
('Verificación del manejo y disposición de desechos - ZONA DE ACOPIO', 'HS - AP - 05 - 2', '1'),
('Control de Roedores (Desratización)', 'HS - AP - 06', '120'),
('Verificación de los servicios Higiénicos y Vestuarios', 'HS - AP - 07', '3'),
('Verificación de la higiene de equipos y utensilios - ÁREA DE PRODUCCIÓN DE LIQUIDOS', 'HS - AP - 09 - 1', '7'),
('Verificación de la higiene de equipos y utensilios - AREA DE PRODUCCIÓN DE HARINAS', 'HS - AP - 09 - 2', '7'),
('Verificación de la higiene de equipos y utensilios - AREA DE ACONDICIONAMIENTO', 'HS - AP - 09 - 3', '7'),
('Limpieza y desinfección del área de Pesado y Mezclado - Mañana Panadería', 'HS - AP - 10 - MPan', '1'),
('Limpieza y desinfección del área de Pesado y Mezclado - Tarde Panadería', 'HS - AP - 10 - TPan', '1'),
('Limpieza y desinfección del área de Pesado y Mezclado - Mañana Pastelería', 'HS - AP - 10 - MPas', '1'),
('Limpieza y desinfección del área de Moldeado - Mañana Panadería', 'HS - AP - 11 - MPan', '1'),
('Limpieza y desinfección del área de Moldeado - Tarde Panadería', 'HS - AP - 11 - TPan', '1'),
('Limpieza y desinfección del área de Moldeado - Mañana Pastelería', 'HS - AP - 11 - MPas', '1'),
('Limpieza y desinfección del área de Divisora y Moldeadora - Mañana Panadería', 'HS - AP - 12 - MPan', '1'),
('Limpieza y desinfección del área de Divisora y Moldeadora - Tarde Panadería', 'HS - AP - 12 - TPan', '1'),
('Limpieza y desinfección del área de Divisora y Moldeadora - Mañana Pastelería', 'HS - AP - 12 - MPas', '1'),
('Limpieza y desinfección del área del Horneado - Mañana Panadería', 'HS - AP - 13 - MPan', '1'),
('Limpieza y desinfección del área del Horneado - Tarde Panadería', 'HS - AP - 13 - TPan', '1'),
('Limpieza y desinfección del área del Horneado - Mañana Pastelería', 'HS - AP - 13 - MPas', '1'),
('Limpieza y desinfección del área de Enfriado y Embolsado - Mañana Panadería', 'HS - AP - 14 - MPan', '1'),
('Limpieza y desinfección del área de Enfriado y Embolsado - Tarde Panadería', 'HS - AP - 14 - TPan', '1'),
('Limpieza y desinfección del área de Enfriado y Embolsado - Mañana Pastelería', 'HS - AP - 14 - MPas', '1'),
('Limpieza y desinfección del área de Utensilios - Mañana Panadería', 'HS - AP - 15 - MPan', '1'),
('Limpieza y desinfección del área de Utensilios - Tarde Panadería', 'HS - AP - 15 - TPan', '1'),
('Limpieza y desinfección del área de Utensilios - Mañana Pastelería', 'HS - AP - 15 - MPas', '1'),
('Autoinspección de Planta - VIAS DE ACCESO, ZONA DE DESPERDICIOS Y ALREDEDORES', 'HS - AP - 16 - 1', '30'),
('Autoinspección de Planta - SERVICIOS HIGIÉNICOS Y VESTIDORES', 'HS - AP - 16 - 2', '30'),
('Autoinspección de Planta - MANTENIMIENTO DE LAS INSTALACIONES', 'HS - AP - 16 - 3', '30'),
('Autoinspección de Planta - ABASTECIMIENTO DE AGUA Y MATERIALES DE LIMPIEZA / PRODUCTOS QUÍMICOS', 'HS - AP - 16 - 4', '30'),
('Autoinspección de Planta - ALMACENES', 'HS - AP - 16 - 5', '30'),
('Autoinspección de Planta - PERSONAL', 'HS - AP - 16 - 6', '30'),
('Autoinspección de Planta - ZONA PROCESAMIENTO: MEZCLADO Y SOBADOY DIVISORA', 'HS - AP - 16 - 7', '30'),
('Autoinspección de Planta - ZONA DE PROCESAMIENTO: FERMENTO, HORNEADO, Y ENFRIADO', 'HS - AP - 16 - 8', '30'),
('Autoinspección de Planta - ZONA DE PROCESAMIENTO: SELECCIÓN EMPACADO Y EMBALADO', 'HS - AP - 16 - 9', '30'),
('Registro de Quejas de clientes', 'HS - AP - 21', '15'),
('Registro de Mantenimiento del Horno Electrico Grande - Limpieza', 'MS - AP - 01 - G - 1', '30'),
('Registro de Mantenimiento del Horno Electrico Grande - Engrase y revisión del motor', 'MS - AP - 01 - G - 2', '30'),
('Registro de Mantenimiento del Horno Electrico Grande - Revisión de los ductos de la chimenea', 'MS - AP - 01 - G - 3', '30'),
('Registro de Mantenimiento del Horno Electrico Chico - Limpieza', 'MS - AP - 01 - C - 1', '30'),
('Registro de Mantenimiento del Horno Electrico Chico - Engrase y revisión del motor', 'MS - AP - 01 - C - 2', '30'),
('Registro de Mantenimiento del Horno Electrico Chico - Revisión de los ductos de la chimenea', 'MS - AP - 01 - C - 3', '30'),
('Registro de Mantenimiento del Horno Leña - Limpieza integral', 'MS - AP - 02 - 1', '30'),
('Registro de Mantenimiento del Horno Leña - Correcciones o resanes de estructura', 'MS - AP - 02 - 2', '30'),
('Registro de Mantenimiento de la Balanza de 50 Kg - Base de plataforma', 'MS - AP - 03 - 1', '30'),
('Registro de Mantenimiento de la Balanza de 50 Kg - Estado de accesorios', 'MS - AP - 03 - 2', '30'),
('Registro de Mantenimiento de la Balanza de 50 Kg - Limpieza Integral', 'MS - AP - 03 - 3', '30'),
('Registro de Mantenimiento de la Compresora - Presión del aire', 'MS - AP - 04 - 1', '30'),
('Registro de Mantenimiento de la Compresora - Estado del nivel del aceite', 'MS - AP - 04 - 2', '30'),
('Registro de Mantenimiento de la Compresora - Condición del motor', 'MS - AP - 04 - 3', '30'),
('Registro de Mantenimiento de la Compresora - Limpieza Integral', 'MS - AP - 04 - 4', '30'),
('Registro de Mantenimiento de la Bomba de Agua - Estado del motor y accesorios', 'MS - AP - 05 - 1', '30'),
('Registro de Mantenimiento de la Bomba de Agua - Limpieza Integral', 'MS - AP - 05 - 2', '30'),
('Registro de Mantenimiento de la Bomba de Agua - Caudal', 'MS - AP - 05 - 3', '30'),
('Registro de Mantenimiento del Equipo de Ozono - Toma de aire', 'MS - AP - 06 - 1', '30'),
('Registro de Mantenimiento del Equipo de Ozono - Lampara UV', 'MS - AP - 06 - 2', '30'),
('Registro de Mantenimiento del Equipo de Ozono - Estado de accesorios', 'MS - AP - 06 - 3', '30'),
('Registro de Mantenimiento del Equipo de Ozono - Limpieza Integral', 'MS - AP - 06 - 4', '30'),
('Registro de Mantenimiento de la Refrigeradora - Hermesidad', 'MS - AP - 07 - 1', '30'),
('Registro de Mantenimiento de la Refrigeradora - Temperatura', 'MS - AP - 07 - 2', '30'),
('Registro de Mantenimiento de la Refrigeradora - Estado de accesorios', 'MS - AP - 07 - 3', '30'),
('Registro de Mantenimiento de la Refrigeradora - Condición del motor', 'MS - AP - 07 - 4', '30'),
('Registro de Mantenimiento de la Refrigeradora - Limpieza Integral', 'MS - AP - 07 - 5', '30'),
('Registro de Mantenimiento de la Congeladora - Hermesidad', 'MS - AP - 08 - 1', '30'),
('Registro de Mantenimiento de la Congeladora - Temperatura', 'MS - AP - 08 - 2', '30'),
('Registro de Mantenimiento de la Congeladora - Estado de accesorios', 'MS - AP - 08 - 3', '30'),
('Registro de Mantenimiento de la Congeladora - Condición del motor', 'MS - AP - 08 - 4', '30'),
('Registro de Mantenimiento de la Congeladora - Limpieza Integral', 'MS - AP - 08 - 5', '30'),
('Registro de Mantenimiento de la Moledora de Panes - Estado de accesorios', 'MS - AP - 09 - 1', '30'),
('Registro de Mantenimiento de la Moledora de Panes - Estado del motor', 'MS - AP - 09 - 2', '30'),
('Registro de Mantenimiento de la Moledora de Panes - Limpieza Integral', 'MS - AP - 09 - 3', '30'),
('Registro de Mantenimiento de la Olla Eléctrica - Limpieza', 'MS - AP - 10 - 1', '30'),
('Registro de Mantenimiento de la Olla Eléctrica - Estado del sistema eléctrico', 'MS - AP - 10 - 2', '30'),
('Registro de Mantenimiento de la Olla Eléctrica - Estado de accesorios', 'MS - AP - 10 - 3', '30'),
('Registro de Mantenimiento del Filtro de Agua - Estado de accesorios', 'MS - AP - 11 - 1', '30'),
('Registro de Mantenimiento del Filtro de Agua - Estado del filtro de carbón', 'MS - AP - 11 - 2', '30'),
('Registro de Mantenimiento del Filtro de Agua - Limpieza Integral', 'MS - AP - 11 - 3', '30'),
('Mantenimiento de la Balanza Digital - Base de plataforma', 'MS - AP - 12 - 1', '30'),
('Mantenimiento de la Balanza Digital - Estado de accesorios', 'MS - AP - 12 - 2', '30'),
('Mantenimiento de la Balanza Digital - Limpieza Integral', 'MS - AP - 12 - 3', '30'),
('Registro de Mantenimiento de la Divisora - Engrase de eje de Presión', 'MS - AP - 13 - 1', '30'),
('Registro de Mantenimiento de la Divisora - Engrase  y revisión de la hidraúlica', 'MS - AP - 13 - 2', '30'),
('Registro de Mantenimiento de la Divisora - Reemplazo de rodamientos', 'MS - AP - 13 - 3', '30'),
('Registro de Mantenimiento de la Divisora - Chequear presición de pesos', 'MS - AP - 13 - 4', '30'),
('Registro de Mantenimiento de la Afinadora 1 - Revisión de rodamientos', 'MS - AP - 14 - 1 - 1', '30'),
('Registro de Mantenimiento de la Afinadora 1 - Reemplazo de rodamientos del motor', 'MS - AP - 14 - 1 - 2', '30'),
('Registro de Mantenimiento de la Afinadora 1 - Estado de accesorios', 'MS - AP - 14 - 1 - 3', '30'),
('Registro de Mantenimiento de la Afinadora 1 - Limpieza Integral', 'MS - AP - 14 - 1 - 4', '30'),
('Registro de Mantenimiento de la Afinadora 2 - Revisión de rodamientos', 'MS - AP - 14 - 2 - 1', '30'),
('Registro de Mantenimiento de la Afinadora 2 - Reemplazo de rodamientos del motor', 'MS - AP - 14 - 2 - 2', '30'),
('Registro de Mantenimiento de la Afinadora 2 - Estado de accesorios', 'MS - AP - 14 - 2 - 3', '30'),
('Registro de Mantenimiento de la Afinadora 2 - Limpieza Integral', 'MS - AP - 14 - 2 - 4', '30'),
('Registro de Mantenimiento del Tanque Aéreo - Estructura del reservorio', 'MS - AP - 15 - 1', '30'),
('Registro de Mantenimiento del Tanque Aéreo - Limpieza rutina', 'MS - AP - 15 - 2', '30'),
('Registro de Mantenimiento del Tanque Aéreo - Limpieza Integral', 'MS - AP - 15 - 3', '30'),
('Registro de Mantenimiento de la Amazadora 1 - Engrase del eje', 'MS - AP - 16 - 1 - 1', '30'),
('Registro de Mantenimiento de la Amazadora 1 - Mantenimiento del motor', 'MS - AP - 16 - 1 - 2', '30'),
('Registro de Mantenimiento de la Amazadora 1 - Estado de accesorios', 'MS - AP - 16 - 1 - 3', '30'),
('Registro de Mantenimiento de la Amazadora 1 - Limpieza Integral', 'MS - AP - 16 - 1 - 4', '30'),
('Registro de Mantenimiento de la Amazadora 2 - Engrase del eje', 'MS - AP - 16 - 2 - 1', '30'),
('Registro de Mantenimiento de la Amazadora 2 - Mantenimiento del motor', 'MS - AP - 16 - 2 - 2', '30'),
('Registro de Mantenimiento de la Amazadora 2 - Estado de accesorios', 'MS - AP - 16 - 2 - 3', '30'),
('Registro de Mantenimiento de la Amazadora 2 - Limpieza Integral', 'MS - AP - 16 - 2 - 4', '30'),
('Registro de Mantenimiento de la Batidora 1 - Engrase del eje', 'MS - AP - 17 - 1 - 1', '30'),
('Registro de Mantenimiento de la Batidora 1 - Mantenimiento del motor', 'MS - AP - 17 - 1 - 2', '30'),
('Registro de Mantenimiento de la Batidora 1 - Estado de accesorios', 'MS - AP - 17 - 1 - 3', '30'),
('Registro de Mantenimiento de la Batidora 1 - Limpieza Integral', 'MS - AP - 17 - 1 - 4', '30'),
('Registro de Mantenimiento de la Batidora 2 - Engrase del eje', 'MS - AP - 17 - 2 - 1', '30'),
('Registro de Mantenimiento de la Batidora 2 - Mantenimiento del motor', 'MS - AP - 17 - 2 - 2', '30'),
('Registro de Mantenimiento de la Batidora 2 - Estado de accesorios', 'MS - AP - 17 - 2 - 3', '30'),
('Registro de Mantenimiento de la Batidora 2 - Limpieza Integral', 'MS - AP - 17 - 2 - 4', '30'),
('Mantenimiento del Equipo Enfriador de Agua - Hermesidad', 'MS - AP - 18 - 1', '30'),
('Mantenimiento del Equipo Enfriador de Agua - Temperatura', 'MS - AP - 18 - 2', '30'),
('Mantenimiento del Equipo Enfriador de Agua - Limpieza Integral', 'MS - AP - 18 - 3', '30'),
('Mantenimiento de la Rebanadora de Panes - Accesorios', 'MS - AP - 19 - 1', '30'),
('Mantenimiento de la Rebanadora de Panes - Estado del Motor', 'MS - AP - 19 - 2', '30'),
('Mantenimiento de la Rebanadora de Panes - Limpieza Integral', 'MS - AP - 19 - 3', '30');

INSERT INTO Seguridad (Password, Responsable, Area, HS, ViHS, MS, ViMS, Calib, ViCalib, Consulta)
VALUES ('admin', 'Administrador', '3', 1, 1, 1, 1, 1, 1, 1);
