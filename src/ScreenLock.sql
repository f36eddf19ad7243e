CREATE TABLE tblusersaccouts (
    מזהה INTEGER PRIMARY KEY AUTOINCREMENT,
    username TEXT, password TEXT,
    stime1 TEXT, etime1 TEXT, stime2 TEXT, etime2 TEXT, stime3 TEXT, etime3 TEXT, stime4 TEXT, etime4 TEXT,
    stime5 TEXT, etime5 TEXT, stime6 TEXT, etime6 TEXT, stime7 TEXT, etime7 TEXT
);
CREATE TABLE tbpasswordsave (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Description TEXT, username TEXT, password TEXT, identity TEXT, details TEXT, site TEXT
);
CREATE TABLE tbltime (
    timeid INTEGER PRIMARY KEY AUTOINCREMENT,
    stime1 TEXT, etime1 TEXT, stime2 TEXT, etime2 TEXT, stime3 TEXT, etime3 TEXT, stime4 TEXT, etime4 TEXT,
    stime5 TEXT, etime5 TEXT, stime6 TEXT, etime6 TEXT, stime7 TEXT, etime7 TEXT
);
INSERT INTO tblusersaccouts (username, password) VALUES ('admin', '1234');
