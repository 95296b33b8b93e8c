-- garmeTro's MariaDB schema and reference rows. Loading it again keeps existing data.
CREATE DATABASE IF NOT EXISTS garmetro CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS garmetro_jr1 CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS garmetro_mis1 CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'garmetro'@'localhost' IDENTIFIED BY 'garmetro';
CREATE USER IF NOT EXISTS 'garmetro'@'127.0.0.1' IDENTIFIED BY 'garmetro';
GRANT ALL ON garmetro.* TO 'garmetro'@'localhost';
GRANT ALL ON garmetro.* TO 'garmetro'@'127.0.0.1';
GRANT ALL ON `garmetro\_jr%`.* TO 'garmetro'@'localhost';
GRANT ALL ON `garmetro\_jr%`.* TO 'garmetro'@'127.0.0.1';
GRANT ALL ON `garmetro\_mis%`.* TO 'garmetro'@'localhost';
GRANT ALL ON `garmetro\_mis%`.* TO 'garmetro'@'127.0.0.1';
USE garmetro;

-- The register of reportable infectious diseases.
CREATE TABLE IF NOT EXISTS infectlist (
  il_auto BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  il_saup VARCHAR(2) NOT NULL DEFAULT '', il_weibgu CHAR(1) NOT NULL DEFAULT '', il_chart VARCHAR(20) NOT NULL DEFAULT '',
  il_yuhyung VARCHAR(10) NOT NULL DEFAULT '', il_jinchal VARCHAR(10) NOT NULL DEFAULT '', il_ymd CHAR(8) NOT NULL DEFAULT '',
  il_index VARCHAR(10) NOT NULL DEFAULT '', il_infectgubun VARCHAR(10) NOT NULL DEFAULT '', il_infectcode VARCHAR(20) NOT NULL DEFAULT '',
  il_infectname VARCHAR(100) NOT NULL DEFAULT '', il_check1 CHAR(1) NOT NULL DEFAULT '0', il_check2 CHAR(1) NOT NULL DEFAULT '0',
  il_check3 CHAR(1) NOT NULL DEFAULT '0', il_status CHAR(1) NOT NULL DEFAULT '0', il_suname VARCHAR(50) NOT NULL DEFAULT '',
  il_sex CHAR(1) NOT NULL DEFAULT '', il_birthday CHAR(8) NOT NULL DEFAULT '', il_jumin VARCHAR(20) NOT NULL DEFAULT '',
  il_piboname VARCHAR(50) NOT NULL DEFAULT '', il_tel VARCHAR(20) NOT NULL DEFAULT '', il_hptel VARCHAR(20) NOT NULL DEFAULT '',
  il_post VARCHAR(10) NOT NULL DEFAULT '', il_juso VARCHAR(200) NOT NULL DEFAULT '', il_bunji VARCHAR(200) NOT NULL DEFAULT '',
  il_wekuk CHAR(1) NOT NULL DEFAULT '', il_docname VARCHAR(50) NOT NULL DEFAULT '', il_docmeonheo VARCHAR(20) NOT NULL DEFAULT '',
  il_yoyangkiho VARCHAR(20) NOT NULL DEFAULT '', il_dc CHAR(1) NOT NULL DEFAULT '0', il_inuser VARCHAR(20) NOT NULL DEFAULT '',
  il_indate VARCHAR(20) NOT NULL DEFAULT '', il_etc1 VARCHAR(200) NOT NULL DEFAULT '', il_etc2 VARCHAR(200) NOT NULL DEFAULT '',
  il_etc3 VARCHAR(500) NOT NULL DEFAULT '', il_etc4 VARCHAR(20) NOT NULL DEFAULT '', il_etc5 VARCHAR(20) NOT NULL DEFAULT '',
  KEY (il_ymd)
);

-- Patients; wj_jumin and wj_etc22 (passport) are kept with AES_ENCRYPT and the EncKey setting.
CREATE TABLE IF NOT EXISTS wj (
  wj_chart VARCHAR(20) NOT NULL PRIMARY KEY, wj_suname VARCHAR(50) NOT NULL DEFAULT '', wj_tel VARCHAR(20) NOT NULL DEFAULT '',
  wj_hptel VARCHAR(20) NOT NULL DEFAULT '', wj_post VARCHAR(10) NOT NULL DEFAULT '', wj_juso VARCHAR(200) NOT NULL DEFAULT '',
  wj_email VARCHAR(100) NOT NULL DEFAULT '', wj_wekuk CHAR(1) NOT NULL DEFAULT '0', wj_sex CHAR(1) NOT NULL DEFAULT '',
  wj_birthday CHAR(8) NOT NULL DEFAULT '', wj_etc22 VARBINARY(64), wj_enctype CHAR(1) NOT NULL DEFAULT '1', wj_jumin VARBINARY(64)
);

CREATE TABLE IF NOT EXISTS doctor (
  doctor_code VARCHAR(2) NOT NULL, doctor_ymd CHAR(8) NOT NULL, doctor_myung VARCHAR(50) NOT NULL DEFAULT '',
  doctor_kwa VARCHAR(50) NOT NULL DEFAULT '', doctor_jungji CHAR(8) NOT NULL DEFAULT '', PRIMARY KEY (doctor_code, doctor_ymd)
);

-- Businesses 1 to 4 and their settings (codes 060 and 061: the agency's token and its password).
CREATE TABLE IF NOT EXISTS saup (
  sa_saup INT NOT NULL PRIMARY KEY, sa_yoyangno VARCHAR(20) NOT NULL DEFAULT '', sa_name VARCHAR(100) NOT NULL DEFAULT '',
  sa_setup11 CHAR(1) NOT NULL DEFAULT 'N'
);
CREATE TABLE IF NOT EXISTS saupsetup (
  ss_saup INT NOT NULL, ss_code CHAR(3) NOT NULL, ss_value VARCHAR(200) NOT NULL DEFAULT '', PRIMARY KEY (ss_saup, ss_code)
);
INSERT IGNORE INTO saup VALUES (1, '12345678', '의원', 'N');

-- Reference codes: nations (br_code 54...), pathogens (01), exam methods (02), specimens (03).
CREATE TABLE IF NOT EXISTS br (
  br_code VARCHAR(10) NOT NULL PRIMARY KEY, br_myung VARCHAR(100) NOT NULL DEFAULT '', br_etc1 VARCHAR(100) NOT NULL DEFAULT ''
);
INSERT IGNORE INTO br VALUES ('54CN', '중국', 'China'), ('54US', '미국', 'United States'), ('54VN', '베트남', 'Viet Nam'),
  ('54JP', '일본', 'Japan'), ('54PH', '필리핀', 'Philippines'), ('54TH', '태국', 'Thailand'), ('54UZ', '우즈베키스탄', 'Uzbekistan'),
  ('54RU', '러시아', 'Russia'), ('54MN', '몽골', 'Mongolia'), ('54KH', '캄보디아', 'Cambodia');

CREATE TABLE IF NOT EXISTS infectbase (
  ib_index CHAR(2) NOT NULL, ib_code VARCHAR(20) NOT NULL, ib_subject VARCHAR(10) NOT NULL DEFAULT '',
  ib_subjectname VARCHAR(100) NOT NULL DEFAULT '', ib_korname VARCHAR(200) NOT NULL DEFAULT '', ib_engname VARCHAR(200) NOT NULL DEFAULT '',
  PRIMARY KEY (ib_index, ib_code)
);
INSERT IGNORE INTO infectbase VALUES
  ('01', 'NA000301', '', '장티푸스', '살모넬라 타이피', 'Salmonella Typhi'),
  ('01', 'NA000401', '', '파라티푸스', '살모넬라 파라타이피', 'Salmonella Paratyphi'),
  ('01', 'NA000501', '', '세균성이질', '시겔라', 'Shigella spp.'),
  ('01', 'NA001201', '', '결핵', '결핵균', 'Mycobacterium tuberculosis'),
  ('01', 'NA003101', '', '수두', '수두대상포진바이러스', 'Varicella zoster virus'),
  ('02', '01', '', '', '배양검사', ''), ('02', '0101', '', '', '분리동정', ''),
  ('02', '02', '', '', '유전자 검출검사', ''), ('02', '0201', '', '', 'PCR', ''), ('02', '0202', '', '', 'Real-time PCR', ''),
  ('02', '03', '', '', '항체 검출검사', ''), ('02', '0301', '', '', 'IgM 항체', ''),
  ('02', '04', '', '', '항원 검출검사', ''), ('02', '0401', '', '', '신속항원검사', ''),
  ('02', '09', '', '', '기타', ''),
  ('03', '0101', '01', '호흡기', '객담', 'Sputum'), ('03', '0102', '01', '호흡기', '비인두도말', 'Nasopharyngeal swab'),
  ('03', '0201', '02', '혈액', '전혈', 'Whole blood'), ('03', '0202', '02', '혈액', '혈청', 'Serum'),
  ('03', '0301', '03', '소화기', '대변', 'Stool'), ('03', '9901', '99', '기타', '기타', 'Other');

-- Road-name addresses for the address search.
CREATE TABLE IF NOT EXISTS roadaddress (
  ra_zip CHAR(5) NOT NULL, ra_juso VARCHAR(200) NOT NULL, PRIMARY KEY (ra_zip, ra_juso)
);
INSERT IGNORE INTO roadaddress VALUES ('04524', '서울특별시 중구 세종대로 110'), ('06236', '서울특별시 강남구 테헤란로 152'),
  ('28159', '충청북도 청주시 흥덕구 오송읍 오송생명2로 187'), ('48058', '부산광역시 해운대구 센텀중앙로 79'),
  ('61945', '광주광역시 서구 내방로 111'), ('35242', '대전광역시 서구 둔산로 100');
