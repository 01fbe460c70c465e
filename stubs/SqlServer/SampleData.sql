-- A small sample back office for the SQL Server stand-in: the counter C01 with a stock item,
-- its menus, customers, users, salespersons, promotions, the counter HQ (the window's default
-- counter), and the Boost setting that the gateway stand-in accepts when started with the key
-- BOOST_KEY and secret BOOST_SECRET.
INSERT INTO SysParam VALUES ('2019.1 Build 0005');
INSERT INTO AcStkCt VALUES ('C01');
INSERT INTO AcStkCt VALUES ('HQ');
INSERT INTO AcBoostSetting VALUES ('M0001', 'BOOST_KEY', 'BOOST_SECRET', '', 'Y');
INSERT INTO AcSM (Code, Name, Commission, IsNew, CreateBy, CreateDate, EditBy, EditDate) VALUES ('SM01', 'Sales One', 2.5, 'N', 'ADMIN', '2026-01-01 09:00:00.000', 'ADMIN', '2026-01-01 09:00:00.000');
INSERT INTO AcSMCounter VALUES ('SM01', 'C01', 'Y');
INSERT INTO AcStkAll (Code, Uom, IsBaseUom, BarCode, POSPrice, Description, Category, Cost, Price1, BalanceQty, Active, EditDate)
    VALUES ('ST001', 'PCS', 'Y', '9555000000011', 4.5, 'Coffee', 'DRINK', 1.2, 4.5, 100, 'Y', '2026-01-01 09:00:00.000');
INSERT INTO AcStkBal VALUES ('ST001', 'C01', 'Y');
INSERT INTO AcStkMultiBarcode VALUES ('ST001', 'PCS', '9555000000028');
INSERT INTO AcGroup VALUES ('DRINK', 'Drinks');
INSERT INTO AcCat VALUES ('DRINK', 'Drinks');
INSERT INTO AcPosMenu VALUES ('M1', 'Main');
INSERT INTO AcPosCatMenu VALUES ('M1', 'Drinks');
INSERT INTO AcPosItemMenu VALUES ('ST001', 'Coffee');
INSERT INTO AcPosModifierGroup VALUES ('SUGAR', 'Sugar');
INSERT INTO AcPosModifier VALUES ('LESS', 'Less sugar');
INSERT INTO AcModifier VALUES ('SUGAR', 'LESS', 'N', 0, '');
INSERT INTO AcModifierItem VALUES ('9555000000011', 'SUGAR', 1, '');
INSERT INTO AcModifierGroup VALUES ('SUGAR', 'KITCHEN', 1, '');
INSERT INTO AcCard (Code, Name, Type, Active, CreateDate, EditDate) VALUES ('CUST01', 'Walk In', 'C', 'Y', '2026-01-01 09:00:00.000', '2026-01-01 09:00:00.000');
INSERT INTO AcCardCounter VALUES ('CUST01', 'C01', 'Y');
INSERT INTO AcPersonal VALUES ('U01', 'Cashier One', '2026-01-01 09:00:00.000', 'ADMIN', '2026-01-01 09:00:00.000', 'ADMIN', '1234', 'Y', 'N');
INSERT INTO AcPersonalCounter VALUES ('U01', 'C01', 'Y');
INSERT INTO AcDefAcc (Card1, Card2, Card3, Card4, Card5, AllowPoint, Points, PointAmount, Cash, Currency) VALUES ('VISA', 'MASTER', '', '', '', 'N', 0, 0, 'CASH', 'MYR');
INSERT INTO AcAcc VALUES ('VISA', 'Visa Card');
INSERT INTO AcCreditCard VALUES ('VISA', 'Visa Card');
INSERT INTO AcDrataZoPromoM (DocumentNo, Counter, DocumentType, DateStart, DateEnd, Confirmation, Active, QtyDiscType, BuyFixedQty, QtyDiscValue, IsQtyDiscValue)
    VALUES ('PR01', 'C01', 'STKPROMO', '2026-01-01 00:00:00.000', '2099-12-31 00:00:00.000', 'Y', 'Y', 0, 0, 0, 'N');
INSERT INTO AcDrataZoPromoD VALUES ('PR01', 'ST001', 'PCS', 0, 0, 3.9, 'Y');
