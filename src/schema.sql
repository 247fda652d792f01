-- The program's database: SQLite stands in for the SQL Server databases BbPAGen and BbAtten.
-- Dates are 'yyyy/MM/dd' text, as the forms write them; BIT columns read back as Boolean.
create table PrParam (cDivCode varchar(5) primary key, nMinAge int, nRetAge int, bPayIns bit default 0,
  nEPfCeil numeric(12,2) default 0, nCPfCeil numeric(12,2) default 0, nEEsiCeil numeric(12,2) default 0,
  cDaDiffVar varchar(5) default '', cComPFNo varchar(30) default '');
create table PrDeptMas (cDeptCode varchar(5) primary key, cDeptName varchar(40) not null);
create table PrBranMas (cBranCode varchar(5) primary key, cBranName varchar(40) not null);
create table PrCategory (cCatg varchar(5) primary key, cCatgName varchar(40) not null);
create table PrBankMas (cBankCode varchar(5) primary key, cBankName varchar(40) not null);
create table PrShiftMas (cShift varchar(5) primary key, cShiftName varchar(40) not null,
  nMBrkTime int default 0, nOtMinimum int default 0);
create table PrVarMas (cVarCode varchar(5) primary key, cVarName varchar(40) not null, nSeqNo int default 0,
  cVarType varchar(1) not null, cEarnType varchar(1) default '', cSalOther varchar(1) default '', cDeduType varchar(1) default '');
create table PrEmpMas (cDivCode varchar(5), cEmpCode varchar(5) primary key, cEmpName varchar(30) default '',
  cCatg varchar(5) default '', cDeptCode varchar(5) default '', cFhName varchar(30) default '', cDesgName varchar(30) default '',
  cSex varchar(1) default '', lBirthDate varchar(10) default '', lJoinDate varchar(10) default '', cPfFlag varchar(1) default 'A',
  cPfNo varchar(30) default '', bEsiElig bit default 0, cEsiNo varchar(30) default '', cEsiLocat varchar(30) default '',
  cBkAcNo varchar(30) default '', nWeekOff int default 0, bDaFlag bit default 1, cTickNo varchar(20) default '',
  cFPfNo varchar(30) default '', lResignDate varchar(10) default '', cReason varchar(30) default '', bWorking bit default 1,
  cPayType varchar(1) default 'C', cBankCode varchar(5) default '', cShiftType varchar(1) default '', cGenCode varchar(5) default '',
  cEGrpCode varchar(5) default '', lPfDate varchar(10) default '', lEsiDate varchar(10) default '', cPanNo varchar(20) default '',
  cCardNo varchar(10) default '', cMailId varchar(50) default '', cBranCode varchar(5) default '', cPhone varchar(20) default '',
  cMobile varchar(20) default '', cBankAcNm varchar(40) default '', cCadre varchar(1) default 'W', cNatWrk varchar(1) default 'B',
  cWrkCnCode varchar(5) default '', cAttnFrom varchar(1) default 'R', nEePfPer numeric(6,2) default 0, nErPfPer numeric(6,2) default 0,
  nErFpfPer numeric(6,2) default 0, nEeEsiPer numeric(6,2) default 0, nErEsiPer numeric(6,2) default 0,
  nEePfCeil numeric(12,2) default 0, nErPfCeil numeric(12,2) default 0, nLunchBrk int default 0, nOtMin int default 0,
  bOtSalCalc bit default 0, bLunchDedu bit default 0, cSalIssue varchar(1) default 'M', cWeekStart varchar(1) default '',
  nOtFact numeric(6,2) default 12);
create table PrEmpPer (cEmpCode varchar(5) primary key, cAdd1 varchar(40) default '', cAdd2 varchar(40) default '',
  cAdd3 varchar(40) default '', cCityName varchar(30) default '', cPinCode varchar(10) default '', cStateName varchar(30) default '',
  cQual varchar(30) default '', cBlood varchar(10) default '', nExpYear int default 0, nExpMonth int default 0,
  cConPerson varchar(60) default '', cPerMail varchar(50) default '', cPerMobile varchar(20) default '',
  cComAdd1 varchar(40) default '', cComAdd2 varchar(40) default '', cComAdd3 varchar(40) default '',
  cComCity varchar(30) default '', cComState varchar(30) default '', cComPin varchar(10) default '');
create table PrEmpPhoto (cDivCode varchar(5), cEmpCode varchar(5), cPhoto blob);
create table PrIncrement (cEmpCode varchar(5), nIncDoc int, lEffFrom varchar(10) default '', nPrevRate numeric(12,2) default 0,
  nIncrement numeric(12,2) default 0, nCurrRate numeric(12,2) default 0, nOthers numeric(12,2) default 0,
  cPrevDesgName varchar(30) default '', cCurrDesgName varchar(30) default '', cPrevDeptCode varchar(5) default '',
  cCurrDeptCode varchar(5) default '', cPrevCatg varchar(5) default '', cCurrCatg varchar(5) default '',
  cPfFlag varchar(1) default 'A', cEsiFlag varchar(1) default 'N');
create table PrEarnDedu (cEmpCode varchar(5), cVarCode varchar(5), nEDAmt numeric(12,2) default 0);
create table PrEarnPer (cEmpCode varchar(5), cVarCode varchar(5), nDeduPer numeric(12,2) default 0);
create table PrDeduPer (cEmpCode varchar(5), cVarCode varchar(5), nDeduPer numeric(12,2) default 0);
create table PrGenPunch (cEmpCode varchar(5), lPunchDate varchar(10));

insert into PrParam values ('D0001', 18, 58, 0, 15000, 15000, 21000, '', 'TN/MAS/12345');
insert into PrDeptMas values ('DP001', 'ACCOUNTS'), ('DP002', 'PRODUCTION'), ('DP003', 'STORES');
insert into PrBranMas values ('BR001', 'HEAD OFFICE'), ('BR002', 'NORTH UNIT');
insert into PrCategory values ('CT001', 'MONTHLY STAFF'), ('CT002', 'DAILY WORKER');
insert into PrBankMas values ('BK001', 'STATE BANK'), ('BK002', 'CITY BANK');
insert into PrShiftMas values ('GENA', 'GENERAL', 30, 60), ('NGTA', 'NIGHT', 45, 90), ('GEN1', 'GENERAL FIRST HALF', 0, 0);
insert into PrVarMas (cVarCode, cVarName, nSeqNo, cVarType, cEarnType, cSalOther, cDeduType) values
  ('E001', 'BASIC', 1, 'E', 'B', 'S', ''), ('E002', 'HOUSE RENT ALLOWANCE', 2, 'E', 'B', 'S', ''),
  ('E003', 'DEARNESS ALLOWANCE', 3, 'E', 'A', 'S', ''), ('E004', 'CONVEYANCE', 4, 'E', 'B', 'O', ''),
  ('E005', 'ATTENDANCE BOOST', 5, 'E', 'C', 'S', ''),
  ('D001', 'PROVIDENT FUND', 1, 'D', '', '', 'A'), ('D002', 'PROFESSION TAX', 2, 'D', '', '', 'D'),
  ('D003', 'E.S.I.', 3, 'D', '', '', 'A'), ('D004', 'CANTEEN', 4, 'D', '', '', 'D'), ('D005', 'WELFARE FUND', 5, 'D', '', '', 'A');
insert into PrEmpMas (cDivCode, cEmpCode, cEmpName, cCatg, cDeptCode, cFhName, cDesgName, cSex, lBirthDate, lJoinDate, cTickNo,
  cGenCode, cBranCode, cCadre, cAttnFrom, nLunchBrk, nOtMin) values
  ('D0001', 'A0001', 'ANAND KUMAR', 'CT001', 'DP001', 'KUMAR', 'ACCOUNTANT', 'M', '1985/04/12', '2015/06/01', 'T101', 'GENA', 'BR001', 'S', 'R', 30, 60),
  ('D0001', 'B0001', 'BHAVANI S', 'CT002', 'DP002', 'SELVAM', 'OPERATOR', 'F', '1992/11/03', '2019/02/15', 'T102', 'NGTA', 'BR002', 'W', 'M', 45, 90),
  ('D0001', 'C0001', 'CHANDRAN R', 'CT002', 'DP003', 'RAMAN', 'STORE KEEPER', 'M', '1988/01/20', '2017/09/10', 'T103', 'GENA', 'BR001', 'W', 'W', 30, 60);
insert into PrEmpPer (cEmpCode, cAdd1, cCityName, cStateName, cQual, cBlood) values
  ('A0001', '12 MAIN ROAD', 'CHENNAI', 'TAMIL NADU', 'B.COM', 'B +ve'),
  ('B0001', '4 LAKE STREET', 'MADURAI', 'TAMIL NADU', 'ITI', 'O +ve'),
  ('C0001', '7 MARKET LANE', 'SALEM', 'TAMIL NADU', 'HSC', 'A +ve');
insert into PrIncrement (cEmpCode, nIncDoc, lEffFrom, nPrevRate, nIncrement, nCurrRate, nOthers, cCurrDesgName, cCurrDeptCode, cCurrCatg) values
  ('A0001', 1, '2015/06/01', 0, 18000, 18000, 1000, 'ACCOUNTANT', 'DP001', 'CT001');
insert into PrEarnDedu values ('A0001', 'E001', 12000), ('A0001', 'E002', 6000), ('A0001', 'E004', 1000), ('A0001', 'D002', 200);

-- The union-member care form (EmployeeDataForm): members, visits, circumstances, the fund and evaluations.
create table CD_DOANVIEN (NV_Ma varchar(6) primary key, NV_Ten varchar(50) not null, DV_MA varchar(30) default '',
  CD_CHUCVUDOAN varchar(30) default '', CD_KHOME bit default 0);
create table CD_THAMHOI (CD_MANV varchar(6), CD_NGAY varchar(10), CD_MA_TTCD varchar(6) default '', CD_TEN_TTCD varchar(50) default '',
  CD_DV_TTCD varchar(30) default '', CD_TIENKH numeric(12,2) default 0, CD_TIENTSL1 numeric(12,2) default 0, CD_TIENTSL2 numeric(12,2) default 0,
  CD_TIENBHXH numeric(12,2) default 0, CD_TIENST numeric(12,2) default 0, CD_TIENNAMVIEN numeric(12,2) default 0,
  CD_TIENPHAUTHUAT numeric(12,2) default 0, CD_TIENKHHGD numeric(12,2) default 0, CD_TIENDAMTANG numeric(12,2) default 0,
  CD_TIENKHOKHAN numeric(12,2) default 0, primary key (CD_MANV, CD_NGAY));
create table CD_HOANCANH (CD_MANV varchar(6), CD_NAM varchar(4), CD_NGHEO bit default 0, CD_CANNGHEO bit default 0,
  CD_GHICHU varchar(200) default '', CD_NGAYPHATQUA varchar(10) default '', primary key (CD_MANV, CD_NAM));
create table CD_QUYTLV (CD_MANV varchar(6), CD_NAM varchar(4), CD_SOTIEN numeric(12,2) default 0, CD_GHICHU varchar(200) default '',
  primary key (CD_MANV, CD_NAM));
create table CD_BINHBAU (CD_MANV varchar(6), CD_NAM varchar(4), CD_XEPLOAI varchar(30) default '', CD_GHICHU varchar(200) default '',
  primary key (CD_MANV, CD_NAM));

-- SQLite has no stored procedures: the form's procedures are named SQL, run with the callers' @-named values.
create table StoredProcedure (Name varchar(50) primary key, Body text not null);
insert into StoredProcedure values
  ('LOADDS_THAMHOI_DOANVIEN', 'select t.CD_MANV, m.NV_Ten, m.DV_MA, t.CD_MA_TTCD, t.CD_TEN_TTCD, t.CD_DV_TTCD, t.CD_NGAY, t.CD_TIENKH, t.CD_TIENTSL1,
     t.CD_TIENTSL2, t.CD_TIENBHXH, t.CD_TIENST, t.CD_TIENNAMVIEN, t.CD_TIENPHAUTHUAT, t.CD_TIENKHHGD, t.CD_TIENDAMTANG, t.CD_TIENKHOKHAN
     from CD_THAMHOI t join CD_DOANVIEN m on m.NV_Ma = t.CD_MANV where t.CD_NGAY between @TUNGAY and @DENNGAY order by t.CD_NGAY, t.CD_MANV'),
  ('LOADDS_HOANCANH_DOANVIEN', 'select m.NV_Ma, m.NV_Ten, m.DV_MA, h.CD_NGHEO, h.CD_CANNGHEO, h.CD_GHICHU, h.CD_NGAYPHATQUA
     from CD_HOANCANH h join CD_DOANVIEN m on m.NV_Ma = h.CD_MANV where h.CD_NAM = @NAM
     and (@ALL = 1 or (@NGHEO = 1 and h.CD_NGHEO = 1) or (@CANNGHEO = 1 and h.CD_CANNGHEO = 1)) order by m.NV_Ma'),
  ('LOADDS_QUYTLV_DOANVIEN', 'select m.NV_Ma, 0 as CD_CHON, m.NV_Ten, m.DV_MA, q.CD_SOTIEN, q.CD_GHICHU
     from CD_QUYTLV q join CD_DOANVIEN m on m.NV_Ma = q.CD_MANV where q.CD_NAM = @NAM order by m.NV_Ma'),
  ('LOADDS_BINHBAU_DOANVIEN', 'select m.NV_Ma, m.NV_Ten, m.DV_MA, b.CD_XEPLOAI, b.CD_GHICHU
     from CD_BINHBAU b join CD_DOANVIEN m on m.NV_Ma = b.CD_MANV where b.CD_NAM = @NAM order by m.NV_Ma'),
  ('LAYDL_QUYTLV_DOANVIEN', 'select NV_Ma, 0 as CD_CHON, NV_Ten, DV_MA, 0 as CD_SOTIEN, '''' as CD_GHICHU from CD_DOANVIEN order by NV_Ma'),
  ('SP_LOAD_DOANVIEN_THEOMA', 'select NV_Ma, NV_Ten, DV_MA, CD_CHUCVUDOAN from CD_DOANVIEN where NV_Ma = @NV_MA'),
  ('SP_CD_HOANCACHDOANVIEN_D', 'delete from CD_HOANCANH where CD_MANV = @MANV and CD_NAM = @NAM');

insert into CD_DOANVIEN values
  ('100001', 'Nguyễn Văn An', 'Phân xưởng 1', 'Tổ Trưởng', 0),
  ('100002', 'Trần Thị Bình', 'Phân xưởng 1', 'Đoàn Viên', 0),
  ('100003', 'Thạch Sa Rên', 'Phân xưởng 2', 'Đoàn Viên', 1),
  ('100004', 'Lê Văn Cường', 'Phân xưởng 2', 'Tổ Trưởng', 0),
  ('100005', 'Sơn Thị Phalla', 'Văn phòng', 'Đoàn Viên', 1);
insert into CD_BINHBAU values
  ('100001', '2026', 'Xuất sắc', ''), ('100002', '2026', 'Khá', ''), ('100003', '2026', 'Tốt', ''), ('100004', '2025', 'Tốt', '');
