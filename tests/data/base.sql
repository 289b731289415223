-- test data: loaded by ProgramFixture
-- A user with no stop date (user_jungji empty), password Login00pass!, for the login test.
DELETE FROM member WHERE user_id = 'nostop';
INSERT INTO member (user_id, user_pass, user_name, user_bu, user_part, user_jungji, user_lock, user_indate, user_pwdate)
VALUES ('nostop', UPPER(SHA2('Login00pass!', 256)), '중지일없음', '01', '9', '', '0', DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'), DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'));
