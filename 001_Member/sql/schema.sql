-- Tables of the member screens, loaded by scripts/services.sh into MariaDB, which stands in
-- for SQL Server. Only the lookup lists the screens need are seeded.

-- People (FrmXMJF): one column per subject, named by the subject's four-character code.
CREATE TABLE A01 (
  状态 BOOLEAN NOT NULL DEFAULT 0,
  姓名 VARCHAR(20) NOT NULL,
  部门 VARCHAR(20) NOT NULL DEFAULT '',
  岗位 VARCHAR(20) NOT NULL DEFAULT '',
  KM01 VARCHAR(50) NOT NULL DEFAULT '',
  KM02 VARCHAR(50) NOT NULL DEFAULT ''
);

-- Subjects (FrmXMJF): a tree node shows 科目号, 部门 and 岗位 one after another; EditInfo
-- writes the new name into 部门 and 岗位.
CREATE TABLE D02 (
  科目号 VARCHAR(6) NOT NULL PRIMARY KEY,
  部门 VARCHAR(50) NOT NULL DEFAULT '',
  岗位 VARCHAR(50) NOT NULL DEFAULT ''
);
INSERT INTO D02 VALUES ('KM01', '01', '消费积分'), ('KM02', '02', '推荐积分');

-- Members (FrmJFDH, FrmSRCX).
CREATE TABLE HYXX (
  会员卡号 VARCHAR(20) NOT NULL PRIMARY KEY,
  姓名 VARCHAR(20) NOT NULL,
  生日 DATE NULL,
  会员积分 INT NOT NULL DEFAULT 0
);

-- Prizes that points are redeemed for (FrmJPSZ, FrmJFDH).
CREATE TABLE JPXX (
  编码 VARCHAR(20) NOT NULL PRIMARY KEY,
  名称 VARCHAR(50) NOT NULL,
  积分 INT NOT NULL DEFAULT 0,
  数量 INT NOT NULL DEFAULT 0,
  备注 VARCHAR(50) NOT NULL DEFAULT '',
  状态 VARCHAR(20) NOT NULL DEFAULT '',
  操作员 VARCHAR(20) NOT NULL DEFAULT '',
  日期 DATE NULL
);

-- Redemption records (written by FrmJFDH, searched by FrmDHJL).
CREATE TABLE DHJL (
  编号 INT AUTO_INCREMENT PRIMARY KEY,
  会员卡号 VARCHAR(20) NOT NULL,
  姓名 VARCHAR(20) NOT NULL DEFAULT '',
  消费类型 VARCHAR(20) NOT NULL DEFAULT '',
  消费日期 DATE NOT NULL,
  奖品 VARCHAR(50) NOT NULL,
  分值 INT NOT NULL,
  数量 INT NOT NULL,
  审核日期 DATE NULL,
  操作员 VARCHAR(20) NOT NULL DEFAULT '',
  备注 VARCHAR(50) NOT NULL DEFAULT '',
  状态 VARCHAR(20) NOT NULL DEFAULT '',
  店面 VARCHAR(20) NOT NULL DEFAULT ''
);

-- Appointment records (searched by FrmYYJL).
CREATE TABLE YYJL (
  编号 INT AUTO_INCREMENT PRIMARY KEY,
  会员卡号 VARCHAR(20) NOT NULL,
  姓名 VARCHAR(20) NOT NULL DEFAULT '',
  预约日期 DATE NOT NULL,
  项目 VARCHAR(50) NOT NULL DEFAULT '',
  备注 VARCHAR(50) NOT NULL DEFAULT ''
);

-- Items and their discounts (FrmXMZK); the categories are the items' 类别.
CREATE TABLE XMXX (
  编号 VARCHAR(20) NOT NULL PRIMARY KEY,
  名称 VARCHAR(50) NOT NULL,
  类别 VARCHAR(20) NOT NULL,
  价格 DECIMAL(10,2) NOT NULL DEFAULT 0,
  折扣 DECIMAL(4,2) NOT NULL DEFAULT 1
);

-- Lookup lists of FrmJPSZ and FrmJFDH: 类别 is 备注 or 状态.
CREATE TABLE ZDXX (
  类别 VARCHAR(20) NOT NULL,
  名称 VARCHAR(50) NOT NULL
);
INSERT INTO ZDXX VALUES ('备注', '积分兑换'), ('备注', '活动赠送'), ('状态', '正常'), ('状态', '停用');
