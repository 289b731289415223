-- Test data of JojeMainTests: the pharmacy's dispensing list that frmJoje_Main reads,
-- charts 12000001-12000099, hospital drug codes J12*, dispensing numbers 12001-12099 of 2024-06-10,
-- lots J12LOT-*, and the reports an earlier run made of them.
DELETE FROM drugproductlist WHERE dpl_jejono LIKE 'J12%';
DELETE FROM drugproduct WHERE dp_jejono LIKE 'J12%';
DELETE FROM drugmanagement WHERE dm_toyakgyobu LIKE '2024061012%' OR dm_userno LIKE 'PCM20000101J12%' OR dm_userno LIKE 'PMM20240610_J12%';
DELETE FROM drugjojeout WHERE djo_djlauto IN (SELECT djl_auto FROM drugjojelist WHERE djl_jojeymd IN ('20240610', '20240611') AND djl_jojeno LIKE '12%');
DELETE FROM drugjojelist WHERE djl_jojeymd IN ('20240610', '20240611') AND djl_jojeno LIKE '12%';
DELETE FROM wj WHERE wj_chart BETWEEN '12000001' AND '12000099';
DELETE FROM doctor WHERE doctor_code = 'J12';
DELETE FROM ys WHERE ys_code LIKE 'J12%';
DELETE FROM jk WHERE jk_code LIKE 'J12%';
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'J12%';

-- J12001 (tablet) and J12002 (an ampoule: hmcode 04, amp 1) are matched to alprazolam,
-- J12003 to midazolam (its only lot expired), J12004 to a product under focused control; the
-- tests match them again (JojeMainTests.Open), as matching another code by product unmatches them.
INSERT INTO ys (ys_code, ys_hmcode, ys_amp) VALUES ('J12001', '01', '0'), ('J12002', '04', '1'), ('J12003', '01', '0'), ('J12004', '01', '0');
INSERT INTO jk (jk_code, jk_ymd, jk_ycode, jk_kormyung) VALUES
  ('J12001', '20200101', 'J12Y001', '제이알프라졸람정'), ('J12002', '20200101', 'J12Y001', '제이알프라졸람정'),
  ('J12003', '20200101', 'J12Y003', '제이미다졸람주'), ('J12004', '20200101', 'J12Y004', '제이중점정');
REPLACE INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi) VALUES
  ('J12Y001', '8806521001302', '샘플알프라졸람정0.25mg', '향정', '일반관리대상', 100, '정', 1, '병'),
  ('J12Y003', '8806521001504', '샘플미다졸람주5mg', '향정', '일반관리대상', 10, '앰플', 1, '상자'),
  ('J12Y004', '8806521001605', '샘플옥시코돈정5mg', '마약', '중점관리대상', 30, '정', 1, '병');

INSERT INTO doctor (doctor_code, doctor_ymd, doctor_jungji, doctor_saup, doctor_kwamok, doctor_myung, doctor_name, doctor_jong, doctor_meonheo) VALUES
  ('J12', '20200101', '', '01', '01', '제이진료실', '김제이', '1', '12345');

INSERT INTO wj (wj_chart, wj_suname, wj_birthday, wj_sex, wj_jumin, wj_etc15, wj_etc22) VALUES
  ('12000001', '조제수기', '19800101', 'M', '8001011234567', '', ''),
  ('12000002', '조제자동', '19800102', 'F', '8001022234567', '', ''),
  ('12000003', '조제취소', '19800103', 'M', '8001031234567', '', ''),
  ('12000004', '조제변경', '19800104', 'F', '8001042234567', '', ''),
  ('12000005', '조제일괄', '19800105', 'M', '8001051234567', '', ''),
  ('12000006', '조제중점', '19800106', 'M', '8001061234567', '', ''),
  ('12000007', '상병없음', '19800107', 'M', '8001071234567', '', ''),
  ('12000008', '조제디씨', '19800108', 'F', '8001082234567', '', ''),
  ('12000009', '기한지남', '19800109', 'M', '8001091234567', '', ''),
  ('12000010', '외국환자', '19800110', 'M', '8001105234567', '02', ''),
  ('12000011', '디씨처리', '19800111', 'F', '8001112234567', '', ''),
  ('12000012', '보고완료', '19800112', 'M', '8001121234567', '', ''),
  ('12000013', '전송안함', '19800113', 'M', '8001131234567', '', ''),
  ('12000014', '앰플환자', '19800114', 'F', '8001142234567', '', '');

-- The illness codes of the visits (outpatient, weibgu 2) in June 2024; 12000007 has none.
CREATE TABLE IF NOT EXISTS jinryo01.js202406 LIKE jinryo01.js;
DELETE FROM jinryo01.js202406 WHERE js_chart BETWEEN '12000001' AND '12000099';
INSERT INTO jinryo01.js202406 (js_saup, js_weibgu, js_chart, js_yuhyung, js_dd, js_symd, js_dup, js_skcode) VALUES
  ('01', '2', '12000001', '1', '10', '20240610', 1, 'f51'), ('01', '2', '12000002', '1', '10', '20240610', 1, 'F51'),
  ('01', '2', '12000003', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000004', '1', '10', '20240610', 1, 'F51'),
  ('01', '2', '12000005', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000006', '1', '10', '20240610', 1, 'F51'),
  ('01', '2', '12000008', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000009', '1', '10', '20240610', 1, 'F51'),
  ('01', '2', '12000010', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000001', '1', '10', '20240610', 2, 'G47'),
  ('01', '2', '12000011', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000012', '1', '10', '20240610', 1, 'F51'),
  ('01', '2', '12000013', '1', '10', '20240610', 1, 'F51'), ('01', '2', '12000014', '1', '10', '20240610', 1, 'F51');

-- The dispensings of 2024-06-10 (one drug a line unless said): 12001 by hand, 12002 automatically
-- (2 days and 1 more given out in drugjojeout), 12003 cancelled, 12004 changed, 12005 and 12006
-- in one go (12006 holds a product under focused control), 12007 without illness code, 12008 two
-- drugs of which the ampoule was discontinued (DC 2, to dispose of), 12009 from the expired lot,
-- 12010 a foreigner, 12011 with a DC line to mark done, 12012 reported before (2 of the 3 used),
-- 12013 kept from NIMS, 12014 an ampoule. On 2024-06-11, for the day's batch list: 12101 of two
-- drugs, 12102 of one.
INSERT INTO drugjojelist (djl_gubun, djl_jojeymd, djl_jojeno, djl_saup, djl_ymd, djl_chart, djl_suname, djl_yuhyung, djl_jinchal, djl_weibgu,
  djl_yscode, djl_myung, djl_ilto, djl_haesu, djl_chongto, djl_chk, djl_dc, djl_dcchk, djl_dcgubun) VALUES
  ('A', '20240610', '12001', '01', '20240610', '12000001', '조제수기', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 3, '0', '0', '0', ''),
  ('A', '20240610', '12002', '01', '20240610', '12000002', '조제자동', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 2, 2, 2, '0', '0', '0', ''),
  ('A', '20240610', '12003', '01', '20240610', '12000003', '조제취소', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 2, '0', '0', '0', ''),
  ('A', '20240610', '12004', '01', '20240610', '12000004', '조제변경', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 4, '0', '0', '0', ''),
  ('A', '20240610', '12005', '01', '20240610', '12000005', '조제일괄', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 5, '0', '0', '0', ''),
  ('A', '20240610', '12006', '01', '20240610', '12000006', '조제중점', '1', 'J12', '2', 'J12004', '제이중점정', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12007', '01', '20240610', '12000007', '상병없음', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12008', '01', '20240610', '12000008', '조제디씨', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 2, '0', '0', '0', ''),
  ('A', '20240610', '12008', '01', '20240610', '12000008', '조제디씨', '1', 'J12', '2', 'J12002', '제이알프라졸람주', 0.5, 1, 2, '0', '2', '0', '폐기'),
  ('A', '20240610', '12009', '01', '20240610', '12000009', '기한지남', '1', 'J12', '2', 'J12003', '제이미다졸람주', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12010', '01', '20240610', '12000010', '외국환자', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12011', '01', '20240610', '12000011', '디씨처리', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12011', '01', '20240610', '12000011', '디씨처리', '1', 'J12', '2', 'J12002', '제이알프라졸람주', 0.5, 1, 2, '0', '2', '0', '폐기'),
  ('A', '20240610', '12012', '01', '20240610', '12000012', '보고완료', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 3, '1', '0', '0', ''),
  ('A', '20240610', '12013', '01', '20240610', '12000013', '전송안함', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240610', '12014', '01', '20240610', '12000014', '앰플환자', '1', 'J12', '2', 'J12002', '제이알프라졸람주', 0.5, 1, 2, '0', '0', '0', ''),
  ('A', '20240611', '12101', '01', '20240611', '12000015', '일괄두약', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 1, 1, 3, '0', '0', '0', ''),
  ('A', '20240611', '12101', '01', '20240611', '12000015', '일괄두약', '1', 'J12', '2', 'J12003', '제이미다졸람주', 1, 1, 1, '0', '0', '0', ''),
  ('A', '20240611', '12102', '01', '20240611', '12000016', '일괄한약', '1', 'J12', '2', 'J12001', '제이알프라졸람정', 2, 1, 2, '0', '0', '0', '');
UPDATE drugjojelist SET djl_userno = 'PMM20240610_J12Z0000' WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12012';
INSERT INTO drugjojeout (djo_djlauto, djo_ilto, djo_haesu, djo_chongto, djo_chk)
  SELECT djl_auto, 0, 0, 1, '1' FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12002';

-- Stock: 100 tablets of alprazolam lot J12LOT-A (bought on a day before anyone else's, so it is
-- picked first) and 5 ampoules of midazolam lot J12LOT-X, which expired before the dispensing.
INSERT INTO drugmanagement (dm_saup, dm_userno, dm_ymd, dm_bogoymd, dm_drugno, dm_gubun, dm_bogocode, dm_bogoname, dm_indate, dm_send) VALUES
  ('01', 'PCM20000101J12A0000', '20000101', '20000101', 'H00000001', 'PCM', '0', '관리자', '20000101090000', '1'),
  ('01', 'PCM20000101J12X0000', '20000101', '20000101', 'H00000001', 'PCM', '0', '관리자', '20000101090000', '1');
INSERT INTO drugproduct (dp_saup, dp_userno, dp_userlineno, dp_storage, dp_mtcode, dp_code, dp_jejono, dp_ilno, dp_usu, dp_myung, dp_validity) VALUES
  ('01', 'PCM20000101J12A0000', 'PCM20000101J12A0001', 'S0001', '0201', '8806521001302', 'J12LOT-A', '', 1, '샘플알프라졸람정0.25mg', '20991231'),
  ('01', 'PCM20000101J12X0000', 'PCM20000101J12X0001', 'S0001', '0201', '8806521001504', 'J12LOT-X', '', 0, '샘플미다졸람주5mg', '20240101');
INSERT INTO drugproductlist (dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, dpl_jejono, dpl_ilno, dpl_storage, dpl_ycode, dpl_special,
  dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, dpl_inamount, dpl_inout, dpl_indate) VALUES
  ('01', 'PCM20000101J12A0000', 'PCM20000101J12A0001', '8806521001302', '샘플알프라졸람정0.25mg', 'J12LOT-A', '', 'S0001', 'J12Y001', '0',
   '20991231', 100, '정', 1, '병', 100, '0', '20000101090000'),
  ('01', 'PCM20000101J12X0000', 'PCM20000101J12X0001', '8806521001504', '샘플미다졸람주5mg', 'J12LOT-X', '', 'S0001', 'J12Y003', '0',
   '20240101', 10, '앰플', 1, '상자', 5, '0', '20000101090000');

-- The earlier report of 12012: 2 tablets of lot J12LOT-A.
INSERT INTO drugmanagement (dm_saup, dm_userno, dm_ymd, dm_bogoymd, dm_drugno, dm_gubun, dm_bogocode, dm_bogoname, dm_name, dm_toyakgubun, dm_toyakyuhyung,
  dm_toyakuserno, dm_toyaksuname, dm_toyakyoyangkiho, dm_toyakjongbl, dm_toyakmeonheo, dm_toyakdoctor, dm_toyakgyobu, dm_toyakskcode, dm_indate, dm_send) VALUES
  ('01', 'PMM20240610_J12Z0000', '20240610', '20240610', 'H00000001', 'PMM', '0', '관리자', '관리자', '01', '01',
   '12000012', '보고완료', '12345678', '1', '12345', '김제이', '2024061012012', 'F51', '20240610120000', '1');
INSERT INTO drugproduct (dp_saup, dp_userno, dp_userlineno, dp_storage, dp_mtcode, dp_code, dp_jejono, dp_ilno, dp_nsu, dp_myung, dp_validity,
  dp_ilto, dp_haesu, dp_chongto, dp_totalact, dp_outamount) VALUES
  ('01', 'PMM20240610_J12Z0000', 'PMM20240610_J12Z0001', 'S0001', '0702', '8806521001302', 'J12LOT-A', '', 2, '샘플알프라졸람정0.25mg', '20991231', 1, 1, 3, 2, 2);
INSERT INTO drugproductlist (dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, dpl_jejono, dpl_ilno, dpl_storage, dpl_yscode, dpl_ycode,
  dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, dpl_inamount, dpl_outamount, dpl_inout, dpl_indate, dpl_chart, dpl_ymd) VALUES
  ('01', 'PMM20240610_J12Z0000', 'PMM20240610_J12Z0001', '8806521001302', '샘플알프라졸람정0.25mg', 'J12LOT-A', '', 'S0001', 'J12001', 'J12Y001',
   '20991231', 100, '정', 1, '병', -2, 2, '1', '20240610120000', '12000012', '20240610');
