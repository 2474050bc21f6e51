-- Storage.sql: the program's own SQLite database (tables, views, seed rows).
-- The DBOP stand-in runs this file when the database file does not exist yet.
-- Text compares without case (COLLATE NOCASE); dates are TEXT holding 'yyyy-MM-dd HH:mm:ss';
-- rows are deleted by setting Isdel=1. Views carry the Chinese column names the forms use; where
-- a form reads "select *" by position, the column order below is that position.

-- ===================================================================== tables

-- Number counters: GetCode/add run "set Code=Code+1", then read Code.
CREATE TABLE AdminCode (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CodeType TEXT COLLATE NOCASE DEFAULT '',
    Code INTEGER DEFAULT 0
);

-- Trial counter read and written by FormLogin.
CREATE TABLE LoginInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    UseTime TEXT DEFAULT '',
    Number INTEGER DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

-- Users; the flags are the permissions FormMain, FormJurisdiction and FormFeeManage read.
CREATE TABLE UserInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Code TEXT COLLATE NOCASE DEFAULT '',
    Name TEXT COLLATE NOCASE DEFAULT '',
    CompanyCode TEXT COLLATE NOCASE DEFAULT '',
    CompanyName TEXT COLLATE NOCASE DEFAULT '',
    State TEXT COLLATE NOCASE DEFAULT '',
    Memo TEXT COLLATE NOCASE DEFAULT '',
    username TEXT COLLATE NOCASE DEFAULT '',
    password TEXT COLLATE NOCASE DEFAULT '',
    IsOrder INTEGER DEFAULT 0,
    IsInSearch INTEGER DEFAULT 0,
    IsInCheck INTEGER DEFAULT 0,
    IsInAttemper INTEGER DEFAULT 0,
    IsIn INTEGER DEFAULT 0,
    IsOutSearch INTEGER DEFAULT 0,
    IsOutAttemper INTEGER DEFAULT 0,
    IsOutCheck INTEGER DEFAULT 0,
    IsOut INTEGER DEFAULT 0,
    IsCheckSearch INTEGER DEFAULT 0,
    IsCheck INTEGER DEFAULT 0,
    IsGoodsInfoSearch INTEGER DEFAULT 0,
    IsCheckInfoSearch INTEGER DEFAULT 0,
    IsFeeManage INTEGER DEFAULT 0,
    IsStorage INTEGER DEFAULT 0,
    IsGoodsSum INTEGER DEFAULT 0,
    IsFeeSum INTEGER DEFAULT 0,
    IsUser INTEGER DEFAULT 0,
    IsCustomer INTEGER DEFAULT 0,
    IsRate INTEGER DEFAULT 0,
    IsGoodsType INTEGER DEFAULT 0,
    IsFeeType INTEGER DEFAULT 0,
    IsDoFee INTEGER DEFAULT 0,
    IsAuditing INTEGER DEFAULT 0,
    IsFeeCheck INTEGER DEFAULT 0,
    IsSign INTEGER DEFAULT 0,
    IsOver INTEGER DEFAULT 0,
    NotAuditing INTEGER DEFAULT 0,
    NotFeeCheck INTEGER DEFAULT 0,
    IsSetUser INTEGER DEFAULT 0,
    IsSystem INTEGER DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

-- Goods items. The order is that of ViewGoods (read by position up to 65).
CREATE TABLE Goods (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    GoodsState TEXT COLLATE NOCASE DEFAULT '',
    OrderNo TEXT COLLATE NOCASE DEFAULT '',
    BillNo TEXT COLLATE NOCASE DEFAULT '',
    StorageNo TEXT COLLATE NOCASE DEFAULT '',
    StorageName TEXT COLLATE NOCASE DEFAULT '',
    DepotNo TEXT COLLATE NOCASE DEFAULT '',
    GoodsNo TEXT COLLATE NOCASE DEFAULT '',
    GoodsName TEXT COLLATE NOCASE DEFAULT '',
    GoodsType1 TEXT COLLATE NOCASE DEFAULT '',
    GoodsType2 TEXT COLLATE NOCASE DEFAULT '',
    Packaging TEXT COLLATE NOCASE DEFAULT '',
    Amount REAL DEFAULT 0,
    Units TEXT COLLATE NOCASE DEFAULT '',
    Weight REAL DEFAULT 0,
    vol REAL DEFAULT 0,
    Type TEXT COLLATE NOCASE DEFAULT '',
    Color TEXT COLLATE NOCASE DEFAULT '',
    Mode TEXT COLLATE NOCASE DEFAULT '',
    ProducePlace TEXT COLLATE NOCASE DEFAULT '',
    ProduceDate TEXT DEFAULT '',
    ShelfLife REAL DEFAULT 0,
    Length REAL DEFAULT 0,
    Width REAL DEFAULT 0,
    Height REAL DEFAULT 0,
    InptPerson TEXT COLLATE NOCASE DEFAULT '',
    InptDate TEXT DEFAULT '',
    AmendPerson TEXT COLLATE NOCASE DEFAULT '',
    AmendDate TEXT DEFAULT '',
    SortFlag INTEGER DEFAULT 0,
    SortDate TEXT DEFAULT '',
    SortPerson TEXT COLLATE NOCASE DEFAULT '',
    SortNo TEXT COLLATE NOCASE DEFAULT '',
    InCheckFlag INTEGER DEFAULT 0,
    InCheckDate TEXT DEFAULT '',
    InCheckPerson TEXT COLLATE NOCASE DEFAULT '',
    InCheckNo TEXT COLLATE NOCASE DEFAULT '',
    InCheckMemo TEXT COLLATE NOCASE DEFAULT '',
    AttemperFlag INTEGER DEFAULT 0,
    AttemperDate TEXT DEFAULT '',
    AttemperPerson TEXT COLLATE NOCASE DEFAULT '',
    AttemperNo TEXT COLLATE NOCASE DEFAULT '',
    InFlag INTEGER DEFAULT 0,
    InDate TEXT DEFAULT '',
    InPerson TEXT COLLATE NOCASE DEFAULT '',
    InNo TEXT COLLATE NOCASE DEFAULT '',
    InDifFlag INTEGER DEFAULT 0,
    CheckFlag INTEGER DEFAULT 0,
    CheckDate TEXT DEFAULT '',
    CheckPerson TEXT COLLATE NOCASE DEFAULT '',
    CheckNo TEXT COLLATE NOCASE DEFAULT '',
    MoveFlag INTEGER DEFAULT 0,
    MoveDate TEXT DEFAULT '',
    MovePerson TEXT COLLATE NOCASE DEFAULT '',
    MoveNo TEXT COLLATE NOCASE DEFAULT '',
    OutCheckFlag INTEGER DEFAULT 0,
    OutCheckDate TEXT DEFAULT '',
    OutCheckPerson TEXT COLLATE NOCASE DEFAULT '',
    OutCheckNo TEXT COLLATE NOCASE DEFAULT '',
    OutCheckMemo TEXT COLLATE NOCASE DEFAULT '',
    OutFlag INTEGER DEFAULT 0,
    OutDate TEXT DEFAULT '',
    OutPerson TEXT COLLATE NOCASE DEFAULT '',
    OutNo TEXT COLLATE NOCASE DEFAULT '',
    OutDifFlag INTEGER DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

-- Orders.
CREATE TABLE StorageOrder (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Tag TEXT COLLATE NOCASE DEFAULT '',
    OrderNo TEXT COLLATE NOCASE DEFAULT '',
    BillNo TEXT COLLATE NOCASE DEFAULT '',
    CompanyCode TEXT COLLATE NOCASE DEFAULT '',
    CompanyName TEXT COLLATE NOCASE DEFAULT '',
    InputDate TEXT DEFAULT '',
    GoodsValue REAL DEFAULT 0,
    Amount REAL DEFAULT 0,
    Vol REAL DEFAULT 0,
    weight REAL DEFAULT 0,
    RArriveDate TEXT DEFAULT '',
    InvalidationDate TEXT DEFAULT '',
    FeeWay TEXT COLLATE NOCASE DEFAULT '',
    Memo TEXT COLLATE NOCASE DEFAULT '',
    SalePerson TEXT COLLATE NOCASE DEFAULT '',
    InputPerson TEXT COLLATE NOCASE DEFAULT '',
    AmendPerson TEXT COLLATE NOCASE DEFAULT '',
    AmendDate TEXT DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Bills. The order is that of ViewFee (read by position up to 30).
CREATE TABLE Fee (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Tag TEXT COLLATE NOCASE DEFAULT '',
    AccountNo TEXT COLLATE NOCASE DEFAULT '',
    BillNo TEXT COLLATE NOCASE DEFAULT '',
    FeeType TEXT COLLATE NOCASE DEFAULT '',
    FeeObject TEXT COLLATE NOCASE DEFAULT '',
    Credit REAL DEFAULT 0,
    Debit REAL DEFAULT 0,
    Memo TEXT COLLATE NOCASE DEFAULT '',
    InptPerson TEXT COLLATE NOCASE DEFAULT '',
    InptDate TEXT DEFAULT '',
    AmendPerson TEXT COLLATE NOCASE DEFAULT '',
    AmendDate TEXT DEFAULT '',
    AuditingFlag INTEGER DEFAULT 0,
    AuditingNo TEXT COLLATE NOCASE DEFAULT '',
    AuditingPerson TEXT COLLATE NOCASE DEFAULT '',
    AuditingDate TEXT DEFAULT '',
    AuditingMemo TEXT COLLATE NOCASE DEFAULT '',
    CheckFlag INTEGER DEFAULT 0,
    CheckDate TEXT DEFAULT '',
    CheckPerson TEXT COLLATE NOCASE DEFAULT '',
    CheckNo TEXT COLLATE NOCASE DEFAULT '',
    SignTag INTEGER DEFAULT 0,
    SignNo TEXT COLLATE NOCASE DEFAULT '',
    SignPerson TEXT COLLATE NOCASE DEFAULT '',
    SignDate TEXT DEFAULT '',
    OverFlag INTEGER DEFAULT 0,
    OverDate TEXT DEFAULT '',
    OverPerson TEXT COLLATE NOCASE DEFAULT '',
    OverNo TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

CREATE TABLE FeeType (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    FeeType TEXT COLLATE NOCASE DEFAULT '',
    State TEXT COLLATE NOCASE DEFAULT '',
    Memo TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

CREATE TABLE GoodsType (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    TypeNo TEXT COLLATE NOCASE DEFAULT '',
    TypeName1 TEXT COLLATE NOCASE DEFAULT '',
    TypeName2 TEXT COLLATE NOCASE DEFAULT '',
    IsProduceDate INTEGER DEFAULT 0,
    LimitsNum REAL DEFAULT 0,
    State TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Owners (货主).
CREATE TABLE Customer (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CompanyCode TEXT COLLATE NOCASE DEFAULT '',
    CompanyName TEXT COLLATE NOCASE DEFAULT '',
    RateW REAL DEFAULT 0,
    RateV REAL DEFAULT 0,
    RateT REAL DEFAULT 0,
    RateDay TEXT COLLATE NOCASE DEFAULT '',
    Person TEXT COLLATE NOCASE DEFAULT '',
    Tel TEXT COLLATE NOCASE DEFAULT '',
    Mobile TEXT COLLATE NOCASE DEFAULT '',
    Address TEXT COLLATE NOCASE DEFAULT '',
    Memo TEXT COLLATE NOCASE DEFAULT '',
    State TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

CREATE TABLE Rate (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    RateNo TEXT COLLATE NOCASE DEFAULT '',
    RateW REAL DEFAULT 0,
    RateV REAL DEFAULT 0,
    RateT REAL DEFAULT 0,
    Memo TEXT COLLATE NOCASE DEFAULT '',
    State TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Day-band rates; the order is that of viewRateDay (read by position 0-4).
CREATE TABLE RateDay (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    RateDayNo TEXT COLLATE NOCASE DEFAULT '',
    DayFirst REAL DEFAULT 0,
    DayEnd REAL DEFAULT 0,
    Rate REAL DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

CREATE TABLE Warning (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    WarningNo TEXT COLLATE NOCASE DEFAULT '',
    OrderNo TEXT COLLATE NOCASE DEFAULT '',
    BillNo TEXT COLLATE NOCASE DEFAULT '',
    GoodsName TEXT COLLATE NOCASE DEFAULT '',
    Amount REAL DEFAULT 0,
    AmountWarning REAL DEFAULT 0,
    Weight REAL DEFAULT 0,
    WeightWarning REAL DEFAULT 0,
    Vol REAL DEFAULT 0,
    VolWarning REAL DEFAULT 0,
    Memo TEXT COLLATE NOCASE DEFAULT '',
    Person TEXT COLLATE NOCASE DEFAULT '',
    HDate TEXT DEFAULT '',
    Flag INTEGER DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

-- Stocktake plans. Nothing writes 盘点未完, the state of a new plan: it is the default.
CREATE TABLE CheckBaseInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CheckState TEXT COLLATE NOCASE DEFAULT '盘点未完',
    CheckNo TEXT COLLATE NOCASE DEFAULT '',
    CheckPerson TEXT COLLATE NOCASE DEFAULT '',
    CheckDate TEXT DEFAULT '',
    CheckWay TEXT COLLATE NOCASE DEFAULT '',
    Customer TEXT COLLATE NOCASE DEFAULT '',
    GoodsName TEXT COLLATE NOCASE DEFAULT '',
    Memo TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Stocktake lines: Amount/Weight/Vol are the system figures, the *Plan ones the counted figures.
CREATE TABLE CheckGoodsInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    CheckNo TEXT COLLATE NOCASE DEFAULT '',
    GoodsName TEXT COLLATE NOCASE DEFAULT '',
    Type TEXT COLLATE NOCASE DEFAULT '',
    Amount REAL DEFAULT 0,
    Weight REAL DEFAULT 0,
    Vol REAL DEFAULT 0,
    AmountPlan REAL DEFAULT 0,
    WeightPlan REAL DEFAULT 0,
    VolPlan REAL DEFAULT 0,
    memo TEXT COLLATE NOCASE DEFAULT '',
    "Check" TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Storage locations (库位).
CREATE TABLE DepotInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    DepotNo TEXT COLLATE NOCASE DEFAULT '',
    DepotName TEXT COLLATE NOCASE DEFAULT '',
    X REAL DEFAULT 0,
    Y REAL DEFAULT 0,
    Length REAL DEFAULT 0,
    Width REAL DEFAULT 0,
    MaxLoadage REAL DEFAULT 0,
    MaxVol REAL DEFAULT 0,
    MaxNum INTEGER DEFAULT 0,
    Area TEXT COLLATE NOCASE DEFAULT '',
    Type TEXT COLLATE NOCASE DEFAULT '',
    memo1 TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Areas of the location map.
CREATE TABLE AreaInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    areaNo TEXT COLLATE NOCASE DEFAULT '',
    areaName TEXT COLLATE NOCASE DEFAULT '',
    x REAL DEFAULT 0,
    y REAL DEFAULT 0,
    length REAL DEFAULT 0,
    width REAL DEFAULT 0,
    color TEXT COLLATE NOCASE DEFAULT '',
    gb TEXT COLLATE NOCASE DEFAULT '',
    Isdel INTEGER DEFAULT 0
);

-- Pallets/shelves (托盘) on a location; Goods.StorageNo is SalverNo.
CREATE TABLE SalverInfo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    SalverNo TEXT COLLATE NOCASE DEFAULT '',
    SalverName TEXT COLLATE NOCASE DEFAULT '',
    DepotNo TEXT COLLATE NOCASE DEFAULT '',
    Num INTEGER DEFAULT 0,
    MaxLoadage REAL DEFAULT 0,
    MaxVol REAL DEFAULT 0,
    Isdel INTEGER DEFAULT 0
);

-- Named only by StorageDataAccessA.DepotInfoDB, which nothing calls.
CREATE TABLE Storage (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    Isdel INTEGER DEFAULT 0
);

-- ===================================================================== views

-- Goods by Chinese name; positions 0-65 as FormGoodsInfoDG, FormDetail and the Excel export read them.
CREATE VIEW ViewGoods AS SELECT
    Id AS id,
    GoodsState AS 货物状态,
    OrderNo AS 订单编号,
    BillNo AS 委托号,
    StorageNo AS 托盘号,
    StorageName AS 托盘名称,
    DepotNo AS 库位号,
    GoodsNo AS 货物编号,
    GoodsName AS 货物名称,
    GoodsType1 AS 货物大类,
    GoodsType2 AS 货物小类,
    Packaging AS 包装方式,
    Amount AS 件数,
    Units AS 单位,
    Weight AS 重量,
    vol AS 体积,
    Type AS 型号,
    Color AS 颜色,
    Mode AS 样式,
    ProducePlace AS 产地,
    ProduceDate AS 生产日期,
    ShelfLife AS 保质期,
    Length AS 长,
    Width AS 宽,
    Height AS 高,
    InptPerson AS 录入人,
    InptDate AS 录入时间,
    AmendPerson AS 修改人,
    AmendDate AS 修改时间,
    SortFlag AS 拣货单状态,
    SortDate AS 拣货单时间,
    SortPerson AS 拣货单人,
    SortNo AS 拣货单号,
    InCheckFlag AS 入库检验状态,
    InCheckDate AS 入库检验时间,
    InCheckPerson AS 入库检验人,
    InCheckNo AS 入库检验号,
    InCheckMemo AS 入库检验备注,
    AttemperFlag AS 调度状态,
    AttemperDate AS 调度时间,
    AttemperPerson AS 调度人,
    AttemperNo AS 调度号,
    InFlag AS 入库状态,
    InDate AS 入库时间,
    InPerson AS 入库人,
    InNo AS 入库号,
    InDifFlag AS 入库差异标识,
    CheckFlag AS 盘点状态,
    CheckDate AS 盘点时间,
    CheckPerson AS 盘点人,
    CheckNo AS 盘点号,
    MoveFlag AS 移库状态,
    MoveDate AS 移库时间,
    MovePerson AS 移库人,
    MoveNo AS 移库号,
    OutCheckFlag AS 出库检验状态,
    OutCheckDate AS 出库检验时间,
    OutCheckPerson AS 出库检验人,
    OutCheckNo AS 出库检验号,
    OutCheckMemo AS 出库检验备注,
    OutFlag AS 出库状态,
    OutDate AS 出库时间,
    OutPerson AS 出库人,
    OutNo AS 出库号,
    OutDifFlag AS 出库差异标识,
    Isdel
FROM Goods;

-- Orders; the order searches also filter on goods-level columns, taken here from the order's
-- goods (the latest value; CAST and COLLATE keep '1' = 1 and case-blind text as on a table). 入库检验时间 must not be one of them: FormGoodsInStat joins this view
-- with ViewGoods and names that column unqualified.
CREATE VIEW ViewOrder AS SELECT
    o.Id AS id,
    o.Tag AS 状态,
    o.OrderNo AS 订单编号,
    o.BillNo AS 委托号,
    o.CompanyCode AS 货主编号,
    o.CompanyName AS 货主名称,
    o.FeeWay AS 计费方式,
    o.SalePerson AS 销售人,
    o.GoodsValue AS 价值,
    o.Amount AS 件数,
    o.Vol AS 体积,
    o.weight AS 重量,
    o.InputPerson AS 录入人,
    o.InputDate AS 录入时间,
    o.AmendPerson AS 修改人,
    o.AmendDate AS 修改时间,
    o.RArriveDate AS 预计入库时间,
    o.InvalidationDate AS 预计出库时间,
    o.Memo AS 备注,
    o.Isdel AS Isdel,
    (SELECT max(g.InDate) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) AS 入库时间,
    (SELECT max(g.InPerson) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) COLLATE NOCASE AS 入库人,
    (SELECT max(g.InNo) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) COLLATE NOCASE AS 入库号,
    CAST((SELECT max(g.InFlag) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) AS INTEGER) AS 入库状态,
    (SELECT max(g.OutDate) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) AS 出库时间,
    (SELECT max(g.MoveDate) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) AS 移库时间,
    (SELECT max(g.MovePerson) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) COLLATE NOCASE AS 移库人,
    (SELECT max(g.MoveNo) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) COLLATE NOCASE AS 移库号,
    CAST((SELECT max(g.MoveFlag) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) AS INTEGER) AS 移库状态,
    (SELECT max(g.SortNo) FROM Goods g WHERE g.OrderNo = o.OrderNo AND g.Isdel = 0) COLLATE NOCASE AS 拣货单号
FROM StorageOrder o;

-- Bills; positions 0-30 as FormFeeManage and FormFeeDG read them.
CREATE VIEW ViewFee AS SELECT
    Id AS id,
    Tag AS 状态,
    AccountNo AS 帐单编号,
    BillNo AS 委托号,
    FeeType AS 费用类型,
    FeeObject AS 费用对象,
    Credit AS 应收,
    Debit AS 应付,
    Memo AS 备注,
    InptPerson AS 录单人,
    InptDate AS 录单时间,
    AmendPerson AS 修改人,
    AmendDate AS 修改时间,
    AuditingFlag AS 审核状态,
    AuditingNo AS 审核号,
    AuditingPerson AS 审核人,
    AuditingDate AS 审核时间,
    AuditingMemo AS 审核备注,
    CheckFlag AS 对帐状态,
    CheckDate AS 对帐时间,
    CheckPerson AS 对帐人,
    CheckNo AS 对帐号,
    SignTag AS 签字状态,
    SignNo AS 签字号,
    SignPerson AS 签字人,
    SignDate AS 签字时间,
    OverFlag AS 销帐状态,
    OverDate AS 销帐时间,
    OverPerson AS 销帐人,
    OverNo AS 销帐号,
    Isdel
FROM Fee;

CREATE VIEW ViewWarning AS SELECT
    Id AS id,
    WarningNo AS 异常编号,
    OrderNo AS 订单编号,
    BillNo AS 委托号,
    GoodsName AS 货物名称,
    Memo AS 备注,
    Person AS 操作人,
    HDate AS 操作时间,
    Amount AS 系统件数,
    AmountWarning AS 异常件数,
    Weight AS 系统重量,
    WeightWarning AS 异常重量,
    Vol AS 系统体积,
    VolWarning AS 异常体积,
    Flag AS 异常类型,
    Isdel
FROM Warning;

-- Stocktake plans; positions 0-8 as FormCheckPlan reads them.
CREATE VIEW ViewCheckBaseInfo AS SELECT
    Id AS id,
    CheckState AS 盘点状态,
    CheckNo AS 盘点号,
    CheckPerson AS 盘点人,
    CheckDate AS 盘点日期,
    CheckWay AS 盘点方式,
    Customer AS 货主名称,
    GoodsName AS 货物名称,
    Memo AS 备注,
    Isdel
FROM CheckBaseInfo;

-- Stocktake lines.
CREATE VIEW ViewGoodsInfo AS SELECT
    Id AS id,
    CheckNo AS 盘点号,
    GoodsName AS 货物名称,
    Type AS 型号,
    Amount AS 系统件数,
    AmountPlan AS 盘点件数,
    "Check" AS 盈亏,
    memo AS 备注,
    Weight AS 系统重量,
    Vol AS 系统体积,
    WeightPlan AS 盘点重量,
    VolPlan AS 盘点体积,
    Isdel
FROM CheckGoodsInfo;

-- Pallets; positions 0-4 as FormInAttemper and FormOutLoad read them.
CREATE VIEW ViewSalverInfo AS SELECT
    Id AS id,
    SalverNo AS 托盘号,
    SalverName AS 托盘名称,
    DepotNo AS 库位号,
    Num AS 目前容量,
    MaxLoadage AS 最大载重,
    MaxVol AS 最大体积,
    Isdel
FROM SalverInfo;

-- The views below are read whole ("select * from …", Base lists and pickers) with no Isdel
-- filter, so they leave deleted rows out themselves. Column 0 is the id Base edits and deletes by;
-- the pickers copy out column 1 or 2 (or 2 and 3).

-- Users: 2 = Name, the person name stored everywhere; 3 = State (Base paints 停用 red).
CREATE VIEW viewuser AS SELECT
    Id AS id,
    Code AS 编号,
    Name AS 姓名,
    State AS 状态,
    CompanyName AS 公司名称,
    username AS 用户名,
    Memo AS 备注
FROM UserInfo WHERE Isdel = 0;

-- Owners: 1 = CompanyCode, 2 = CompanyName; 5 = State (FormMain's list paints column 5).
CREATE VIEW viewcustomer AS SELECT
    Id AS id,
    CompanyCode AS 货主编号,
    CompanyName AS 货主名称,
    Person AS 联系人,
    Tel AS 电话,
    State AS 状态,
    Mobile AS 手机,
    Address AS 地址,
    RateW AS 按重量费率,
    RateV AS 按体积费率,
    RateT AS 按库位费率,
    RateDay AS 按天费率编号,
    Memo AS 备注
FROM Customer WHERE Isdel = 0;

CREATE VIEW ViewFeeType AS SELECT
    Id AS id,
    FeeType AS 费用类型,
    State AS 状态,
    Memo AS 备注
FROM FeeType WHERE Isdel = 0;

-- Goods types: 2/3 = TypeName1/TypeName2; 4 = State.
CREATE VIEW ViewGoodsType AS SELECT
    Id AS id,
    TypeNo AS 编号,
    TypeName1 AS 货物大类,
    TypeName2 AS 货物小类,
    State AS 状态,
    IsProduceDate AS 生产日期必填,
    LimitsNum AS 最低库存
FROM GoodsType WHERE Isdel = 0;

CREATE VIEW ViewRate AS SELECT
    Id AS id,
    RateNo AS 编号,
    RateW AS 按重量费率,
    RateV AS 按体积费率,
    RateT AS 按库位费率,
    Memo AS 备注,
    State AS 状态
FROM Rate WHERE Isdel = 0;

-- Day bands; positions 0-4 as FormRateDay and FormOutLoad read them.
CREATE VIEW ViewRateDay AS SELECT
    Id AS id,
    RateDayNo AS 编号,
    DayFirst AS 起始天数,
    DayEnd AS 结束天数,
    Rate AS 费率
FROM RateDay WHERE Isdel = 0;

CREATE VIEW ViewStorage AS SELECT
    Id AS id
FROM Storage WHERE Isdel = 0;

-- ===================================================================== seed rows

-- One counter for every CodeType the code asks for.
INSERT INTO AdminCode (CodeType, Code) VALUES ('OrderNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('customer', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('userinfo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('RateDayNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('TypeNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('DepotNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('WarningNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('InCheckNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('OutCheckNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('InNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('OutNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('AttemperNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('SortNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('CheckNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('AccountNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('AuditingNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('AccountCheckNo', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('signno', 0);
INSERT INTO AdminCode (CodeType, Code) VALUES ('overNo', 0);

-- A new trial: no logins yet, started when the database is created.
INSERT INTO LoginInfo (UseTime, Number, Isdel) VALUES (datetime('now', 'localtime'), 0, 0);

-- The administrator, with every permission.
INSERT INTO UserInfo (Code, Name, CompanyCode, CompanyName, State, Memo, username, password,
    IsOrder, IsInSearch, IsInCheck, IsInAttemper, IsIn, IsOutSearch, IsOutAttemper, IsOutCheck, IsOut,
    IsCheckSearch, IsCheck, IsGoodsInfoSearch, IsCheckInfoSearch, IsFeeManage, IsStorage, IsGoodsSum,
    IsFeeSum, IsUser, IsCustomer, IsRate, IsGoodsType, IsFeeType, IsDoFee, IsAuditing, IsFeeCheck,
    IsSign, IsOver, NotAuditing, NotFeeCheck, IsSetUser)
VALUES ('100', '管理员', '', '', '使用', '', 'admin', 'admin',
    1, 1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1);
