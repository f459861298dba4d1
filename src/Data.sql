-- TB_Server, the server list that Class_Data reads and writes. Here the build makes Data.mdb from
-- this file as a SQLite database; on Windows Data.mdb is an Access file with the same table.
CREATE TABLE TB_Server (
    xNo INTEGER PRIMARY KEY AUTOINCREMENT,
    xName TEXT,
    xIp TEXT,
    xId TEXT,
    xPass TEXT
);
