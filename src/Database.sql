-- Restaurant Master Pro database: the schema and the rows a new install starts with.
-- The program runs this script once, when the database file named by the setting
-- Database_File does not exist yet.

CREATE TABLE Product_Table (
    ProductID INTEGER PRIMARY KEY AUTOINCREMENT,
    Product_Code TEXT COLLATE NOCASE,
    Product_Name TEXT COLLATE NOCASE,
    Sell_Price NUMERIC DEFAULT 0,
    Offer_Status TEXT DEFAULT 'no',
    Offer_Value NUMERIC DEFAULT 0);

CREATE TABLE Purchase_Product_Table (
    PPID INTEGER PRIMARY KEY AUTOINCREMENT,
    PP_ProID INTEGER,
    PP_Qty NUMERIC,
    PP_Date DATETIME);

CREATE TABLE Sales_Table (
    Sell_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Sell_Pro_ID INTEGER,
    Sell_Price NUMERIC,
    Sell_Cus_Name TEXT,
    Sell_Cus_Info TEXT,
    Sell_TAX NUMERIC,
    Sell_Discount NUMERIC DEFAULT 0,
    Sell_Inputer TEXT,
    Sell_Date DATETIME,
    Sell_Pro_Name TEXT,
    Sell_Pro_Code TEXT COLLATE NOCASE,
    Sell_Status TEXT,
    Sell_Qty NUMERIC,
    Sell_Inv_ID TEXT COLLATE NOCASE,
    Sell_Ist_Disc NUMERIC,
    Sell_Totals NUMERIC,
    Sell_Table_No TEXT COLLATE NOCASE,
    Sell_Pay_Method TEXT,
    Sell_Cus_Mob TEXT COLLATE NOCASE,
    Sell_Edit_Valid TEXT,
    Sell_Dis_Percentage NUMERIC DEFAULT 0);

CREATE TABLE InvoiceID_Table (
    InvId INTEGER PRIMARY KEY AUTOINCREMENT);

CREATE TABLE Owner_Table (
    OW_ID INTEGER PRIMARY KEY,
    OW_Ins_Name TEXT,
    OW_Ins_Con_info TEXT,
    OW_Rep_Footer TEXT,
    OW_Logo BLOB);

CREATE TABLE User_Table (
    User_ID TEXT PRIMARY KEY COLLATE NOCASE,
    U_Pass TEXT,
    U_Name TEXT,
    U_Qus TEXT,
    U_Ans TEXT,
    U_Info TEXT,
    U_Role TEXT,
    U_Visible TEXT);

CREATE TABLE Validation_Table (
    V_ID INTEGER PRIMARY KEY,
    V_One_ID TEXT,
    V_Two_ID TEXT,
    V_Count INTEGER,
    V_Status TEXT,
    V_MID TEXT,
    V_Pass TEXT);

-- Working tables that Stock_SummeryForm and Sales_Tran_Form rebuild each time.
CREATE TABLE Pur_Non_Pur_Table (
    PIDs INTEGER PRIMARY KEY AUTOINCREMENT,
    ProID INTEGER,
    Pur_Qty NUMERIC,
    Sell_Qry NUMERIC);

CREATE TABLE Report_Tran_Table (
    Rep_id INTEGER PRIMARY KEY AUTOINCREMENT,
    Rep_Prod_Code TEXT,
    Rep_Sell_Qty NUMERIC,
    Rep_Row_Total NUMERIC,
    Rep_Offer_Disc NUMERIC,
    Rep_Gen_Disc NUMERIC,
    Rep_Vat NUMERIC);

-- Views behind the read-only tables of the two data sets.
CREATE VIEW Product_Sell_View AS
    SELECT ProductID, Product_Code, Product_Name, Sell_Price, Offer_Value FROM Product_Table;

CREATE VIEW Product_Sum_Sell AS
    SELECT Sell_Pro_ID, SUM(Sell_Qty) AS Sell_Qty FROM Sales_Table GROUP BY Sell_Pro_ID;

CREATE VIEW Sell_Count_Table AS
    SELECT COUNT(DISTINCT Sell_Inv_ID) AS Sell_Count FROM Sales_Table WHERE Sell_Status = 'Sell';

CREATE VIEW Sales_All_Cust AS
    SELECT DISTINCT Sell_Cus_Name, Sell_Cus_Mob, Sell_Cus_Info FROM Sales_Table
    WHERE IFNULL(Sell_Cus_Mob, '') <> '';

CREATE VIEW Sales_All_Customers AS
    SELECT Sell_Cus_Name, Sell_Cus_Mob, MAX(Sell_Cus_Info) AS Sell_Cus_Info FROM Sales_Table
    WHERE IFNULL(Sell_Cus_Name, '') <> '' AND IFNULL(Sell_Cus_Mob, '') <> ''
    GROUP BY Sell_Cus_Name, Sell_Cus_Mob ORDER BY Sell_Cus_Name;

CREATE VIEW Sales_Sums AS
    SELECT Sell_Inv_ID, SUM(Sell_Totals) AS Sell_Totals, SUM(Sell_Discount) AS Sell_Offer,
        SUM(Sell_Ist_Disc) AS Sell_Disc, SUM(Sell_TAX) AS Sell_Vat,
        SUM(Sell_Totals) - SUM(Sell_Discount) - SUM(Sell_Ist_Disc) + SUM(Sell_TAX) AS RawTotals
    FROM Sales_Table WHERE Sell_Status = 'Sell' GROUP BY Sell_Inv_ID;

CREATE VIEW Sales_Totals AS
    SELECT Sell_Inv_ID, SUM(Sell_Totals) - SUM(Sell_Discount) - SUM(Sell_Ist_Disc) + SUM(Sell_TAX) AS Grand_Total
    FROM Sales_Table WHERE Sell_Status = 'Sell' GROUP BY Sell_Inv_ID;

CREATE VIEW Sales_InvID AS
    SELECT DISTINCT Sell_Inv_ID FROM Sales_Table WHERE Sell_Status = 'Sell'
    ORDER BY CAST(Sell_Inv_ID AS INTEGER) DESC;

CREATE VIEW Sales_ALL_InvID AS
    SELECT DISTINCT Sell_Inv_ID FROM Sales_Table WHERE Sell_Status = 'Sell'
    ORDER BY CAST(Sell_Inv_ID AS INTEGER);

CREATE VIEW Sales_Cash_Methods AS
    SELECT Sell_Pay_Method, COUNT(DISTINCT Sell_Inv_ID) AS Invoices,
        SUM(Sell_Totals) - SUM(Sell_Discount) - SUM(Sell_Ist_Disc) + SUM(Sell_TAX) AS Amount
    FROM Sales_Table WHERE Sell_Status = 'Sell' GROUP BY Sell_Pay_Method;

CREATE VIEW Purchase_Product_View AS
    SELECT PPID, Product_Code, Product_Name, PP_Qty, PP_Date
    FROM Purchase_Product_Table JOIN Product_Table ON PP_ProID = ProductID ORDER BY PPID;

CREATE VIEW Stock_Summery AS
    SELECT ProID, Product_Code, Product_Name, SUM(Pur_Qty) AS Pur_Qty, SUM(Sell_Qry) AS Sell_Qty,
        SUM(Pur_Qty) - SUM(Sell_Qry) AS Stock_Qty
    FROM Pur_Non_Pur_Table JOIN Product_Table ON ProID = ProductID
    GROUP BY ProID, Product_Code, Product_Name ORDER BY Product_Name;

-- A new install: the shop row, the trial licence row and the first login.
INSERT INTO Owner_Table (OW_ID, OW_Ins_Name, OW_Ins_Con_info, OW_Rep_Footer)
    VALUES (1, 'My Restaurant', '', 'Thank you, come again');
INSERT INTO Validation_Table (V_ID, V_One_ID, V_Two_ID, V_Count, V_Status, V_MID, V_Pass)
    VALUES (1, '', '111', 25, 'Demo', '', '');
INSERT INTO User_Table (User_ID, U_Pass, U_Name, U_Qus, U_Ans, U_Info, U_Role, U_Visible)
    VALUES ('Admin', 'admin', 'Administrator', 'Default password?', 'admin', '', 'admin', 'Yes');
