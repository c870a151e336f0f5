-- The program's PostgreSQL database (curricula_db): every table the code reads or writes.
-- Dates are sent as '#M/D/YYYY#' (UsefulModule.DateToSQL), which PostgreSQL reads month first.
ALTER DATABASE curricula_db SET datestyle = 'ISO, MDY';
SET datestyle = 'ISO, MDY';

CREATE TABLE schools (cs integer PRIMARY KEY, schoolname text NOT NULL, showcids integer NOT NULL DEFAULT 0);
CREATE TABLE users (uid integer PRIMARY KEY, cs integer NOT NULL, un text NOT NULL, thepass text, dayon date);
CREATE TABLE usercomps (uid integer NOT NULL, compid bigint NOT NULL UNIQUE);

CREATE TABLE shoolparts (csp serial PRIMARY KEY, cs integer NOT NULL, fullname text NOT NULL, shortname text NOT NULL,
  r integer NOT NULL DEFAULT 0, g integer NOT NULL DEFAULT 0, b integer NOT NULL DEFAULT 0);
CREATE TABLE tarif1 (ct1 serial PRIMARY KEY, cs integer NOT NULL, fio text NOT NULL, dayon date NOT NULL, dayoff date NOT NULL);
CREATE TABLE schoolgroups (cg serial PRIMARY KEY, cs integer NOT NULL, cy integer NOT NULL, gn text NOT NULL, nick text,
  tog integer NOT NULL DEFAULT 1, csp integer NOT NULL DEFAULT 0);
CREATE TABLE schoolgroupnos (cg integer NOT NULL, dayon date NOT NULL, nc integer NOT NULL DEFAULT 0,
  nc1 integer NOT NULL DEFAULT 0, nc2 integer NOT NULL DEFAULT 0);
CREATE TABLE klruk (ct1 integer NOT NULL, cg integer NOT NULL, dayon date NOT NULL);

CREATE TABLE familieskey (cf serial PRIMARY KEY, cs integer NOT NULL, cy integer NOT NULL, isdeleted integer NOT NULL DEFAULT 0);
CREATE TABLE families (cf integer NOT NULL, cg integer NOT NULL, isdeleted integer NOT NULL DEFAULT 0);
CREATE TABLE familytimesheet (ct2 serial PRIMARY KEY, cf integer NOT NULL, cp integer NOT NULL, w integer NOT NULL DEFAULT 100,
  x integer NOT NULL DEFAULT 0, y integer NOT NULL DEFAULT 0, isdeleted integer NOT NULL DEFAULT 0);
CREATE TABLE family_h (cfh serial PRIMARY KEY, ct2 integer NOT NULL, h real NOT NULL DEFAULT 0, dayon date NOT NULL, dayoff date NOT NULL);
CREATE TABLE family_ct1 (cf1 serial PRIMARY KEY, ct2 integer NOT NULL, ct1 integer NOT NULL, dayon date NOT NULL, dayoff date NOT NULL);
CREATE TABLE family_nc (cfn serial PRIMARY KEY, ct2 integer NOT NULL, nc integer NOT NULL DEFAULT 0, nc1 integer NOT NULL DEFAULT 0,
  nc2 integer NOT NULL DEFAULT 0, dayon date NOT NULL, dayoff date NOT NULL);

CREATE TABLE default_cur (cs integer NOT NULL, cp integer NOT NULL, pri integer NOT NULL DEFAULT 0, partofcur integer NOT NULL DEFAULT 1,
  pr1 integer NOT NULL DEFAULT 300, pr5 integer NOT NULL DEFAULT 300, pr10 integer NOT NULL DEFAULT 300,
  kl1 real NOT NULL DEFAULT 0, kl2 real NOT NULL DEFAULT 0, kl3 real NOT NULL DEFAULT 0, kl4 real NOT NULL DEFAULT 0,
  kl5 real NOT NULL DEFAULT 0, kl6 real NOT NULL DEFAULT 0, kl7 real NOT NULL DEFAULT 0, kl8 real NOT NULL DEFAULT 0,
  kl9 real NOT NULL DEFAULT 0, kl10 real NOT NULL DEFAULT 0, kl11 real NOT NULL DEFAULT 0,
  h_s_flag integer NOT NULL DEFAULT 1, PRIMARY KEY (cs, cp));

CREATE TABLE standartsubjects (cp integer PRIMARY KEY, subjectname text NOT NULL);
-- A school's own subjects are numbered above the standard list, so both can serve as subject codes.
CREATE SEQUENCE extra_subjects_esid_seq START 1001;
CREATE TABLE extra_subjects (esid integer PRIMARY KEY DEFAULT nextval('extra_subjects_esid_seq'), cs integer NOT NULL,
  uid integer NOT NULL DEFAULT 0, subject text NOT NULL, cp_in_5s integer NOT NULL DEFAULT 0);
ALTER SEQUENCE extra_subjects_esid_seq OWNED BY extra_subjects.esid;

CREATE TABLE notificationbottom (rid serial PRIMARY KEY, cs integer NOT NULL, b integer NOT NULL, bottext text,
  v integer NOT NULL DEFAULT 1, UNIQUE (cs, b));

-- The test school that an unregistered computer works in.
INSERT INTO schools (cs, schoolname) VALUES (1, 'Тестовая №1');

INSERT INTO standartsubjects (cp, subjectname) VALUES
  (1, 'Русский язык'), (2, 'Литературное чтение'), (3, 'Литература'), (4, 'Родной язык'), (5, 'Родная литература'),
  (6, 'Иностранный язык (английский)'), (7, 'Второй иностранный язык'), (8, 'Математика'), (9, 'Алгебра'),
  (10, 'Геометрия'), (11, 'Вероятность и статистика'), (12, 'Информатика'), (13, 'Окружающий мир'),
  (14, 'История'), (15, 'Обществознание'), (16, 'География'), (17, 'Биология'), (18, 'Физика'), (19, 'Химия'),
  (20, 'Астрономия'), (21, 'ОРКСЭ'), (22, 'ОДНКНР'), (23, 'Изобразительное искусство'), (24, 'Музыка'),
  (25, 'Труд (технология)'), (26, 'Физическая культура'), (27, 'ОБЗР'), (28, 'Индивидуальный проект'),
  (29, 'Внеурочная деятельность'), (30, 'Разговоры о важном');
