-- Schema of the hospital database the program works against (住院, 门诊, dictionaries, insurer tables).
-- Plain SQL that both SQL Server and SQLite take. Columns named as the code in src/*.vb names them.
-- ID/id/bm columns the code never fills are INTEGER PRIMARY KEY (numbered by SQLite; on SQL Server make them IDENTITY).

-- 住院 (inpatients) and their charges
CREATE TABLE 住院病人信息表 (住院号 nvarchar(20) NOT NULL,入院次数 int NOT NULL,姓名 nvarchar(50),性别 nvarchar(4),age int,出生日期 datetime,sfzh nvarchar(20),住址 nvarchar(100),tel nvarchar(30),入院日期 datetime,出院日期 datetime,已出院 int DEFAULT 0,科室 nvarchar(20),病房 nvarchar(20),床位号 nvarchar(20),ycw nvarchar(20),zzys nvarchar(20),jbbm nvarchar(30),jbmc nvarchar(100),brlb nvarchar(20),保险证号 nvarchar(30),ylzh nvarchar(30),yblx nvarchar(30),jzbh nvarchar(50),bs nvarchar(20),PRIMARY KEY (住院号,入院次数));
CREATE TABLE 病房收费记录表 (ID INTEGER PRIMARY KEY,住院号 nvarchar(20),入院次数 int,日期 datetime,收费类别 nvarchar(2),收费项目 nvarchar(20),付数 int DEFAULT 1,数量 decimal(18,4),价格 decimal(18,4),金额 decimal(18,4),科室 nvarchar(20),医生 nvarchar(20),流水号 nvarchar(20),统筹结帐 nvarchar(2) DEFAULT '0',jylsh nvarchar(50),zlje decimal(18,4),zfje decimal(18,4));
CREATE TABLE 病房发票使用表 (发票号 nvarchar(30),住院号 nvarchar(20));

-- 门诊 (outpatient prescriptions), registration, invoices
CREATE TABLE 门诊收费记录表 (ID INTEGER PRIMARY KEY,流水号 nvarchar(20),日期 datetime,交款人 nvarchar(50),收费类别 nvarchar(2),收费项目 nvarchar(20),付数 int DEFAULT 1,数量 decimal(18,4),价格 decimal(18,4),金额 decimal(18,4),科室 nvarchar(20),医生 nvarchar(20),ghno nvarchar(20),icno nvarchar(30),jzbh nvarchar(50),ybjsh nvarchar(50),sex nvarchar(50),age nvarchar(50),gh nvarchar(50));
CREATE TABLE 门诊发票使用表 (发票号 nvarchar(30),流水号 nvarchar(20));
CREATE TABLE gh_ghjl (id INTEGER PRIMARY KEY,icno nvarchar(30),ghbm nvarchar(20),ghrq datetime,sex nvarchar(4),csrq datetime,address nvarchar(100));

-- dictionaries: 收费项目 of a drug line is 药品类别 + 药品编码; 农合代码 links to the NCMS centre catalogues, 医保代码 to Linyi's
CREATE TABLE 药典编码表 (药品类别 nvarchar(4),药品编码 nvarchar(20),药品名称 nvarchar(100),规格 nvarchar(50),产地 nvarchar(100),药房单位 nvarchar(10),药房售价 decimal(18,4),助记码 nvarchar(50),暂停使用 nvarchar(1) DEFAULT '0',农合代码 nvarchar(50) DEFAULT '',医保代码 nvarchar(50) DEFAULT '',send nvarchar(10));
CREATE TABLE 收费项目表 (编码 nvarchar(20),名称 nvarchar(100),gg nvarchar(50),dw nvarchar(10),价格 decimal(18,4),助记码 nvarchar(50),农合代码 nvarchar(50) DEFAULT '',医保代码 nvarchar(50) DEFAULT '',send nvarchar(10));
CREATE TABLE 收费类别表 (编码 nvarchar(10),名称 nvarchar(50));
CREATE TABLE 科室医生表 (类别 nvarchar(2),编码 nvarchar(20),名称 nvarchar(50),外部编码 nvarchar(20));
CREATE TABLE 用户表 (编码 nvarchar(20),姓名 nvarchar(50),组别 nvarchar(200));
CREATE TABLE 门诊权限表 (编码 nvarchar(20),权限名称 nvarchar(50));
CREATE TABLE 系统表 (项目 nvarchar(50),内容 nvarchar(200));
CREATE TABLE sys_czrz (rq datetime,nr nvarchar(500),czy nvarchar(50),mk nvarchar(50),bz nvarchar(200));

-- Anhui centre catalogues (filled by FrmAH_YPPP: TRUNCATE then SqlBulkCopy by column position, so the order is that of its DataTables)
CREATE TABLE nh_ah_ypzl (insureId nvarchar(50),classNo nvarchar(20),grade nvarchar(20),name nvarchar(200),spec nvarchar(100),conf nvarchar(50),unit nvarchar(20),price decimal(18,4),everyMoney decimal(18,4),ratio decimal(18,4),adminLevel nvarchar(20),isClinic nvarchar(10),remark nvarchar(500),inputPyCode nvarchar(100),UPDATE_TIME nvarchar(30),inputWbCode nvarchar(100),approveMaxPrice decimal(18,4),approveMinPrice decimal(18,4));
CREATE TABLE nh_ah_jbxx (icdAllno nvarchar(50),icdName nvarchar(200),scienceName nvarchar(200),enName nvarchar(200),description nvarchar(500),icdType nvarchar(20),icdFlag nvarchar(20),sexLimited nvarchar(10),createTime nvarchar(30),updateTime nvarchar(30),inputcodePy nvarchar(100),inputcodeWb nvarchar(100),chronicFlag nvarchar(10),state nvarchar(10),remark nvarchar(500),useFrequency nvarchar(20));

-- NhService centre catalogues (FrmXMDZ downloads, FrmMXSC, FrmMZBX, FrmRYDJ, FrmCYJS)
CREATE TABLE nh_med (bm INTEGER PRIMARY KEY,medid nvarchar(50),commodityname nvarchar(200),usualname nvarchar(200),jixing nvarchar(50),guige nvarchar(100),inprice decimal(18,4),outprice decimal(18,4),producer nvarchar(200),batchnum nvarchar(50),sellertel nvarchar(50),remark nvarchar(500),bl decimal(18,4));
CREATE TABLE nh_sw (bm INTEGER PRIMARY KEY,ID nvarchar(50),NAME nvarchar(200),mlname nvarchar(200),dw nvarchar(20),inprice decimal(18,4),outprice decimal(18,4),productor nvarchar(200),bl decimal(18,4));
CREATE TABLE nh_items (bm INTEGER PRIMARY KEY,ID nvarchar(50),xmmc nvarchar(200),codes nvarchar(50),xmnh nvarchar(500),cwnr nvarchar(500),jjdw nvarchar(20),remark nvarchar(500),lb nvarchar(20),price decimal(18,4),canmodify nvarchar(10),bl decimal(18,4));
CREATE TABLE nh_yp (目录编号 nvarchar(50),名称 nvarchar(200),是否农合项目 nvarchar(2),发票类别 nvarchar(10));
CREATE TABLE nh_zl (目录编号 nvarchar(50),名称 nvarchar(200),是否农合项目 nvarchar(2),发票类别 nvarchar(10));
CREATE TABLE nh_fp (发票编码 nvarchar(10),发票名称 nvarchar(50));
CREATE TABLE nh_bz (病种编码 nvarchar(30),病种名称 nvarchar(100),拼音码 nvarchar(50));

-- Gansu centre tables
CREATE TABLE NH_gs_zlks (编码 nvarchar(10),名称 nvarchar(50));
CREATE TABLE NH_gs_jbb (诊断代码 nvarchar(30),诊断名称 nvarchar(100),输入码 nvarchar(50));
CREATE TABLE NH_gs_ypzl (唯一代码 nvarchar(50),药品名称 nvarchar(200),规格 nvarchar(100),单位 nvarchar(20),拼音码 nvarchar(50),药品分类 nvarchar(50),单价 decimal(18,4),报销比例 decimal(18,4),保内保外 nvarchar(10),甲乙类 nvarchar(10),基药非基药 nvarchar(10));
CREATE TABLE NH_zhlp_gs (rq datetime,zyh nvarchar(50),rycs nvarchar(50),jyslh nvarchar(50),jydm nvarchar(50),nd nvarchar(50),tcqy nvarchar(50),rylsh nvarchar(50),lpje decimal(18,4),hbdm nvarchar(50),lpyy nvarchar(200),lpts nvarchar(50),dbhg nvarchar(50),lplx nvarchar(50),lpsj nvarchar(50));

-- Linyi social insurance tables (c-columns hold the centre's reply fields as text)
CREATE TABLE yb_ly_bzml2016 (疾病编码 nvarchar(30),病种编码 nvarchar(30),病种名称 nvarchar(100),拼音助记码 nvarchar(50));
CREATE TABLE yb_ly_ypml2016 (药品编码 nvarchar(50),药品名称 nvarchar(200),剂型 nvarchar(50),收费类别 nvarchar(10));
CREATE TABLE yb_ly_zlxm2016 (诊疗项目编码 nvarchar(50),项目名称 nvarchar(200),收费类别 nvarchar(10));
CREATE TABLE yb_ly_fwss2016 (医疗服务设施编码 nvarchar(50),项目名称 nvarchar(200),收费类别 nvarchar(10));
CREATE TABLE yb_ly_cfsb (zyh nvarchar(20),cfid nvarchar(20),c1 nvarchar(50),c2 nvarchar(50),c3 nvarchar(50),c4 nvarchar(50),c5 nvarchar(50),c6 nvarchar(50),c7 nvarchar(50),c8 nvarchar(50),c9 nvarchar(50),c10 nvarchar(50),status nvarchar(10));
CREATE TABLE yb_ly_jsxx2016 (ID INTEGER PRIMARY KEY,rylb nvarchar(10),rq datetime,lb nvarchar(4),xm nvarchar(50),ssqh nvarchar(10),yllb nvarchar(4),lsh nvarchar(30),sfzh nvarchar(20),jbbm nvarchar(30),jbmc nvarchar(100),zyts int,czy nvarchar(50),zt nvarchar(10),c1 nvarchar(50),c2 nvarchar(50),c3 nvarchar(50),c4 nvarchar(50),c5 nvarchar(50),c6 nvarchar(50),c7 nvarchar(50),c8 nvarchar(50),c9 nvarchar(50),c10 nvarchar(50),c11 nvarchar(50),c12 nvarchar(50),c13 nvarchar(50),c14 nvarchar(50),c15 nvarchar(50),c16 nvarchar(50),c17 nvarchar(50),c18 nvarchar(50),c19 nvarchar(50),c20 nvarchar(50),c21 nvarchar(50),c22 nvarchar(50),c23 nvarchar(50),c24 nvarchar(50),c25 nvarchar(50),c26 nvarchar(50),c27 nvarchar(50),c28 nvarchar(50),c29 nvarchar(50),c30 nvarchar(50),c31 nvarchar(50),c32 nvarchar(50),c33 nvarchar(50),c34 nvarchar(50),c35 nvarchar(50),c36 nvarchar(50),c37 nvarchar(50),c38 nvarchar(50),c39 nvarchar(50),c40 nvarchar(50),c41 nvarchar(50),c42 nvarchar(50),c43 nvarchar(50),c44 nvarchar(50),c45 nvarchar(50),c46 nvarchar(50),c47 nvarchar(50),c48 nvarchar(50),c49 nvarchar(50),c50 AS (yllb),c51 nvarchar(50),c52 nvarchar(50),c53 nvarchar(50),c54 nvarchar(50),c55 nvarchar(50),c56 nvarchar(50),c57 nvarchar(50),c58 AS (ssqh),c59 nvarchar(50),c60 nvarchar(50),CardTrans nvarchar(1000),klx nvarchar(10),xfq nvarchar(30),xfh nvarchar(30));
CREATE TABLE yb_jsxx_fx (xqbm nvarchar(10),xm nvarchar(50),xb nvarchar(4),csrq nvarchar(20),sfzh nvarchar(20),rq datetime,zt nvarchar(10),bz nvarchar(50),c1 nvarchar(50),c2 nvarchar(50),c3 nvarchar(50),c4 nvarchar(50),c5 nvarchar(50),c6 nvarchar(50),c7 nvarchar(50),c8 nvarchar(50),c9 nvarchar(50),c10 nvarchar(50),c11 nvarchar(50),c12 nvarchar(50),c13 nvarchar(50),c14 nvarchar(50),c15 nvarchar(50),c16 nvarchar(50),c17 nvarchar(50),c18 nvarchar(50),c19 nvarchar(50),c20 nvarchar(50),c21 nvarchar(50),c22 nvarchar(50),c23 nvarchar(50),c24 nvarchar(50),c25 nvarchar(50),c26 nvarchar(50),c27 nvarchar(50),c28 nvarchar(50),c29 nvarchar(50),c30 nvarchar(50),c31 nvarchar(50),c32 nvarchar(50),c33 nvarchar(50),c34 nvarchar(50),c35 nvarchar(50),c36 nvarchar(50),c37 nvarchar(50),c38 nvarchar(50),c39 nvarchar(50),c40 nvarchar(50));
CREATE TABLE yb_jsxx_fx2016 (xqbm nvarchar(10),xm nvarchar(50),xb nvarchar(4),csrq nvarchar(20),sfzh nvarchar(20),rq datetime,zt nvarchar(10),bz nvarchar(50),c1 decimal(18,4),c2 nvarchar(50),c3 nvarchar(50),c4 nvarchar(50),c5 nvarchar(50),c6 nvarchar(50),c7 nvarchar(50),c8 nvarchar(50),c9 nvarchar(50),c10 nvarchar(50),c11 nvarchar(50),c12 nvarchar(50),c13 nvarchar(50),c14 nvarchar(50),c15 nvarchar(50),c16 nvarchar(50),c17 nvarchar(50),c18 nvarchar(50),c19 nvarchar(50),c20 nvarchar(50),c21 nvarchar(50),c22 nvarchar(50),c23 nvarchar(50),c24 nvarchar(50),c25 nvarchar(50),c26 nvarchar(50),c27 nvarchar(50),c28 nvarchar(50),c29 nvarchar(50),c30 nvarchar(50),c31 nvarchar(50),c32 nvarchar(50),c33 nvarchar(50),c34 nvarchar(50),c35 nvarchar(50),c36 nvarchar(50),c37 nvarchar(50),c38 nvarchar(50),c39 nvarchar(50),c40 nvarchar(50));
