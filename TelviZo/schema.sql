-- PostgreSQL schema of the TelviZo business layer: the tables that Rpt_Cheques_Edit reads.
-- .ci/postgres loads it into a new database; demo.sql adds rows for the example.

-- T-SQL's two-argument ISNULL, which the screen's filter text uses.
CREATE FUNCTION isnull(anycompatible, anycompatible) RETURNS anycompatible
    AS 'SELECT COALESCE($1, $2)' LANGUAGE sql IMMUTABLE;

-- Programs whose access is granted per user; codigo is the number of ePrograma.
CREATE TABLE programa (
    codigo integer PRIMARY KEY,
    nombre varchar(60) NOT NULL
);
INSERT INTO programa VALUES (1, 'Reporte de Cheques');

-- One row per access granted; tipo_acceso is the number of eTipoAcceso (2 = Escritura).
CREATE TABLE usuario_acceso (
    usuario varchar(30) NOT NULL,
    codigo_programa integer NOT NULL REFERENCES programa,
    tipo_acceso integer NOT NULL,
    PRIMARY KEY (usuario, codigo_programa, tipo_acceso)
);

CREATE TABLE banco (
    codigo_banco varchar(2) PRIMARY KEY,
    nombre varchar(60) NOT NULL
);

-- moneda: 'PEN' soles, 'USD' dólares.
CREATE TABLE banco_cuenta (
    indice serial PRIMARY KEY,
    codigo_banco varchar(2) NOT NULL REFERENCES banco,
    cuenta_banco varchar(30) NOT NULL,
    moneda varchar(3) NOT NULL,
    UNIQUE (codigo_banco, cuenta_banco)
);

-- The screen filters on 04 emitido, 27 firmado, 23 entregado and 28 cobrado.
CREATE TABLE estado (
    codigo_estado varchar(2) PRIMARY KEY,
    descripcion varchar(30) NOT NULL
);
INSERT INTO estado VALUES ('04', 'Emitido'), ('27', 'Firmado'), ('23', 'Entregado'), ('28', 'Cobrado');

CREATE TABLE cheque (
    secuencia varchar(10) PRIMARY KEY,
    codigo_banco varchar(2) NOT NULL,
    cuenta_banco varchar(30) NOT NULL,
    numero_cheque varchar(20) NOT NULL,
    beneficiario varchar(100) NOT NULL,
    importe numeric(14,2) NOT NULL,
    codigo_estado varchar(2) REFERENCES estado,
    fecha_emision timestamp,
    fecha_firma timestamp,
    fecha_entrega timestamp,
    fecha_cobro timestamp,
    FOREIGN KEY (codigo_banco, cuenta_banco) REFERENCES banco_cuenta (codigo_banco, cuenta_banco)
);
