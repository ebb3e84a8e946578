-- DataDN\BasicData.mdb : 基本マスタ・自社情報・印刷設定 (002 frmMain・frmSetting1・frmKokyaku・frmSakusei・frmPaintMain・frmMPrev)
CREATE TABLE M_TKesyo (
    KesyoNo DOUBLE PRIMARY KEY,
    Kesyo VARCHAR(255)
);
INSERT INTO M_TKesyo VALUES (1, '様'), (2, '殿'), (3, '御中'), (4, '先生');

-- Knum 'A' = 整備、'B' = その他 (frmSetting1.2.vb)
CREATE TABLE tblHiyou (
    Num DOUBLE PRIMARY KEY,
    Knum VARCHAR(255),
    部品名 VARCHAR(255),
    分類 VARCHAR(255)
);
INSERT INTO tblHiyou VALUES
    (1, 'A', '車検代行料', '整備'),
    (2, 'A', '法定点検整備料', '整備'),
    (3, 'A', 'エンジンオイル交換', '整備'),
    (4, 'B', '代車費用', 'その他'),
    (5, 'B', 'レッカー代', 'その他'),
    (6, 'B', '廃棄物処理費', 'その他');

CREATE TABLE M_TTitle (
    TitleNo DOUBLE PRIMARY KEY,
    表題 VARCHAR(255),
    Bun VARCHAR(255)
);
INSERT INTO M_TTitle VALUES
    (1, '御見積書', '下記の通り御見積申し上げます。'),
    (2, '御請求書', '下記の通り御請求申し上げます。'),
    (3, '納品書', '下記の通り納品致しました。');

-- 自社情報: 見本の架空の会社 (frmMPrev は行 0 の文字列の列を NULL なしで読む)
CREATE TABLE Jisya_Jyouhou (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    JNo INTEGER,
    Coment VARCHAR(255),
    Jisyamei VARCHAR(255),
    JJyusyo VARCHAR(255),
    JTEL VARCHAR(255),
    JFAX VARCHAR(255),
    Ginkou VARCHAR(255),
    Siten VARCHAR(255),
    MiseNo VARCHAR(255),
    Kouza VARCHAR(255),
    KozaNo VARCHAR(255),
    KozaName VARCHAR(255),
    MstrRate INTEGER,
    Zeiritu VARCHAR(255),
    KozaPrint YESNO,
    math_kurai INTEGER,
    math_round INTEGER,
    sZei_round INTEGER,
    PaintRate INTEGER,
    JPost VARCHAR(255)
);
INSERT INTO Jisya_Jyouhou (JNo, Coment, Jisyamei, JJyusyo, JTEL, JFAX, Ginkou, Siten, MiseNo, Kouza, KozaNo, KozaName,
    MstrRate, Zeiritu, KozaPrint, math_kurai, math_round, sZei_round, PaintRate, JPost)
VALUES (1, '毎度ありがとうございます。', '見本自動車整備株式会社（架空）', '東京都見本区架空町1-2-3',
    '03-0000-0000', '03-0000-0001', '見本銀行', '架空支店', '000', '普通', '0000000', 'ミホンジドウシャセイビ（カ）',
    8000, '10', -1, 0, 0, 0, 8000, '000-0000');

CREATE TABLE HikazeiDB (
    HZNo INTEGER PRIMARY KEY,
    Koumoku VARCHAR(255),
    kingaku INTEGER
);
INSERT INTO HikazeiDB VALUES (1, '自賠責保険料', 17650), (2, '自動車重量税', 16400), (3, '印紙代', 1800), (4, 'リサイクル預託金', 10000);

-- MekarID は frmSetting1.2.vb の追加と同じく "M" & (MekarNo - 1)、メーカー は CarSet.mdb M_TCarSec.Name と合わせる
CREATE TABLE M_TMaker (
    MekarNo INTEGER PRIMARY KEY,
    MekarID VARCHAR(255),
    [メーカー] VARCHAR(255)
);
INSERT INTO M_TMaker VALUES (1, 'M0', 'トヨタ'), (2, 'M1', '日産'), (3, 'M2', 'ホンダ'), (4, 'M3', 'マツダ'), (5, 'M4', 'スズキ'), (6, 'M5', 'ダイハツ');

-- 修理・板金・分解板金 は板金指数、修正・計測修正 は骨格修正を開く (frmSakusei.2.vb)
CREATE TABLE M_Sagyo (
    SGNo INTEGER PRIMARY KEY,
    Sagyo VARCHAR(255)
);
INSERT INTO M_Sagyo VALUES (1, '取替'), (2, '脱着'), (3, '修理'), (4, '板金'), (5, '分解板金'), (6, '修正'), (7, '計測修正'), (8, '調整');

CREATE TABLE [M_TRegistPlace ] (
    TNo DOUBLE PRIMARY KEY,
    Touroku VARCHAR(255)
);
INSERT INTO [M_TRegistPlace ] VALUES (1, '品川'), (2, '練馬'), (3, '足立'), (4, '多摩'), (5, '横浜'), (6, '大阪');

CREATE TABLE M_BI (
    BINo INTEGER PRIMARY KEY,
    bui VARCHAR(255)
);
INSERT INTO M_BI VALUES (1, '右'), (2, '左'), (3, '左右'), (4, 'フロント'), (5, 'リア'), (6, 'センター');

CREATE TABLE M_TPKoukino (
    KokinoNo DOUBLE PRIMARY KEY,
    高機能塗装 VARCHAR(255)
);
INSERT INTO M_TPKoukino VALUES (1, 'なし'), (2, '耐擦り傷クリア'), (3, '撥水クリア');

-- 塗装種類 は PartDB.mdb の PZairyohi・Zairyo_warimasi・BampaTantaiDB・BanpaDB と、PID は M_KihonSisu.Iro と合わせる
CREATE TABLE M_TPSyurui (
    PaintNo INTEGER PRIMARY KEY,
    塗装種類 VARCHAR(255),
    PID VARCHAR(255)
);
INSERT INTO M_TPSyurui VALUES
    (1, 'ソリッド', 'P01'), (2, 'メタリック', 'P02'), (3, '2ｺｰﾄﾊﾟｰﾙ', 'P03'), (4, '3ｺｰﾄﾊﾟｰﾙ', 'P04'),
    (5, '2ｺｰﾄﾏｲｶ', 'P05'), (6, '3ｺｰﾄﾏｲｶ', 'P06'), (7, 'その他', 'P07');

-- NMin・NMax は元号の最初と最後の年 (元号年)、今の元号の NMax は NULL (frmKokyaku.4.vb は Item(2) を下限、Item(3) を上限に読む)
CREATE TABLE T_Nengo (
    Nengo VARCHAR(255),
    NGNo INTEGER,
    NMin INTEGER,
    NMax INTEGER
);
INSERT INTO T_Nengo VALUES ('昭和', 1, 1, 64), ('平成', 2, 1, 31), ('令和', 3, 1, NULL);

CREATE TABLE tblPrintSetting (
    PrintSetNo INTEGER PRIMARY KEY,
    SelectFont YESNO,
    SelectMGyou YESNO,
    SelectMHikae YESNO,
    SelectPaintHikae YESNO,
    SelectPaintPrint YESNO,
    SelectSisu YESNO,
    SelectBank YESNO
);
INSERT INTO tblPrintSetting VALUES (1, 0, 0, 0, 0, 0, 0, -1);
