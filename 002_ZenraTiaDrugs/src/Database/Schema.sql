-- ZenraTiaDrugs database: the tables and views the statements of the program use, then the
-- rows no screen can create. Batches are split by lines holding only GO.

-- Sections of the clinic; AnbarSec marks a warehouse, IsAnbarMarkazi the central one.
CREATE TABLE TblSection (
  SecId tinyint NOT NULL PRIMARY KEY, SecName nvarchar(40), DoctorView bit, DescView bit,
  SetTypeCodeBime nvarchar(10), DastyarView bit, AnbarSec bit, IsAnbarMarkazi bit, FillDrugCombo bit,
  Deleted bit, Ejbar_Doctors bit, Ejbar_Dastyar bit, DarmangahOmoomi bit, DarmangahDental bit,
  DarmangahPhisio bit, DarmangahRadio bit, DarmangahDrug bit, DarmangahSurgery bit, DarmangahLab bit,
  ForGlobal bit, ForHoteling bit, ForDrugs bit, ForMasrafi bit, ForParaClinic bit, ForKhadamat bit,
  ForBihooshi bit, ForSurgeryOperation bit, StSrvID int, EndSrvID int);
GO
-- Services; those in a warehouse section are the items of the warehouse (see TblAnbarKala).
CREATE TABLE TblServices (
  SrvID int NOT NULL PRIMARY KEY, SrvPazCode nvarchar(10), SrvName nvarchar(100), ShortSrvName nvarchar(25),
  BarCode nvarchar(50), SectionId tinyint, TakhasosID smallint, KarAmali bit, TarefeUserDef bit,
  DarsadMoaref real, MojoodiAnbar bit, CalcType smallint, DandanShow bit, MasrafiPrice int, TimeForDo tinyint,
  ImageShow bit, IsBimeh bit, SrvColor nvarchar(30), IsShiri bit, DrugCadrShow bit, Deleted bit,
  Acc_ID nvarchar(50), PrintShortNameInResult bit, PartID tinyint, UnitId smallint, HaveSubLabs bit,
  IsInResult bit, MinForAll real, MaxForAll real, MinForMan real, MaxForMan real, MinForWomens real,
  MaxForWomens real, MinForAtfal real, MaxForAtfal real, MinForNovzad real, MaxForNovzad real,
  KitID smallint, DayCountForResult tinyint, DefaultResult nvarchar(50), ApplyPercentHema bit,
  IsInMicroscopic bit, NacionalCode nvarchar(15), DrugIsTarkibi bit, DrugIsHospitaly bit,
  DrugUnitShomareshID smallint, DrugTypeCategoryID tinyint, ResultTxt nvarchar(4000), AlarmTedad smallint,
  PercentAddForSale real, TazrighKadrShow bit, HaveFormula bit, ZaribK decimal(18,2), IsDentalLabSrv bit,
  TedadDarkhasti smallint);
GO
CREATE TABLE TblTaerefeService (
  SrvID int NOT NULL, InsID smallint NOT NULL, InsTypeId tinyint NOT NULL, Tarefe decimal(18,0),
  Tafavot decimal(18,0), DarsadIn decimal(18,0), DarsadBime real, ZaribK decimal(18,2),
  ZaribKHerfeii decimal(18,2), InsCode nvarchar(10), SrvType nvarchar(10), D_EzafeBime decimal(18,2),
  EzafeTarefeSrvHamrah decimal(18,0), KasrFromSahmBimar decimal(18,0), CommentsForBime nvarchar(4000),
  MavadPrice decimal(18,0), MavadPriceApplyMohasebat decimal(18,0), MavadZaribK decimal(18,2),
  MavadApplyZaribK decimal(18,2), SaghfCount tinyint, ChangeDate nvarchar(10),
  PRIMARY KEY (SrvID, InsID, InsTypeId));
GO
CREATE TABLE TblBimeha (
  InsuranceID smallint NOT NULL PRIMARY KEY, InsuraceCompany nvarchar(50), InsPercent real,
  InsCode nvarchar(10), Code int, Deleted bit);
GO
CREATE TABLE TblSetSrv (SetSrvID tinyint NOT NULL PRIMARY KEY, SetSrvName nvarchar(50), SetType tinyint);
GO
CREATE TABLE TblSetSrvOnOtherSec (SrvID int NOT NULL, SecID tinyint NOT NULL, PRIMARY KEY (SrvID, SecID));
GO
CREATE TABLE TblDrugType (DrugTypeID tinyint NOT NULL PRIMARY KEY, DrugTypeName nvarchar(50));
GO
-- Clinic tables the drug form only looks into.
CREATE TABLE TblPaziresh (SrvID int);
GO
CREATE TABLE TblPazireshTanzim (UserID int, InsIdReplace smallint);
GO
CREATE TABLE TblClenikProperties (AllowToSaveZeroTarefe bit, BaseIdForCalcKarane tinyint);
GO
CREATE TABLE TblLabResultForAnyLabID (LabId int);
GO
CREATE TABLE TblLabSubLabs (LabIdParent int);
GO
-- Money received from a customer (DocID = CustomerId).
CREATE TABLE TblDaryaft (DocID int, Mablagh decimal(18,0));
GO
-- UsPerm: the clinic permission flags FrmUsers edits; UsPermAnbar: one character per warehouse
-- permission, "1" denies (empty allows all).
CREATE TABLE TblUsers (
  UserID int NOT NULL PRIMARY KEY, UserName nvarchar(50), PassWord nvarchar(50), Name nvarchar(100),
  UsPerm nvarchar(50), Manager bit, UsPermAnbar nvarchar(50));
GO
CREATE TABLE TblAnbarSettings (
  AnbarName nvarchar(100), AnbarTel nvarchar(50), AnbarMobile nvarchar(50), AnbarFax nvarchar(50),
  AnbarAddress nvarchar(200), PercentAddForSale real, WithOutPrice bit, DontShowCodeAmval bit,
  DontShowCntOnUnit bit, PrintCodeAndNameInAnbar bit, AvgPrice bit, LastPrice bit);
GO
-- Sellers, buyers and makers (IsBuilderFactory) of items.
CREATE TABLE TblAnbarCustomer (
  CustomerId int IDENTITY(1,1) NOT NULL PRIMARY KEY, CustomerName nvarchar(100), CustTel nvarchar(50),
  CustAddress nvarchar(200), IsKharidar bit, IsForooshande bit, IsTahvilGirande bit, IsAnbarDar bit,
  IsBuilderFactory bit);
GO
CREATE TABLE TblPartAnbar (PartAnbarID smallint NOT NULL PRIMARY KEY, PartAnbarName nvarchar(50));
GO
CREATE TABLE TblAnbarTypeBasicInfo (TypeID tinyint NOT NULL PRIMARY KEY, [Desc] nvarchar(4000));
GO
-- Base information entries by type; type 1 holds the units.
CREATE TABLE TblAnbarInfoBasic (Id smallint NOT NULL PRIMARY KEY, TypeID tinyint NOT NULL, [Desc] nvarchar(80));
GO
-- Vouchers: GardeshType 1 = receipt (AnbarID 0, AnbarIDDestination the central store),
-- 2 = issue (from the central store to AnbarIDDestination). SanadID and FactorNo are Max + 1.
CREATE TABLE TblAnbarGardeshHeader (
  SanadID bigint NOT NULL PRIMARY KEY, AnbarID tinyint, AnbarIDDestination tinyint, PartAnbarID smallint,
  ErjaeID int, FactorNo int, FactorDate nvarchar(10), CustomerID int, GardeshType tinyint, ISMarjooee bit,
  UserID int, TimeSabt nvarchar(5), DateSabt nvarchar(10), Takhfif decimal(18,2), Marjooee decimal(18,2),
  Maliat decimal(18,2), FactorSum decimal(18,2), Comments nvarchar(500), AutoSanad bit);
GO
-- Voucher lines; issue lines hold negative Tedad.
CREATE TABLE TblAnbarGardeshDetails (
  ID int IDENTITY(1,1) NOT NULL PRIMARY KEY, SanadId bigint, KalaId int, BuilderFactoryId int,
  UnitId smallint, TedadForAnyUnit int, Tedad decimal(18,2), GheymatVahed decimal(18,2),
  GheymatKol decimal(18,2), CodeAmval nvarchar(50), ExpireDate nvarchar(10));
GO
-- Item requests of a store; approved when UserIDTaeed is not 0.
CREATE TABLE TblAnbarDarkhastHeader (
  DarkhastId int IDENTITY(1,1) NOT NULL PRIMARY KEY, Datedarkhast nvarchar(10), TimeSabt nvarchar(5),
  UserId int, UserIDTaeed int, DateTaeed nvarchar(10), TimeTaeed nvarchar(5), AnbarId tinyint);
GO
CREATE TABLE TblAnbarDarkhastDetails (
  DarkhastId int NOT NULL, KalaId int NOT NULL, TedadDarkhast int, BuilderFactoryID int, UnitID smallint,
  TedadTaeed int, PRIMARY KEY (DarkhastId, KalaId));
GO
-- The warehouse items: services of the warehouse sections.
CREATE VIEW TblAnbarKala AS
SELECT SrvID AS KalaId, SrvName AS KalaName, Acc_ID, DrugUnitShomareshID
FROM TblServices
WHERE SectionId IN (SELECT SecId FROM TblSection WHERE AnbarSec = 1);
GO
-- One row per voucher line with the names of item, customer, user and both stores.
CREATE VIEW ViewAnbarGardesh AS
SELECT h.SanadID, h.FactorNo, h.FactorDate, h.DateSabt, h.GardeshType, h.CustomerID, c.CustomerName,
  h.UserID, u.UserName, h.AnbarID, a.SecName AS Anbar, h.AnbarIDDestination, ad.SecName AS AnbarDestination,
  h.FactorSum, d.KalaId, k.SrvName AS KalaName, d.Tedad, d.GheymatVahed, d.GheymatKol
FROM TblAnbarGardeshHeader AS h
  INNER JOIN TblAnbarGardeshDetails AS d ON d.SanadId = h.SanadID
  LEFT JOIN TblServices AS k ON k.SrvID = d.KalaId
  LEFT JOIN TblAnbarCustomer AS c ON c.CustomerId = h.CustomerID
  LEFT JOIN TblUsers AS u ON u.UserID = h.UserID
  LEFT JOIN TblSection AS a ON a.SecId = h.AnbarID
  LEFT JOIN TblSection AS ad ON ad.SecId = h.AnbarIDDestination;
GO
-- Issue lines (negative Tedad) under their source store.
CREATE VIEW ViewAnbarAsnadKhorooji AS
SELECT FactorDate, AnbarID, Anbar, KalaId AS KalaID, KalaName, Tedad, UserID
FROM ViewAnbarGardesh WHERE GardeshType = 2;
GO
-- Lines entering a store: receipts into the central store and issues into the store they go to.
CREATE VIEW ViewAnbarAsnadVoroodi AS
SELECT FactorDate, AnbarIDDestination, AnbarDestination, KalaId AS KalaID, KalaName, Abs(Tedad) AS Tedad, UserID
FROM ViewAnbarGardesh;
GO
CREATE VIEW ViewAnbarHeadAsnad AS
SELECT FactorDate, DateSabt, GardeshType, CustomerID, UserID, AnbarID, AnbarIDDestination, FactorSum
FROM TblAnbarGardeshHeader;
GO
CREATE VIEW ViewAnbarAsnadHeadAndDetails AS
SELECT h.GardeshType, d.KalaId AS KalaID, d.GheymatKol
FROM TblAnbarGardeshHeader AS h INNER JOIN TblAnbarGardeshDetails AS d ON d.SanadId = h.SanadID;
GO
-- The parties of the reports (the technicians of the clinic are not part of this program).
CREATE VIEW ViewAllCustAndTecnecian AS
SELECT CustomerId AS Id, CustomerName AS Name FROM TblAnbarCustomer;
GO
INSERT INTO TblAnbarSettings (AnbarName, AnbarTel, AnbarMobile, AnbarFax, AnbarAddress, PercentAddForSale,
  WithOutPrice, DontShowCodeAmval, DontShowCntOnUnit, PrintCodeAndNameInAnbar, AvgPrice, LastPrice)
VALUES ('انبار مرکزی', '', '', '', '', 0, 0, 0, 0, 0, 0, 1);
GO
INSERT INTO TblSection (SecId, SecName, AnbarSec, IsAnbarMarkazi, Deleted, DarmangahOmoomi, DarmangahDental,
  DarmangahPhisio, DarmangahRadio, DarmangahDrug, DarmangahLab, StSrvID, EndSrvID)
VALUES (1, 'انبار مرکزی', 1, 1, 0, 0, 0, 0, 0, 0, 0, 1, 9999);
GO
INSERT INTO TblSection (SecId, SecName, AnbarSec, IsAnbarMarkazi, Deleted, DarmangahOmoomi, DarmangahDental,
  DarmangahPhisio, DarmangahRadio, DarmangahDrug, DarmangahLab, StSrvID, EndSrvID)
VALUES (2, 'انبار داروخانه', 1, 0, 0, 0, 0, 0, 0, 0, 0, 10000, 19999);
GO
INSERT INTO TblUsers (UserID, UserName, PassWord, Name, UsPerm, Manager, UsPermAnbar)
VALUES (1, 'admin', '', 'مدیر سیستم', '', 1, '');
GO
INSERT INTO TblAnbarTypeBasicInfo (TypeID, [Desc]) VALUES (1, 'واحد شمارش');
GO
INSERT INTO TblDrugType (DrugTypeID, DrugTypeName) VALUES (1, 'قرص');
GO
INSERT INTO TblDrugType (DrugTypeID, DrugTypeName) VALUES (2, 'کپسول');
GO
INSERT INTO TblDrugType (DrugTypeID, DrugTypeName) VALUES (3, 'شربت');
GO
INSERT INTO TblDrugType (DrugTypeID, DrugTypeName) VALUES (4, 'آمپول');
GO
