-- Outpatient pooled-settlement rows that FrmPrintMZTC prints: lsh is the visit number, and
-- only rows with zt = '0' are printed.
CREATE TABLE mz_mztc (
  lsh VARCHAR(30) NOT NULL,
  zt CHAR(1) NOT NULL DEFAULT '0',
  xm VARCHAR(20) NOT NULL DEFAULT '',
  sfzh VARCHAR(18) NOT NULL DEFAULT '',
  grbh VARCHAR(20) NOT NULL DEFAULT '',
  jzrq DATE NULL,
  bnbx DECIMAL(12,2) NULL,
  fdx DECIMAL(12,2) NULL,
  bcfy DECIMAL(12,2) NULL,
  tcw DECIMAL(12,2) NULL,
  ylzf DECIMAL(12,2) NULL,
  tcje DECIMAL(12,2) NULL,
  ybx DECIMAL(12,2) NULL,
  ybzlf DECIMAL(12,2) NULL,
  zlfbx DECIMAL(12,2) NULL,
  zfy DECIMAL(12,2) NULL,
  tcbx DECIMAL(12,2) NULL,
  zfze DECIMAL(12,2) NULL
);
