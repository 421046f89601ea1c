-- The databases and tables that the program reads and updates. It creates no row itself.
CREATE DATABASE IF NOT EXISTS telranorOrderTestDB CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS telranorTesterDB CHARACTER SET utf8mb4;

CREATE TABLE IF NOT EXISTS telranorTesterDB.telranorModelInfoTbl (
  ModelCode VARCHAR(8) NOT NULL,
  ModelName VARCHAR(64) NOT NULL,
  CartTypeCode VARCHAR(8) NOT NULL,
  CartTypeName VARCHAR(64) NOT NULL,
  ColorCode VARCHAR(8) NOT NULL,
  ColorName VARCHAR(64) NOT NULL,
  DeviceTypeCode CHAR(1) NOT NULL,
  TDUseYn CHAR(1) NOT NULL,
  HifuUseYn CHAR(1) NOT NULL,
  RfUseYn CHAR(1) NOT NULL,
  EpUseYn CHAR(1) NOT NULL,
  LdmUseYn CHAR(1) NOT NULL,
  LowPriceUseYn CHAR(1) NOT NULL,
  PRIMARY KEY (ModelCode, CartTypeCode, ColorCode)
) CHARACTER SET utf8mb4;

CREATE TABLE IF NOT EXISTS telranorTesterDB.telranorCartridgeTbl (
  PV_SN VARCHAR(10) NOT NULL PRIMARY KEY,
  TestStep VARCHAR(4),
  Product_SN VARCHAR(32),
  Ct_Manufacture_Name VARCHAR(32),
  Ct_Manufacture_Year VARCHAR(4),
  Ct_Manufacture_Month VARCHAR(4),
  Ct_SN VARCHAR(8),
  Ct_Model VARCHAR(64) NOT NULL DEFAULT '',
  Ct_Type VARCHAR(64) NOT NULL DEFAULT '',
  Ct_Abroad VARCHAR(16),
  Ct_Agency VARCHAR(16),
  Ct_Frequency INT,
  Ct_Power DECIMAL(8,2) NOT NULL DEFAULT 0,
  Ct_Max_ShotCnt VARCHAR(16) NOT NULL DEFAULT '0',
  Ct_Remain_ShotCnt VARCHAR(16) NOT NULL DEFAULT '0',
  Ct_Motor_Lv VARCHAR(16),
  Manufacture_Date DATE
) CHARACTER SET utf8mb4;

CREATE TABLE IF NOT EXISTS telranorTesterDB.telranorLDMTbl (
  PV_SN VARCHAR(10) NOT NULL PRIMARY KEY,
  Product_SN VARCHAR(32),
  Ct_Manufacture_Name VARCHAR(32),
  Ct_Manufacture_Year VARCHAR(4),
  Ct_Manufacture_Month VARCHAR(4),
  Ct_SN VARCHAR(8),
  Ct_Model VARCHAR(64),
  Ct_Type VARCHAR(64),
  Ct_Abroad VARCHAR(16),
  Ct_Agency VARCHAR(16),
  Ct_Power DECIMAL(8,2),
  Ct_Power2 DECIMAL(8,2),
  Ct_Power3 DECIMAL(8,2),
  Ct_Max_ShotCnt VARCHAR(16),
  Ct_Remain_ShotCnt VARCHAR(16),
  Ct_Motor_Lv VARCHAR(16),
  Ct_Frequency INT,
  Ct_Frequency2 INT,
  Ct_Frequency3 INT,
  Manufacture_Date DATE
) CHARACTER SET utf8mb4;

CREATE TABLE IF NOT EXISTS telranorTesterDB.telranorNonTDTbl (
  PV_SN VARCHAR(10) NOT NULL PRIMARY KEY,
  Product_SN VARCHAR(32),
  Ct_Manufacture_Name VARCHAR(32),
  Ct_Manufacture_Year VARCHAR(4),
  Ct_Manufacture_Month VARCHAR(4),
  Ct_SN VARCHAR(8),
  Ct_Model VARCHAR(64),
  Ct_Type VARCHAR(64),
  Ct_Abroad VARCHAR(16),
  Ct_Agency VARCHAR(16),
  Manufacture_Date DATE
) CHARACTER SET utf8mb4;
