-- Local database of PelreTec (the Jet file DalreTro104.MDB), as SQLite: schema and seed.
-- The build makes bin/.../DalreTro104.MDB from this file with the sqlite3 command.
-- Index names carry their table ("TABLE$NAME", and "TABLE$PK$NAME" for the index that stands for
-- the primary key constraint), because SQLite names an index database-wide and Jet per table.
-- WAL journal: as in Jet, one connection may write while another still reads.
PRAGMA journal_mode=WAL;

PRAGMA encoding = 'UTF-8';

CREATE TABLE TABNASTR (
    ParCod TEXT NOT NULL,
    ParDecode TEXT
);

CREATE TABLE REPORTMEMO (
    CODUOZ TEXT NOT NULL,
    CODREP INTEGER PRIMARY KEY AUTOINCREMENT,
    NAME TEXT,
    DATEIZ DATETIME,
    CODAB TEXT,
    [TEXT] TEXT
);

CREATE TABLE CL_CLASS (
    Cl_PREFIX TEXT NOT NULL,
    Cl_NAME TEXT,
    Cl_RNAME TEXT,
    Cl_KNAME TEXT,
    DATEIZ DATETIME,
    SYSNAME TEXT,
    upsize_ts BLOB
);

CREATE TABLE CL_TOTAL (
    COD TEXT NOT NULL,
    CODUOZ TEXT,
    PREFIX TEXT,
    ORDERNUM TEXT,
    SHORT_NAME TEXT,
    NAME_RUS TEXT,
    NAME_KAZ TEXT,
    PRIZN_ZAG SMALLINT,
    DATEIZ DATETIME,
    SYSNAME TEXT,
    upsize_ts NUMERIC
);

-- Region headings are stored as two digits padded with three spaces; RTRIM makes '19' equal '19   '.
CREATE TABLE CLCZ (
    CODUOZ TEXT NOT NULL COLLATE RTRIM,
    NAME_KR_R TEXT,
    NAME_RUS TEXT,
    NAME_KAZ TEXT,
    OBL TEXT,
    DATEIZ DATETIME,
    te TEXT,
    upsize_ts BLOB,
    DATE_ACT DATETIME,
    uid INT,
    GOJOB TEXT,
    OK TEXT
);

CREATE TABLE CLOKED (
    CodOKED TEXT NOT NULL,
    SEC TEXT,
    name_oked TEXT,
    name_kaz TEXT,
    upsize_ts BLOB
);

CREATE TABLE CLOKED_SEC (
    SEC TEXT NOT NULL,
    name_sec TEXT,
    name_kaz TEXT
);

CREATE TABLE CL_SPEC (
    NUMPP TEXT,
    PREFIX TEXT,
    CODMSKO TEXT,
    CODGKZ TEXT,
    CODSPEC TEXT,
    NAMESPEC_R TEXT,
    NAMEKVAL_R TEXT,
    NAMESPEC_K TEXT,
    NAMEKVAL_K TEXT,
    PRIM TEXT
);

CREATE TABLE CLDOLJ (
    COD TEXT NOT NULL,
    NAIM TEXT
);

CREATE TABLE SPRPRF (
    COD TEXT NOT NULL,
    TEXT_R TEXT,
    TEXT_K TEXT,
    NAME_KR_R TEXT,
    NAME_KR_K TEXT,
    PRSOS TEXT,
    DATEIZ DATETIME,
    OFTEN SMALLINT
);

CREATE TABLE CLPOU_TYPE (
    COD TEXT NOT NULL,
    NAME_RUS TEXT,
    NAME_KAZ TEXT
);

CREATE TABLE CLKPU_TYPE (
    COD TEXT NOT NULL,
    NAME_RUS TEXT,
    NAME_KAZ TEXT
);

CREATE TABLE CL_IRR_RES (
    IRR_RES TEXT NOT NULL,
    CODUOZ TEXT NOT NULL,
    NAME_RUS TEXT,
    GOJOB TEXT
);

CREATE TABLE CL_IRR_VAK (
    IIR_VAK TEXT NOT NULL,
    CODUOZ TEXT NOT NULL,
    NAME_RUS TEXT,
    GOJOB TEXT
);

CREATE TABLE CL_RS (
    RS_COD TEXT NOT NULL,
    CODUOZ TEXT NOT NULL,
    NAME_RUS TEXT,
    GOJOB TEXT
);

CREATE TABLE CL_VAO_VAK (
    VAO_VAK TEXT NOT NULL,
    CODUOZ TEXT NOT NULL,
    NAME_RUS TEXT,
    GOJOB TEXT
);

CREATE TABLE CL_OK_VAK (
    OK_VAK TEXT NOT NULL,
    CODUOZ TEXT NOT NULL,
    NAME_RUS TEXT,
    GOJOB TEXT
);

CREATE TABLE CLSTRAN (
    loid NUMERIC NOT NULL,
    cod TEXT,
    coduoz TEXT,
    prefix TEXT,
    ordernum TEXT,
    short_name TEXT,
    name_rus TEXT,
    name_kaz TEXT,
    prizn_zag SMALLINT,
    dateiz DATETIME,
    sysname TEXT,
    codberkut TEXT,
    upsize_ts BLOB
);

CREATE TABLE KARTPOU (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    COD_CZ TEXT NOT NULL,
    NUMPOU INT NOT NULL,
    REGION TEXT,
    CODVDEJAT1 TEXT,
    CODVDEJAT2 TEXT,
    CODVDEJAT3 TEXT,
    CODVPOU TEXT,
    CHISL INT,
    CHISL_RAB INT,
    NAME_KR TEXT,
    NAME_POL TEXT,
    POSTIND TEXT,
    ADRESPOU TEXT,
    PROOTDKAD TEXT,
    CODVIDOL1 TEXT,
    FAMELY1 TEXT,
    IME1 TEXT,
    OTCHES1 TEXT,
    PHONE1A TEXT,
    PHONE1B TEXT,
    CODVIDOL2 TEXT,
    FAMELY2 TEXT,
    IME2 TEXT,
    OTCHES2 TEXT,
    PHONE2A TEXT,
    PHONE2B TEXT,
    FAX TEXT,
    E_MAIL TEXT,
    PRIM TEXT,
    DATEIZ DATETIME,
    RNN TEXT,
    INFO SMALLINT,
    PR_AUTO SMALLINT,
    INET SMALLINT,
    LOGIN TEXT,
    PW TEXT,
    DATE_START DATETIME,
    DATE_END DATETIME,
    SYS TEXT,
    url TEXT,
    DOP_INFO TEXT,
    CODCAT TEXT,
    CODATE TEXT,
    CODUCH TEXT,
    CODCAT_UZ TEXT,
    LINE_VER BIGINT,
    CODAB TEXT
);

CREATE TABLE KARTVAK (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    COD_OCZ TEXT,
    NUMPOU INT NOT NULL,
    NUMZAP INT,
    COD_CZ TEXT NOT NULL,
    DATPOU DATETIME,
    CODPROF TEXT,
    DOLG TEXT,
    UTPROF TEXT,
    ZRPL_MIN NUMERIC,
    ZRPL_MAX NUMERIC,
    ZRPL_SR NUMERIC,
    CODFOROPL TEXT,
    CODUSLTR TEXT,
    VAKTVSEGO INT,
    VAKTMUG INT,
    VAKTGEN INT,
    NACH_RAB DATETIME,
    KON_RAB DATETIME,
    POSTRAB TEXT,
    TYPEVAK TEXT,
    SPECRAB TEXT,
    SMENRAB INT,
    UROBR TEXT,
    STAGPROF INT,
    VOZR_MIN TEXT,
    VOZR_MAX TEXT,
    NAV TEXT,
    JAZ TEXT,
    VL_JAZ TEXT,
    PRIM TEXT,
    DATEIZTVAK DATETIME,
    DATEIZ DATETIME,
    GR_PRF TEXT,
    PR_AUTO SMALLINT,
    INET SMALLINT,
    DATE_START DATETIME,
    DATE_END DATETIME,
    SROKCOD SMALLINT,
    NEWCOD TEXT,
    SYS TEXT,
    LINE_VER BIGINT,
    CODGIL TEXT,
    RAZRAB INT,
    DOLG_OB TEXT,
    CODAB TEXT
);

-- Search window: the tables a register group can search (DB_LIST), how they join the group's
-- main table (DB_LINK), the fields offered (DB_FIELD); the user's conditions (ZAPRDATA, whose
-- column order INSERT INTO ZAPRDATA SELECT relies on) and sort fields (SORTDATA).
CREATE TABLE DB_LIST (
    BASE_ALIAS TEXT NOT NULL,
    RUS_KR TEXT
);

CREATE TABLE DB_LINK (
    BASE_ALIAS TEXT NOT NULL,
    LINK_BASE TEXT NOT NULL,
    COD_GROUP TEXT NOT NULL,
    LINK_EXPR TEXT,
    JOIN_ALIAS TEXT,
    LINK_TYPE TEXT,
    ORDERNUM INT
);

CREATE TABLE DB_FIELD (
    DBLINK_COD TEXT NOT NULL,
    NAME_FIELD TEXT NOT NULL,
    NAME_POLN TEXT,
    FIELD_TYPE TEXT,
    CL_NAME TEXT,
    CL_PREFIX TEXT,
    MASK_LEN INT,
    FIELD_DEC INT,
    BASE_ALIAS TEXT,
    MAY_POISK SMALLINT,
    MAY_SORT SMALLINT
);

CREATE TABLE ZAPRDATA (
    CODINSP TEXT NOT NULL,
    COD_GROUP TEXT NOT NULL,
    NUMZAP INT NOT NULL,
    NPPZAPR INT NOT NULL,
    ZNAKZAPROS TEXT,
    COND_1 TEXT,
    COND_2 TEXT,
    COND_G TEXT,
    REL_TYPE SMALLINT DEFAULT 0,
    BASE_ALIAS TEXT NOT NULL,
    FL_NOT SMALLINT DEFAULT 0,
    NAME_FIELD TEXT NOT NULL,
    FL_COD SMALLINT DEFAULT 0
);

CREATE TABLE SORTDATA (
    COD_GROUP TEXT NOT NULL,
    NUMSORT INT NOT NULL,
    CODINSP TEXT NOT NULL,
    NPPSORT INT NOT NULL,
    NAME_FIELD TEXT,
    BASE_ALIAS TEXT,
    SORT_LEVEL INT
);

CREATE TABLE ZAPROS (
    CODINSP TEXT NOT NULL,
    COD_GROUP TEXT NOT NULL,
    NUMZAP INT NOT NULL,
    NAME_ZAP TEXT
);

CREATE TABLE SORT (
    CODISP TEXT NOT NULL,
    COD_GROUP TEXT NOT NULL,
    NUMSORT INT NOT NULL,
    NAME_SORT TEXT
);

CREATE TABLE SHEMA (
    CODINSP TEXT NOT NULL,
    COD_GROUP TEXT NOT NULL,
    NUMSHEM INT NOT NULL,
    NAME_SHEM TEXT
);

CREATE TABLE SHEMDATA (
    COD_GROUP TEXT NOT NULL,
    NUMSHEM INT NOT NULL,
    NUMRAZDEL INT NOT NULL,
    NPPRAZDEL INT NOT NULL,
    NAME_FIELD TEXT,
    BASE_ALIAS TEXT
);

-- Seed

INSERT INTO TABNASTR (ParCod, ParDecode) VALUES ('VERS', '1.04');
INSERT INTO TABNASTR (ParCod, ParDecode) VALUES ('UOZ', '19010');

INSERT INTO CL_CLASS (Cl_PREFIX, Cl_NAME, Cl_RNAME, Cl_KNAME, DATEIZ, SYSNAME) VALUES
 ('$01', 'ATE', 'Административно-территориальные единицы', 'Әкімшілік-аумақтық бірліктер', '2010-01-01 00:00:00', 'V'),
 ('$04', 'POL', 'Пол', 'Жынысы', '2010-01-01 00:00:00', 'V'),
 ('$24', 'UROBR', 'Уровень образования', 'Білім деңгейі', '2010-01-01 00:00:00', 'V'),
 ('$46', 'JAZ', 'Языки', 'Тілдер', '2010-01-01 00:00:00', 'V'),
 ('$55', 'POSTRAB', 'Постоянство работы', 'Жұмыстың тұрақтылығы', '2010-01-01 00:00:00', 'V'),
 ('$59', 'GRAF', 'График работы', 'Жұмыс кестесі', '2010-01-01 00:00:00', 'V'),
 ('$68', 'VLJAZ', 'Владение языком', 'Тілді меңгеру', '2010-01-01 00:00:00', 'V'),
 ('$90', 'UOZ', 'Параметры уполномоченного органа', 'Уәкілетті органның параметрлері', '2010-01-01 00:00:00', 'S'),
 ('$91', 'PERIOD', 'Срок размещения', 'Орналастыру мерзімі', '2010-01-01 00:00:00', 'V'),
 ('$92', 'PROFUR', 'Профессиональный уровень', 'Кәсіби деңгейі', '2010-01-01 00:00:00', 'V');

INSERT INTO CL_TOTAL (COD, CODUOZ, PREFIX, ORDERNUM, SHORT_NAME, NAME_RUS, NAME_KAZ, PRIZN_ZAG, DATEIZ, SYSNAME) VALUES
 ('00000$0119', '00000', '$01', '1', '19', 'г. Астана', 'Астана қ.', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$0175', '00000', '$01', '2', '75', 'г. Алматы', 'Алматы қ.', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$041', '00000', '$04', '1', '1', 'Мужской', 'Ер', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$042', '00000', '$04', '2', '2', 'Женский', 'Әйел', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$24В', '00000', '$24', '1', 'В', 'Высшее', 'Жоғары', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$24ПВ', '00000', '$24', '2', 'ПВ', 'Послевузовское', 'Жоғары оқу орнынан кейінгі', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$24СП', '00000', '$24', '3', 'СП', 'Среднее профессиональное', 'Орта кәсіптік', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$24СС', '00000', '$24', '4', 'СС', 'Среднее специальное', 'Орта арнаулы', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$24СО', '00000', '$24', '5', 'СО', 'Среднее общее', 'Жалпы орта', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$461', '00000', '$46', '1', '1', 'Казахский', 'Қазақ тілі', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$462', '00000', '$46', '2', '2', 'Русский', 'Орыс тілі', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$463', '00000', '$46', '3', '3', 'Английский', 'Ағылшын тілі', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$551', '00000', '$55', '1', '1', 'Постоянная', 'Тұрақты', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$552', '00000', '$55', '2', '2', 'Временная', 'Уақытша', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$553', '00000', '$55', '3', '3', 'Сезонная', 'Маусымдық', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$591', '00000', '$59', '1', '1', 'Полный рабочий день', 'Толық жұмыс күні', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$592', '00000', '$59', '2', '2', 'Неполный рабочий день', 'Толық емес жұмыс күні', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$593', '00000', '$59', '3', '3', 'Сменный график', 'Ауысымдық кесте', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$681', '00000', '$68', '1', '1', 'Свободно', 'Еркін', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$682', '00000', '$68', '2', '2', 'Со словарём', 'Сөздікпен', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$911N', '00000', '$91', '1', '1N', '1 неделя', '1 апта', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$912N', '00000', '$91', '2', '2N', '2 недели', '2 апта', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$913N', '00000', '$91', '3', '3N', '3 недели', '3 апта', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$911M', '00000', '$91', '4', '1M', '1 месяц', '1 ай', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$912M', '00000', '$91', '5', '2M', '2 месяца', '2 ай', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$913M', '00000', '$91', '6', '3M', '3 месяца', '3 ай', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$916M', '00000', '$91', '7', '6M', '6 месяцев', '6 ай', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$921', '00000', '$92', '1', '1', 'Без опыта', 'Тәжірибесіз', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$922', '00000', '$92', '2', '2', 'Специалист', 'Маман', 0, '2010-01-01 00:00:00', 'V'),
 ('00000$923', '00000', '$92', '3', '3', 'Руководитель', 'Басшы', 0, '2010-01-01 00:00:00', 'V'),
 ('19010$90NAMKR', '19010', '$90', NULL, 'NAMKR', 'ЦЗ г. Астана', 'ЦЗ г. Астана', 0, '2010-01-01 00:00:00', NULL),
 ('19010$90NAMER', '19010', '$90', NULL, 'NAMER', 'Центр занятости г. Астана', 'Центр занятости г. Астана', 0, '2010-01-01 00:00:00', NULL),
 ('19010$90DIR', '19010', '$90', NULL, 'DIR', 'Директор Центра занятости', 'Директор Центра занятости', 0, '2010-01-01 00:00:00', NULL),
 ('19010$90PHONE', '19010', '$90', NULL, 'PHONE', '+7 7172 00-00-00', '+7 7172 00-00-00', 0, '2010-01-01 00:00:00', NULL),
 ('19010$90ADRCZ', '19010', '$90', NULL, 'ADRCZ', 'г. Астана, ул. Примерная, 1', 'г. Астана, ул. Примерная, 1', 0, '2010-01-01 00:00:00', NULL),
 ('19010$90EMAIL', '19010', '$90', NULL, 'EMAIL', 'cz@astana.kz', 'cz@astana.kz', 0, '2010-01-01 00:00:00', NULL);

-- Offices: 5-character codes (the settings window refuses other lengths); '19010' is the office of
-- the central seed's users; '10100' the one the Almaty newspaper's import gives; '19   ' and '75   '
-- are region headings.
INSERT INTO CLCZ (CODUOZ, NAME_KR_R, NAME_RUS, NAME_KAZ, OBL, DATEIZ, uid, GOJOB, OK) VALUES
 ('19   ', 'г. Астана', 'г. Астана', 'Астана қ.', '19', '2010-01-01 00:00:00', NULL, NULL, NULL),
 ('19010', 'ЦЗ г. Астана', 'ЦЗ г. Астана', 'Астана қ. ХОО', '19', '2010-01-01 00:00:00', 1, 'Астана', 'Астана'),
 ('19011', 'ЦЗ р-на Сарыарка', 'ЦЗ района Сарыарка г. Астана', 'Астана қ. Сарыарқа ауданының ХОО', '19', '2010-01-01 00:00:00', NULL, 'Сарыарка', 'Сарыарка'),
 ('75   ', 'г. Алматы', 'г. Алматы', 'Алматы қ.', '75', '2010-01-01 00:00:00', NULL, NULL, NULL),
 ('75011', 'ЦЗ г. Алматы', 'ЦЗ г. Алматы', 'Алматы қ. ХОО', '75', '2010-01-01 00:00:00', NULL, 'Алматы', 'Алматы'),
 ('10100', 'ЦЗ р-на Алмалы', 'ЦЗ района Алмалы г. Алматы', 'Алматы қ. Алмалы ауданының ХОО', '10', '2010-01-01 00:00:00', NULL, NULL, NULL);

INSERT INTO CLOKED_SEC (SEC, name_sec, name_kaz) VALUES
 ('A', 'Сельское, лесное и рыбное хозяйство', 'Ауыл, орман және балық шаруашылығы'),
 ('J', 'Информация и связь', 'Ақпарат және байланыс');

-- Activities down to the six-character codes the activity picker lets one choose (62.010 under 62.01),
-- and the profession groups of SPRPRF, whose names the vacancy card puts before the chosen profession.
INSERT INTO CLOKED (CodOKED, SEC, name_oked, name_kaz) VALUES
 ('01', 'A', 'Растениеводство и животноводство', 'Өсімдік шаруашылығы және мал шаруашылығы'),
 ('01.1', 'A', 'Выращивание одно- или двухлетних культур', 'Бір немесе екі жылдық дақылдарды өсіру'),
 ('01.11', 'A', 'Выращивание зерновых и зернобобовых культур', 'Дәнді және бұршақ дақылдарын өсіру'),
 ('01.110', 'A', 'Выращивание зерновых и зернобобовых культур', 'Дәнді және бұршақ дақылдарын өсіру'),
 ('62', 'J', 'Компьютерное программирование и консультации', 'Компьютерлік бағдарламалау және кеңес беру'),
 ('62.0', 'J', 'Компьютерное программирование и консультации', 'Компьютерлік бағдарламалау және кеңес беру'),
 ('62.01', 'J', 'Компьютерное программирование', 'Компьютерлік бағдарламалау'),
 ('62.010', 'J', 'Компьютерное программирование', 'Компьютерлік бағдарламалау'),
 ('100', NULL, 'Руководители', 'Басшылар'),
 ('200', NULL, 'Специалисты', 'Мамандар'),
 ('78.100', NULL, 'Деятельность агентств по трудоустройству', 'Жұмысқа орналастыру агенттіктерінің қызметі');

INSERT INTO CL_SPEC (NUMPP, PREFIX, CODMSKO, CODGKZ, CODSPEC, NAMESPEC_R, NAMEKVAL_R, NAMESPEC_K, NAMEKVAL_K, PRIM) VALUES
 ('1', 'S', NULL, NULL, '12', 'Информатика и вычислительная техника', NULL, 'Информатика және есептеу техникасы', NULL, NULL),
 ('2', 'S', NULL, NULL, '1201000', 'Программное обеспечение', NULL, 'Бағдарламалық қамтамасыз ету', NULL, NULL),
 ('3', 'S', NULL, NULL, '1201012', 'Программное обеспечение', 'Техник-программист', 'Бағдарламалық қамтамасыз ету', 'Техник-бағдарламашы', NULL),
 ('4', 'V', NULL, NULL, '5В07', 'Технические науки и технологии', NULL, 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('5', 'V', NULL, NULL, '5В070300', 'Информационные системы', NULL, 'Ақпараттық жүйелер', NULL, NULL),
 ('6', 'V', NULL, NULL, '6М07', 'Технические науки и технологии', NULL, 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('7', 'V', NULL, NULL, '6М070300', 'Информационные системы', NULL, 'Ақпараттық жүйелер', NULL, NULL),
 ('8', 'V', NULL, NULL, '6D07', 'Технические науки и технологии', NULL, 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('9', 'V', NULL, NULL, '6D070300', 'Информационные системы', NULL, 'Ақпараттық жүйелер', NULL, NULL);

INSERT INTO CLDOLJ (COD, NAIM) VALUES
 ('01', 'Руководители'),
 ('011', 'Руководители организаций'),
 ('011001', 'Директор'),
 ('011002', 'Заместитель директора'),
 ('02', 'Специалисты'),
 ('021', 'Специалисты в области информатики'),
 ('021001', 'Программист'),
 ('021002', 'Системный администратор');

INSERT INTO SPRPRF (COD, TEXT_R, TEXT_K, NAME_KR_R, NAME_KR_K, PRSOS, DATEIZ, OFTEN) VALUES
 ('100', 'Руководители', 'Басшылар', 'Руководители', 'Басшылар', NULL, '2010-01-01 00:00:00', 0),
 ('101', 'Директор', 'Директор', 'Директор', 'Директор', NULL, '2010-01-01 00:00:00', 1),
 ('102', 'Заместитель директора', 'Директордың орынбасары', 'Заместитель директора', 'Директордың орынбасары', NULL, '2010-01-01 00:00:00', 0),
 ('200', 'Специалисты', 'Мамандар', 'Специалисты', 'Мамандар', NULL, '2010-01-01 00:00:00', 0),
 ('201', 'Программист', 'Бағдарламашы', 'Программист', 'Бағдарламашы', NULL, '2010-01-01 00:00:00', 1),
 ('202', 'Бухгалтер', 'Бухгалтер', 'Бухгалтер', 'Бухгалтер', NULL, '2010-01-01 00:00:00', 1),
 ('78.100', 'Деятельность агентств по трудоустройству', 'Жұмысқа орналастыру агенттіктерінің қызметі', 'Деятельность агентств по трудоустройству', 'Жұмысқа орналастыру агенттіктерінің қызметі', NULL, '2010-01-01 00:00:00', 0);

INSERT INTO CLPOU_TYPE (COD, NAME_RUS, NAME_KAZ) VALUES
 ('1', 'Прямой работодатель', 'Тікелей жұмыс беруші'),
 ('2', 'Частное агентство', 'Жеке агенттік'),
 ('3', 'Средство массовой информации', 'Бұқаралық ақпарат құралы');

INSERT INTO CLKPU_TYPE (COD, NAME_RUS, NAME_KAZ) VALUES
 ('1', 'Прямой соискатель', 'Тікелей ізденуші'),
 ('2', 'Частное агентство', 'Жеке агенттік'),
 ('3', 'Средство массовой информации', 'Бұқаралық ақпарат құралы');

-- Recoding tables of the imports: a newspaper's or a site's code, the office, and the
-- profession code (GOJOB) the record gets; goJOB's rubric codes are at most 3 characters.
INSERT INTO CL_RS (RS_COD, CODUOZ, NAME_RUS, GOJOB) VALUES
 ('201', '19010', 'Программист', '201'),
 ('202', '19010', 'Бухгалтер', '202');

INSERT INTO CL_IRR_RES (IRR_RES, CODUOZ, NAME_RUS, GOJOB) VALUES
 ('41', '19010', 'Программист', '201'),
 ('42', '75011', 'Бухгалтер', '202');

INSERT INTO CL_IRR_VAK (IIR_VAK, CODUOZ, NAME_RUS, GOJOB) VALUES
 ('31', '19010', 'Программист', '201'),
 ('32', '75011', 'Бухгалтер', '202');

INSERT INTO CL_VAO_VAK (VAO_VAK, CODUOZ, NAME_RUS, GOJOB) VALUES
 ('Программист', '19010', 'Программист', '201'),
 ('Бухгалтер', '19010', 'Бухгалтер', '202');

INSERT INTO CL_OK_VAK (OK_VAK, CODUOZ, NAME_RUS, GOJOB) VALUES
 ('Программист', '19010', 'Программист', '201'),
 ('Бухгалтер', '19010', 'Бухгалтер', '202');

INSERT INTO CLSTRAN (loid, cod, coduoz, prefix, ordernum, short_name, name_rus, name_kaz, prizn_zag, dateiz, sysname) VALUES
 (398, '00000$02398', '00000', '$02', '1', 'KZ', 'Казахстан', 'Қазақстан', 0, '2010-01-01 00:00:00', 'V'),
 (643, '00000$02643', '00000', '$02', '2', 'RU', 'Россия', 'Ресей', 0, '2010-01-01 00:00:00', 'V'),
 (417, '00000$02417', '00000', '$02', '3', 'KG', 'Кыргызстан', 'Қырғызстан', 0, '2010-01-01 00:00:00', 'V');

-- Search metadata. Each register group searches its main central table; the vacancy and resume
-- groups also reach the employer and the seeker through a join.
-- A field with CL_NAME is decoded by that classifier (cl_total by CL_PREFIX), in the codes the
-- central rows carry; FIELD_TYPE 'L' is a yes/no field.
INSERT INTO DB_LIST (BASE_ALIAS, RUS_KR) VALUES
 ('uchet_info', 'Работодатель'),
 ('kadrvac', 'Вакансия'),
 ('modresreg', 'Соискатель'),
 ('resume', 'Резюме');

INSERT INTO DB_LINK (BASE_ALIAS, LINK_BASE, COD_GROUP, LINK_EXPR, JOIN_ALIAS, LINK_TYPE, ORDERNUM) VALUES
 ('uchet_info', 'uchet_info', 'POU', NULL, NULL, NULL, 0),
 ('uchet_info', 'uchet_info', 'POU1', NULL, NULL, NULL, 0),
 ('uchet_info', 'uchet_info', 'POU2', NULL, NULL, NULL, 0),
 ('uchet_info', 'uchet_info', 'POU3', NULL, NULL, NULL, 0),
 ('kadrvac', 'kadrvac', 'VAK', NULL, NULL, NULL, 0),
 ('kadrvac', 'uchet_info', 'VAK', 'INNER JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP', NULL, 'N:1', 1),
 ('modresreg', 'modresreg', 'SOISK', NULL, NULL, NULL, 0),
 ('modresreg', 'modresreg', 'SOISK1', NULL, NULL, NULL, 0),
 ('modresreg', 'modresreg', 'SOISK2', NULL, NULL, NULL, 0),
 ('modresreg', 'modresreg', 'SOISK3', NULL, NULL, NULL, 0),
 ('resume', 'resume', 'RES', NULL, NULL, NULL, 0),
 ('resume', 'modresreg', 'RES', 'INNER JOIN modresreg ON resume.CODREG = modresreg.NPP', NULL, 'N:1', 1);

INSERT INTO DB_FIELD (DBLINK_COD, NAME_FIELD, NAME_POLN, FIELD_TYPE, CL_NAME, CL_PREFIX, MASK_LEN, FIELD_DEC, BASE_ALIAS, MAY_POISK, MAY_SORT) VALUES
 ('uchet_info', 'namekr', 'Краткое наименование', 'C', NULL, NULL, 255, 0, 'uchet_info', 1, 1),
 ('uchet_info', 'namepol', 'Полное наименование', 'C', NULL, NULL, 255, 0, 'uchet_info', 1, 1),
 ('uchet_info', 'rnn', 'БИН', 'C', NULL, NULL, 12, 0, 'uchet_info', 1, 1),
 ('uchet_info', 'address', 'Адрес', 'C', NULL, NULL, 255, 0, 'uchet_info', 1, 0),
 ('uchet_info', 'phonek', 'Телефон', 'C', NULL, NULL, 50, 0, 'uchet_info', 1, 0),
 ('uchet_info', 'dateiz', 'Дата изменения', 'D', NULL, NULL, 10, 0, 'uchet_info', 1, 1),
 ('kadrvac', 'utprof', 'Профессия', 'C', NULL, NULL, 255, 0, 'kadrvac', 1, 1),
 ('kadrvac', 'doljnost', 'Должность', 'C', NULL, NULL, 255, 0, 'kadrvac', 1, 1),
 ('kadrvac', 'oplatafrom', 'Оплата от', 'N', NULL, NULL, 10, 0, 'kadrvac', 1, 1),
 ('kadrvac', 'oplatato', 'Оплата до', 'N', NULL, NULL, 10, 0, 'kadrvac', 1, 1),
 ('kadrvac', 'kolvak', 'Количество мест', 'N', NULL, NULL, 5, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'date_add', 'Дата подачи', 'D', NULL, NULL, 10, 0, 'kadrvac', 1, 1),
 ('kadrvac', 'date_end', 'Дата окончания', 'D', NULL, NULL, 10, 0, 'kadrvac', 1, 1),
 ('modresreg', 'FAM', 'Фамилия', 'C', NULL, NULL, 50, 0, 'modresreg', 1, 1),
 ('modresreg', 'IM', 'Имя', 'C', NULL, NULL, 50, 0, 'modresreg', 1, 1),
 ('modresreg', 'OT', 'Отчество', 'C', NULL, NULL, 50, 0, 'modresreg', 1, 1),
 ('modresreg', 'DATERG', 'Дата рождения', 'D', NULL, NULL, 10, 0, 'modresreg', 1, 1),
 ('modresreg', 'TEL', 'Телефон', 'C', NULL, NULL, 50, 0, 'modresreg', 1, 0),
 ('modresreg', 'EMAIL', 'Электронная почта', 'C', NULL, NULL, 50, 0, 'modresreg', 1, 0),
 ('modresreg', 'DATEIZ', 'Дата изменения', 'D', NULL, NULL, 10, 0, 'modresreg', 1, 1),
 ('resume', 'UTPROF', 'Желаемая профессия', 'C', NULL, NULL, 255, 0, 'resume', 1, 1),
 ('resume', 'TEXTRES', 'Текст резюме', 'M', NULL, NULL, 0, 0, 'resume', 1, 0),
 ('resume', 'DATEBEG', 'Дата начала', 'D', NULL, NULL, 10, 0, 'resume', 1, 1),
 ('resume', 'DATEEND', 'Дата окончания', 'D', NULL, NULL, 10, 0, 'resume', 1, 1),
 ('uchet_info', 'viddejt', 'Вид деятельности', 'C', 'cl_sphere', NULL, 6, 0, 'uchet_info', 1, 0),
 ('uchet_info', 'pou_type', 'Тип работодателя', 'C', 'clpou_type', NULL, 1, 0, 'uchet_info', 1, 0),
 ('uchet_info', 'fl_visible', 'Не показывать на портале', 'L', NULL, NULL, 1, 0, 'uchet_info', 1, 0),
 ('kadrvac', 'NPP', 'Работодатель', 'C', 'uchet_info', NULL, 11, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'codprof', 'Код профессии', 'C', 'sprprf', NULL, 6, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'COD_SPEC', 'Специальность', 'C', 'cl_spec', NULL, 10, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'obraz', 'Образование', 'C', 'cl_total', '$24', 13, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'zan', 'Постоянство работы', 'C', 'cl_total', '$55', 13, 0, 'kadrvac', 1, 0),
 ('kadrvac', 'graf', 'График работы', 'C', 'cl_total', '$59', 13, 0, 'kadrvac', 1, 0),
 ('modresreg', 'POL', 'Пол', 'C', 'cl_total', '$04', 13, 0, 'modresreg', 1, 0),
 ('modresreg', 'EDUCAT', 'Образование', 'C', 'cl_total', '$24', 10, 0, 'modresreg', 1, 0),
 ('modresreg', 'COD_SPEC', 'Специальность', 'C', 'cl_spec', NULL, 10, 0, 'modresreg', 1, 0),
 ('modresreg', 'FL_VO', 'Не показывать резюме на портале', 'L', NULL, NULL, 1, 0, 'modresreg', 1, 0),
 ('resume', 'COD', 'Код профессии', 'C', 'sprprf', NULL, 6, 0, 'resume', 1, 0),
 ('resume', 'TYPEJ', 'График работы', 'C', 'cl_total', '$59', 13, 0, 'resume', 1, 0),
 ('resume', 'SHEDULE', 'Постоянство работы', 'C', 'cl_total', '$55', 13, 0, 'resume', 1, 0);

-- Keys and indexes, as the reindex (Utils.DoReindex) makes them
CREATE UNIQUE INDEX [CL_CLASS$PK$PK_CL_CLASS] ON [CL_CLASS] (Cl_PREFIX);
CREATE UNIQUE INDEX [CL_TOTAL$PK$PK_CL_TOTAL] ON [CL_TOTAL] (COD);
CREATE UNIQUE INDEX [clcz$PK$PK_clcz] ON [clcz] (CODUOZ);
CREATE UNIQUE INDEX [CLOKED$PK$PK_CLOKED] ON [CLOKED] (CODOKED);
CREATE UNIQUE INDEX [CLOKED_SEC$PK$PK_CLOKED_SEC] ON [CLOKED_SEC] (SEC);
CREATE UNIQUE INDEX [DB_FIELD$PK$PK_DB_FIELD] ON [DB_FIELD] (DBLINK_COD,NAME_FIELD);
CREATE UNIQUE INDEX [DB_LINK$PK$PK_DB_LINK] ON [DB_LINK] (BASE_ALIAS,LINK_BASE,COD_GROUP);
CREATE UNIQUE INDEX [DB_LIST$PK$PK_DB_LIST] ON [DB_LIST] (BASE_ALIAS);
CREATE UNIQUE INDEX [KARTPOU$PK$PK_KARTPOU] ON [KARTPOU] (ID);
CREATE UNIQUE INDEX [KARTPOU$KARTPOU_COD] ON [KARTPOU] (NUMPOU,COD_CZ);
CREATE INDEX [KARTPOU$NAME_KR] ON [KARTPOU] (NAME_KR);
CREATE INDEX [KARTPOU$PRIM] ON [KARTPOU] (PRIM);
CREATE UNIQUE INDEX [KARTVAK$PK$PK_KARTVAK] ON [KARTVAK] (ID);
CREATE UNIQUE INDEX [KARTVAK$KARTVAK_NUMPOU] ON [KARTVAK] (NUMPOU,COD_CZ,NUMZAP,ID);
CREATE INDEX [KARTVAK$UTPROF] ON [KARTVAK] (UTPROF);
CREATE INDEX [KARTVAK$PRIM] ON [KARTVAK] (PRIM);
CREATE UNIQUE INDEX [REPORTMEMO$PK$PK_REPORTMEMO] ON [REPORTMEMO] (CODREP,CODUOZ);
CREATE UNIQUE INDEX [SHEMA$PK$PK_SHEMA] ON [SHEMA] (CODINSP,COD_GROUP,NUMSHEM);
CREATE UNIQUE INDEX [SHEMDATA$PK$PK_SHEMDATA] ON [SHEMDATA] (COD_GROUP,NUMSHEM,NUMRAZDEL,NPPRAZDEL);
CREATE UNIQUE INDEX [SORT$PK$PK_SORT] ON [SORT] (CODISP,COD_GROUP,NUMSORT);
CREATE UNIQUE INDEX [SORTDATA$PK$PK_SORTDATA] ON [SORTDATA] (CODINSP,COD_GROUP,NUMSORT,NPPSORT);
CREATE UNIQUE INDEX [SPRPRF$PK$PK_SPRPRF] ON [SPRPRF] (COD);
CREATE INDEX [SPRPRF$iNAME_KR] ON [SPRPRF] (NAME_KR_R);
CREATE UNIQUE INDEX [TABNASTR$PK$PK_TABNASTR] ON [TABNASTR] (ParCod);
CREATE UNIQUE INDEX [ZAPROS$PK$PK_ZAPROS] ON [ZAPROS] (CODINSP,COD_GROUP,NUMZAP);
CREATE UNIQUE INDEX [ZAPRDATA$PK$PK_ZAPRDATA] ON [ZAPRDATA] (CODINSP,COD_GROUP,NUMZAP,NPPZAPR,BASE_ALIAS,NAME_FIELD);
