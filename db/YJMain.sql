-- YJMain.ysd: tables of the dbMain database (SQLite; the Jet stand-in opens it).

CREATE TABLE T000_Version (
    [Version] TEXT
);

CREATE TABLE T001_JgyBase (
    JgyNo TEXT,
    FromDay INTEGER,
    ToDay INTEGER,
    KyuuchiKbn TEXT,
    Syafuku INTEGER,
    JgyMei TEXT,
    JgyMeiKana TEXT,
    PostCD TEXT,
    Address TEXT,
    Telephone TEXT,
    Fax TEXT,
    KanriMei TEXT,
    KanriMeiKana TEXT,
    KanriPost TEXT,
    Bikou TEXT,
    BankName TEXT,
    BranchName TEXT,
    [Kind] TEXT,
    NumberOfAccount TEXT,
    [Name] TEXT,
    KanaName TEXT,
    AtpGen INTEGER,
    SyoguKaizen INTEGER,
    SeikyuKenCD TEXT,
    SeikyuKenMei TEXT
);

CREATE TABLE T002_JgySvcKanriID (
    JgySvcKanriID INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T003_JgySvc (
    JgySvcKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    JgyNo TEXT,
    PublicOrg INTEGER,
    ShiteiKbn INTEGER,
    SvcJgyMei TEXT,
    SvcJgyMeiKana TEXT,
    Telephone TEXT,
    SvcSyuruiCD TEXT,
    SvcSyuruiMei TEXT,
    TeiCyou INTEGER,
    JinKetsu INTEGER,
    Eiyou INTEGER,
    ShiCyoukakuShien INTEGER,
    Hkf_SyhFlg INTEGER,
    Hkf_Syh_Brf INTEGER,
    Hkf_Syh_Lnc INTEGER,
    Hkf_Syh_Spr INTEGER,
    Hkf_Syh_Day INTEGER,
    Hkf_KnsFlg INTEGER,
    Hkf_Kns_Day INTEGER,
    Hkf_Kns_Month INTEGER,
    Hkf_Rent INTEGER,
    Gekihen80 INTEGER,
    Gekihen90 INTEGER,
    SisetuKbn TEXT,
    JininHaitiKbn TEXT,
    TeiinKbn TEXT,
    KiboFrom INTEGER,
    KiboTo INTEGER,
    TokuteiJigyo TEXT,
    FukusiSenmon TEXT,
    YakanSienRiyo INTEGER,
    SvcRiyoTeiin INTEGER,
    TankiKbn INTEGER,
    TankiHontaiSvc TEXT,
    IkouAntei INTEGER,
    SyoguKaizen INTEGER,
    SyoguGensan INTEGER
);

CREATE TABLE T005_Hiyou (
    HiyouID INTEGER PRIMARY KEY,
    JgyNo TEXT,
    HiyouCD TEXT,
    FromDay INTEGER,
    ToDay INTEGER,
    TaisyouTani INTEGER,
    HiyouMei TEXT,
    Tanka REAL,
    SellTani INTEGER,
    ZeiRitsu REAL,
    ZeiKbn INTEGER,
    ZeinukiTanka REAL,
    ZeiGaku INTEGER,
    DefaultFlg INTEGER
);

CREATE TABLE T006_Helper (
    HelperID INTEGER PRIMARY KEY,
    HelperNo TEXT,
    SeiKanji TEXT,
    NaKanji TEXT,
    SeiKana TEXT,
    NaKana TEXT,
    UserKey1 TEXT,
    UserKey2 TEXT,
    UserKey3 TEXT
);

CREATE TABLE T011_Shicyouson (
    ShicyousonCD TEXT,
    FukushiCD TEXT,
    SMeiKanji TEXT,
    PostCD TEXT,
    Address TEXT,
    JosAddRcpFlg INTEGER,
    RoundType INTEGER
);

CREATE TABLE T021_JkyID (
    JkyID INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T022_JkyBase (
    JkyID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    ShicyousonCD TEXT,
    FukushiCD TEXT,
    JkySei TEXT,
    JkyNa TEXT,
    JkySeiKana TEXT,
    JkyNaKana TEXT,
    JkySex INTEGER,
    JkyBirthday INTEGER,
    JkyPostCD TEXT,
    JkyAddress TEXT,
    JkyTelephone TEXT,
    JkyFax TEXT,
    JidouFlg INTEGER,
    JidouSei TEXT,
    JidouNa TEXT,
    JidouSeiKana TEXT,
    JidouNaKana TEXT,
    JidouSex INTEGER,
    JidouBirthday INTEGER,
    JidouZokugaraID INTEGER
);

CREATE TABLE T023_ShikyuuKanriID (
    ShikyuuKanriID INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T024_Shikyuu (
    ShikyuuKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    JkyID INTEGER,
    ShicyousonCD TEXT,
    FukushiCD TEXT,
    JkyNo TEXT,
    KoufuDay INTEGER,
    Shintai INTEGER,
    Chiteki INTEGER,
    Seishin INTEGER,
    SyougaiKbnN TEXT,
    ShiharaiHouhou INTEGER,
    SyotokuKbn INTEGER,
    JougenGaku INTEGER,
    KanriHyouFlg INTEGER,
    JK_JgyNo TEXT,
    Syafuku INTEGER,
    AtpGen INTEGER,
    HskKyfGaku INTEGER,
    Jidou INTEGER
);

CREATE TABLE T025_JkySkyNx (
    JkySkyNxID INTEGER,
    ShikyuuKanriID INTEGER,
    JkyID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    HiyouSyuruiCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    ShikyuuRyou INTEGER,
    SyougaiKbnA TEXT,
    ShikyuCD TEXT
);

CREATE TABLE T026_Keiyaku (
    KeiyakuID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    JkyID INTEGER,
    JgyNo TEXT,
    JgyKinyuuranNo INTEGER,
    YobiranFlg INTEGER,
    KeiyakuRyou INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    KeiyakuRiyuu INTEGER,
    SyuuryouRiyuu INTEGER,
    KeiyakuSyoriTime DATETIME,
    KeiyakuPrintTime DATETIME,
    KaishiCSVTime DATETIME,
    SyuuryouCSVTime DATETIME,
    Nyusyobi INTEGER,
    Taisyobi INTEGER,
    ShikyuCD TEXT,
    DecSvcCD TEXT
);

CREATE TABLE T030_HosokuKyufu (
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    Hkf_SyhFlg INTEGER,
    Hkf_Syh_Brf INTEGER,
    Hkf_Syh_Lnc INTEGER,
    Hkf_Syh_Spr INTEGER,
    Hkf_Syh_Day INTEGER,
    Hkf_KnsFlg INTEGER,
    Hkf_Kns_Day INTEGER,
    Hkf_Kns_Month INTEGER,
    Hkf_Rent INTEGER
);

CREATE TABLE T031_OyaSvc (
    OyaSvcID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcSyuruiCD TEXT,
    SvcDay INTEGER,
    SvcNx1ACD TEXT,
    SvcNx1AMei TEXT,
    SyuukeiFlg INTEGER,
    HlpType INTEGER,
    Ninzuu INTEGER,
    FutariFlg INTEGER,
    JoukouKaijo INTEGER,
    IdouKaigo INTEGER,
    JougenKanri INTEGER,
    JisshiJikan REAL,
    Shinya1 REAL,
    Soucyou REAL,
    Niccyuu REAL,
    Yakan REAL,
    Shinya2 REAL,
    Idou REAL,
    KhTanisuu INTEGER,
    KhTanisuu_Td INTEGER,
    KhTanisuu_Nd INTEGER,
    KsTanisuu INTEGER,
    JskCSVMadeTime DATETIME,
    NyuuryokuTime DATETIME
);

CREATE TABLE T032_KoSvc (
    OyaSvcID INTEGER,
    RecordKbn INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    AddNo TEXT,
    SvcCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    SvcNx1ACD TEXT,
    SvcMei TEXT,
    Tanisuu INTEGER,
    Suuryou REAL,
    TanisuuSum INTEGER,
    NyuuryokuTime DATETIME,
    JisshiJikan REAL
);

CREATE TABLE T033_KoHiyou (
    OyaSvcID INTEGER,
    FukaTani INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    SvcCD TEXT,
    SvcMei TEXT,
    TankaZk REAL,
    TankaZn REAL,
    Tax REAL,
    Suuryou REAL,
    TankaKei REAL,
    TaxKei REAL,
    Kingaku INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T036_OyaSvcHojo (
    OyaSvcHojoID INTEGER PRIMARY KEY,
    OyaSvcID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    FutariFlg INTEGER,
    RcdType INTEGER,
    StartTime DATETIME,
    EndTime DATETIME,
    HelperID INTEGER,
    Ninzuu INTEGER,
    Bikou TEXT
);

CREATE TABLE T037_JgkSvcJgy (
    ShikyuuKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    JgyNo TEXT
);

CREATE TABLE T038_JkyAdd (
    SKanriID INTEGER,
    SvcSyuruiCD TEXT,
    JgySvcKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    A001 INTEGER,
    A002 INTEGER,
    A003 INTEGER,
    A004 INTEGER,
    A005 INTEGER,
    A006 INTEGER,
    A007 INTEGER,
    A008 INTEGER,
    A009 INTEGER,
    A010 INTEGER,
    A011 INTEGER,
    A012 INTEGER,
    A013 INTEGER,
    A014 INTEGER,
    A015 INTEGER,
    A016 INTEGER,
    A017 INTEGER,
    A018 INTEGER,
    A019 INTEGER,
    A020 INTEGER,
    A021 INTEGER,
    A022 INTEGER,
    A023 INTEGER,
    A024 INTEGER,
    A025 INTEGER,
    A026 INTEGER,
    A027 INTEGER,
    A028 INTEGER,
    A029 INTEGER,
    A030 INTEGER,
    A031 INTEGER,
    A032 INTEGER,
    A033 INTEGER,
    A034 INTEGER,
    A035 INTEGER,
    A036 INTEGER,
    A037 INTEGER,
    A038 INTEGER,
    A039 INTEGER,
    A040 INTEGER,
    A041 INTEGER,
    A042 INTEGER,
    A043 INTEGER,
    A044 INTEGER,
    A045 INTEGER,
    A046 INTEGER,
    A047 INTEGER,
    A048 INTEGER,
    A049 INTEGER
);

CREATE TABLE T039_RyoFtn (
    ShikyuuKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    SyotokuKbn INTEGER,
    JougenGaku INTEGER,
    Syafuku INTEGER,
    AtpGen INTEGER,
    JoseiFlg INTEGER,
    JoseiRitsu REAL
);

CREATE TABLE T040_HskKyfGaku (
    ShikyuuKanriID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    HskKyfGak INTEGER
);

CREATE TABLE T041_RM_Header (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    [Month] INTEGER,
    RMType INTEGER,
    InpType INTEGER,
    KyuuchiKbn TEXT,
    Jgy_AtpGen INTEGER,
    Jky_AtpGen INTEGER,
    SyougaiKbn TEXT,
    JoseiCD TEXT,
    JoseiRitsu REAL,
    JougenGaku INTEGER,
    JK_JgyNo TEXT,
    JK_Kekka INTEGER,
    JK_KekkaGaku INTEGER,
    NK_JgyNo TEXT,
    NK_Nissuu INTEGER,
    Sm_Tanisuu INTEGER,
    Sm_HiyouSum INTEGER,
    Sm_JougenGaku INTEGER,
    Sm_AtpJgyGen INTEGER,
    Sm_AtpRyoFtn INTEGER,
    Sm_CyoRiyouFtnCom INTEGER,
    Sm_RiyouFtnGaku INTEGER,
    Sm_DecRyoFtn INTEGER,
    Sm_SCSeikyuuGaku INTEGER,
    Sm_KougakuSvcHi INTEGER,
    Sm_RcpTkbTsh INTEGER,
    Sm_JoseiSeikyuuGaku INTEGER,
    RslRiyouFtnGaku INTEGER,
    TK_SvcSyuruiCD TEXT,
    TK_NichiGaku INTEGER,
    TK_Nissuu INTEGER,
    TK_SCSeikyuuGaku INTEGER,
    TK_JippiGaku INTEGER,
    PageCnt INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T042_RM_SvcSyurui (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    [Month] INTEGER,
    RMType INTEGER,
    InpType INTEGER,
    PageNo INTEGER,
    GyouNo INTEGER,
    SvcSyuruiCD TEXT,
    FromDay INTEGER,
    ToDay INTEGER,
    RiyouNissuu INTEGER,
    NyuuinCnt INTEGER,
    GaihakuCnt INTEGER,
    NyuuinNissuu INTEGER
);

CREATE TABLE T043_RM_SvcMeisai (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    [Month] INTEGER,
    RMType INTEGER,
    InpType INTEGER,
    PageNo INTEGER,
    GyouNo INTEGER,
    SvcCD TEXT,
    Tanisuu INTEGER,
    SvcCnt INTEGER,
    TanisuuSum INTEGER,
    Tekiyou TEXT
);

CREATE TABLE T044_RM_Syukei (
    ShikyuuKanriID INTEGER,
    JgyNo TEXT,
    [Month] INTEGER,
    RMType INTEGER,
    InpType INTEGER,
    PageNo INTEGER,
    ColNo INTEGER,
    ColType INTEGER,
    SvcSyuruiCD TEXT,
    Nissuu INTEGER,
    Tanisuu INTEGER,
    Tanka REAL,
    KyufuRitsu REAL,
    HiyouSum INTEGER,
    KF_SeikyuuGaku INTEGER,
    KF_RiyouFtnGaku INTEGER,
    JougenGaku INTEGER,
    AtpJgyGen INTEGER,
    AtpRyoFtn INTEGER,
    CyoRiyouFtnCom INTEGER,
    RiyouFtnGaku INTEGER,
    DecRyoFtn INTEGER,
    SCSeikyuuGaku INTEGER,
    KougakuSvcHi INTEGER,
    RcpTkbTsh INTEGER,
    JoseiSeikyuuGaku INTEGER,
    RslRyoFtn INTEGER,
    NK_TkrFrom INTEGER,
    NK_TkrTo INTEGER,
    NK_TkrMonCnt INTEGER,
    NK_TkrGskCnt INTEGER
);

CREATE TABLE T048_SK_Meisai (
    SKMeisaiID INTEGER PRIMARY KEY,
    [Month] INTEGER,
    JgyNo TEXT,
    ShikyuuKanriID INTEGER,
    MonitorDay INTEGER,
    SvcCD TEXT,
    Tanisuu INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T051_AddKeiyaku (
    KeiyakuID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    JkyID INTEGER,
    JgyNo TEXT,
    JgyKinyuuranNo INTEGER,
    YobiranFlg INTEGER,
    KeiyakuRyou INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    KeiyakuRiyuu INTEGER,
    SyuuryouRiyuu INTEGER,
    KeiyakuSyoriTime DATETIME,
    KeiyakuPrintTime DATETIME,
    KaishiCSVTime DATETIME,
    SyuuryouCSVTime DATETIME,
    Nyusyobi INTEGER,
    Taisyobi INTEGER,
    ShikyuCD TEXT,
    DecSvcCD TEXT
);

CREATE TABLE T052_AddSkyNx (
    JkySkyNxID INTEGER,
    ShikyuuKanriID INTEGER,
    JkyID INTEGER,
    FromDay INTEGER,
    ToDay INTEGER,
    HiyouSyuruiCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    ShikyuuRyou INTEGER,
    SyougaiKbnA TEXT,
    ShikyuCD TEXT
);

CREATE TABLE T062_ChiikiSvcCD (
    ShicyousonCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNxCD TEXT,
    FromDay INTEGER,
    ToDay INTEGER,
    SvcMei TEXT,
    Tanisuu INTEGER,
    FutanKbn INTEGER,
    KyufuRitu REAL,
    FutanGaku INTEGER
);

CREATE TABLE T071_OtherJgy (
    JgyNo TEXT,
    JgyMei TEXT,
    JgkFlg INTEGER,
    SvcFlg INTEGER
);

CREATE TABLE T091_JGK_Header (
    JGKHeaderID INTEGER PRIMARY KEY,
    SKanriID INTEGER,
    JgyNo TEXT,
    [Month] INTEGER,
    JougenGaku INTEGER,
    JgkKekka INTEGER,
    Sm_AllHyoGaku INTEGER,
    Sm_RyoFtnGaku INTEGER,
    Sm_JgkRslGaku INTEGER,
    InpTime DATETIME,
    TakeTime DATETIME
);

CREATE TABLE T092_JGK_Meisai (
    [Month] INTEGER,
    SKanriID INTEGER,
    JgyNo TEXT,
    SvcJgyNo TEXT,
    Kouban INTEGER,
    AllHyoGaku INTEGER,
    RyoFtnGaku INTEGER,
    JgkRslGaku INTEGER
);

CREATE TABLE T101_KyjOyaSvc (
    KyjOyaSvcID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcSyuruiCD TEXT,
    SvcDay INTEGER,
    FromTime DATETIME,
    ToTime DATETIME,
    Jikansu REAL,
    KhnSvcCD TEXT,
    SougeiIn TEXT,
    SougeiOut TEXT,
    SougeiIn2 TEXT,
    SougeiOut2 TEXT,
    IryoRenkei TEXT,
    IryoRenkei2 TEXT,
    SyoguKaizen INTEGER,
    KhTanisuu INTEGER,
    KsTanisuu INTEGER,
    JougenKanri INTEGER,
    Bikou TEXT,
    JskCSVMadeTime DATETIME,
    NyuuryokuTime DATETIME,
    Joukyou INTEGER,
    HkfSyhBrf INTEGER,
    HkfSyhLnc INTEGER,
    HkfSyhSpr INTEGER,
    HkfKnsDay INTEGER,
    NyuinGaihaku INTEGER,
    CyoukiNyuin INTEGER
);

CREATE TABLE T102_KyjKoSvc (
    KyjOyaSvcID INTEGER,
    RecordKbn INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    AddNo TEXT,
    SvcCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    SvcNx1ACD TEXT,
    SvcMei TEXT,
    Tanisuu INTEGER,
    Suuryou REAL,
    TanisuuSum INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T103_KyjKoHiyou (
    HskKyfFlg INTEGER,
    KyjOyaSvcID INTEGER,
    FukaTani INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    SvcCD TEXT,
    SvcMei TEXT,
    TankaZk REAL,
    TankaZn REAL,
    Tax REAL,
    Suuryou REAL,
    TankaKei REAL,
    TaxKei REAL,
    Kingaku INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T111_NckOyaSvc (
    NckOyaSvcID INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcSyuruiCD TEXT,
    SvcDay INTEGER,
    FromTime DATETIME,
    ToTime DATETIME,
    Jikansu REAL,
    KhnSvcCD TEXT,
    SougeiIn TEXT,
    SougeiOut TEXT,
    SougeiIn2 TEXT,
    SougeiOut2 TEXT,
    IryoRenkei TEXT,
    IryoRenkei2 TEXT,
    SyoguKaizen INTEGER,
    KhTanisuu INTEGER,
    KsTanisuu INTEGER,
    JougenKanri INTEGER,
    Bikou TEXT,
    JskCSVMadeTime DATETIME,
    NyuuryokuTime DATETIME,
    SvcStyle INTEGER,
    ShisetsuGai INTEGER
);

CREATE TABLE T112_NckKoSvc (
    NckOyaSvcID INTEGER,
    RecordKbn INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    AddNo TEXT,
    SvcCD TEXT,
    SvcSyuruiCD TEXT,
    SvcNx1CD TEXT,
    SvcNx2CD TEXT,
    SvcNx1ACD TEXT,
    SvcMei TEXT,
    Tanisuu INTEGER,
    Suuryou REAL,
    TanisuuSum INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T113_NckKoHiyou (
    HskKyfFlg INTEGER,
    NckOyaSvcID INTEGER,
    FukaTani INTEGER,
    ShikyuuKanriID INTEGER,
    JgySvcKanriID INTEGER,
    [Month] INTEGER,
    JgyNo TEXT,
    SvcDay INTEGER,
    SvcCD TEXT,
    SvcMei TEXT,
    TankaZk REAL,
    TankaZn REAL,
    Tax REAL,
    Suuryou REAL,
    TankaKei REAL,
    TaxKei REAL,
    Kingaku INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T131_CksOyaSvc (
    CksOyaSvcID INTEGER,
    JgyNo TEXT,
    ShikyuuKanriID INTEGER,
    [Month] INTEGER,
    SvcDay INTEGER,
    FromTime DATETIME,
    ToTime DATETIME,
    JisshiJikan REAL,
    SvcSyuruiCD TEXT,
    SvcNxCD TEXT,
    SvcNxMei TEXT,
    Tanisuu INTEGER,
    FutanKbn INTEGER,
    KyufuRitsu REAL,
    RiyoFtnGaku INTEGER,
    Bikou TEXT,
    NyuuryokuTime DATETIME
);

CREATE TABLE T133_CksKoHiyou (
    FukaTani INTEGER,
    CksOyaSvcID INTEGER,
    JgyNo TEXT,
    ShikyuuKanriID INTEGER,
    [Month] INTEGER,
    SvcDay INTEGER,
    SvcCD TEXT,
    SvcMei TEXT,
    TankaZk REAL,
    TankaZn REAL,
    Tax REAL,
    Suuryou REAL,
    TankaKei REAL,
    TaxKei REAL,
    Kingaku INTEGER,
    NyuuryokuTime DATETIME
);

CREATE TABLE T201_CSVInfo (
    CSVInfoID INTEGER PRIMARY KEY,
    FileType TEXT,
    [Month] INTEGER,
    MonthTo INTEGER,
    JgyNo TEXT,
    ShicyousonCD TEXT,
    CSVTitle TEXT,
    CSVPath TEXT,
    MadeTime DATETIME,
    CopyTime DATETIME
);

CREATE TABLE T301_IryBas (
    IryBasID INTEGER PRIMARY KEY,
    JgyNo TEXT,
    ShicyousonCD TEXT,
    JkyID INTEGER,
    FtnMei TEXT,
    FtnZokugaraID INTEGER,
    FtnAddress TEXT,
    IryMei TEXT,
    IryAddress TEXT,
    IryDrMei TEXT,
    FromDay INTEGER,
    ToDay INTEGER,
    RyoFtnSum INTEGER,
    MadeTime DATETIME
);

CREATE TABLE T302_IryDtl (
    IryBasID INTEGER,
    SvcKbn TEXT
);

CREATE TABLE T901_Zokugara (
    ZokugaraID INTEGER,
    ZokugaraMei TEXT,
    DispNo INTEGER
);

CREATE TABLE T902_SvcSyuruiList (
    SvcSyuruiCD TEXT,
    SvcSyuruiMei TEXT,
    SvcSyuruiRyakusyou TEXT,
    SvcType TEXT,
    Priority INTEGER,
    TB REAL,
    TK REAL,
    XK REAL,
    XO REAL,
    XH REAL
);

CREATE TABLE WK101_RYM (
    ShikyuuKanriID INTEGER,
    RMType INTEGER,
    SvcDay INTEGER,
    HiyoKbn INTEGER,
    SvcSyuruiCD TEXT,
    MeisaiCD TEXT,
    RiyoNaiyo TEXT,
    Joukyou INTEGER,
    Tanka REAL,
    Suuryou REAL,
    SykHiyo INTEGER,
    KnsHiyo INTEGER,
    ZeinukiSum INTEGER,
    ZeiGakuSum INTEGER,
    StartTime DATETIME,
    EndTime DATETIME,
    JisshiJikan REAL,
    Ninzuu INTEGER,
    IdouKaigo INTEGER,
    JogenKanri INTEGER,
    SvcNx1ACD TEXT
);

CREATE TABLE WK401_KYM (
    ShikyuuKanriID INTEGER,
    JkyNo TEXT,
    JkyMei TEXT,
    JidouMei TEXT,
    JgyKinyuuranNo INTEGER,
    YobiranFlg INTEGER,
    SvcSyuruiCD TEXT,
    SvcSyuruiMei TEXT,
    SvcNx1CD TEXT,
    SvcNx1Mei TEXT,
    KeiyakuBi INTEGER,
    Riyuu INTEGER,
    KeiyakuRyou INTEGER,
    ShikyuTani INTEGER,
    TeikyouRyou INTEGER
);

INSERT INTO T000_Version ([Version]) VALUES ('1.0.0');

-- 続柄: the recipient screen (025 FormKihon) and the certificate (023 FormEdit) can't open without them.
INSERT INTO T901_Zokugara (ZokugaraID, ZokugaraMei, DispNo) VALUES (1, '父', 1), (2, '母', 2), (3, '祖父', 3), (4, '祖母', 4), (5, '兄弟姉妹', 5), (6, 'その他', 6), (9, '本人', 61);

-- サービス種類: the kinds of 024's service radios, named as they are, in their order (Priority).
-- SvcType: the menu's groups (009 FormMainMenu): 1 居宅介護系 (034 RiyouNaiyouGet), 2 日中活動系 and
-- 3 居住系 (028 ClassSvcInput.ServiceType); 0 for the kinds in none of them.
INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou, SvcType, Priority) VALUES
    ('11', '居宅介護', '居宅介護', '1', 1),
    ('12', '重度訪問介護', '重度訪問介護', '1', 2),
    ('13', '行動援護', '行動援護', '1', 3),
    ('14', '重度包括', '重度包括', '1', 4),
    ('15', '同行援護', '同行援護', '1', 5),
    ('21', '療養介護', '療養介護', '2', 6),
    ('22', '生活介護', '生活介護', '2', 7),
    ('23', '児童デイ', '児童デイ', '2', 8),
    ('24', '短期入所', '短期入所', '2', 9),
    ('31', '共同生活介護', '共同生活介護', '3', 10),
    ('32', '施設入所支援', '施設入所支援', '3', 11),
    ('33', '共同生活援助', '共同生活援助', '3', 12),
    ('34', '宿泊型自立訓練', '宿泊型自立訓練', '3', 13),
    ('41', '自立訓練（機能訓練）', '自立訓練（機能訓練）', '2', 14),
    ('42', '自立訓練（生活訓練）', '自立訓練（生活訓練）', '2', 15),
    ('43', '就労移行支援', '就労移行支援', '2', 16),
    ('44', '就労移行支援（養成施設）', '就労移行支援（養成施設）', '2', 17),
    ('45', '就労継続支援（Ａ型）', '就労継続支援（Ａ型）', '2', 18),
    ('46', '就労継続支援（Ｂ型）', '就労継続支援（Ｂ型）', '2', 19),
    ('51', '相談支援', '相談支援', '0', 20),
    ('52', '計画相談支援', '計画相談支援', '0', 21),
    ('53', '地域移行支援', '地域移行支援', '0', 22),
    ('54', '地域定着支援', '地域定着支援', '0', 23),
    ('81', '旧身体入所更生', '旧身体入所更生', '3', 24),
    ('82', '旧身体通所更生', '旧身体通所更生', '2', 25),
    ('83', '旧身体入所療護', '旧身体入所療護', '3', 26),
    ('84', '旧身体通所療護', '旧身体通所療護', '2', 27),
    ('85', '旧身体入所授産', '旧身体入所授産', '3', 28),
    ('86', '旧身体通所授産', '旧身体通所授産', '2', 29),
    ('91', '旧知的入所更生', '旧知的入所更生', '3', 30),
    ('92', '旧知的通所更生', '旧知的通所更生', '2', 31),
    ('93', '旧知的入所授産', '旧知的入所授産', '3', 32),
    ('94', '旧知的通所授産', '旧知的通所授産', '2', 33),
    ('95', '旧知的通勤寮', '旧知的通勤寮', '3', 34);
