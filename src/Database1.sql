CREATE TABLE MsUser (
    KdPlayer INTEGER PRIMARY KEY,
    Name NVARCHAR(50) NOT NULL COLLATE NOCASE,
    Password NVARCHAR(50) NOT NULL,
    Money INT NOT NULL
);

CREATE TABLE MsSoldier (
    KdSoldier INTEGER PRIMARY KEY,
    Job NVARCHAR(50) NOT NULL,
    Price INT NOT NULL
);

CREATE TABLE TrSoldierAssignment (
    KdSoldier INT NOT NULL,
    KdPlayer INT NOT NULL,
    Qty INT NOT NULL
);

CREATE TABLE Table1 (
    id INTEGER PRIMARY KEY,
    nama NVARCHAR(50)
);

INSERT INTO MsSoldier (Job, Price) VALUES ('1 Star', 100);
INSERT INTO MsSoldier (Job, Price) VALUES ('2 Star', 200);
INSERT INTO MsSoldier (Job, Price) VALUES ('3 Star', 300);
INSERT INTO MsSoldier (Job, Price) VALUES ('4 Star', 400);
INSERT INTO MsSoldier (Job, Price) VALUES ('5 Star', 500);
INSERT INTO MsSoldier (Job, Price) VALUES ('Miner', 150);
INSERT INTO MsSoldier (Job, Price) VALUES ('Bomb', 250);
INSERT INTO MsSoldier (Job, Price) VALUES ('Spy', 350);
INSERT INTO MsSoldier (Job, Price) VALUES ('Flag', 50);

INSERT INTO MsUser (Name, Password, Money) VALUES ('Andi', 'andi', 1000);
INSERT INTO MsUser (Name, Password, Money) VALUES ('Budi', 'budi', 300);
INSERT INTO MsUser (Name, Password, Money) VALUES ('Citra', 'citra', 1000);
