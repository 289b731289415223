-- Databases and tables of the program: cs2002 (WSREC.DBDir), the per-business database
-- jinryo01 (WSREC.JinryoDir & Saup, setup 00/027 = 'jinryo', business 01) and test (the
-- temporary tables of frmToyakExpected and frmSearchStock). Dates are yyyyMMdd strings,
-- times yyyyMMddHHmmss strings, amounts DECIMAL. Every column has a default, because the
-- INSERTs of the code name only some of them.

CREATE DATABASE IF NOT EXISTS cs2002 DEFAULT CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS jinryo01 DEFAULT CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS test DEFAULT CHARACTER SET utf8mb4;

USE cs2002;

-- Program settings: su_kwamok '00' for the whole site, '01'..'09' per business.
CREATE TABLE IF NOT EXISTS setup (
  su_kwamok VARCHAR(2) NOT NULL DEFAULT '',
  su_no VARCHAR(3) NOT NULL DEFAULT '',
  su_value VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (su_kwamok, su_no)
);

-- Users; user_pass holds the upper-case hex SHA-256 of the password (modLogin).
CREATE TABLE IF NOT EXISTS member (
  user_id VARCHAR(20) NOT NULL,
  user_pass VARCHAR(100) NOT NULL DEFAULT '',
  user_prevpass VARCHAR(100) NOT NULL DEFAULT '',
  user_bu VARCHAR(2) NOT NULL DEFAULT '',
  user_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  user_name VARCHAR(50) NOT NULL DEFAULT '',
  user_jungji VARCHAR(8) NOT NULL DEFAULT '',
  user_part VARCHAR(2) NOT NULL DEFAULT '',
  user_signpath VARCHAR(255) NOT NULL DEFAULT '',
  user_etc1 VARCHAR(100) NOT NULL DEFAULT '',
  user_etc2 VARCHAR(100) NOT NULL DEFAULT '',
  user_etc3 VARCHAR(100) NOT NULL DEFAULT '',
  user_etc4 VARCHAR(100) NOT NULL DEFAULT '',
  user_etc5 VARCHAR(100) NOT NULL DEFAULT '',
  user_indate VARCHAR(14) NOT NULL DEFAULT '',
  user_pwdate VARCHAR(14) NOT NULL DEFAULT '',
  user_certid VARCHAR(100) NOT NULL DEFAULT '',
  user_certpass VARCHAR(255) NOT NULL DEFAULT '',
  user_certdn VARCHAR(255) NOT NULL DEFAULT '',
  user_certssn VARCHAR(20) NOT NULL DEFAULT '',
  user_certstatus VARCHAR(10) NOT NULL DEFAULT '',
  user_certsymd VARCHAR(14) NOT NULL DEFAULT '',
  user_certeymd VARCHAR(14) NOT NULL DEFAULT '',
  user_certnumber VARCHAR(50) NOT NULL DEFAULT '',
  user_certdate VARCHAR(14) NOT NULL DEFAULT '',
  user_lock VARCHAR(1) NOT NULL DEFAULT '',
  user_lockdate VARCHAR(14) NOT NULL DEFAULT '',
  PRIMARY KEY (user_id)
);

-- The business's NIMS registration (Set_LoginData).
CREATE TABLE IF NOT EXISTS drugmanagementbase (
  dmb_saup VARCHAR(2) NOT NULL,
  dmb_drugno VARCHAR(20) NOT NULL DEFAULT '',
  dmb_company VARCHAR(100) NOT NULL DEFAULT '',
  dmb_bogoname VARCHAR(50) NOT NULL DEFAULT '',
  dmb_name VARCHAR(50) NOT NULL DEFAULT '',
  dmb_tel VARCHAR(20) NOT NULL DEFAULT '',
  dmb_hptel VARCHAR(20) NOT NULL DEFAULT '',
  dmb_nimsid VARCHAR(50) NOT NULL DEFAULT '',
  dmb_nimskey VARCHAR(255) NOT NULL DEFAULT '',
  dmb_nimsenckey VARCHAR(2000) NOT NULL DEFAULT '',
  PRIMARY KEY (dmb_saup)
);

-- One report to NIMS (Insert_DrugManagement). dm_toyakyuhyungvalue holds EncSql's
-- HEX(AES_ENCRYPT(...)).
CREATE TABLE IF NOT EXISTS drugmanagement (
  dm_saup VARCHAR(2) NOT NULL DEFAULT '',
  dm_key VARCHAR(255) NOT NULL DEFAULT '',
  dm_userno VARCHAR(50) NOT NULL DEFAULT '',
  dm_ymd VARCHAR(8) NOT NULL DEFAULT '',
  dm_bogoymd VARCHAR(8) NOT NULL DEFAULT '',
  dm_drugno VARCHAR(20) NOT NULL DEFAULT '',
  dm_gubun VARCHAR(3) NOT NULL DEFAULT '',
  dm_refuserno VARCHAR(50) NOT NULL DEFAULT '',
  dm_bogocode VARCHAR(1) NOT NULL DEFAULT '',
  dm_bogostate VARCHAR(1) NOT NULL DEFAULT '0',
  dm_bigo VARCHAR(1000) NOT NULL DEFAULT '',
  dm_subulbigo VARCHAR(1000) NOT NULL DEFAULT '',
  dm_bogoname VARCHAR(50) NOT NULL DEFAULT '',
  dm_bogocompany VARCHAR(100) NOT NULL DEFAULT '',
  dm_name VARCHAR(50) NOT NULL DEFAULT '',
  dm_tel VARCHAR(20) NOT NULL DEFAULT '',
  dm_hptel VARCHAR(20) NOT NULL DEFAULT '',
  dm_rnd INT NOT NULL DEFAULT 0,
  dm_opdrugcompany VARCHAR(100) NOT NULL DEFAULT '',
  dm_opdrugno VARCHAR(20) NOT NULL DEFAULT '',
  dm_opstorage VARCHAR(20) NOT NULL DEFAULT '',
  dm_toyakgubun VARCHAR(2) NOT NULL DEFAULT '',
  dm_toyakyuhyung VARCHAR(2) NOT NULL DEFAULT '',
  dm_toyakyuhyungvalue VARCHAR(255) NOT NULL DEFAULT '',
  dm_toyakuserno VARCHAR(20) NOT NULL DEFAULT '',
  dm_toyaksuname VARCHAR(100) NOT NULL DEFAULT '',
  dm_toyakyoyangkiho VARCHAR(20) NOT NULL DEFAULT '',
  dm_toyakhospital VARCHAR(100) NOT NULL DEFAULT '',
  dm_toyakjongbl VARCHAR(10) NOT NULL DEFAULT '',
  dm_toyakmeonheo VARCHAR(20) NOT NULL DEFAULT '',
  dm_toyakdoctor VARCHAR(50) NOT NULL DEFAULT '',
  dm_toyakgyobu VARCHAR(50) NOT NULL DEFAULT '',
  dm_toyakskcode VARCHAR(1000) NOT NULL DEFAULT '',
  dm_dsgubun VARCHAR(2) NOT NULL DEFAULT '',
  dm_dssayu VARCHAR(255) NOT NULL DEFAULT '',
  dm_dsway VARCHAR(2) NOT NULL DEFAULT '',
  dm_dsplace VARCHAR(255) NOT NULL DEFAULT '',
  dm_dsymd VARCHAR(8) NOT NULL DEFAULT '',
  dm_dsoffice VARCHAR(255) NOT NULL DEFAULT '',
  dm_transfer VARCHAR(2) NOT NULL DEFAULT '',
  dm_filecnt INT NOT NULL DEFAULT 0,
  dm_nimsid VARCHAR(50) NOT NULL DEFAULT '',
  dm_inuser VARCHAR(20) NOT NULL DEFAULT '',
  dm_indate VARCHAR(14) NOT NULL DEFAULT '',
  dm_send VARCHAR(1) NOT NULL DEFAULT '',
  KEY (dm_userno),
  KEY (dm_saup, dm_gubun, dm_ymd)
);

-- Medication reports waiting for their check (Insert_DrugManagement with CheckIndex 1): the
-- columns of drugmanagement and the patient's; a new row is unchecked (dm_check 'N') and not
-- deleted (dm_dc '0').
CREATE TABLE IF NOT EXISTS drugmanagementcheck LIKE drugmanagement;
ALTER TABLE drugmanagementcheck
  ADD COLUMN IF NOT EXISTS dm_chart VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS dm_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS dm_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS dm_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS dm_check VARCHAR(1) NOT NULL DEFAULT 'N',
  ADD COLUMN IF NOT EXISTS dm_dc VARCHAR(1) NOT NULL DEFAULT '0';

-- The product lines of a report (Insert_DrugProduct).
CREATE TABLE IF NOT EXISTS drugproduct (
  dp_saup VARCHAR(2) NOT NULL DEFAULT '',
  dp_userno VARCHAR(50) NOT NULL DEFAULT '',
  dp_userlineno VARCHAR(50) NOT NULL DEFAULT '',
  dp_storage VARCHAR(20) NOT NULL DEFAULT '',
  dp_mtcode VARCHAR(4) NOT NULL DEFAULT '',
  dp_code VARCHAR(20) NOT NULL DEFAULT '',
  dp_jejono VARCHAR(50) NOT NULL DEFAULT '',
  dp_ilno VARCHAR(50) NOT NULL DEFAULT '',
  dp_usu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_prdudanwi VARCHAR(20) NOT NULL DEFAULT '',
  dp_nsu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_prdndanwi VARCHAR(20) NOT NULL DEFAULT '',
  dp_myung VARCHAR(255) NOT NULL DEFAULT '',
  dp_barcode VARCHAR(255) NOT NULL DEFAULT '',
  dp_prdusu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_prdnsu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_validity VARCHAR(20) NOT NULL DEFAULT '',
  dp_special VARCHAR(20) NOT NULL DEFAULT '',
  dp_indate VARCHAR(14) NOT NULL DEFAULT '',
  dp_dc VARCHAR(1) NOT NULL DEFAULT '0',
  dp_inout VARCHAR(1) NOT NULL DEFAULT '0',
  dp_htoyak DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_ilto DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_haesu INT NOT NULL DEFAULT 0,
  dp_chongto INT NOT NULL DEFAULT 0,
  dp_totalact DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_outamount DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_dsamount DECIMAL(18,4) NOT NULL DEFAULT 0,
  dp_dsdanwi VARCHAR(20) NOT NULL DEFAULT '',
  KEY (dp_userno, dp_userlineno),
  KEY (dp_code)
);

-- The stock ledger: every movement in (+) or out (-) of a lot (Insert_Drugproductlist).
CREATE TABLE IF NOT EXISTS drugproductlist (
  dpl_auto INT NOT NULL AUTO_INCREMENT,
  dpl_saup VARCHAR(2) NOT NULL DEFAULT '',
  dpl_userno VARCHAR(50) NOT NULL DEFAULT '',
  dpl_userlineno VARCHAR(50) NOT NULL DEFAULT '',
  dpl_code VARCHAR(20) NOT NULL DEFAULT '',
  dpl_myung VARCHAR(255) NOT NULL DEFAULT '',
  dpl_jejono VARCHAR(50) NOT NULL DEFAULT '',
  dpl_ilno VARCHAR(50) NOT NULL DEFAULT '',
  dpl_storage VARCHAR(20) NOT NULL DEFAULT '',
  dpl_yscode VARCHAR(20) NOT NULL DEFAULT '',
  dpl_ycode VARCHAR(20) NOT NULL DEFAULT '',
  dpl_special VARCHAR(20) NOT NULL DEFAULT '',
  dpl_barcode VARCHAR(255) NOT NULL DEFAULT '',
  dpl_validity VARCHAR(20) NOT NULL DEFAULT '',
  dpl_prdnsu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpl_prdndanwi VARCHAR(20) NOT NULL DEFAULT '',
  dpl_prdusu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpl_prdudanwi VARCHAR(20) NOT NULL DEFAULT '',
  dpl_inamount DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpl_outamount DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpl_dsamount DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpl_inout VARCHAR(1) NOT NULL DEFAULT '',
  dpl_inuser VARCHAR(20) NOT NULL DEFAULT '',
  dpl_inusername VARCHAR(50) NOT NULL DEFAULT '',
  dpl_indate VARCHAR(14) NOT NULL DEFAULT '',
  dpl_dc VARCHAR(1) NOT NULL DEFAULT '0',
  dpl_dcuser VARCHAR(20) NOT NULL DEFAULT '',
  dpl_dcusername VARCHAR(50) NOT NULL DEFAULT '',
  dpl_dcdate VARCHAR(14) NOT NULL DEFAULT '',
  dpl_jyauto INT NOT NULL DEFAULT 0,
  dpl_chart VARCHAR(20) NOT NULL DEFAULT '',
  dpl_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  dpl_ymd VARCHAR(8) NOT NULL DEFAULT '',
  dpl_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  dpl_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  PRIMARY KEY (dpl_auto),
  KEY (dpl_userno, dpl_userlineno),
  KEY (dpl_saup, dpl_code)
);

-- NIMS products matched to the clinic's drug codes (frmMatchingYs).
CREATE TABLE IF NOT EXISTS drugproductcode (
  dpc_ycode VARCHAR(20) NOT NULL DEFAULT '',
  dpc_code VARCHAR(20) NOT NULL DEFAULT '',
  dpc_name VARCHAR(255) NOT NULL DEFAULT '',
  dpc_druggubun VARCHAR(50) NOT NULL DEFAULT '',
  dpc_special VARCHAR(20) NOT NULL DEFAULT '',
  dpc_prdnsu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpc_prdndanwi VARCHAR(20) NOT NULL DEFAULT '',
  dpc_prdusu DECIMAL(18,4) NOT NULL DEFAULT 0,
  dpc_prdudanwi VARCHAR(20) NOT NULL DEFAULT '',
  dpc_rgsymd VARCHAR(14) NOT NULL DEFAULT '',
  dpc_updymd VARCHAR(14) NOT NULL DEFAULT '',
  PRIMARY KEY (dpc_ycode, dpc_code),
  KEY (dpc_code)
);

-- Companies the business trades with (frmMatchingCompany, REPLACE by dc_opdrugno).
CREATE TABLE IF NOT EXISTS drugcompany (
  dc_opdrugno VARCHAR(20) NOT NULL,
  dc_opdrugcompany VARCHAR(100) NOT NULL DEFAULT '',
  dc_induty VARCHAR(50) NOT NULL DEFAULT '',
  dc_hdntcd VARCHAR(20) NOT NULL DEFAULT '',
  dc_hdntnm VARCHAR(50) NOT NULL DEFAULT '',
  dc_bogoname VARCHAR(50) NOT NULL DEFAULT '',
  dc_name VARCHAR(50) NOT NULL DEFAULT '',
  dc_tel VARCHAR(20) NOT NULL DEFAULT '',
  dc_saupkiho VARCHAR(20) NOT NULL DEFAULT '',
  dc_yoyangkiho VARCHAR(20) NOT NULL DEFAULT '',
  PRIMARY KEY (dc_opdrugno)
);

-- Dispensing list of the pharmacy system (frmJoje_Main): djl_gubun 'A' one drug of a
-- dispensing, 'B' its memo.
CREATE TABLE IF NOT EXISTS drugjojelist (
  djl_auto INT NOT NULL AUTO_INCREMENT,
  djl_gubun VARCHAR(1) NOT NULL DEFAULT '',
  djl_jojeymd VARCHAR(8) NOT NULL DEFAULT '',
  djl_jojeno VARCHAR(20) NOT NULL DEFAULT '',
  djl_saup VARCHAR(2) NOT NULL DEFAULT '',
  djl_ymd VARCHAR(8) NOT NULL DEFAULT '',
  djl_chart VARCHAR(20) NOT NULL DEFAULT '',
  djl_suname VARCHAR(100) NOT NULL DEFAULT '',
  djl_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  djl_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  djl_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  djl_yscode VARCHAR(20) NOT NULL DEFAULT '',
  djl_myung VARCHAR(255) NOT NULL DEFAULT '',
  djl_ilto DECIMAL(18,4) NOT NULL DEFAULT 0,
  djl_haesu INT NOT NULL DEFAULT 0,
  djl_chongto INT NOT NULL DEFAULT 0,
  djl_chk VARCHAR(1) NOT NULL DEFAULT '0',
  djl_userno VARCHAR(50) NOT NULL DEFAULT '',
  djl_refuserno VARCHAR(50) NOT NULL DEFAULT '',
  djl_dc VARCHAR(1) NOT NULL DEFAULT '0',
  djl_dcuser VARCHAR(20) NOT NULL DEFAULT '',
  djl_dcdate VARCHAR(14) NOT NULL DEFAULT '',
  djl_dcchk VARCHAR(1) NOT NULL DEFAULT '0',
  djl_dcgubun VARCHAR(10) NOT NULL DEFAULT '',
  djl_memo TEXT NOT NULL DEFAULT '',
  PRIMARY KEY (djl_auto),
  KEY (djl_jojeymd, djl_jojeno)
);

-- Amounts given out per dispensing line (frmJoje_Main.AmountController).
CREATE TABLE IF NOT EXISTS drugjojeout (
  djo_auto INT NOT NULL AUTO_INCREMENT,
  djo_djlauto INT NOT NULL DEFAULT 0,
  djo_chauto INT NOT NULL DEFAULT 0,
  djo_ilto DECIMAL(18,4) NOT NULL DEFAULT 0,
  djo_haesu INT NOT NULL DEFAULT 0,
  djo_chongto INT NOT NULL DEFAULT 0,
  djo_chk VARCHAR(1) NOT NULL DEFAULT '',
  djo_etc1 VARCHAR(255) NOT NULL DEFAULT '',
  djo_etc2 VARCHAR(255) NOT NULL DEFAULT '',
  djo_etc3 VARCHAR(255) NOT NULL DEFAULT '',
  djo_etc4 VARCHAR(255) NOT NULL DEFAULT '',
  djo_etc5 VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (djo_auto),
  KEY (djo_djlauto)
);

-- Prescription record of the clinic system (DUR): the issue number and illness codes.
CREATE TABLE IF NOT EXISTS durlist (
  dl_auto INT NOT NULL AUTO_INCREMENT,
  dl_saup VARCHAR(2) NOT NULL DEFAULT '',
  dl_chart VARCHAR(20) NOT NULL DEFAULT '',
  dl_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  dl_ymd VARCHAR(8) NOT NULL DEFAULT '',
  dl_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  dl_tewonday VARCHAR(1) NOT NULL DEFAULT '0',
  dl_dc VARCHAR(1) NOT NULL DEFAULT '0',
  dl_inout VARCHAR(1) NOT NULL DEFAULT '',
  dl_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  dl_gyobu VARCHAR(10) NOT NULL DEFAULT '',
  dl_skcode VARCHAR(1000) NOT NULL DEFAULT '',
  PRIMARY KEY (dl_auto),
  KEY (dl_chart, dl_ymd)
);

-- Drug codes of the clinic system.
CREATE TABLE IF NOT EXISTS ys (
  ys_code VARCHAR(20) NOT NULL DEFAULT '',
  ys_etc2 VARCHAR(10) NOT NULL DEFAULT '',
  ys_etc8 VARCHAR(50) NOT NULL DEFAULT '',
  ys_hmcode VARCHAR(20) NOT NULL DEFAULT '',
  ys_amp VARCHAR(10) NOT NULL DEFAULT '',
  ys_special VARCHAR(1) NOT NULL DEFAULT '',
  ys_notbatch VARCHAR(1) NOT NULL DEFAULT '',
  ys_jungji VARCHAR(8) NOT NULL DEFAULT '',
  ys_yakgu VARCHAR(2) NOT NULL DEFAULT '',
  KEY (ys_code)
);

-- Drug code to insurance code (ycode) by date.
CREATE TABLE IF NOT EXISTS jk (
  jk_code VARCHAR(20) NOT NULL DEFAULT '',
  jk_ymd VARCHAR(8) NOT NULL DEFAULT '',
  jk_ycode VARCHAR(20) NOT NULL DEFAULT '',
  jk_kormyung VARCHAR(255) NOT NULL DEFAULT '',
  KEY (jk_code, jk_ymd),
  KEY (jk_ycode)
);

-- Patients. wj_jumin and wj_etc22 are plain, or HEX(AES_ENCRYPT(...)) when setup 00/171 is 'Y'.
CREATE TABLE IF NOT EXISTS wj (
  wj_auto INT NOT NULL AUTO_INCREMENT,
  wj_chart VARCHAR(20) NOT NULL DEFAULT '',
  wj_suname VARCHAR(100) NOT NULL DEFAULT '',
  wj_birthday VARCHAR(8) NOT NULL DEFAULT '',
  wj_sex VARCHAR(1) NOT NULL DEFAULT '',
  wj_jumin VARCHAR(255) NOT NULL DEFAULT '',
  wj_tel VARCHAR(50) NOT NULL DEFAULT '',
  wj_fymd VARCHAR(8) NOT NULL DEFAULT '',
  wj_lymd VARCHAR(8) NOT NULL DEFAULT '',
  wj_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  wj_etc1 VARCHAR(255) NOT NULL DEFAULT '',
  wj_etc2 VARCHAR(255) NOT NULL DEFAULT '',
  wj_etc15 VARCHAR(255) NOT NULL DEFAULT '',
  wj_etc22 VARCHAR(255) NOT NULL DEFAULT '',
  wj_enctype VARCHAR(1) NOT NULL DEFAULT '',
  PRIMARY KEY (wj_auto),
  KEY (wj_chart)
);

-- Patient search list with the insurance columns (frmInjukSearch).
CREATE TABLE IF NOT EXISTS sw (
  wj_chart VARCHAR(20) NOT NULL DEFAULT '',
  wj_suname VARCHAR(100) NOT NULL DEFAULT '',
  wj_birthday VARCHAR(8) NOT NULL DEFAULT '',
  wj_sex VARCHAR(1) NOT NULL DEFAULT '',
  wj_tel VARCHAR(50) NOT NULL DEFAULT '',
  wj_fymd VARCHAR(8) NOT NULL DEFAULT '',
  wj_lymd VARCHAR(8) NOT NULL DEFAULT '',
  wj_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  wj_etc1 VARCHAR(255) NOT NULL DEFAULT '',
  wj_etc2 VARCHAR(255) NOT NULL DEFAULT '',
  wj_enctype VARCHAR(1) NOT NULL DEFAULT '',
  bh_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  bh_piboname VARCHAR(100) NOT NULL DEFAULT '',
  bh_jongbl VARCHAR(10) NOT NULL DEFAULT '',
  KEY (wj_chart)
);

-- Doctors by date from doctor_ymd until doctor_jungji ('' while active).
CREATE TABLE IF NOT EXISTS doctor (
  doctor_code VARCHAR(10) NOT NULL DEFAULT '',
  doctor_ymd VARCHAR(8) NOT NULL DEFAULT '',
  doctor_jungji VARCHAR(8) NOT NULL DEFAULT '',
  doctor_saup VARCHAR(2) NOT NULL DEFAULT '',
  doctor_kwamok VARCHAR(2) NOT NULL DEFAULT '',
  doctor_myung VARCHAR(100) NOT NULL DEFAULT '',
  doctor_name VARCHAR(50) NOT NULL DEFAULT '',
  doctor_jong VARCHAR(10) NOT NULL DEFAULT '',
  doctor_meonheo VARCHAR(20) NOT NULL DEFAULT '',
  KEY (doctor_code, doctor_ymd)
);

-- Wards (bsb_index '1': station, '2': ward of a station) and each inpatient's room by date.
CREATE TABLE IF NOT EXISTS bsbase (
  bsb_index VARCHAR(1) NOT NULL DEFAULT '',
  bsb_station VARCHAR(10) NOT NULL DEFAULT '',
  bsb_stationname VARCHAR(100) NOT NULL DEFAULT '',
  bsb_ward VARCHAR(10) NOT NULL DEFAULT '',
  KEY (bsb_index, bsb_station)
);

CREATE TABLE IF NOT EXISTS bsh (
  bsh_chart VARCHAR(20) NOT NULL DEFAULT '',
  bsh_ymd VARCHAR(8) NOT NULL DEFAULT '',
  bsh_bscode VARCHAR(20) NOT NULL DEFAULT '',
  KEY (bsh_chart, bsh_ymd)
);

-- Admissions and their insurance periods (modCommon.ItRead).
CREATE TABLE IF NOT EXISTS it (
  it_chart VARCHAR(20) NOT NULL DEFAULT '',
  it_ibymd VARCHAR(8) NOT NULL DEFAULT '',
  KEY (it_chart, it_ibymd)
);

CREATE TABLE IF NOT EXISTS ich (
  ch_chart VARCHAR(20) NOT NULL DEFAULT '',
  ch_ibymd VARCHAR(8) NOT NULL DEFAULT '',
  ch_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  ch_gubun VARCHAR(2) NOT NULL DEFAULT '',
  ch_startymd VARCHAR(8) NOT NULL DEFAULT '',
  ch_endymd VARCHAR(8) NOT NULL DEFAULT '',
  ch_jabo VARCHAR(1) NOT NULL DEFAULT '',
  KEY (ch_chart, ch_ibymd)
);

USE jinryo01;

-- The clinic system keeps one jy (prescription lines), jr (visits) and js (illness codes)
-- table per month, named jy202501 and so on; the code reads the months that exist and skips
-- the others. jy, jr and js here are their layout: CREATE TABLE jy202501 LIKE jy.
CREATE TABLE IF NOT EXISTS jy (
  jy_auto INT NOT NULL AUTO_INCREMENT,
  jy_jrauto INT NOT NULL DEFAULT 0,
  jy_saup VARCHAR(2) NOT NULL DEFAULT '',
  jy_ymd VARCHAR(8) NOT NULL DEFAULT '',
  jy_chart VARCHAR(20) NOT NULL DEFAULT '',
  jy_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  jy_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  jy_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  jy_yscode VARCHAR(20) NOT NULL DEFAULT '',
  jy_myung VARCHAR(255) NOT NULL DEFAULT '',
  jy_hcode VARCHAR(20) NOT NULL DEFAULT '',
  jy_ilto DECIMAL(18,4) NOT NULL DEFAULT 0,
  jy_haesu INT NOT NULL DEFAULT 0,
  jy_chongto INT NOT NULL DEFAULT 0,
  jy_htoyak DECIMAL(18,4) NOT NULL DEFAULT 0,
  jy_yongbup VARCHAR(100) NOT NULL DEFAULT '',
  jy_ordernumber VARCHAR(30) NOT NULL DEFAULT '',
  jy_tewonyak VARCHAR(1) NOT NULL DEFAULT '',
  jy_wecode VARCHAR(20) NOT NULL DEFAULT '',
  jy_dpgubun VARCHAR(2) NOT NULL DEFAULT '',
  jy_gu VARCHAR(1) NOT NULL DEFAULT '',
  jy_dc VARCHAR(1) NOT NULL DEFAULT '',
  jy_etc18 VARCHAR(1) NOT NULL DEFAULT '',
  jy_etc19 VARCHAR(50) NOT NULL DEFAULT '',
  PRIMARY KEY (jy_auto),
  KEY (jy_ymd),
  KEY (jy_jrauto)
);

CREATE TABLE IF NOT EXISTS jr (
  jr_auto INT NOT NULL AUTO_INCREMENT,
  jr_suname VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (jr_auto)
);

CREATE TABLE IF NOT EXISTS js (
  js_jrauto INT NOT NULL DEFAULT 0,
  js_saup VARCHAR(2) NOT NULL DEFAULT '',
  js_weibgu VARCHAR(1) NOT NULL DEFAULT '',
  js_chart VARCHAR(20) NOT NULL DEFAULT '',
  js_yuhyung VARCHAR(2) NOT NULL DEFAULT '',
  js_dd VARCHAR(2) NOT NULL DEFAULT '',
  js_symd VARCHAR(8) NOT NULL DEFAULT '',
  js_dup INT NOT NULL DEFAULT 0,
  js_skcode VARCHAR(20) NOT NULL DEFAULT '',
  KEY (js_chart)
);
