-- The Northwind database that the program reads and writes: the build turns this script into
-- Northwind.sdf next to the program with sqlite3. No date and no photo is NULL (see README).
CREATE TABLE Customers ([Customer ID] nvarchar(5) PRIMARY KEY, [Company Name] nvarchar(40) NOT NULL);
CREATE TABLE Employees ([Employee ID] integer PRIMARY KEY AUTOINCREMENT, [Last Name] nvarchar(20) NOT NULL, Photo image);
CREATE TABLE Shippers ([Shipper ID] integer PRIMARY KEY AUTOINCREMENT, [Company Name] nvarchar(40) NOT NULL);
CREATE TABLE Orders ([Order ID] integer PRIMARY KEY AUTOINCREMENT,
    [Customer ID] nvarchar(5) REFERENCES Customers, [Employee ID] int REFERENCES Employees,
    [Ship Name] nvarchar(40), [Ship Address] nvarchar(60), [Ship City] nvarchar(15), [Ship Region] nvarchar(15),
    [Ship Postal Code] nvarchar(10), [Ship Country] nvarchar(15), [Ship Via] int REFERENCES Shippers,
    [Order Date] datetime, [Required Date] datetime, [Shipped Date] datetime, Freight money);

INSERT INTO Customers VALUES ('ALFKI', 'Alfreds Futterkiste'), ('ANATR', 'Ana Trujillo Emparedados y helados'),
    ('ANTON', 'Antonio Moreno Taquería');
INSERT INTO Employees VALUES
    (1, 'Davolio', X'89504E470D0A1A0A0000000D49484452000000010000000108060000001F15C4890000000D4944415478DA63386163F31F00055002400B7B514E0000000049454E44AE426082'),
    (2, 'Fuller', X'89504E470D0A1A0A0000000D49484452000000010000000108060000001F15C4890000000D4944415478DA63B0A938F11F0004EC027C39F25BC40000000049454E44AE426082'),
    (3, 'Leverling', X'89504E470D0A1A0A0000000D49484452000000010000000108060000001F15C4890000000D4944415478DA63B05910F01F000474022CBB8B52B50000000049454E44AE426082');
INSERT INTO Shippers VALUES (1, 'Speedy Express'), (2, 'United Package');
INSERT INTO Orders VALUES
    (10248, 'ALFKI', 1, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', '', '12209', 'Germany', 1,
        '2026-07-04 00:00:00', '2026-08-01 00:00:00', '2026-07-16 00:00:00', 32.38),
    (10249, 'ANATR', 3, 'Ana Trujillo Emparedados y helados', 'Avda. de la Constitución 2222', 'México D.F.', '', '05021', 'Mexico', 2,
        '2026-07-05 00:00:00', '2026-08-16 00:00:00', '2026-07-10 00:00:00', 11.61),
    (10250, 'ANTON', 2, 'Antonio Moreno Taquería', 'Mataderos 2312', 'México D.F.', '', '05023', 'Mexico', 2,
        '2026-07-08 00:00:00', '2026-08-05 00:00:00', '2026-07-12 00:00:00', 65.83),
    (10251, 'ALFKI', 2, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', '', '12209', 'Germany', 1,
        '2026-07-08 00:00:00', '2026-08-05 00:00:00', '2026-07-15 00:00:00', 41.34);
