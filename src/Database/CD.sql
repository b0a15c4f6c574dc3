-- The program's database CD: one table per database table that its code reads or writes.
CREATE TABLE CarSpace (
    TotalSpace int NOT NULL,
    NormalUse int NOT NULL,
    MemberUse int NOT NULL,
    HoldSpace int NOT NULL,
    Area1 int NOT NULL,
    Area2 int NOT NULL,
    Area3 int NOT NULL,
    Area4 int NOT NULL,
    Area5 int NOT NULL,
    Area6 int NOT NULL,
    Area7 int NOT NULL,
    Area8 int NOT NULL,
    Area9 int NOT NULL,
    Area10 int NOT NULL,
    PRIMARY KEY (TotalSpace)
);
CREATE TABLE CoinLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    Coin50 int NULL,
    Coin10 int NULL,
    Coin5 int NULL,
    Coin1 int NULL,
    TotalCoin int NULL,
    RemoteIP nvarchar(50) NULL,
    OperName nvarchar(20) NULL,
    UserID varchar(20) NULL,
    CheckDone bit NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE CoinLog2 (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    Coin50 int NULL,
    Coin10 int NULL,
    Coin5 int NULL,
    Coin1 int NULL,
    TotalCoin int NULL,
    RemoteIP nvarchar(50) NULL,
    OperName nvarchar(20) NULL,
    UserID varchar(20) NULL,
    CheckDone bit NULL,
    StationID varchar(10) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE CoinLog3 (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    Coin50 int NULL,
    Coin10 int NULL,
    Coin5 int NULL,
    Coin1 int NULL,
    TotalCoin int NULL,
    RemoteIP nvarchar(50) NULL,
    OperName nvarchar(20) NULL,
    UserID varchar(20) NULL,
    CheckDone bit NULL,
    StationID varchar(10) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE DayMoney (
    WeekDayValue smallint NOT NULL,
    WeekDayName nchar(10) NULL,
    FirstHorse decimal(8,3) NULL,
    LimitMoney decimal(8,3) NULL,
    DayM decimal(8,3) NULL,
    H00 decimal(8,3) NULL,
    H01 decimal(8,3) NULL,
    H02 decimal(8,3) NULL,
    H03 decimal(8,3) NULL,
    H04 decimal(8,3) NULL,
    H05 decimal(8,3) NULL,
    H06 decimal(8,3) NULL,
    H07 decimal(8,3) NULL,
    H08 decimal(8,3) NULL,
    H09 decimal(8,3) NULL,
    H10 decimal(8,3) NULL,
    H11 decimal(8,3) NULL,
    H12 decimal(8,3) NULL,
    H13 decimal(8,3) NULL,
    H14 decimal(8,3) NULL,
    H15 decimal(8,3) NULL,
    H16 decimal(8,3) NULL,
    H17 decimal(8,3) NULL,
    H18 decimal(8,3) NULL,
    H19 decimal(8,3) NULL,
    H20 decimal(8,3) NULL,
    H21 decimal(8,3) NULL,
    H22 decimal(8,3) NULL,
    H23 decimal(8,3) NULL,
    PRIMARY KEY (WeekDayValue)
);
CREATE TABLE DisCountLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    UserID varchar(20) NULL,
    LogInTime datetime NULL,
    CardSN nvarchar(50) NULL,
    DisCountHour tinyint NULL,
    CustomerCode nvarchar(50) NULL,
    CheckDone bit NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE EInvoiceInfo (
    ParkID varchar(10) NOT NULL,
    MonthMark varchar(5) NOT NULL,
    IssueMark tinyint NOT NULL,
    EI_SN_Start varchar(10) NOT NULL,
    EI_SN_End varchar(10) NOT NULL,
    EI_SN_Count int NOT NULL,
    IsDisable bit NOT NULL,
    Reserve1 varchar(50) NOT NULL,
    Reserve2 varchar(50) NOT NULL,
    PRIMARY KEY (MonthMark, IssueMark)
);
CREATE TABLE EInvoiceLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    ParkID varchar(10) NOT NULL,
    MachineID varchar(1) NOT NULL,
    UID varchar(16) NOT NULL,
    InvoiceSN varchar(10) NOT NULL,
    InvoiceDate datetime NOT NULL,
    InvoiceMoney int NOT NULL,
    BuyerIdentifier varchar(10) NOT NULL,
    DonateMark varchar(1) NOT NULL,
    PrintMark varchar(1) NOT NULL,
    RandomNumber varchar(4) NOT NULL,
    CarrierType varchar(6) NOT NULL,
    CarrierId1 varchar(16) NOT NULL,
    CarrierId2 varchar(16) NOT NULL,
    NPOBAN varchar(8) NOT NULL,
    PrintState tinyint NOT NULL,
    TransferDone bit NOT NULL,
    Reserve1 varchar(10) NOT NULL,
    Reserve2 varchar(255) NOT NULL,
    PRIMARY KEY (InvoiceSN)
);
CREATE TABLE EInvoice_ErrLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NOT NULL,
    MachineID varchar(1) NOT NULL,
    UID varchar(16) NOT NULL,
    InvoiceMoney int NOT NULL,
    DataString varchar(max) NOT NULL,
    RePrintFlag bit NOT NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE MemberPayLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    UserID varchar(20) NULL,
    LogTime datetime NULL,
    Cash int NULL,
    IPass int NULL,
    Money int NULL,
    Remark varchar(100) NULL,
    TransferDone bit NULL,
    CheckDone bit NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE ParkInfo (
    ParkID varchar(10) NOT NULL,
    ParkName nvarchar(50) NOT NULL,
    OwnerName nvarchar(50) NOT NULL,
    AreaName nvarchar(50) NOT NULL,
    Lat varchar(20) NOT NULL,
    Lng varchar(20) NOT NULL,
    Location nvarchar(100) NOT NULL,
    Telephone varchar(20) NOT NULL,
    BusinessHours nvarchar(50) NOT NULL,
    ChargeWay nvarchar(100) NOT NULL,
    PRIMARY KEY (ParkID)
);
CREATE TABLE RemoteLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    CommTime datetime NOT NULL,
    UserIP nchar(20) NULL,
    UserName nchar(20) NULL,
    CommType nvarchar(50) NULL,
    CommValue1 nvarchar(100) NULL,
    CommValue2 nvarchar(100) NULL,
    CommValue3 nvarchar(100) NULL,
    CommValue4 nvarchar(100) NULL,
    CommValue5 nvarchar(100) NULL,
    CommValue6 nvarchar(100) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE UserData (
    UserID varchar(24) NOT NULL,
    LogInTime datetime NULL,
    ParkMode varchar(20) NULL,
    Pay decimal(10,2) NULL,
    PayTemp decimal(10,2) NULL,
    PayTime datetime NULL,
    CarExit bit NOT NULL DEFAULT 0,
    CheckDone bit NOT NULL DEFAULT 0,
    MobileID varchar(20) NULL,
    BateTime decimal(10,2) NULL,
    BateMoney decimal(10,2) NULL,
    LicKey varchar(50) NULL,
    LicUnit varchar(50) NULL,
    Employee varchar(20) NULL,
    NeedPay decimal(10,2) NULL,
    CompanyNum varchar(20) NULL,
    PhotoPath varchar(255) NULL,
    TranKind varchar(20) NULL,
    ElectronicMoney decimal(6,0) NULL,
    PRIMARY KEY (UserID)
);
CREATE TABLE UserInfo (
    UserID nvarchar(20) NOT NULL,
    UserName nvarchar(50) NULL,
    CarNumber nvarchar(20) NULL,
    UserPhone nvarchar(20) NULL,
    TenancyStart datetime NULL,
    TenancyEnd datetime NULL,
    TenancyMoney smallint NOT NULL,
    In1 smalldatetime NULL,
    Out1 smalldatetime NULL,
    In2 smalldatetime NULL,
    Out2 smalldatetime NULL,
    In3 smalldatetime NULL,
    Out3 smalldatetime NULL,
    In4 smalldatetime NULL,
    Out4 smalldatetime NULL,
    In5 smalldatetime NULL,
    Out5 smalldatetime NULL,
    In6 smalldatetime NULL,
    Out6 smalldatetime NULL,
    In7 smalldatetime NULL,
    Out7 smalldatetime NULL,
    In8 smalldatetime NULL,
    Out8 smalldatetime NULL,
    LogIn bit NOT NULL,
    TenancyEnable bit NOT NULL,
    LastLogIn datetime NULL,
    CheckDay datetime NULL,
    PhotoPath nvarchar(255) NULL,
    PRIMARY KEY (UserID)
);
CREATE TABLE SurplusData (
    LogTime datetime NOT NULL,
    SurplusSpace int NOT NULL
);
CREATE TABLE WaWa_QRCode_Detail (
    UserID varchar(20) NOT NULL,
    CreateTime datetime NOT NULL,
    UseTime varchar(20) NOT NULL,
    QRCode varchar(255) NOT NULL,
    IsUsed bit NOT NULL
);
CREATE TABLE AllowKeySN (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    KeySN varchar(50) NOT NULL,
    StoreName nvarchar(50) NULL,
    Description nvarchar(100) NULL,
    IsDisable bit NOT NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE ClientData (
    ClientIP varchar(50) NOT NULL,
    ClientName nvarchar(50) NULL,
    ClientPort int NOT NULL,
    PRIMARY KEY (ClientIP)
);
CREATE TABLE EIDiscount_Store (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    StoreID varchar(10) NOT NULL,
    StoreName nvarchar(50) NULL,
    Telephone varchar(20) NULL,
    Description nvarchar(100) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE PlateControlList (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    PlateNum nvarchar(20) NOT NULL,
    ControlMode bit NOT NULL,
    UnitName nvarchar(50) NULL,
    Description nvarchar(100) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE SpecialDay (
    SpDate datetime NOT NULL,
    SpTxt nvarchar(50) NULL,
    PRIMARY KEY (SpDate)
);
CREATE TABLE FinalData (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    UserID varchar(24) NULL,
    ParkMode nvarchar(20) NULL,
    LogInTime datetime NULL,
    LogOutTime datetime NULL,
    UseTime int NULL,
    Pay decimal(10,2) NULL,
    Remark nvarchar(20) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE FinalCheck (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    CheckTime datetime NULL,
    CheckMode nvarchar(20) NULL,
    TotalPay decimal(10,2) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE MemberLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    UserID varchar(24) NULL,
    LogTime datetime NULL,
    LogMode varchar(10) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE UnLegal (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    UserID varchar(24) NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE InsertCoinLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    InsertMode nvarchar(20) NULL,
    UserID varchar(24) NULL,
    TotalCoin int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE InsertCoinLog3 (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    InsertMode nvarchar(20) NULL,
    UserID varchar(24) NULL,
    TotalCoin int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE SupplyCoinLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    SupplyMode nvarchar(20) NULL,
    TotalCoin int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE InvoiceData (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    InvoiceSN varchar(10) NULL,
    InvoiceDate datetime NULL,
    InvoiceMoney int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE PaperMoneyLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    UserID varchar(24) NULL,
    Money int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE PaperMoneyLog3 (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    UserID varchar(24) NULL,
    Money int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE TokenMoneyLog (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    UserID varchar(24) NULL,
    Money int NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE DisCountLog_Net (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    LogTime datetime NULL,
    CustomerCode nvarchar(20) NULL,
    DisCountHour tinyint NULL,
    PRIMARY KEY (LogSN)
);
CREATE TABLE CalBilling (
    LogSN decimal(18,0) IDENTITY(1,1) NOT NULL,
    BillTime datetime NULL,
    UserID varchar(24) NULL,
    Money int NULL,
    PRIMARY KEY (LogSN)
);
-- A new install's rows that the forms only edit (they have no add item): the fee table, a day per
-- WeekDayValue (0 Sunday to 6 Saturday, 7 the special days) with fees of 0; the car-park info; the
-- car-space counts.
INSERT INTO DayMoney VALUES
    (0, N'星期日', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (1, N'星期一', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (2, N'星期二', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (3, N'星期三', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (4, N'星期四', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (5, N'星期五', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (6, N'星期六', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
    (7, N'特殊假日', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO ParkInfo VALUES ('', '', '', '', '', '', '', '', '', '');
INSERT INTO CarSpace VALUES (0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
