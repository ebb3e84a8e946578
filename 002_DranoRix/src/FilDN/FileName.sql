-- FilDN\FileName.mdb : 見積ファイルの一覧 (002 frmFile・frmFileDel・frmClone、003 frmFileInport)
CREATE TABLE tbl_File (
    FileNo INTEGER PRIMARY KEY AUTOINCREMENT,
    FileName VARCHAR(50),
    FileAdress VARCHAR(255),
    FileDate DATETIME,
    FileTourokuNo VARCHAR(50),
    FileCarName VARCHAR(50),
    FileKoutin VARCHAR(50),
    FileBuhin VARCHAR(50),
    FileTosou VARCHAR(50),
    FileGoukei VARCHAR(50),
    FileKokyakuName VARCHAR(50),
    FileInDay DATETIME,
    FileOutDay DATETIME
);
