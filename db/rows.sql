-- The rows the start needs. INSERT IGNORE keeps whatever the program has changed since.
USE cs2002;

-- Read by ClickSetupSetting (kwamok 00) and SaupSetupRead (kwamok 01..09).
INSERT IGNORE INTO setup (su_kwamok, su_no, su_value) VALUES
  ('00', '027', 'jinryo'),   -- JinryoDir: the business's database is jinryo & saup (jinryo01)
  ('00', '032', 'N'),        -- Setup42: Y starts an inpatient's period at ich.ch_startymd, else it_ibymd
  ('00', '061', 'N'),        -- YakukYn: Y reads the pharmacy's ch<yyyyMM> tables, else jinryo01.jy<yyyyMM>
  ('00', '171', 'N'),        -- Setup237: Y decrypts wj_jumin/wj_etc22 in SQL (AES), else plain
  ('00', '198', '0'),        -- 1 (with SuClient.ini 05 = 4): frmJoje_Main, else frmToyakList
  ('01', '001', '12345678'), -- business 01: institution number (Yoyangno)
  ('01', '003', '샘플의원'),  -- business 01: institution name (SaupDataSeek: HospitalName)
  ('01', '031', '0 N');      -- business 01: 1st char M or 3rd char Y filters durlist by doctor

-- A user who may use the program: part 9 (administrator), not locked, never suspended
-- (user_jungji after today), no password date (no expiry prompt). Password admin1234,
-- stored as modLogin.passwordEncryption("SHA256", ...) stores it.
INSERT IGNORE INTO member (user_id, user_pass, user_name, user_bu, user_part, user_jungji, user_lock, user_indate)
VALUES ('admin', UPPER(SHA2('admin1234', 256)), '관리자', '01', '9', '99991231', '0', DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'));

-- Business 01's NIMS registration, which the login reads (Set_LoginData); no window writes it.
-- Its NIMS key and encryption key (the RSA modulus in hex) are those of H00000001 in the NIMS
-- stand-in's data file, stubs/NimsService/NimsData.xml.
INSERT IGNORE INTO drugmanagementbase (dmb_saup, dmb_drugno, dmb_company, dmb_bogoname, dmb_name,
  dmb_tel, dmb_hptel, dmb_nimsid, dmb_nimskey, dmb_nimsenckey)
VALUES ('01', 'H00000001', '샘플의원', '관리자', '관리자',
  '02-000-0000', '010-0000-0000', 'H00000001', 'F01A8E9CBB0B40E699F8973F15030CE6',
  'ABD6B40D440C2404DE2B9C9EEABC330E7288AAC57405FC9CB131D8D9C51D2D9D42764FC51F796AF455DFB0E6F13E31302F1759A4AE59F9588C4C3C9D5A5E8DDC338D12AE4A94B6BBDC119C2245184B529292DAF21189F16DED1702F0DABBB528C80D8BF1595AFB9FB554961551E8D11FB67E0B242ACC28D41ED6FDE73B614C13');
