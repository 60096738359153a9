CREATE TABLE equipos (
    codigoequipo int NOT NULL PRIMARY KEY,
    denominacion nvarchar(100) DEFAULT ''
);

CREATE TABLE componentes (
    codigocomponente int NOT NULL PRIMARY KEY,
    codigoequipo int,
    nombre nvarchar(100) DEFAULT '',
    actuacion nvarchar(255) DEFAULT '',
    frecuencia int
);

CREATE TABLE revisiones (
    codigo int NOT NULL PRIMARY KEY,
    codigoequipo int,
    codigocomponente int,
    fecharealizada datetime,
    proximarevision datetime,
    realizada nvarchar(2),
    enparada nvarchar(2) DEFAULT ''
);

CREATE TABLE mantenimientos (
    codigo int NOT NULL PRIMARY KEY,
    fecha datetime,
    codigoequipo int,
    codigocomponente int,
    tipo nvarchar(2) DEFAULT '',
    incidencia nvarchar(255) DEFAULT '',
    origen nvarchar(255) DEFAULT '',
    consecuencia nvarchar(255) DEFAULT '',
    actuacionrealizada nvarchar(255) DEFAULT '',
    observaciones nvarchar(4000) DEFAULT '',
    siguiente datetime
);

CREATE TABLE paradastemporales (
    fechahasta datetime
);
