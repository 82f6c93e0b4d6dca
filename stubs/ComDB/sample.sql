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
-- The class-hours list: T001's plan, the copy of class C11 and the own plan of pupil J002 (who
-- follows C11's subjects). A lesson in periods 1-6 counts one hour, in period 7 half an hour.
INSERT INTO M_TC_PERIOD VALUES ('T001', 1, 1), ('T001', 2, 1), ('T001', 3, 1), ('T001', 4, 1), ('T001', 5, 1), ('T001', 6, 1), ('T001', 7, 0.5);
INSERT INTO M_JD_SUBJECT VALUES ('T001', 1, '', 1, 0, '国語', 0), ('T001', 1, '', 2, 0, '算数', 0), ('T001', 1, '', 3, 0, '生活単元学習', 0), ('T001', 1, '', 4, 3, '調理', 0), ('T001', 1, '', 5, 3, '栽培', 0), ('T001', 1, '', 6, 0, '自立活動', 1), ('T001', 1, '', 7, 6, 'からだ', 0), ('T001', 1, '', 8, 6, 'ことば', 0);
INSERT INTO M_JD_SUBJECT VALUES ('T001', 2, 'C11', 1, 0, '国語', 0), ('T001', 2, 'C11', 2, 0, '算数', 0), ('T001', 2, 'C11', 3, 0, '生活単元学習', 0), ('T001', 2, 'C11', 4, 3, '調理', 0), ('T001', 2, 'C11', 5, 3, '栽培', 0);
-- Standard hours, the same in each month: (Syubetu, Id, SubjectSeqNo, hours).
WITH RECURSIVE m(Tuki) AS (SELECT 1 UNION ALL SELECT Tuki + 1 FROM m WHERE Tuki < 12)
INSERT INTO D_JD_JISUU SELECT 'T001', s.column1, s.column2, s.column3, m.Tuki, s.column4 FROM m, (VALUES (1, '', 1, 16), (1, '', 2, 12), (1, '', 4, 8), (1, '', 5, 4), (1, '', 6, 2), (1, '', 7, 4), (1, '', 8, 4), (2, 'C11', 1, 12), (2, 'C11', 2, 8), (2, 'C11', 4, 8), (2, 'C11', 5, 4), (3, 'J002', 1, 6), (3, 'J002', 2, 4), (3, 'J002', 4, 4), (3, 'J002', 5, 2)) s;
-- Lessons held in the second week (Monday to Friday) of each month: (Syubetu, Id, day from
-- Monday, period, SubjectSeqNo). A week holds for the plan 国語 4, 算数 3, 調理 3, 栽培 1, 自立活動
-- 1, からだ 1 (two half hours), ことば 1; for C11 国語 3, 算数 2, 調理 2, 栽培 1; for J002 国語 1.5,
-- 算数 1, 調理 1.
WITH RECURSIVE m(k) AS (SELECT 0 UNION ALL SELECT k + 1 FROM m WHERE k < 11),
w(Mon) AS (SELECT date(Nendo || '-04-01', '+' || k || ' months', 'weekday 1', '+7 days') FROM m, Y)
INSERT INTO D_JD_SYUUAN SELECT 'T001', t.column1, t.column2, strftime('%Y%m%d', w.Mon, '+' || t.column3 || ' days'), t.column4, t.column5 FROM w, (VALUES
(1, '', 0, 1, 1), (1, '', 0, 2, 2), (1, '', 0, 3, 4), (1, '', 0, 7, 7), (1, '', 1, 1, 1), (1, '', 1, 2, 2), (1, '', 1, 3, 5), (1, '', 2, 1, 1),
(1, '', 2, 2, 8), (1, '', 2, 3, 6), (1, '', 3, 1, 2), (1, '', 3, 2, 4), (1, '', 3, 3, 4), (1, '', 4, 1, 1), (1, '', 4, 7, 7),
(2, 'C11', 0, 1, 1), (2, 'C11', 0, 2, 2), (2, 'C11', 1, 1, 1), (2, 'C11', 1, 2, 4), (2, 'C11', 2, 1, 2), (2, 'C11', 2, 2, 5), (2, 'C11', 3, 1, 1), (2, 'C11', 4, 1, 4),
(3, 'J002', 0, 1, 1), (3, 'J002', 1, 1, 2), (3, 'J002', 2, 1, 4), (3, 'J002', 3, 7, 1)) t;
