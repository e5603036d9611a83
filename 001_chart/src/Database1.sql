CREATE TABLE [firma] (
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [nazwa] NVARCHAR(100)
);
CREATE TABLE [dane] (
    [id_firmy] BIGINT,
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [sprzedaz] BIGINT
);
