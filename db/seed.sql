-- db/seed.sql: the rows a first start and the jobs need that no screen of the program creates.
-- Loaded after db/schema.sql into a fresh BusinessMaster database.
-- No menu and no rights rows: frmMain writes those itself (GenCALDEZOMenu, GenTortaLioUserRights).

-- One active sale store (nActive 0 = active; code 0 is the screens' own "-NA-" entry).
INSERT INTO GenSalesStore (nSellStore, cSellStoreName, nActive, nCompCode) VALUES (1, 'Main Counter', 0, 1)
GO

-- The login user admin / admin (nUserID 1 from the identity; nActive 0 = active), store 1, company 1, year 1.
INSERT INTO Gen_TortaLioUser (cUserName, cPassWord, nActive, nStore, nCompCode, nYcode) VALUES ('admin', 'admin', 0, 1, 1, 1)
GO

-- Accounting year 1 (the user's nYcode): 1 April 2026 to 31 March 2027.
INSERT INTO TortaLiocurrent_year (nYcode, dSt_date, dEd_date, nfrz, cyearName) VALUES (1, '2026-04-01', '2027-03-31', 0, '2026-27')
GO

-- The settings row: items chosen through the pickers (not typed by code), touch screen, KOT per
-- store, KOT printed, no cash count, serials over the accounting year from 1, tax mode 0.
INSERT INTO GenGeneralFunction (nGenCode, nCodeName, nScreen, nItem, nNoKOT, nDeno, nResetSrNo, nTaxMode, nSrNoFrom) VALUES (1, 0, 1, 0, 0, 0, 0, 0, 1)
GO

-- Sale (payment) types as frmCashCard writes them into Gen_AGInvMast.nInvType.
INSERT INTO Gen_TortaLioType (nInvType, cInvType) VALUES (1, 'CASH')
INSERT INTO Gen_TortaLioType (nInvType, cInvType) VALUES (2, 'CARD')
INSERT INTO Gen_TortaLioType (nInvType, cInvType) VALUES (3, 'ON CREDIT')
INSERT INTO Gen_TortaLioType (nInvType, cInvType) VALUES (4, 'PayTM')
INSERT INTO Gen_TortaLioType (nInvType, cInvType) VALUES (5, 'COUPON')
GO

-- The first discount row is the invoice screens' "no discount" entry.
INSERT INTO GenAGDisc (cDiscName, nDiscPer, nDiscType, nDiscAmt) VALUES ('No Discount', 0, 0, 0)
GO

-- The VAT settings row read by new invoices.
INSERT INTO GenTortaLioCompInfo (nVat, nAVat, cVatName, cAVatName) VALUES (0, 0, 'VAT', 'Add. VAT')
GO

-- Restaurant tables 1..15 (buttons tbl1..tbl15 of the table screen).
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (1, 'Table 1')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (2, 'Table 2')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (3, 'Table 3')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (4, 'Table 4')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (5, 'Table 5')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (6, 'Table 6')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (7, 'Table 7')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (8, 'Table 8')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (9, 'Table 9')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (10, 'Table 10')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (11, 'Table 11')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (12, 'Table 12')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (13, 'Table 13')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (14, 'Table 14')
INSERT INTO GenAGTable (nTableCode, cTableName) VALUES (15, 'Table 15')
GO

-- The production order screen needs a factory of the company.
INSERT INTO GenFactoryMaster (nUCode, cFactName, nCompCode) VALUES (1, 'Kitchen', 1)
GO

-- A tax (5 % on the amount, no formula) and a tax group holding it, for the purchase screens.
INSERT INTO GenTaxMast (ntaxcode, cTaxName, fTaxRate, nCollect, cFormToCollect, cFormula, nIsVat, fTaxAmt, nType, nIsOutState, nCreditAvail) VALUES (1, 'GST 5%', 5, 0, '', '', 0, 0, 0, 0, 0)
INSERT INTO GenTaxGroupMaster (nUCode, cGroupName, nDefPur, nDefSal, nDefSub) VALUES (1, 'GST 5%', 1, 1, 0)
INSERT INTO GenTaxGroupItem (nUCode, nMastcode, nTaxCode, nPer, nSrNo) VALUES (1, 1, 1, 5, 1)
GO

-- Cash denominations for the cash-count screens.
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('2000', 2000, 1, 1)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('500', 500, 1, 2)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('200', 200, 1, 3)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('100', 100, 1, 4)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('50', 50, 1, 5)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('20', 20, 1, 6)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('10', 10, 1, 7)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('5', 5, 1, 8)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('2', 2, 1, 9)
INSERT INTO GenDenomation (cDesc, nAmt, nActive, nSrNo) VALUES ('1', 1, 1, 10)
GO

-- The pay mode frmMain writes when it creates Gen_PayMode itself; schema.sql creates that
-- table, so the row comes from here.
INSERT INTO Gen_PayMode (cPayMode) VALUES ('Days')
GO
