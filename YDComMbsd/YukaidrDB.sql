-- YukaidrDB: the tables and columns that the selection screen reads.
-- Dates are yyyyMMdd numbers, months yyyyMM numbers.

-- 事業所台帳マスター
CREATE TABLE M001_JgyBase (
    JgyNo TEXT PRIMARY KEY,
    JgyMei TEXT,
    PostCD TEXT,
    Address TEXT,
    Telephone TEXT,
    Fax TEXT,
    KanriPost TEXT,
    KanriMei TEXT
);

-- 都道府県マスター
CREATE TABLE M002_Todoufuken (
    TodoufukenCD TEXT PRIMARY KEY,
    KenMeiKanji TEXT
);

-- サービス種類マスター
CREATE TABLE M102_SvcSyurui (
    SvcSyuruiCD TEXT PRIMARY KEY,
    SvcSyuruiMei TEXT
);

-- 受給者履歴
CREATE TABLE T022_JkyBase (
    JkyID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    JkySei TEXT,
    JkyNa TEXT,
    JkySeiKana TEXT,
    JkyNaKana TEXT,
    JkySex INTEGER,
    JidouFlg INTEGER,
    JidouSei TEXT,
    JidouNa TEXT,
    JidouSeiKana TEXT,
    JidouNaKana TEXT,
    JidouSex INTEGER,
    PRIMARY KEY (JkyID, FromDay)
);

-- 支給管理台帳
CREATE TABLE T024_Shikyuu (
    ShikyuuKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    JkyID INTEGER,
    TodoufukenCD TEXT,
    JkySyoNo TEXT,
    ShiharaiHouhou INTEGER,
    PRIMARY KEY (ShikyuuKanriID, FromDay)
);

-- 集計基本（請求の集計）
CREATE TABLE T201_SM_Kihon (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    Month INTEGER,
    Sm_HiyouSum INTEGER,
    Sm_SeikyuuGaku INTEGER,
    Sm_TkTaiSeikyuu INTEGER,
    Sm_DecRyoFtn INTEGER,
    Sm_JoseiSeikyuu INTEGER,
    PRIMARY KEY (ShikyuuKanriID, JgyNo, Month)
);

-- 集計（サービス種類別）
CREATE TABLE T204_SM_Syukei (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    Month INTEGER,
    SvcSyuruiCD TEXT
);
