-- The schema of CharityDb.mdb. The OleDb stand-in (stubs/OleDb.vb) runs it to make the data file
-- when the program's folder has none.
CREATE TABLE charity (id INTEGER PRIMARY KEY AUTOINCREMENT, name TEXT, serial TEXT, tel TEXT, address TEXT);
INSERT INTO charity (name, serial, tel, address) VALUES ('', '', '', '');

CREATE TABLE class (classification TEXT PRIMARY KEY);
CREATE TABLE poverty (poverty TEXT PRIMARY KEY);
CREATE TABLE supervisor (supervisor TEXT PRIMARY KEY);

CREATE TABLE family_info (f_code TEXT PRIMARY KEY, paterfamilias TEXT, f_type TEXT, father TEXT, mother TEXT,
    f_poverty TEXT, f_address TEXT, f_telephone TEXT, f_supervisor TEXT, f_notes TEXT);
CREATE TABLE family_persons (p_serial TEXT PRIMARY KEY, f_code TEXT, p_name TEXT, p_kinship TEXT, p_gender TEXT,
    p_age TEXT, p_job TEXT, p_notes TEXT);
CREATE TABLE subsidies (s_id TEXT PRIMARY KEY, f_code TEXT, s_type TEXT, s_value TEXT, s_date TEXT, s_notes TEXT);

-- passport is the bit mask of the screens an account may open: 1 program management and user
-- accounts, 2 families, 4 family members, 8 aid, 16 reports.
CREATE TABLE accounts (user_name TEXT PRIMARY KEY, password TEXT, passport INTEGER);
INSERT INTO accounts (user_name, password, passport) VALUES ('admin', 'admin', 31);

-- The saved queries that the report datasets read.
CREATE VIEW f4 AS
    SELECT T1.f_code AS T1_f_code, T1.paterfamilias AS paterfamilias, T1.f_type AS f_type, T1.f_poverty AS f_poverty,
           T1.father AS father, T1.mother AS mother, T1.f_supervisor AS f_supervisor, T2.f_code AS T2_f_code,
           T2.p_name AS p_name, T2.p_kinship AS p_kinship, T2.p_gender AS p_gender, T2.p_age AS p_age, T2.p_job AS p_job
    FROM family_info AS T1 INNER JOIN family_persons AS T2 ON T1.f_code = T2.f_code;
CREATE VIEW f5 AS SELECT f_code, s_id, s_type, s_value, s_date FROM subsidies;
CREATE VIEW f6 AS
    SELECT f_code, paterfamilias, f_type, f_poverty, father, mother, f_supervisor FROM family_info ORDER BY f_poverty;
CREATE VIEW f7 AS
    SELECT f_code, paterfamilias, f_type, f_poverty, father, mother, f_notes, f_telephone, f_supervisor
    FROM family_info ORDER BY f_supervisor;
