-- Test data of ToyakListTests: the medication list frmToyakList reads. Charts
-- 13000001-13000099, hospital drug codes T13*, doctor T13, ward station T13 (rooms 913...),
-- jy_auto / jr_auto from 1300000, lots T13LOT-* (bought by the tests through the report path).
-- Every report an earlier run made of these is removed first.
DELETE FROM drugmanagementcheck WHERE dm_chart BETWEEN '13000001' AND '13000099' OR dm_toyakuserno BETWEEN '13000001' AND '13000099'
  OR dm_userno IN (SELECT dpl_userno FROM drugproductlist WHERE dpl_jejono LIKE 'T13%');
DELETE FROM drugmanagement WHERE dm_toyakuserno BETWEEN '13000001' AND '13000099'
  OR dm_userno IN (SELECT dpl_userno FROM drugproductlist WHERE dpl_jejono LIKE 'T13%');
DELETE FROM drugproduct WHERE dp_jejono LIKE 'T13%';
DELETE FROM drugproductlist WHERE dpl_jejono LIKE 'T13%' OR dpl_chart BETWEEN '13000001' AND '13000099';

-- T13001 midazolam ampoules (given from stock without choosing the lot), T13002 alprazolam
-- tablets (the user chooses the lot), T13003 not matched to a NIMS product, T13004 matched to a
-- product code of its own (only for the code look-up, which lists one code a product).
DELETE FROM ys WHERE ys_code LIKE 'T13%';
INSERT INTO ys (ys_code, ys_etc2, ys_yakgu, ys_amp, ys_notbatch) VALUES
  ('T13001', '1', '3', '1', '1'), ('T13002', '1', '3', '0', '0'), ('T13003', '1', '3', '0', '1'), ('T13004', '1', '3', '0', '1');
DELETE FROM jk WHERE jk_code LIKE 'T13%';
INSERT INTO jk (jk_code, jk_ymd, jk_ycode, jk_kormyung) VALUES
  ('T13001', '20200101', 'T13Y001', '티미다졸람주'), ('T13002', '20200101', 'T13Y002', '티알프라졸람정'),
  ('T13003', '20200101', 'T13Y003', '티미매칭정'), ('T13004', '20200101', 'T13Y004', '티조회정');
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'T13%';
INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd) VALUES
  ('T13Y001', '8806521001504', '샘플미다졸람주5mg', '향정', '일반관리대상', 10, '앰플', 1, '상자', '20190315', '20190315'),
  ('T13Y002', '8806521001302', '샘플알프라졸람정0.25mg', '향정', '일반관리대상', 100, '정', 1, '병', '20180501', '20230610'),
  ('T13Y004', 'T13PRD004', '티조회정', '향정', '일반관리대상', 30, '정', 1, '병', '20200101', '20200101');

DELETE FROM doctor WHERE doctor_code = 'T13';
INSERT INTO doctor (doctor_code, doctor_ymd, doctor_jungji, doctor_saup, doctor_kwamok, doctor_myung, doctor_name, doctor_jong, doctor_meonheo) VALUES
  ('T13', '20200101', '', '01', '01', '티진료실', '박티삼', '1', '31313');
DELETE FROM bsbase WHERE bsb_station = 'T13';
INSERT INTO bsbase (bsb_index, bsb_station, bsb_stationname, bsb_ward) VALUES ('1', 'T13', '티병동', ''), ('2', 'T13', '', '913');
DELETE FROM bsh WHERE bsh_chart BETWEEN '13000001' AND '13000099';
INSERT INTO bsh (bsh_chart, bsh_ymd, bsh_bscode) VALUES ('13000009', '20261101', '913010101');

DELETE FROM wj WHERE wj_chart BETWEEN '13000001' AND '13000099';
INSERT INTO wj (wj_chart, wj_suname, wj_birthday, wj_sex, wj_jumin, wj_etc15, wj_etc22) VALUES
  ('13000001', '투약일반', '19800101', '1', '8001011234567', '', ''),
  ('13000002', '투약일괄', '19800102', '2', '8001022234567', '', ''),
  ('13000003', '투약수동', '19800103', '1', '8001031234567', '', ''),
  ('13000004', '투약미매칭', '19800104', '1', '8001041234567', '', ''),
  ('13000005', '투약변경', '19800105', '2', '8001052234567', '', ''),
  ('13000006', '투약취소', '19800106', '1', '8001061234567', '', ''),
  ('13000007', '외국환자', '19800107', '1', '8001075234567', '', ''),
  ('13000008', '기한지남', '19800108', '2', '8001082234567', '', ''),
  ('13000009', '입원환자', '19800109', '1', '8001091234567', '', ''),
  ('13000010', '예정환자', '19800110', '2', '8001102234567', '', ''),
  ('13000011', '폐기환자', '19800111', '1', '8001111234567', '', ''),
  ('13000012', '재고부족', '19800112', '2', '8001122234567', '', ''),
  ('13000013', '미완보고', '19800113', '1', '8001131234567', '', ''),
  ('13000014', '연결실패', '19800114', '2', '8001142234567', '', ''),
  ('13000015', '이미보고', '19800115', '1', '8001151234567', '', ''),
  ('13000016', '코드조회', '19800116', '2', '8001162234567', '', ''),
  ('13000018', '부분보고', '19800118', '2', '8001182234567', '', '');
DELETE FROM sw WHERE wj_chart BETWEEN '13000001' AND '13000099';
INSERT INTO sw (wj_chart, wj_suname, wj_birthday, wj_sex, bh_yuhyung) VALUES
  ('13000003', '투약수동', '19800103', '1', '11'), ('13000004', '투약미매칭', '19800104', '1', '11');

-- The prescriptions of November 2026 (outpatient unless said): 13000001 and 13000011 half an
-- ampoule (the rest thrown away), 13000002 two lines of three ampoules, 13000003 the tablets chosen by hand,
-- 13000004 the unmatched drug, 13000005 and 13000006 one ampoule each, 13000007 a foreigner,
-- 13000008 from the expired lot, 13000009 an inpatient, 13000012 more than the stock holds,
-- 13000013-13000015 one ampoule each, 13000016 two days of T13004, 13000018 an ampoule and a
-- tablet.
CREATE TABLE IF NOT EXISTS jinryo01.jy202611 LIKE jinryo01.jy;
CREATE TABLE IF NOT EXISTS jinryo01.jr202611 LIKE jinryo01.jr;
CREATE TABLE IF NOT EXISTS jinryo01.js202611 LIKE jinryo01.js;
DELETE FROM jinryo01.jy202611 WHERE jy_auto BETWEEN 1300000 AND 1300999 OR jy_chart BETWEEN '13000001' AND '13000099';
DELETE FROM jinryo01.jr202611 WHERE jr_auto BETWEEN 1300000 AND 1300999;
DELETE FROM jinryo01.js202611 WHERE js_chart BETWEEN '13000001' AND '13000099';
INSERT INTO jinryo01.jr202611 (jr_auto, jr_suname) VALUES
  (1300001, '투약일반'), (1300002, '투약일괄'), (1300003, '투약수동'), (1300004, '투약미매칭'), (1300005, '투약변경'),
  (1300006, '투약취소'), (1300007, '외국환자'), (1300008, '기한지남'), (1300009, '입원환자'), (1300011, '폐기환자'),
  (1300012, '재고부족'), (1300013, '미완보고'), (1300014, '연결실패'), (1300015, '이미보고'), (1300016, '코드조회'), (1300018, '부분보고');
INSERT INTO jinryo01.jy202611 (jy_auto, jy_jrauto, jy_saup, jy_ymd, jy_chart, jy_yuhyung, jy_weibgu, jy_jinchal, jy_yscode, jy_myung,
  jy_hcode, jy_ilto, jy_haesu, jy_chongto, jy_htoyak, jy_wecode, jy_dpgubun, jy_gu, jy_dc, jy_etc18) VALUES
  (1300001, 1300001, '01', '20261110', '13000001', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 0.5, 1, 1, 0.5, 'W', '', '1', '0', ''),
  (1300002, 1300002, '01', '20261110', '13000002', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 2, 1, 'W', '', '1', '0', ''),
  (1300003, 1300003, '01', '20261110', '13000003', '11', '2', 'T13', 'T13002', '티알프라졸람정', '01', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300004, 1300004, '01', '20261110', '13000004', '11', '2', 'T13', 'T13003', '티미매칭정', '01', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300005, 1300005, '01', '20261110', '13000005', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300006, 1300006, '01', '20261110', '13000006', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300007, 1300007, '01', '20261110', '13000007', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300008, 1300008, '01', '20261110', '13000008', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300009, 1300009, '01', '20261110', '13000009', '11', '1', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300011, 1300011, '01', '20261110', '13000011', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 0.5, 1, 1, 0.5, 'W', '', '1', '0', ''),
  (1300012, 1300012, '01', '20261110', '13000012', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 10, 1, 10, 10, 'W', '', '1', '0', ''),
  (1300013, 1300013, '01', '20261110', '13000013', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300014, 1300014, '01', '20261110', '13000014', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300015, 1300015, '01', '20261110', '13000015', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300016, 1300016, '01', '20261110', '13000016', '11', '2', 'T13', 'T13004', '티조회정', '01', 1, 1, 2, 1, 'W', '', '1', '0', ''),
  (1300017, 1300002, '01', '20261110', '13000002', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300018, 1300018, '01', '20261110', '13000018', '11', '2', 'T13', 'T13001', '티미다졸람주', '04', 1, 1, 1, 1, 'W', '', '1', '0', ''),
  (1300019, 1300018, '01', '20261110', '13000018', '11', '2', 'T13', 'T13002', '티알프라졸람정', '01', 1, 1, 1, 1, 'W', '', '1', '0', '');
INSERT INTO jinryo01.js202611 (js_jrauto, js_saup, js_weibgu, js_chart, js_yuhyung, js_dd, js_symd, js_dup, js_skcode)
  SELECT jy_jrauto, '01', jy_weibgu, jy_chart, '11', '10', '20261110', 1, 'f20' FROM jinryo01.jy202611 WHERE jy_auto = jy_jrauto AND jy_auto BETWEEN 1300000 AND 1300999;
DELETE FROM durlist WHERE dl_chart BETWEEN '13000001' AND '13000099';
INSERT INTO durlist (dl_saup, dl_chart, dl_weibgu, dl_ymd, dl_yuhyung, dl_tewonday, dl_dc, dl_inout, dl_jinchal, dl_gyobu, dl_skcode)
  SELECT '01', jy_chart, jy_weibgu, '20261110', '11', '0', '0', '1', 'T13', CAST(jy_jrauto - 1300000 AS CHAR), '' FROM jinryo01.jy202611 WHERE jy_auto = jy_jrauto AND jy_auto BETWEEN 1300000 AND 1300999;

-- Expected use: chart 13000010 takes T13001 tomorrow, 1 a day for 3 days.
EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'), ' LIKE jinryo01.jy');
EXECUTE IMMEDIATE CONCAT('DELETE FROM jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'), ' WHERE jy_chart BETWEEN ''13000001'' AND ''13000099''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO jinryo01.jy', DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m'),
  ' (jy_saup, jy_ymd, jy_chart, jy_weibgu, jy_jinchal, jy_yscode, jy_myung, jy_ilto, jy_haesu, jy_chongto, jy_wecode, jy_gu, jy_dc) VALUES (''01'', ''',
  DATE_FORMAT(NOW() + INTERVAL 1 DAY, '%Y%m%d'), ''', ''13000010'', ''2'', ''13'', ''T13001'', ''티미다졸람주'', 1, 1, 3, ''W'', ''1'', ''0'')');
