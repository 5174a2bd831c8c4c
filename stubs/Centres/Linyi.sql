-- Seed data of the Linyi social insurance centre stand-in (Linyi.vb): insured persons with their cards and
-- accounts, the centre's catalogue (own-pay share of each code; a code not in it is paid by the person),
-- notices and audit deductions, and a few admissions, lines and settlements made before.
-- Admissions (ly_visit.zt: 0 open, 1 settled, C cancelled), lines, settlements (zt: 0 valid, C cancelled),
-- sign-ins and approvals are kept in the other ly_* tables.
CREATE TABLE ly_person(grbh TEXT PRIMARY KEY, sfzh TEXT, xm TEXT, xb TEXT, csrq TEXT, kh TEXT, rylb TEXT, tcqh TEXT, dwmc TEXT, zhye REAL, fs TEXT);
CREATE TABLE ly_catalog(ybdm TEXT PRIMARY KEY, mc TEXT, fylb TEXT, zfbl REAL);
CREATE TABLE ly_sign(yybm TEXT, czy TEXT, qdh TEXT, rq TEXT, PRIMARY KEY(yybm, czy));
CREATE TABLE ly_visit(lsh TEXT, djh TEXT, grbh TEXT, yllb TEXT, ryrq TEXT, jbbm TEXT, jbmc TEXT, ks TEXT, cwh TEXT, ysdm TEXT, ysxm TEXT, czy TEXT, zt TEXT);
CREATE TABLE ly_line(lsh TEXT, cfid TEXT, jylsh TEXT, xmlb TEXT, rq TEXT, bm TEXT, ybdm TEXT, mc TEXT, je REAL, zlje REAL, zfje REAL);
CREATE TABLE ly_settle(jsh TEXT, jylsh TEXT, lsh TEXT, grbh TEXT, yllb TEXT, rq TEXT, je REAL, zlje REAL, zfje REAL, tc REAL, zh REAL, xj REAL, zt TEXT);
CREATE TABLE ly_approval(spbh TEXT, grbh TEXT, splb TEXT, jbbm TEXT, jbmc TEXT, yybh TEXT, yymc TEXT, ksrq TEXT, zzrq TEXT);
CREATE TABLE ly_notice(tzbh TEXT, zt TEXT, nr TEXT, fbjg TEXT, ksrq TEXT, zzrq TEXT);
CREATE TABLE ly_audit(lsh TEXT, jsh TEXT, cfid TEXT, bm TEXT, rq TEXT, lx TEXT, je REAL, yy TEXT);
INSERT INTO ly_person VALUES
('371302000104','371302195805090024','赵六','女','19580509','LY0104','11','371302','临沂市第一机械厂',300,'0'),
('371302000105','371302196601010015','钱八','男','19660101','LY0105','11','371302','临沂市纺织厂',180,'0'),
('371302000401','371302197003150011','孙七','男','19700315','LY0401','11','371302','临沂市电业局',500,'0'),
('371302000402','371302197506200022','周八','女','19750620','LY0402','11','371302','临沂市第二中学',100,'0'),
('371302000403','371302198001010033','吴九','男','19800101','LY0403','11','371302','临沂市建筑公司',50,'0'),
('371312000404','371312199002020044','郑十','女','19900202','LY0404','11','371312','罗庄区供销社',200,'2'),
('371302000405','371302195001010055','冯十一','男','19500101','LY0405','61','371302','',0,'0'),
('371302000406','371302196601060016','王十二','男','19660106','LY0406','11','371302','临沂市化肥厂',100,'0'),
('371302000407','371302198505050077','卫十三','男','19850505','LY0407','11','371302','临沂市食品厂',80,'0');
INSERT INTO ly_catalog VALUES
('X001','阿莫西林胶囊','01',0), ('X002','葡萄糖注射液','01',0), ('Z001','板蓝根颗粒','02',0.1),
('C001','一次性输液器','08',0.1), ('Z4001','静脉输液','05',0), ('Z5001','血常规','04',0), ('F7001','普通床位费','06',0);
INSERT INTO ly_notice VALUES
('TZ2026001','年度结算通知','2026年度住院结算请于12月25日前完成。','临沂市社会保险事业中心','20261201','20261231'),
('TZ2026002','目录更新','药品目录已更新，请下载新目录。','临沂市社会保险事业中心','20261101','20270131');
INSERT INTO ly_visit VALUES
('26000105','DJ900105','371302000105','21','20261120100000','I10','高血压','内科','05','001','张医生','管理员','1'),
('2026121000000005','DJ900005','371302000105','11','20261210090000','I10','高血压','内科','','001','张医生','管理员','1'),
('26000402','DJ900402','371302000402','21','20261212090000','J18.900','肺炎','内科','12','001','张医生','管理员','0'),
('26000403','DJ900403','371302000403','21','20261205090000','I10','高血压','内科','13','001','张医生','管理员','0'),
('YD26000406','DJ900406','371302000406','21','20261210090000','I10','高血压','内科','16','001','张医生','管理员','0');
INSERT INTO ly_line VALUES
('26000105','19','MX9000019','1','20261121090000','10001','X001','阿莫西林胶囊',25,25,0),
('26000105','20','MX9000020','1','20261121090000','220001','Z002','甘草',1,0,1),
('26000105','21','MX9000021','2','20261121090000','30001','C001','一次性输液器',2,1.8,0.2),
('26000105','22','MX9000022','2','20261121090000','5X001','Z5001','血常规',20,20,0),
('26000105','23','MX9000023','3','20261121090000','7X001','F7001','普通床位费',150,150,0),
('2026121000000005','9','MX9000009','1','20261210090000','10001','X001','阿莫西林胶囊',12.5,12.5,0),
('2026121000000005','10','MX9000010','2','20261210090000','5X001','Z5001','血常规',20,20,0),
('26000403','401','MX9000401','1','20261206090000','10001','X001','阿莫西林胶囊',25,25,0),
('26000403','402','MX9000402','2','20261206090000','4X001','Z4001','静脉输液',20,20,0),
('26000403','403','MX9000403','3','20261206090000','7X001','F7001','普通床位费',150,150,0),
('26000403','404','MX9000404','1','20261206090000','220001','Z002','甘草',1,0,1),
('YD26000406','421','MX9000421','1','20261211090000','10001','X001','阿莫西林胶囊',50,50,0),
('YD26000406','422','MX9000422','2','20261211090000','4X001','Z4001','静脉输液',20,20,0);
INSERT INTO ly_settle VALUES
('JS20261130001','900000105','26000105','371302000105','21','20261130110000',198,196.8,1.2,117.44,20,60.56,'0'),
('JS20261210005','900000005','2026121000000005','371302000105','11','20261210093000',32.5,32.5,0,0,32.5,0,'0');
INSERT INTO ly_audit VALUES
('26000105','JS20261130001','23','7X001','20261205','01',15,'床位费超标准收费');
