-- ShoppingLP.sdf, the program's database: the tables, columns, types, NOT NULLs and identity
-- keys that the DataSets declare, and the one row of shopping constants that Form1 and
-- FormStep2 read. The build makes the database from this file where there is none.
CREATE TABLE TableFood (
    FoodID INTEGER PRIMARY KEY AUTOINCREMENT,
    Food NVARCHAR(50) NOT NULL,
    DateAdded DATETIME,
    WeightVolume REAL,
    unit NVARCHAR(50),
    Price REAL,
    TotalBought REAL,
    Stock REAL,
    ToBuy INT,
    Bought REAL
);
CREATE TABLE TableConstants (
    ConstantID INTEGER PRIMARY KEY AUTOINCREMENT,
    TotalDays INT NOT NULL,
    DaysNextShop INT NOT NULL,
    AverageDaysShop REAL,
    TotalList REAL,
    TimesPerWeek REAL NOT NULL
);
INSERT INTO TableConstants (TotalDays, DaysNextShop, AverageDaysShop, TotalList, TimesPerWeek) VALUES (12, 3, 3.5, 0, 2);
