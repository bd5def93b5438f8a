-- Seed rows for the stand-in database (stubs/start.sh), in place of the rest of the suite that
-- fills it: two providers, three prefectures, four recipients billed two months back.
INSERT INTO M001_JgyBase VALUES
 ('1310000001', 'ひまわり児童デイサービス', '160-0023', '東京都新宿区西新宿1-1-1', '03-1234-5678', '03-1234-5679', '管理者', '山田　太郎'),
 ('1410000002', 'あおぞら療育センター', '220-0011', '神奈川県横浜市西区高島2-2-2', '045-987-6543', ' - - ', '施設長', '佐藤　花子');
INSERT INTO M002_Todoufuken VALUES ('13', '東京都'), ('14', '神奈川県'), ('27', '大阪府');
INSERT INTO M102_SvcSyurui VALUES ('61', '児童発達支援'), ('63', '放課後等デイサービス');

INSERT INTO T022_JkyBase VALUES
 (1, 20150401, 20200331, '鈴木', '一朗', 'スズキ', 'イチロウ', 0, 0, NULL, NULL, NULL, NULL, NULL),
 (1, 20200401, 99991231, '鈴木', '一郎', 'スズキ', 'イチロウ', 0, 1, '鈴木', '健太', 'スズキ', 'ケンタ', 0),
 (2, 20200401, 99991231, '田中', '美咲', 'タナカ', 'ミサキ', 1, 1, '田中', 'さくら', 'タナカ', 'サクラ', 1),
 (3, 20200401, 99991231, '高橋', '優子', 'タカハシ', 'ユウコ', 1, 0, NULL, NULL, NULL, NULL, NULL),
 (4, 20200401, 99991231, '伊藤', '誠', 'イトウ', 'マコト', 0, 1, '伊藤', '陽菜', 'イトウ', 'ヒナ', 1);
INSERT INTO T024_Shikyuu VALUES
 (101, 20200401, 99991231, 1, '13', '1300000011', 1),
 (102, 20200401, 99991231, 2, '13', '1300000022', 1),
 (103, 20200401, 99991231, 3, '13', '1300000033', 1),
 (104, 20200401, 99991231, 4, '14', '1400000044', 1);

CREATE TEMP VIEW SeedMonth AS
 SELECT CAST(strftime('%Y%m', 'now', 'localtime', 'start of month', '-2 months') AS INTEGER) AS Month;
INSERT INTO T201_SM_Kihon SELECT 101, '1310000001', Month, 50000, 44000, 1000, 5000, 0 FROM SeedMonth;
INSERT INTO T201_SM_Kihon SELECT 102, '1310000001', Month, 30000, 26000, 1000, 3000, 1000 FROM SeedMonth;
INSERT INTO T201_SM_Kihon SELECT 103, '1310000001', Month, 20000, 18000, 0, 2000, NULL FROM SeedMonth;
INSERT INTO T201_SM_Kihon SELECT 104, '1410000002', Month, 40000, 36000, 0, 4000, 0 FROM SeedMonth;
INSERT INTO T204_SM_Syukei SELECT 101, '1310000001', Month, '61' FROM SeedMonth;
INSERT INTO T204_SM_Syukei SELECT 101, '1310000001', Month, '63' FROM SeedMonth;
INSERT INTO T204_SM_Syukei SELECT 102, '1310000001', Month, '63' FROM SeedMonth;
INSERT INTO T204_SM_Syukei SELECT 102, '1310000001', Month, '63' FROM SeedMonth;
INSERT INTO T204_SM_Syukei SELECT 104, '1410000002', Month, '61' FROM SeedMonth;
