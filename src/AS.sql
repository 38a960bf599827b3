-- Schema of AS.mdb, the program's database, as an SQLite file (see stubs/OleDb.vb).
-- AS.mdb as an SQLite database. File must be UTF-8 (NFC).
-- Jet MEMO -> TEXT (never "MEMO": NUMERIC affinity turns '007' into 7).
-- Jet DATETIME -> TEXT (values arrive as current-culture strings).
-- Jet Yes/No -> YESNO NOT NULL DEFAULT 0 (read back as System.Boolean).
-- Jet AutoNumber -> INTEGER PRIMARY KEY AUTOINCREMENT.
-- COLLATE NOCASE on every TEXT column (Jet compares text case-insensitively).
-- Foreign keys act only if each connection runs PRAGMA foreign_keys = ON.
PRAGMA encoding = 'UTF-8';

CREATE TABLE Webs (
    Nombre_Cuenta      TEXT COLLATE NOCASE NOT NULL UNIQUE,
    Nombre_Web         TEXT COLLATE NOCASE,
    Tipo               TEXT COLLATE NOCASE,
    Fecha              TEXT COLLATE NOCASE,
    ID_Usuario         TEXT COLLATE NOCASE,
    Contraseña         TEXT COLLATE NOCASE,
    Respuesta          TEXT COLLATE NOCASE,
    Descripción        TEXT COLLATE NOCASE,
    Comentarios        TEXT COLLATE NOCASE,
    Notas              TEXT COLLATE NOCASE
);

CREATE TABLE CHAT (
    Nombre_Chat        TEXT COLLATE NOCASE NOT NULL UNIQUE,
    web                TEXT COLLATE NOCASE,
    Fecha              TEXT COLLATE NOCASE,
    ID_Usuario         TEXT COLLATE NOCASE,
    Contraseña         TEXT COLLATE NOCASE,
    Alias              TEXT COLLATE NOCASE,
    Descripción        TEXT COLLATE NOCASE,
    Comentarios        TEXT COLLATE NOCASE,
    Notas              TEXT COLLATE NOCASE
);

CREATE TABLE listas (
    Nombre_elista      TEXT COLLATE NOCASE NOT NULL UNIQUE,
    Dirección_web      TEXT COLLATE NOCASE,
    Tipo               TEXT COLLATE NOCASE,
    Fecha              TEXT COLLATE NOCASE,
    ID_Usuario         TEXT COLLATE NOCASE,
    Contraseña         TEXT COLLATE NOCASE,
    Respuesta          TEXT COLLATE NOCASE,
    Descripción        TEXT COLLATE NOCASE,
    Comentarios        TEXT COLLATE NOCASE,
    Notas              TEXT COLLATE NOCASE
);

CREATE TABLE correoe (
    Nombre_Cuenta      TEXT COLLATE NOCASE NOT NULL UNIQUE,
    email              TEXT COLLATE NOCASE,
    Tipo_S_entrante    TEXT COLLATE NOCASE,
    S_saliente         TEXT COLLATE NOCASE,
    S_puerto           TEXT COLLATE NOCASE,
    S_conexión_segura  INTEGER NOT NULL DEFAULT 0,
    misma              YESNO NOT NULL DEFAULT 0,
    Nombre_            TEXT COLLATE NOCASE,
    Contraseña_        TEXT COLLATE NOCASE,
    S_ACS              YESNO NOT NULL DEFAULT 0,
    S_entrante         TEXT COLLATE NOCASE,
    E_puerto           TEXT COLLATE NOCASE,
    E_conexión_segura  YESNO NOT NULL DEFAULT 0,
    E_ACS              YESNO NOT NULL DEFAULT 0,
    ID_Usuario         TEXT COLLATE NOCASE,
    Contraseña         TEXT COLLATE NOCASE,
    Pregunta_Secreta   TEXT COLLATE NOCASE,
    Respuesta          TEXT COLLATE NOCASE,
    Comentarios        TEXT COLLATE NOCASE,
    Descripción        TEXT COLLATE NOCASE,
    Notas              TEXT COLLATE NOCASE,
    Fecha              TEXT COLLATE NOCASE,
    Nombre_Certificado TEXT COLLATE NOCASE,
    Certificado        TEXT COLLATE NOCASE,
    Algoritmo          TEXT COLLATE NOCASE,
    Uso                TEXT COLLATE NOCASE,
    Id_correoe         INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE Programas (
    Nombre_programa     TEXT COLLATE NOCASE NOT NULL UNIQUE,
    ID_Usuario          TEXT COLLATE NOCASE,
    Contraseña_entrada  TEXT COLLATE NOCASE,
    Contraseña_registro TEXT COLLATE NOCASE,
    Contraseña_opciones TEXT COLLATE NOCASE,
    Fecha_Registro      TEXT COLLATE NOCASE,
    Descripción         TEXT COLLATE NOCASE,
    Comentarios         TEXT COLLATE NOCASE,
    Notas               TEXT COLLATE NOCASE
);

CREATE TABLE FTP (
    Nombre_Cuenta              TEXT COLLATE NOCASE NOT NULL UNIQUE,
    Nombre_host                TEXT COLLATE NOCASE,
    IP_host                    TEXT COLLATE NOCASE,
    ID_Usuario                 TEXT COLLATE NOCASE,
    Anonimo                    YESNO NOT NULL DEFAULT 0,
    Contraseña                 TEXT COLLATE NOCASE,
    Tipo_servidor              TEXT COLLATE NOCASE,
    E_mail                     TEXT COLLATE NOCASE,
    prompt                     YESNO NOT NULL DEFAULT 0,
    minusculas                 YESNO NOT NULL DEFAULT 0,
    diálogo                    YESNO NOT NULL DEFAULT 0,
    Verificar_borrados         YESNO NOT NULL DEFAULT 0,
    Modos                      TEXT COLLATE NOCASE,
    carpeta_remota             TEXT COLLATE NOCASE,
    carpeta_local              TEXT COLLATE NOCASE,
    órdenes_al_inicio          TEXT COLLATE NOCASE,
    máscara_local              TEXT COLLATE NOCASE,
    máscara_remota             TEXT COLLATE NOCASE,
    compensación               TEXT COLLATE NOCASE,
    Intentos_conexión          TEXT COLLATE NOCASE,
    Tiempo_espera              TEXT COLLATE NOCASE,
    Puerto                     TEXT COLLATE NOCASE,
    Transferencia_pasiva       YESNO NOT NULL DEFAULT 0,
    Buffer                     TEXT COLLATE NOCASE,
    Utiliza_cortafuegos        YESNO NOT NULL DEFAULT 0,
    Nombre_Host_Firewall       TEXT COLLATE NOCASE,
    ID_usuario_Firewall        TEXT COLLATE NOCASE,
    contraseña_Firewall        TEXT COLLATE NOCASE,
    Puerto_Firewall            TEXT COLLATE NOCASE,
    Tipo_Firewall              TEXT COLLATE NOCASE,
    Utiliza_PROXY              YESNO NOT NULL DEFAULT 0,
    Servidor_PROXY             TEXT COLLATE NOCASE,
    Puerto_PROXY               TEXT COLLATE NOCASE,
    Nombre_usuario_PROXY       TEXT COLLATE NOCASE,
    Contraseña_PROXY           TEXT COLLATE NOCASE,
    Utiliza_SOCKS              YESNO NOT NULL DEFAULT 0,
    Nombre_Host_Servidor_SOCKS TEXT COLLATE NOCASE,
    Puerto_SOCKS               TEXT COLLATE NOCASE,
    SSL                        INTEGER NOT NULL DEFAULT 0,
    encriptar_canal_de_datos   YESNO NOT NULL DEFAULT 0,
    Fecha                      TEXT COLLATE NOCASE,
    Descripción                TEXT COLLATE NOCASE,
    Comentarios                TEXT COLLATE NOCASE,
    Notas                      TEXT COLLATE NOCASE,
    Tema                       TEXT COLLATE NOCASE
);

CREATE TABLE Noticias (
    Nombre_cuenta       TEXT COLLATE NOCASE NOT NULL UNIQUE,
    Nombre_usuario      TEXT COLLATE NOCASE,
    email               TEXT COLLATE NOCASE,
    dirección_respuesta TEXT COLLATE NOCASE,
    Organización        TEXT COLLATE NOCASE,
    ID_Usuario          TEXT COLLATE NOCASE,
    Contraseña          TEXT COLLATE NOCASE,
    servidor_NNTP       TEXT COLLATE NOCASE,
    puerto              TEXT COLLATE NOCASE,
    conexión_segura     YESNO NOT NULL DEFAULT 0,
    ACS                 YESNO NOT NULL DEFAULT 0,
    Descripción         TEXT COLLATE NOCASE,
    Comentarios         TEXT COLLATE NOCASE,
    Notas               TEXT COLLATE NOCASE,
    Fecha               TEXT COLLATE NOCASE,
    Tema                TEXT COLLATE NOCASE
);

CREATE TABLE Alias (
    Id_alias     INTEGER PRIMARY KEY AUTOINCREMENT,
    alias        TEXT COLLATE NOCASE NOT NULL UNIQUE,
    Id_correoe   INTEGER NOT NULL REFERENCES correoe (Id_correoe) ON DELETE CASCADE,
    en_uso       YESNO NOT NULL DEFAULT 0,
    Fecha        TEXT COLLATE NOCASE,
    Descripción  TEXT COLLATE NOCASE,
    Comentarios  TEXT COLLATE NOCASE,
    Notas        TEXT COLLATE NOCASE
);

CREATE TABLE Remites (
    Id_correoe          INTEGER NOT NULL REFERENCES correoe (Id_correoe) ON DELETE CASCADE,
    Principal           YESNO NOT NULL DEFAULT 0,
    Nombre_Usuario      TEXT COLLATE NOCASE,
    email               TEXT COLLATE NOCASE,
    Dirección_respuesta TEXT COLLATE NOCASE,
    Organización        TEXT COLLATE NOCASE,
    Id_remite           INTEGER PRIMARY KEY AUTOINCREMENT,
    FirmaSN             YESNO NOT NULL DEFAULT 0,
    Firma               TEXT COLLATE NOCASE,
    Tarjeta             YESNO NOT NULL DEFAULT 0,
    Descripción         TEXT COLLATE NOCASE,
    Comentarios         TEXT COLLATE NOCASE,
    Notas               TEXT COLLATE NOCASE,
    T_Formato           TEXT COLLATE NOCASE DEFAULT 'Desconocido',
    T_nombre            TEXT COLLATE NOCASE,
    T_apellidos         TEXT COLLATE NOCASE,
    T_mostrar           TEXT COLLATE NOCASE,
    T_correo            TEXT COLLATE NOCASE,
    T_telf_trabajo      TEXT COLLATE NOCASE,
    T_telf_hogar        TEXT COLLATE NOCASE,
    T_FAX               TEXT COLLATE NOCASE,
    T_movil             TEXT COLLATE NOCASE,
    T_busca             TEXT COLLATE NOCASE,
    T_cargo             TEXT COLLATE NOCASE,
    T_departamento      TEXT COLLATE NOCASE,
    T_organización      TEXT COLLATE NOCASE,
    T_dirección         TEXT COLLATE NOCASE,
    T_población         TEXT COLLATE NOCASE,
    T_provincia         TEXT COLLATE NOCASE,
    T_CP                TEXT COLLATE NOCASE,
    T_país              TEXT COLLATE NOCASE,
    T_Web               TEXT COLLATE NOCASE,
    T_Notas             TEXT COLLATE NOCASE,
    T_pref_trabajo      TEXT COLLATE NOCASE,
    T_pref_hogar        TEXT COLLATE NOCASE,
    T_pref_FAX          TEXT COLLATE NOCASE,
    T_pref_busca        TEXT COLLATE NOCASE,
    T_pref_movil        TEXT COLLATE NOCASE,
    mismo_pref          YESNO NOT NULL DEFAULT 0
);

CREATE INDEX Alias_Id_correoe ON Alias (Id_correoe);
CREATE INDEX Remites_Id_correoe ON Remites (Id_correoe);
CREATE UNIQUE INDEX Remites_un_principal ON Remites (Id_correoe) WHERE Principal = 1;
