-- YJSvcCD.ysd: tables of the dbSvcCD database (SQLite; the Jet stand-in opens it).

CREATE TABLE M901_SvcCD (
    SvcCD TEXT,
    SvcMei TEXT,
    Tanisu INTEGER,
    GensanRitu REAL,
    SvcSyuruiCD TEXT,
    SvcNx1ACD TEXT,
    AddNo TEXT,
    AddValue REAL,
    DecSvcCD TEXT,
    SyougaiKbn TEXT,
    KiboFrom INTEGER,
    KiboTo INTEGER,
    PublicOrg INTEGER,
    SiteiKijun INTEGER,
    SisetuKbn TEXT,
    JininHaiti INTEGER,
    TeiCyou INTEGER,
    JinKetsu INTEGER,
    Naibu INTEGER,
    Eiyou INTEGER,
    TankiKbn INTEGER,
    HontaiSvc INTEGER,
    HlpType INTEGER,
    IdouKasan INTEGER,
    FutariHaken INTEGER,
    ShinyaMin INTEGER,
    ShinyaMax INTEGER,
    ShinyaMinHm INTEGER,
    ShinyaMaxHm INTEGER,
    SoucyouMin INTEGER,
    SoucyouMax INTEGER,
    NiccyuuMin INTEGER,
    NiccyuuMax INTEGER,
    YakanMin INTEGER,
    YakanMax INTEGER,
    CDType INTEGER,
    JikantaiKbn INTEGER,
    FromDay INTEGER,
    ToDay INTEGER
);

CREATE TABLE M902_ShikyuCDList (
    SvcSyuruiCD TEXT,
    SvcSyuruiMei TEXT,
    SvcNx1CD TEXT,
    SvcNx1Mei TEXT,
    SKTani INTEGER,
    FromDay INTEGER,
    ToDay INTEGER
);

CREATE TABLE M903_AddCD (
    AddNo TEXT,
    AddFldName TEXT,
    AddType TEXT,
    Col INTEGER,
    AddShtName TEXT,
    AddDspName TEXT,
    SvcSyurui11 INTEGER,
    SvcSyurui12 INTEGER,
    SvcSyurui13 INTEGER,
    SvcSyurui14 INTEGER,
    SvcSyurui15 INTEGER,
    SvcSyurui21 INTEGER,
    SvcSyurui22 INTEGER,
    SvcSyurui23 INTEGER,
    SvcSyurui24 INTEGER,
    SvcSyurui31 INTEGER,
    SvcSyurui32 INTEGER,
    SvcSyurui33 INTEGER,
    SvcSyurui34 INTEGER,
    SvcSyurui41 INTEGER,
    SvcSyurui42 INTEGER,
    SvcSyurui43 INTEGER,
    SvcSyurui44 INTEGER,
    SvcSyurui45 INTEGER,
    SvcSyurui46 INTEGER,
    SvcSyurui51 INTEGER,
    SvcSyurui52 INTEGER,
    SvcSyurui53 INTEGER,
    SvcSyurui54 INTEGER,
    FromDay INTEGER,
    ToDay INTEGER
);

CREATE TABLE M904_SvcJyoukyo (
    JoukyouCD TEXT,
    JoukyouRyk TEXT,
    JoukyouMei TEXT
);

CREATE TABLE M905_TaniTanka (
    ChiikiKbn TEXT,
    SvcSyuruiCD TEXT,
    TankaWariai INTEGER,
    FromDay INTEGER,
    ToDay INTEGER
);
