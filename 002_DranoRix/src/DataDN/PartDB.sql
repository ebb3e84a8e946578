-- DataDN\PartDB.mdb : 塗装・板金の指数マスタ (002 frmPaintMain・dlgFukasisu・dlgBampa・dlgNaiban・dlgBankin・frmSetting1)
-- 塗装種類 (BasicData.mdb M_TPSyurui.塗装種類 / PID) ごとの係数・指数。作成中だけの一時表で、ファイルには残らない
CREATE TEMP TABLE p (o INTEGER, 塗装種類 VARCHAR(30), PID VARCHAR(255), zk DOUBLE, wk DOUBLE, tk DOUBLE, bk DOUBLE);
INSERT INTO p VALUES
    (0, 'その他', 'P07', 0.25, 0, 0.3, 0),
    (1, 'ソリッド', 'P01', 0.25, 0, 0.3, 0),
    (2, 'メタリック', 'P02', 0.3, 0.05, 0.4, 0.2),
    (3, '2ｺｰﾄﾊﾟｰﾙ', 'P03', 0.35, 0.1, 0.5, 0.4),
    (4, '3ｺｰﾄﾊﾟｰﾙ', 'P04', 0.45, 0.15, 0.8, 0.8),
    (5, '2ｺｰﾄﾏｲｶ', 'P05', 0.35, 0.1, 0.5, 0.3),
    (6, '3ｺｰﾄﾏｲｶ', 'P06', 0.45, 0.15, 0.7, 0.6);

CREATE TABLE TKubunDB (
    KCode DOUBLE PRIMARY KEY,
    Kubunmei VARCHAR(255)
);
INSERT INTO TKubunDB VALUES (1, 'フロント廻り'), (2, 'サイド廻り'), (3, 'リア廻り'), (4, 'ルーフ・その他');

-- Pno × 100 が塗装明細の番号 (frmPaintMain.2.vb)。PPNo = PPKubun.PPNo、Expr1 = Kcode
CREATE TABLE PaintDB (
    Pno DOUBLE PRIMARY KEY,
    PPNo DOUBLE,
    作業内容 VARCHAR(255),
    Expr1 DOUBLE,
    Kcode DOUBLE
);
INSERT INTO PaintDB VALUES
    (1, 2, 'フロントバンパー', 1, 1), (2, 1, 'ボンネット', 1, 1), (3, 1, 'フロントフェンダー', 1, 1), (4, 2, 'フロントグリル', 1, 1),
    (5, 1, 'フロントドア', 2, 2), (6, 1, 'リアドア', 2, 2), (7, 1, 'サイドシル', 2, 2), (8, 2, 'ドアミラー', 2, 2),
    (9, 2, 'リアバンパー', 3, 3), (10, 1, 'トランクリッド', 3, 3), (11, 1, 'バックドア', 3, 3), (12, 1, 'クォーターパネル', 3, 3),
    (13, 1, 'ルーフ', 4, 4), (14, 1, 'ピラー', 4, 4), (15, 2, 'リアスポイラー', 4, 4);

-- PPanel は TeiInpeiDB.Syu と合わせる
CREATE TABLE PPKubun (
    PPNo INTEGER PRIMARY KEY,
    PPanel VARCHAR(255)
);
INSERT INTO PPKubun VALUES (1, '鋼板'), (2, '樹脂'), (3, 'アルミ');

CREATE TABLE PPSiz (
    PSNo INTEGER PRIMARY KEY,
    PSize VARCHAR(255)
);
INSERT INTO PPSiz VALUES (1, '全面'), (2, '部分'), (3, 'ボカシ');

-- SID は M_KihonSisu.Syaryo、Syasyu は dlgBampa・dlgNaiban の比べる車種名
CREATE TABLE M_Syasyu (
    SNo INTEGER PRIMARY KEY,
    SID VARCHAR(255),
    Syasyu VARCHAR(255)
);
INSERT INTO M_Syasyu VALUES (1, 'S01', '普通乗用車'), (2, 'S02', '小型乗用車'), (3, 'S03', '軽自動車');

CREATE TABLE M_Toryo (
    ToryoNo INTEGER PRIMARY KEY,
    Toryo VARCHAR(255)
);
INSERT INTO M_Toryo VALUES (1, 'ウレタン塗料'), (2, '水性塗料');

-- 基本指数: 車種 (SID) × 塗装種類 (PID) × 塗料 × パネル枚数 0～5 (frmPaintMain.2.vb srchKihonsisu)
CREATE TABLE M_KihonSisu (
    KoKiNo DOUBLE PRIMARY KEY,
    Iro VARCHAR(255),
    maisu DOUBLE,
    sisu DOUBLE,
    Syaryo VARCHAR(255),
    Toryo VARCHAR(255)
);
INSERT INTO M_KihonSisu (KoKiNo, Iro, maisu, sisu, Syaryo, Toryo)
WITH RECURSIVE m(maisu) AS (SELECT 0 UNION ALL SELECT maisu + 1 FROM m WHERE maisu < 5)
SELECT row_number() OVER (ORDER BY s.SNo, p.o, t.ToryoNo, m.maisu), p.PID, m.maisu,
    ROUND((1.0 + 0.3 * m.maisu) * (1.1 - 0.1 * s.SNo) + p.bk + 0.1 * (t.ToryoNo - 1), 2), s.SID, t.Toryo
FROM M_Syasyu s, p, M_Toryo t, m
ORDER BY 1;

-- 材料費係数・割増係数: 行 1～6 が設定画面の 6 項目、行 0 は表示しない (FrmSetting1.vb)。Keisu は Single (Mono.Data.Sqlite は REAL を Single で返す)
CREATE TABLE PZairyohi (
    ZairyoNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Keisu REAL,
    PSyurui VARCHAR(30)
);
INSERT INTO PZairyohi (Keisu, PSyurui) SELECT zk, 塗装種類 FROM p ORDER BY o;

CREATE TABLE Zairyo_warimasi (
    WzrimasiNo INTEGER PRIMARY KEY AUTOINCREMENT,
    PSyurui VARCHAR(30),
    Keisu REAL
);
INSERT INTO Zairyo_warimasi (PSyurui, Keisu) SELECT 塗装種類, wk FROM p ORDER BY o;

-- 低隠蔽塗料加算: Syu = PPKubun.PPanel、Bui = ﾙｰﾌ / ﾙｰﾌ以外、チェック時は 加算指数 / 加算指数
CREATE TABLE TeiInpeiDB (
    TeiinpeiNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Bui VARCHAR(10),
    Sisu VARCHAR(3),
    Syu VARCHAR(10)
);
INSERT INTO TeiInpeiDB (Bui, Sisu, Syu) VALUES
    ('加算指数', '0.5', '加算指数'),
    ('ﾙｰﾌ', '0.6', '鋼板'), ('ﾙｰﾌ以外', '0.4', '鋼板'),
    ('ﾙｰﾌ', '0.5', '樹脂'), ('ﾙｰﾌ以外', '0.3', '樹脂'),
    ('ﾙｰﾌ', '0.7', 'アルミ'), ('ﾙｰﾌ以外', '0.5', 'アルミ');

CREATE TABLE M_2Tone (
    ToNo DOUBLE PRIMARY KEY,
    Tone VARCHAR(5),
    sisu VARCHAR(255),
    Maisu SMALLINT
);
INSERT INTO M_2Tone (ToNo, Tone, sisu, Maisu)
WITH RECURSIVE m(Maisu) AS (SELECT 1 UNION ALL SELECT Maisu + 1 FROM m WHERE Maisu < 5)
SELECT t.o * 10 + m.Maisu, t.Tone, printf('%.2f', t.k * m.Maisu), m.Maisu
FROM (SELECT 1 AS o, '2ﾄｰﾝ' AS Tone, 0.6 AS k UNION ALL SELECT 2, '3ﾄｰﾝ', 0.9) t, m
ORDER BY 1;

-- 2コートソリッド加算: Bui = 加算指数 / ﾙｰﾌ / ﾙｰﾌ以外
CREATE TABLE SoridTone (
    SoridNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Sisu VARCHAR(3),
    Bui VARCHAR(10)
);
INSERT INTO SoridTone (Sisu, Bui) VALUES ('0.3', '加算指数'), ('0.5', 'ﾙｰﾌ'), ('0.3', 'ﾙｰﾌ以外');

-- 板金指数: 面積 1～40 (100 cm2 単位) ごとに Rank A・B・C (dlgBankin.vb)
CREATE TABLE M_BankinSisu (
    BPSNo DOUBLE PRIMARY KEY,
    Area DOUBLE,
    Rank VARCHAR(255),
    sisu DOUBLE
);
INSERT INTO M_BankinSisu (BPSNo, Area, Rank, sisu)
WITH RECURSIVE a(Area) AS (SELECT 1 UNION ALL SELECT Area + 1 FROM a WHERE Area < 40)
SELECT (a.Area - 1) * 3 + r.o, a.Area, r.Rank, ROUND((0.5 + 0.1 * a.Area) * r.k, 2)
FROM a, (SELECT 1 AS o, 'A' AS Rank, 1.0 AS k UNION ALL SELECT 2, 'B', 1.3 UNION ALL SELECT 3, 'C', 1.6) r
ORDER BY 1;

-- ドアサッシュ・ボディストライプ: 枚数 Mai 1～4
CREATE TABLE SasyuDB (
    SyasyuNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Mai INTEGER,
    Sisu VARCHAR(4)
);
INSERT INTO SasyuDB (Mai, Sisu) VALUES (1, '0.30'), (2, '0.60'), (3, '0.90'), (4, '1.20');

CREATE TABLE Sutoraip (
    SutoraipNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Mai INTEGER,
    Sisu VARCHAR(4)
);
INSERT INTO Sutoraip (Mai, Sisu) VALUES (1, '0.40'), (2, '0.80'), (3, '1.20'), (4, '1.60');

CREATE TABLE SeelingDB (
    SheelingNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Sisu VARCHAR(3)
);
INSERT INTO SeelingDB (Sisu) VALUES ('0.2');

CREATE TABLE WaxDB (
    WaxNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Sisu VARCHAR(3)
);
INSERT INTO WaxDB (Sisu) VALUES ('0.3');

CREATE TABLE BoothDB (
    BoothNo INTEGER PRIMARY KEY AUTOINCREMENT,
    Sisu VARCHAR(3)
);
INSERT INTO BoothDB (Sisu) VALUES ('1.0');

-- 内板骨格: 行 0～6 が dlgNaiban のボタン 1～7。Jyouyou = 乗用、Keijidousya = 軽自動車
CREATE TABLE NaibanPaintDB (
    NaiID INTEGER PRIMARY KEY AUTOINCREMENT,
    Bui VARCHAR(255),
    Jyouyou DOUBLE,
    Keijidousya DOUBLE,
    Naiyo VARCHAR(255),
    [Memo] VARCHAR(255)
);
INSERT INTO NaibanPaintDB (Bui, Jyouyou, Keijidousya, Naiyo, [Memo]) VALUES
    ('エンジンルーム', 6.0, 4.8, '内側', 'エプロン・ダッシュパネル含む'),
    ('トランクルーム', 5.0, 4.0, '内側', 'リアフロア含む'),
    ('フロントドア', 1.5, 1.2, '内板', '1枚当たり'),
    ('リアドア', 1.5, 1.2, '内板', '1枚当たり'),
    ('ボンネット', 1.8, 1.4, '裏側', NULL),
    ('トランクリッド', 1.6, 1.3, '裏側', 'バックドアも同じ'),
    ('ピラー', 1.0, 0.8, '内側', '1本当たり');

CREATE TABLE BampaBetuchyousyoku (
    BetuP DOUBLE PRIMARY KEY,
    Iro VARCHAR(255),
    sisu1 DOUBLE,
    sisu2 DOUBLE
);
INSERT INTO BampaBetuchyousyoku VALUES (1, 'ソリッド', 0.5, 0.3), (2, 'メタリック', 0.8, 0.5), (3, 'パール', 1.0, 0.7);

-- 行 0 = 標準、1 = 絞、2 = 固定傷 (dlgBampa.vb はこの順に読む)
CREATE TABLE BampaJyoukenDB (
    BPNo DOUBLE PRIMARY KEY,
    Ku VARCHAR(255),
    Sisu DOUBLE
);
INSERT INTO BampaJyoukenDB VALUES (1, '標準', 0.5), (2, '絞', 0.3), (3, '固定傷', 1.0);

CREATE TABLE BampaTantaiDB (
    BPTNo DOUBLE PRIMARY KEY,
    Colr VARCHAR(255),
    Sisu DOUBLE
);
INSERT INTO BampaTantaiDB (BPTNo, Colr, Sisu) SELECT o + 1, 塗装種類, tk FROM p ORDER BY o;

-- バンパー塗装指数: Sagyo x = 新品・s = 変形/外傷、Syasyu 普通/小型/軽自、Syokusyu = 塗装種類、Naiyou 一色/黒ﾗｲﾝ/二色 (dlgBampa.vb)
CREATE TABLE BanpaDB (
    BmpNo DOUBLE PRIMARY KEY,
    Naiyou VARCHAR(255),
    Sagyo VARCHAR(255),
    Sisu DOUBLE,
    Syasyu VARCHAR(255),
    Syokusyu VARCHAR(255)
);
INSERT INTO BanpaDB (BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu)
SELECT row_number() OVER (ORDER BY g.o, y.o, p.o, n.o), n.Naiyou, g.Sagyo, ROUND(y.k + g.k + p.bk + n.k, 2), y.Syasyu, p.塗装種類
FROM (SELECT 1 AS o, 'x' AS Sagyo, 0.0 AS k UNION ALL SELECT 2, 's', 0.5) g,
    (SELECT 1 AS o, '普通' AS Syasyu, 3.0 AS k UNION ALL SELECT 2, '小型', 2.7 UNION ALL SELECT 3, '軽自', 2.4) y,
    p,
    (SELECT 1 AS o, '一色' AS Naiyou, 0.0 AS k UNION ALL SELECT 2, '黒ﾗｲﾝ', 0.3 UNION ALL SELECT 3, '二色', 0.6) n
ORDER BY 1;
