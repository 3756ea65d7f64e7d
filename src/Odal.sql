CREATE TABLE Odal (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Ankomstdatum DATE,
    Expdatum DATE,
    Kod1 INTEGER,
    Kod2 INTEGER,
    Kod3 INTEGER,
    kod4 INTEGER,
    Kommentar1 VARCHAR(50),
    Kommentar2 VARCHAR(50),
    Kommentar3 VARCHAR(50),
    Kommentar4 VARCHAR(50),
    Ärende VARCHAR(50)
);

CREATE TABLE Användare (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Namn VARCHAR(50)
);
