-- The bank's SQLite database, made by the program when its file is missing.
CREATE TABLE parameters (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    winperc INTEGER, winpercback INTEGER,
    progredge INTEGER, progredgeback INTEGER,
    streakloses INTEGER, streaklosesback INTEGER,
    maxinvest DECIMAL, maxinvestback DECIMAL,
    part1 DECIMAL, part1back DECIMAL,
    part2 DECIMAL, part2back DECIMAL,
    numberprog INTEGER, bfirsttarget DECIMAL,
    bstartmaxinve DECIMAL, bsecondmaxinve DECIMAL, bthirdmaxinve DECIMAL,
    bstartwinrate INTEGER
);

CREATE TABLE deposits (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    bankid INTEGER, depdate DATETIME, damount DECIMAL, comments TEXT
);

CREATE TABLE investments (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    bankid INTEGER, investdate DATETIME, odd DECIMAL, invest DECIMAL,
    result VARCHAR(50), profitloss DECIMAL
);

CREATE TABLE withdrawals (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    bankid INTEGER, withdate DATETIME, wamount DECIMAL, comments TEXT
);

CREATE VIEW [deposits sums] AS
    SELECT bankid, SUM(damount) AS [Sum Of damount] FROM deposits GROUP BY bankid;

CREATE VIEW [withdrawals sums] AS
    SELECT bankid, SUM(wamount) AS [Sum Of wamount] FROM withdrawals GROUP BY bankid;

CREATE VIEW [bets sums] AS
    SELECT bankid, SUM(profitloss) AS [Sum Of profitloss] FROM investments GROUP BY bankid;

CREATE VIEW [parameters sums] AS
    SELECT p.ID, d.[Sum Of damount], w.[Sum Of wamount], b.[Sum Of profitloss],
           IFNULL(d.[Sum Of damount], 0) - IFNULL(w.[Sum Of wamount], 0) + IFNULL(b.[Sum Of profitloss], 0) AS [overall profit]
    FROM parameters p
    LEFT JOIN [deposits sums] d ON d.bankid = p.ID
    LEFT JOIN [withdrawals sums] w ON w.bankid = p.ID
    LEFT JOIN [bets sums] b ON b.bankid = p.ID;

INSERT INTO parameters (ID, winperc, winpercback, progredge, progredgeback, streakloses, streaklosesback,
    maxinvest, maxinvestback, part1, part1back, part2, part2back, numberprog, bfirsttarget,
    bstartmaxinve, bsecondmaxinve, bthirdmaxinve, bstartwinrate)
VALUES (1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
