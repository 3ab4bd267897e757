-- BeltaVan database schema (MariaDB 10.11 / MySQL).
-- Load into an empty database:  mysql beltavan < src/schema.sql
-- Safe to run again: CREATE TABLE IF NOT EXISTS and INSERT IGNORE with fixed IDs, no DROP.
--
-- Column order follows the typed DataSet (beltavanDataSet*.vb); forms read several tables by
-- column position (select * then dr(n)), so keep the order.
-- The schema is the state after UpdateDB.n() has run: the columns UpdateDB adds stand where its
-- ALTER ... AFTER puts them, with its types, and the alteration and cloudsetting tables are its
-- CREATE TABLE statements.
-- Tables with no DataSet column list: item (ID and Barcode before Item_Code, from the INSERTs in
-- Item.Save.vb/Item.ExportImportAndPriceCodes.vb), currency (ID, Code) and hsn (ID, Chapter,
-- HSNCode, Description).

SET NAMES utf8;

CREATE TABLE IF NOT EXISTS `accesibility` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Login_ID` varchar(50) NOT NULL,
  `Login_Name` varchar(300) NOT NULL,
  `Login_Type` varchar(100) NOT NULL,
  `Email` varchar(100) NOT NULL,
  `Inventory_Master` tinyint(1) NOT NULL,
  `Account_Master` tinyint(1) NOT NULL,
  `Purchase` tinyint(1) NOT NULL,
  `Sales` tinyint(1) NOT NULL,
  `Tax` tinyint(1) NOT NULL,
  `Flat` tinyint(1) NOT NULL,
  `Entry` tinyint(1) NOT NULL,
  `Books` tinyint(1) NOT NULL,
  `Reports` tinyint(1) NOT NULL,
  `Delivery` tinyint(1) NOT NULL,
  `POrder` tinyint(1) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `accountgroup` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Group_ID` varchar(100) NOT NULL,
  `Group_Name` varchar(300) NOT NULL,
  `Under_Group` varchar(300) NOT NULL,
  `Remarks` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `alteration` (
  `ID` int(50) NOT NULL AUTO_INCREMENT,
  `Alt_No` varchar(50) NOT NULL,
  `Bill_No` varchar(50) NOT NULL,
  `Customer_ID` varchar(50) NOT NULL,
  `Customer_Name` varchar(200) NOT NULL,
  `Mobile` varchar(20) NOT NULL,
  `Barcode` varchar(50) NOT NULL,
  `Item_Name` varchar(200) NOT NULL,
  `Qty` double(10,2) NOT NULL,
  `Sales_Person` varchar(200) NOT NULL,
  `Status` varchar(50) NOT NULL,
  `Charge` double(10,2) NOT NULL,
  `Delivery_Date` date NOT NULL,
  `Act_Date` datetime NOT NULL,
  `Type` varchar(50) NOT NULL,
  `Bill_Status` varchar(50) NOT NULL,
  `Remarks` text NOT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `FStatus` varchar(100) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `barcodesetting` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Apply_Key` varchar(100) NOT NULL,
  `Barcode_Type` varchar(100) NOT NULL,
  `Border_Type` varchar(100) NOT NULL,
  `Fore_Color` varchar(100) NOT NULL,
  `Font_Family` varchar(100) NOT NULL,
  `Font_Size` int(11) NOT NULL,
  `Bar_Width` double NOT NULL,
  `Bar_Height` double NOT NULL,
  `Show_Text` tinyint(1) NOT NULL,
  `Show_Border` tinyint(1) NOT NULL,
  `Show_Checksum` tinyint(1) NOT NULL,
  `Top_Text` varchar(100) NOT NULL,
  `Unit` varchar(100) NOT NULL,
  `Label_Width` double NOT NULL,
  `Label_Height` double NOT NULL,
  `Columns` int(11) NOT NULL,
  `Rows` int(11) NOT NULL,
  `Left_Gap` double NOT NULL,
  `Top_Gap` double NOT NULL,
  `V_Pitch` double NOT NULL,
  `H_Pitch` double NOT NULL,
  `DPI` int(11) NOT NULL,
  `Type` varchar(100) DEFAULT NULL,
  `Width` double DEFAULT NULL,
  `Height` double DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `cloudsetting` (
  `ID` int(100) NOT NULL AUTO_INCREMENT,
  `DataSource` varchar(100) NOT NULL,
  `Username` varchar(100) NOT NULL,
  `Password` varchar(100) NOT NULL,
  `DBName` varchar(100) NOT NULL,
  `Sync` tinyint(1) NOT NULL,
  `syncsts` tinyint(1) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `company` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Company_ID` varchar(100) NOT NULL,
  `Company_Name` varchar(200) NOT NULL,
  `Contact_Person` varchar(200) DEFAULT NULL,
  `Phone` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Address` varchar(500) DEFAULT NULL,
  `Remark` varchar(500) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `creditpayment` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `PVoucher` varchar(50) NOT NULL,
  `Pay_Date` date NOT NULL,
  `Invoice_No` varchar(50) NOT NULL,
  `Vendor_ID` varchar(50) NOT NULL,
  `Vendor_Name` varchar(100) NOT NULL,
  `Gross_Amt` double NOT NULL,
  `Pay_Amt` double NOT NULL,
  `Bal_Amt` double NOT NULL,
  `Mode` varchar(50) NOT NULL,
  `Mode_No` varchar(50) DEFAULT NULL,
  `Mode_Date` date NOT NULL,
  `Bank_Name` varchar(100) DEFAULT NULL,
  `Remarks` text DEFAULT NULL,
  `Status` varchar(50) NOT NULL,
  `Login_Name` varchar(50) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `creditreceipt` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Recpt_No` varchar(50) NOT NULL,
  `Recpt_Date` date NOT NULL,
  `Bill_No` varchar(50) NOT NULL,
  `Cust_ID` varchar(50) NOT NULL,
  `Customer_Name` varchar(100) NOT NULL,
  `Gross_Amt` double NOT NULL,
  `Recpt_Amt` double NOT NULL,
  `Bal_Amt` double NOT NULL,
  `Mode` varchar(50) NOT NULL,
  `Mode_No` varchar(50) DEFAULT NULL,
  `Mode_Date` date NOT NULL,
  `Bank_Name` varchar(100) DEFAULT NULL,
  `Remarks` text DEFAULT NULL,
  `Status` varchar(50) NOT NULL,
  `Login_Name` varchar(50) NOT NULL,
  `Cash_Amt` double NOT NULL,
  `Bank_Amt` double NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `currency` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Code` varchar(100) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `customer` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Customer_ID` varchar(100) NOT NULL,
  `Customer_Name` varchar(300) NOT NULL,
  `Organization_Name` varchar(300) DEFAULT NULL,
  `Phone` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Address` text DEFAULT NULL,
  `Remark` text DEFAULT NULL,
  `TIN` varchar(100) DEFAULT NULL,
  `Stax` varchar(100) DEFAULT NULL,
  `PAN` varchar(100) DEFAULT NULL,
  `Bank` varchar(100) DEFAULT NULL,
  `AcNo` varchar(100) DEFAULT NULL,
  `RW_Points` int(11) NOT NULL,
  `Mobile2` varchar(20) DEFAULT NULL,
  `DOB` date NOT NULL,
  `DOA` date NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `damage` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Damage_ID` varchar(100) NOT NULL,
  `Date` date NOT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `P_Rate` double NOT NULL,
  `No_Damage` double NOT NULL,
  `Loss_Amt` double NOT NULL,
  `Remarks` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `delivery` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bill_No` varchar(100) NOT NULL,
  `Delivery_Date` date NOT NULL,
  `Delivery_Time` time NOT NULL,
  `Party_Name` varchar(300) NOT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Address` text DEFAULT NULL,
  `Total_Item` int(11) NOT NULL,
  `Total_Amt` double NOT NULL,
  `Status` varchar(100) DEFAULT NULL,
  `DeliveredOn` date NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `emailsetting` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `SmtpServer_Name` varchar(100) NOT NULL,
  `EMail_From` varchar(100) NOT NULL,
  `Credentials_Email` varchar(100) NOT NULL,
  `Credentials_Password` varchar(100) NOT NULL,
  `Smtp_Port` varchar(100) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `employee` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Emp_ID` varchar(50) NOT NULL,
  `Emp_Name` varchar(100) NOT NULL,
  `Mobile` varchar(10) DEFAULT NULL,
  `Email` varchar(50) DEFAULT NULL,
  `Address` text DEFAULT NULL,
  `Remarks` text DEFAULT NULL,
  `Status` varchar(50) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `entry` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Voucher_No` varchar(100) NOT NULL,
  `Voucher_Date` date NOT NULL,
  `Voucher_Type` varchar(100) NOT NULL,
  `Day` varchar(100) NOT NULL,
  `Ledger_Name` varchar(300) NOT NULL,
  `Open_Bal` double NOT NULL,
  `Open_BalType` varchar(100) NOT NULL,
  `Cr_Amt` double NOT NULL,
  `Dr_Amt` double NOT NULL,
  `Closing_Bal` double NOT NULL,
  `Closing_BalType` varchar(100) NOT NULL,
  `Narration` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `expense` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `ExpenseID` varchar(100) NOT NULL,
  `Date` date NOT NULL,
  `Expense_Head` varchar(200) NOT NULL,
  `Mode` varchar(100) NOT NULL,
  `Mode_No` varchar(100) DEFAULT NULL,
  `Bank_Name` varchar(200) DEFAULT NULL,
  `Mode_Date` date NOT NULL,
  `Amt` double NOT NULL,
  `Remarks` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `expensehead` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `HeadID` varchar(100) NOT NULL,
  `Expense_Head` varchar(200) NOT NULL,
  `Type` varchar(100) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `generateid` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `SalesInvoice` int(11) NOT NULL,
  `ItemGroup` int(11) NOT NULL,
  `Item` int(11) NOT NULL,
  `Vendor` int(11) NOT NULL,
  `Company` int(11) NOT NULL,
  `Damage` int(11) NOT NULL,
  `Offer` int(11) NOT NULL,
  `AccGroup` int(11) NOT NULL,
  `Ledger` int(11) NOT NULL,
  `Customer` int(11) NOT NULL,
  `SaleTax` int(11) NOT NULL,
  `PurchaseTax` int(11) NOT NULL,
  `Voucher` int(11) NOT NULL,
  `PurchaseOrder` int(11) NOT NULL,
  `DebitNote` int(11) NOT NULL,
  `CreditNote` int(11) NOT NULL,
  `ExpHead` int(11) NOT NULL,
  `ExpID` int(11) NOT NULL,
  `Employee` int(11) NOT NULL,
  `Alteration` int(100) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `hsn` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Chapter` varchar(100) DEFAULT NULL,
  `HSNCode` varchar(20) NOT NULL,
  `Description` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `item` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `Company_Name` varchar(200) DEFAULT NULL,
  `Unit` varchar(100) DEFAULT NULL,
  `Stock` double NOT NULL,
  `Rack` varchar(100) DEFAULT NULL,
  `Group_Name` varchar(200) NOT NULL,
  `P_Rate` double NOT NULL,
  `S_Rate` double NOT NULL,
  `MRP` double NOT NULL,
  `Reorder` double NOT NULL,
  `Tax_Type` varchar(100) NOT NULL,
  `Tax_Per` double NOT NULL,
  `Tax_Included` varchar(100) NOT NULL,
  `Box_Pack` double NOT NULL,
  `PCode` varchar(100) DEFAULT NULL,
  `SCode` varchar(100) DEFAULT NULL,
  `Custom1` varchar(100) DEFAULT NULL,
  `Custom2` varchar(100) DEFAULT NULL,
  `Custom3` varchar(100) DEFAULT NULL,
  `STax_Included` varchar(100) DEFAULT NULL,
  `HSNCode` varchar(20) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `itemgroup` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Group_ID` varchar(100) NOT NULL,
  `Group_Name` varchar(200) NOT NULL,
  `Description` varchar(500) DEFAULT NULL,
  `HSNCode` varchar(20) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `ledger` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Ledger_ID` varchar(100) NOT NULL,
  `Ledger_Name` varchar(300) NOT NULL,
  `Place` varchar(200) DEFAULT NULL,
  `Group_Name` varchar(300) DEFAULT NULL,
  `Credit_Limit` double DEFAULT NULL,
  `Contact_Person` varchar(300) DEFAULT NULL,
  `Designation` varchar(300) DEFAULT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Phone` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Address` text DEFAULT NULL,
  `Website` varchar(100) DEFAULT NULL,
  `Account_No` varchar(100) DEFAULT NULL,
  `TIN_No` varchar(100) DEFAULT NULL,
  `TExp_Date` date NOT NULL,
  `PAN_No` varchar(100) DEFAULT NULL,
  `ST_No` varchar(100) DEFAULT NULL,
  `SExp_Date` date NOT NULL,
  `Bank_Name` varchar(100) DEFAULT NULL,
  `Open_Bal` double NOT NULL,
  `Bal_Type` varchar(100) NOT NULL,
  `Remarks` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `login` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Reg_Date` varchar(200) NOT NULL,
  `Login_ID` varchar(100) NOT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `Login_Type` varchar(100) NOT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Password` varchar(8) NOT NULL,
  `Login_Status` varchar(100) NOT NULL,
  `Phone` varchar(50) DEFAULT NULL,
  `Mobile` varchar(50) DEFAULT NULL,
  `Country` varchar(300) DEFAULT NULL,
  `State` varchar(300) DEFAULT NULL,
  `City` varchar(300) DEFAULT NULL,
  `Address` varchar(300) DEFAULT NULL,
  `Account_Status` varchar(50) NOT NULL,
  `Last_Login` datetime NOT NULL,
  `Serial_Key` varchar(100) NOT NULL,
  `Exp_Date` text NOT NULL,
  `CPUID` text NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `offer` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Offer_ID` varchar(100) NOT NULL,
  `Offer_Name` varchar(300) NOT NULL,
  `Lower_Value` double NOT NULL,
  `Upper_Value` double NOT NULL,
  `Free_Value` double NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `pointstrans` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bill_Date` date NOT NULL,
  `Bill_No` varchar(50) NOT NULL,
  `Cust_ID` varchar(50) NOT NULL,
  `Cust_Name` varchar(100) NOT NULL,
  `Open_Pt` int(11) NOT NULL,
  `Rewardz_Pt` int(11) NOT NULL,
  `Redeem_Pt` int(11) NOT NULL,
  `Close_Pt` int(11) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `printsetting` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Print_Format` varchar(100) NOT NULL,
  `Header_Line_1` text DEFAULT NULL,
  `Header_Line_2` text DEFAULT NULL,
  `Footer_Line` text DEFAULT NULL,
  `Footer_Line_2` text DEFAULT NULL,
  `Logo` longblob DEFAULT NULL,
  `si_terms` text DEFAULT NULL,
  `sr_terms` text DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `purchaseinvoice` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Invoice_No` varchar(100) NOT NULL,
  `Invoice_Date` date NOT NULL,
  `Vendor_Name` varchar(300) NOT NULL,
  `Purchase_Type` varchar(100) NOT NULL,
  `Tax_Type` varchar(100) NOT NULL,
  `Address` varchar(500) DEFAULT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `Unit` varchar(100) DEFAULT NULL,
  `Qty` double NOT NULL,
  `Free_Qty` double NOT NULL,
  `P_Rate` double NOT NULL,
  `S_Rate` double NOT NULL,
  `MRP` double NOT NULL,
  `Item_Amt` double NOT NULL,
  `Dis_Amt` double NOT NULL,
  `Tax_Amt` double NOT NULL,
  `Total_Amt` double NOT NULL,
  `Total_Value` double NOT NULL,
  `Total_Dis` double NOT NULL,
  `Total_Tax` double NOT NULL,
  `Total_Bill` double NOT NULL,
  `Ex_Dis_Per` double NOT NULL,
  `Ex_Dis_Amt` double NOT NULL,
  `Gross_Bill` double NOT NULL,
  `Remark` varchar(500) DEFAULT NULL,
  `Vendor_ID` varchar(100) NOT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `Status` varchar(50) NOT NULL,
  `Freight` double NOT NULL,
  `Other_Charges` double NOT NULL,
  `Company_Name` varchar(100) DEFAULT NULL,
  `Group_Name` varchar(100) DEFAULT NULL,
  `HSNCode` varchar(20) NOT NULL,
  `CGST_Per` double(10,2) NOT NULL,
  `CGST_Amt` double(10,2) NOT NULL,
  `SGST_Per` double(10,2) NOT NULL,
  `SGST_Amt` double(10,2) NOT NULL,
  `IGST_Per` double(10,2) NOT NULL,
  `IGST_Amt` double(10,2) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `purchaseorder` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Order_No` varchar(100) NOT NULL,
  `Order_Date` date NOT NULL,
  `Vendor_Name` varchar(300) NOT NULL,
  `Address` text DEFAULT NULL,
  `Mobile` varchar(50) DEFAULT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `Avail_Qty` int(11) NOT NULL,
  `Order_Qty` int(11) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `purchasereturn` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `DN_No` varchar(100) NOT NULL,
  `Invoice_No` varchar(100) NOT NULL,
  `Return_Date` date NOT NULL,
  `Vendor_Name` varchar(300) NOT NULL,
  `Purchase_Type` varchar(100) NOT NULL,
  `Tax_Type` varchar(100) NOT NULL,
  `Address` varchar(500) DEFAULT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `Unit` varchar(100) DEFAULT NULL,
  `Qty_Ret` double NOT NULL,
  `Free_Qty` double NOT NULL,
  `P_Rate` double NOT NULL,
  `S_Rate` double NOT NULL,
  `MRP` double NOT NULL,
  `Item_Amt` double NOT NULL,
  `Ded_Amt` double NOT NULL,
  `Tax_Amt` double NOT NULL,
  `Total_Amt` double NOT NULL,
  `Total_Value` double NOT NULL,
  `Total_Ded` double NOT NULL,
  `Total_Tax` double NOT NULL,
  `Total_Refund` double NOT NULL,
  `Ex_Ded_Per` double NOT NULL,
  `Ex_Ded_Amt` double NOT NULL,
  `Gross_Refund` double NOT NULL,
  `Remark` varchar(500) DEFAULT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `Vendor_ID` varchar(100) NOT NULL,
  `Company_Name` varchar(100) DEFAULT NULL,
  `Group_Name` varchar(100) DEFAULT NULL,
  `HSNCode` varchar(20) NOT NULL,
  `CGST_Per` double(10,2) NOT NULL,
  `CGST_Amt` double(10,2) NOT NULL,
  `SGST_Per` double(10,2) NOT NULL,
  `SGST_Amt` double(10,2) NOT NULL,
  `IGST_Per` double(10,2) NOT NULL,
  `IGST_Amt` double(10,2) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `purchasetax` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `PurchaseTax_ID` varchar(100) NOT NULL,
  `Tax_Name` varchar(300) NOT NULL,
  `Tax_Per` double NOT NULL,
  `Purchase_Group` varchar(300) NOT NULL,
  `Purchase_Ledger` varchar(300) NOT NULL,
  `Tax_Group` varchar(300) NOT NULL,
  `Tax_Ledger` varchar(300) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `rewardzpoint` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `RW_ID` varchar(50) NOT NULL,
  `RW_Per` double NOT NULL,
  `RW_Amt` double NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `salescomm` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bill_Date` date NOT NULL,
  `Bill_No` varchar(50) NOT NULL,
  `Emp_ID` varchar(50) DEFAULT NULL,
  `Emp_Name` varchar(100) NOT NULL,
  `Tot_Item` int(11) NOT NULL,
  `Tot_Amt` double NOT NULL,
  `Recvd_Amt` double NOT NULL,
  `Type` varchar(50) NOT NULL,
  `Status` varchar(50) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `salesinvoice` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bill_No` varchar(100) NOT NULL,
  `Party_Name` varchar(300) NOT NULL,
  `Sales_Type` varchar(100) NOT NULL,
  `Bill_Date` date NOT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Tax_Type` varchar(100) NOT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `MRP` double NOT NULL,
  `Qty` double NOT NULL,
  `S_Rate` double NOT NULL,
  `Item_Amt` double NOT NULL,
  `Dis_Amt` double NOT NULL,
  `Tax_Amt` double NOT NULL,
  `Total_Amt` double NOT NULL,
  `Total_Value` double NOT NULL,
  `Total_Dis` double NOT NULL,
  `Total_Tax` double NOT NULL,
  `Total_Bill` double NOT NULL,
  `Ex_Dis_Per` double NOT NULL,
  `Ex_Dis_Amt` double NOT NULL,
  `Gross_Bill` double NOT NULL,
  `Remark` varchar(500) DEFAULT NULL,
  `Cash_Received` double NOT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `Customer_ID` varchar(100) DEFAULT NULL,
  `P_Rate` double NOT NULL,
  `Status` varchar(50) NOT NULL,
  `Adjust_Amt` double NOT NULL,
  `Company_Name` varchar(100) DEFAULT NULL,
  `Group_Name` varchar(100) DEFAULT NULL,
  `Adjust_Bill` varchar(1000) DEFAULT NULL,
  `RW_Point` int(100) NOT NULL,
  `Point_Amt` double(10,2) NOT NULL,
  `Bill_Time` time NOT NULL,
  `HSNCode` varchar(20) NOT NULL,
  `CGST_Per` double(10,2) NOT NULL,
  `CGST_Amt` double(10,2) NOT NULL,
  `SGST_Per` double(10,2) NOT NULL,
  `SGST_Amt` double(10,2) NOT NULL,
  `IGST_Per` double(10,2) NOT NULL,
  `IGST_Amt` double(10,2) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `salesreturn` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `CN_No` varchar(100) NOT NULL,
  `Bill_No` varchar(100) NOT NULL,
  `Party_Name` varchar(300) NOT NULL,
  `Return_Date` date NOT NULL,
  `Sales_Type` varchar(100) NOT NULL,
  `Tax_Type` varchar(100) NOT NULL,
  `Barcode` varchar(100) NOT NULL,
  `Item_Code` varchar(100) NOT NULL,
  `Item_Name` varchar(300) NOT NULL,
  `MRP` double NOT NULL,
  `Qty_Ret` double NOT NULL,
  `S_Rate` double NOT NULL,
  `Item_Amt` double NOT NULL,
  `Ded_Amt` double NOT NULL,
  `Tax_Amt` double NOT NULL,
  `Total_Amt` double NOT NULL,
  `Total_Value` double NOT NULL,
  `Total_Ded` double NOT NULL,
  `Total_Tax` double NOT NULL,
  `Total_Refund` double NOT NULL,
  `Ex_Ded_Per` double NOT NULL,
  `Ex_Ded_Amt` double NOT NULL,
  `Gross_Refund` double NOT NULL,
  `Remark` varchar(500) DEFAULT NULL,
  `Login_Name` varchar(100) NOT NULL,
  `Customer_ID` varchar(100) DEFAULT NULL,
  `Refund_Amt` double NOT NULL,
  `Bal_Amt` double NOT NULL,
  `Company_Name` varchar(100) DEFAULT NULL,
  `Group_Name` varchar(100) DEFAULT NULL,
  `P_Rate` double(10,2) NOT NULL,
  `Return_Time` time NOT NULL,
  `HSNCode` varchar(20) NOT NULL,
  `CGST_Per` double(10,2) NOT NULL,
  `CGST_Amt` double(10,2) NOT NULL,
  `SGST_Per` double(10,2) NOT NULL,
  `SGST_Amt` double(10,2) NOT NULL,
  `IGST_Per` double(10,2) NOT NULL,
  `IGST_Amt` double(10,2) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `saletax` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `SaleTax_ID` varchar(100) NOT NULL,
  `Tax_Name` varchar(300) NOT NULL,
  `Tax_Per` double NOT NULL,
  `Sale_Group` varchar(300) NOT NULL,
  `Sale_Ledger` varchar(300) NOT NULL,
  `Tax_Group` varchar(300) NOT NULL,
  `Tax_Ledger` varchar(300) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `setting` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `AutoInsert` tinyint(1) NOT NULL,
  `Custom1` varchar(50) DEFAULT NULL,
  `Custom2` varchar(50) DEFAULT NULL,
  `Custom3` varchar(50) DEFAULT NULL,
  `iname` tinyint(1) NOT NULL,
  `pc` tinyint(1) NOT NULL,
  `sc` tinyint(1) NOT NULL,
  `sr` tinyint(1) NOT NULL,
  `c1` tinyint(1) NOT NULL,
  `c2` tinyint(1) NOT NULL,
  `c3` tinyint(1) NOT NULL,
  `mrp` tinyint(1) NOT NULL,
  `psi` tinyint(1) NOT NULL,
  `psr` tinyint(1) NOT NULL,
  `pcp` tinyint(1) NOT NULL,
  `Backup_Path` text DEFAULT NULL,
  `Version` varchar(100) DEFAULT NULL,
  `gname` tinyint(1) NOT NULL,
  `ccode` tinyint(1) NOT NULL,
  `pc0` varchar(1) NOT NULL,
  `pc1` varchar(1) NOT NULL,
  `pc2` varchar(1) NOT NULL,
  `pc3` varchar(1) NOT NULL,
  `pc4` varchar(1) NOT NULL,
  `pc5` varchar(1) NOT NULL,
  `pc6` varchar(1) NOT NULL,
  `pc7` varchar(1) NOT NULL,
  `pc8` varchar(1) NOT NULL,
  `pc9` varchar(1) NOT NULL,
  `sc0` varchar(1) NOT NULL,
  `sc1` varchar(1) NOT NULL,
  `sc2` varchar(1) NOT NULL,
  `sc3` varchar(1) NOT NULL,
  `sc4` varchar(1) NOT NULL,
  `sc5` varchar(1) NOT NULL,
  `sc6` varchar(1) NOT NULL,
  `sc7` varchar(1) NOT NULL,
  `sc8` varchar(1) NOT NULL,
  `sc9` varchar(1) NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `smsconfig` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Def` tinyint(1) DEFAULT NULL,
  `Host` text DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Message` varchar(100) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `stockinhand` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Date` date NOT NULL,
  `OpenStock` double NOT NULL,
  `Purchase` double NOT NULL,
  `Sales` double NOT NULL,
  `PurchaseReturn` double NOT NULL,
  `SalesReturn` double NOT NULL,
  `ClosingStock` double NOT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

CREATE TABLE IF NOT EXISTS `vendor` (
  `ID` int(11) NOT NULL AUTO_INCREMENT,
  `Vendor_ID` varchar(100) NOT NULL,
  `Vendor_Name` varchar(200) NOT NULL,
  `Contact_Person` varchar(300) DEFAULT NULL,
  `Phone` varchar(100) DEFAULT NULL,
  `Mobile` varchar(100) DEFAULT NULL,
  `Email` varchar(100) DEFAULT NULL,
  `Address` text DEFAULT NULL,
  `Remark` text DEFAULT NULL,
  `TIN` varchar(100) DEFAULT NULL,
  `Stax` varchar(100) DEFAULT NULL,
  `PAN` varchar(100) DEFAULT NULL,
  `Bank` varchar(100) DEFAULT NULL,
  `AcNo` varchar(100) DEFAULT NULL,
  PRIMARY KEY (`ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_unicode_ci;

-- ---------------------------------------------------------------------------------------------
-- Rows the program reads by fixed ID (WHERE ID='1', UPDATE ... WHERE ID='1') or as the only row.
-- ---------------------------------------------------------------------------------------------

-- setting row 1: label options, and price-code letters pc0..pc9 / sc0..sc9 (sample data: each
-- digit of a rate is printed as the letter stored for it).
INSERT IGNORE INTO `setting` (`ID`, `AutoInsert`, `Custom1`, `Custom2`, `Custom3`, `iname`, `pc`, `sc`, `sr`,
  `c1`, `c2`, `c3`, `mrp`, `psi`, `psr`, `pcp`, `Backup_Path`, `Version`, `gname`, `ccode`,
  `pc0`, `pc1`, `pc2`, `pc3`, `pc4`, `pc5`, `pc6`, `pc7`, `pc8`, `pc9`,
  `sc0`, `sc1`, `sc2`, `sc3`, `sc4`, `sc5`, `sc6`, `sc7`, `sc8`, `sc9`)
VALUES (1, 0, NULL, NULL, NULL, 1, 0, 0, 1,
  0, 0, 0, 1, 0, 0, 0, NULL, NULL, 0, 0,
  'A', 'B', 'C', 'D', 'E', 'F', 'G', 'H', 'I', 'J',
  'K', 'L', 'M', 'N', 'O', 'P', 'Q', 'R', 'S', 'T');

-- printsetting row 1: read by every report. Logo is a 1x1 white PNG, because ProfitReport and
-- CombinedReport cast the Logo value to Byte() and a NULL there fails.
INSERT IGNORE INTO `printsetting` (`ID`, `Print_Format`, `Header_Line_1`, `Header_Line_2`, `Footer_Line`,
  `Footer_Line_2`, `Logo`, `si_terms`, `sr_terms`)
VALUES (1, 'A4', 'MY SHOP', 'Shop address', 'Thank you. Visit again!', NULL,
  0x89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082,
  NULL, NULL);

-- barcodesetting row 1: read by position in Item (Item.ListAndPreview.vb) and BarcodeSetting.vb.
-- Barcode_Type is a BarCodeType name, Border_Type a DashStyle name, Fore_Color a colour name;
-- Bar_Height must read back as a whole number (Convert.ToInt32). Preview values are the
-- BarcodeSetting form's own defaults; the sheet is A4 with 5 x 13 labels, in inches.
-- Apply_Key stays empty (BarcodeSetting fills it from login.Serial_Key).
INSERT IGNORE INTO `barcodesetting` (`ID`, `Apply_Key`, `Barcode_Type`, `Border_Type`, `Fore_Color`, `Font_Family`,
  `Font_Size`, `Bar_Width`, `Bar_Height`, `Show_Text`, `Show_Border`, `Show_Checksum`, `Top_Text`, `Unit`,
  `Label_Width`, `Label_Height`, `Columns`, `Rows`, `Left_Gap`, `Top_Gap`, `V_Pitch`, `H_Pitch`, `DPI`,
  `Type`, `Width`, `Height`)
VALUES (1, '', 'Code128', 'Solid', 'Black', 'Arial',
  7, 0.6, 7, 1, 0, 0, 'MY SHOP', 'INCH',
  1.5, 0.83, 5, 13, 0.18, 0.42, 0.83, 1.6, 200,
  'A4', 8.27, 11.69);

-- generateid row 1: every code counter starts at 0.
INSERT IGNORE INTO `generateid` (`ID`, `SalesInvoice`, `ItemGroup`, `Item`, `Vendor`, `Company`, `Damage`, `Offer`,
  `AccGroup`, `Ledger`, `Customer`, `SaleTax`, `PurchaseTax`, `Voucher`, `PurchaseOrder`, `DebitNote`,
  `CreditNote`, `ExpHead`, `ExpID`, `Employee`, `Alteration`)
VALUES (1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

-- currency: Item.ListAndPreview.vb reads Code; INR prints as the rupee sign on labels.
INSERT IGNORE INTO `currency` (`ID`, `Code`) VALUES (1, 'INR');

-- One Admin login. Serial_Key and CPUID are left empty: no licence key is supplied here.
INSERT IGNORE INTO `login` (`ID`, `Reg_Date`, `Login_ID`, `Login_Name`, `Login_Type`, `Email`, `Password`,
  `Login_Status`, `Phone`, `Mobile`, `Country`, `State`, `City`, `Address`, `Account_Status`, `Last_Login`,
  `Serial_Key`, `Exp_Date`, `CPUID`)
VALUES (1, DATE_FORMAT(NOW(), '%Y-%m-%d'), 'admin', 'admin', 'Admin', 'admin@example.com', 'admin',
  'Active', NULL, NULL, NULL, NULL, NULL, NULL, 'Active', NOW(),
  '', '2099-12-31', '');
