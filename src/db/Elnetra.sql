-- Elnetra.mdb as SQLite: tables of DataSet1/ElnetraDataSet and the code's SQL, with the rows the program needs to start and the custody and expense items its registers pick from.

CREATE TABLE B_student (
  student_id TEXT,
  student_B TEXT
);

CREATE TABLE SFOF (
  "المعرف" INTEGER PRIMARY KEY,
  MrhLah TEXT,
  FsLDrase TEXT,
  Saf TEXT
);

CREATE TABLE st_sofoof (
  alsaf INTEGER,
  safname TEXT,
  marhl INTEGER,
  fsolcount INTEGER,
  satrdayh INTEGER,
  sundayh INTEGER,
  mondayh INTEGER,
  tusdayh INTEGER,
  wensdayh INTEGER,
  momtaz REAL,
  vgood REAL,
  good1 REAL,
  magbool REAL,
  ektebarsh1 INTEGER,
  ektebarsh2 INTEGER,
  mekmal INTEGER,
  mnajah INTEGER,
  dmasmooh INTEGER,
  to_saf INTEGER,
  JLOS_START INTEGER,
  MAD_COUNT1 INTEGER,
  MAD_NESB REAL,
  edit_NO INTEGER,
  TESTNOW INTEGER,
  m_takhsos INTEGER,
  m_amaly INTEGER,
  is_Profession INTEGER
);

CREATE TABLE st_student (
  student_id TEXT,
  student_Name TEXT,
  SAF TEXT,
  fsl TEXT,
  Gnc TEXT,
  student_Date TEXT,
  Mrshd_student TEXT
);

CREATE TABLE st_student_Mgr (
  student_id TEXT,
  student_Name TEXT,
  SAF TEXT,
  fsl TEXT
);

CREATE TABLE Tab_chart (
  a1 TEXT,
  a2 TEXT,
  a3 TEXT,
  a4 TEXT,
  a5 TEXT,
  a6 TEXT,
  a7 TEXT,
  a8 TEXT,
  a9 TEXT,
  a10 TEXT,
  a11 TEXT,
  a12 TEXT,
  a13 TEXT,
  a14 TEXT,
  a15 TEXT,
  a16 TEXT,
  a17 TEXT,
  a18 TEXT,
  a19 TEXT,
  a20 TEXT,
  a21 TEXT,
  a22 TEXT,
  a23 TEXT,
  a24 TEXT,
  a25 TEXT,
  a26 TEXT,
  a27 TEXT,
  a28 TEXT,
  a29 TEXT,
  a30 TEXT,
  a31 TEXT,
  a32 TEXT
);

CREATE TABLE Tab_DOREE (
  Mobarah_id INTEGER,
  Team_1 TEXT,
  Team_2 TEXT,
  aldor INTEGER,
  group_team TEXT,
  Mobarah_date TEXT,
  Mobarah_Result TEXT,
  Team_winning TEXT,
  HKM_no INTEGER,
  doree_type TEXT,
  doree_type2 INTEGER
);

CREATE TABLE Tab_DOREE_SHROOT (
  Shroot_id INTEGER PRIMARY KEY,
  Shroot TEXT
);

CREATE TABLE Tab_EKTBAR (
  student_id TEXT,
  MoWdbh_1 INTEGER,
  Moshrkh_1 INTEGER,
  ektbar_f1 INTEGER,
  ektbar_f2 INTEGER,
  Ektibar_finl_fasl_1 INTEGER,
  MoWdbh_2 INTEGER,
  Moshrkh_2 INTEGER,
  ektbar_f1_2 INTEGER,
  ektbar_f2_2 INTEGER,
  Ektibar_finl_fasl_2 INTEGER
);

CREATE TABLE Tab_GMAH (
  id_Gmah INTEGER PRIMARY KEY,
  Name_Gmah TEXT NOT NULL UNIQUE,
  Countrol_my INTEGER
);

CREATE TABLE Tab_GMAH_MHam (
  ID_table INTEGER PRIMARY KEY,
  Name_gmah TEXT,
  Mohmah TEXT
);

CREATE TABLE Tab_Group (
  Group_ID TEXT,
  Name_Group TEXT
);

CREATE TABLE Tab_Halat_Mrdi (
  Halah_id INTEGER PRIMARY KEY,
  Nm_student TEXT NOT NULL,
  SAF TEXT,
  FSL TEXT,
  Phon_hom TEXT,
  Phon_job TEXT,
  Phon_jwal TEXT,
  Wsf_Hala TEXT,
  Ejra TEXT,
  Twsyat TEXT
);

CREATE TABLE Tab_Home (
  Tab_id INTEGER,
  alwzarh TEXT,
  aljehah TEXT,
  name_sch TEXT,
  name_teacher TEXT,
  name_teacher2 TEXT,
  name_teacher3 TEXT,
  name_manager TEXT,
  aam TEXT,
  MOSHREEF_name TEXT,
  MRhalh INTEGER
);

CREATE TABLE Tab_KOTAH (
  kotah_id INTEGER PRIMARY KEY,
  fsl_drase TEXT,
  N_prog TEXT,
  noa_prog TEXT,
  date_prog TEXT,
  Fiah_prog TEXT,
  locul_prog TEXT,
  do_prog INTEGER,
  No_prog INTEGER,
  Asbab_No_prog TEXT,
  Tklft_prog INTEGER
);

CREATE TABLE Tab_LIGAN (
  id_LIGAN INTEGER PRIMARY KEY,
  ID_student TEXT,
  name_stud TEXT,
  al_SAF TEXT,
  name_LgNh TEXT,
  mhmah TEXT,
  Birth_1 TEXT,
  Image_1 TEXT,
  JNSYH TEXT
);

CREATE TABLE Tab_MONTGB (
  id_Montgb INTEGER PRIMARY KEY,
  ID_student TEXT,
  name_stud TEXT,
  al_SAF TEXT,
  name_montkb TEXT,
  part_montkb TEXT,
  Birth_1 TEXT,
  Image_1 TEXT,
  JNSYH TEXT,
  MsLsl INTEGER
);

CREATE TABLE Tab_Mrhalh (
  id_Mrhalh INTEGER PRIMARY KEY,
  Name_Mrhalh TEXT
);

CREATE TABLE Tab_NshT_Dakli (
  NshT_id INTEGER PRIMARY KEY,
  ID_student TEXT,
  name_student TEXT,
  Saf TEXT,
  Playe1 TEXT,
  Playe2 TEXT
);

CREATE TABLE Tab_Number (
  "المعرف" INTEGER PRIMARY KEY,
  number INTEGER
);

CREATE TABLE Tab_Out_mshRkh (
  T_id INTEGER PRIMARY KEY,
  prog TEXT,
  Loc_prog TEXT,
  Date_prog TEXT,
  Ntijah TEXT,
  add_mshrk INTEGER,
  add_mshrk_day INTEGER,
  comunt_prog TEXT,
  Imge_1 TEXT,
  Imge_2 TEXT,
  Imge_3 TEXT,
  Imge_4 TEXT
);

CREATE TABLE Tab_PLAY_Number (
  Number_play INTEGER
);

CREATE TABLE Tab_Report (
  name_Repo TEXT,
  asm_r TEXT,
  noa TEXT,
  "ترتيب" INTEGER,
  MRhalh INTEGER
);

CREATE TABLE Tab_sgl_asnaf_ohad (
  alsnf TEXT PRIMARY KEY NOT NULL
);

CREATE TABLE Tab_sgl_Banwd_Msroof (
  band_id INTEGER PRIMARY KEY,
  bnd TEXT
);

CREATE TABLE Tab_sgl_Msroof (
  Msroof_id INTEGER PRIMARY KEY,
  Many INTEGER,
  fatoorh_id TEXT,
  fatoorh_date TEXT,
  jehatSaf TEXT,
  Band_Sarf TEXT,
  comnet TEXT
);

CREATE TABLE Tab_sgl_ohad (
  ohad_id INTEGER PRIMARY KEY,
  alsnf TEXT,
  aadd INTEGER,
  saleh INTEGER,
  No_saleh INTEGER,
  Need_saleh INTEGER,
  comunt TEXT
);

CREATE TABLE Tab_sgl_SDR (
  ktab_id INTEGER PRIMARY KEY,
  mslsl INTEGER,
  sub_ktab TEXT,
  num_ktab TEXT,
  date_ktab TEXT,
  to_ktab TEXT,
  Egra_ktab TEXT
);

CREATE TABLE Tab_sgl_WRD (
  tamim_id INTEGER PRIMARY KEY,
  mslsl INTEGER,
  sub_tamim TEXT,
  Num_tamim TEXT,
  IN_tamim TEXT,
  Date_tamim TEXT,
  Egra_tamim TEXT,
  Need_to_tamim BOOLEAN,
  mhim_tamim BOOLEAN
);

CREATE TABLE tab_T_FASL (
  ID INTEGER PRIMARY KEY,
  name_f TEXT
);

CREATE TABLE Tab_T_MharhTsnef (
  MharhTsnef_id TEXT PRIMARY KEY NOT NULL,
  name_Tsnef_Mharah TEXT
);

CREATE TABLE tab_T_Mhr (
  ID TEXT,
  name_f TEXT
);

CREATE TABLE Tab_teams (
  Team_id INTEGER PRIMARY KEY,
  name_teams TEXT,
  group_team TEXT,
  x_team TEXT
);

CREATE TABLE Tab_TGREER (
  Tgreer_id INTEGER PRIMARY KEY,
  Date_Tgreer TEXT,
  sub_Tgreer TEXT,
  Fiah_Tgreer TEXT,
  Add_Tgreer TEXT,
  Loc_Tgreer TEXT,
  Detil_Tgreer TEXT,
  Imge1_Tgreer TEXT,
  Imge2_Tgreer TEXT,
  Imge3_Tgreer TEXT,
  Imge4_Tgreer TEXT
);

CREATE TABLE Tab_TS_alPLAY (
  "المعرف" INTEGER PRIMARY KEY,
  "اسم_الوحدة" TEXT,
  "رقم_الفلتر" TEXT
);

CREATE TABLE Tab_TS_montkb (
  ID_M INTEGER PRIMARY KEY,
  name_MOntkb_Gmah TEXT,
  NOA TEXT,
  shAr_MONTKB TEXT
);

CREATE TABLE Tb_groupTeams (
  "المعرف" INTEGER PRIMARY KEY,
  "المجموعة" TEXT
);

CREATE TABLE Teams_NshaT (
  id_teams_nshat INTEGER PRIMARY KEY,
  id_student TEXT,
  Name_student TEXT,
  Date_stud TEXT,
  SaF TEXT,
  Fsl TEXT,
  Pohen TEXT,
  Al_Labah TEXT,
  al_Maharh TEXT,
  MrKz TEXT,
  comunt TEXT
);

CREATE TABLE "المهارات" (
  "المعرف" INTEGER PRIMARY KEY,
  "الترتيب" INTEGER,
  "المهارة" TEXT,
  "الفترة" TEXT,
  "الصف" TEXT,
  alfsl TEXT
);

CREATE TABLE "ج_المجالات" (
  "المعرف" INTEGER PRIMARY KEY,
  "المجال" TEXT
);

CREATE TABLE "ج_توزيع_المنهج" (
  "المعرف" INTEGER PRIMARY KEY,
  "الاسبوع" TEXT,
  "الفصل_الدراسي" TEXT,
  "من_تاريخ" TEXT,
  "الى_تاريخ" TEXT,
  "صف1" TEXT,
  "صف2" TEXT,
  "صف3" TEXT,
  "صف4" TEXT,
  "صف5" TEXT,
  "صف6" TEXT,
  "متوسط1" TEXT,
  "متوسط2" TEXT,
  "متوسط3" TEXT,
  "ثانوي_مستوى1" TEXT,
  "ثانوي_مستوى2" TEXT,
  "ثانوي_مستوى3" TEXT,
  "ثانوي_مستوى4" TEXT,
  "ثانوي_مستوى5" TEXT,
  "ثانوي_مستوى6" TEXT,
  "مقرر_بدنية" TEXT
);

CREATE TABLE "ج_ملف_إنجاز_المعلم" (
  "المعرف" INTEGER PRIMARY KEY,
  "الإنجاز" TEXT,
  "المدرسة" TEXT,
  "التاريخ" TEXT,
  "صورة_1" TEXT,
  "صورة_2" TEXT,
  "صورة_3" TEXT,
  "صورة_4" TEXT
);

CREATE TABLE "ج_موهبة" (
  "رقم" INTEGER PRIMARY KEY,
  "سجل_الطالب" TEXT,
  "الصف" TEXT,
  "الفصل" TEXT,
  "مجال_الموهبة" TEXT,
  "بيان_الموهبة" TEXT,
  "تاريخ_الترشيح" TEXT,
  "ملاحظات" TEXT
);

CREATE TABLE Teams_NshaT_Nooa (
  noaNshT_id INTEGER PRIMARY KEY,
  noaNshT TEXT
);

INSERT INTO Tab_Mrhalh (id_Mrhalh, Name_Mrhalh) VALUES
  (1, 'ابتدائي'),
  (2, 'متوسط'),
  (3, 'ثانوي'),
  (4, 'ثانوي مقررات');

INSERT INTO Tab_Home (Tab_id, alwzarh, aljehah, name_sch, name_teacher, name_teacher2, name_teacher3, name_manager, aam, MOSHREEF_name, MRhalh) VALUES
  (1, 'وزارة التعليم', 'إدارة التعليم', 'اسم المدرسة', 'اسم المعلم', 'اسم المعلم الثاني', 'اسم المعلم الثالث', 'اسم المدير', 'العام الدراسي', 'اسم المشرف', 1);

INSERT INTO Tab_sgl_asnaf_ohad (alsnf) VALUES
  ('كرة قدم'),
  ('كرة سلة'),
  ('كرة طائرة'),
  ('شبكة طائرة'),
  ('أقماع'),
  ('صافرة'),
  ('ساعة توقيت');

INSERT INTO Tab_sgl_Banwd_Msroof (bnd) VALUES
  ('أدوات رياضية'),
  ('جوائز وهدايا'),
  ('صيانة الملاعب'),
  ('مستلزمات المسابقات');
