-- Test data of StorageTests, YangDoTests and OriginalTests: the hospital codes S14* matched to
-- the fentanyl product of the NIMS stand-in (S14002 is its representative code, which the original
-- report lists), and no reports left from an earlier run: those whose contact is 14b-storyang, whose
-- lots start with 14B, and the original reports (lot 9999) of that product.
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'S14%';
INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd) VALUES
  ('S14001', '8806521001403', '샘플펜타닐주50mcg', '마약', '일반관리대상', 10, '앰플', 1, '상자', '20180501', '20240301'),
  ('S14002', '8806521001403', '샘플펜타닐주50mcg', '마약', '일반관리대상', 10, '앰플', 1, '대표코드', '20180501', '20240301');
DELETE FROM drugmanagement WHERE dm_name = '14b-storyang'
  OR dm_userno IN (SELECT dp_userno FROM drugproduct WHERE dp_code = '8806521001403' AND dp_jejono = '9999')
  OR dm_refuserno IN (SELECT dp_userno FROM drugproduct WHERE dp_code = '8806521001403' AND dp_jejono = '9999');
DELETE FROM drugproduct WHERE dp_jejono LIKE '14B%' OR (dp_code = '8806521001403' AND dp_jejono = '9999');
DELETE FROM drugproductlist WHERE dpl_jejono LIKE '14B%' OR (dpl_code = '8806521001403' AND dpl_jejono = '9999');
