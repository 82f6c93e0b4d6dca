-- The school database of the stand-ins (SQLite), the tables they read and write.
CREATE TABLE M_SYSTEM (Nendo INTEGER);
CREATE TABLE M_SENSEI (TeacherId TEXT PRIMARY KEY, TeacherNm TEXT, TeacherKbn TEXT, ClassKbn TEXT, Nen INTEGER, ClassId TEXT, Gakisei INTEGER, OpenFlg INTEGER);
CREATE TABLE M_CLASS (ClassId TEXT PRIMARY KEY, Nen INTEGER, Kumi TEXT, ClassKbn TEXT, TeacherId TEXT);
CREATE TABLE M_JIDO (JidoId TEXT PRIMARY KEY, ClassId TEXT, JidoNm TEXT, KojinFlg INTEGER);
CREATE TABLE M_GAKI (Gakisei INTEGER, Gaki INTEGER, FromMD TEXT, ToMD TEXT, PRIMARY KEY (Gakisei, Gaki));
CREATE TABLE M_YOTEI (TeacherId TEXT, Nendo INTEGER, datDate TEXT, Yotei TEXT, KyujitsuFlg INTEGER, PRIMARY KEY (TeacherId, datDate));
CREATE TABLE M_PRINT_DEFAULT (TeacherId TEXT, Title TEXT, S01 TEXT, PRIMARY KEY (TeacherId, Title));
CREATE TABLE D_SYUSSEKI_D (ClassId TEXT, datDate TEXT, JugyoFlg INTEGER, PRIMARY KEY (ClassId, datDate));
CREATE TABLE D_JIDO_INFO (JidoId TEXT, Nendo INTEGER, Gaki INTEGER, JugyoNissu INTEGER, PRIMARY KEY (JidoId, Nendo, Gaki));
-- The class-hours list (part 2). A plan is one of a teacher's weekly plans: Syubetu 1 the
-- teacher's plan (Id ''), 2 a class's copy (Id the ClassId), 3 a pupil's own (Id the JidoId).
-- Its subjects (sub-subjects name their subject in OyaSeqNo, 0 for a subject), its standard hours
-- per subject and month (Tuki 1-12), its lessons held (one per date and period), and the hours
-- a lesson counts in each of a teacher's periods.
CREATE TABLE M_JD_SUBJECT (TeacherId TEXT, Syubetu INTEGER, Id TEXT, SubjectSeqNo INTEGER, OyaSeqNo INTEGER, SubjectNm TEXT, KeiHyojiFlg INTEGER, PRIMARY KEY (TeacherId, Syubetu, Id, SubjectSeqNo));
CREATE TABLE D_JD_JISUU (TeacherId TEXT, Syubetu INTEGER, Id TEXT, SubjectSeqNo INTEGER, Tuki INTEGER, Jisu REAL, PRIMARY KEY (TeacherId, Syubetu, Id, SubjectSeqNo, Tuki));
CREATE TABLE D_JD_SYUUAN (TeacherId TEXT, Syubetu INTEGER, Id TEXT, datDate TEXT, Period INTEGER, SubjectSeqNo INTEGER, PRIMARY KEY (TeacherId, Syubetu, Id, datDate, Period));
CREATE TABLE M_TC_PERIOD (TeacherId TEXT, Period INTEGER, Jisu REAL, PRIMARY KEY (TeacherId, Period));
