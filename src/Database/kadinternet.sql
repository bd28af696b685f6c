-- Central database kadinternet: the tables, views and stored procedures the program and the web
-- service use (WDS_TORTEDEX, WDS_CL and the SQL in the code), and a small seed to work with.
SET NAMES utf8mb4;
DROP DATABASE IF EXISTS kadinternet;
CREATE DATABASE kadinternet CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE kadinternet;

-- Employers, media, agencies (pou_type 2 = agency, 3 = media)
CREATE TABLE uchet_info (
  NPP INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  uid INT NULL, namepol VARCHAR(150) NULL, namekr VARCHAR(70) NULL, viddejt VARCHAR(6) NULL,
  region VARCHAR(5) NULL, gorod VARCHAR(5) NULL, address VARCHAR(100) NULL, fax VARCHAR(30) NULL,
  familyk VARCHAR(30) NULL, namek VARCHAR(30) NULL, otchk VARCHAR(30) NULL, phonek VARCHAR(60) NULL,
  mobilk VARCHAR(60) NULL, emailk VARCHAR(60) NULL, rnn VARCHAR(100) NULL, outnum INT NULL,
  adrwww VARCHAR(200) NULL, descript TEXT NULL, dateiz DATE NULL, datebeg DATE NULL,
  pou_type VARCHAR(1) NULL, icq VARCHAR(255) NULL, agent VARCHAR(255) NULL, skype VARCHAR(255) NULL,
  LINE_VER BIGINT NOT NULL DEFAULT 0, url TEXT NULL, fairgrounds INT NOT NULL DEFAULT 0, fl_visible INT NOT NULL DEFAULT 0,
  istochnpp INT NULL, istochkr VARCHAR(70) NULL, istochpol VARCHAR(150) NULL, avatar VARCHAR(255) NULL
) ENGINE=InnoDB;

-- Vacancies and their archive
CREATE TABLE kadrvac (
  idvacansy INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  uid INT NULL, NPP INT NULL, unid VARCHAR(13) NULL, codprof VARCHAR(6) NULL, utprof VARCHAR(255) NULL,
  viddejt VARCHAR(6) NULL, graf VARCHAR(13) NULL, doljnost VARCHAR(6) NULL, placerab VARCHAR(45) NULL,
  zan VARCHAR(13) NULL, oplatafrom INT NULL, oplatato INT NULL, kolvak INT NOT NULL DEFAULT 1,
  obraz VARCHAR(13) NULL, stag VARCHAR(13) NULL, nac VARCHAR(13) NULL, pol INT NULL,
  vozrastfrom INT NULL, vozrastto INT NULL, dolg_obyaz TEXT NULL, dolg_znat TEXT NULL, treb_kval TEXT NULL,
  date_add DATE NULL, date_end DATE NULL, fl_bolashak INT NULL, oldspec_gr VARCHAR(255) NULL,
  oldspec_pgr VARCHAR(255) NULL, oldspec_sp VARCHAR(255) NULL, COD_SPEC VARCHAR(10) NULL,
  COD_KVAL VARCHAR(10) NULL, NAME_KVAL VARCHAR(255) NULL, NAME_SUBSP VARCHAR(255) NULL, FL_VO INT NULL,
  stagspec INT NULL, notinquiry VARCHAR(255) NULL, urobr VARCHAR(13) NULL,
  LINE_VER BIGINT NOT NULL DEFAULT 0, url TEXT NULL, DATEIZ DATE NULL, show_count INT NULL,
  KEY (NPP)
) ENGINE=InnoDB;
CREATE TABLE archiv_vac LIKE kadrvac;
ALTER TABLE archiv_vac MODIFY idvacansy INT NOT NULL;

-- Languages of a vacancy (CODVAC = kadrvac.idvacansy) and of a seeker (CODRES = modresreg.NPP)
CREATE TABLE inyaz (
  NPP INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY, CODVAC INT UNSIGNED NOT NULL,
  LANG VARCHAR(13) NOT NULL, `LEVEL` VARCHAR(2) NOT NULL, DATEIZ DATE NOT NULL, DATEBEG DATE NOT NULL,
  KEY (CODVAC)
) ENGINE=InnoDB;
CREATE TABLE inyazres (
  NPP INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY, CODRES INT UNSIGNED NOT NULL,
  LANG VARCHAR(13) NULL, `LEVEL` VARCHAR(2) NOT NULL, DATEIZ DATE NOT NULL, DATEBEG DATE NOT NULL,
  uid INT UNSIGNED NOT NULL, KEY (CODRES)
) ENGINE=InnoDB;

-- Job seekers (PASSWD 2 = registered by an agency, 3 = by the media) and their resumes
CREATE TABLE modresreg (
  NPP INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  FAM VARCHAR(100) NULL, IM VARCHAR(30) NULL, OT VARCHAR(30) NULL, POL VARCHAR(13) NULL, DATERG DATE NULL,
  REGION VARCHAR(5) NULL, GOROD VARCHAR(5) NULL, ADDRESS VARCHAR(100) NULL, TEL VARCHAR(60) NULL,
  MOBIL VARCHAR(60) NULL, EMAIL VARCHAR(60) NULL, FAX VARCHAR(30) NULL, EDUCAT VARCHAR(10) NULL,
  UCHSTEP VARCHAR(2) NULL, PRIVATE TEXT NULL, HABITSOFW TEXT NULL, DOCUMENT TEXT NULL,
  LOGIN VARCHAR(100) NULL, PASSWD VARCHAR(30) NULL, DATEIZ DATE NULL, DATEBEG DATE NULL, uid INT NULL,
  COD_SPEC VARCHAR(10) NULL, COD_KVAL VARCHAR(10) NULL, NAME_KVAL VARCHAR(255) NULL,
  NAME_SUBSP VARCHAR(255) NULL, FL_VO INT NULL, icq VARCHAR(255) NULL, agent VARCHAR(255) NULL,
  skype VARCHAR(255) NULL, LINE_VER BIGINT NOT NULL DEFAULT 0, url TEXT NULL, namepol VARCHAR(150) NULL,
  namekr VARCHAR(70) NULL, uchet_npp INT NULL, descript TEXT NULL, fl_show_sex_age INT NOT NULL DEFAULT 0,
  istochnpp INT NULL, adrwww VARCHAR(200) NULL, avatar VARCHAR(255) NULL
) ENGINE=InnoDB;

CREATE TABLE resume (
  NPP INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CODREG INT NULL, UTPROF VARCHAR(255) NULL, COD VARCHAR(6) NULL, MANY VARCHAR(8) NULL,
  PLACEOE VARCHAR(2) NULL, TYPEJ VARCHAR(13) NULL, SHEDULE VARCHAR(13) NULL, STAG INT NULL,
  TEXTRES TEXT NULL, KEEPING VARCHAR(2) NULL, DATEIZ DATE NULL, DATEBEG DATE NULL, DATEEND DATE NULL,
  REGION VARCHAR(5) NULL, `group` VARCHAR(100) NULL, pgroup VARCHAR(100) NULL, prof VARCHAR(100) NULL,
  uid INT NULL, COD_SPEC VARCHAR(10) NULL, COD_KVAL VARCHAR(10) NULL, NAME_SUBSP VARCHAR(255) NULL,
  NAME_KVAL VARCHAR(255) NULL, FL_VO INT NULL, LINE_VER BIGINT NOT NULL DEFAULT 0, url TEXT NULL,
  kolres INT NULL, show_count INT NULL, KEY (CODREG)
) ENGINE=InnoDB;
CREATE TABLE archiv_res LIKE resume;
ALTER TABLE archiv_res MODIFY NPP INT NOT NULL;

-- Numbers of vacancies and resumes reported by an employer on a date, and the report dates
CREATE TABLE kolvakres (
  ID_VAKRES INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  NPP INT NOT NULL, REC_TYPE INT NULL, DATE_SVED DATE NULL, KOLVAK INT NULL, KOLRES INT NULL,
  CODPROF VARCHAR(6) NULL, PRIM TEXT NULL, DATEIZ DATE NULL, LINE_VER BIGINT NOT NULL DEFAULT 0, KEY (NPP)
) ENGINE=InnoDB;
CREATE TABLE koldatsved (
  ID_DATESVED INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  NPP INT NULL, DATE_SVED DATE NULL, REC_TYPE INT NULL, DATEIZ DATE NULL, LINE_VER BIGINT NOT NULL DEFAULT 0
) ENGINE=InnoDB;

-- Settings and classifiers
CREATE TABLE tabnastr (
  ParCod VARCHAR(20) NOT NULL PRIMARY KEY, ParName VARCHAR(255) NULL, ParDecode VARCHAR(255) NULL
) ENGINE=InnoDB;
CREATE TABLE clcz (
  CODUOZ VARCHAR(5) NOT NULL PRIMARY KEY, NAME_KR_R VARCHAR(100) NULL, NAME_RUS VARCHAR(255) NULL,
  NAME_KAZ VARCHAR(255) NULL, OBL VARCHAR(2) NULL, te VARCHAR(20) NULL, uid INT NULL, PHONE VARCHAR(60) NULL,
  EMAIL VARCHAR(60) NULL, CONTACT VARCHAR(255) NULL, GOROD VARCHAR(5) NULL, WEBSITE VARCHAR(200) NULL,
  uid_work INT NULL, LOGIN VARCHAR(60) NULL
) ENGINE=InnoDB;
CREATE TABLE cl_total (
  COD VARCHAR(20) NOT NULL, CODUOZ VARCHAR(5) NOT NULL, PREFIX VARCHAR(10) NOT NULL, ORDERNUM VARCHAR(10) NULL,
  SHORT_NAME VARCHAR(100) NULL, NAME_RUS VARCHAR(255) NULL, NAME_KAZ VARCHAR(255) NULL,
  PRIZN_ZAG TINYINT(1) NULL, DATEIZ DATE NULL, SYSNAME VARCHAR(50) NULL,
  PRIMARY KEY (COD, CODUOZ, PREFIX)
) ENGINE=InnoDB;
CREATE TABLE cloked (
  CodOKED VARCHAR(10) NOT NULL PRIMARY KEY, SEC VARCHAR(2) NULL, name_oked VARCHAR(255) NULL, ID VARCHAR(10) NULL
) ENGINE=InnoDB;
CREATE TABLE sprprf (
  COD VARCHAR(6) NOT NULL PRIMARY KEY, TEXT_R VARCHAR(255) NULL, TEXT_K VARCHAR(255) NULL,
  NAME_KR_R VARCHAR(144) NULL, NAME_KR_K VARCHAR(144) NULL, PRSOS VARCHAR(2) NULL, DATEIZ DATE NULL,
  OFTEN TINYINT(1) NULL, OPISANIE TEXT NULL
) ENGINE=InnoDB;
CREATE TABLE cl_spec (
  CODSPEC VARCHAR(10) NOT NULL PRIMARY KEY, NAMESPEC_R VARCHAR(255) NULL, NAMESPEC_K VARCHAR(255) NULL,
  NAMEKVAL_R VARCHAR(255) NULL, NAMEKVAL_K VARCHAR(255) NULL
) ENGINE=InnoDB;
CREATE TABLE clpou_type (
  COD VARCHAR(1) NOT NULL PRIMARY KEY, NAME_RUS VARCHAR(255) NULL, NAME_KAZ VARCHAR(255) NULL
) ENGINE=InnoDB;
-- Users of the job portal (pass = MD5 of the password)
CREATE TABLE users (
  uid INT UNSIGNED NOT NULL PRIMARY KEY, name VARCHAR(60) NOT NULL UNIQUE, pass VARCHAR(32) NOT NULL,
  mail VARCHAR(64) NULL, theme VARCHAR(255) NULL, signature VARCHAR(255) NULL, signature_format VARCHAR(10) NULL,
  created INT NULL, access INT NULL, login INT NULL, status TINYINT NOT NULL DEFAULT 1,
  timezone VARCHAR(8) NULL, language VARCHAR(12) NULL, picture INT NULL, init VARCHAR(64) NULL
) ENGINE=InnoDB;

-- Rows as the windows show them: the table's columns and the names the joins give
CREATE VIEW v_uchet_info AS
SELECT uchet_info.*, 0 AS FL_SEL FROM uchet_info;

CREATE VIEW v_kadrvac AS
SELECT kadrvac.*, uchet_info.namekr AS pou_name,
  concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name,
  kadrvac.stagspec DIV 12 AS stag_let, kadrvac.stagspec MOD 12 AS stag_mes, 0 AS FL_SEL,
  concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(kadrvac.NAME_KVAL, '')) AS deKVAL,
  concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC,
  CASE WHEN datediff(kadrvac.date_end, kadrvac.date_add) > 168 THEN '00000$916M'
       WHEN datediff(kadrvac.date_end, kadrvac.date_add) > 84 THEN '00000$913M'
       WHEN datediff(kadrvac.date_end, kadrvac.date_add) > 31 THEN '00000$912M'
       WHEN datediff(kadrvac.date_end, kadrvac.date_add) <= 7 THEN '00000$911N'
       WHEN datediff(kadrvac.date_end, kadrvac.date_add) <= 14 THEN '00000$912N'
       WHEN datediff(kadrvac.date_end, kadrvac.date_add) <= 21 THEN '00000$913N'
       ELSE '00000$911M' END AS prod_hran,
  uchet_info.gorod AS pou_gorod, uchet_info.region AS pou_region
FROM kadrvac
LEFT JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP
LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = kadrvac.COD_SPEC
LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = kadrvac.COD_KVAL
LEFT JOIN sprprf ON kadrvac.codprof = sprprf.COD
LEFT JOIN sprprf AS cloked ON rpad(mid(kadrvac.codprof, 1, length(kadrvac.codprof) - 2), length(kadrvac.codprof), '0') = cloked.COD;

CREATE VIEW v_archiv_vac AS
SELECT archiv_vac.*, uchet_info.namekr AS pou_name,
  concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name,
  archiv_vac.stagspec DIV 12 AS stag_let, archiv_vac.stagspec MOD 12 AS stag_mes, 0 AS FL_SEL,
  concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(archiv_vac.NAME_KVAL, '')) AS deKVAL,
  concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC,
  CASE WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) > 168 THEN '00000$916M'
       WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) > 84 THEN '00000$913M'
       WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) > 31 THEN '00000$912M'
       WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) <= 7 THEN '00000$911N'
       WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) <= 14 THEN '00000$912N'
       WHEN datediff(archiv_vac.date_end, archiv_vac.date_add) <= 21 THEN '00000$913N'
       ELSE '00000$911M' END AS prod_hran,
  uchet_info.gorod AS pou_gorod, uchet_info.region AS pou_region
FROM archiv_vac
LEFT JOIN uchet_info ON archiv_vac.NPP = uchet_info.NPP
LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = archiv_vac.COD_SPEC
LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = archiv_vac.COD_KVAL
LEFT JOIN sprprf ON archiv_vac.codprof = sprprf.COD
LEFT JOIN sprprf AS cloked ON rpad(mid(archiv_vac.codprof, 1, length(archiv_vac.codprof) - 2), length(archiv_vac.codprof), '0') = cloked.COD;

CREATE VIEW v_modresreg AS
SELECT modresreg.*, 0 AS FL_SEL,
  concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(modresreg.NAME_KVAL, '')) AS deKVAL,
  concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC
FROM modresreg
LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = modresreg.COD_SPEC
LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = modresreg.COD_KVAL;

CREATE VIEW v_resume AS
SELECT resume.*, concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name,
  0 AS FL_SEL, resume.STAG DIV 12 AS stag_let, resume.STAG MOD 12 AS stag_mes,
  concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(resume.NAME_KVAL, '')) AS deKVAL,
  concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC,
  CASE WHEN datediff(resume.DATEEND, resume.DATEBEG) > 168 THEN '00000$916M'
       WHEN datediff(resume.DATEEND, resume.DATEBEG) > 84 THEN '00000$913M'
       WHEN datediff(resume.DATEEND, resume.DATEBEG) > 31 THEN '00000$912M'
       WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 7 THEN '00000$911N'
       WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 14 THEN '00000$912N'
       WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 21 THEN '00000$913N'
       ELSE '00000$911M' END AS prod_hran,
  concat(ifnull(modresreg.FAM,''), ' ', ifnull(modresreg.IM,''), ' ', ifnull(modresreg.OT, '')) AS FIO,
  modresreg.GOROD AS modresreg_gorod, modresreg.REGION AS modresreg_region
FROM resume
LEFT JOIN modresreg ON modresreg.NPP = resume.CODREG
LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = resume.COD_SPEC
LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = resume.COD_KVAL
LEFT JOIN sprprf ON resume.COD = sprprf.COD
LEFT JOIN sprprf AS cloked ON rpad(mid(resume.COD, 1, length(resume.COD) - 2), length(resume.COD), '0') = cloked.COD;

CREATE VIEW v_archiv_res AS
SELECT archiv_res.*, concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name,
  0 AS FL_SEL, archiv_res.STAG DIV 12 AS stag_let, archiv_res.STAG MOD 12 AS stag_mes,
  concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(archiv_res.NAME_KVAL, '')) AS deKVAL,
  concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC,
  CASE WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) > 168 THEN '00000$916M'
       WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) > 84 THEN '00000$913M'
       WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) > 31 THEN '00000$912M'
       WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) <= 7 THEN '00000$911N'
       WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) <= 14 THEN '00000$912N'
       WHEN datediff(archiv_res.DATEEND, archiv_res.DATEBEG) <= 21 THEN '00000$913N'
       ELSE '00000$911M' END AS prod_hran,
  concat(ifnull(modresreg.FAM,''), ' ', ifnull(modresreg.IM,''), ' ', ifnull(modresreg.OT, '')) AS FIO,
  modresreg.GOROD AS modresreg_gorod, modresreg.REGION AS modresreg_region
FROM archiv_res
LEFT JOIN modresreg ON modresreg.NPP = archiv_res.CODREG
LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = archiv_res.COD_SPEC
LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = archiv_res.COD_KVAL
LEFT JOIN sprprf ON archiv_res.COD = sprprf.COD
LEFT JOIN sprprf AS cloked ON rpad(mid(archiv_res.COD, 1, length(archiv_res.COD) - 2), length(archiv_res.COD), '0') = cloked.COD;

-- Stored procedures the program and the service call
DELIMITER //
CREATE PROCEDURE crud_uchet_info_sel_by_NPP(IN pkNPP INT)
BEGIN
  SELECT * FROM v_uchet_info WHERE NPP = pkNPP;
END //
CREATE PROCEDURE crud_uchet_info_upd_namekr(IN p_NPP INT, IN p_namekr VARCHAR(70))
BEGIN
  UPDATE uchet_info SET namekr = p_namekr WHERE NPP = p_NPP;
END //
CREATE PROCEDURE crud_uchet_info_kolvakres_sel_by_NPP(IN pkNPP INT, IN kv_vakDATE_SVED DATE, IN kv_resDATE_SVED DATE)
BEGIN
  SELECT * FROM v_uchet_info WHERE NPP = pkNPP;
  SELECT kolvakres.*, sprprf.NAME_KR_R AS PROF_NAME FROM kolvakres LEFT JOIN sprprf ON sprprf.COD = kolvakres.CODPROF
   WHERE kolvakres.NPP = pkNPP
     AND ((kolvakres.REC_TYPE = 1 AND kolvakres.DATE_SVED = kv_vakDATE_SVED)
       OR (kolvakres.REC_TYPE = 2 AND kolvakres.DATE_SVED = kv_resDATE_SVED));
END //
CREATE PROCEDURE crud_kadrvac_sel_by_idvacansy(IN p_idvacansy INT)
BEGIN
  SELECT * FROM v_kadrvac WHERE idvacansy = p_idvacansy;
END //
CREATE PROCEDURE crud_kadrvac_del_by_NPP(IN pNPP INT)
BEGIN
  DELETE FROM inyaz WHERE CODVAC IN (SELECT idvacansy FROM kadrvac WHERE NPP = pNPP);
  DELETE FROM kadrvac WHERE NPP = pNPP;
END //
CREATE PROCEDURE crud_kadrvac_ins_from_archiv_vac_by_idvacansy(IN p_idvacansy INT)
BEGIN
  INSERT INTO kadrvac SELECT * FROM archiv_vac WHERE idvacansy = p_idvacansy;
  DELETE FROM archiv_vac WHERE idvacansy = p_idvacansy;
END //
CREATE PROCEDURE crud_modresreg_sel_by_NPP(IN pNPP INT)
BEGIN
  SELECT * FROM v_modresreg WHERE NPP = pNPP;
END //
CREATE PROCEDURE crud_inyazres_del_by_codres(IN pCODRES INT)
BEGIN
  DELETE FROM inyazres WHERE CODRES = pCODRES;
END //
CREATE PROCEDURE crud_resume_sel_by_NPP(IN pNPP INT)
BEGIN
  SELECT * FROM v_resume WHERE NPP = pNPP;
END //
CREATE PROCEDURE crud_resume_del_by_CODREG(IN pCODREG INT)
BEGIN
  DELETE FROM resume WHERE CODREG = pCODREG;
END //
CREATE PROCEDURE crud_resume_ins_from_archiv_res_by_NPP(IN pNPP INT)
BEGIN
  INSERT INTO resume SELECT * FROM archiv_res WHERE NPP = pNPP;
  DELETE FROM archiv_res WHERE NPP = pNPP;
END //
CREATE PROCEDURE resume_inyazres_sel_by_CODREG(IN pCODREG INT)
BEGIN
  SELECT * FROM v_resume WHERE CODREG = pCODREG;
  SELECT * FROM inyazres WHERE CODRES = pCODREG;
END //
DELIMITER ;

-- Seed (classifier codes as in the local database's seed)
INSERT INTO tabnastr (ParCod, ParName, ParDecode) VALUES ('VERS', 'Версия базы данных', '1.04');

INSERT INTO users (uid, name, pass, mail, created, access, login, status, timezone, language, init) VALUES
 (1, 'operator', MD5('operator'), 'operator@localhost', 0, 0, 0, 1, '21600', 'ru', 'operator@localhost'),
 (2, 'clerk', MD5('clerk'), 'clerk@localhost', 0, 0, 0, 1, '21600', 'ru', 'clerk@localhost');

INSERT INTO clcz (CODUOZ, NAME_KR_R, NAME_RUS, NAME_KAZ, OBL, uid, PHONE, GOROD, uid_work, LOGIN) VALUES
 ('19010', 'ЦЗ г. Астана', 'Центр занятости г. Астана', 'Астана қ. жұмыспен қамту орталығы', '19', 1, '+7 7172 000000', '19011', 1, 'operator'),
 ('10100', 'ЦЗ р-на Алмалы', 'Центр занятости района Алмалы г. Алматы', 'Алматы қ. Алмалы ауданының жұмыспен қамту орталығы', '10', NULL, NULL, NULL, NULL, NULL);

INSERT INTO cl_total (COD, CODUOZ, PREFIX, ORDERNUM, SHORT_NAME, NAME_RUS, NAME_KAZ, PRIZN_ZAG, DATEIZ, SYSNAME) VALUES
 ('00000$041', '00000', '$04', '1', '1', 'Мужской', 'Ер', 0, '2010-01-01', 'V'),
 ('00000$042', '00000', '$04', '2', '2', 'Женский', 'Әйел', 0, '2010-01-01', 'V'),
 ('00000$24В', '00000', '$24', '1', 'В', 'Высшее', 'Жоғары', 0, '2010-01-01', 'V'),
 ('00000$24ПВ', '00000', '$24', '2', 'ПВ', 'Послевузовское', 'Жоғары оқу орнынан кейінгі', 0, '2010-01-01', 'V'),
 ('00000$24СП', '00000', '$24', '3', 'СП', 'Среднее профессиональное', 'Орта кәсіптік', 0, '2010-01-01', 'V'),
 ('00000$24СС', '00000', '$24', '4', 'СС', 'Среднее специальное', 'Орта арнаулы', 0, '2010-01-01', 'V'),
 ('00000$24СО', '00000', '$24', '5', 'СО', 'Среднее общее', 'Жалпы орта', 0, '2010-01-01', 'V'),
 ('00000$551', '00000', '$55', '1', '1', 'Постоянная', 'Тұрақты', 0, '2010-01-01', 'V'),
 ('00000$552', '00000', '$55', '2', '2', 'Временная', 'Уақытша', 0, '2010-01-01', 'V'),
 ('00000$553', '00000', '$55', '3', '3', 'Сезонная', 'Маусымдық', 0, '2010-01-01', 'V'),
 ('00000$591', '00000', '$59', '1', '1', 'Полный рабочий день', 'Толық жұмыс күні', 0, '2010-01-01', 'V'),
 ('00000$592', '00000', '$59', '2', '2', 'Неполный рабочий день', 'Толық емес жұмыс күні', 0, '2010-01-01', 'V'),
 ('00000$593', '00000', '$59', '3', '3', 'Сменный график', 'Ауысымдық кесте', 0, '2010-01-01', 'V');

INSERT INTO cloked (CodOKED, SEC, name_oked, ID) VALUES
 ('62', 'J', 'Компьютерное программирование и консультации', '1'),
 ('62.01', 'J', 'Компьютерное программирование', '2'),
 ('01', 'A', 'Растениеводство и животноводство', '3'),
 ('01.1', 'A', 'Выращивание одно- или двухлетних культур', '4'),
 ('01.11', 'A', 'Выращивание зерновых и зернобобовых культур', '5'),
 ('01.110', 'A', 'Выращивание зерновых и зернобобовых культур', '6'),
 ('62.0', 'J', 'Компьютерное программирование и консультации', '7'),
 ('62.010', 'J', 'Компьютерное программирование', '8');

INSERT INTO sprprf (COD, TEXT_R, TEXT_K, NAME_KR_R, NAME_KR_K, PRSOS, DATEIZ, OFTEN) VALUES
 ('100', 'Руководители', 'Басшылар', 'Руководители', 'Басшылар', NULL, '2010-01-01', 0),
 ('101', 'Директор', 'Директор', 'Директор', 'Директор', NULL, '2010-01-01', 1),
 ('102', 'Заместитель директора', 'Директордың орынбасары', 'Заместитель директора', 'Директордың орынбасары', NULL, '2010-01-01', 0),
 ('200', 'Специалисты', 'Мамандар', 'Специалисты', 'Мамандар', NULL, '2010-01-01', 0),
 ('201', 'Программист', 'Бағдарламашы', 'Программист', 'Бағдарламашы', NULL, '2010-01-01', 1),
 ('202', 'Бухгалтер', 'Бухгалтер', 'Бухгалтер', 'Бухгалтер', NULL, '2010-01-01', 1),
 ('78.100', 'Деятельность агентств по трудоустройству', 'Жұмысқа орналастыру агенттіктерінің қызметі', 'Деятельность агентств по трудоустройству', 'Жұмысқа орналастыру агенттіктерінің қызметі', NULL, '2010-01-01', 0);

INSERT INTO cl_spec (CODSPEC, NAMESPEC_R, NAMESPEC_K, NAMEKVAL_R, NAMEKVAL_K) VALUES
 ('1201012', 'Программное обеспечение', 'Бағдарламалық қамтамасыз ету', 'Техник-программист', 'Техник-бағдарламашы'),
 ('5В070300', 'Информационные системы', 'Ақпараттық жүйелер', NULL, NULL),
 ('12', 'Информатика и вычислительная техника', 'Информатика және есептеу техникасы', NULL, NULL),
 ('1201000', 'Программное обеспечение', 'Бағдарламалық қамтамасыз ету', NULL, NULL),
 ('5В07', 'Технические науки и технологии', 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('6М07', 'Технические науки и технологии', 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('6М070300', 'Информационные системы', 'Ақпараттық жүйелер', NULL, NULL),
 ('6D07', 'Технические науки и технологии', 'Техникалық ғылымдар және технологиялар', NULL, NULL),
 ('6D070300', 'Информационные системы', 'Ақпараттық жүйелер', NULL, NULL);
INSERT INTO clpou_type (COD, NAME_RUS, NAME_KAZ) VALUES
 ('1', 'Прямой работодатель', 'Тікелей жұмыс беруші'),
 ('2', 'Частное агентство', 'Жеке агенттік'),
 ('3', 'Средство массовой информации', 'Бұқаралық ақпарат құралы');

-- Employers (pou_type 1), an agency (2) and a media card (3) with its source
INSERT INTO uchet_info (NPP, uid, namepol, namekr, viddejt, region, gorod, address, familyk, namek, otchk, phonek, emailk, rnn, dateiz, datebeg, pou_type, fl_visible, LINE_VER, istochpol, istochkr) VALUES
 (1, 1, 'ТОО "Астана Софт"', 'Астана Софт', '200', '19010', '19011', 'пр. Республики, 1', 'Ахметов', 'Серик', 'Болатович', '+7 7172 111111', 'hr@astanasoft.kz', '620300000001', '2010-02-01', '2010-02-01', '1', 1, 0, NULL, NULL),
 (2, 1, 'ТОО "Торговый дом Есиль"', 'ТД Есиль', '100', '19010', '19011', 'ул. Кенесары, 10', 'Иванова', 'Анна', 'Петровна', '+7 7172 222222', 'shop@esil.kz', '620300000002', '2010-02-02', '2010-02-02', '1', 1, 0, NULL, NULL),
 (3, 2, 'ТОО "Кадровое агентство Работа"', 'КА Работа', '100', '19010', '19011', 'ул. Абая, 5', 'Смагулов', 'Ержан', NULL, '+7 7172 333333', 'info@rabota.kz', '620300000003', '2010-02-03', '2010-02-03', '2', 1, 0, NULL, NULL),
 (4, 1, 'ТОО "Медиа Холдинг"', 'Медиа Холдинг', '200', '19011', '19011', 'ул. Бейбитшилик, 2', 'Ким', 'Ольга', NULL, '+7 7172 444444', 'media@vecher.kz', '620300000004', '2010-02-04', '2010-02-04', '3', 1, 0, 'Газета "Вечерняя Астана"', 'Вечерняя Астана');

INSERT INTO kadrvac (idvacansy, uid, NPP, codprof, utprof, viddejt, graf, doljnost, placerab, zan, oplatafrom, oplatato, kolvak, obraz, stag, pol, vozrastfrom, vozrastto, dolg_obyaz, treb_kval, date_add, date_end, COD_SPEC, COD_KVAL, stagspec, urobr, LINE_VER, DATEIZ, show_count) VALUES
 (1, 1, 1, '201', 'Программист', '200', '00000$591', '021001', 'Астана', '00000$551', 150000, 250000, 2, '00000$24В', NULL, 0, 22, 45, 'Разработка программ', 'Знание Visual Basic', '2010-03-01', '2010-06-01', '1201012', '1201012', 24, '00000$24В', 0, '2010-03-01', 0),
 (2, 1, 2, '202', 'Бухгалтер', '100', '00000$591', NULL, 'Астана', '00000$551', 90000, 120000, 3, '00000$24СП', NULL, 0, 20, 50, 'Учёт и отчётность', NULL, '2010-03-02', '2010-03-20', NULL, NULL, 6, '00000$24СП', 0, '2010-03-02', 0),
 (3, 1, 4, '201', 'Программист 1С', '200', '00000$591', '021001', 'Астана', '00000$551', 120000, 180000, 1, '00000$24В', NULL, 0, 20, 40, 'Сопровождение 1С', NULL, '2010-03-03', '2010-04-03', '5В070300', NULL, 12, '00000$24В', 0, '2010-03-03', 0);

INSERT INTO archiv_vac (idvacansy, uid, NPP, codprof, utprof, viddejt, graf, zan, kolvak, date_add, date_end, COD_SPEC, stagspec, LINE_VER, DATEIZ) VALUES
 (100, 1, 1, '201', 'Программист (архив)', '200', '00000$591', '00000$551', 1, '2009-05-01', '2009-07-01', '1201012', 12, 0, '2009-07-01');

INSERT INTO inyaz (NPP, CODVAC, LANG, `LEVEL`, DATEIZ, DATEBEG) VALUES
 (1, 1, '00000$463', '2', '2010-03-01', '2010-03-01');

-- Job seekers (PASSWD 1 direct, 2 by an agency) with their resumes and languages
INSERT INTO modresreg (NPP, FAM, IM, OT, POL, DATERG, REGION, GOROD, ADDRESS, TEL, EMAIL, EDUCAT, LOGIN, PASSWD, DATEIZ, DATEBEG, uid, COD_SPEC, COD_KVAL, LINE_VER, namepol, namekr, fl_show_sex_age, FL_VO) VALUES
 (1, 'Нурланов', 'Асхат', 'Маратович', '00000$041', '1985-04-12', '19010', '19011', 'ул. Бейбитшилик, 20', '+7 701 1111111', 'askhat@mail.kz', '00000$24В', 'askhat', '1', '2010-03-05', '2010-03-05', 1, '1201012', '1201012', 0, NULL, NULL, 1, 0),
 (2, 'Петрова', 'Мария', 'Ивановна', '00000$042', '1990-09-01', '19010', '19011', 'ул. Победы, 7', '+7 701 2222222', 'maria@mail.kz', '00000$24СП', 'maria', '1', '2010-03-06', '2010-03-06', 1, NULL, NULL, 0, NULL, NULL, 1, 0),
 (3, 'Смагулов', 'Ержан', NULL, NULL, NULL, '19010', '19011', 'ул. Абая, 5', '+7 7172 333333', 'info@rabota.kz', NULL, '620300000003', '2', '2010-03-07', '2010-03-07', 2, NULL, NULL, 0, 'ТОО "Кадровое агентство Работа"', 'КА Работа', 0, 0);

INSERT INTO resume (NPP, CODREG, UTPROF, COD, MANY, TYPEJ, SHEDULE, STAG, TEXTRES, DATEIZ, DATEBEG, DATEEND, REGION, uid, COD_SPEC, COD_KVAL, LINE_VER, kolres, show_count) VALUES
 (1, 1, 'Программист', '201', '200000', '00000$591', '00000$551', 60, 'Опыт разработки пять лет', '2010-03-05', '2010-03-05', '2010-06-05', '19', 1, '1201012', '1201012', 0, 1, 0),
 (2, 2, 'Бухгалтер', '202', '100000', '00000$591', '00000$551', 24, 'Опыт учёта два года', '2010-03-06', '2010-03-06', '2010-06-06', '19', 1, NULL, NULL, 0, 1, 0);

INSERT INTO archiv_res (NPP, CODREG, UTPROF, COD, STAG, DATEIZ, DATEBEG, DATEEND, REGION, uid, LINE_VER) VALUES
 (100, 1, 'Оператор ЭВМ', '201', 36, '2009-01-10', '2009-01-10', '2009-04-10', '19', 1, 0);

INSERT INTO inyazres (NPP, CODRES, LANG, `LEVEL`, DATEIZ, DATEBEG, uid) VALUES
 (1, 1, '00000$463', '1', '2010-03-05', '2010-03-05', 1);

INSERT INTO kolvakres (ID_VAKRES, NPP, REC_TYPE, DATE_SVED, KOLVAK, KOLRES, CODPROF, DATEIZ, LINE_VER) VALUES
 (1, 1, 1, '2010-03-01', 2, 0, '201', '2010-03-01', 0);
INSERT INTO koldatsved (ID_DATESVED, NPP, DATE_SVED, REC_TYPE, DATEIZ, LINE_VER) VALUES
 (1, 1, '2010-03-01', 1, '2010-03-01', 0);
