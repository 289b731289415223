-- test data of the stock, matching, look-up and password tests: hospital drug codes
-- K15..., charts 15000001-15000099, lots K15..., report numbers ...K15..., user pw15.
DELETE FROM member WHERE user_id = 'pw15';
-- Password Old15pass!, stored as db/rows.sql stores admin's.
INSERT INTO member (user_id, user_pass, user_name, user_bu, user_part, user_jungji, user_lock, user_indate, user_pwdate)
VALUES ('pw15', UPPER(SHA2('Old15pass!', 256)), '비번변경', '01', '9', '99991231', '0', DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'), DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'));

-- K15001 is matched to the zolpidem product; K15002 is not matched yet.
DELETE FROM ys WHERE ys_code LIKE 'K15%';
INSERT INTO ys (ys_code, ys_etc2, ys_notbatch) VALUES ('K15001', '1', '0'), ('K15002', '1', '0');
DELETE FROM jk WHERE jk_code LIKE 'K15%';
INSERT INTO jk (jk_code, jk_ymd, jk_ycode, jk_kormyung) VALUES
  ('K15001', '20200101', 'K15Y001', '케이졸피뎀정'), ('K15002', '20200101', 'K15Y002', '케이알프라졸람정');
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'K15%';
INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd)
VALUES ('K15Y001', '8806521001201', '샘플졸피뎀정10mg', '향정', '일반관리대상', 30, '정', 1, '병', '20180501', '20240102');
DELETE FROM wj WHERE wj_chart BETWEEN '15000001' AND '15000099';
INSERT INTO wj (wj_chart, wj_suname, wj_birthday, wj_sex) VALUES ('15000001', '재고환자', '19800101', '1');

-- Two lots of the zolpidem product in storage S0001: K15LOT-A (in 10, out 2 to chart 15000001),
-- K15LOT-B (in 4, expiring first).
-- Reports the tests made through the program carry these lots too.
DELETE dm FROM drugmanagement dm JOIN drugproduct ON dp_userno = dm_userno WHERE dp_jejono LIKE 'K15%';
DELETE FROM drugmanagement WHERE dm_userno LIKE '%K15%';
DELETE FROM drugproduct WHERE dp_jejono LIKE 'K15%';
DELETE FROM drugproductlist WHERE dpl_jejono LIKE 'K15%';
INSERT INTO drugmanagement (dm_saup, dm_userno, dm_ymd, dm_bogoymd, dm_drugno, dm_gubun, dm_bogocode, dm_bogostate, dm_toyaksuname, dm_toyakuserno, dm_bogoname, dm_indate, dm_send) VALUES
  ('01', 'PCM20240301K15A0000', '20240301', '20240301', 'H00000001', 'PCM', '0', '0', '', '', '관리자', '20240301090000', '1'),
  ('01', 'PCM20240302K15B0000', '20240302', '20240302', 'H00000001', 'PCM', '0', '0', '', '', '관리자', '20240302090000', '1'),
  ('01', 'MCM20240315K15C0000', '20240315', '20240315', 'H00000001', 'MCM', '0', '0', '재고환자', '15000001', '관리자', '20240315100000', '1'),
  -- a purchase of today kept unsent (not at NIMS)
  ('01', CONCAT('PCM', DATE_FORMAT(NOW(), '%Y%m%d'), 'K15U0000'), DATE_FORMAT(NOW(), '%Y%m%d'), DATE_FORMAT(NOW(), '%Y%m%d'), 'H00000001', 'PCM', '0', '0', '', '', '관리자', DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'), '0');
INSERT INTO drugproduct (dp_saup, dp_userno, dp_userlineno, dp_storage, dp_mtcode, dp_code, dp_jejono, dp_ilno, dp_nsu, dp_myung, dp_validity, dp_dc) VALUES
  ('01', 'PCM20240301K15A0000', 'PCM20240301K15A000001', 'S0001', '0201', '8806521001201', 'K15LOT-A', '', 10, '샘플졸피뎀정10mg', '20261231', '0'),
  ('01', 'PCM20240302K15B0000', 'PCM20240302K15B000001', 'S0001', '0201', '8806521001201', 'K15LOT-B', '', 4, '샘플졸피뎀정10mg', '20251231', '0'),
  ('01', 'MCM20240315K15C0000', 'MCM20240315K15C000001', 'S0001', '1102', '8806521001201', 'K15LOT-A', '', 2, '샘플졸피뎀정10mg', '20261231', '0');
INSERT INTO drugproductlist (dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, dpl_jejono, dpl_ilno, dpl_storage, dpl_yscode, dpl_ycode, dpl_special,
  dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, dpl_inamount, dpl_inout, dpl_indate, dpl_dc, dpl_chart, dpl_weibgu, dpl_ymd, dpl_yuhyung, dpl_jinchal) VALUES
  ('01', 'PCM20240301K15A0000', 'PCM20240301K15A000001', '8806521001201', '샘플졸피뎀정10mg', 'K15LOT-A', '', 'S0001', '', 'K15Y001', '0',
   '20261231', 30, '정', 1, '병', 10, '0', '20240301090000', '0', '', '', '20240301', '', ''),
  ('01', 'PCM20240302K15B0000', 'PCM20240302K15B000001', '8806521001201', '샘플졸피뎀정10mg', 'K15LOT-B', '', 'S0001', '', 'K15Y001', '0',
   '20251231', 30, '정', 1, '병', 4, '0', '20240302090000', '0', '', '', '20240302', '', ''),
  ('01', 'MCM20240315K15C0000', 'MCM20240315K15C000001', '8806521001201', '샘플졸피뎀정10mg', 'K15LOT-A', '', 'S0001', 'K15001', 'K15Y001', '0',
   '20261231', 30, '정', 1, '병', -2, '1', '20240315100000', '0', '15000001', '2', '20240315', '00', '01');

-- Expected use: chart 15000001 takes K15001 tomorrow, 1 a day for 3 days (jy_auto of our own).
EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'), ' LIKE jinryo01.jy');
EXECUTE IMMEDIATE CONCAT('DELETE FROM jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'), ' WHERE jy_chart BETWEEN ''15000001'' AND ''15000099'' OR jy_auto = 1500001');
EXECUTE IMMEDIATE CONCAT('INSERT INTO jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'),
  ' (jy_auto, jy_saup, jy_ymd, jy_chart, jy_weibgu, jy_yscode, jy_myung, jy_ilto, jy_haesu, jy_chongto, jy_wecode, jy_gu, jy_dc) VALUES (1500001, ''01'', ''',
  DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m%d'), ''', ''15000001'', ''2'', ''K15001'', ''케이졸피뎀정'', 1, 1, 3, ''W'', ''1'', ''0'')');
