-- CH3 database schema and the fixed rows the program relies on (SQLite, opened through stubs/OleDb).
CREATE TABLE usuarios (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    id_grupo INTEGER DEFAULT 1,
    Nombre VARCHAR(30),
    Apellido1 VARCHAR(30),
    Apellido2 VARCHAR(30),
    NIF VARCHAR(30),
    Telefono VARCHAR(30),
    Movil VARCHAR(30),
    Correo_electronico VARCHAR(100),
    Observaciones TEXT,
    Categoria VARCHAR(30),
    nombre_completo VARCHAR(255),
    Domicilio VARCHAR(30),
    Poblacion VARCHAR(30),
    Provincia VARCHAR(30),
    CP VARCHAR(5),
    Empresa VARCHAR(50),
    Afiliacion VARCHAR(50),
    Codigo VARCHAR(50),
    Centro VARCHAR(50),
    Temp_Indf VARCHAR(10),
    Parc_Comp VARCHAR(10),
    Antiguedad DATETIME,
    Antiguedad_trienio INTEGER,
    Forma_pago VARCHAR(50),
    Cuenta_bancaria VARCHAR(50),
    Plus REAL,
    Horas REAL,
    Gratif REAL,
    Nombre_padre VARCHAR(50),
    Nombre_madre VARCHAR(50),
    Nombre_conyuge VARCHAR(50),
    Estudios VARCHAR(50),
    Fecha_nacimiento DATETIME,
    Sexo VARCHAR(1),
    Precio_A REAL,
    id_categoria INTEGER
);

CREATE TABLE grupos (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre VARCHAR(50),
    id_calendario INTEGER
);

CREATE TABLE calendarios (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre VARCHAR(50)
);

CREATE TABLE calendarios_dias (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    id_calendario INTEGER NOT NULL DEFAULT 0,
    tipo INTEGER NOT NULL DEFAULT 0,
    id_usuario INTEGER NOT NULL DEFAULT 0,
    tipo_dia TINYINT NOT NULL DEFAULT 0,
    id_horario INTEGER NOT NULL DEFAULT 1,
    FechaHora DATETIME NOT NULL,
    vacaciones BOOLEAN NOT NULL DEFAULT 0
);
CREATE INDEX calendarios_dias_usuario ON calendarios_dias (id_usuario, FechaHora);
CREATE INDEX calendarios_dias_calendario ON calendarios_dias (id_calendario, FechaHora);

CREATE TABLE horarios (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre VARCHAR(50),
    Tipo INTEGER NOT NULL DEFAULT 0,
    HT VARCHAR(5) NOT NULL DEFAULT '00:00',
    E1 VARCHAR(5) NOT NULL DEFAULT '00:00',
    S1 VARCHAR(5) NOT NULL DEFAULT '00:00',
    E2 VARCHAR(5) NOT NULL DEFAULT '00:00',
    S2 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T1 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T2 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T3 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T4 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C1 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C2 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C3 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C4 VARCHAR(5) NOT NULL DEFAULT '00:00',
    E3 VARCHAR(5) NOT NULL DEFAULT '00:00',
    S3 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T5 VARCHAR(5) NOT NULL DEFAULT '00:00',
    T6 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C5 VARCHAR(5) NOT NULL DEFAULT '00:00',
    C6 VARCHAR(5) NOT NULL DEFAULT '00:00',
    Tipo1 INTEGER NOT NULL DEFAULT 1,
    Datos TEXT DEFAULT ''
);

CREATE TABLE marcajes (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    FechaHora DATETIME NOT NULL,
    numero_terminal TINYINT NOT NULL DEFAULT 0,
    codigo_incidencia TINYINT NOT NULL DEFAULT 0,
    entrada_salida TINYINT NOT NULL DEFAULT 0,
    tarjeta INTEGER NOT NULL DEFAULT 0,
    subcodigo INTEGER NOT NULL DEFAULT 0,
    tipo TINYINT NOT NULL DEFAULT 0,
    habilitado BOOLEAN NOT NULL DEFAULT -1,
    id_usuario INTEGER NOT NULL DEFAULT 0
);
CREATE INDEX marcajes_usuario ON marcajes (id_usuario, FechaHora);
CREATE INDEX marcajes_tarjeta ON marcajes (tarjeta, FechaHora);

CREATE TABLE tarjetas (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    id_usuario INTEGER NOT NULL,
    Fecha_desde DATETIME,
    Fecha_hasta DATETIME,
    tarjeta INTEGER NOT NULL,
    activa BOOLEAN NOT NULL DEFAULT -1,
    Tipo INTEGER DEFAULT 1
);

CREATE TABLE incidencias (
    codigo TINYINT PRIMARY KEY,
    descripcion VARCHAR(50),
    tiempo INTEGER NOT NULL DEFAULT 0,
    tipo TINYINT NOT NULL DEFAULT 0,
    modo TINYINT NOT NULL DEFAULT 0,
    precio REAL
);

CREATE TABLE categorias (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    Nombre VARCHAR(50),
    precioA REAL,
    precioB REAL,
    precioC REAL,
    precioD REAL
);

CREATE TABLE usuarios_contratos (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    id_usuario INTEGER,
    Fecha_inicio DATETIME,
    Fecha_final DATETIME,
    Horas_mensuales REAL
);

CREATE TABLE formulas (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre_hora VARCHAR(50) DEFAULT '',
    formula TEXT DEFAULT '',
    tipo INTEGER DEFAULT 1,
    Descripcion TEXT
);

CREATE TABLE usuarios_sistema (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre VARCHAR(50),
    clave VARCHAR(50),
    privilegio INTEGER
);

CREATE TABLE tipo_dia (id INTEGER PRIMARY KEY, Descripcion VARCHAR(50));
CREATE TABLE tipo_horario (id INTEGER PRIMARY KEY AUTOINCREMENT, codigo INTEGER, descripcion VARCHAR(50));
CREATE TABLE Tipo_horariolibre (codigo TINYINT PRIMARY KEY, descripcion VARCHAR(50));
CREATE TABLE Tipo_movimiento (codigo TINYINT PRIMARY KEY, descripcion VARCHAR(50));
CREATE TABLE tipo_calendario (id INTEGER PRIMARY KEY, Decripcion VARCHAR(50));
CREATE TABLE Tipo_formulas (id INTEGER PRIMARY KEY AUTOINCREMENT, tipo VARCHAR(50));
CREATE TABLE Tipo_Usuarios (id INTEGER PRIMARY KEY AUTOINCREMENT, Codigo INTEGER, Descripcion VARCHAR(50));
CREATE TABLE tipo_incidencias (id TINYINT NOT NULL, Descripcion VARCHAR(50));
CREATE TABLE TextosTipoIncidencias (Id INTEGER PRIMARY KEY AUTOINCREMENT, Valor TINYINT, Tipo VARCHAR(50));
CREATE TABLE Palabras_reservadas (id INTEGER PRIMARY KEY AUTOINCREMENT, Nombre VARCHAR(50), Descripcion VARCHAR(255), tipo INTEGER);
CREATE TABLE Palabras_reservadas_cierre (id INTEGER PRIMARY KEY AUTOINCREMENT, Nombre VARCHAR(50), Descripcion VARCHAR(255), tipo INTEGER);

INSERT INTO calendarios (id, Nombre) VALUES (1, 'Base');
INSERT INTO grupos (id, Nombre, id_calendario) VALUES (1, 'Administración', 1);
INSERT INTO horarios (id, Nombre, Tipo, Tipo1, Datos) VALUES (1, 'Libre', 0, 1, '');

INSERT INTO tipo_dia (id, Descripcion) VALUES (0, 'Laborable'), (1, 'Festivo');
INSERT INTO tipo_horario (id, codigo, descripcion) VALUES
    (1, 0, 'Libre'), (2, 1, 'Intensivo'), (3, 2, 'Partido');
INSERT INTO Tipo_horariolibre (codigo, descripcion) VALUES
    (0, 'Jornada de horas fijas'), (1, 'Todo horas extra'), (2, 'Todo horas normales');
INSERT INTO Tipo_movimiento (codigo, descripcion) VALUES (0, 'Entrada'), (1, 'Salida');
INSERT INTO tipo_calendario (id, Decripcion) VALUES (0, 'General'), (1, 'Personal');
INSERT INTO Tipo_formulas (id, tipo) VALUES (1, 'Horas'), (2, 'Euros'), (3, 'Numérico');
INSERT INTO Tipo_Usuarios (id, Codigo, Descripcion) VALUES (1, 0, 'Restringido'), (2, 1, 'Administrador');
INSERT INTO tipo_incidencias (id, Descripcion) VALUES (0, 'Marcaje'), (1, 'No computa');
INSERT INTO TextosTipoIncidencias (Id, Valor, Tipo) VALUES
    (1, 0, 'Sin efecto'),
    (2, 1, 'Incidencia no justificada'),
    (3, 2, 'Ausencia justificada'),
    (4, 3, 'Ausencia justificada con tiempo retenido'),
    (5, 4, 'Larga duración'),
    (6, 5, 'Tarea no computable'),
    (7, 6, 'Tarea computable');

INSERT INTO incidencias (codigo, descripcion, tiempo, tipo, modo) VALUES
    (0, 'Ninguna', 0, 0, 0),
    (1, 'Incid. 01', 0, 0, 0), (2, 'Incid. 02', 0, 0, 0), (3, 'Incid. 03', 0, 0, 0),
    (4, 'Incid. 04', 0, 0, 0), (5, 'Incid. 05', 0, 0, 0), (6, 'Incid. 06', 0, 0, 0),
    (7, 'Incid. 07', 0, 0, 0), (8, 'Incid. 08', 0, 0, 0), (9, 'Incid. 09', 0, 0, 0),
    (10, 'Incid. 10', 0, 0, 0), (11, 'Incid. 11', 0, 0, 0), (12, 'Incid. 12', 0, 0, 0),
    (13, 'Baja inicio', 0, 0, 4),
    (14, 'Baja', 0, 0, 4),
    (15, 'Baja 1 día', 0, 0, 4),
    (16, 'Baja 2 días', 0, 0, 4);

INSERT INTO Palabras_reservadas (Nombre, Descripcion, tipo) VALUES
    ('PRECIOA', 'Precio A de la categoría del usuario', 1),
    ('PRECIOB', 'Precio B de la categoría del usuario', 1),
    ('PRECIOC', 'Precio C de la categoría del usuario', 1),
    ('PRECIOD', 'Precio D de la categoría del usuario', 1),
    ('HT', 'Minutos de la jornada del horario', 1),
    ('HN', 'Minutos normales', 1),
    ('HX', 'Minutos extra', 1),
    ('HND', 'Minutos normales diurnos', 1),
    ('HNN', 'Minutos normales nocturnos', 1),
    ('HXD', 'Minutos extra diurnos', 1),
    ('HXN', 'Minutos extra nocturnos', 1),
    ('RET', 'Minutos retenidos', 1),
    ('AUS', 'Minutos de ausencia', 1),
    ('IJ', 'Minutos de incidencias justificadas', 1),
    ('INJ', 'Minutos de incidencias no justificadas', 1),
    ('ITNJ', 'Minutos de tareas no computables', 1),
    ('ITJ', 'Minutos de tareas computables', 1),
    ('VACACIONES', '1 si el día es de vacaciones', 1),
    ('LABORAL', '1 si el día es laborable', 1),
    ('FESTIVO', '1 si el día es festivo', 1),
    ('ERROR', 'Distinto de 0 si hay parejas incompletas', 1),
    ('PRESENCIA', '1 si hay marcajes en el día', 1),
    ('DIA_SEMANA', 'Día de la semana (0 domingo)', 1),
    ('DIA_MES', 'Día del mes', 1),
    ('MES', 'Mes', 1),
    ('AÑO', 'Año', 1),
    ('IDHORARIO', 'Código del horario del día', 1),
    ('AUS1', 'Minutos de ausencia en el primer tramo', 1),
    ('AUS2', 'Minutos de ausencia en el segundo tramo', 1),
    ('AND', 'Y lógico', 2),
    ('OR', 'O lógico', 2),
    ('NOT', 'Negación', 2),
    ('MAX', 'Máximo', 2);
INSERT INTO Palabras_reservadas (Nombre, Descripcion, tipo)
    WITH RECURSIVE n(i) AS (SELECT 0 UNION ALL SELECT i + 1 FROM n WHERE i < 99)
    SELECT printf('I%02d', i), printf('Minutos de la incidencia %02d', i), 1 FROM n;
INSERT INTO Palabras_reservadas (Nombre, Descripcion, tipo)
    WITH RECURSIVE n(i) AS (SELECT 0 UNION ALL SELECT i + 1 FROM n WHERE i < 99)
    SELECT printf('ISI%02d', i), printf('1 si hay incidencia %02d', i), 1 FROM n;

INSERT INTO Palabras_reservadas_cierre (Nombre, Descripcion, tipo) VALUES
    ('_HORASCONTRATO', 'Horas de contrato del periodo', 1),
    ('PRECIOA', 'Precio A de la categoría del usuario', 1),
    ('PRECIOB', 'Precio B de la categoría del usuario', 1),
    ('PRECIOC', 'Precio C de la categoría del usuario', 1),
    ('PRECIOD', 'Precio D de la categoría del usuario', 1),
    ('_MES', '1 si el periodo es un mes completo', 1),
    ('_DIASMES', 'Días del mes', 1);
