-- Sample rows for trying the program and for its tests (not the site's data): a model for each
-- mode 0 to 5, with its types and colours, and cartridge, LDM and non-TD rows whose serials the
-- device stand-in starts with (GF24112001 TD, LD24112001 LDM), and rows for the search alone.
DELETE FROM telranorTesterDB.telranorModelInfoTbl;
DELETE FROM telranorTesterDB.telranorCartridgeTbl;
DELETE FROM telranorTesterDB.telranorLDMTbl;
DELETE FROM telranorTesterDB.telranorNonTDTbl;

INSERT INTO telranorTesterDB.telranorModelInfoTbl
  (ModelCode, ModelName, CartTypeCode, CartTypeName, ColorCode, ColorName,
   DeviceTypeCode, TDUseYn, HifuUseYn, RfUseYn, EpUseYn, LdmUseYn, LowPriceUseYn) VALUES
  ('3', 'DUALSONIC', '1', '1.5mm', '1', 'White', 'D', 'Y', 'Y', 'N', 'N', 'N', 'N'),
  ('3', 'DUALSONIC', '1', '1.5mm', '2', 'Black', 'D', 'Y', 'Y', 'N', 'N', 'N', 'N'),
  ('3', 'DUALSONIC', '2', '3.0mm', '1', 'White', 'D', 'Y', 'Y', 'N', 'N', 'N', 'N'),
  ('M', 'MAXIMUM', '1', '1.5mm', '1', 'White', 'A', 'Y', 'Y', 'Y', 'Y', 'N', 'N'),
  ('M', 'MAXIMUM', '1', '1.5mm', '2', 'Black', 'A', 'Y', 'Y', 'Y', 'Y', 'N', 'N'),
  ('M', 'MAXIMUM', '2', '3.0mm', '1', 'White', 'A', 'Y', 'Y', 'Y', 'Y', 'N', 'N'),
  ('MQ', 'MAXIMUM PRO', '1', '1.5mm', '1', 'White', 'A', 'Y', 'Y', 'Y', 'Y', 'N', 'N'),
  ('MQ', 'MAXIMUM PRO', '1', '1.5mm', '2', 'Black', 'A', 'Y', 'Y', 'Y', 'Y', 'N', 'N'),
  ('A', 'ALTO', '1', 'RF', '1', 'White', 'A', 'Y', 'N', 'Y', 'Y', 'N', 'N'),
  ('E', 'EFFECT', '1', '1.5mm', '1', 'White', 'A', 'Y', 'Y', 'N', 'N', 'N', 'N'),
  ('L', 'LOW PROD', '1', '1.5mm', '1', 'White', 'A', 'Y', 'Y', 'N', 'N', 'N', 'Y'),
  ('D', 'LDM', '1', 'LDM', '1', 'White', 'A', 'Y', 'N', 'N', 'N', 'Y', 'N');

INSERT INTO telranorTesterDB.telranorCartridgeTbl
  (PV_SN, TestStep, Product_SN, Ct_Manufacture_Name, Ct_Manufacture_Year, Ct_Manufacture_Month,
   Ct_SN, Ct_Model, Ct_Type, Ct_Abroad, Ct_Agency, Ct_Frequency, Ct_Power, Ct_Max_ShotCnt,
   Ct_Remain_ShotCnt, Ct_Motor_Lv, Manufacture_Date) VALUES
  ('GF24112001', '10', 'M12501001110', 'jomt', '25', '1', '110001', 'MAXIMUM', '1.5mm', '82', '0',
   6950, 0.25, '15000', '1000', '0', '2025-01-15'),
  ('GF24112002', '10', 'M22501001110', 'jomt', '25', '1', '110002', 'MAXIMUM', '3.0mm', '82', '0',
   7000, -0.10, '15000', '900', '2', '2025-01-16'),
  ('LD24112001', '10', NULL, NULL, NULL, NULL, NULL, '', '', NULL, NULL, NULL, 0, '0', '0', NULL, NULL);

INSERT INTO telranorTesterDB.telranorLDMTbl
  (PV_SN, Product_SN, Ct_Manufacture_Name, Ct_SN, Ct_Model, Ct_Type, Ct_Abroad, Ct_Agency,
   Ct_Power, Ct_Power2, Ct_Power3, Ct_Max_ShotCnt, Ct_Motor_Lv, Ct_Frequency, Ct_Frequency2,
   Ct_Frequency3, Manufacture_Date) VALUES
  ('LD24112001', 'D12501001110', 'jomt', '110001', 'LDM', 'LDM', '82', '0',
   0.10, -0.10, 0.20, '15000', '0', 6900, 7000, 7100, '2025-02-03'),
  ('LD24112002', 'D22501001110', 'jomt', '110002', 'LDM', 'LDM', '82', '0',
   0.30, 0.00, -0.20, '12000', '1', 6950, 7050, 7150, '2025-02-04');

INSERT INTO telranorTesterDB.telranorNonTDTbl
  (PV_SN, Product_SN, Ct_Manufacture_Name, Ct_SN, Ct_Model, Ct_Type, Ct_Abroad, Ct_Agency,
   Manufacture_Date) VALUES
  ('NT24112001', 'MQ12501001101110', 'jomt', '110001', 'MAXIMUM PRO', '1.5mm', '82', '0', '2025-03-04');
