-- Test data of BuyTests and DisposalTests: the hospital code B14009 matched to a product
-- the NIMS stand-in does not know, and no reports left from an earlier run (their contact is
-- 14a-buydis). B14001/B14002 are matched by BuyTests itself, only where no other test's data
-- matches the product.
DELETE FROM drugproductcode WHERE dpc_ycode LIKE 'B14%';
INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd) VALUES
  ('B14009', '8806521009999', '14a 미등록제품', '향정', '전문의약품', 10, '정', 1, '병', '20180501', '20180501');
DELETE FROM drugproductlist WHERE dpl_userno IN (SELECT dm_userno FROM drugmanagement WHERE dm_name = '14a-buydis');
DELETE FROM drugproduct WHERE dp_userno IN (SELECT dm_userno FROM drugmanagement WHERE dm_name = '14a-buydis');
DELETE FROM drugmanagement WHERE dm_name = '14a-buydis';
