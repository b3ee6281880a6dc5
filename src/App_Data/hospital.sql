-- The hospital database that the bed status page reads: only the tables and columns its queries need, with sample data.
CREATE TABLE salutation (sac_code INT PRIMARY KEY, sac_alias VARCHAR(10));
CREATE TABLE patient (pt_no VARCHAR(20) PRIMARY KEY, pt_saccode INT, ptc_ptname VARCHAR(100));
CREATE TABLE doctor (doc_code INT PRIMARY KEY, doc_name VARCHAR(100));
CREATE TABLE ipadmission (ip_id INT PRIMARY KEY, ip_no VARCHAR(20), ip_ptno VARCHAR(20), ip_hocode VARCHAR(10), ip_doccode INT, ip_date DATETIME);
CREATE TABLE nursingstation (nsc_code INT PRIMARY KEY, nsc_alias VARCHAR(30));
CREATE TABLE roomtype (rtc_code INT PRIMARY KEY, rtc_desc VARCHAR(50));
CREATE TABLE bed (bdc_no VARCHAR(10) PRIMARY KEY, bdc_nsccode INT, bdc_rtccode INT);
CREATE TABLE users (usc_code INT PRIMARY KEY, usc_name VARCHAR(50));
CREATE TABLE bedmovement (rmc_id INT PRIMARY KEY, rmc_ipno VARCHAR(20), rmc_bdcno VARCHAR(10), rmc_occupby VARCHAR(20));
CREATE TABLE bedmovementdetail (rmd_rmcid INT, rmd_occupdate DATETIME, rmd_relesedate DATETIME, rmd_usccode INT);

INSERT INTO salutation VALUES (1, 'Mr.'), (2, 'Mrs.'), (3, 'Ms.');
INSERT INTO patient VALUES ('P1001', 1, 'John Mathew'), ('P1002', 2, 'Mary Thomas'), ('P1003', 3, 'Anu Varghese'),
  ('P1004', 1, 'Ravi Kumar'), ('P1005', 2, 'Leela Nair'), ('P1006', 1, 'Joseph Paul');
INSERT INTO doctor VALUES (1, 'Dr. Susan George'), (2, 'Dr. Arun Menon');
-- P1003 was never admitted; P1004's admission has no IP number yet; P1005 was admitted only at HC02; P1006 has no bed yet.
INSERT INTO ipadmission VALUES (1, 'IP0001', 'P1001', 'HC01', 1, '2026-01-05 09:00'), (2, 'IP0002', 'P1002', 'HC01', 2, '2026-11-20 10:30'),
  (3, 'IP0003', 'P1005', 'HC02', 2, '2026-11-25 08:15'), (4, NULL, 'P1004', 'HC01', 1, '2026-12-01 11:00'),
  (5, 'IP0005', 'P1001', 'HC01', 2, '2026-11-28 14:00'), (6, 'IP0006', 'P1006', 'HC01', 1, '2026-12-14 18:00');
INSERT INTO nursingstation VALUES (1, 'NS-1'), (2, 'ICU');
INSERT INTO roomtype VALUES (1, 'General Ward'), (2, 'Private Room'), (3, 'Intensive Care');
INSERT INTO bed VALUES ('B101', 1, 1), ('B102', 1, 1), ('B201', 1, 2), ('ICU1', 2, 3), ('ICU2', 2, 3);
INSERT INTO users VALUES (1, 'Nurse Admin'), (2, 'Ward Clerk');
INSERT INTO bedmovement VALUES (1, 'IP0001', 'B101', 'Patient'), (2, 'IP0002', 'ICU1', 'Patient'), (3, 'IP0002', 'B201', 'Patient'),
  (4, 'IP0003', 'B102', 'Patient'), (5, 'IP0003', 'B101', 'Patient'), (6, 'IP0005', 'B102', 'Patient'), (7, 'IP0005', 'ICU2', 'Patient');
INSERT INTO bedmovementdetail VALUES (1, '2026-01-05 09:30', '2026-01-12 12:00', 1), (2, '2026-11-20 11:00', '2026-11-23 09:00', 1),
  (3, '2026-11-23 09:15', NULL, 2), (4, '2026-11-25 08:30', '2026-11-30 10:00', 2), (5, '2026-11-30 10:15', NULL, 1),
  (6, '2026-11-28 14:30', '2026-12-02 16:00', 2), (7, '2026-12-02 16:30', NULL, 2);
