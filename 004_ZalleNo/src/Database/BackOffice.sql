-- The back office tables and views ZalleNo reads and writes, in their plainest form: the
-- columns its SQL and table adapters name. SQL Server runs it as it is; so does the SQL Server
-- stand-in (stubs/SqlServer), which builds its SQLite database from it.

CREATE TABLE AcSM (
    Code nvarchar(20) NOT NULL,
    Name nvarchar(200),
    Commission decimal(18,4),
    IsNew nchar(1),
    CreateBy nvarchar(200),
    CreateDate datetime,
    EditBy nvarchar(200),
    EditDate datetime,
    PRIMARY KEY (Code)
);

CREATE TABLE AcCshInOut (
    DocumentNo varchar(20) NOT NULL,
    DocumentDate datetime,
    DocumentTime datetime,
    CashierId nvarchar(200),
    SupervisorId nvarchar(200),
    Amount money,
    CshInOut nvarchar(200),
    Terminal nvarchar(200),
    Notes ntext,
    CreateBy nvarchar(200),
    CreateDate datetime,
    EditBy nvarchar(200),
    EditDate datetime,
    Counter nvarchar(200),
    PRIMARY KEY (DocumentNo)
);

CREATE TABLE AcCshCnt (
    DocumentNo varchar(20) NOT NULL,
    DocumentTime datetime,
    CashierId nvarchar(200),
    Terminal nvarchar(200),
    DocumentDate datetime,
    Qty100 int,
    Qty50 int,
    Qty10 int,
    Qty5 int,
    Qty2 int,
    Qty1 int,
    Qty05 int,
    Qty02 int,
    Qty01 int,
    Qty005 int,
    Qty001 int,
    Amt100 decimal(18,4),
    Amt50 decimal(18,4),
    Amt10 decimal(18,4),
    Amt5 decimal(18,4),
    Amt2 decimal(18,4),
    Amt1 decimal(18,4),
    Amt05 decimal(18,4),
    Amt02 decimal(18,4),
    Amt01 decimal(18,4),
    Amt005 decimal(18,4),
    Amt001 decimal(18,4),
    CountTotal decimal(18,4),
    OpeningAmt decimal(18,4),
    CashIn decimal(18,4),
    CashOut decimal(18,4),
    TotalSales decimal(18,4),
    Balance decimal(18,4),
    Amt20 decimal(18,4),
    Qty20 int,
    CashDeposit decimal(18,4),
    CardDeposit decimal(18,4),
    CardReceived decimal(18,4),
    OtherDeposit decimal(18,4),
    OtherReceived decimal(18,4),
    SumCash decimal(18,4),
    SumOther decimal(18,4),
    CashReceived decimal(18,4),
    StartDateTime datetime,
    EndDateTime datetime,
    BankChargesCash decimal(18,4),
    Counter nvarchar(200),
    AmtVoucher decimal(18,4),
    AmtCoupon decimal(18,4),
    AmtCardMaster decimal(18,4),
    AmtCardVisa decimal(18,4),
    AmtCardOther decimal(18,4),
    TotalVoucher decimal(18,4),
    TotalCoupon decimal(18,4),
    TotalCardVisa decimal(18,4),
    TotalCardMaster decimal(18,4),
    TotalCardOther decimal(18,4),
    Type nvarchar(200),
    IsClosed nvarchar(200),
    IsVoid nvarchar(200),
    DefaultType nvarchar(200),
    PRIMARY KEY (DocumentNo)
);

CREATE TABLE AcCSMPOSUpload (
    DocumentNo varchar(20) NOT NULL,
    CardID nvarchar(200),
    DocumentDate datetime,
    SalesPerson nvarchar(200),
    Area nvarchar(200),
    ShipVia nvarchar(200),
    ShipAttention nvarchar(200),
    ShipAddress1 nvarchar(200),
    ShipAddress2 nvarchar(200),
    ShipAddress3 nvarchar(200),
    ShipAddress4 nvarchar(200),
    ShipTel1 nvarchar(200),
    ShipTel2 nvarchar(200),
    Amount decimal(18,4),
    Discount decimal(18,4),
    Tax decimal(18,4),
    Remark nvarchar(200),
    CreateBy nvarchar(200),
    CreateDate datetime,
    EditBy nvarchar(200),
    EditDate datetime,
    Counter nvarchar(200),
    IsSync nvarchar(200),
    Terminal nvarchar(200),
    Cash decimal(18,4),
    Cashier nvarchar(200),
    TotalQty float,
    Change decimal(18,4),
    DocumentTime datetime,
    Card decimal(18,4),
    Other decimal(18,4),
    CardNo nvarchar(200),
    BankCharges decimal(18,4),
    ApprovalCode nvarchar(200),
    CardType nvarchar(200),
    CardAccount nvarchar(200),
    TableNo nvarchar(200),
    Tax1 decimal(18,4),
    BankChargesType nvarchar(200),
    Point1 float,
    Point2 float,
    Point3 float,
    PointMethod nvarchar(200),
    Points decimal(18,4),
    PointAmount decimal(18,4),
    AllowPoint nvarchar(200),
    UploadDate datetime,
    PointExcludeDiscount nvarchar(200),
    SupervisorLogin nvarchar(200),
    Void nvarchar(200),
    IsVoidSync nvarchar(200),
    TermID nvarchar(200),
    JobNo nvarchar(200),
    DeleteLogin nvarchar(200),
    Point4 decimal(18,4),
    VoidLogin nvarchar(200),
    DiscountLogin nvarchar(200),
    ItemDiscount decimal(18,4),
    NetAmount decimal(18,4),
    PointCollect decimal(18,4),
    Status nvarchar(200),
    Pax int,
    Type nvarchar(200),
    CentBalance decimal(18,4),
    fGSTAmt decimal(18,4),
    fGSTRate decimal(18,4),
    GSTAcc nvarchar(200),
    NonGSTAcc nvarchar(200),
    GSTDept nvarchar(200),
    IsGSTReg nvarchar(200),
    fGSTAmtExc decimal(18,4),
    Tax1fGSTAmt decimal(18,4),
    Tax1WGST decimal(18,4),
    Tax1WOGST decimal(18,4),
    fGSTAmtDep decimal(18,4),
    IsTax1CompoundTax nvarchar(200),
    Tam8NnEvcWdiMewb nvarchar(200),
    IsGSTFullTaxInv nvarchar(200),
    IsInv nvarchar(200),
    PRIMARY KEY (DocumentNo)
);

CREATE TABLE AcCSDPOSUpload (
    DocumentNo varchar(20) NOT NULL,
    ItemNo int NOT NULL,
    StockID nvarchar(200),
    Qty decimal(18,4),
    Cost decimal(18,4),
    Price decimal(18,4),
    Discount decimal(18,4),
    Notes nvarchar(200),
    CreateBy nvarchar(200),
    CreateDate datetime,
    EditBy nvarchar(200),
    EditDate datetime,
    BarCode nvarchar(200),
    UOM nvarchar(200),
    UomQty decimal(18,4),
    StkPoint1 decimal(18,4),
    StkPoint2 decimal(18,4),
    StkPoint3 decimal(18,4),
    StkPointMethod nvarchar(200),
    IsWeight nvarchar(200),
    IsPwp nvarchar(200),
    MixID nvarchar(200),
    IsSent nvarchar(200),
    IsStkQty nvarchar(200),
    IsFreeOne nvarchar(200),
    FOC nvarchar(200),
    MinPriceLogin nvarchar(200),
    RecNo int,
    ItemAmount decimal(18,4),
    ItemTotal decimal(18,4),
    NegativeQtyLogin nvarchar(200),
    DiscPercent decimal(18,4),
    DiscountLogin nvarchar(200),
    StkPoint4 decimal(18,4),
    StkPoints decimal(18,4),
    StkPointAmt decimal(18,4),
    IsWeightItem nvarchar(200),
    MinimumPrice decimal(18,4),
    PromoPrice decimal(18,4),
    StkDiscQty decimal(18,4),
    StkDiscount decimal(18,4),
    PwpPrice decimal(18,4),
    PwpAmount decimal(18,4),
    DiscountPromo decimal(18,4),
    DiscountQtyDisc decimal(18,4),
    DiscountMixMatch decimal(18,4),
    DiscountPWP decimal(18,4),
    MixNoOfItem int,
    MixDiscount decimal(18,4),
    DiscountUser decimal(18,4),
    FreeOneQty int,
    StkGroupPoints decimal(18,4),
    StkGroupPointAmount decimal(18,4),
    TaxPerc decimal(18,4),
    SMCode nvarchar(200),
    fGSTAmt decimal(18,4),
    GSTRateD decimal(18,4),
    sIsGSTCom nvarchar(200),
    GstPrice decimal(18,4),
    sIsGST nvarchar(200),
    PriceWGST decimal(18,4),
    PriceWOGST decimal(18,4),
    DiscWGST decimal(18,4),
    DiscWOGST decimal(18,4),
    ItemTotalWGST decimal(18,4),
    GSTComAmt decimal(18,4),
    GSTAccD nvarchar(200),
    GSTDeptD nvarchar(200),
    IsGstTaxExc nvarchar(200),
    AcGstTaxCode nvarchar(200),
    PriceInput decimal(18,4),
    IsTradeIn nvarchar(200),
    PRIMARY KEY (DocumentNo, ItemNo)
);

CREATE TABLE AcCsm (
    DocumentNo nvarchar(200) NOT NULL,
    DocumentDate datetime,
    CardID nvarchar(200),
    Terminal nvarchar(200),
    Counter nvarchar(200),
    Cashier nvarchar(200),
    Amount decimal(18,4),
    NetAmount decimal(18,4),
    PRIMARY KEY (DocumentNo)
);

CREATE TABLE SysParam (
    DRATAZOServerSocketCompatibleVersion nvarchar(200)
);

CREATE TABLE AcBoostSetting (
    MerchantId nvarchar(200),
    BoostApiKey nvarchar(200),
    BoostApiSecret nvarchar(200),
    BoostAPIToken nvarchar(2000),
    IsSandBox nchar(1)
);

CREATE TABLE AcStkCt (
    Code nvarchar(20) NOT NULL,
    PRIMARY KEY (Code)
);

CREATE TABLE AcStkAll (
    Code nvarchar(20) NOT NULL,
    Uom nvarchar(200),
    IsBaseUom nvarchar(200),
    BarCode nvarchar(200),
    POSPrice decimal(18,4),
    Description nvarchar(200),
    Description1 nvarchar(200),
    Category nvarchar(200),
    Cost decimal(18,4),
    Price1 decimal(18,4),
    Price2 decimal(18,4),
    Price3 decimal(18,4),
    Price4 decimal(18,4),
    Price5 decimal(18,4),
    BalanceQty decimal(18,4),
    Notes nvarchar(200),
    Grp nvarchar(200),
    Brand nvarchar(200),
    Colour nvarchar(200),
    Sizes nvarchar(200),
    MinimumPrice decimal(18,4),
    POSPoints decimal(18,4),
    POSRedeemPoints decimal(18,4),
    ISBN nvarchar(200),
    Pwp nvarchar(200),
    PwpDate datetime,
    PwpEndDate datetime,
    POSPwpAmount decimal(18,4),
    POSPwpPrice decimal(18,4),
    PwpAmount decimal(18,4),
    MixID nvarchar(200),
    DiscQty decimal(18,4),
    Discount decimal(18,4),
    UomDiscount decimal(18,4),
    POSIsFreeOne nvarchar(200),
    PromoPrice decimal(18,4),
    PromoStaTime datetime,
    PromoEndTime datetime,
    StkStaDate datetime,
    FreeStaDate datetime,
    FreeEndDate datetime,
    ChPriceExc decimal(18,4),
    EditDate datetime,
    MixStaDate datetime,
    MixEndDate datetime,
    MixNoItem nvarchar(200),
    MixDiscount decimal(18,4),
    Tax decimal(18,4),
    ArticleNo nvarchar(200),
    Active nvarchar(200),
    AcGstTaxCodeSupply nvarchar(200),
    IsOpenNotes nvarchar(200),
    sIsGSTCom nvarchar(200),
    sIsGSTItem nvarchar(200),
    NextModifierGroup nvarchar(200),
    IsValue nvarchar(200),
    PosUpdateDate datetime,
    CostingMethod nvarchar(200),
    PRIMARY KEY (Code)
);

CREATE TABLE AcStkBal (
    Code nvarchar(200),
    Counter nvarchar(200),
    Active nvarchar(200)
);

CREATE VIEW vwPOSStockAll AS
    SELECT a.Code AS StockID, a.Uom, a.IsBaseUom, a.BarCode, a.POSPrice, a.Description, a.Description1, a.Category, a.Cost, a.Price1, a.Price2, a.Price3, a.Price4, a.Price5, a.BalanceQty, a.Notes, a.Grp, a.Brand, a.Colour, a.Sizes, a.MinimumPrice, a.POSPoints, a.POSRedeemPoints, a.ISBN, a.Pwp, a.PwpDate, a.PwpEndDate, a.POSPwpAmount, a.POSPwpPrice, a.PwpAmount, a.MixID, a.DiscQty, a.Discount, a.UomDiscount, a.POSIsFreeOne, a.PromoPrice, a.PromoStaTime, a.PromoEndTime, a.StkStaDate, a.FreeStaDate, a.FreeEndDate, a.ChPriceExc, a.EditDate, a.MixStaDate, a.MixEndDate, a.MixNoItem, a.MixDiscount, a.Tax, a.ArticleNo, a.Active, a.AcGstTaxCodeSupply, a.IsOpenNotes, a.sIsGSTCom, a.sIsGSTItem, a.NextModifierGroup, a.IsValue, a.PosUpdateDate, a.CostingMethod,
        b.Counter
    FROM AcStkAll a JOIN AcStkBal b ON b.Code = a.Code;

CREATE TABLE AcStkMultiBarcode (
    StockID nvarchar(200),
    Uom nvarchar(200),
    Barcode nvarchar(200)
);

CREATE TABLE AcGroup (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcCat (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcPosMenu (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcPosCatMenu (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcPosItemMenu (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcPosModifierGroup (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcPosModifier (
    Code nvarchar(20),
    Description nvarchar(200)
);

CREATE TABLE AcCard (
    Code nvarchar(200),
    Name nvarchar(200),
    Address1 nvarchar(200),
    Address2 nvarchar(200),
    Address3 nvarchar(200),
    Address4 nvarchar(200),
    Area nvarchar(200),
    Tel1 nvarchar(200),
    Tel2 nvarchar(200),
    Fax nvarchar(200),
    Email nvarchar(200),
    Password nvarchar(200),
    Race nvarchar(200),
    DOB nvarchar(200),
    Occupation nvarchar(200),
    MaritalStatus nvarchar(200),
    IncomeCode nvarchar(200),
    CreateBy nvarchar(200),
    CreateDate datetime,
    EditBy nvarchar(200),
    EditDate datetime,
    SalesPerson nvarchar(200),
    Gender nvarchar(200),
    Name1 nvarchar(200),
    HandPhone nvarchar(200),
    Contact1 nvarchar(200),
    Contact2 nvarchar(200),
    AllowExceed nvarchar(200),
    IsMember nvarchar(200),
    ICNo nvarchar(200),
    MemberNo nvarchar(200),
    PointMethod nvarchar(200),
    PriceCode nvarchar(200),
    CustomerDiscount1 decimal(18,4),
    CustomerDiscount2 decimal(18,4),
    CustomerDiscount3 decimal(18,4),
    CustomerDiscount4 decimal(18,4),
    CardGroup nvarchar(200),
    CustomerTermID nvarchar(200),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    Active nvarchar(200),
    PointBal1 decimal(18,4),
    PointBal2 decimal(18,4),
    Notes nvarchar(200),
    Type nvarchar(200)
);

CREATE TABLE AcCardCounter (
    CardID nvarchar(200),
    Counter nvarchar(200),
    Active nvarchar(200)
);

CREATE TABLE AcPersonal (
    Code nvarchar(200),
    Name nvarchar(200),
    CreateDate datetime,
    CreateBy nvarchar(200),
    EditDate datetime,
    EditBy nvarchar(200),
    FNBPassword nvarchar(200),
    Active nvarchar(200),
    IsSupervisor nvarchar(200)
);

CREATE TABLE AcPersonalCounter (
    UserCode nvarchar(200),
    Counter nvarchar(200),
    Active nvarchar(200)
);

CREATE TABLE AcSMCounter (
    SalesPersonCode nvarchar(200),
    Counter nvarchar(200),
    Active nvarchar(200)
);

CREATE TABLE AcDefAcc (
    Card1 nvarchar(200),
    Card2 nvarchar(200),
    Card3 nvarchar(200),
    Card4 nvarchar(200),
    Card5 nvarchar(200),
    AllowPoint nvarchar(200),
    Points decimal(18,4),
    PointAmount decimal(18,4),
    PwpGrp1 nvarchar(200),
    PwpGrp2 nvarchar(200),
    PwpGrp3 nvarchar(200),
    fGSTRate decimal(18,4),
    sGSTTax nvarchar(200),
    fNonGSTRate decimal(18,4),
    sNonGSTTax nvarchar(200),
    DefaultDepartment nvarchar(200),
    Cash nvarchar(200),
    Currency nvarchar(200),
    GstSalesTaxCode nvarchar(200),
    GstNonTaxCode nvarchar(200),
    GSTEffectiveDate datetime,
    sIsGST nvarchar(200)
);

CREATE TABLE AcAcc (
    Code nvarchar(200),
    Description nvarchar(200)
);

CREATE TABLE AcCreditCard (
    Code nvarchar(200),
    Description nvarchar(200)
);

CREATE TABLE AcModifier (
    ModifierGroup nvarchar(200),
    Modifier nvarchar(200),
    IsStk nvarchar(200),
    Price decimal(18,4),
    Barcode nvarchar(200)
);

CREATE TABLE AcModifierItem (
    Barcode nvarchar(200),
    ModifierGroup nvarchar(200),
    ModifierGroupQty int,
    NextModifierGroup nvarchar(200)
);

CREATE TABLE AcModifierGroup (
    Code nvarchar(200),
    Printer nvarchar(200),
    ModifierGroupQty int,
    NextModifierGroup nvarchar(200)
);

CREATE TABLE AcDrataZoPromoM (
    DocumentNo nvarchar(200),
    Counter nvarchar(200),
    DocumentType nvarchar(200),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    Confirmation nvarchar(200),
    Active nvarchar(200),
    MixID nvarchar(200),
    MixQty int,
    Discount decimal(18,4),
    QtyDiscType int,
    BuyFixedQty int,
    FixedQtyDiscount decimal(18,4),
    QtyDiscValue decimal(18,4),
    IsQtyDiscValue nvarchar(200),
    CardGroup nvarchar(200)
);

CREATE TABLE AcDrataZoPromoD (
    DocumentNo nvarchar(200),
    StockID nvarchar(200),
    UOM nvarchar(200),
    PWPPrice decimal(18,4),
    PWPAmount decimal(18,4),
    PromoPrice decimal(18,4),
    Active nvarchar(200)
);

CREATE TABLE AcDrataZoPromoCardGroup (
    DocumentNo nvarchar(200),
    DiscountType nvarchar(200),
    DiscountTypeDesc nvarchar(200),
    Discount decimal(18,4)
);

CREATE VIEW vwGetPromotion AS
    SELECT m.DateStart, m.DateEnd, m.TimeStart, m.TimeEnd, m.DocumentType, d.StockID, d.UOM AS Uom, d.PromoPrice,
        m.BuyFixedQty, m.QtyDiscValue, m.IsQtyDiscValue, m.Counter, m.Confirmation
    FROM AcDrataZoPromoM m JOIN AcDrataZoPromoD d ON d.DocumentNo = m.DocumentNo;
