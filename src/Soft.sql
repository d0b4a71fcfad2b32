-- Soft.Accdb schema: the tables and saved queries the laboratory program reads and writes, and the rows starting needs.
CREATE TABLE tblCompany (FirmId TEXT, FirmCode TEXT, FirmName TEXT, Prefix TEXT, Proprietor TEXT, Partner TEXT, Address1 TEXT, Address2 TEXT, City TEXT, Distric TEXT, State TEXT, Pincode TEXT,
  TinNo TEXT, CstNo TEXT, PhoneNo TEXT, MobileNo TEXT, DlNo1 TEXT, DlNo2 TEXT, FaxNo TEXT, EmailId TEXT, Website TEXT, Nature TEXT, Status TEXT,
  FYear1 DATETIME, FYear2 DATETIME, Logo LONGBINARY, Signature1 LONGBINARY, Signature2 LONGBINARY, Address TEXT, City1 TEXT);
CREATE TABLE tblControl (Id TEXT, BackupMinute INTEGER, NegativeSales TEXT, GoInLoss TEXT, LastRateAutoAccept TEXT, VaccantInv TEXT,
  SalesVat DOUBLE, SalesVatFood DOUBLE, PurVat DOUBLE, PurVatFood DOUBLE);
CREATE TABLE tblCategoryType (Id INTEGER, YearCode TEXT, RDDD DATETIME);
CREATE TABLE tblUserMaster (UserId TEXT, UserName TEXT, Password TEXT, Category TEXT, Signature LONGBINARY, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblUserRight (UserId TEXT, Sales TEXT, SalesUpdate TEXT, SalesDelete TEXT, SalesPrint TEXT, Purchase TEXT, PurchaseUpdate TEXT, PurchaseDelete TEXT,
  DebitNote TEXT, DebitNoteUpdate TEXT, DebitNoteDelete TEXT, CreditNote TEXT, CreditNoteUpdate TEXT, CreditNoteDelete TEXT, Stock TEXT, SalesRegister TEXT,
  Product TEXT, ProductUpdate TEXT, ProductDelete TEXT, Account TEXT, AccountUpdate TEXT, AccountDelete TEXT, MfgName TEXT, MfgNameUpdate TEXT, MfgNameDelete TEXT,
  Category TEXT, CategoryUpdate TEXT, CategoryDelete TEXT, UserForm TEXT, UserUpdate TEXT, UserDelete TEXT, UserAllow TEXT, Firm TEXT, Parameter TEXT, CloseYear TEXT,
  Jurnal TEXT, JurnalUpdate TEXT, JurnalDelete TEXT, Cashbook TEXT, CashbookUpdate TEXT, CashbookDelete TEXT, CashbookPrint TEXT,
  BreakageExp TEXT, BreakageExpUpdate TEXT, BreakageExpDelete TEXT);
CREATE TABLE tblUserLog (UserId TEXT, DateTime1 DATETIME);
CREATE TABLE tblBackup (Sl INTEGER PRIMARY KEY AUTOINCREMENT, BackupDateTime DATETIME, BackupName TEXT, LastBackupMinute DATETIME);
CREATE TABLE tblRecycleBin (RNo INTEGER PRIMARY KEY AUTOINCREMENT, DeleteFrom TEXT, Id TEXT, Name TEXT, DateTime1 DATETIME, TableName TEXT);
CREATE TABLE tblGroupMaster (Id TEXT, GroupId TEXT, Groupp TEXT);
CREATE TABLE tblGeneralMaster (UserIdNew TEXT, UserIdUpdate TEXT, Id TEXT, Name TEXT, GroupId TEXT, Groupp TEXT, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblType (Name TEXT, Category TEXT);
CREATE TABLE tblVatMaster (Vat DOUBLE, Type TEXT);
CREATE TABLE tblTransfer (Id TEXT, Months TEXT, Days TEXT, NoOfInv INTEGER);
CREATE TABLE tblTestMaster (UserIdNew TEXT, UserIdUpdate TEXT, GroupId TEXT, Groupp TEXT, SubGroupId TEXT, SubGroup TEXT, TestId TEXT, TestCode TEXT, Test TEXT,
  Range TEXT, Charge CURRENCY, MMin TEXT, MMax TEXT, FMin TEXT, FMax TEXT, Extention TEXT);
CREATE TABLE tblRemarks (UserIdNew TEXT, UserIdUpdate TEXT, SlNo TEXT, ShortCut TEXT, Remarks TEXT, One TEXT, Two TEXT, Three TEXT, Four TEXT, Five TEXT);
CREATE TABLE tblSplReport (Id TEXT, Groupp TEXT, Header TEXT);
CREATE TABLE tblDrugList ("1" TEXT, "2" TEXT, "3" TEXT, "4" TEXT, "5" TEXT, "6" TEXT, "7" TEXT, "8" TEXT, "9" TEXT, "10" TEXT, "11" TEXT, "12" TEXT, "13" TEXT,
  "14" TEXT, "15" TEXT, "16" TEXT, "17" TEXT, "18" TEXT, "19" TEXT, "20" TEXT, "21" TEXT, "22" TEXT, "23" TEXT, "24" TEXT, "25" TEXT, "26" TEXT);
CREATE TABLE tblInvestigationMaster (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT COLLATE RTRIM, Id INTEGER, InvNo TEXT, Dated DATETIME, Dated2 DATETIME,
  DeliveryDateTime TEXT, Patient TEXT, Address TEXT, Dr BIT, Doc TEXT, Doctor TEXT, AgeSex TEXT, SampleType TEXT, TestName TEXT, Items TEXT, Remarks TEXT,
  R1 TEXT, R2 TEXT, R3 TEXT, R4 TEXT, R5 TEXT, Total CURRENCY, Advance CURRENCY, PaybleAmount CURRENCY, FullPaid TEXT, Print TEXT DEFAULT 'N', Status TEXT,
  Less CURRENCY);
CREATE TABLE tblInvestigation (UserIdNew TEXT, UserIdUpdate TEXT, Id INTEGER, InvNo TEXT, Dated DATETIME, Sl INTEGER, GroupId TEXT, Groupp TEXT, TestId TEXT,
  Test TEXT, Investigation TEXT, Range TEXT, Charge CURRENCY, Printable TEXT, Highlight TEXT, DetailsFrom TEXT);
CREATE TABLE tblCBC (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Erythrocytes TEXT, Leucocytes TEXT, Platelets TEXT, Polymorphs TEXT, Lymphocytes TEXT,
  Eosinophils TEXT, Monocytes TEXT, Basophils TEXT, ImmatureCells TEXT, AbnormalCells TEXT, Haemoglobin TEXT, HCT TEXT, MCV TEXT, MCH TEXT, MCHC TEXT,
  RDWCV TEXT, RDWSD TEXT, MPV TEXT, PDW TEXT, PCT TEXT, Remarkss TEXT);
CREATE TABLE tblUrineMaster (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Result TEXT, Quantity TEXT, Colour TEXT, Consistency TEXT, SpGravity TEXT,
  Sadiments TEXT, Reaction TEXT, Sugar TEXT, Albumen TEXT, Phosphates TEXT, AcetoneBodies TEXT, BileSalt TEXT, BilePigment TEXT, Urobilinogen TEXT,
  MicroscopicExam TEXT, Erythocytes TEXT, PusCells TEXT, EpithCells TEXT, Cellular TEXT, Granular TEXT, Hyaline TEXT, Others TEXT, Crystals TEXT,
  Remarks1 TEXT, HCG TEXT);
CREATE TABLE tblStoolMaster (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Result TEXT, Naked TEXT, Consistency TEXT, Reaction TEXT, Entamoeba TEXT,
  Giardia TEXT, Others TEXT, Hook TEXT, Round TEXT, Thread TEXT, Tape TEXT, Others2 TEXT, Occult TEXT, CellularElements TEXT, Others3 TEXT, Remarks1 TEXT);
CREATE TABLE tblSeminalFluidMaster (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, ExamAfter TEXT, Quantity TEXT, Colour TEXT, Consistency TEXT,
  Odour TEXT, Reaction TEXT, TotalCount TEXT, Motility TEXT, Aetive TEXT, Sluggish TEXT, Dead TEXT, Wbc TEXT, Remarks1 TEXT, Remarks2 TEXT);
CREATE TABLE tblPAP (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, MicroscopicExam TEXT, Impression TEXT);
CREATE TABLE tblFNAC (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Site TEXT, Aspirate TEXT, MicroscopicExam TEXT, Impression TEXT);
CREATE TABLE tblBodyFluid (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Result TEXT, TypeOfFluid TEXT, Quantity TEXT, Colour TEXT, Consistency TEXT,
  Sadiments TEXT, Others TEXT, Protein TEXT, Sugar TEXT, CellCount TEXT, CellType TEXT);
CREATE TABLE tbl24Hrs (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Protein TEXT, Volume TEXT, "24Hrs" TEXT, Others TEXT);
CREATE TABLE tblDrugMaster (Id INTEGER, InvNo TEXT, Dated DATETIME, Patient TEXT, Culture TEXT, Sl INTEGER, Organism TEXT,
  "1" TEXT, "1S" TEXT, "1R" TEXT, "2" TEXT, "2S" TEXT, "2R" TEXT, "3" TEXT, "3S" TEXT, "3R" TEXT, "4" TEXT, "4S" TEXT, "4R" TEXT, "5" TEXT, "5S" TEXT, "5R" TEXT,
  "6" TEXT, "6S" TEXT, "6R" TEXT, "7" TEXT, "7S" TEXT, "7R" TEXT, "8" TEXT, "8S" TEXT, "8R" TEXT, "9" TEXT, "9S" TEXT, "9R" TEXT, "10" TEXT, "10S" TEXT, "10R" TEXT,
  "11" TEXT, "11S" TEXT, "11R" TEXT, "12" TEXT, "12S" TEXT, "12R" TEXT, "13" TEXT, "13S" TEXT, "13R" TEXT, "14" TEXT, "14S" TEXT, "14R" TEXT, "15" TEXT, "15S" TEXT,
  "15R" TEXT, "16" TEXT, "16S" TEXT, "16R" TEXT, "17" TEXT, "17S" TEXT, "17R" TEXT, "18" TEXT, "18S" TEXT, "18R" TEXT, "19" TEXT, "19S" TEXT, "19R" TEXT,
  "20" TEXT, "20S" TEXT, "20R" TEXT, "21" TEXT, "21S" TEXT, "21R" TEXT, "22" TEXT, "22S" TEXT, "22R" TEXT, "23" TEXT, "23S" TEXT, "23R" TEXT, "24" TEXT, "24S" TEXT,
  "24R" TEXT, "25" TEXT, "25S" TEXT, "25R" TEXT, "26" TEXT, "26S" TEXT, "26R" TEXT);
CREATE TABLE tblLetter (UserIdNew TEXT, UserIdUpdate TEXT, LetterId TEXT, Languagee TEXT, LetterDate DATETIME, LetterTo TEXT, Matter TEXT,
  DeleteMode TEXT DEFAULT 'N', DateTime1 DATETIME);
CREATE TABLE tblPhoneMaster (UserIdNew TEXT, PhoneId TEXT, Name TEXT, Address TEXT, Ph1 TEXT, Ph2 TEXT, Ph3 TEXT, Ph4 TEXT, Ph5 TEXT, Ph6 TEXT, Remarks1 TEXT);
CREATE TABLE tblAccountMaster (UserIdNew TEXT, UserIdUpdate TEXT, AccountNo TEXT, AccountCode TEXT, AccountName TEXT, Prefix TEXT, Type TEXT, NameToPrint TEXT,
  Proprietor TEXT, Partner TEXT, GroupId TEXT, Groupp TEXT, Status TEXT, BillingOnId TEXT, BillingOn TEXT, StationId TEXT, Station TEXT, SalesManId TEXT,
  SalesMan TEXT, CreditAllow TEXT, DlNo TEXT, TinNo TEXT, Cst TEXT, CashDisc DOUBLE, CreditDisc DOUBLE, Address1 TEXT, Address2 TEXT, City TEXT, Distric TEXT,
  State TEXT, Pincode TEXT, RefrenceBy TEXT, History TEXT, ContactNo1 TEXT, ContactNo2 TEXT, ContactNo3 TEXT, FaxNo TEXT, Email TEXT, CreditDays INTEGER,
  CreditLimit CURRENCY, LockingDays INTEGER, BillsForLocking INTEGER, Bank TEXT, Transport TEXT, VehicleNo TEXT, ContactNo TEXT, OpeningDate DATETIME,
  AreaSl TEXT, Marzine DOUBLE, LastRate TEXT, DeleteMode TEXT DEFAULT 'N', DateTime1 DATETIME);
CREATE TABLE tblDuesMaster (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, DuesId TEXT, AccountNo TEXT, AccountName TEXT, InvoiceNo TEXT, Dated DATETIME,
  DueDate DATETIME, DrAmount CURRENCY DEFAULT 0, CrAmount CURRENCY DEFAULT 0, Remarks TEXT, TransactionDate DATETIME, FullPaid TEXT DEFAULT 'N', Holds TEXT,
  DeleteMode TEXT);
CREATE TABLE tblCashBook (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, RNo TEXT, No TEXT, Date1 DATETIME, AccountNo TEXT, AccountName TEXT,
  Category TEXT, PaymentMode TEXT, ChqNo TEXT, ChqDate DATETIME, Bank TEXT, PaybleAt TEXT, AgainstInvNo TEXT, AgainstPurNo TEXT,
  BallanceAmount CURRENCY DEFAULT 0, PaidAmount CURRENCY DEFAULT 0, DrAmount CURRENCY DEFAULT 0, CrAmount CURRENCY DEFAULT 0, Disc CURRENCY DEFAULT 0,
  Remarks TEXT, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblLedger (AreaSl TEXT, AccountNo TEXT, AccountName TEXT, Station TEXT, InvNo TEXT, DueDate DATETIME, Dated DATETIME, PaybleAmount CURRENCY DEFAULT 0,
  PaidAmount CURRENCY DEFAULT 0, DrAmount CURRENCY DEFAULT 0, CrAmount CURRENCY DEFAULT 0, CurrBalance CURRENCY DEFAULT 0, Narration TEXT);
CREATE TABLE tblBank (AccountNo TEXT, Amount CURRENCY);
CREATE TABLE tblAdjust (InvNo TEXT, AccountNo TEXT, Amount CURRENCY);
CREATE TABLE tblProductMaster (UserIdNew TEXT, UserIdUpdate TEXT, ProductId TEXT, ProductName TEXT, GroupId TEXT, CompanyId TEXT, Company TEXT, Packing TEXT,
  RackNo TEXT, Cases TEXT, Highlight TEXT, MinMarzine DOUBLE, PurchaseRate CURRENCY, OpeningQty DOUBLE, InvVat DOUBLE, NetSalesVat DOUBLE, SalesVat DOUBLE,
  PurchaseInvVat DOUBLE, NetPurchaseVat DOUBLE, PurchaseVat DOUBLE, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblStockMaster (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, PurNo TEXT, Sl INTEGER, BatchId TEXT, ProductId TEXT, ProductName TEXT,
  BatchNo TEXT, Exp TEXT, OpeningQty DOUBLE, Mrp CURRENCY, PTD CURRENCY, PTS CURRENCY, PTR CURRENCY, PurchaseRate CURRENCY, Marzine DOUBLE, NetRate CURRENCY,
  OpeningDate DATETIME, SalesScheme1 DOUBLE, SalesScheme2 DOUBLE, SalesDisc DOUBLE, Cst DOUBLE, Exice DOUBLE, Surcharge DOUBLE, BatchInInv TEXT,
  FullSale TEXT DEFAULT 'N', DeleteMode TEXT);
CREATE TABLE tblPurchaseMaster (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, Series TEXT, Prefix TEXT, PurNo TEXT, InvNo TEXT, PackSlipNo TEXT,
  Dated DATETIME, DueDate DATETIME, InvMode TEXT, LrNo TEXT, LrDate TEXT, Transport TEXT, Cases TEXT, BillingOn TEXT, CreditAllow TEXT, CreditLimit CURRENCY,
  LockingDays INTEGER, AreaId TEXT, SalesManId TEXT, SalesMan TEXT, AccountNo TEXT, AccountName TEXT, Address1 TEXT, Items TEXT, Remarks TEXT, Total CURRENCY,
  CstOnAmt CURRENCY, CstAmt CURRENCY, SurchargeOnAmt CURRENCY, SurchargeAmt CURRENCY, ExiceOnAmt CURRENCY, ExiceAmt CURRENCY, VatOnAmt CURRENCY, VatAmt CURRENCY,
  CustomerDisc DOUBLE, DiscOnAmt CURRENCY, DiscAmt CURRENCY, SplDiscOnAmt CURRENCY, SplDiscAmt CURRENCY, LessCN TEXT, LessCNAmt CURRENCY, AddFright TEXT,
  AddFrightAmt CURRENCY, RoundOff CURRENCY, ProfitAmount CURRENCY, TotalProfit CURRENCY, PaybleAmount CURRENCY, InWords TEXT, VatOnAmt4M CURRENCY,
  VatAmt4M CURRENCY, VatOnAmt4 CURRENCY, VatAmt4 CURRENCY, VatOnAmt12 CURRENCY, VatAmt12 CURRENCY, Transfer TEXT DEFAULT 'N', DeleteMode TEXT DEFAULT 'N',
  DateTime1 DATETIME);
CREATE TABLE tblPurchaseDetails (Id INTEGER PRIMARY KEY AUTOINCREMENT, UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, PurNo TEXT, InvNo TEXT,
  Dated DATETIME, AccountNo TEXT, Sl INTEGER, Transfer TEXT DEFAULT 'N', GroupId TEXT, CompanyId TEXT, ProductId TEXT, ProductName TEXT, BatchId TEXT,
  BatchNo TEXT, Exp TEXT, Mrp CURRENCY, SalesRate CURRENCY, Qty DOUBLE, Free DOUBLE, Plus TEXT, Rpl DOUBLE, Scheme1 DOUBLE, Scheme2 DOUBLE, Amount CURRENCY,
  GodownId TEXT, Godown TEXT, Cst DOUBLE, CstOn CURRENCY, CstValue CURRENCY, Surcharge DOUBLE, SurchargeOn CURRENCY, SurchargeValue CURRENCY, Exice DOUBLE,
  ExiceOn CURRENCY, ExiceValue CURRENCY, Vat DOUBLE, VatOn CURRENCY, VatValue CURRENCY, DiscValue CURRENCY, SplDisc DOUBLE, SplDiscOn CURRENCY,
  SplDiscValue CURRENCY, BatchToPrint TEXT, FlatRate CURRENCY, Profit CURRENCY, VatOn4M CURRENCY, Vat4MValue CURRENCY, VatOn4 CURRENCY, Vat4Value CURRENCY,
  VatOn12 CURRENCY, Vat12Value CURRENCY, VatMark TEXT, Prefix TEXT, PackMark TEXT, DeleteMode TEXT);
CREATE TABLE tblSalesMaster (UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, Series TEXT, Prefix TEXT, InvNo TEXT, PackSlipNo TEXT, Dated DATETIME,
  DueDate DATETIME, InvMode TEXT, PermitNo TEXT, LrNo TEXT, LrDate TEXT, Transport TEXT, Cases TEXT, BillingOn TEXT, CreditAllow TEXT, CreditLimit CURRENCY,
  LockingDays INTEGER, AreaId TEXT, SalesManId TEXT, SalesMan TEXT, AccountNo TEXT, AccountName TEXT, Address1 TEXT, City TEXT, Type TEXT, Items TEXT,
  Remarks TEXT, Total CURRENCY, CstOnAmt CURRENCY, CstAmt CURRENCY, SurchargeOnAmt CURRENCY, SurchargeAmt CURRENCY, ExiceOnAmt CURRENCY, ExiceAmt CURRENCY,
  VatOnAmt CURRENCY, VatAmt CURRENCY, CustomerDisc DOUBLE, DiscOnAmt CURRENCY, DiscAmt CURRENCY, SplDiscOnAmt CURRENCY, SplDiscAmt CURRENCY, LessCN TEXT,
  LessCNAmt CURRENCY, AddFright TEXT, AddFrightAmt CURRENCY, RoundOff CURRENCY, ProfitAmount CURRENCY, PaybleAmount CURRENCY, CurrBal CURRENCY, InWords TEXT,
  VatOnAmt4M CURRENCY, VatAmt4M CURRENCY, VatOnAmt4 CURRENCY, VatAmt4 CURRENCY, VatOnAmt12 CURRENCY, VatAmt12 CURRENCY, Print TEXT, Ok TEXT, DeleteMode TEXT,
  DateTime1 DATETIME);
CREATE TABLE tblSalesDetails (Id INTEGER PRIMARY KEY AUTOINCREMENT, UserIdNew TEXT, UserIdUpdate TEXT, DetailsFrom TEXT, InvNo TEXT, Dated DATETIME,
  AccountNo TEXT, Sl INTEGER, GroupId TEXT, CompanyId TEXT, ProductId TEXT, ProductName TEXT, BatchId TEXT, BatchNo TEXT, Exp TEXT, Mrp CURRENCY,
  SalesRate CURRENCY, Qty DOUBLE, Free DOUBLE, Plus TEXT, Rpl DOUBLE, RackNo TEXT, Cases TEXT, Highlight TEXT, Scheme1 DOUBLE, Scheme2 DOUBLE, SchemePlus TEXT,
  Amount CURRENCY, GodownId TEXT, Godown TEXT, Cst DOUBLE, CstOn CURRENCY, CstValue CURRENCY, Surcharge DOUBLE, SurchargeOn CURRENCY, SurchargeValue CURRENCY,
  Exice DOUBLE, ExiceOn CURRENCY, ExiceValue CURRENCY, Vat DOUBLE, VatOn CURRENCY, VatValue CURRENCY, DiscValue CURRENCY, SplDisc DOUBLE, SplDiscOn CURRENCY,
  SplDiscValue CURRENCY, BatchToPrint TEXT, FlatRate CURRENCY, Profit CURRENCY, VatOn4M CURRENCY, Vat4MValue CURRENCY, VatOn4 CURRENCY, Vat4Value CURRENCY,
  VatOn12 CURRENCY, Vat12Value CURRENCY, VatMark TEXT, PackMark TEXT, BatchMark TEXT, Prefix TEXT, DeleteMode TEXT);
CREATE TABLE tblCreditNoteMaster (InvNo TEXT, AccountNo TEXT, AccountName TEXT, PaybleAmount CURRENCY, Adjust TEXT, AdjustType TEXT, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblCreditNoteDetails (InvNo TEXT, BatchId TEXT, Qty DOUBLE, Free DOUBLE, DeleteMode TEXT);
CREATE TABLE tblDebitNoteMaster (InvNo TEXT, AccountNo TEXT, AccountName TEXT, DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblDebitNoteDetails (InvNo TEXT, BatchId TEXT, Qty DOUBLE, Free DOUBLE, DeleteMode TEXT);
CREATE TABLE tblStockPrint (ProductId TEXT, Qty DOUBLE);
CREATE VIEW QryCompany AS SELECT FirmId, FirmCode, FirmName, Prefix, Proprietor, Partner, Address1, Address2, City, Distric, State, Pincode, TinNo, CstNo,
  PhoneNo, MobileNo, DlNo1, DlNo2, FaxNo, EmailId, Website, Nature, Status, FYear1, FYear2 FROM tblCompany;
CREATE VIEW QryCompanyNew AS SELECT FirmId, FirmCode, FirmName, Prefix, Proprietor, Partner, Address, Address2, City1, Distric, State, Pincode, TinNo, CstNo,
  PhoneNo, MobileNo, DlNo1, DlNo2, FaxNo, EmailId, Website, Nature, Status, Logo, Signature1, Signature2 FROM tblCompany;
CREATE VIEW QryInvestigationMaster AS SELECT tblCompany.FirmId, tblInvestigationMaster.* FROM tblCompany, tblInvestigationMaster;
CREATE VIEW QryInvestigation AS SELECT tblCompany.FirmId, tblInvestigation.UserIdNew, tblInvestigation.UserIdUpdate, tblInvestigation.Id, tblInvestigation.InvNo,
  tblInvestigation.Dated, tblInvestigation.Sl, tblInvestigation.GroupId, tblInvestigation.Groupp, tblInvestigation.TestId, tblInvestigation.Test,
  tblInvestigation.Investigation, tblInvestigation.Range, tblInvestigation.Charge, tblInvestigation.Printable, tblInvestigation.Highlight
  FROM tblCompany, tblInvestigation;
CREATE VIEW QryDtTime AS SELECT Id, InvNo, DeliveryDateTime FROM tblInvestigationMaster;
CREATE VIEW QryBooking AS SELECT tblCompany.FirmId, InvNo, Dated, Dated2, Patient, tblInvestigationMaster.Address, Doctor, AgeSex, TestName, Total, Advance,
  PaybleAmount, Less FROM tblCompany, tblInvestigationMaster;
CREATE VIEW QryCBC AS SELECT tblCompany.FirmId, tblCBC.* FROM tblCompany, tblCBC;
CREATE VIEW QryUrineMaster AS SELECT tblCompany.FirmId, tblUrineMaster.* FROM tblCompany, tblUrineMaster;
CREATE VIEW QryStoolMaster AS SELECT tblCompany.FirmId, tblStoolMaster.* FROM tblCompany, tblStoolMaster;
CREATE VIEW QrySeminalFluid AS SELECT tblCompany.FirmId, tblSeminalFluidMaster.* FROM tblCompany, tblSeminalFluidMaster;
CREATE VIEW QryPAP AS SELECT tblCompany.FirmId, tblPAP.* FROM tblCompany, tblPAP;
CREATE VIEW QryFNAC AS SELECT tblCompany.FirmId, tblFNAC.* FROM tblCompany, tblFNAC;
CREATE VIEW QryBodyFluid AS SELECT tblCompany.FirmId, tblBodyFluid.* FROM tblCompany, tblBodyFluid;
CREATE VIEW Qry24Hrs AS SELECT tblCompany.FirmId, tbl24Hrs.* FROM tblCompany, tbl24Hrs;
CREATE VIEW QryDrug AS SELECT tblCompany.FirmId, tblDrugMaster.* FROM tblCompany, tblDrugMaster;
CREATE VIEW QrySplReport AS SELECT Groupp, Header FROM tblSplReport;
CREATE VIEW QryLetter AS SELECT tblCompany.FirmId, LetterId, LetterDate, LetterTo, Matter FROM tblCompany, tblLetter;
CREATE VIEW QryOutstanding AS SELECT tblCompany.FirmId, AreaSl, AccountNo, AccountName, Station, InvNo, DueDate, Dated, PaybleAmount, PaidAmount, DrAmount,
  CrAmount, CurrBalance FROM tblCompany, tblLedger;
INSERT INTO tblControl (Id, BackupMinute, NegativeSales, GoInLoss, LastRateAutoAccept, VaccantInv, SalesVat, SalesVatFood, PurVat, PurVatFood)
  VALUES ('1', 30, 'N', 'N', 'Y', 'N', 4, 12.5, 4, 12.5);
INSERT INTO tblUserMaster (UserId, UserName, Password, Category, DeleteMode) VALUES ('ADMIN', 'Administrator', 'admin', 'Admin', 'N');
INSERT INTO tblUserRight VALUES ('ADMIN', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y',
  'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y', 'Y');
