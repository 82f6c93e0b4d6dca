-- The small sample school a new database starts from. Dates fall in the school year of today
-- (April to March), the year given by the date three months back.
CREATE TEMP VIEW Y AS SELECT CAST(strftime('%Y', 'now', 'localtime', '-3 months') AS INTEGER) AS Nendo;
INSERT INTO M_SYSTEM SELECT Nendo FROM Y;
-- Teacher kinds (TeacherKbn): 1 総合, 2 担任者, 3 専科, 4 全校管理.
INSERT INTO M_SENSEI VALUES ('T001', '山田 花子', '1', '1', 1, 'C11', 3, 1);
INSERT INTO M_SENSEI VALUES ('T002', '佐藤 一郎', '4', '1', 0, '', 3, 1);
INSERT INTO M_SENSEI VALUES ('T003', '鈴木 次郎', '2', '1', 2, 'C21', 2, 0);
INSERT INTO M_CLASS VALUES ('C11', 1, '1', '1', 'T001');
INSERT INTO M_CLASS VALUES ('C12', 1, '2', '1', 'T001');
INSERT INTO M_CLASS VALUES ('C21', 2, '1', '1', 'T003');
INSERT INTO M_JIDO VALUES ('J001', 'C11', '青木 明', 0);
INSERT INTO M_JIDO VALUES ('J002', 'C11', '石井 優', 1);
INSERT INTO M_JIDO VALUES ('J003', 'C12', '上田 健', 0);
INSERT INTO M_JIDO VALUES ('J004', 'C21', '江藤 葵', 0);
INSERT INTO M_GAKI VALUES (3, 1, '0401', '0831');
INSERT INTO M_GAKI VALUES (3, 2, '0901', '1231');
INSERT INTO M_GAKI VALUES (3, 3, '0101', '0331');
INSERT INTO M_GAKI VALUES (2, 1, '0401', '0930');
INSERT INTO M_GAKI VALUES (2, 2, '1001', '0331');
INSERT INTO M_YOTEI SELECT 'T001', Nendo, Nendo || '0408', '始業式', 0 FROM Y;
INSERT INTO M_YOTEI SELECT 'T001', Nendo, Nendo || '0429', '昭和の日', 1 FROM Y;
INSERT INTO M_YOTEI SELECT 'T001', Nendo, Nendo || '0720', '終業式', 0 FROM Y;
INSERT INTO M_YOTEI SELECT 'T001', Nendo, Nendo || '1103', '文化の日', 1 FROM Y;
INSERT INTO M_YOTEI SELECT 'T001', Nendo, (Nendo + 1) || '0325', '修了式', 0 FROM Y;
INSERT INTO M_YOTEI SELECT 'T001', Nendo, strftime('%Y%m10', 'now', 'localtime'), '校内研修', 0 FROM Y;
INSERT INTO M_YOTEI SELECT 'T002', Nendo, Nendo || '0415', '職員会議', 0 FROM Y;
