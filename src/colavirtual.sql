CREATE TABLE personas (
    id int NOT NULL PRIMARY KEY,
    nombre varchar(50)
);

CREATE TABLE puestos (
    id int NOT NULL PRIMARY KEY,
    nombre varchar(50)
);

CREATE TABLE tickets (
    nroticket varchar(10),
    servicio varchar(50),
    operacion varchar(50),
    boton varchar(50),
    descartado bit,
    emitido datetime,
    atendido datetime,
    finalizado datetime,
    idpersona int,
    idpuesto int,
    datocliente varchar(250)
);

CREATE TABLE servicios (
    id varchar(50) NOT NULL PRIMARY KEY,
    descripcion varchar(50),
    ticket int,
    fecha datetime
);

CREATE TABLE serviciosRep (
    id varchar(50) NOT NULL PRIMARY KEY
);
