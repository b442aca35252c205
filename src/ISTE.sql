CREATE TABLE Inventarier (
    ID INTEGER PRIMARY KEY,
    Varunamn TEXT,
    Transportföretag TEXT,
    Antal TEXT,
    [Budets namn] TEXT,
    Datumankomstgods DATETIME,
    Datummärkning DATETIME,
    Datumplaceringrum DATETIME,
    Godsavsändare TEXT,
    Husbenämning TEXT,
    Husplan TEXT,
    Inläggningsdatum TEXT,
    Inventeringsdatum TEXT,
    Inventarielokal TEXT,
    [Köptav/säljare] TEXT,
    Leveransadress TEXT,
    Mottagetav TEXT,
    Märkningsnummer TEXT,
    Organisation TEXT,
    Organisationsdel TEXT,
    Prishelaleveransen TEXT,
    Prisperstyck INTEGER,
    Rum TEXT,
    [Skrot/såld/försvunnen] TEXT,
    Såldtill TEXT
);

CREATE TABLE Användare (
    ID INTEGER PRIMARY KEY,
    Anv TEXT,
    Lösen TEXT
);
