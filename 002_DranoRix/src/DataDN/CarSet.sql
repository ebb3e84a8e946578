-- DataDN\CarSet.mdb : 部品データのメーカー・車種 (002 frmKokyaku・dlgKDInp)。DBName = メーカー別部品ファイル DataDN\<DBName>.mdb、TName = その中の表
CREATE TABLE M_TCarSec (
    SecNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Name VARCHAR(255),
    DBName VARCHAR(255),
    SecID VARCHAR(255)
);
INSERT INTO M_TCarSec (Name, DBName, SecID) VALUES ('トヨタ', 'Toyota', 'TY'), ('日産', 'Nissan', 'NS'), ('ホンダ', 'Honda', 'HD');

-- M_TS は dlgKDInp が取り込んだ車両に入れる既定の車種
CREATE TABLE M_TCarType (
    TypeID DOUBLE PRIMARY KEY,
    Type VARCHAR(255),
    TName VARCHAR(255)
);
INSERT INTO M_TCarType VALUES (1, '乗用車', 'M_TS'), (2, '軽自動車', 'M_TK'), (3, 'トラック・バン', 'M_TT');
