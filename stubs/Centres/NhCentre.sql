-- Seed data of the centre stand-in for the third scheme (NhService): accredited hospitals and their
-- users, insured persons by personal code, and the catalogues the hospital downloads; admissions,
-- uploaded charge lines and settlements are kept in the nhs_zy / nhs_qd / nhs_js tables.
CREATE TABLE nhs_hosp(hacccode TEXT PRIMARY KEY, name TEXT, accredited INTEGER NOT NULL);
CREATE TABLE nhs_user(uid TEXT, hacccode TEXT, name TEXT, PRIMARY KEY(uid, hacccode));
CREATE TABLE nhs_person(personcode TEXT PRIMARY KEY, name TEXT, sex TEXT, birthday TEXT, cid TEXT, tele TEXT);
CREATE TABLE nhs_zy(hacccode TEXT, zycode TEXT, personcode TEXT, jztype TEXT, ryks TEXT, cwcode TEXT, doctor TEXT,
  rystatus TEXT, operator TEXT, jbbm TEXT, rytime TEXT, cytime TEXT, cyzt TEXT, cyks TEXT, cyjb TEXT, PRIMARY KEY(hacccode, zycode));
CREATE TABLE nhs_qd(hacccode TEXT, hqdid INTEGER, zycode TEXT, dlb TEXT, xmid TEXT, count REAL, zfund REAL, reason TEXT,
  doctor TEXT, happentime TEXT, PRIMARY KEY(hacccode, hqdid));
CREATE TABLE nhs_js(hacccode TEXT, zycode TEXT, hj REAL, bcfy REAL, zffy REAL, uid TEXT, jstime TEXT, PRIMARY KEY(hacccode, zycode));
CREATE TABLE nhs_med(medid TEXT PRIMARY KEY, commodityname TEXT, usualname TEXT, jixing TEXT, guige TEXT, inprice TEXT,
  outprice TEXT, producer TEXT, batchnum TEXT, sellertel TEXT, remark TEXT, bl TEXT);
CREATE TABLE nhs_sw(ID TEXT PRIMARY KEY, NAME TEXT, mlname TEXT, dw TEXT, inprice TEXT, outprice TEXT, productor TEXT, bl TEXT);
CREATE TABLE nhs_item(ID TEXT PRIMARY KEY, xmmc TEXT, codes TEXT, xmnh TEXT, cwnr TEXT, jjdw TEXT, remark TEXT, lb TEXT,
  price TEXT, canmodify TEXT, bl TEXT);
INSERT INTO nhs_hosp VALUES ('340001','示例县人民医院',1), ('340002','示例县中医院',0);
INSERT INTO nhs_user VALUES ('0001','340001','管理员'), ('0002','340001','收费员甲');
INSERT INTO nhs_person VALUES
('NH000103','王五','男','1960-11-02','340101196011020013','13800000003'),
('NH000301','何一','男','1970-02-03','340101197002030011','13800000301'),
('NH000302','吕二','女','1982-04-05','340101198204050022','13800000302'),
('NH000303','施三','男','1955-06-07','340101195506070033','13800000303'),
('NH000304','张四','女','1990-08-09','340101199008090044','13800000304');
INSERT INTO nhs_med VALUES
('1001','复方丹参片','复方丹参片','片剂','0.32g*60片','8.00','10.00','广州白云山','20260101','020-80000001','','0.8'),
('1002','阿司匹林肠溶片','阿司匹林肠溶片','片剂','100mg*30片','12.00','15.00','拜耳','20260102','010-80000002','','0.8'),
('1003','硝苯地平缓释片','硝苯地平缓释片','片剂','20mg*30片','20.00','25.00','拜耳','20260103','010-80000002','','0.7');
INSERT INTO nhs_sw VALUES
('3001','医用纱布','敷料','包','3.00','4.00','稳健医疗','0.6'),
('3002','一次性注射器','注射器','支','0.80','1.00','洪达','0.6');
INSERT INTO nhs_item VALUES
('2001','雾化吸入','310601','','','次','','治疗','20','0','0.8'),
('2002','心电图','310701','','','次','','检查','30','0','0.8'),
('2003','胸部CT','210301','','','次','','检查','300','0','0.7'),
('2004','腹部CT','210302','','','次','','检查','300','0','0.7'),
('2005','头部CT','210303','','','次','','检查','300','0','0.7');
