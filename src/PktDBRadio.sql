-- Schema of the local archive PktDBRadio.mdb: the areas (TabArea) and the programmed pockets (TabRadio).
CREATE TABLE TabArea (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    NomeArea TEXT(255),
    CodiceArea INTEGER,
    MyPassword TEXT(255),
    Banda TEXT(255),
    IndiceBanda DECIMAL,
    FrequenzaTx TEXT(255),
    PassoCanale TEXT(255),
    VelocitaTx INTEGER,
    UseGeneric YESNO,
    UseSafe YESNO,
    UseSos YESNO,
    NoteArea TEXT
);
CREATE TABLE TabRadio (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Ident TEXT(255),
    Codice INTEGER,
    NomeArea TEXT(255),
    CodiceArea INTEGER,
    Frequenza SINGLE,
    Parametri TEXT,
    NoteDiInstallazione TEXT,
    Seriale INTEGER
);
