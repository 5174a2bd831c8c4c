-- Seed data of the centre stand-in for the Gansu rural cooperative scheme (gsNh Data_Update): hospital
-- accounts, families and their members, diagnoses, compensation types and the catalogue, and the tables
-- in which it keeps admission notices, uploaded lines, settlements and delayed claims.
CREATE TABLE gs_users(code TEXT PRIMARY KEY, pass TEXT, user_id TEXT, role TEXT, user_name TEXT, dep_id TEXT, dep_code TEXT,
  dep_name TEXT, dep_area TEXT, dep_type TEXT, dep_level TEXT, area_code TEXT);
CREATE TABLE gs_families(ylzh TEXT PRIMARY KEY, region TEXT, old_ylzh TEXT, card TEXT, jtbh TEXT, address TEXT, balance REAL, join_date TEXT);
CREATE TABLE gs_members(ylzh TEXT, grxh TEXT, name TEXT, sex TEXT, sfzh TEXT, birth TEXT, nation TEXT, nature TEXT, PRIMARY KEY(ylzh, grxh));
CREATE TABLE gs_diagnoses(code TEXT PRIMARY KEY, name TEXT);
CREATE TABLE gs_types(kind TEXT, code TEXT, name TEXT);
CREATE TABLE gs_items(code TEXT PRIMARY KEY, name TEXT, kind TEXT);
-- state: 0 open, 1 settled, 9 cancelled
CREATE TABLE gs_notices(jzbh TEXT PRIMARY KEY, region TEXT, ylzh TEXT, grxh TEXT, jbbm TEXT, zyh TEXT, jzlx TEXT, rydate TEXT,
  dep_id TEXT, lyzt TEXT, ks TEXT, tel TEXT, state TEXT DEFAULT '0');
-- owner: the notice (inpatient lines) or the settlement (outpatient lines)
CREATE TABLE gs_lines(owner TEXT, id TEXT, code TEXT, qty REAL, price REAL, batch TEXT, user_id TEXT);
-- state: 0 valid, 1 reversed
CREATE TABLE gs_settles(jsh TEXT PRIMARY KEY, kind TEXT, jzbh TEXT, ylzh TEXT, grxh TEXT, dep_id TEXT, dep_name TEXT, dep_level TEXT,
  jbbm TEXT, bcbm TEXT, ks TEXT, ys TEXT, visit TEXT, total REAL, self REAL, reasonable REAL, computed REAL, comp REAL,
  deductible REAL, ratio REAL, big REAL, user_name TEXT, paid TEXT, state TEXT DEFAULT '0');
CREATE TABLE gs_claims(no TEXT, jzbh TEXT, amount REAL, user_name TEXT, at TEXT);

INSERT INTO gs_users VALUES
('hosp01','123456','U0001','1','收费员甲','6201030001','H001','示例县人民医院','620103','1','2','620103'),
('hosp02','654321','U0002','1','收费员乙','6201030002','H002','七里河区中医院','620103','1','1','620103');
INSERT INTO gs_families VALUES
('620103000102','620103','6201030102','GSK0000102','F000102','兰州市七里河区二路2号',300,'2026-01-01'),
('620103000106','620103','6201030106','GSK0000106','F000106','兰州市七里河区六路6号',300,'2026-01-01'),
('620103000107','620103','6201030107','GSK0000107','F000107','兰州市七里河区七路7号',300,'2026-01-01'),
('620103000108','620103','6201030108','GSK0000108','F000108','兰州市七里河区八路8号',300,'2026-01-01'),
('620103000109','620103','6201030109','GSK0000109','F000109','兰州市七里河区九路9号',300,'2026-01-01');
INSERT INTO gs_members VALUES
('620103000102','01','李四','女','620103197507200022','1975-07-20','汉族','一般农户'),
('620103000102','02','李小四','男','620103200103050031','2001-03-05','汉族','一般农户'),
('620103000106','01','孙七','男','620103196806060017','1968-06-06','汉族','一般农户'),
('620103000107','01','周八','男','620103195907070015','1959-07-07','回族','五保户'),
('620103000107','02','周小八','女','620103198808080026','1988-08-08','回族','一般农户'),
('620103000108','01','吴九','女','620103197009090028','1970-09-09','汉族','一般农户'),
('620103000109','01','郑十','男','620103198010100019','1980-10-10','汉族','一般农户');
INSERT INTO gs_diagnoses VALUES ('J18.900','肺炎'),('I10','高血压'),('K35.900','急性阑尾炎');
INSERT INTO gs_types VALUES ('mz','11','普通门诊'),('mz','12','门诊慢性病'),('zy','21','普通住院'),('zy','22','住院分娩');
INSERT INTO gs_items VALUES ('YP001','阿莫西林胶囊','西药'),('YP002','葡萄糖注射液','西药'),('YP003','板蓝根颗粒','中成药'),
('YP004','布洛芬缓释胶囊','西药'),('CL001','一次性输液器','材料'),('ZL001','静脉输液','诊疗'),('ZL002','血常规','诊疗'),
('ZL003','普通床位费','诊疗'),('ZL004','肝功能','诊疗'),('YP901','罗红霉素片','西药');
-- stays already registered at hospital hosp01 (their hospital rows are in stubs/HisDb/Sample_GS.sql): 孙七 without lines,
-- 周八 with his charges uploaded, 吴九 without lines
INSERT INTO gs_notices VALUES
('620103900106','620103','620103000106','01','J18.900','26000106','2','2026-12-10','6201030001','3','01','13800000006','0'),
('620103900107','620103','620103000107','01','K35.900','26000107','2','2026-12-05','6201030001','3','02','13800000007','0'),
('620103900108','620103','620103000108','01','I10','26000108','2','2026-12-12','6201030001','3','01','13800000008','0');
INSERT INTO gs_lines VALUES
('620103900107','111','YP001',4,12.5,'1','U0001'),('620103900107','112','YP003',2,15,'1','U0001'),
('620103900107','113','',10,40,'1','U0001'),('620103900107','114','ZL003',8,15,'1','U0001'),
('620103900107','115','ZL001',60,5,'1','U0001'),('620103900107','116','ZL002',5,20,'1','U0001');
