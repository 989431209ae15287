-- THD.mdb as SQLite: tables of THDDataSet and the code's SQL, with the grades, weeks and a unit or two of every grade's curriculum, which the lesson forms pick from.

CREATE TABLE T_mmhrat_mg (
  Id_T INTEGER PRIMARY KEY,
  Al_WHdah TEXT,
  MHaRah TEXT
);

CREATE TABLE Tab_Local (
  Loc_id INTEGER PRIMARY KEY,
  Local_N TEXT
);

CREATE TABLE Tab_Report (
  name_Repo TEXT,
  asm_r TEXT,
  noa TEXT,
  "ترتيب" INTEGER,
  MRhalh INTEGER
);

CREATE TABLE Tab_SAF (
  alsaf TEXT PRIMARY KEY NOT NULL,
  MsLsL INTEGER,
  Mrhalah TEXT
);

CREATE TABLE Tab_Steps_MharaT (
  T_id INTEGER PRIMARY KEY,
  Whdah TEXT,
  Mharah TEXT,
  Steps_Fn TEXT,
  Steps_Tal TEXT
);

CREATE TABLE TH_EHma (
  EHma_id INTEGER PRIMARY KEY,
  EHma_Name TEXT
);

CREATE TABLE TH_HDF (
  HDF_id INTEGER PRIMARY KEY,
  NoA_HDF TEXT,
  HDF TEXT,
  TgWeM_HDF TEXT
);

CREATE TABLE TH_SLoob (
  SLoob_id INTEGER PRIMARY KEY,
  SLoob TEXT,
  NoA_SLoob TEXT
);

CREATE TABLE TH_TNdem (
  TNdem_id INTEGER PRIMARY KEY,
  TNdem_Name TEXT
);

CREATE TABLE TH_Tools (
  Tools_id INTEGER PRIMARY KEY,
  Tools_Name TEXT
);

CREATE TABLE Twzia_mnhj (
  Twzia_id INTEGER PRIMARY KEY,
  MsLsL INTEGER,
  date_in TEXT,
  date_to TEXT,
  alWeek TEXT,
  alWHDAH TEXT,
  alMharh TEXT,
  alSAF TEXT,
  alfslDrase TEXT
);

CREATE TABLE Twzia_mnhj_Mg (
  Twzia_id INTEGER PRIMARY KEY,
  MsLsL INTEGER,
  date_in TEXT,
  date_to TEXT,
  alWeek TEXT,
  alWHDAH TEXT,
  alMharh TEXT,
  alWHDAH2 TEXT,
  alMharh2 TEXT,
  alWHDAH3 TEXT,
  alMharh3 TEXT,
  alWHDAH4 TEXT,
  alMharh4 TEXT,
  alWHDAH5 TEXT,
  alMharh5 TEXT,
  alSAF TEXT
);

CREATE TABLE THDEER (
  TH_id INTEGER PRIMARY KEY,
  FslDrasee TEXT,
  SAF TEXT,
  Whdah TEXT,
  Mharah TEXT,
  Hdf_mh TEXT,
  Hdf_bd TEXT,
  Hdf_marf TEXT,
  LLoc_Th TEXT,
  Tndeem_th TEXT,
  Tools_th TEXT,
  Ehmaa_th TEXT,
  Esloob_th TEXT,
  mLhdh TEXT,
  Strps_fni TEXT,
  Img_1 TEXT,
  Img_2 TEXT,
  Tgwim TEXT,
  mhamHom TEXT
);

CREATE TABLE THDEER_mgr (
  TH_id INTEGER PRIMARY KEY,
  FslDrasee TEXT,
  MAdah TEXT,
  Whdah TEXT,
  Mharah TEXT,
  Hdf_mh TEXT,
  Hdf_bd TEXT,
  Hdf_marf TEXT,
  LLoc_Th TEXT,
  Tndeem_th TEXT,
  Tools_th TEXT,
  Ehmaa_th TEXT,
  Esloob_th TEXT,
  mLhdh TEXT,
  Strps_fni TEXT,
  Img_1 TEXT,
  Img_2 TEXT,
  Tgwim TEXT,
  mhamHom TEXT
);

CREATE TABLE Twzia_mnhj_eb (
  Twzia_id INTEGER PRIMARY KEY,
  num_week INTEGER,
  date_in TEXT,
  date_to TEXT,
  alWeek TEXT,
  alWHDAH TEXT,
  alMharh TEXT,
  alSAF TEXT,
  alfslDrase TEXT,
  add_hsah TEXT
);

CREATE TABLE Twzia_mnhj_mot (
  Twzia_id INTEGER PRIMARY KEY,
  num_week INTEGER,
  date_in TEXT,
  date_to TEXT,
  alWeek TEXT,
  alWHDAH TEXT,
  alMharh TEXT,
  alSAF TEXT,
  alfslDrase TEXT,
  add_hsah TEXT
);

CREATE TABLE Manhag_eb (
  MsLsL INTEGER,
  alSAF TEXT,
  alWHDAH TEXT,
  alMharh TEXT
);

CREATE TABLE Manhag_motawst (
  MsLsL INTEGER,
  alSAF TEXT,
  alWHDAH TEXT,
  alMharh TEXT
);

CREATE TABLE Tab_Week (
  num_week INTEGER PRIMARY KEY,
  name_week TEXT
);

INSERT INTO Tab_SAF (alsaf, MsLsL, Mrhalah) VALUES
  ('الصف الأول الابتدائي', 1, 'ابتدائي'),
  ('الصف الثاني الابتدائي', 2, 'ابتدائي'),
  ('الصف الثالث الابتدائي', 3, 'ابتدائي'),
  ('الصف الرابع الابتدائي', 4, 'ابتدائي'),
  ('الصف الخامس الابتدائي', 5, 'ابتدائي'),
  ('الصف السادس الابتدائي', 6, 'ابتدائي'),
  ('الصف الأول المتوسط', 7, 'متوسط'),
  ('الصف الثاني المتوسط', 8, 'متوسط'),
  ('الصف الثالث المتوسط', 9, 'متوسط');

INSERT INTO Tab_Week (num_week, name_week) VALUES
  (1, 'الأسبوع الأول'),
  (2, 'الأسبوع الثاني'),
  (3, 'الأسبوع الثالث'),
  (4, 'الأسبوع الرابع'),
  (5, 'الأسبوع الخامس'),
  (6, 'الأسبوع السادس'),
  (7, 'الأسبوع السابع'),
  (8, 'الأسبوع الثامن'),
  (9, 'الأسبوع التاسع'),
  (10, 'الأسبوع العاشر'),
  (11, 'الأسبوع الحادي عشر'),
  (12, 'الأسبوع الثاني عشر'),
  (13, 'الأسبوع الثالث عشر');

INSERT INTO Manhag_eb (MsLsL, alSAF, alWHDAH, alMharh) VALUES
  (1, 'الصف الأول الابتدائي', 'الجري', 'الجري في خط مستقيم'),
  (1, 'الصف الأول الابتدائي', 'الجري', 'الجري مع تغيير الاتجاه'),
  (2, 'الصف الأول الابتدائي', 'الوثب', 'الوثب من الثبات'),
  (2, 'الصف الأول الابتدائي', 'الوثب', 'الوثب من الحركة'),
  (3, 'الصف الأول الابتدائي', 'الرمي واللقف', 'رمي الكرة باليدين'),
  (3, 'الصف الأول الابتدائي', 'الرمي واللقف', 'لقف الكرة باليدين'),
  (1, 'الصف الثاني الابتدائي', 'الجري', 'الجري المتعرج'),
  (1, 'الصف الثاني الابتدائي', 'الجري', 'الجري مع الوقوف المفاجئ'),
  (2, 'الصف الثاني الابتدائي', 'الوثب', 'الوثب على قدم واحدة'),
  (2, 'الصف الثاني الابتدائي', 'الوثب', 'الحجل'),
  (1, 'الصف الثالث الابتدائي', 'التوازن', 'المشي على خط'),
  (1, 'الصف الثالث الابتدائي', 'التوازن', 'الوقوف على قدم واحدة'),
  (2, 'الصف الثالث الابتدائي', 'الرمي واللقف', 'رمي الكرة بيد واحدة'),
  (2, 'الصف الثالث الابتدائي', 'الرمي واللقف', 'لقف الكرة المرتدة'),
  (1, 'الصف الرابع الابتدائي', 'كرة القدم', 'دحرجة الكرة بالقدم'),
  (1, 'الصف الرابع الابتدائي', 'كرة القدم', 'التمرير بباطن القدم'),
  (2, 'الصف الرابع الابتدائي', 'الجمباز', 'الدحرجة الأمامية'),
  (2, 'الصف الرابع الابتدائي', 'الجمباز', 'الدحرجة الجانبية'),
  (1, 'الصف الخامس الابتدائي', 'كرة السلة', 'تنطيط الكرة'),
  (1, 'الصف الخامس الابتدائي', 'كرة السلة', 'التمريرة الصدرية'),
  (2, 'الصف الخامس الابتدائي', 'ألعاب القوى', 'البدء العالي'),
  (2, 'الصف الخامس الابتدائي', 'ألعاب القوى', 'العدو'),
  (1, 'الصف السادس الابتدائي', 'كرة الطائرة', 'التمرير من أعلى'),
  (1, 'الصف السادس الابتدائي', 'كرة الطائرة', 'الإرسال من أسفل'),
  (2, 'الصف السادس الابتدائي', 'كرة اليد', 'التمرير الكرباجي'),
  (2, 'الصف السادس الابتدائي', 'كرة اليد', 'التصويب من الثبات');

INSERT INTO Manhag_motawst (MsLsL, alSAF, alWHDAH, alMharh) VALUES
  (1, 'الصف الأول المتوسط', 'كرة القدم', 'التمرير بباطن القدم'),
  (1, 'الصف الأول المتوسط', 'كرة القدم', 'استقبال الكرة'),
  (2, 'الصف الأول المتوسط', 'كرة السلة', 'التمريرة الصدرية'),
  (2, 'الصف الأول المتوسط', 'كرة السلة', 'تنطيط الكرة'),
  (3, 'الصف الأول المتوسط', 'ألعاب القوى', 'البدء المنخفض'),
  (3, 'الصف الأول المتوسط', 'ألعاب القوى', 'الوثب الطويل'),
  (1, 'الصف الثاني المتوسط', 'كرة الطائرة', 'التمرير من أعلى'),
  (1, 'الصف الثاني المتوسط', 'كرة الطائرة', 'الإرسال من أسفل'),
  (2, 'الصف الثاني المتوسط', 'كرة اليد', 'التمرير الكرباجي'),
  (2, 'الصف الثاني المتوسط', 'كرة اليد', 'التصويب من الثبات'),
  (1, 'الصف الثالث المتوسط', 'كرة القدم', 'المراوغة'),
  (1, 'الصف الثالث المتوسط', 'كرة القدم', 'التصويب بوجه القدم'),
  (2, 'الصف الثالث المتوسط', 'الجمباز', 'الوقوف على اليدين'),
  (2, 'الصف الثالث المتوسط', 'الجمباز', 'العجلة البشرية');

INSERT INTO T_mmhrat_mg (Al_WHdah, MHaRah) VALUES
  ('كرة القدم', 'التمرير بباطن القدم'),
  ('كرة القدم', 'الجري بالكرة'),
  ('كرة السلة', 'التصويب السلمي'),
  ('كرة السلة', 'المحاورة'),
  ('كرة الطائرة', 'الضرب الساحق'),
  ('كرة الطائرة', 'حائط الصد'),
  ('اللياقة البدنية', 'تمرينات التحمل'),
  ('اللياقة البدنية', 'تمرينات المرونة');
