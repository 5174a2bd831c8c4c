-- Seed data of the Anhui centre stand-in (Anhui.vb): its hospital account, families and members with
-- their account balances, inpatient registrations made at admission (AHZY*), outpatient visits (MZ02*),
-- uploaded lines, settlements (state 1 calculated, 4 paid, 9 cancelled), settlement types, treatment
-- modes and the drug/item and disease catalogues it hands out.
-- Test states: AHZY0201 admitted, nothing uploaded; 0202, 0203 admitted with lines; 0204, 0205, 0209
-- discharged with lines; 0206, 0208 settled; 0207 paid (韩十's admission, AHZY0210, never reached it). MZ0213, MZ0219 registered; MZ0214, MZ0218 with
-- lines; MZ0215, MZ0217 settled; MZ0216, MZ0220 paid. 医疗证号 = 34010100 + patient number.
CREATE TABLE ah_user(userName TEXT PRIMARY KEY, userPwd TEXT, hospCode TEXT);
CREATE TABLE ah_hospital(hospCode TEXT PRIMARY KEY, hospName TEXT, hospLevel TEXT, centerNo TEXT);
CREATE TABLE ah_family(familyNo TEXT PRIMARY KEY, bookNo TEXT, masterName TEXT, address TEXT, tel TEXT, teamCode TEXT, balance REAL, poor TEXT);
CREATE TABLE ah_member(memberNo TEXT PRIMARY KEY, familyNo TEXT, name TEXT, sexId TEXT, idcardNo TEXT, birthday TEXT, cardNo TEXT, ideName TEXT);
CREATE TABLE ah_inpatient(inpatientSn TEXT PRIMARY KEY, memberNo TEXT, hospCode TEXT, inDate TEXT, leaveDate TEXT, outOfficeId TEXT, icdAllNo TEXT, treatCode TEXT, isLeave INTEGER DEFAULT 0);
CREATE TABLE ah_clinic(clinicNo TEXT PRIMARY KEY, hisClinicNo TEXT, hospCode TEXT, memberNo TEXT, icdNo TEXT, officeNo TEXT, clinicDate TEXT, doctor TEXT);
CREATE TABLE ah_fee(detailNo TEXT PRIMARY KEY, regNo TEXT, rxNo TEXT, insureId TEXT, name TEXT, price REAL, quantity REAL, money REAL, useDate TEXT);
CREATE TABLE ah_redeem(redeemNo TEXT PRIMARY KEY, regNo TEXT, redeemType TEXT, totalCosts REAL, enableMoney REAL, redeemMoney REAL, state INTEGER, redeemDate TEXT);
CREATE TABLE ah_redeem_type(code TEXT, name TEXT);
CREATE TABLE ah_treatment(code TEXT, name TEXT, isDiseaseAppointed TEXT, remark TEXT);
CREATE TABLE ah_leechdom(insureId TEXT PRIMARY KEY, classNo TEXT, grade TEXT, name TEXT, spec TEXT, conf TEXT, unit TEXT, price TEXT, everyMoney TEXT, ratio TEXT, adminLevel TEXT, isClinic TEXT, remark TEXT, inputPyCode TEXT, inputWbCode TEXT, approveMinPrice TEXT, approveMaxPrice TEXT, updateTime TEXT);
CREATE TABLE ah_disease(icdAllno TEXT PRIMARY KEY, icdName TEXT, inputcodePy TEXT, chronicFlag TEXT, updateTime TEXT);
CREATE TABLE ah_match(hospCode TEXT, hisCode TEXT, insureId TEXT, hisName TEXT, hisSpec TEXT, hisUnit TEXT, hisConf TEXT, hisPrice TEXT, PRIMARY KEY(hospCode, hisCode));
INSERT INTO counters VALUES ('ahclinic', 300), ('ahredeem', 300), ('ahdetail', 300);
INSERT INTO ah_user VALUES ('hosp01', '123456', '340001');
INSERT INTO ah_hospital VALUES ('340001', '示例县人民医院', '2', '3400');
INSERT INTO ah_family VALUES
('F0101','340101000101','张三','示例县城关镇一街1号','13800000001','34010101',300,'0'),
('F0201','34010100201','孙一','示例县东关村1组','13900000201','34010102',200,'0'),
('F0202','34010100202','周二','示例县东关村2组','13900000202','34010102',200,'0'),
('F0203','34010100203','吴三','示例县东关村3组','13900000203','34010102',200,'0'),
('F0204','34010100204','郑四','示例县东关村4组','13900000204','34010102',200,'1'),
('F0205','34010100205','冯五','示例县西关村1组','13900000205','34010103',200,'0'),
('F0206','34010100206','陈六','示例县西关村2组','13900000206','34010103',200,'0'),
('F0207','34010100207','褚七','示例县西关村3组','13900000207','34010103',200,'0'),
('F0208','34010100208','卫八','示例县西关村4组','13900000208','34010103',200,'0'),
('F0209','34010100209','蒋九','示例县南关村1组','13900000209','34010104',200,'0'),
('F0211','34010100211','杨一','示例县南关村2组','13900000211','34010104',200,'0'),
('F0212','34010100212','朱二','示例县南关村3组','13900000212','34010104',200,'0'),
('F0213','34010100213','秦三','示例县北关村1组','13900000213','34010105',200,'0'),
('F0214','34010100214','尤四','示例县北关村2组','13900000214','34010105',200,'0'),
('F0215','34010100215','许五','示例县北关村3组','13900000215','34010105',200,'0'),
('F0216','34010100216','何六','示例县北关村4组','13900000216','34010105',183.75,'0'),
('F0217','34010100217','吕七','示例县中街1号','13900000217','34010101',200,'0'),
('F0218','34010100218','施八','示例县中街2号','13900000218','34010101',200,'0'),
('F0219','34010100219','张九','示例县中街3号','13900000219','34010101',200,'0'),
('F0220','34010100220','孔十','示例县中街4号','13900000220','34010101',183.75,'1'),
('F0210','34010100210','韩十','示例县南关村5组','13900000210','34010104',200,'0');
INSERT INTO ah_member VALUES
('M010101','F0101','张三','1','340101198103150011','1981-03-15','C010101','一般农户'),
('M010102','F0101','李秀英','2','340101198305060022','1983-05-06','C010102','一般农户'),
('M020101','F0201','孙一','1','340101197001010201','1970-01-01','C020101','一般农户'),
('M020201','F0202','周二','2','340101197001010202','1970-01-01','C020201','一般农户'),
('M020301','F0203','吴三','1','340101197001010203','1970-01-01','C020301','一般农户'),
('M020302','F0203','吴小三','1','340101200001010203','2000-01-01','C020302','一般农户'),
('M020401','F0204','郑四','2','340101197001010204','1970-01-01','C020401','低保户'),
('M020501','F0205','冯五','1','340101197001010205','1970-01-01','C020501','一般农户'),
('M020601','F0206','陈六','2','340101197001010206','1970-01-01','C020601','一般农户'),
('M020701','F0207','褚七','1','340101197001010207','1970-01-01','C020701','一般农户'),
('M020801','F0208','卫八','2','340101197001010208','1970-01-01','C020801','一般农户'),
('M020901','F0209','蒋九','1','340101197001010209','1970-01-01','C020901','一般农户'),
('M021101','F0211','杨一','1','340101197001010211','1970-01-01','C021101','一般农户'),
('M021201','F0212','朱二','2','340101197001010212','1970-01-01','C021201','一般农户'),
('M021301','F0213','秦三','1','340101197001010213','1970-01-01','C021301','一般农户'),
('M021401','F0214','尤四','2','340101197001010214','1970-01-01','C021401','一般农户'),
('M021501','F0215','许五','1','340101197001010215','1970-01-01','C021501','一般农户'),
('M021601','F0216','何六','2','340101197001010216','1970-01-01','C021601','一般农户'),
('M021701','F0217','吕七','1','340101197001010217','1970-01-01','C021701','一般农户'),
('M021801','F0218','施八','2','340101197001010218','1970-01-01','C021801','一般农户'),
('M021901','F0219','张九','1','340101197001010219','1970-01-01','C021901','一般农户'),
('M022001','F0220','孔十','2','340101197001010220','1970-01-01','C022001','五保户'),
('M021001','F0210','韩十','1','340101197001010210','1970-01-01','C021001','一般农户');
INSERT INTO ah_inpatient VALUES
('AHZY0001','M010101','340001','2026-12-08 10:00:00',NULL,NULL,'J18.900',NULL,0),
('AHZY0201','M020101','340001','2026-12-01 09:00:00',NULL,NULL,'J18.900',NULL,0),
('AHZY0202','M020201','340001','2026-12-01 09:00:00',NULL,NULL,'J18.900',NULL,0),
('AHZY0203','M020301','340001','2026-12-01 09:00:00',NULL,NULL,'J18.900',NULL,0),
('AHZY0204','M020401','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1),
('AHZY0205','M020501','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1),
('AHZY0206','M020601','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1),
('AHZY0207','M020701','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1),
('AHZY0208','M020801','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1),
('AHZY0209','M020901','340001','2026-12-01 09:00:00','2026-12-12 09:00:00','A01','J18.900','1',1);
INSERT INTO ah_clinic VALUES
('MZ0213','2026121400000213','340001','M021301','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0214','2026121400000214','340001','M021401','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0215','2026121400000215','340001','M021501','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0216','2026121400000216','340001','M021601','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0217','2026121400000217','340001','M021701','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0218','2026121400000218','340001','M021801','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0219','2026121400000219','340001','M021901','J18.900','A01','2026-12-14 09:00:00','张医生'),
('MZ0220','2026121400000220','340001','M022001','J18.900','A01','2026-12-14 09:00:00','张医生');
-- each inpatient: 4 boxes of YP001, 20 bed days ZL003, one uncatalogued test: total 410, eligible 350
INSERT INTO ah_fee SELECT 'MX' || substr(inpatientSn, 5) || 'A', inpatientSn, substr(inpatientSn, 5) || '1', 'YP001', '阿莫西林胶囊', 12.5, 4, 50, '2026-12-02 09:00:00' FROM ah_inpatient WHERE inpatientSn > 'AHZY0201';
INSERT INTO ah_fee SELECT 'MX' || substr(inpatientSn, 5) || 'B', inpatientSn, substr(inpatientSn, 5) || '2', 'ZL003', '普通床位费', 15, 20, 300, '2026-12-02 09:00:00' FROM ah_inpatient WHERE inpatientSn > 'AHZY0201';
INSERT INTO ah_fee SELECT 'MX' || substr(inpatientSn, 5) || 'C', inpatientSn, substr(inpatientSn, 5) || '3', '', '肝功能', 60, 1, 60, '2026-12-02 09:00:00' FROM ah_inpatient WHERE inpatientSn > 'AHZY0201';
-- each outpatient visit with lines: YP001 12.5 and ZL002 20
INSERT INTO ah_fee SELECT 'MX' || substr(clinicNo, 3) || 'A', clinicNo, substr(clinicNo, 3) || '1', 'YP001', '阿莫西林胶囊', 12.5, 1, 12.5, '2026-12-14 09:00:00' FROM ah_clinic WHERE clinicNo BETWEEN 'MZ0214' AND 'MZ0218' OR clinicNo = 'MZ0220';
INSERT INTO ah_fee SELECT 'MX' || substr(clinicNo, 3) || 'B', clinicNo, substr(clinicNo, 3) || '2', 'ZL002', '血常规', 20, 1, 20, '2026-12-14 09:00:00' FROM ah_clinic WHERE clinicNo BETWEEN 'MZ0214' AND 'MZ0218' OR clinicNo = 'MZ0220';
INSERT INTO ah_redeem VALUES
('BC0206','AHZY0206','21',410,350,140,1,'2026-12-12 10:00:00'),
('BC0207','AHZY0207','21',410,350,140,4,'2026-12-12 10:00:00'),
('BC0208','AHZY0208','21',410,350,140,1,'2026-12-12 10:00:00'),
('BM0215','MZ0215','11',32.5,32.5,16.25,1,'2026-12-14 10:00:00'),
('BM0216','MZ0216','11',32.5,32.5,16.25,4,'2026-12-14 10:00:00'),
('BM0217','MZ0217','11',32.5,32.5,16.25,1,'2026-12-14 10:00:00'),
('BM0220','MZ0220','11',32.5,32.5,16.25,4,'2026-12-14 10:00:00');
INSERT INTO ah_redeem_type VALUES ('11','11-普通门诊'),('21','21-普通住院'),('22','22-住院分娩'),('23','23-意外伤害');
INSERT INTO ah_treatment VALUES ('1','保守治疗','0','药物治疗'),('2','手术治疗','1','限指定病种'),('3','中医治疗','0','');
INSERT INTO ah_leechdom VALUES
('YP001','01','甲','阿莫西林胶囊','0.25g*24粒','胶囊剂','盒','12.5','0','0.8','1','1','','AMXLJN','BAGW','5','20','2026-01-01 00:00:00'),
('YP002','01','甲','葡萄糖注射液','250ml:12.5g','注射剂','瓶','3.2','0','0.8','1','1','','PTTZSY','AFRI','1','5','2026-01-01 00:00:00'),
('YP003','02','乙','板蓝根颗粒','10g*20袋','颗粒剂','盒','15','0','0.7','1','1','','BLGKL','SAST','8','25','2026-01-01 00:00:00'),
('YP004','01','乙','布洛芬缓释胶囊','0.3g*20粒','胶囊剂','盒','18','0','0.7','1','1','','BLFHSJN','DIIX','10','30','2026-01-01 00:00:00'),
('CL001','03','甲','一次性输液器','单支','','个','2','0','0.8','1','1','','YCXSYQ','GUWL','1','3','2026-01-01 00:00:00'),
('ZL001','04','甲','静脉输液','','','次','5','0','0.8','1','1','','JMSY','QEIL','3','6','2026-01-01 00:00:00'),
('ZL002','05','甲','血常规','','','次','20','0','0.8','1','1','','XCG','TIA','15','25','2026-01-01 00:00:00'),
('ZL003','06','甲','普通床位费','','','日','15','0','0.8','1','1','','PTCWF','UAYF','10','20','2026-01-01 00:00:00'),
('YP005','01','甲','维生素C片','100mg*100片','片剂','瓶','5','0','0.8','1','1','','WSSCP','XTCT','3','8','2026-06-01 00:00:00'),
('ZL004','05','甲','肝功能','','','次','60','0','0.8','1','1','','GGN','ECC','40','80','2026-06-01 00:00:00'),
('ZL005','05','甲','尿常规','','','次','10','0','0.8','1','1','','NCG','NIP','5','15','2026-06-01 00:00:00'),
('ZL006','05','甲','粪常规','','','次','10','0','0.8','1','1','','FCG','OIP','5','15','2026-06-01 00:00:00'),
('ZL007','05','甲','痰常规','','','次','10','0','0.8','1','1','','TCG','UIP','5','15','2026-06-01 00:00:00');
INSERT INTO ah_disease VALUES
('J18.900','肺炎','FY','0','2026-01-01 00:00:00'),
('I10','高血压','GXY','1','2026-01-01 00:00:00'),
('K35.900','急性阑尾炎','JXLWY','0','2026-01-01 00:00:00'),
('E11.900','2型糖尿病','2XTNB','1','2026-06-01 00:00:00');
