-- Table1 of BackUp\Printmaker11.Accdb. The OLE DB stand-in (stubs/OleDb.vb) creates the database
-- from this file when it does not exist yet. Dat holds the picker's dd/MM/yyyy text and compares
-- as a date through the collation DMY; RecSelection is Access's Yes/No.
CREATE TABLE Table1 (
    SerialNo INTEGER PRIMARY KEY,
    CabinNo TEXT,
    Dat TEXT COLLATE DMY,
    CustomerName TEXT,
    ID_Proof TEXT,
    LoginTime TEXT,
    LogoutTime TEXT,
    Duration TEXT,
    Amount TEXT,
    Particular TEXT,
    RecSelection YESNO NOT NULL DEFAULT 0
);
