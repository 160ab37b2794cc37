-- db/schema.sql: the SQL Server database (BusinessMaster) the program expects, in T-SQL.
-- Every table the program's code reads or writes, the views its TableAdapter commands name,
-- and every stored procedure it calls (written from the callers in src/: parameter names,
-- types and directions as they pass them). Procedures never commit or roll back: the callers
-- run them inside their own transactions.
-- Tables that frmMain creates itself at start (GenPrimaryStore, Gen_PayMode, Gen_CALDEZODiff,
-- GenAGGrpNotification, GenCALDEZOMenu) are created here exactly as frmMain creates them, and
-- the columns frmMain adds with Check_Column / ALTER TABLE carry the names and types it uses.
-- Columns the code reads without isnull are NOT NULL with a default.

-- Items, groups, stores -----------------------------------------------------------------

CREATE TABLE dbo.GenAGItemMaster (
    nItCode bigint IDENTITY(1,1) NOT NULL,
    cItName varchar(200) NULL,
    cItDesc varchar(300) NULL,
    nItPrimaryCode bigint NULL,
    cItImage varchar(300) NULL,
    cItImageBig varchar(300) NULL,
    nPrice float NULL,
    nLanding float NULL,
    cItUnit varchar(50) NULL,
    nItGrp1 int NULL,
    cHSNCode varchar(50) NULL,
    nSGST float NULL,
    nCGST float NULL,
    nIGST float NULL,
    nCess float NULL,
    nMOQ float NULL,
    nMinQty float NULL,
    nACSGST float NULL,
    nACCGST float NULL,
    nACCess float NULL,
    nRaw int NULL,
    nDisc1 int NULL,
    nDay1 int NULL,
    nDeposit float NULL,
    nStop int NULL,
    nProcessType int NULL)
GO

CREATE TABLE dbo.GenAGItemPrimary (
    nItPrimaryCode bigint IDENTITY(1,1) NOT NULL,
    cItPrimary varchar(100) NULL,
    cPrimarySImage varchar(300) NULL,
    cPrimaryBImage varchar(300) NULL)
GO

-- nActive 0 (or NULL) is an active store.
CREATE TABLE dbo.GenSalesStore (
    nSellStore bigint NOT NULL,
    cSellStoreName varchar(150) NULL,
    nActive int NULL,
    nCompCode int NULL)
GO

-- As frmMain creates it (frmMain.vb, GenPrimaryStore).
CREATE TABLE [dbo].[GenPrimaryStore]( [nStoreGroup] [bigint] IDENTITY(1,1) NOT NULL,  [nSellStore] [bigint] NULL,  [nItPrimaryCode] [bigint] NULL,  [nActive] [int] NULL)
GO

-- Invoices and table orders ---------------------------------------------------------------

CREATE TABLE dbo.Gen_AGInvMast (
    nInvCode bigint IDENTITY(1,1) NOT NULL,
    nTableCode bigint NULL,
    dDate datetime NULL,
    nDisc float NULL,
    nVat float NULL,
    nAVat float NULL,
    nOhter float NULL,
    nCompCode int NULL,
    nCancel int NULL,
    nInvType int NULL,
    nDiscType int NULL,
    nCash float NULL,
    nCredit float NULL,
    nOther float NULL,
    nYSrNo bigint NULL,
    cCompuName varchar(100) NULL,
    nCounterNo int NULL,
    nStax float NULL,
    nPayOn int NOT NULL DEFAULT 0,
    dPaymentDate datetime NULL,
    cCreditNote varchar(200) NULL,
    nInvCancel int NULL,
    nDelivery int NULL,
    nDeliDate datetime NULL,
    cPartyName varchar(100) NULL,
    cMobileNo varchar(50) NULL,
    cEmail varchar(100) NULL,
    nUserID bigint NULL,
    nSellStore bigint NULL,
    nBatchNo bigint NULL,
    nClose int NULL)
GO

CREATE TABLE dbo.Gen_AGInvItem (
    nInvItemCode bigint IDENTITY(1,1) NOT NULL,
    nInvCode bigint NULL,
    nOrderCode bigint NULL,
    nItCode bigint NULL,
    nQty float NULL,
    nPrint int NULL,
    nRate float NULL,
    cComment varchar(1000) NULL,
    nStatus int NULL,
    cHSNCode varchar(50) NULL,
    nSGST float NULL,
    nCGST float NULL,
    nIGST float NULL,
    nCess float NULL,
    nACSGST float NULL,
    nACCGST float NULL,
    nACCess float NULL,
    nReturnDeposit int NULL)
GO

CREATE TABLE dbo.Gen_AGOrderMast (
    nOrderCode bigint IDENTITY(1,1) NOT NULL,
    nTableCode bigint NULL,
    dDate datetime NULL,
    nOpen int NULL,
    nBillReq int NULL,
    nCaptainID bigint NULL,
    nSellStore bigint NULL)
GO

CREATE TABLE dbo.Gen_AGOrderItem (
    nOrderItemCode bigint IDENTITY(1,1) NOT NULL,
    nOrderCode bigint NULL,
    nItCode bigint NULL,
    nQty float NULL,
    nPrint int NULL,
    nRate float NULL,
    cComment varchar(1000) NULL,
    nStatus int NULL)
GO

CREATE TABLE dbo.GenAGTable (
    nTableCode bigint NOT NULL,
    cTableName varchar(50) NULL,
    cUserId varchar(50) NULL,
    cPassword varchar(50) NULL,
    cImage varchar(300) NULL)
GO

CREATE TABLE dbo.GenAGDisc (
    nDiscCode bigint IDENTITY(1,1) NOT NULL,
    cDiscName varchar(100) NULL,
    nDiscPer float NULL,
    nDiscType int NULL,
    nDiscAmt float NULL)
GO

CREATE TABLE dbo.Gen_TortaLioType (
    nInvType int NOT NULL,
    cInvType varchar(50) NULL)
GO

CREATE TABLE dbo.GenTortaLioCompInfo (
    nVat float NOT NULL DEFAULT 0,
    nAVat float NOT NULL DEFAULT 0,
    cVatName varchar(50) NOT NULL DEFAULT '',
    cAVatName varchar(50) NOT NULL DEFAULT '')
GO

CREATE TABLE dbo.GenGeneralFunction (
    nGenCode int NOT NULL,
    nCodeName int NOT NULL DEFAULT 0,
    nScreen int NULL,
    nItem int NULL,
    nNoKOT int NULL,
    nDeno int NULL,
    nResetSrNo int NULL,
    nTaxMode int NULL,
    nSrNoFrom int NULL)
GO

CREATE TABLE dbo.Gen_AG_CurrentSaleEntry (
    nItCode bigint NULL,
    nQty float NULL,
    nUserID bigint NULL)
GO

-- As frmMain creates it (frmMain.vb, GenAGGrpNotification).
CREATE TABLE [dbo].[GenAGGrpNotification](  [nNotification] [bigint] IDENTITY(1,1) NOT NULL,  [nGrpCode] [bigint] NULL,  [cNotification] [varchar](1000) NULL,  [nBillOnly] [int] NULL)
GO

CREATE TABLE dbo.GenAGPassword (
    nPassFor int NULL,
    cPassword varchar(50) NULL)
GO

CREATE TABLE dbo.Gen_Happy (
    nHappyCode bigint IDENTITY(1,1) NOT NULL,
    nFromDate datetime NULL,
    nToDate datetime NULL,
    nFromdateTime datetime NULL,
    nToDateTime datetime NULL,
    nDiscCode bigint NULL,
    cTital varchar(100) NULL,
    nDiscount float NULL,
    nActive int NULL)
GO

CREATE TABLE dbo.GenDenomation (
    nDenomation bigint IDENTITY(1,1) NOT NULL,
    cDesc varchar(50) NULL,
    nAmt float NULL,
    nActive int NULL,
    nSrNo int NULL)
GO

CREATE TABLE dbo.Gen_AGInvDenomation (
    nInvDenomation bigint IDENTITY(1,1) NOT NULL,
    nInvCode bigint NULL,
    nDenomation bigint NULL,
    nInOut int NULL,
    nNo int NULL)
GO

CREATE TABLE dbo.Gen_Inv_Batch (
    nBatchNo bigint IDENTITY(1,1) NOT NULL,
    cBatchName varchar(100) NULL,
    nUserID bigint NULL,
    dDate datetime NULL)
GO

-- Users, rights, menus, years, logs ---------------------------------------------------------

CREATE TABLE dbo.Gen_TortaLioUser (
    nUserID bigint IDENTITY(1,1) NOT NULL,
    cUserName varchar(50) NULL,
    cPassWord varchar(50) NULL,
    nActive int NULL,
    nStore bigint NULL,
    nCompCode int NULL,
    nYcode int NULL)
GO

CREATE TABLE dbo.Gen_TortaLioUserLog (
    nUserIDLog bigint IDENTITY(1,1) NOT NULL,
    nUserID bigint NULL,
    dDate datetime NULL,
    nType int NULL)
GO

CREATE TABLE dbo.GenTortaLioUserRights (
    nUserRight bigint IDENTITY(1,1) NOT NULL,
    nUCode float NULL,
    nUserCode int NULL,
    cUserGroup varchar(10) NULL,
    nMenuNo int NULL,
    nA int NULL,
    cMenu varchar(100) NULL)
GO

-- As frmMain creates it (frmMain.vb, GenCALDEZOMenu); frmMain fills it when it is empty.
CREATE TABLE [dbo].[GenCALDEZOMenu]( [nMenuNo] [bigint] NULL,  [cMenuName] [varchar] (100) NULL,  [cSysName] [varchar] (150) NULL,  [nType] [int] NULL)
GO

CREATE TABLE dbo.TortaLiocurrent_year (
    nYcode int NOT NULL,
    dSt_date datetime NOT NULL,
    dEd_date datetime NOT NULL,
    nfrz int NULL,
    cyearName varchar(50) NULL)
GO

CREATE TABLE dbo.current_year (
    nYcode int NOT NULL,
    dSt_date datetime NOT NULL,
    dEd_date datetime NOT NULL,
    nfrz int NULL,
    cyearName varchar(50) NULL)
GO

CREATE TABLE dbo.GenAGMainLog (
    nMainLogCode bigint IDENTITY(1,1) NOT NULL,
    nUserID bigint NULL,
    cIPAddress varchar(50) NULL,
    nAction int NULL,
    cUserID varchar(50) NULL)
GO

-- Day close, transfer, issue, dispose, in-house production, consumption -------------------

CREATE TABLE dbo.Gen_DayClose_Main (
    nDayCloseCode bigint IDENTITY(1,1) NOT NULL,
    nUserID bigint NULL,
    dDate datetime NULL,
    dEnterDate datetime NULL,
    nSellStore bigint NULL,
    nCompCode bigint NULL)
GO

CREATE TABLE dbo.Gen_DayClose (
    nDayClose bigint IDENTITY(1,1) NOT NULL,
    nItCode bigint NULL,
    nCloseQty float NULL,
    nInQty float NULL,
    nOutQty float NULL,
    nDayCloseCode bigint NULL,
    nDisposeQty float NULL,
    nActive int NULL,
    nTrnIn float NULL,
    nTrnOut float NULL,
    nMatIssue float NULL,
    nSellStore bigint NULL,
    nPro float NULL,
    nDiff float NULL)
GO

CREATE TABLE dbo.Gen_DayClose_t (
    nDayClose bigint IDENTITY(1,1) NOT NULL,
    nItCode bigint NULL,
    nCloseQty float NULL,
    nSellStore bigint NULL,
    nCompCode int NULL,
    nTodaySale float NULL,
    nPro float NULL,
    nDiff float NULL)
GO

-- As frmMain creates it (frmMain.vb, Gen_CALDEZODiff).
CREATE TABLE [dbo].[Gen_CALDEZODiff]( [nDiffCode] [bigint] IDENTITY(1,1) NOT NULL, [nItCode] [bigint] NULL,  [dDate] [datetime] NULL,  [nQty] [float] NULL,  [nStoreCode] [bigint] NULL,  [nUserID] [bigint] NULL,  [cReason] [varchar](100) NULL)
GO

CREATE TABLE dbo.Gen_StoreTransfer (
    nTransferCode bigint IDENTITY(1,1) NOT NULL,
    nFromStore bigint NULL,
    nToStore bigint NULL,
    nItCode bigint NULL,
    nQty float NULL,
    dDate datetime NULL,
    nUserID int NULL)
GO

CREATE TABLE dbo.GenTortaLio_MatDispo (
    nDisposeCode bigint IDENTITY(1,1) NOT NULL,
    dDisposeDate datetime NULL,
    nItCode bigint NULL,
    cReson varchar(200) NULL,
    nQty float NULL,
    nSellStore int NULL,
    nCompCode int NULL)
GO

CREATE TABLE dbo.GenTortaLio_MatIssue (
    nIssueCode bigint IDENTITY(1,1) NOT NULL,
    dIssueDate datetime NULL,
    nItCode bigint NULL,
    cReson varchar(200) NULL,
    nQty float NULL,
    nSellStore int NULL,
    nCompCode int NULL,
    nUserID int NULL,
    nForStore int NULL)
GO

CREATE TABLE dbo.GenTortaLio_Pro (
    nProCode bigint IDENTITY(1,1) NOT NULL,
    dIssueDate datetime NULL,
    nItCode bigint NULL,
    cReson varchar(200) NULL,
    nQty float NULL,
    nSellStore int NULL,
    nCompCode int NULL,
    nUserID bigint NULL)
GO

CREATE TABLE dbo.GenTortaLioBOM (
    nGenBOMCode bigint IDENTITY(1,1) NOT NULL,
    nItCode bigint NULL,
    nItMCode bigint NULL,
    nQty float NULL)
GO

CREATE TABLE dbo.Gen_TortaLioConsumtionMast (
    nConsumtion bigint IDENTITY(1,1) NOT NULL,
    nInvCode bigint NULL,
    nItCode bigint NULL,
    nQty float NULL)
GO

CREATE TABLE dbo.Gen_TortaLioConsumtionItem (
    nConsumtionItem bigint IDENTITY(1,1) NOT NULL,
    nConsumtion bigint NULL,
    nItCode bigint NULL,
    nQty float NULL)
GO

-- Parties, taxes, purchase orders (quotations) and purchase inward -------------------------

-- As frmMain creates it (frmMain.vb, Gen_PayMode).
CREATE TABLE [dbo].[Gen_PayMode]( [nUcode] [int] IDENTITY(1,1) NOT NULL,  [cPayMode] [varchar](250) NULL)
GO

CREATE TABLE dbo.GenPartyInfo (
    nPartyCode int NOT NULL,
    cPartyName varchar(50) NULL,
    cPartyAdd1 varchar(50) NULL,
    cPartyAdd2 varchar(50) NULL,
    cPartyAdd3 varchar(50) NULL,
    cPartyCity varchar(50) NULL,
    cPartyState varchar(50) NULL,
    cPartyNation varchar(50) NULL,
    cPartyPin varchar(50) NULL,
    cPartyCST varchar(50) NULL,
    cPartyGST varchar(50) NULL,
    cPartySTD varchar(50) NULL,
    cPartyTel1 varchar(50) NULL,
    cPartyTel2 varchar(50) NULL,
    cPartyTelR1 varchar(50) NULL,
    cPartyTelR2 varchar(50) NULL,
    cPartyMob1 varchar(50) NULL,
    cPartyMob2 varchar(50) NULL,
    cPartyFax varchar(50) NULL,
    cPartyFax2 varchar(50) NULL,
    nPartyType int NULL,
    nPartyGrp1 int NULL,
    nPartyGrp2 int NULL,
    cPartyWeb varchar(50) NULL,
    cPartyMail varchar(50) NULL,
    nPartyCast int NULL,
    cPartycomment varchar(50) NULL,
    nDeact int NULL,
    cVendorCode varchar(50) NULL,
    cShpAdd1 varchar(50) NULL,
    cShpAdd2 varchar(50) NULL,
    cShpAdd3 varchar(50) NULL,
    cShpCity varchar(50) NULL,
    cShpState varchar(50) NULL,
    cShpPinCode varchar(50) NULL,
    cShpNation varchar(50) NULL,
    cRegAdd1 varchar(50) NULL,
    cRegadd2 varchar(50) NULL,
    cRegAdd3 varchar(50) NULL,
    cRegCity varchar(50) NULL,
    cRegState varchar(50) NULL,
    cRegPinCode varchar(50) NULL,
    cRegNation varchar(50) NULL,
    cComm varchar(50) NULL,
    cRange varchar(50) NULL)
GO

CREATE TABLE dbo.GenPartyContact (
    nPContCode float NOT NULL,
    nPartyCode float NULL,
    cContPrefix varchar(10) NULL,
    cContName varchar(50) NULL,
    cContAdd1 varchar(50) NULL,
    cContAdd2 varchar(50) NULL,
    cContAdd3 varchar(50) NULL,
    cContCity varchar(50) NULL,
    cContStat varchar(50) NULL,
    ccontNametion varchar(50) NULL,
    cContPin varchar(50) NULL,
    cContDesign varchar(50) NULL,
    cContPger varchar(50) NULL,
    cContMobile varchar(50) NULL,
    cContHomeno varchar(50) NULL,
    cContofficeNo varchar(50) NULL,
    cContFaxNo varchar(50) NULL,
    cContEmail varchar(200) NULL,
    nDel int NOT NULL DEFAULT 0)
GO

CREATE TABLE dbo.GenContPrefix (
    nGrpCode int NOT NULL,
    cGroup1 varchar(50) NULL)
GO

CREATE TABLE dbo.GenTaxMast (
    ntaxcode int NOT NULL,
    cTaxName varchar(50) NULL,
    fTaxRate float NULL,
    nCollect int NULL,
    cFormToCollect varchar(50) NULL,
    cFormula varchar(500) NULL,
    nIsVat int NULL,
    fTaxAmt float NULL,
    nType int NULL,
    nIsOutState int NULL,
    nCreditAvail float NULL)
GO

CREATE TABLE dbo.GenTaxGroupMaster (
    nUCode float NOT NULL,
    cGroupName varchar(50) NULL,
    nDefPur int NULL,
    nDefSal int NULL,
    nDefSub int NULL)
GO

CREATE TABLE dbo.GenTaxGroupItem (
    nUCode float NOT NULL,
    nMastcode float NULL,
    nTaxCode float NULL,
    nPer float NULL,
    nSrNo int NULL)
GO

CREATE TABLE dbo.GenDropDownReson (
    nDropCode float NOT NULL,
    cResons varchar(200) NULL)
GO

CREATE TABLE dbo.Gen_SalesExecutive (
    nUcode float NOT NULL,
    cExecutiveName varchar(50) NULL)
GO

CREATE TABLE dbo.GenCurrencyMaster (
    nUCode int NOT NULL,
    cShortName varchar(20) NULL,
    cSign varchar(10) NULL)
GO

CREATE TABLE dbo.Gen_PurchaseMast_Quat (
    nUcode bigint IDENTITY(1,1) NOT NULL,
    nComp_Srno float NULL,
    cComp_Srno varchar(50) NULL,
    dDate datetime NULL,
    cRef_no varchar(50) NULL,
    nPartyCode float NULL,
    nContCode float NULL,
    cComment varchar(500) NULL,
    cDel_Place varchar(50) NULL,
    nValidity int NULL,
    nSalesExec float NULL,
    nExciseAmt float NULL,
    nExciseper float NULL,
    nSalesTaxNo float NULL,
    nSalesTaxPer float NULL,
    nSalesTaxAmt float NULL,
    nDiscPer float NULL,
    nDiscAmt float NULL,
    nPackingAmt float NULL,
    nPackingPer float NULL,
    nSurcharge float NULL,
    nSurchargeAmt float NULL,
    nTransportAmt float NULL,
    nTransportPer float NULL,
    nInq_No float NULL,
    nMedia int NULL,
    nExcisePerameter int NULL,
    nSalesTaxPerameter int NULL,
    nDiscPerameter int NULL,
    nPackingPerameter int NULL,
    nSurchargePerameter int NULL,
    nTransportParameter int NULL,
    cTrnThrough varchar(50) NULL,
    nPayDays int NULL,
    nPayMode int NULL,
    nDropDown int NULL,
    nDropDownReson float NULL,
    nCurrency int NULL,
    nCompCode int NULL)
GO

CREATE TABLE dbo.Gen_PurchaseItem_Quat (
    nUcode bigint IDENTITY(1,1) NOT NULL,
    nQuat_No float NULL,
    nItCode float NULL,
    cItDesc varchar(50) NULL,
    nQty float NULL,
    nCompCode int NULL,
    nComp_Srno float NULL,
    nDiscAmt float NULL,
    nDiscPer float NULL,
    nRate float NULL,
    nDiscPerameter int NULL,
    nComplet float NULL,
    nSGST float NULL,
    nCGST float NULL,
    nIGST float NULL,
    nCess float NULL)
GO

CREATE TABLE dbo.Gen_PurchaseTax_Quat (
    nUCode bigint IDENTITY(1,1) NOT NULL,
    nPurOrdNo float NULL,
    nTaxCode float NULL,
    nTaxPer float NULL,
    nTaxAmt float NULL,
    nSrNo int NULL,
    nNotConsider int NULL)
GO

CREATE TABLE dbo.Gen_PurchaseMast_Pur (
    nUcode bigint IDENTITY(1,1) NOT NULL,
    nPartycode float NULL,
    nContcode float NULL,
    nQuat_no float NULL,
    nInd_no float NULL,
    dDate datetime NULL,
    nSalesExec float NULL,
    cRef_no varchar(50) NULL,
    nExciseParameter int NULL,
    nExciseAmt float NULL,
    nExciseper float NULL,
    nSalesTaxNo float NULL,
    nSalesTaxParameter int NULL,
    nSalesTaxPer float NULL,
    nSalesTaxAmt float NULL,
    nDiscParameter int NULL,
    nDiscPer float NULL,
    nDiscAmt float NULL,
    nPackingParameter int NULL,
    nPackingAmt float NULL,
    nPackingPer float NULL,
    nSurchargeParameter int NULL,
    nSurcharge float NULL,
    nSurchargeAmt float NULL,
    nTransportParameter int NULL,
    nTransportAmt float NULL,
    nTransportPer float NULL,
    cDel_Place varchar(250) NULL,
    nValidity int NULL,
    cComment varchar(500) NULL,
    nCompCode float NULL,
    nComp_Srno float NULL,
    cComp_Srno varchar(50) NULL,
    cTrnThrough varchar(250) NULL,
    nPayDays int NULL,
    nPayMode int NULL,
    cPONO varchar(50) NULL,
    dPODate datetime NULL,
    nAmendOrder float NULL,
    cDeliverySchedule varchar(100) NULL,
    cPkgInst varchar(100) NULL,
    cGuaranetee varchar(50) NULL,
    cInspection varchar(50) NULL,
    cEnclosures varchar(50) NULL,
    cInspectionInst varchar(50) NULL,
    nMfg_Code float NULL,
    cDCNo varchar(50) NULL)
GO

CREATE TABLE dbo.Gen_PurchaseItem_Pur (
    nUcode bigint IDENTITY(1,1) NOT NULL,
    nItCode bigint NULL,
    nQty float NULL,
    nSendQty float NULL,
    nDiscParameter int NULL,
    nDiscAmt float NULL,
    nDiscPer float NULL,
    nRate float NULL,
    cItDesc varchar(500) NULL,
    nPOrd_No float NULL,
    nCompCode int NULL,
    nComp_Srno float NULL,
    nRound int NULL,
    nRejqty float NULL,
    dDelDate datetime NULL,
    nExcise float NULL,
    nCESS float NULL,
    nSCVD float NULL,
    nHESS float NULL,
    nMfg_ASSValue float NULL,
    nMfg_InvoiceNo varchar(20) NULL,
    nMfg_Qty float NULL,
    nMfg_Excise float NULL,
    nMfg_CESS float NULL,
    nMfg_HESS float NULL,
    cBatchNo varchar(100) NULL,
    nFreeQty float NULL,
    nLocation bigint NULL)
GO

CREATE TABLE dbo.Gen_PurchaseTax_Pur (
    nUCode int IDENTITY(1,1) NOT NULL,
    nPurOrdNo float NULL,
    nTaxCode float NULL,
    nTaxPer float NULL,
    nTaxAmt float NULL,
    nNotConsider int NULL)
GO

-- Inquiries (sales inquiry header, inquiry lines copied into a purchase order).
CREATE TABLE dbo.Gen_SalesMast_Inq (
    nUcode float NOT NULL,
    nComp_Srno float NULL,
    cComp_srno varchar(50) NULL,
    dDate datetime NULL,
    cRef_no varchar(50) NULL,
    cRefrence varchar(50) NULL,
    cComment varchar(1000) NULL,
    nPartyCode float NULL,
    nContCode float NULL,
    nSale_Exec float NULL,
    nMedia int NULL,
    cDele_Place varchar(50) NULL,
    nCompCode int NULL,
    nDropDown int NULL,
    nDropDownReson float NULL)
GO

CREATE TABLE dbo.Gen_PurchaseItem_Inq (
    nUcode bigint IDENTITY(1,1) NOT NULL,
    nInqNo float NULL,
    nIt_Code float NULL,
    cIt_Desc varchar(500) NULL,
    nIt_Qty float NULL)
GO

-- Production orders, materials, godowns and stock (legacy ERP part, float codes) -----------

CREATE TABLE dbo.Gen_ProductionMast_Ind (
    nUcode float NOT NULL,
    nComp_Srno float NULL,
    dDate datetime NULL,
    nCompCode int NULL)
GO

CREATE TABLE dbo.Gen_ProductionItem_Ind (
    nUcode float NOT NULL,
    nIndNo float NULL,
    nITCode float NULL,
    nQty float NULL,
    nCompleted float NULL,
    nRound int NULL,
    nCompCode int NULL,
    nMonth int NULL,
    nYear int NULL)
GO

CREATE TABLE dbo.Gen_ProductionMast_Pro (
    nUcode float NOT NULL,
    nQuat_no float NULL,
    nInd_no float NULL,
    dDate datetime NULL,
    cRef_no varchar(50) NULL,
    cDel_Place varchar(50) NULL,
    cComment varchar(1000) NULL,
    nCompCode float NULL,
    nFactCode int NULL,
    nComp_Srno float NULL,
    cComp_Srno varchar(50) NULL)
GO

CREATE TABLE dbo.Gen_ProductionItem_Pro (
    nUcode float NOT NULL,
    nProOrd_No float NULL,
    nItCode float NULL,
    cItDesc varchar(50) NULL,
    nQty float NULL,
    nSendQty float NULL,
    nRound int NULL,
    nFactCode int NULL,
    nCompCode int NULL,
    nComp_Srno float NULL,
    nInd_No int NULL)
GO

CREATE TABLE dbo.Gen_MatInfo (
    nUcode float NOT NULL,
    nProNo float NULL,
    nItCode float NULL,
    nIt_MCode float NULL,
    nQty float NULL,
    dDate datetime NULL,
    nQtyFinal float NULL,
    nIssue float NULL,
    nPerQty float NULL,
    nJob int NULL,
    nProceeCode bigint NULL,
    nAlterProcessCode bigint NULL,
    nAlterItemCode float NULL,
    nDel int NULL)
GO

CREATE TABLE dbo.GenBom (
    ncode int NOT NULL,
    nIt_code int NULL,
    nIt_MCode int NULL,
    fIt_qty float NULL,
    nDel int NULL)
GO

-- Legacy ERP item master (distinct from GenAGItemMaster): the columns clsProduction reads.
CREATE TABLE dbo.GenItemMaster (
    nItCode float NOT NULL,
    cItemCode varchar(50) NULL,
    cItDesc varchar(100) NULL,
    cItUnit varchar(10) NULL,
    fItMinOrd float NULL)
GO

CREATE TABLE dbo.GenFactoryMaster (
    nUCode int NOT NULL,
    cFactName varchar(50) NULL,
    nCompCode int NULL)
GO

CREATE TABLE dbo.GenProcessDefination (
    nProceeCode bigint IDENTITY(1,1) NOT NULL,
    cProcess varchar(100) NULL,
    nActive int NULL)
GO

CREATE TABLE dbo.GenGodown (
    nUCode int NOT NULL,
    nCompCode int NULL,
    cGodownName varchar(50) NULL,
    cAdd1 varchar(50) NULL,
    cAdd2 varchar(50) NULL,
    cAdd3 varchar(50) NULL,
    cPh1 varchar(50) NULL,
    cCity varchar(50) NULL,
    cState varchar(50) NULL,
    cNation varchar(50) NULL,
    cPinCode varchar(20) NULL)
GO

CREATE TABLE dbo.GenReckMaster (
    nUcode int NOT NULL,
    nGodownCode int NULL,
    cRackName varchar(50) NULL)
GO

CREATE TABLE dbo.GenGodown_Trn (
    nUcode float NOT NULL,
    nGDCode float NULL,
    nCompCode float NULL,
    nQty float NULL,
    nType int NULL,
    nOrderNo float NULL,
    nItCode float NULL,
    nRackCode float NULL,
    dDate datetime NULL)
GO

-- One row per item, company, godown and rack.
CREATE TABLE dbo.GenItemStock (
    nItCode float NOT NULL,
    nCompCode int NOT NULL,
    nGodCode int NOT NULL,
    nRackCode float NOT NULL,
    fOpbal float NULL,
    fQty float NULL)
GO

-- Views: names that TableAdapter commands read back after writing the base table ----------

-- GenTortaLioBOMTableAdapter's insert re-reads the new row from GenSNIRestoBOM.
CREATE VIEW dbo.GenSNIRestoBOM AS
    SELECT nGenBOMCode, nItCode, nItMCode, nQty FROM dbo.GenTortaLioBOM
GO

-- Gen_TortaLioConsumtionItemTableAdapter's update re-reads the row from this name.
CREATE VIEW dbo.Gen_CALDEZORestoConsumtionItem AS
    SELECT nConsumtionItem, nConsumtion, nItCode, nQty FROM dbo.Gen_TortaLioConsumtionItem
GO

-- Stored procedures: parties and contacts (clsPartyInfo) -----------------------------------

-- @AD 0 adds a party under the next free code, returned in @vnPrt_Code_out; @AD 1 updates
-- party @vnPartyCode.
CREATE PROCEDURE dbo.Party_Update
    @AD int,
    @vnPartyCode float,
    @vcPartyName varchar(50),
    @vcPartyAdd1 varchar(50),
    @vcPartyAdd2 varchar(50),
    @vcPartyAdd3 varchar(50),
    @vcPartyCity varchar(50),
    @vcPartyState varchar(50),
    @vcPartyNation varchar(50),
    @vcPartyPin varchar(50),
    @vcPartyCST varchar(50),
    @vcPartyGST varchar(50),
    @vcPartySTD varchar(50),
    @vcPartyTel1 varchar(50),
    @vcPartyTel2 varchar(50),
    @vcPartyTelR1 varchar(50),
    @vcPartyTelR2 varchar(50),
    @vcPartyMob1 varchar(50),
    @vcPartyMob2 varchar(50),
    @vcPartyFax varchar(50),
    @vnPartyType int,
    @vnPartyGrp1 int,
    @vnPartyGrp2 int,
    @vcPartyWeb varchar(50),
    @vcPartyMail varchar(50),
    @vnPartyCast int,
    @vcPartycomment varchar(50),
    @vcPartyFax2 varchar(50),
    @vnPrt_Code_out float OUTPUT
AS
BEGIN
    IF @AD = 0
    BEGIN
        SELECT @vnPrt_Code_out = isnull(max(nPartyCode), 0) + 1 FROM GenPartyInfo
        INSERT INTO GenPartyInfo (nPartyCode, cPartyName, cPartyAdd1, cPartyAdd2, cPartyAdd3,
            cPartyCity, cPartyState, cPartyNation, cPartyPin, cPartyCST, cPartyGST, cPartySTD,
            cPartyTel1, cPartyTel2, cPartyTelR1, cPartyTelR2, cPartyMob1, cPartyMob2, cPartyFax,
            cPartyFax2, nPartyType, nPartyGrp1, nPartyGrp2, cPartyWeb, cPartyMail, nPartyCast,
            cPartycomment, nDeact)
        VALUES (@vnPrt_Code_out, @vcPartyName, @vcPartyAdd1, @vcPartyAdd2, @vcPartyAdd3,
            @vcPartyCity, @vcPartyState, @vcPartyNation, @vcPartyPin, @vcPartyCST, @vcPartyGST, @vcPartySTD,
            @vcPartyTel1, @vcPartyTel2, @vcPartyTelR1, @vcPartyTelR2, @vcPartyMob1, @vcPartyMob2, @vcPartyFax,
            @vcPartyFax2, @vnPartyType, @vnPartyGrp1, @vnPartyGrp2, @vcPartyWeb, @vcPartyMail, @vnPartyCast,
            @vcPartycomment, 0)
    END
    ELSE
    BEGIN
        UPDATE GenPartyInfo SET cPartyName = @vcPartyName, cPartyAdd1 = @vcPartyAdd1,
            cPartyAdd2 = @vcPartyAdd2, cPartyAdd3 = @vcPartyAdd3, cPartyCity = @vcPartyCity,
            cPartyState = @vcPartyState, cPartyNation = @vcPartyNation, cPartyPin = @vcPartyPin,
            cPartyCST = @vcPartyCST, cPartyGST = @vcPartyGST, cPartySTD = @vcPartySTD,
            cPartyTel1 = @vcPartyTel1, cPartyTel2 = @vcPartyTel2, cPartyTelR1 = @vcPartyTelR1,
            cPartyTelR2 = @vcPartyTelR2, cPartyMob1 = @vcPartyMob1, cPartyMob2 = @vcPartyMob2,
            cPartyFax = @vcPartyFax, cPartyFax2 = @vcPartyFax2, nPartyType = @vnPartyType,
            nPartyGrp1 = @vnPartyGrp1, nPartyGrp2 = @vnPartyGrp2, cPartyWeb = @vcPartyWeb,
            cPartyMail = @vcPartyMail, nPartyCast = @vnPartyCast, cPartycomment = @vcPartycomment
        WHERE nPartyCode = @vnPartyCode
        SET @vnPrt_Code_out = @vnPartyCode
    END
END
GO

-- @AD 0, or a contact code of 0 / none, adds the contact under the next free code; otherwise
-- contact @vnPContCode is updated.
CREATE PROCEDURE dbo.Party_ContUpdate
    @AD int,
    @vnPContCode float,
    @vnPartyCode float,
    @vcContPrefix varchar(10),
    @vcContName varchar(50),
    @vcContAdd1 varchar(50),
    @vcContAdd2 varchar(50),
    @vcContAdd3 varchar(50),
    @vcContCity varchar(50),
    @vcContStat varchar(50),
    @vccontNametion varchar(50),
    @vcContPin varchar(50),
    @vcContDesign varchar(50),
    @vcContPger varchar(50),
    @vcContMobile varchar(50),
    @vcContHomeno varchar(50),
    @vcContofficeNo varchar(50),
    @vcContFaxNo varchar(50),
    @vcContEmail varchar(50)
AS
BEGIN
    DECLARE @vnCode float
    IF @AD = 0 OR isnull(@vnPContCode, 0) = 0
    BEGIN
        SELECT @vnCode = isnull(max(nPContCode), 0) + 1 FROM GenPartyContact
        INSERT INTO GenPartyContact (nPContCode, nPartyCode, cContPrefix, cContName, cContAdd1,
            cContAdd2, cContAdd3, cContCity, cContStat, ccontNametion, cContPin, cContDesign,
            cContPger, cContMobile, cContHomeno, cContofficeNo, cContFaxNo, cContEmail, nDel)
        VALUES (@vnCode, @vnPartyCode, @vcContPrefix, @vcContName, @vcContAdd1,
            @vcContAdd2, @vcContAdd3, @vcContCity, @vcContStat, @vccontNametion, @vcContPin, @vcContDesign,
            @vcContPger, @vcContMobile, @vcContHomeno, @vcContofficeNo, @vcContFaxNo, @vcContEmail, 0)
    END
    ELSE
    BEGIN
        UPDATE GenPartyContact SET nPartyCode = @vnPartyCode, cContPrefix = @vcContPrefix,
            cContName = @vcContName, cContAdd1 = @vcContAdd1, cContAdd2 = @vcContAdd2,
            cContAdd3 = @vcContAdd3, cContCity = @vcContCity, cContStat = @vcContStat,
            ccontNametion = @vccontNametion, cContPin = @vcContPin, cContDesign = @vcContDesign,
            cContPger = @vcContPger, cContMobile = @vcContMobile, cContHomeno = @vcContHomeno,
            cContofficeNo = @vcContofficeNo, cContFaxNo = @vcContFaxNo, cContEmail = @vcContEmail
        WHERE nPContCode = @vnPContCode
    END
END
GO

-- @AP: how many live contacts of the party carry the name (0 = none); @vnContCode_out: the
-- code of that contact (0 when none).
CREATE PROCEDURE dbo.Party_ContGetName
    @vcContName varchar(50),
    @AP int OUTPUT,
    @vnContCode_out float OUTPUT,
    @vnPartyCode float
AS
BEGIN
    SELECT @AP = count(*), @vnContCode_out = isnull(max(nPContCode), 0)
    FROM GenPartyContact
    WHERE nPartyCode = @vnPartyCode AND cContName = @vcContName AND isnull(nDel, 0) = 0
END
GO

-- A deleted contact keeps its row (purchase orders refer to it) and is flagged nDel = 1.
CREATE PROCEDURE dbo.Party_ContDel
    @vnContCode float
AS
BEGIN
    UPDATE GenPartyContact SET nDel = 1 WHERE nPContCode = @vnContCode
END
GO

-- One party as output parameters; @nRecn is 0 when the party does not exist. There are no
-- type, group or cast masters, so their names come back empty.
CREATE PROCEDURE dbo.Party_Info
    @vnPartyCode float,
    @vcPartyName_out varchar(50) OUTPUT,
    @vcPartyAdd1_out varchar(50) OUTPUT,
    @vcPartyAdd2_out varchar(50) OUTPUT,
    @vcPartyAdd3_out varchar(50) OUTPUT,
    @vcPartyCity_out varchar(50) OUTPUT,
    @vcPartyState_out varchar(50) OUTPUT,
    @vcPartyNation_out varchar(50) OUTPUT,
    @vcPartyPin_out varchar(50) OUTPUT,
    @vcPartyCST_out varchar(50) OUTPUT,
    @vcPartyGST_out varchar(50) OUTPUT,
    @vcPartySTD_out varchar(50) OUTPUT,
    @vcPartyTel1_out varchar(50) OUTPUT,
    @vcPartyTel2_out varchar(50) OUTPUT,
    @vcPartyTelR1_out varchar(50) OUTPUT,
    @vcPartyTelR2_out varchar(50) OUTPUT,
    @vcPartyMob1_out varchar(50) OUTPUT,
    @vcPartyMob2_out varchar(50) OUTPUT,
    @vcPartyFax_out varchar(50) OUTPUT,
    @vnPartyType_out int OUTPUT,
    @vcPartyType_out varchar(50) OUTPUT,
    @vnPartyGrp1_out int OUTPUT,
    @vcPartyGrp1_out varchar(50) OUTPUT,
    @vnPartyGrp2_out int OUTPUT,
    @vcPartyGrp2_out varchar(50) OUTPUT,
    @vcPartyWeb_out varchar(50) OUTPUT,
    @vcPartyMail_out varchar(50) OUTPUT,
    @vnPartyCast_out int OUTPUT,
    @vcPartyCast_out varchar(50) OUTPUT,
    @vcPartycomment_out varchar(50) OUTPUT,
    @nRecn float OUTPUT,
    @vcPartyFax2 varchar(50) OUTPUT
AS
BEGIN
    SELECT @nRecn = count(*) FROM GenPartyInfo WHERE nPartyCode = @vnPartyCode
    SELECT @vcPartyName_out = isnull(cPartyName, ''), @vcPartyAdd1_out = isnull(cPartyAdd1, ''),
        @vcPartyAdd2_out = isnull(cPartyAdd2, ''), @vcPartyAdd3_out = isnull(cPartyAdd3, ''),
        @vcPartyCity_out = isnull(cPartyCity, ''), @vcPartyState_out = isnull(cPartyState, ''),
        @vcPartyNation_out = isnull(cPartyNation, ''), @vcPartyPin_out = isnull(cPartyPin, ''),
        @vcPartyCST_out = isnull(cPartyCST, ''), @vcPartyGST_out = isnull(cPartyGST, ''),
        @vcPartySTD_out = isnull(cPartySTD, ''), @vcPartyTel1_out = isnull(cPartyTel1, ''),
        @vcPartyTel2_out = isnull(cPartyTel2, ''), @vcPartyTelR1_out = isnull(cPartyTelR1, ''),
        @vcPartyTelR2_out = isnull(cPartyTelR2, ''), @vcPartyMob1_out = isnull(cPartyMob1, ''),
        @vcPartyMob2_out = isnull(cPartyMob2, ''), @vcPartyFax_out = isnull(cPartyFax, ''),
        @vnPartyType_out = isnull(nPartyType, 0), @vcPartyType_out = '',
        @vnPartyGrp1_out = isnull(nPartyGrp1, 0), @vcPartyGrp1_out = '',
        @vnPartyGrp2_out = isnull(nPartyGrp2, 0), @vcPartyGrp2_out = '',
        @vcPartyWeb_out = isnull(cPartyWeb, ''), @vcPartyMail_out = isnull(cPartyMail, ''),
        @vnPartyCast_out = isnull(nPartyCast, 0), @vcPartyCast_out = '',
        @vcPartycomment_out = isnull(cPartycomment, ''), @vcPartyFax2 = isnull(cPartyFax2, '')
    FROM GenPartyInfo WHERE nPartyCode = @vnPartyCode
END
GO

-- Contacts of a party whose name begins with @vcContName.
CREATE PROCEDURE dbo.Party_GetContName
    @vcContName varchar(50),
    @vnPartyCode float
AS
BEGIN
    SELECT nPContCode, cContName FROM GenPartyContact
    WHERE nPartyCode = @vnPartyCode AND isnull(nDel, 0) = 0 AND cContName LIKE @vcContName + '%'
    ORDER BY cContName
END
GO

-- Parties whose name begins with @vcPartyName; the outputs name the exact match, if any.
CREATE PROCEDURE dbo.Party_GetName
    @vcPartyName varchar(50),
    @vcPartyName_out varchar(50) OUTPUT,
    @vnPartyCode_out float OUTPUT
AS
BEGIN
    SET @vcPartyName_out = ''
    SET @vnPartyCode_out = 0
    SELECT @vcPartyName_out = cPartyName, @vnPartyCode_out = nPartyCode FROM GenPartyInfo
    WHERE cPartyName = @vcPartyName
    SELECT nPartyCode, cPartyName FROM GenPartyInfo
    WHERE cPartyName LIKE @vcPartyName + '%'
    ORDER BY cPartyName
END
GO

-- Suppliers are the parties (the party master has no supplier/customer split).
CREATE PROCEDURE dbo.Supplier_GetName
    @vcSuppName varchar(50),
    @vcSuppName_out varchar(50) OUTPUT,
    @vnSuppCode_out float OUTPUT
AS
BEGIN
    SET @vcSuppName_out = ''
    SET @vnSuppCode_out = 0
    SELECT @vcSuppName_out = cPartyName, @vnSuppCode_out = nPartyCode FROM GenPartyInfo
    WHERE cPartyName = @vcSuppName
    SELECT nPartyCode, cPartyName FROM GenPartyInfo
    WHERE cPartyName LIKE @vcSuppName + '%'
    ORDER BY cPartyName
END
GO

CREATE PROCEDURE dbo.SalesExec_GetName
    @vcExecName varchar(50),
    @vcExecName_out varchar(50) OUTPUT,
    @vnExecCode_out float OUTPUT
AS
BEGIN
    SET @vcExecName_out = ''
    SET @vnExecCode_out = 0
    SELECT @vcExecName_out = cExecutiveName, @vnExecCode_out = nUcode FROM Gen_SalesExecutive
    WHERE cExecutiveName = @vcExecName
    SELECT nUcode, cExecutiveName FROM Gen_SalesExecutive
    WHERE cExecutiveName LIKE @vcExecName + '%'
    ORDER BY cExecutiveName
END
GO

-- There is no media master in this database: no media name is known.
CREATE PROCEDURE dbo.Media_GetName
    @vcMediaName varchar(50),
    @vcMediaName_out varchar(50) OUTPUT,
    @vnMediaCode_out float OUTPUT
AS
BEGIN
    SET @vcMediaName_out = ''
    SET @vnMediaCode_out = 0
END
GO

-- Stored procedures: purchase orders (clsPurchaseQuatation1) -------------------------------

-- @AD 0 adds an order (key in @vnUcode_OUT, company serial within @ST_YR..@ED_YR in
-- @vnComp_srno_OUT); @AD 1 updates order @vnUcode (its serial stays); @AD 2 only sets the
-- drop flag and reason of order @vnUcode. The sales executive, tax group, pay mode, drop
-- reason and currency come from lists the screen leaves unbound when their master is empty,
-- so they may arrive without a value.
CREATE PROCEDURE dbo.PurchaseMast_Quat
    @AD int,
    @ST_YR datetime,
    @ED_YR datetime,
    @vnSalesExec float = NULL,
    @vnCompCode int,
    @vnPartyCode float,
    @vnContCode float,
    @vdDate datetime,
    @vcRef_no varchar(50),
    @vcComment varchar(500),
    @vnExciseAmt float,
    @vnExciseper float,
    @vnSalesTaxNo float = NULL,
    @vnSalesTaxPer float,
    @vnSalesTaxAmt float,
    @vnDiscPer float,
    @vnDiscAmt float,
    @vnPackingAmt float,
    @vnPackingPer float,
    @vnSurcharge float,
    @vnSurchargeAmt float,
    @vnTransportAmt float,
    @vnTransportPer float,
    @vcDel_Place varchar(50),
    @vnValidity int,
    @vnUcode float,
    @vnMedia int,
    @vnInq_No float,
    @vnComp_Srno float,
    @vcComp_srno varchar(50),
    @vnUcode_OUT float OUTPUT,
    @vnComp_srno_OUT float OUTPUT,
    @vnExcisePerameter int,
    @vnSalesTaxPerameter int,
    @vnDiscPerameter int,
    @vnPackingPerameter int,
    @vnSurchargePerameter int,
    @vnTransportParameter int,
    @vcTrnThrough varchar(50),
    @vnPayDays int,
    @vnPayMode int = NULL,
    @vnDropDown int,
    @vnDropDownReson float = NULL,
    @vnCurrency int = NULL
AS
BEGIN
    DECLARE @vnSrNo int
    IF @AD = 0
    BEGIN
        SELECT @vnSrNo = isnull(max(nComp_Srno), 0) + 1 FROM Gen_PurchaseMast_Quat
        WHERE nCompCode = @vnCompCode AND dDate >= @ST_YR AND dDate <= @ED_YR
        INSERT INTO Gen_PurchaseMast_Quat (nComp_Srno, cComp_Srno, dDate, cRef_no, nPartyCode,
            nContCode, cComment, cDel_Place, nValidity, nSalesExec, nExciseAmt, nExciseper,
            nSalesTaxNo, nSalesTaxPer, nSalesTaxAmt, nDiscPer, nDiscAmt, nPackingAmt, nPackingPer,
            nSurcharge, nSurchargeAmt, nTransportAmt, nTransportPer, nInq_No, nMedia,
            nExcisePerameter, nSalesTaxPerameter, nDiscPerameter, nPackingPerameter,
            nSurchargePerameter, nTransportParameter, cTrnThrough, nPayDays, nPayMode, nDropDown,
            nDropDownReson, nCurrency, nCompCode)
        VALUES (@vnSrNo, convert(varchar, @vnSrNo), @vdDate, @vcRef_no, @vnPartyCode,
            @vnContCode, @vcComment, @vcDel_Place, @vnValidity, @vnSalesExec, @vnExciseAmt, @vnExciseper,
            @vnSalesTaxNo, @vnSalesTaxPer, @vnSalesTaxAmt, @vnDiscPer, @vnDiscAmt, @vnPackingAmt, @vnPackingPer,
            @vnSurcharge, @vnSurchargeAmt, @vnTransportAmt, @vnTransportPer, @vnInq_No, @vnMedia,
            @vnExcisePerameter, @vnSalesTaxPerameter, @vnDiscPerameter, @vnPackingPerameter,
            @vnSurchargePerameter, @vnTransportParameter, @vcTrnThrough, @vnPayDays, @vnPayMode, @vnDropDown,
            @vnDropDownReson, @vnCurrency, @vnCompCode)
        SET @vnUcode_OUT = SCOPE_IDENTITY()
        SET @vnComp_srno_OUT = @vnSrNo
        RETURN
    END
    IF @AD = 1
    BEGIN
        UPDATE Gen_PurchaseMast_Quat SET dDate = @vdDate, cRef_no = @vcRef_no,
            nPartyCode = @vnPartyCode, nContCode = @vnContCode, cComment = @vcComment,
            cDel_Place = @vcDel_Place, nValidity = @vnValidity, nSalesExec = @vnSalesExec,
            nExciseAmt = @vnExciseAmt, nExciseper = @vnExciseper, nSalesTaxNo = @vnSalesTaxNo,
            nSalesTaxPer = @vnSalesTaxPer, nSalesTaxAmt = @vnSalesTaxAmt, nDiscPer = @vnDiscPer,
            nDiscAmt = @vnDiscAmt, nPackingAmt = @vnPackingAmt, nPackingPer = @vnPackingPer,
            nSurcharge = @vnSurcharge, nSurchargeAmt = @vnSurchargeAmt,
            nTransportAmt = @vnTransportAmt, nTransportPer = @vnTransportPer,
            nInq_No = @vnInq_No, nMedia = @vnMedia, nExcisePerameter = @vnExcisePerameter,
            nSalesTaxPerameter = @vnSalesTaxPerameter, nDiscPerameter = @vnDiscPerameter,
            nPackingPerameter = @vnPackingPerameter, nSurchargePerameter = @vnSurchargePerameter,
            nTransportParameter = @vnTransportParameter, cTrnThrough = @vcTrnThrough,
            nPayDays = @vnPayDays, nPayMode = @vnPayMode, nDropDown = @vnDropDown,
            nDropDownReson = @vnDropDownReson, nCurrency = @vnCurrency, nCompCode = @vnCompCode
        WHERE nUcode = @vnUcode
    END
    ELSE
    BEGIN
        UPDATE Gen_PurchaseMast_Quat SET nDropDown = @vnDropDown, nDropDownReson = @vnDropDownReson
        WHERE nUcode = @vnUcode
    END
    SET @vnUcode_OUT = @vnUcode
    SELECT @vnComp_srno_OUT = nComp_Srno FROM Gen_PurchaseMast_Quat WHERE nUcode = @vnUcode
END
GO

-- One line of order @vnQuat_No; the line takes the order's company serial.
CREATE PROCEDURE dbo.PurchaseItem_Quat
    @AD int,
    @vnItCode float,
    @vcItDesc varchar(50),
    @vnQty float,
    @vnCompCode int,
    @vnQuat_No float,
    @vnUcode float,
    @vnDiscAmt float,
    @vnDiscPer float,
    @vnRate float,
    @vnDiscPerameter int,
    @vnSGST float,
    @vnCGST float,
    @vnIGST float,
    @vnCess float
AS
BEGIN
    DECLARE @vnSrNo float
    SELECT @vnSrNo = nComp_Srno FROM Gen_PurchaseMast_Quat WHERE nUcode = @vnQuat_No
    INSERT INTO Gen_PurchaseItem_Quat (nQuat_No, nItCode, cItDesc, nQty, nCompCode, nComp_Srno,
        nDiscAmt, nDiscPer, nRate, nDiscPerameter, nComplet, nSGST, nCGST, nIGST, nCess)
    VALUES (@vnQuat_No, @vnItCode, @vcItDesc, @vnQty, @vnCompCode, @vnSrNo,
        @vnDiscAmt, @vnDiscPer, @vnRate, @vnDiscPerameter, 0, @vnSGST, @vnCGST, @vnIGST, @vnCess)
END
GO

CREATE PROCEDURE dbo.Delete_PurchaseItem_Quat
    @vnUcode float
AS
BEGIN
    DELETE FROM Gen_PurchaseItem_Quat WHERE nQuat_No = @vnUcode
END
GO

-- The first tax row of an order comes with @AD 0 and replaces the order's earlier taxes; the
-- following rows come with @AD 1 and are added.
CREATE PROCEDURE dbo.PurchaseMast_Quat_Tax
    @vnUCode float,
    @vnSalOrdNo float,
    @vnTaxCode float,
    @vnTaxPer float,
    @vntaxamt float,
    @AD int,
    @vnSrNo int,
    @nNotConsider int
AS
BEGIN
    IF @AD = 0
        DELETE FROM Gen_PurchaseTax_Quat WHERE nPurOrdNo = @vnSalOrdNo
    INSERT INTO Gen_PurchaseTax_Quat (nPurOrdNo, nTaxCode, nTaxPer, nTaxAmt, nSrNo, nNotConsider)
    VALUES (@vnSalOrdNo, @vnTaxCode, @vnTaxPer, @vntaxamt, @vnSrNo, @nNotConsider)
END
GO

-- One order header as output parameters, with the names of its party, contact, sales
-- executive and pay mode and the serial of the inquiry it came from.
CREATE PROCEDURE dbo.Send_PurchaseMast_Quat
    @vnCompCode int,
    @vnUcode float,
    @vnComp_Srno float OUTPUT,
    @vcComp_srno varchar(50) OUTPUT,
    @vdDate datetime OUTPUT,
    @vcRef_no varchar(50) OUTPUT,
    @vnPartyCode float OUTPUT,
    @vnContCode float OUTPUT,
    @vcComment varchar(500) OUTPUT,
    @vcDel_Place varchar(50) OUTPUT,
    @vnValidity int OUTPUT,
    @vnSalesExec float OUTPUT,
    @vnExciseAmt float OUTPUT,
    @vnExciseper float OUTPUT,
    @vnSalesTaxNo float OUTPUT,
    @vnSalesTaxPer float OUTPUT,
    @vnSalesTaxAmt float OUTPUT,
    @vnDiscPer float OUTPUT,
    @vnDiscAmt float OUTPUT,
    @vnPackingAmt float OUTPUT,
    @vnPackingPer float OUTPUT,
    @vnSurcharge float OUTPUT,
    @vnSurchargeAmt float OUTPUT,
    @vnTransportAmt float OUTPUT,
    @vnTransportPer float OUTPUT,
    @vnInq_No float OUTPUT,
    @vcPartyName varchar(50) OUTPUT,
    @vcContPerson varchar(50) OUTPUT,
    @vcSaleExec varchar(50) OUTPUT,
    @vnExcisePerameter int OUTPUT,
    @vnSalesTaxPerameter int OUTPUT,
    @vnDiscPerameter int OUTPUT,
    @vnPackingPerameter int OUTPUT,
    @vnSurchargePerameter int OUTPUT,
    @vnTransportParameter int OUTPUT,
    @vcTrnThrough varchar(50) OUTPUT,
    @vnInq_CompSrno float OUTPUT,
    @vnPayDays int OUTPUT,
    @vnPayMode int OUTPUT,
    @vcPayMode varchar(50) OUTPUT,
    @vnDropDown int OUTPUT,
    @vnDropDownReson float OUTPUT,
    @vnCurrency int OUTPUT
AS
BEGIN
    SELECT @vnComp_Srno = isnull(nComp_Srno, 0), @vcComp_srno = isnull(cComp_Srno, ''),
        @vdDate = dDate, @vcRef_no = isnull(cRef_no, ''),
        @vnPartyCode = isnull(nPartyCode, 0), @vnContCode = isnull(nContCode, 0),
        @vcComment = isnull(cComment, ''), @vcDel_Place = isnull(cDel_Place, ''),
        @vnValidity = isnull(nValidity, 0), @vnSalesExec = isnull(nSalesExec, 0),
        @vnExciseAmt = isnull(nExciseAmt, 0), @vnExciseper = isnull(nExciseper, 0),
        @vnSalesTaxNo = isnull(nSalesTaxNo, 0), @vnSalesTaxPer = isnull(nSalesTaxPer, 0),
        @vnSalesTaxAmt = isnull(nSalesTaxAmt, 0), @vnDiscPer = isnull(nDiscPer, 0),
        @vnDiscAmt = isnull(nDiscAmt, 0), @vnPackingAmt = isnull(nPackingAmt, 0),
        @vnPackingPer = isnull(nPackingPer, 0), @vnSurcharge = isnull(nSurcharge, 0),
        @vnSurchargeAmt = isnull(nSurchargeAmt, 0), @vnTransportAmt = isnull(nTransportAmt, 0),
        @vnTransportPer = isnull(nTransportPer, 0), @vnInq_No = isnull(nInq_No, 0),
        @vnExcisePerameter = isnull(nExcisePerameter, 0),
        @vnSalesTaxPerameter = isnull(nSalesTaxPerameter, 0),
        @vnDiscPerameter = isnull(nDiscPerameter, 0),
        @vnPackingPerameter = isnull(nPackingPerameter, 0),
        @vnSurchargePerameter = isnull(nSurchargePerameter, 0),
        @vnTransportParameter = isnull(nTransportParameter, 0),
        @vcTrnThrough = isnull(cTrnThrough, ''), @vnPayDays = isnull(nPayDays, 0),
        @vnPayMode = isnull(nPayMode, 0), @vnDropDown = isnull(nDropDown, 0),
        @vnDropDownReson = isnull(nDropDownReson, 0), @vnCurrency = isnull(nCurrency, 0)
    FROM Gen_PurchaseMast_Quat WHERE nUcode = @vnUcode
    SET @vcPartyName = ''
    SELECT @vcPartyName = isnull(cPartyName, '') FROM GenPartyInfo WHERE nPartyCode = @vnPartyCode
    SET @vcContPerson = ''
    SELECT @vcContPerson = isnull(cContName, '') FROM GenPartyContact WHERE nPContCode = @vnContCode
    SELECT @vcSaleExec = cExecutiveName FROM Gen_SalesExecutive WHERE nUcode = @vnSalesExec
    SELECT @vcPayMode = cPayMode FROM Gen_PayMode WHERE nUcode = @vnPayMode
    SELECT @vnInq_CompSrno = nComp_Srno FROM Gen_SalesMast_Inq WHERE nUcode = @vnInq_No
END
GO

-- Stored procedures: sales inquiries (clsSalesInq) ------------------------------------------

-- Same pattern as PurchaseMast_Quat: @AD 0 adds (key and serial returned), @AD 1 updates,
-- @AD 2 sets the drop flag and reason only.
CREATE PROCEDURE dbo.SalesMast_Inq
    @AD int,
    @ED_YR datetime,
    @ST_YR datetime,
    @vnCompCode int,
    @vnPartyCode float,
    @vnSale_Exec float,
    @vnMedia int,
    @vnContCode float,
    @vdDate datetime,
    @vcRef_no varchar(50),
    @vcRefrence varchar(50),
    @vcComment varchar(1000),
    @vnUcode float,
    @vnComp_Srno float,
    @vcComp_srno varchar(50),
    @vcDele_Place varchar(50),
    @vnUcode_OUT float OUTPUT,
    @vnComp_srno_OUT float OUTPUT,
    @vnDropDown int,
    @vnDropDownReson float
AS
BEGIN
    DECLARE @vnSrNo int
    IF @AD = 0
    BEGIN
        SELECT @vnUcode_OUT = isnull(max(nUcode), 0) + 1 FROM Gen_SalesMast_Inq
        SELECT @vnSrNo = isnull(max(nComp_Srno), 0) + 1 FROM Gen_SalesMast_Inq
        WHERE nCompCode = @vnCompCode AND dDate >= @ST_YR AND dDate <= @ED_YR
        INSERT INTO Gen_SalesMast_Inq (nUcode, nComp_Srno, cComp_srno, dDate, cRef_no, cRefrence,
            cComment, nPartyCode, nContCode, nSale_Exec, nMedia, cDele_Place, nCompCode,
            nDropDown, nDropDownReson)
        VALUES (@vnUcode_OUT, @vnSrNo, convert(varchar, @vnSrNo), @vdDate, @vcRef_no, @vcRefrence,
            @vcComment, @vnPartyCode, @vnContCode, @vnSale_Exec, @vnMedia, @vcDele_Place, @vnCompCode,
            @vnDropDown, @vnDropDownReson)
        SET @vnComp_srno_OUT = @vnSrNo
        RETURN
    END
    IF @AD = 1
    BEGIN
        UPDATE Gen_SalesMast_Inq SET dDate = @vdDate, cRef_no = @vcRef_no, cRefrence = @vcRefrence,
            cComment = @vcComment, nPartyCode = @vnPartyCode, nContCode = @vnContCode,
            nSale_Exec = @vnSale_Exec, nMedia = @vnMedia, cDele_Place = @vcDele_Place,
            nCompCode = @vnCompCode, nDropDown = @vnDropDown, nDropDownReson = @vnDropDownReson
        WHERE nUcode = @vnUcode
    END
    ELSE
    BEGIN
        UPDATE Gen_SalesMast_Inq SET nDropDown = @vnDropDown, nDropDownReson = @vnDropDownReson
        WHERE nUcode = @vnUcode
    END
    SET @vnUcode_OUT = @vnUcode
    SELECT @vnComp_srno_OUT = nComp_Srno FROM Gen_SalesMast_Inq WHERE nUcode = @vnUcode
END
GO

-- One line of inquiry @vnInqNo (the inquiry lines a purchase order can take over).
CREATE PROCEDURE dbo.SalesItem_Inq
    @AD int,
    @vnIt_Code float,
    @vcIt_Desc varchar(500),
    @vnIt_Qty float,
    @vnCompCode int,
    @vnInqNo float,
    @vnUcode float
AS
BEGIN
    INSERT INTO Gen_PurchaseItem_Inq (nInqNo, nIt_Code, cIt_Desc, nIt_Qty)
    VALUES (@vnInqNo, @vnIt_Code, @vcIt_Desc, @vnIt_Qty)
END
GO

CREATE PROCEDURE dbo.Delete_SalesItem_Inq
    @vnUcode float
AS
BEGIN
    DELETE FROM Gen_PurchaseItem_Inq WHERE nInqNo = @vnUcode
END
GO

-- One inquiry header as output parameters. There is no media master: @vcMedia is empty.
CREATE PROCEDURE dbo.Send_SalesMast_Inq
    @vnUcode float,
    @vnComp_Srno float OUTPUT,
    @vcComp_srno varchar(50) OUTPUT,
    @vdDate datetime OUTPUT,
    @vcRef_no varchar(50) OUTPUT,
    @vnPartyCode float OUTPUT,
    @vnContCode float OUTPUT,
    @vcComment varchar(50) OUTPUT,
    @vcDele_Place varchar(50) OUTPUT,
    @vcRefrence varchar(50) OUTPUT,
    @vnCompCode float OUTPUT,
    @vnMedia_Code int OUTPUT,
    @vnSales_exec float OUTPUT,
    @vcPartyName varchar(50) OUTPUT,
    @vcContPerson varchar(50) OUTPUT,
    @vcMedia varchar(50) OUTPUT,
    @vcSaleExec varchar(50) OUTPUT,
    @vnDropDown int OUTPUT,
    @vnDropDownReson float OUTPUT
AS
BEGIN
    SELECT @vnComp_Srno = isnull(nComp_Srno, 0), @vcComp_srno = isnull(cComp_srno, ''),
        @vdDate = dDate, @vcRef_no = isnull(cRef_no, ''),
        @vnPartyCode = isnull(nPartyCode, 0), @vnContCode = isnull(nContCode, 0),
        @vcComment = isnull(cComment, ''), @vcDele_Place = isnull(cDele_Place, ''),
        @vcRefrence = isnull(cRefrence, ''), @vnCompCode = isnull(nCompCode, 0),
        @vnMedia_Code = isnull(nMedia, 0), @vnSales_exec = isnull(nSale_Exec, 0),
        @vnDropDown = isnull(nDropDown, 0), @vnDropDownReson = isnull(nDropDownReson, 0)
    FROM Gen_SalesMast_Inq WHERE nUcode = @vnUcode
    SET @vcPartyName = ''
    SELECT @vcPartyName = isnull(cPartyName, '') FROM GenPartyInfo WHERE nPartyCode = @vnPartyCode
    SET @vcContPerson = ''
    SELECT @vcContPerson = isnull(cContName, '') FROM GenPartyContact WHERE nPContCode = @vnContCode
    SET @vcMedia = ''
    SELECT @vcSaleExec = cExecutiveName FROM Gen_SalesExecutive WHERE nUcode = @vnSales_exec
END
GO

-- Stored procedures: production orders (clsProduction) -------------------------------------

-- @AD 0 adds an order under the next free key (returned in @vnUcode_OUT) with the next
-- company serial within @ST_YR..@ED_YR; @AD 1 updates order @vnUcode (its serial and
-- reference stay as they were given at creation).
CREATE PROCEDURE dbo.ProductionMast_Pro
    @AD int,
    @ST_YR datetime,
    @ED_YR datetime,
    @vnUcode float,
    @vnQuat_no float,
    @vnInd_no float,
    @vdDate datetime,
    @vcRef_no varchar(50),
    @vcDel_Place varchar(50),
    @vcComment varchar(1000),
    @vnCompCode float,
    @vnFactCode float,
    @vnComp_Srno float,
    @vcComp_Srno varchar(50),
    @vnUcode_OUT float OUTPUT
AS
BEGIN
    DECLARE @vnSrNo int
    IF @AD = 0
    BEGIN
        SELECT @vnUcode_OUT = isnull(max(nUcode), 0) + 1 FROM Gen_ProductionMast_Pro
        SELECT @vnSrNo = isnull(max(nComp_Srno), 0) + 1 FROM Gen_ProductionMast_Pro
        WHERE nCompCode = @vnCompCode AND dDate >= @ST_YR AND dDate <= @ED_YR
        INSERT INTO Gen_ProductionMast_Pro (nUcode, nQuat_no, nInd_no, dDate, cRef_no, cDel_Place,
            cComment, nCompCode, nFactCode, nComp_Srno, cComp_Srno)
        VALUES (@vnUcode_OUT, @vnQuat_no, @vnInd_no, @vdDate, @vcRef_no, @vcDel_Place,
            @vcComment, @vnCompCode, @vnFactCode, @vnSrNo, convert(varchar, @vnSrNo))
    END
    ELSE
    BEGIN
        UPDATE Gen_ProductionMast_Pro SET nQuat_no = @vnQuat_no, nInd_no = @vnInd_no,
            dDate = @vdDate, cDel_Place = @vcDel_Place, cComment = @vcComment,
            nCompCode = @vnCompCode, nFactCode = @vnFactCode
        WHERE nUcode = @vnUcode
        SET @vnUcode_OUT = @vnUcode
    END
END
GO

-- @AD 0 adds a line to order @vnProOrd_No, @AD 1 updates line @vnUcode, @AD 4 sets the
-- round-off mark of line @vnUcode.
CREATE PROCEDURE dbo.ProductionItem_Pro
    @AD int,
    @vnUcode float,
    @vnItCode float,
    @vnQty float,
    @vnSendQty float,
    @vcItDesc varchar(50),
    @vnCompCode float,
    @vnFactCode float,
    @vnComp_Srno float,
    @vnRound float,
    @vnProOrd_No float,
    @vnInd_No int
AS
BEGIN
    DECLARE @vnCode float
    IF @AD = 0
    BEGIN
        SELECT @vnCode = isnull(max(nUcode), 0) + 1 FROM Gen_ProductionItem_Pro
        INSERT INTO Gen_ProductionItem_Pro (nUcode, nProOrd_No, nItCode, cItDesc, nQty, nSendQty,
            nRound, nFactCode, nCompCode, nComp_Srno, nInd_No)
        VALUES (@vnCode, @vnProOrd_No, @vnItCode, @vcItDesc, @vnQty, @vnSendQty,
            @vnRound, @vnFactCode, @vnCompCode, @vnComp_Srno, @vnInd_No)
        RETURN
    END
    IF @AD = 4
    BEGIN
        UPDATE Gen_ProductionItem_Pro SET nRound = @vnRound WHERE nUcode = @vnUcode
        RETURN
    END
    UPDATE Gen_ProductionItem_Pro SET nProOrd_No = @vnProOrd_No, nItCode = @vnItCode,
        cItDesc = @vcItDesc, nQty = @vnQty, nSendQty = @vnSendQty, nRound = @vnRound,
        nFactCode = @vnFactCode, nCompCode = @vnCompCode, nInd_No = @vnInd_No
    WHERE nUcode = @vnUcode
END
GO

-- @AD 0 adds a material line of order @vnProNo under the next free key (returned in
-- @vnUcode_Out); @AD 1 updates line @vnUcode. The issued quantity is kept in nIssue and
-- nQtyFinal (the order screen reads it back from nQtyFinal).
CREATE PROCEDURE dbo.Material_Information
    @AD int,
    @vnUcode float,
    @vnProNo float,
    @vnItCode float,
    @vnIt_MCode float,
    @vnQty float,
    @vnIssue float,
    @vdDate datetime,
    @nProceeCode bigint,
    @nJob int,
    @vnUcode_Out float OUTPUT,
    @nAlterProcessCode bigint,
    @nAlterItemCode float
AS
BEGIN
    IF @AD = 0
    BEGIN
        SELECT @vnUcode_Out = isnull(max(nUcode), 0) + 1 FROM Gen_MatInfo
        INSERT INTO Gen_MatInfo (nUcode, nProNo, nItCode, nIt_MCode, nQty, dDate, nQtyFinal, nIssue,
            nJob, nProceeCode, nAlterProcessCode, nAlterItemCode, nDel)
        VALUES (@vnUcode_Out, @vnProNo, @vnItCode, @vnIt_MCode, @vnQty, @vdDate, @vnIssue, @vnIssue,
            @nJob, @nProceeCode, @nAlterProcessCode, @nAlterItemCode, 0)
    END
    ELSE
    BEGIN
        UPDATE Gen_MatInfo SET nProNo = @vnProNo, nItCode = @vnItCode, nIt_MCode = @vnIt_MCode,
            nQty = @vnQty, dDate = @vdDate, nQtyFinal = @vnIssue, nIssue = @vnIssue,
            nJob = @nJob, nProceeCode = @nProceeCode, nAlterProcessCode = @nAlterProcessCode,
            nAlterItemCode = @nAlterItemCode
        WHERE nUcode = @vnUcode
        SET @vnUcode_Out = @vnUcode
    END
END
GO

-- Lowers the issued quantity of a material line of order @vnPRONO by @vnIssueMin.
CREATE PROCEDURE dbo.EDIT_MATINFO_FOR_ROUNDOFF
    @vnItCode float,
    @vnIt_MCode float,
    @vnIssueMin float,
    @vnPRONO float,
    @vnCompCode int
AS
BEGIN
    UPDATE Gen_MatInfo SET nIssue = isnull(nIssue, 0) - @vnIssueMin,
        nQtyFinal = isnull(nQtyFinal, 0) - @vnIssueMin
    WHERE nProNo = @vnPRONO AND nItCode = @vnItCode AND nIt_MCode = @vnIt_MCode
END
GO

-- One order header as output parameters, with its factory's name.
CREATE PROCEDURE dbo.Send_ProductionMast_Pro
    @vnUcode float,
    @vnCompCode float,
    @vnQuat_no float OUTPUT,
    @vnInd_no float OUTPUT,
    @vdDate datetime OUTPUT,
    @vcRef_no varchar(50) OUTPUT,
    @vcDel_Place varchar(50) OUTPUT,
    @vcComment varchar(50) OUTPUT,
    @vnFactCode float OUTPUT,
    @vnComp_Srno float OUTPUT,
    @vcComp_Srno varchar(50) OUTPUT,
    @vcFactName varchar(50) OUTPUT
AS
BEGIN
    SELECT @vnQuat_no = isnull(nQuat_no, 0), @vnInd_no = isnull(nInd_no, 0), @vdDate = dDate,
        @vcRef_no = isnull(cRef_no, ''), @vcDel_Place = isnull(cDel_Place, ''),
        @vcComment = isnull(cComment, ''), @vnFactCode = isnull(nFactCode, 0),
        @vnComp_Srno = isnull(nComp_Srno, 0), @vcComp_Srno = isnull(cComp_Srno, '')
    FROM Gen_ProductionMast_Pro WHERE nUcode = @vnUcode
    SET @vcFactName = ''
    SELECT @vcFactName = isnull(cFactName, '') FROM GenFactoryMaster WHERE nUCode = @vnFactCode
END
GO

-- Factories of company @vnCompCode whose name begins with @vcFactName; the outputs name the
-- exact match, if any.
CREATE PROCEDURE dbo.Factory_GetName
    @vcFactName varchar(50),
    @vnCompCode float,
    @vcFactName_out varchar(50) OUTPUT,
    @vnFactCode_out float OUTPUT
AS
BEGIN
    SET @vcFactName_out = ''
    SET @vnFactCode_out = 0
    SELECT @vcFactName_out = cFactName, @vnFactCode_out = nUCode FROM GenFactoryMaster
    WHERE nCompCode = @vnCompCode AND cFactName = @vcFactName
    SELECT nUCode, cFactName FROM GenFactoryMaster
    WHERE nCompCode = @vnCompCode AND cFactName LIKE @vcFactName + '%'
    ORDER BY cFactName
END
GO

-- Stored procedures: godown movements and stock (clsGodown, clsUpdateStock_Godown, clsProduction)

-- @vnAD 0 (or a movement code of 0) adds a movement under the next free key; @vnAD 1 with a
-- code updates movement @vnUcode.
CREATE PROCEDURE dbo.AddEditGodown_Trn
    @vnAD int,
    @vnUcode float,
    @vnGDCode float,
    @vnCompCode float,
    @vnQty float,
    @vnType int,
    @vnOrderNo float,
    @vnItCode float,
    @vnRackCode float,
    @dDate datetime
AS
BEGIN
    DECLARE @vnCode float
    IF @vnAD = 0 OR isnull(@vnUcode, 0) = 0
    BEGIN
        SELECT @vnCode = isnull(max(nUcode), 0) + 1 FROM GenGodown_Trn
        INSERT INTO GenGodown_Trn (nUcode, nGDCode, nCompCode, nQty, nType, nOrderNo, nItCode,
            nRackCode, dDate)
        VALUES (@vnCode, @vnGDCode, @vnCompCode, @vnQty, @vnType, @vnOrderNo, @vnItCode,
            @vnRackCode, @dDate)
    END
    ELSE
    BEGIN
        UPDATE GenGodown_Trn SET nGDCode = @vnGDCode, nCompCode = @vnCompCode, nQty = @vnQty,
            nType = @vnType, nOrderNo = @vnOrderNo, nItCode = @vnItCode, nRackCode = @vnRackCode,
            dDate = @dDate
        WHERE nUcode = @vnUcode
    END
END
GO

-- Adds @vfQty to the stock of an item in a godown and rack (@AD 1: an edit, the earlier
-- quantity @vfold_Qty is taken off first). A missing stock row is created.
CREATE PROCEDURE dbo.Update_Stock
    @AD int,
    @vnItCode float,
    @vnCompCode int,
    @vnGodCode int,
    @vnRackCode float,
    @vnOpbal float,
    @vfQty float,
    @vfold_Qty float
AS
BEGIN
    DECLARE @vnRows int
    DECLARE @vfChange float
    SET @vfChange = isnull(@vfQty, 0)
    IF @AD = 1
        SET @vfChange = @vfChange - isnull(@vfold_Qty, 0)
    SELECT @vnRows = count(*) FROM GenItemStock
    WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
    IF @vnRows = 0
        INSERT INTO GenItemStock (nItCode, nCompCode, nGodCode, nRackCode, fOpbal, fQty)
        VALUES (@vnItCode, @vnCompCode, @vnGodCode, @vnRackCode, isnull(@vnOpbal, 0), @vfChange)
    ELSE
        UPDATE GenItemStock SET fQty = isnull(fQty, 0) + @vfChange
        WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
END
GO

-- Takes @vfQty off the stock of an item in a godown and rack (@AD 1: an edit, the earlier
-- quantity @vfold_Qty is put back first). A missing stock row is created.
CREATE PROCEDURE dbo.Update_Stock_Minus
    @AD int,
    @vnItCode float,
    @vnCompCode int,
    @vnGodCode int,
    @vnRackCode float,
    @vnOpbal float,
    @vfQty float,
    @vfold_Qty float
AS
BEGIN
    DECLARE @vnRows int
    DECLARE @vfChange float
    SET @vfChange = 0 - isnull(@vfQty, 0)
    IF @AD = 1
        SET @vfChange = @vfChange + isnull(@vfold_Qty, 0)
    SELECT @vnRows = count(*) FROM GenItemStock
    WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
    IF @vnRows = 0
        INSERT INTO GenItemStock (nItCode, nCompCode, nGodCode, nRackCode, fOpbal, fQty)
        VALUES (@vnItCode, @vnCompCode, @vnGodCode, @vnRackCode, isnull(@vnOpbal, 0), @vfChange)
    ELSE
        UPDATE GenItemStock SET fQty = isnull(fQty, 0) + @vfChange
        WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
END
GO

-- Material issued to production leaves the stock: @vfQty is taken off (@AD 1: an edit, the
-- earlier quantity @vfold_Qty is put back first). A missing stock row is created.
CREATE PROCEDURE dbo.Update_Stock_Production
    @AD int,
    @vnItCode float,
    @vnCompCode int,
    @vnGodCode int,
    @vnRackCode int,
    @vfQty float,
    @vfold_Qty float
AS
BEGIN
    DECLARE @vnRows int
    DECLARE @vfChange float
    SET @vfChange = 0 - isnull(@vfQty, 0)
    IF @AD = 1
        SET @vfChange = @vfChange + isnull(@vfold_Qty, 0)
    SELECT @vnRows = count(*) FROM GenItemStock
    WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
    IF @vnRows = 0
        INSERT INTO GenItemStock (nItCode, nCompCode, nGodCode, nRackCode, fOpbal, fQty)
        VALUES (@vnItCode, @vnCompCode, @vnGodCode, @vnRackCode, 0, @vfChange)
    ELSE
        UPDATE GenItemStock SET fQty = isnull(fQty, 0) + @vfChange
        WHERE nItCode = @vnItCode AND nCompCode = @vnCompCode AND nGodCode = @vnGodCode AND nRackCode = @vnRackCode
END
GO
