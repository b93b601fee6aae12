-- NORRIREX seed: only what no screen creates. Passwords are plain text: loginForm.IsExist
-- compares them as typed (WHERE ID = @ID AND PASSWORD = @PASSWORD).
--
--   user      password  what the code makes of it
--   manager   mgr123    MANAGER_FLAG '*'             -> UserDEP "manager"
--   account   acc123    ACCOUNT_FLAG '*', group 50   -> UserDEP "account" (AS08, delete, save all)
--   purchase  pur123    department B33               -> UserDEP "purchase"
--   normal    nor123    department P01               -> UserDEP "normal"

INSERT INTO CS_USER (ID, PASSWORD, NAME, LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, DEP, GROUP_ID) VALUES
  ('manager',  'mgr123', 'สมชาย ผู้จัดการ',   '1', '*',  NULL, 'M01', '10'),
  ('account',  'acc123', 'สมศรี บัญชี',      '2', NULL, '*',  'A01', '50'),
  ('purchase', 'pur123', 'สมหญิง จัดซื้อ',    '3', NULL, NULL, 'B33', '30'),
  ('normal',   'nor123', 'สมปอง ฝ่ายผลิต',   '3', NULL, NULL, 'P01', '40');

-- Three-character IDs: the asset code keeps the department at positions 6-8.
INSERT INTO SOLDEVO_DEPARTMENT (DEPARTMENT_ID, DEPARTMENT_NAME) VALUES
  ('A01', 'ฝ่ายบัญชี'),
  ('B33', 'ฝ่ายจัดซื้อ'),
  ('H04', 'จัดซื้อ สำนักงานใหญ่'),
  ('M01', 'ฝ่ายบริหาร'),
  ('N05', 'จัดซื้อ สาขาเหนือ'),
  ('P01', 'ฝ่ายผลิต'),
  ('S01', 'ฝ่ายขาย');

INSERT INTO CS_EMPLOYEE (PCODE, PNAME, CANCEL_FLAG) VALUES
  ('E0001', 'สมชาย ผู้จัดการ', NULL),
  ('E0002', 'สมศรี บัญชี', NULL),
  ('E0003', 'สมหญิง จัดซื้อ', NULL),
  ('E0004', 'สมปอง ฝ่ายผลิต', NULL),
  ('E0005', 'วิชัย ลาออกแล้ว', '*');

-- The asset types of ASR11's list (mainMenu's tabs give the same numbers).
INSERT INTO SOLDEVO_TYPE (ASSET_TYPE, DESC_THAI, DESC_ENG, AC_CODE_GROUP) VALUES
  ('1', 'ที่ดินและส่วนปรับปรุงที่ดิน', 'Land and land improvements', '1210'),
  ('2', 'อาคารโรงงานและสิ่งปลูกสร้าง', 'Factory buildings and structures', '1220'),
  ('3', 'เครื่องจักร', 'Machinery', '1230'),
  ('4', 'อุปกรณ์และเครื่องมือใช้ในโรงงาน', 'Factory equipment and tools', '1240'),
  ('5', 'อุปกรณ์สำนักงาน', 'Office equipment', '1250'),
  ('6', 'เครื่องตกแต่ง เฟอร์นิเจอร', 'Fixtures and furniture', '1260'),
  ('7', 'ยานพาหนะ', 'Vehicles', '1270'),
  ('8', 'โปรแกรมคอมพิวเตอร', 'Computer software', '1280');

-- Reports opened through reportForm. Dates are typed dd/mm/yyyy; reportForm sends yyyy-mm-dd.
INSERT INTO CS_REPORT2 (REPORT_ID, REPORT_DESC) VALUES
  ('ASSET', 'รายงานทะเบียนทรัพย์สิน'),
  ('AssetReport', 'รายงานทรัพย์สินและค่าเสื่อมราคา'),
  ('DEPRE_TEST', 'ทดลองดูผลการประมวลผลค่าเสื่อมราคา');

INSERT INTO CS_REPORT_PARAM2 (Report_id, Param_no, Param_id, Param_Name, Param_desc, Require_Valid,
  Cal_Pattern, `Default`, Range_Valid_From, Range_Valid_To) VALUES
  ('ASSET', 1, 'BeginDate', 'วันที่เริ่มต้น', 'วันที่เริ่มต้นของงวด (dd/mm/yyyy)', '1', 'Date', '01/01/2000', NULL, NULL),
  ('ASSET', 2, 'EndDate', 'วันที่สิ้นสุด', 'วันที่สิ้นสุดของงวด (dd/mm/yyyy)', '1', 'Date', '31/12/2099', NULL, NULL),
  ('ASSET', 3, 'AcCode', 'รหัสบัญชี จาก', 'รหัสบัญชีเริ่มต้น (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('ASSET', 4, 'AcCodeTo', 'รหัสบัญชี ถึง', 'รหัสบัญชีสิ้นสุด (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('ASSET', 5, 'AssetCode', 'รหัสทรัพย์สิน', 'รหัสทรัพย์สิน (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('ASSET', 6, 'AssetName', 'ชื่อทรัพย์สิน', 'ชื่อหรือคำอธิบายทรัพย์สิน (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('ASSET', 7, 'AssetType', 'ประเภททรัพย์สิน', 'ประเภท 1-8 (ว่าง = ทั้งหมด)', '0', 'Number', '', NULL, NULL),
  ('ASSET', 8, 'BDate', 'วันที่ซื้อ จาก', 'วันที่ซื้อเริ่มต้น (dd/mm/yyyy)', '0', 'Date', '', NULL, NULL),
  ('ASSET', 9, 'DepartmentCode', 'รหัสแผนก', 'รหัสแผนก 3 ตัว (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('ASSET', 10, 'EDate', 'วันที่ซื้อ ถึง', 'วันที่ซื้อสิ้นสุด (dd/mm/yyyy)', '0', 'Date', '', NULL, NULL),
  ('AssetReport', 1, 'BeginDate', 'วันที่เริ่มต้น', 'วันที่เริ่มต้นของงวด (dd/mm/yyyy)', '1', 'Date', '01/01/2000', NULL, NULL),
  ('AssetReport', 2, 'EndDate', 'วันที่สิ้นสุด', 'วันที่สิ้นสุดของงวด (dd/mm/yyyy)', '1', 'Date', '31/12/2099', NULL, NULL),
  ('AssetReport', 3, 'AcCode', 'รหัสบัญชี จาก', 'รหัสบัญชีเริ่มต้น (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('AssetReport', 4, 'AcCodeTo', 'รหัสบัญชี ถึง', 'รหัสบัญชีสิ้นสุด (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('AssetReport', 5, 'AssetCode', 'รหัสทรัพย์สิน', 'รหัสทรัพย์สิน (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('AssetReport', 6, 'AssetName', 'ชื่อทรัพย์สิน', 'ชื่อหรือคำอธิบายทรัพย์สิน (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('AssetReport', 7, 'AssetType', 'ประเภททรัพย์สิน', 'ประเภท 1-8 (ว่าง = ทั้งหมด)', '0', 'Number', '', NULL, NULL),
  ('AssetReport', 8, 'BDate', 'วันที่ซื้อ จาก', 'วันที่ซื้อเริ่มต้น (dd/mm/yyyy)', '0', 'Date', '', NULL, NULL),
  ('AssetReport', 9, 'DepartmentCode', 'รหัสแผนก', 'รหัสแผนก 3 ตัว (ว่าง = ทั้งหมด)', '0', 'Text', '', NULL, NULL),
  ('AssetReport', 10, 'EDate', 'วันที่ซื้อ ถึง', 'วันที่ซื้อสิ้นสุด (dd/mm/yyyy)', '0', 'Date', '', NULL, NULL),
  ('DEPRE_TEST', 1, 'BAC_CODE', 'รหัสบัญชี จาก', 'รหัสบัญชีเริ่มต้น เหมือนหน้าประมวลผล', '1', 'Text', '', NULL, NULL),
  ('DEPRE_TEST', 2, 'EAC_CODE', 'รหัสบัญชี ถึง', 'รหัสบัญชีสิ้นสุด เหมือนหน้าประมวลผล', '1', 'Text', '', NULL, NULL),
  ('DEPRE_TEST', 3, 'DEPRE_DATE', 'วันที่ประจำงวด', 'วันที่ประจำงวด (dd/mm/yyyy)', '1', 'Date', '', NULL, NULL);
