-- Test data of BuyTests and DisposalTests (issue 14): the hospital codes B14* matched to two
-- products of the NIMS stand-in and to one it does not know, and no reports left from an earlier run (their contact is 14a-buydis).
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'B14%';
INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd) VALUES
  ('B14001', '8806521001201', '샘플졸피뎀정10mg', '향정', '전문의약품', 30, '정', 1, '병', '20180501', '20240102'),
  ('B14002', '8806521001403', '샘플펜타닐주50mcg', '마약', '전문의약품', 10, '앰플', 1, '상자', '20180501', '20240301'),
  ('B14009', '8806521009999', '14a 미등록제품', '향정', '전문의약품', 10, '정', 1, '병', '20180501', '20180501');
DELETE FROM drugproductlist WHERE dpl_userno IN (SELECT dm_userno FROM drugmanagement WHERE dm_name = '14a-buydis');
DELETE FROM drugproduct WHERE dp_userno IN (SELECT dm_userno FROM drugmanagement WHERE dm_name = '14a-buydis');
DELETE FROM drugmanagement WHERE dm_name = '14a-buydis';
