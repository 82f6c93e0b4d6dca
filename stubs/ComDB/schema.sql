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
