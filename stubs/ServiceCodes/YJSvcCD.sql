-- Stand-in: the maker's service-code database YJSvcCD.ysd (M901-M905), which was shipped with the
-- product and replaced at each tariff revision and can't be had here. A few rows in the shapes the code
-- reads, so that a new data folder can enter and bill: the names come from the code; the codes, units,
-- rates and the period are stand-in values, not the published tariff. Replace YJSvcCD.ysd with the
-- maker's file before billing. setup.sh loads this after db/YJSvcCD.sql whenever it makes a new
-- YJSvcCD.ysd. One period: from 20140401, the latest rule date the code branches on, with no end.

-- 支給内容: 居宅介護's sub-kinds as 032 ModuleJissekiReport and 034 ModuleMineRix name them; SKTani is the
-- unit 019 prints (1 時間, 2 日, 0 none), as 025 FormSikyuNaiyou shows each kind's amount.
INSERT INTO M902_ShikyuCDList (SvcSyuruiCD, SvcSyuruiMei, SvcNx1CD, SvcNx1Mei, SKTani, FromDay, ToDay) VALUES
    ('11', '居宅介護', '10', '身体介護', 1, 20140401, 99999999),
    ('11', '居宅介護', '20', '家事援助', 1, 20140401, 99999999),
    ('11', '居宅介護', '30', '通院介助（身体介護伴う）', 1, 20140401, 99999999),
    ('11', '居宅介護', '40', '通院介助（身体介護伴わない）', 1, 20140401, 99999999),
    ('22', '生活介護', '10', '生活介護', 2, 20140401, 99999999),
    ('32', '施設入所支援', '10', '施設入所支援', 2, 20140401, 99999999),
    ('52', '計画相談支援', '10', '計画相談支援', 0, 20140401, 99999999);

-- 居宅介護 (027 ModuleMakeService.ReadServiceMaster): daytime base codes, 一般 (HlpType 0), one person, one
-- code per half-hour step up to 3 hours (NiccyuuMin/Max in minutes); the other bands are 0.
INSERT INTO M901_SvcCD (SvcCD, SvcMei, Tanisu, SvcSyuruiCD, SvcNx1ACD, PublicOrg, SiteiKijun, TeiCyou, JinKetsu, TankiKbn, HlpType, IdouKasan, FutariHaken,
    ShinyaMin, ShinyaMax, ShinyaMinHm, ShinyaMaxHm, SoucyouMin, SoucyouMax, NiccyuuMin, NiccyuuMax, YakanMin, YakanMax, CDType, GensanRitu, FromDay, ToDay) VALUES
    ('111101', '身体介護30分', 100, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 30, 0, 0, 1, 0, 20140401, 99999999),
    ('111102', '身体介護60分', 200, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 31, 60, 0, 0, 1, 0, 20140401, 99999999),
    ('111103', '身体介護90分', 300, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 61, 90, 0, 0, 1, 0, 20140401, 99999999),
    ('111104', '身体介護120分', 400, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 91, 120, 0, 0, 1, 0, 20140401, 99999999),
    ('111105', '身体介護150分', 500, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 121, 150, 0, 0, 1, 0, 20140401, 99999999),
    ('111106', '身体介護180分', 600, '11', '1', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 151, 180, 0, 0, 1, 0, 20140401, 99999999),
    ('112101', '家事援助30分', 50, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 30, 0, 0, 1, 0, 20140401, 99999999),
    ('112102', '家事援助60分', 100, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 31, 60, 0, 0, 1, 0, 20140401, 99999999),
    ('112103', '家事援助90分', 150, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 61, 90, 0, 0, 1, 0, 20140401, 99999999),
    ('112104', '家事援助120分', 200, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 91, 120, 0, 0, 1, 0, 20140401, 99999999),
    ('112105', '家事援助150分', 250, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 121, 150, 0, 0, 1, 0, 20140401, 99999999),
    ('112106', '家事援助180分', 300, '11', '2', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 151, 180, 0, 0, 1, 0, 20140401, 99999999),
    ('113101', '通院介助（身体介護伴う）30分', 100, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 30, 0, 0, 1, 0, 20140401, 99999999),
    ('113102', '通院介助（身体介護伴う）60分', 200, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 31, 60, 0, 0, 1, 0, 20140401, 99999999),
    ('113103', '通院介助（身体介護伴う）90分', 300, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 61, 90, 0, 0, 1, 0, 20140401, 99999999),
    ('113104', '通院介助（身体介護伴う）120分', 400, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 91, 120, 0, 0, 1, 0, 20140401, 99999999),
    ('113105', '通院介助（身体介護伴う）150分', 500, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 121, 150, 0, 0, 1, 0, 20140401, 99999999),
    ('113106', '通院介助（身体介護伴う）180分', 600, '11', '3', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 151, 180, 0, 0, 1, 0, 20140401, 99999999),
    ('114101', '通院介助（身体介護伴わない）30分', 50, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 30, 0, 0, 1, 0, 20140401, 99999999),
    ('114102', '通院介助（身体介護伴わない）60分', 100, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 31, 60, 0, 0, 1, 0, 20140401, 99999999),
    ('114103', '通院介助（身体介護伴わない）90分', 150, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 61, 90, 0, 0, 1, 0, 20140401, 99999999),
    ('114104', '通院介助（身体介護伴わない）120分', 200, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 91, 120, 0, 0, 1, 0, 20140401, 99999999),
    ('114105', '通院介助（身体介護伴わない）150分', 250, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 121, 150, 0, 0, 1, 0, 20140401, 99999999),
    ('114106', '通院介助（身体介護伴わない）180分', 300, '11', '4', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 151, 180, 0, 0, 1, 0, 20140401, 99999999);

-- 生活介護 and 施設入所支援 (028 ModuleQuaroVia.ServiceCDGetSQL): the base code that a service saved with
-- 024's defaults matches, for every 障害支援区分 and size; 計画相談支援's plan fee (029 FormPlanSeikyu) for
-- the contract item 10.
INSERT INTO M901_SvcCD (SvcCD, SvcMei, Tanisu, SvcSyuruiCD, SvcNx1ACD, DecSvcCD, SyougaiKbn, KiboFrom, KiboTo, PublicOrg, SiteiKijun, TeiCyou, JinKetsu, Eiyou, TankiKbn, GensanRitu, FromDay, ToDay) VALUES
    ('221111', '生活介護', 500, '22', '1', NULL, '0123456', 0, 999, 0, 0, 0, 0, NULL, 0, 0, 20140401, 99999999),
    ('321111', '施設入所支援', 300, '32', '1', NULL, '0123456', 0, 999, 0, 0, 0, 0, 1, 0, 0, 20140401, 99999999),
    ('521111', '計画相談支援', 1000, '52', '1', '521000', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0, 20140401, 99999999);

-- 処遇改善加算 (B014): AddValue is the choice on 024's service screen less one; Tanisu is per mille of the
-- month's units (028 ModuleQuaroVia, 027 FormServiceInput.ShowCheckSave.vb). 送迎加算 (A029) for 生活介護: 028 offers the one
-- code twice, as （迎え） and （送り）.
INSERT INTO M901_SvcCD (SvcCD, SvcMei, Tanisu, SvcSyuruiCD, AddNo, AddValue, SyougaiKbn, KiboFrom, KiboTo, TankiKbn, GensanRitu, FromDay, ToDay) VALUES
    ('116701', '処遇改善加算Ⅰ', 100, '11', 'B014', 1, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('116702', '処遇改善加算Ⅱ', 80, '11', 'B014', 2, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('116703', '処遇改善加算Ⅲ', 50, '11', 'B014', 3, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('116704', '処遇改善特別加算', 20, '11', 'B014', 4, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('226701', '処遇改善加算Ⅰ', 100, '22', 'B014', 1, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('226702', '処遇改善加算Ⅱ', 80, '22', 'B014', 2, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('226703', '処遇改善加算Ⅲ', 50, '22', 'B014', 3, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('226704', '処遇改善特別加算', 20, '22', 'B014', 4, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('326701', '処遇改善加算Ⅰ', 100, '32', 'B014', 1, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('326702', '処遇改善加算Ⅱ', 80, '32', 'B014', 2, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('326703', '処遇改善加算Ⅲ', 50, '32', 'B014', 3, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('326704', '処遇改善特別加算', 20, '32', 'B014', 4, '0123456', 0, 999, 0, 0, 20140401, 99999999),
    ('226801', '送迎加算', 21, '22', 'A029', NULL, '0123456', 0, 999, 0, 0, 20140401, 99999999);

-- Additions: B014 in the month column 80 that 028 needs for each kind; 送迎 (A029, column 23 as 028 reads
-- it) set per recipient (AddType 'A', T038_JkyAdd.A029) for 生活介護 alone: only 028's day screen writes
-- it, as SougeiIn/SougeiOut, while 028's 展開 and 036's 提供票 take each addition of 居住系 as a T101 column.
INSERT INTO M903_AddCD (AddNo, AddFldName, AddType, Col, AddShtName, AddDspName, SvcSyurui11, SvcSyurui22, SvcSyurui32, SvcSyurui52, FromDay, ToDay) VALUES
    ('B014', 'SyoguKaizen', 'B', 80, '処遇改善', '処遇改善', 1, 1, 1, 1, 20140401, 99999999),
    ('A029', 'Sougei', 'A', 23, '送迎', '送迎', 0, 1, 0, 0, 20140401, 99999999);

-- サービス提供状況: JoukyouCD is the index of 028's choice; the names as 032 prints them, 0 for none.
INSERT INTO M904_SvcJyoukyo (JoukyouCD, JoukyouRyk, JoukyouMei) VALUES
    ('0', '', 'なし'),
    ('1', '宿泊型自立訓練', '宿泊型自立訓練'),
    ('2', '入院', '入院'),
    ('3', '外泊', '外泊'),
    ('4', '入院→外泊', '入院→外泊'),
    ('5', '外泊→入院', '外泊→入院'),
    ('6', '入院→戻る→外泊', '入院→戻る→外泊'),
    ('7', '外泊→戻る→入院', '外泊→戻る→入院'),
    ('8', '欠席', '欠席');

-- 地域区分 その他 ("20", a new provider's default on 024): yen per unit × 100.
INSERT INTO M905_TaniTanka (ChiikiKbn, SvcSyuruiCD, TankaWariai, FromDay, ToDay) VALUES
    ('20', '11', 1000, 20140401, 99999999),
    ('20', '22', 1000, 20140401, 99999999),
    ('20', '32', 1000, 20140401, 99999999),
    ('20', '52', 1000, 20140401, 99999999);
