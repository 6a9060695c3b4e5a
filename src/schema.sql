-- The database the program uses. The SQL Server stand-in (stubs/SqlServer) runs this file on a new database.
CREATE TABLE bill1 (
    ms int NOT NULL PRIMARY KEY,
    batdau datetime NULL
);
