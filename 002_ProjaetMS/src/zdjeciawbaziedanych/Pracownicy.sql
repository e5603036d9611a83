CREATE TABLE [Pracownicy] (
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Imie] NVARCHAR(100),
    [Nazwisko] NVARCHAR(100),
    [Wiek] INT,
    [Data_urodzenia] DATETIME,
    [Data_przyjęcia] DATETIME,
    [Stanowisko] NVARCHAR(100),
    [Opis] NVARCHAR(100),
    [zdjecie] IMAGE
);
