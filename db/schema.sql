-- Schema of the restaurant manager's database "dbo", in MariaDB's dialect, loaded under
-- sql_mode MSSQL by stubs/start-db.sh (which stands in for SQL Server).
-- Types: auto-increment keys are bigint (MariaDB has no decimal identity), money = decimal(19,4),
-- smallmoney = decimal(10,4). Flag 0 = active, 1 = inactive.

-- T-SQL functions MariaDB lacks
CREATE FUNCTION getdate() RETURNS datetime NOT DETERMINISTIC RETURN now();
CREATE FUNCTION scope_identity() RETURNS decimal(38,0) NOT DETERMINISTIC RETURN last_insert_id();

-- Masters
CREATE TABLE tblcompanymst (
  companyCode varchar(50) NOT NULL PRIMARY KEY,
  companyName varchar(100),
  Flag varchar(1) DEFAULT '0'
);
CREATE TABLE tbllocmst (
  Loccode varchar(50) NOT NULL PRIMARY KEY,
  locname varchar(100),
  Flag varchar(1) DEFAULT '0',
  TinNo varchar(50),
  Address1 varchar(255),
  Address2 varchar(255),
  City varchar(50),
  State varchar(50),
  Pincode varchar(20),
  Ph varchar(50),
  EmailID varchar(100),
  LoccTag varchar(50),
  CompanyCode varchar(50),
  Regkey decimal(18,0)
);
CREATE TABLE tblflagmst (
  FlagID decimal(1,0) NOT NULL PRIMARY KEY,
  FlagName varchar(50)
);
CREATE TABLE tblpaymode (
  paymode decimal(1,0) NOT NULL PRIMARY KEY,
  PaymodeName varchar(50)
);
CREATE TABLE TBLUSERMST (
  USERID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  USERNAME varchar(50),
  companycode decimal(18,0),
  loccode decimal(18,0),
  Flag decimal(18,0),
  USERPOWER decimal(18,0),
  PWDSALT varchar(100)
);
CREATE TABLE tblloctblmst (
  tblid bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tblname varchar(100),
  Flag decimal(1,0),
  loccode decimal(18,0)
);
CREATE TABLE tblcategorymst (
  SID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CategoryName varchar(100),
  Flag decimal(1,0)
);
CREATE TABLE Tbltaxmst (
  TaxDesc varchar(100),
  TaxRate decimal(10,4),
  TaxCode bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Flag decimal(1,0)
);
CREATE TABLE tblproductmst (
  ProductCode bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ProductName varchar(100),
  TaxCode decimal(18,0),
  Flag decimal(1,0),
  Rate decimal(10,4)
);
CREATE TABLE tblstockitemmst (
  Itemcode bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Itemname varchar(100),
  Flag decimal(18,0),
  Mininvlevel decimal(18,0),
  UOM varchar(50),
  itemcategory varchar(50)
);
CREATE TABLE tblingredidtls (
  productcode decimal(18,0),
  itemcode decimal(18,0),
  qty decimal(18,3),
  uom varchar(50)
);
CREATE TABLE TBLKITCHENITEMS (
  itemcode bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  itemname varchar(100),
  flag decimal(1,0)
);
CREATE TABLE TBLSUPPLIERMST (
  SUPPLIERID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SUPPLIERNAME varchar(100),
  FLAG decimal(1,0),
  MOBILENO decimal(18,0)
);
CREATE TABLE tblvendormst (
  vendorID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendorname varchar(100),
  Address varchar(255),
  loccode decimal(18,0),
  companycode decimal(18,0),
  Flag decimal(1,0)
);
CREATE TABLE tblcustomermst (
  CUSTOMERID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CustomerName varchar(100),
  Ph1 varchar(50), ph2 varchar(50), ph3 varchar(50), ph4 varchar(50), ph5 varchar(50),
  Addressline1 varchar(255), Addressline2 varchar(255), Addressline3 varchar(255),
  City varchar(50), District varchar(50), State varchar(50), Pin varchar(20),
  Daddressline1 varchar(255), Daddressline2 varchar(255), Daddressline3 varchar(255),
  Dcity varchar(50), Ddistrict varchar(50), Dstate varchar(50), Dpin varchar(20),
  Remark varchar(255),
  Flag decimal(1,0),
  loccode varchar(50),
  companycode varchar(50)
);
CREATE TABLE tblseedmst (
  Doctype varchar(50),
  LastNO decimal(18,0),
  Sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Flag decimal(1,0)
);
-- incoming calls (caller ID) and the customers' calls
CREATE TABLE tblphlog (
  Sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PhoneNumber varchar(50),
  isRead decimal(18,0),
  logdt datetime,
  Loccode decimal(18,0)
);
CREATE TABLE tblcustomersphlog (
  Sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CustomerID decimal(18,0),
  PhoneNumber varchar(50),
  logdt datetime
);

-- KOTs (kitchen order tickets) of the tables
CREATE TABLE tblkotmst (
  kotno varchar(50) NOT NULL PRIMARY KEY,
  kotdt datetime,
  userid decimal(18,0),
  tblid decimal(18,0),
  flag decimal(1,0)
);
CREATE TABLE tblkotdtls (
  kotno varchar(50),
  productcode decimal(18,0),
  qty decimal(18,2),
  rate decimal(19,4),
  discount decimal(19,4),
  amount decimal(19,4),
  taxcode decimal(18,0),
  flag decimal(1,0),
  taxrate decimal(19,4),
  taxamount decimal(19,4),
  sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  markedforDEL decimal(1,0)
);
CREATE TABLE tblkotflow (
  kotno varchar(50),
  flowcode decimal(18,0)
);

-- Orders and bills
CREATE TABLE tblordermst (
  OrderNo bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Orderdt datetime,
  customerID decimal(18,0),
  Flag decimal(1,0),
  USERID decimal(9,0),
  SupplierID decimal(9,0),
  OrderType decimal(1,0),
  COMPANYCODE varchar(50),
  LOCCODE varchar(50),
  Billed decimal(1,0),
  paymode decimal(1,0),
  REFDOCNO decimal(18,0),
  BillNo decimal(18,0),
  Billdt datetime,
  delcharges decimal(19,4),
  Excharges decimal(19,4),
  GrandTotal decimal(19,4),
  OsAmount decimal(19,4),
  tblid decimal(18,0)
);
CREATE TABLE tblorderdtls (
  OrderNo decimal(18,0),
  Productcode decimal(18,0),
  Qty decimal(18,2),
  Rate decimal(19,4),
  discount decimal(19,4),
  amount decimal(19,4),
  taxcode decimal(18,0),
  taxrate decimal(19,4),
  sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  flag decimal(1,0),
  Billed decimal(1,0),
  TaxAmount decimal(19,4)
);
CREATE TABLE TMP_TBLORDERDTLS (
  ORDERNO decimal(18,0),
  PRODUCTCODE decimal(18,0),
  QTY decimal(18,2),
  RATE decimal(10,4),
  DISCOUNT decimal(10,4),
  AMOUNT decimal(19,4),
  TAXCODE decimal(18,0),
  TAXRATE decimal(19,4),
  SNO bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Flag decimal(1,0),
  Taxamount decimal(19,4)
);
CREATE TABLE TMP_editTBLORDERDTLS (
  ORDERNO decimal(18,0),
  PRODUCTCODE decimal(18,0),
  QTY decimal(18,2),
  RATE decimal(10,4),
  DISCOUNT decimal(10,4),
  AMOUNT decimal(19,4),
  TAXCODE decimal(18,0),
  TAXRATE decimal(19,4),
  SNO bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Flag decimal(1,0),
  Taxamount decimal(19,4)
);
CREATE TABLE tblcancelledlog (
  BillNo decimal(18,0),
  cancelleddt datetime,
  CancelledBy decimal(18,0),
  Sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CancelledAmount decimal(19,4)
);
CREATE TABLE TBLDELLOG (
  Sno bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  OrderNo decimal(18,0),
  Deldt datetime,
  DeletedBy decimal(18,0)
);
CREATE TABLE tmp_tblcashmst (
  seed decimal(18,0),
  amount decimal(19,4),
  billno decimal(18,0)
);

-- Purchases and stock
CREATE TABLE tblpurchasemst (
  PurchaseID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Purchasedt datetime,
  docdt datetime,
  loccode decimal(18,0),
  companycode decimal(18,0),
  Flag decimal(18,0),
  vendorId decimal(18,0),
  Userid decimal(18,0),
  Remark varchar(100),
  Paid decimal(19,4),
  Balance decimal(19,4),
  Amount decimal(19,4)
);
CREATE TABLE tblpurchasemst_DELETED (
  PurchaseID decimal(18,0) NOT NULL PRIMARY KEY,
  Purchasedt datetime,
  docdt datetime,
  loccode decimal(18,0),
  companycode decimal(18,0),
  Flag decimal(18,0),
  vendorId decimal(18,0),
  Userid decimal(18,0),
  Remark varchar(100),
  Paid decimal(19,4),
  Balance decimal(19,4),
  Amount decimal(19,4)
);
CREATE TABLE tblpurchasedtls (
  SID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Itemcode decimal(18,0),
  Qty decimal(18,3),
  Rate decimal(19,4),
  UOM varchar(50),
  Amount decimal(19,4),
  PURCHASEID decimal(18,0)
);
CREATE TABLE tblpurchasedtls_DELETED (
  SID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Itemcode decimal(18,0),
  Qty decimal(18,3),
  Rate decimal(19,4),
  UOM varchar(50),
  Amount decimal(19,4),
  PURCHASEID decimal(18,0)
);
CREATE TABLE tblstockledger (
  Itemcode decimal(18,0),
  qtyin decimal(18,2),
  QtyOut decimal(18,2),
  flag decimal(1,0),
  SID bigint NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Companycode decimal(18,0),
  Loccode decimal(18,0),
  DocrefNo decimal(18,0),
  DocRefType varchar(50),
  DocType varchar(50),
  DOCDT datetime
);

-- Seed rows a job cannot start without
INSERT INTO tblcompanymst (companyCode, companyName, Flag) VALUES ('1', 'My Restaurant', '0');
INSERT INTO tbllocmst (Loccode, locname, Flag, Address1, City, CompanyCode) VALUES ('1', 'Main', '0', '', '', '1');
-- the super user admin, password admin; PWDSALT holds it salted and hashed, as newuser stores it
INSERT INTO TBLUSERMST (USERNAME, companycode, loccode, Flag, USERPOWER, PWDSALT) VALUES ('admin', 1, 1, 0, 200, 'yy696G2e6tH5GrjVgoYN6g==:wGW0pblpAfntqudSawWsyiPVVOPlkQc5i2YE91YHYVs=');
INSERT INTO tblflagmst (FlagID, FlagName) VALUES (0, 'Active'), (1, 'Inactive');
INSERT INTO tblpaymode (paymode, PaymodeName) VALUES (1, 'Cash'), (2, 'Card'), (3, 'Credit');
INSERT INTO tblseedmst (Doctype, LastNO, Flag) VALUES ('TMP_ORD', 1, 0), ('BILL', 1, 0);

-- Views. Orders: Flag 0 = valid, 1 = cancelled; Billed 1 = invoiced (BillNo, Billdt set).
-- Order lines (tblorderdtls.OrderNo) carry tblordermst.OrderNo; the edit copy
-- (TMP_editTBLORDERDTLS.ORDERNO) carries the order's REFDOCNO, as frmorder.vb reads it.
CREATE VIEW vw_product AS
SELECT p.ProductCode, p.ProductName, p.Rate, t.TaxRate, p.TaxCode, p.Flag
FROM tblproductmst p LEFT JOIN Tbltaxmst t ON t.TaxCode = p.TaxCode;

CREATE VIEW vw_stockitems AS
SELECT s.Itemcode, s.Itemname, s.UOM, s.Flag, c.CategoryName, s.Mininvlevel, s.itemcategory
FROM tblstockitemmst s LEFT JOIN tblcategorymst c ON c.SID = s.itemcategory;

CREATE VIEW vw_tblingredidtls AS
SELECT i.productcode AS ProductCode, p.ProductName, i.itemcode AS Itemcode, s.Itemname, i.qty, i.uom, s.Itemcode AS Expr1
FROM tblingredidtls i LEFT JOIN tblproductmst p ON p.ProductCode = i.productcode
LEFT JOIN tblstockitemmst s ON s.Itemcode = i.itemcode;

CREATE VIEW vw_customermst AS SELECT * FROM tblcustomermst;

CREATE VIEW VW_CUSTOMERDTL AS
SELECT c.*,
 (SELECT count(*) FROM tblordermst o WHERE o.customerID = c.CUSTOMERID) AS PlacedOrders,
 (SELECT count(*) FROM tblordermst o WHERE o.customerID = c.CUSTOMERID AND o.Flag = 1) AS CancelledOrders,
 (SELECT coalesce(sum(o.GrandTotal), 0) FROM tblordermst o WHERE o.customerID = c.CUSTOMERID AND o.Billed = 1 AND o.Flag = 0) AS Sales
FROM tblcustomermst c;

CREATE VIEW vw_topmostcustomers AS
SELECT c.CUSTOMERID AS customerid, c.CustomerName, coalesce(sum(o.GrandTotal), 0) AS Sales
FROM tblcustomermst c LEFT JOIN tblordermst o ON o.customerID = c.CUSTOMERID AND o.Billed = 1 AND o.Flag = 0
GROUP BY c.CUSTOMERID, c.CustomerName;

CREATE VIEW vw_customersaccbalance AS
SELECT c.CUSTOMERID AS customerid, c.CustomerName, coalesce(sum(o.OsAmount), 0) AS balance
FROM tblcustomermst c LEFT JOIN tblordermst o ON o.customerID = c.CUSTOMERID AND o.Billed = 1 AND o.Flag = 0
GROUP BY c.CUSTOMERID, c.CustomerName;

-- Tables and KOTs
CREATE VIEW VW_LOCTBLS AS
SELECT t.tblid, t.tblname, t.Flag, t.loccode, l.CompanyCode AS companyCode, l.Loccode AS Expr1
FROM tblloctblmst t JOIN tbllocmst l ON l.Loccode = t.loccode;

CREATE VIEW vw_tablebooking AS
SELECT t.tblid, t.tblname, t.Flag, t.loccode,
 coalesce((SELECT sum(d.amount) FROM tblkotdtls d JOIN tblkotmst k ON k.kotno = d.kotno
  WHERE k.tblid = t.tblid AND k.flag = 0 AND d.markedforDEL IS NULL), 0) AS Amt
FROM tblloctblmst t;

CREATE VIEW vw_kotdtls AS
SELECT d.kotno AS KOTNO, d.productcode, d.qty, d.discount, d.rate, d.amount, d.taxcode, d.flag,
 d.taxrate, d.taxamount, p.ProductName, d.markedforDEL, d.sno
FROM tblkotdtls d LEFT JOIN tblproductmst p ON p.ProductCode = d.productcode;

CREATE VIEW vw_kotnumbers AS
SELECT k.kotno AS KOTNo, k.kotdt, k.tblid, t.tblname, k.flag AS FLAG, t.loccode, l.CompanyCode AS companycode
FROM tblkotmst k JOIN tblloctblmst t ON t.tblid = k.tblid LEFT JOIN tbllocmst l ON l.Loccode = t.loccode;

CREATE VIEW vw_kotprint AS
SELECT k.kotno AS Kotno, k.kotdt, k.tblid, t.tblname, k.userid, u.USERNAME, d.productcode, p.ProductName,
 d.qty, d.rate, d.discount, d.taxrate, d.amount
FROM tblkotmst k LEFT JOIN tblloctblmst t ON t.tblid = k.tblid
LEFT JOIN TBLUSERMST u ON u.USERID = k.userid
LEFT JOIN tblkotdtls d ON d.kotno = k.kotno AND d.markedforDEL IS NULL
LEFT JOIN tblproductmst p ON p.ProductCode = d.productcode;

-- a KOT without a tblkotflow row counts as placed (flowcode 1)
CREATE VIEW vw_tblstatus AS
SELECT k.tblid, k.kotno, k.flag, coalesce(f.flowcode, 1) AS flowcode, d.productcode, p.ProductName, d.qty, d.amount
FROM tblkotmst k
LEFT JOIN (SELECT kotno, max(flowcode) AS flowcode FROM tblkotflow GROUP BY kotno) f ON f.kotno = k.kotno
LEFT JOIN tblkotdtls d ON d.kotno = k.kotno AND d.markedforDEL IS NULL
LEFT JOIN tblproductmst p ON p.ProductCode = d.productcode;

-- Orders and bills
CREATE VIEW vw_tmporderdtls AS
SELECT t.ORDERNO AS orderno, t.PRODUCTCODE AS productcode, p.ProductName, t.QTY AS Qty, t.RATE AS Rate,
 t.TAXRATE AS taxrate, t.Taxamount, t.DISCOUNT AS Discount, t.AMOUNT AS amount, t.TAXCODE AS taxcode, t.Flag, t.SNO AS sno
FROM TMP_TBLORDERDTLS t LEFT JOIN tblproductmst p ON p.ProductCode = t.PRODUCTCODE;

CREATE VIEW vw_tmporderdtls_EDITMODE AS
SELECT o.OrderNo AS orderno, t.PRODUCTCODE AS productcode, p.ProductName, t.QTY AS Qty, t.RATE AS Rate,
 t.TAXRATE AS taxrate, t.Taxamount, t.DISCOUNT AS Discount, t.AMOUNT AS amount, t.TAXCODE AS taxcode, t.Flag, t.SNO AS sno
FROM TMP_editTBLORDERDTLS t JOIN tblordermst o ON o.REFDOCNO = t.ORDERNO
LEFT JOIN tblproductmst p ON p.ProductCode = t.PRODUCTCODE;

CREATE VIEW vw_orders AS
SELECT o.OrderNo, c.CustomerName, o.Orderdt, c.Addressline1, c.Addressline2, c.Addressline3, o.Billed,
 o.COMPANYCODE, o.LOCCODE, o.Flag, o.customerID AS CUSTOMERID
FROM tblordermst o LEFT JOIN tblcustomermst c ON c.CUSTOMERID = o.customerID;

CREATE VIEW vw_invoicelist AS
SELECT o.BillNo, o.Billdt, o.GrandTotal, o.Flag, c.CustomerName, c.Addressline1 AS Add1, c.Addressline2 AS Add2,
 c.Addressline3 AS Add3, o.customerID, o.COMPANYCODE, o.LOCCODE, t.tblname, o.OrderNo
FROM tblordermst o LEFT JOIN tblcustomermst c ON c.CUSTOMERID = o.customerID
LEFT JOIN tblloctblmst t ON t.tblid = o.tblid
WHERE o.Billed = 1;

-- every order: the bill (printBill) reads it by BillNo, the delivery challan (frmchallan) by OrderNo
CREATE VIEW vw_billprinting AS
SELECT c.CUSTOMERID, c.CustomerName, c.Daddressline1, c.Daddressline2, c.Daddressline3, c.Dcity, c.Ddistrict, c.Dstate,
 c.Ph1, c.ph2, c.ph3, c.ph4, c.ph5, o.OrderNo, o.BillNo, o.Billdt, o.delcharges, o.Excharges, o.GrandTotal, o.Billed,
 d.Productcode, p.ProductName, d.Qty, d.Rate, d.discount, d.amount, d.taxrate, d.TaxAmount, o.Flag,
 date_format(o.Orderdt, '%d/%m/%Y') AS Orderdt1, l.locname, l.Address1, l.Address2, l.City, l.State, l.Ph, l.Pincode,
 l.EmailID, l.LoccTag, l.TinNo, m.companyName, date_format(o.Billdt, '%d/%m/%Y') AS Billdt1, o.COMPANYCODE, o.LOCCODE,
 f.FlagName AS FLAGSTATUS, t.tblname
FROM tblordermst o JOIN tblorderdtls d ON d.OrderNo = o.OrderNo
LEFT JOIN tblproductmst p ON p.ProductCode = d.Productcode
LEFT JOIN tblcustomermst c ON c.CUSTOMERID = o.customerID
LEFT JOIN tbllocmst l ON l.Loccode = o.LOCCODE
LEFT JOIN tblcompanymst m ON m.companyCode = o.COMPANYCODE
LEFT JOIN tblflagmst f ON f.FlagID = o.Flag
LEFT JOIN tblloctblmst t ON t.tblid = o.tblid;

CREATE VIEW vw_Billedproducts AS
SELECT o.BillNo, p.ProductName, d.Qty, d.Rate, d.discount, d.taxrate, d.amount
FROM tblordermst o JOIN tblorderdtls d ON d.OrderNo = o.OrderNo
LEFT JOIN tblproductmst p ON p.ProductCode = d.Productcode
WHERE o.Billed = 1;

CREATE VIEW vw_billedhist AS
SELECT o.customerID AS customerid, o.BillNo, o.Billdt, o.OrderNo, o.GrandTotal
FROM tblordermst o WHERE o.Billed = 1 AND o.Flag = 0;

CREATE VIEW vw_freshhist AS
SELECT o.customerID AS customerid, o.OrderNo, o.Orderdt, o.GrandTotal
FROM tblordermst o WHERE coalesce(o.Billed, 0) = 0 AND o.Flag = 0;

CREATE VIEW vw_acc_Billwiseos AS
SELECT o.BillNo, o.Billdt, o.OsAmount, o.GrandTotal, o.customerID, c.CustomerName, o.OrderNo, o.Orderdt
FROM tblordermst o LEFT JOIN tblcustomermst c ON c.CUSTOMERID = o.customerID
WHERE o.Billed = 1 AND o.Flag = 0 AND o.OsAmount > 0;

-- Sales reports: one row per billed order line
CREATE VIEW vw_salesReport AS
SELECT d.Productcode, p.ProductName, o.Billdt, o.paymode, pm.PaymodeName, o.Billed, o.Flag, o.BillNo,
 c.CUSTOMERID, c.CustomerName, c.Ph1, c.ph2, c.ph3, c.ph4, c.ph5, c.Addressline1, c.Addressline2, c.Addressline3,
 f.FlagName AS FLAGSTATUS, o.COMPANYCODE, o.LOCCODE, l.locname, l.Address1, l.Address2, l.City, o.GrandTotal
FROM tblordermst o JOIN tblorderdtls d ON d.OrderNo = o.OrderNo
LEFT JOIN tblproductmst p ON p.ProductCode = d.Productcode
LEFT JOIN tblpaymode pm ON pm.paymode = o.paymode
LEFT JOIN tblcustomermst c ON c.CUSTOMERID = o.customerID
LEFT JOIN tblflagmst f ON f.FlagID = o.Flag
LEFT JOIN tbllocmst l ON l.Loccode = o.LOCCODE
WHERE o.Billed = 1;

CREATE VIEW vw_productwiseSales AS
SELECT d.Productcode, p.ProductName, d.Qty, d.amount, o.Billdt, o.BillNo, o.customerID AS customerid, o.COMPANYCODE, o.LOCCODE
FROM tblordermst o JOIN tblorderdtls d ON d.OrderNo = o.OrderNo
LEFT JOIN tblproductmst p ON p.ProductCode = d.Productcode
WHERE o.Billed = 1 AND o.Flag = 0;

-- Purchases and stock
CREATE VIEW vw_purchaseorders AS
SELECT m.PurchaseID, m.Purchasedt, m.Flag, v.vendorname, v.Address, m.loccode, m.companycode, m.vendorId AS Expr1,
 m.Paid, m.Balance, m.Remark, u.USERNAME, m.Amount, m.docdt
FROM tblpurchasemst m LEFT JOIN tblvendormst v ON v.vendorID = m.vendorId
LEFT JOIN TBLUSERMST u ON u.USERID = m.Userid;

CREATE VIEW vw_purchasedtls AS
SELECT d.PURCHASEID AS purchaseid, d.Itemcode AS itemcode, s.Itemname AS itemname, d.Qty AS qty, d.UOM AS uom,
 d.Rate AS rate, d.Amount AS amount, d.SID
FROM tblpurchasedtls d LEFT JOIN tblstockitemmst s ON s.Itemcode = d.Itemcode;

CREATE VIEW vw_purchaseorderprint AS
SELECT m.PurchaseID, m.Purchasedt, m.docdt, cm.companyName, d.Itemcode, s.Itemname, d.Qty, d.Rate, d.UOM, d.Amount,
 u.USERNAME, m.Paid, m.Balance, m.Amount AS Total_amt, m.Flag, l.locname, l.Address1, l.Address2, l.City, l.State,
 l.Pincode, l.Ph, l.EmailID, m.Remark, v.vendorname, v.Address
FROM tblpurchasemst m JOIN tblpurchasedtls d ON d.PURCHASEID = m.PurchaseID
LEFT JOIN tblstockitemmst s ON s.Itemcode = d.Itemcode
LEFT JOIN tblvendormst v ON v.vendorID = m.vendorId
LEFT JOIN TBLUSERMST u ON u.USERID = m.Userid
LEFT JOIN tbllocmst l ON l.Loccode = m.loccode
LEFT JOIN tblcompanymst cm ON cm.companyCode = m.companycode;

-- stock status: ledger rows with flag 0 (or none) count
CREATE VIEW vw_ssr AS
SELECT s.Itemcode, s.Itemname, coalesce(sum(g.qtyin), 0) AS Inqty, coalesce(sum(g.QtyOut), 0) AS Outqty,
 coalesce(sum(g.qtyin), 0) - coalesce(sum(g.QtyOut), 0) AS closingqty
FROM tblstockitemmst s LEFT JOIN tblstockledger g ON g.Itemcode = s.Itemcode AND coalesce(g.flag, 0) = 0
GROUP BY s.Itemcode, s.Itemname;

-- Stored procedures the program calls (through SqlHelper, parameters bound by name), in MariaDB's
-- dialect. A parameter named like a column shadows it, so such columns are qualified.
-- Orders: REFDOCNO is the TMP_ORD seed a new order's lines were entered under in TMP_TBLORDERDTLS;
-- tblorderdtls.OrderNo carries tblordermst.OrderNo, TMP_editTBLORDERDTLS.ORDERNO the REFDOCNO.
DELIMITER $$

DROP PROCEDURE IF EXISTS Sp_SEEDGROWTH $$
CREATE PROCEDURE Sp_SEEDGROWTH(DOCTYPE varchar(50))
BEGIN
  UPDATE tblseedmst s SET s.LastNO = s.LastNO + 1 WHERE s.Doctype = DOCTYPE;
END $$

-- Customers (Frmcustomer through rmdb.CreateCustomer / editCustomer)
DROP PROCEDURE IF EXISTS Sp_createcustomer $$
CREATE PROCEDURE Sp_createcustomer(Customername varchar(100), addressline1 varchar(255), addressline2 varchar(255),
  addressline3 varchar(255), city varchar(50), district varchar(50), state varchar(50), Pin varchar(20),
  Daddressline1 varchar(255), Daddressline2 varchar(255), Daddressline3 varchar(255), Dcity varchar(50),
  Dstate varchar(50), DDistrict varchar(50), Dpin varchar(20), Ph1 varchar(50), Ph2 varchar(50), Ph3 varchar(50),
  Ph4 varchar(50), Ph5 varchar(50), Remark varchar(255), Flag varchar(1), loccode varchar(50), companycode varchar(50))
BEGIN
  INSERT INTO tblcustomermst (CustomerName, Addressline1, Addressline2, Addressline3, City, District, State, Pin,
    Daddressline1, Daddressline2, Daddressline3, Dcity, Dstate, Ddistrict, Dpin, Ph1, ph2, ph3, ph4, ph5, Remark, Flag,
    loccode, companycode)
  VALUES (Customername, addressline1, addressline2, addressline3, city, district, state, Pin,
    Daddressline1, Daddressline2, Daddressline3, Dcity, Dstate, DDistrict, Dpin, Ph1, Ph2, Ph3, Ph4, Ph5, Remark, Flag,
    loccode, companycode);
END $$

DROP PROCEDURE IF EXISTS Sp_editcustomer $$
CREATE PROCEDURE Sp_editcustomer(Customername varchar(100), addressline1 varchar(255), addressline2 varchar(255),
  addressline3 varchar(255), city varchar(50), district varchar(50), state varchar(50), Pin varchar(20),
  Daddressline1 varchar(255), Daddressline2 varchar(255), Daddressline3 varchar(255), Dcity varchar(50),
  Dstate varchar(50), DDistrict varchar(50), Dpin varchar(20), Ph1 varchar(50), Ph2 varchar(50), Ph3 varchar(50),
  Ph4 varchar(50), Ph5 varchar(50), Remark varchar(255), Flag varchar(1), customerid varchar(50))
BEGIN
  UPDATE tblcustomermst c SET c.CustomerName = Customername, c.Addressline1 = addressline1,
    c.Addressline2 = addressline2, c.Addressline3 = addressline3, c.City = city, c.District = district,
    c.State = state, c.Pin = Pin, c.Daddressline1 = Daddressline1, c.Daddressline2 = Daddressline2,
    c.Daddressline3 = Daddressline3, c.Dcity = Dcity, c.Dstate = Dstate, c.Ddistrict = DDistrict, c.Dpin = Dpin,
    c.Ph1 = Ph1, c.ph2 = Ph2, c.ph3 = Ph3, c.ph4 = Ph4, c.ph5 = Ph5, c.Remark = Remark, c.Flag = Flag
  WHERE c.CUSTOMERID = customerid;
END $$

-- Products and their ingredients (FRMPRODUCT)
DROP PROCEDURE IF EXISTS Sp_ADDproduct $$
CREATE PROCEDURE Sp_ADDproduct(productname varchar(100), taxcode decimal(18,0), Rate decimal(10,4), Flag decimal(1,0))
BEGIN
  INSERT INTO tblproductmst (ProductName, TaxCode, Flag, Rate) VALUES (productname, taxcode, Flag, Rate);
END $$

DROP PROCEDURE IF EXISTS Sp_editproduct $$
CREATE PROCEDURE Sp_editproduct(productname varchar(100), taxcode decimal(18,0), Rate decimal(10,4), Flag decimal(1,0),
  Productcode decimal(18,0))
BEGIN
  UPDATE tblproductmst p SET p.ProductName = productname, p.TaxCode = taxcode, p.Rate = Rate, p.Flag = Flag
  WHERE p.ProductCode = Productcode;
END $$

DROP PROCEDURE IF EXISTS sp_saveingredi $$
CREATE PROCEDURE sp_saveingredi(productcode decimal(18,0), itemcode decimal(18,0), qty decimal(18,3), uom varchar(50))
BEGIN
  INSERT INTO tblingredidtls (productcode, itemcode, qty, uom) VALUES (productcode, itemcode, qty, uom);
END $$

-- FRMPRODUCT.updateingredi also passes the grid's empty new-row line: it adds nothing.
DROP PROCEDURE IF EXISTS sp_editingredi $$
CREATE PROCEDURE sp_editingredi(productcode decimal(18,0), itemcode decimal(18,0), qty decimal(18,3), uom varchar(50))
BEGIN
  IF itemcode IS NOT NULL THEN
    CALL sp_saveingredi(productcode, itemcode, qty, uom);
  END IF;
END $$

-- Kitchen items (rmdb.CREATEKITCHENITEM / updateKITCHENITEM)
DROP PROCEDURE IF EXISTS Sp_CREATEKITCHENITEM $$
CREATE PROCEDURE Sp_CREATEKITCHENITEM(ITEMNAME varchar(100), FLAG decimal(1,0))
BEGIN
  INSERT INTO TBLKITCHENITEMS (itemname, flag) VALUES (ITEMNAME, FLAG);
END $$

DROP PROCEDURE IF EXISTS Sp_editKITCHENITEM $$
CREATE PROCEDURE Sp_editKITCHENITEM(ITEMNAME varchar(100), FLAG decimal(1,0), itemcode decimal(18,0))
BEGIN
  UPDATE TBLKITCHENITEMS k SET k.itemname = ITEMNAME, k.flag = FLAG WHERE k.itemcode = itemcode;
END $$

-- KOTs (kot.vb, filterkot, fndkot): lines go straight into tblkotdtls under the KOT number
DROP PROCEDURE IF EXISTS Sp_kotdtlsaver $$
CREATE PROCEDURE Sp_kotdtlsaver(kotno varchar(50), productcode decimal(18,0), qty decimal(18,2), Rate decimal(19,4),
  Discount decimal(19,4), amount decimal(19,4), Taxcode decimal(18,0), Flag decimal(1,0), Taxrate decimal(19,4),
  Taxamount decimal(19,4))
BEGIN
  INSERT INTO tblkotdtls (kotno, productcode, qty, rate, discount, amount, taxcode, flag, taxrate, taxamount)
  VALUES (kotno, productcode, qty, Rate, Discount, amount, Taxcode, Flag, Taxrate, Taxamount);
END $$

DROP PROCEDURE IF EXISTS Sp_savenewkot $$
CREATE PROCEDURE Sp_savenewkot(kotno varchar(50), userID decimal(18,0), tblid decimal(18,0))
BEGIN
  INSERT INTO tblkotmst (kotno, kotdt, userid, tblid, flag) VALUES (kotno, getdate(), userID, tblid, 0);
END $$

DROP PROCEDURE IF EXISTS Sp_deletekot $$
CREATE PROCEDURE Sp_deletekot(kotno varchar(50))
BEGIN
  DELETE FROM tblkotdtls WHERE tblkotdtls.kotno = kotno;
  DELETE FROM tblkotmst WHERE tblkotmst.kotno = kotno;
END $$

-- A line of a new order (frmorder: product code, sno 0) or of a new KOT (kot.vb: its sno)
DROP PROCEDURE IF EXISTS Sp_deletetmpproductfromkot $$
CREATE PROCEDURE Sp_deletetmpproductfromkot(productcode decimal(18,0), kotno varchar(50), sno decimal(18,0))
BEGIN
  DELETE FROM TMP_TBLORDERDTLS WHERE TMP_TBLORDERDTLS.ORDERNO = kotno AND TMP_TBLORDERDTLS.PRODUCTCODE = productcode;
  DELETE FROM tblkotdtls WHERE tblkotdtls.kotno = kotno AND tblkotdtls.sno = sno;
END $$

-- Orders (frmorder)
DROP PROCEDURE IF EXISTS Sp_savetmporderdtl $$
CREATE PROCEDURE Sp_savetmporderdtl(orderno decimal(18,0), productcode decimal(18,0), qty decimal(18,2),
  Rate decimal(10,4), Discount decimal(10,4), amount decimal(19,4), Taxcode decimal(18,0), Flag decimal(1,0),
  Taxrate decimal(19,4), Taxamount decimal(19,4))
BEGIN
  INSERT INTO TMP_TBLORDERDTLS (ORDERNO, PRODUCTCODE, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, Flag, Taxamount)
  VALUES (orderno, productcode, qty, Rate, Discount, amount, Taxcode, Taxrate, Flag, Taxamount);
END $$

-- Gives the order entered under REFDOCNO OrderNo the next bill number (seed BILL) and marks it billed
DROP PROCEDURE IF EXISTS Sp_processinvoice $$
CREATE PROCEDURE Sp_processinvoice(OrderNo decimal(18,0))
BEGIN
  DECLARE b decimal(18,0);
  SELECT s.LastNO INTO b FROM tblseedmst s WHERE s.Doctype = 'BILL';
  CALL Sp_SEEDGROWTH('BILL');
  UPDATE tblordermst o SET o.Billed = 1, o.BillNo = b, o.Billdt = getdate() WHERE o.REFDOCNO = OrderNo;
  UPDATE tblorderdtls d JOIN tblordermst o ON o.OrderNo = d.OrderNo SET d.Billed = 1 WHERE o.REFDOCNO = OrderNo;
END $$

-- Saves the new order entered under the TMP_ORD seed orderno; a counter sale (Billed 1) is billed at once
DROP PROCEDURE IF EXISTS Sp_saveorder $$
CREATE PROCEDURE Sp_saveorder(orderno decimal(18,0), customerid decimal(18,0), userid decimal(18,0),
  supplierid decimal(18,0), ordertype decimal(1,0), companycode varchar(50), loccode varchar(50), Billed decimal(1,0),
  paymode decimal(1,0), delcharges decimal(19,4), excharges decimal(19,4), Grandtotal decimal(19,4), tblid decimal(18,0))
BEGIN
  DECLARE n decimal(18,0);
  INSERT INTO tblordermst (Orderdt, customerID, Flag, USERID, SupplierID, OrderType, COMPANYCODE, LOCCODE, Billed,
    paymode, REFDOCNO, delcharges, Excharges, GrandTotal, OsAmount, tblid)
  VALUES (getdate(), customerid, 0, userid, supplierid, ordertype, companycode, loccode, 0, paymode, orderno,
    delcharges, excharges, Grandtotal, CASE WHEN paymode = 3 THEN Grandtotal ELSE 0 END, tblid);
  SET n = last_insert_id();
  INSERT INTO tblorderdtls (OrderNo, Productcode, Qty, Rate, discount, amount, taxcode, taxrate, flag, Billed, TaxAmount)
  SELECT n, t.PRODUCTCODE, t.QTY, t.RATE, t.DISCOUNT, t.AMOUNT, t.TAXCODE, t.TAXRATE, t.Flag, 0, t.Taxamount
  FROM TMP_TBLORDERDTLS t WHERE t.ORDERNO = orderno;
  DELETE FROM TMP_TBLORDERDTLS WHERE TMP_TBLORDERDTLS.ORDERNO = orderno;
  IF Billed = 1 THEN
    CALL Sp_processinvoice(orderno);
  END IF;
END $$

-- Edit of a saved order (OrderNo = tblordermst.OrderNo): its lines are copied to TMP_editTBLORDERDTLS
DROP PROCEDURE IF EXISTS Sp_INITORDEREDIT $$
CREATE PROCEDURE Sp_INITORDEREDIT(OrderNo decimal(18,0))
BEGIN
  DECLARE r decimal(18,0);
  SELECT o.REFDOCNO INTO r FROM tblordermst o WHERE o.OrderNo = OrderNo;
  DELETE FROM TMP_editTBLORDERDTLS WHERE TMP_editTBLORDERDTLS.ORDERNO = r;
  INSERT INTO TMP_editTBLORDERDTLS (ORDERNO, PRODUCTCODE, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, Flag, Taxamount)
  SELECT r, d.Productcode, d.Qty, d.Rate, d.discount, d.amount, d.taxcode, d.taxrate, d.flag, d.TaxAmount
  FROM tblorderdtls d WHERE d.OrderNo = OrderNo;
END $$

DROP PROCEDURE IF EXISTS Sp_savetmporderdtl_editmode $$
CREATE PROCEDURE Sp_savetmporderdtl_editmode(orderno decimal(18,0), productcode decimal(18,0), qty decimal(18,2),
  Rate decimal(10,4), Discount decimal(10,4), amount decimal(19,4), Taxcode decimal(18,0), Flag decimal(1,0),
  Taxrate decimal(19,4), Taxamount decimal(19,4))
BEGIN
  INSERT INTO TMP_editTBLORDERDTLS (ORDERNO, PRODUCTCODE, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, Flag, Taxamount)
  SELECT o.REFDOCNO, productcode, qty, Rate, Discount, amount, Taxcode, Taxrate, Flag, Taxamount
  FROM tblordermst o WHERE o.OrderNo = orderno;
END $$

DROP PROCEDURE IF EXISTS Sp_deletetmpproduct_editmode $$
CREATE PROCEDURE Sp_deletetmpproduct_editmode(productcode decimal(18,0), OrderNo decimal(18,0))
BEGIN
  DELETE FROM TMP_editTBLORDERDTLS WHERE TMP_editTBLORDERDTLS.PRODUCTCODE = productcode
    AND TMP_editTBLORDERDTLS.ORDERNO = (SELECT o.REFDOCNO FROM tblordermst o WHERE o.OrderNo = OrderNo);
END $$

DROP PROCEDURE IF EXISTS Sp_saveorder_editmode $$
CREATE PROCEDURE Sp_saveorder_editmode(orderno decimal(18,0), customerid decimal(18,0), userid decimal(18,0),
  supplierid decimal(18,0), ordertype decimal(1,0), companycode varchar(50), loccode varchar(50), Billed decimal(1,0),
  paymode decimal(1,0), delcharges decimal(19,4), excharges decimal(19,4), Grandtotal decimal(19,4))
BEGIN
  DECLARE r decimal(18,0);
  DECLARE b decimal(18,0);
  SELECT o.REFDOCNO, o.BillNo INTO r, b FROM tblordermst o WHERE o.OrderNo = orderno;
  UPDATE tblordermst o SET o.customerID = customerid, o.USERID = userid, o.SupplierID = supplierid,
    o.OrderType = ordertype, o.COMPANYCODE = companycode, o.LOCCODE = loccode, o.paymode = paymode,
    o.delcharges = delcharges, o.Excharges = excharges, o.GrandTotal = Grandtotal,
    o.OsAmount = CASE WHEN paymode = 3 THEN Grandtotal ELSE 0 END
  WHERE o.OrderNo = orderno;
  DELETE FROM tblorderdtls WHERE tblorderdtls.OrderNo = orderno;
  INSERT INTO tblorderdtls (OrderNo, Productcode, Qty, Rate, discount, amount, taxcode, taxrate, flag, Billed, TaxAmount)
  SELECT orderno, t.PRODUCTCODE, t.QTY, t.RATE, t.DISCOUNT, t.AMOUNT, t.TAXCODE, t.TAXRATE, t.Flag,
    CASE WHEN b IS NULL THEN 0 ELSE 1 END, t.Taxamount
  FROM TMP_editTBLORDERDTLS t WHERE t.ORDERNO = r;
  DELETE FROM TMP_editTBLORDERDTLS WHERE TMP_editTBLORDERDTLS.ORDERNO = r;
  IF Billed = 1 AND b IS NULL THEN
    CALL Sp_processinvoice(r);
  END IF;
END $$

DROP PROCEDURE IF EXISTS Sp_deleteorder $$
CREATE PROCEDURE Sp_deleteorder(OrderNo decimal(18,0))
BEGIN
  DELETE FROM tblorderdtls WHERE tblorderdtls.OrderNo = OrderNo;
  DELETE FROM tblordermst WHERE tblordermst.OrderNo = OrderNo;
END $$

DROP PROCEDURE IF EXISTS Sp_cancelinvoice $$
CREATE PROCEDURE Sp_cancelinvoice(BillNo decimal(18,0), userID decimal(18,0))
BEGIN
  INSERT INTO tblcancelledlog (BillNo, cancelleddt, CancelledBy, CancelledAmount)
  SELECT o.BillNo, getdate(), userID, o.GrandTotal FROM tblordermst o WHERE o.BillNo = BillNo;
  UPDATE tblordermst o SET o.Flag = 1 WHERE o.BillNo = BillNo;
END $$

-- Cash collected against bills (rmdb.Cashtmpsaver, SAVECASHDETAILS, SAVECASHDETAILSINADVANCE)
DROP PROCEDURE IF EXISTS Sp_cashtmpsaver $$
CREATE PROCEDURE Sp_cashtmpsaver(amount decimal(19,4), BillNo decimal(18,0), Seed decimal(18,0))
BEGIN
  INSERT INTO tmp_tblcashmst (seed, amount, billno) VALUES (Seed, amount, BillNo);
END $$

DROP PROCEDURE IF EXISTS sp_cashreceipt $$
CREATE PROCEDURE sp_cashreceipt(instrumenttype varchar(50), instrumentno varchar(50), amount decimal(19,4),
  doctype varchar(50), Flag decimal(1,0), CustomerId varchar(50), seed decimal(18,0), iscol varchar(1),
  balamt decimal(19,4))
BEGIN
  UPDATE tblordermst o JOIN (SELECT c.billno, sum(c.amount) AS amt FROM tmp_tblcashmst c WHERE c.seed = seed
    GROUP BY c.billno) c ON c.billno = o.BillNo
  SET o.OsAmount = o.OsAmount - c.amt;
  DELETE FROM tmp_tblcashmst WHERE tmp_tblcashmst.seed = seed;
END $$

DROP PROCEDURE IF EXISTS sp_colreceipt1 $$
CREATE PROCEDURE sp_colreceipt1(instrumenttype varchar(50), instrumentno varchar(50), amount decimal(19,4),
  doctype varchar(50), Flag decimal(1,0), CustomerId varchar(50), seed decimal(18,0), iscol varchar(1),
  balamt decimal(19,4))
BEGIN
  CALL sp_cashreceipt(instrumenttype, instrumentno, amount, doctype, Flag, CustomerId, seed, iscol, balamt);
END $$

-- Purchases (purchase.vb, fndpurchase): each line enters its quantity into tblstockledger
DROP PROCEDURE IF EXISTS sp_savepurchase $$
CREATE PROCEDURE sp_savepurchase(purchasedt varchar(20), loccode decimal(18,0), companycode decimal(18,0),
  vendorid decimal(18,0), userid decimal(18,0), remark varchar(100), paid decimal(19,4), balance decimal(19,4),
  amount decimal(19,4), OUT IDENTITY int)
BEGIN
  INSERT INTO tblpurchasemst (Purchasedt, docdt, loccode, companycode, Flag, vendorId, Userid, Remark, Paid, Balance, Amount)
  VALUES (str_to_date(purchasedt, '%c-%e-%Y'), getdate(), loccode, companycode, 0, vendorid, userid, remark, paid,
    balance, amount);
  SET IDENTITY = last_insert_id();
END $$

DROP PROCEDURE IF EXISTS sp_savepurchasedtls $$
CREATE PROCEDURE sp_savepurchasedtls(itemcode decimal(18,0), qty decimal(18,3), rate decimal(19,4), uom varchar(50),
  amount decimal(19,4), purchaseid decimal(18,0), companycode decimal(18,0), loccode decimal(18,0))
BEGIN
  INSERT INTO tblpurchasedtls (Itemcode, Qty, Rate, UOM, Amount, PURCHASEID)
  VALUES (itemcode, qty, rate, uom, amount, purchaseid);
  INSERT INTO tblstockledger (Itemcode, qtyin, QtyOut, flag, Companycode, Loccode, DocrefNo, DocRefType, DocType, DOCDT)
  SELECT itemcode, qty, 0, 0, companycode, loccode, purchaseid, 'PURCHASE', 'PURCHASE', p.Purchasedt
  FROM tblpurchasemst p WHERE p.PurchaseID = purchaseid;
END $$

-- Edit: the header is updated and its old lines and stock entries go; sp_savepurchasedtls_EDITMODE re-enters them
DROP PROCEDURE IF EXISTS sp_savepurchase_EDITMODE $$
CREATE PROCEDURE sp_savepurchase_EDITMODE(purchasedt varchar(20), loccode decimal(18,0), companycode decimal(18,0),
  vendorid decimal(18,0), userid decimal(18,0), remark varchar(100), paid decimal(19,4), balance decimal(19,4),
  amount decimal(19,4), PURCHASEID decimal(18,0))
BEGIN
  UPDATE tblpurchasemst p SET p.Purchasedt = str_to_date(purchasedt, '%c-%e-%Y'), p.loccode = loccode,
    p.companycode = companycode, p.vendorId = vendorid, p.Userid = userid, p.Remark = remark, p.Paid = paid,
    p.Balance = balance, p.Amount = amount
  WHERE p.PurchaseID = PURCHASEID;
  DELETE FROM tblpurchasedtls WHERE tblpurchasedtls.PURCHASEID = PURCHASEID;
  DELETE FROM tblstockledger WHERE tblstockledger.DocrefNo = PURCHASEID AND tblstockledger.DocType = 'PURCHASE';
END $$

DROP PROCEDURE IF EXISTS sp_savepurchasedtls_EDITMODE $$
CREATE PROCEDURE sp_savepurchasedtls_EDITMODE(itemcode decimal(18,0), qty decimal(18,3), rate decimal(19,4),
  uom varchar(50), amount decimal(19,4), purchaseid decimal(18,0), companycode decimal(18,0), loccode decimal(18,0))
BEGIN
  CALL sp_savepurchasedtls(itemcode, qty, rate, uom, amount, purchaseid, companycode, loccode);
END $$

-- Delete: the receipt moves to the _DELETED tables (Userid = who deleted it) and its stock entries go
DROP PROCEDURE IF EXISTS sp_deletepo $$
CREATE PROCEDURE sp_deletepo(purchaseid decimal(18,0), userid decimal(18,0))
BEGIN
  INSERT INTO tblpurchasemst_DELETED (PurchaseID, Purchasedt, docdt, loccode, companycode, Flag, vendorId, Userid,
    Remark, Paid, Balance, Amount)
  SELECT p.PurchaseID, p.Purchasedt, p.docdt, p.loccode, p.companycode, p.Flag, p.vendorId, userid, p.Remark, p.Paid,
    p.Balance, p.Amount
  FROM tblpurchasemst p WHERE p.PurchaseID = purchaseid;
  INSERT INTO tblpurchasedtls_DELETED (Itemcode, Qty, Rate, UOM, Amount, PURCHASEID)
  SELECT d.Itemcode, d.Qty, d.Rate, d.UOM, d.Amount, d.PURCHASEID FROM tblpurchasedtls d WHERE d.PURCHASEID = purchaseid;
  DELETE FROM tblstockledger WHERE tblstockledger.DocrefNo = purchaseid AND tblstockledger.DocType = 'PURCHASE';
  DELETE FROM tblpurchasedtls WHERE tblpurchasedtls.PURCHASEID = purchaseid;
  DELETE FROM tblpurchasemst WHERE tblpurchasemst.PurchaseID = purchaseid;
END $$

DELIMITER ;
