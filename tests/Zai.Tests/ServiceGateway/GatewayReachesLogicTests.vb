Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Xunit.Abstractions

''' <summary>
''' Calls every public method of every gateway (a ServiceGatewayBase class named ...GW) with plain
''' values, and fails listing each one that does not reach its business logic: the logic class is not
''' found (TypeLoadException from FindLogicType), or the late binder finds no logic method of the name
''' the gateway passes that takes its arguments (MissingMemberException, AmbiguousMatchException, or the
''' binder's InvalidCastException when the one method of that name can't take them). Whatever the logic
''' then does (no data, a DB error, a time-out) counts as reached. The calls run for an office with no
''' data (JimushoID 9999), so the seeded office the other tests read stays untouched.
''' </summary>
<Collection("Database")>
Public Class GatewayReachesLogicTests

    ''' <summary>
    ''' Gateway methods known not to reach their logic yet, each with the reason ("Assembly Type.Method: reason",
    ''' or "Assembly Type.Method(parameter types): reason" for one overload).
    ''' </summary>
    Private Shared ReadOnly KnownGaps As String() = {
        "Zai.Cf.UI.ServiceGateway ZaiCfCalcLogicGW.CheckCFChosei: logic class ZaiCfCalcLogic left out of the build (ZaiCfCalcLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfCalcLogicGW.GetCFData: logic class ZaiCfCalcLogic left out of the build (ZaiCfCalcLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiInputLogicGW.GetChoseiKamokuInyo: logic class ZaiCfChoseiInputLogic left out of the build (ZaiCfChoseiInputLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiInputLogicGW.GetKeisanKiKan: logic class ZaiCfChoseiInputLogic left out of the build (ZaiCfChoseiInputLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiInputLogicGW.SetCfChoseiKamoku: logic class ZaiCfChoseiInputLogic left out of the build (ZaiCfChoseiInputLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiKakuninHyoOutputCreateLogicGW.CreateReportData: logic class ZaiCfChoseiKakuninHyoOutputCreateLogic left out of the build (ZaiCfChoseiKakuninHyoOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiKakuninHyoZaiOutputCreateLogicGW.CreateReportData: logic class ZaiCfChoseiKakuninHyoZaiOutputCreateLogic left out of the build (ZaiCfChoseiKakuninHyoZaiOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiKamokuLogicGW.ChoseiKamokuCalc: logic class ZaiCfChoseiKamokuLogic left out of the build (ZaiCfChoseiKamokuLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiKamokuLogicGW.GetShukeiCheckKomokuZandaka: logic class ZaiCfChoseiKamokuLogic left out of the build (ZaiCfChoseiKamokuLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfChoseiKamokuOutputCreateLogicGW.CreateReportData: logic class ZaiCfChoseiKamokuOutputCreateLogic left out of the build (ZaiCfChoseiKamokuOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfGenkinDotobutsuNaiyoOutputCreateLogicGW.CreateReportData: logic class ZaiCfGenkinDotobutsuNaiyoOutputCreateLogic left out of the build (ZaiCfGenkinDotobutsuNaiyoOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfKamokuOutputCreateLogicGW.CreateReportData: logic class ZaiCfKamokuOutputCreateLogic left out of the build (ZaiCfKamokuOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfKeisanKikanSetteiLogicGW.ClearChoseiKamokuKingaku: logic class ZaiCfKeisanKikanSetteiLogic left out of the build (ZaiCfKeisanKikanSetteiLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfKeisanKikanSetteiLogicGW.GetKeisanKiKan: logic class ZaiCfKeisanKikanSetteiLogic left out of the build (ZaiCfKeisanKikanSetteiLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfKeisanKikanSetteiLogicGW.UpdateJikkoKikanSettei: logic class ZaiCfKeisanKikanSetteiLogic left out of the build (ZaiCfKeisanKikanSetteiLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfUchiwakehyoOutputCreateLogicGW.CreateReportData: logic class ZaiCfUchiwakehyoOutputCreateLogic left out of the build (ZaiCfUchiwakehyoOutputCreateLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfZaimuInyoLogicGW.CreateCfTable: logic class ZaiCfZaimuInyoLogic left out of the build (ZaiCfZaimuInyoLogic.vb)",
        "Zai.Cf.UI.ServiceGateway ZaiCfZaimuInyoLogicGW.ZaiDataInyo: logic class ZaiCfZaimuInyoLogic left out of the build (ZaiCfZaimuInyoLogic.vb)",
        "Zai.Fw.UI.ServiceGateway ZaiFwGenponKazeiKbnLogicGW.GetGenponKazeiKbnInfo: no GetGenponKazeiKbnInfo in ZaiFwGenponKazeiKbnLogic (its GetKazeiKbnInfo also takes isInvalidKazeiKbnUse and returns ZaiFwKazeiKbnData); the gateway method has no caller",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2BumonLogicGW.CopyBumonTable: ZaiFw2BumonLogic is in no source file of the part; the class written for it has no CopyBumonTable yet",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2BumonLogicGW.GetBumonNinzuInfo: ZaiFw2BumonLogic is in no source file of the part; the class written for it has no GetBumonNinzuInfo yet",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2BumonLogicGW.SetParentBumon: ZaiFw2BumonLogic is in no source file of the part; the class written for it has no SetParentBumon yet",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2CreateKomonsakiLogicGW.CreateKamoku: logic class ZaiFw2CreateKomonsakiLogic left out of the build (ZaiFw2CreateKomonsakiLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2CreateKomonsakiLogicGW.CreateKomonsaki: logic class ZaiFw2CreateKomonsakiLogic left out of the build (ZaiFw2CreateKomonsakiLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.GetKazeiKbnbetsuShohizeiKbnDefault: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.GetShiwakeShohizeiKbnDefault: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.GetShiwakeShohizeiKbnDefaultDBLess: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.GetShiwakeShohizeiKbnDefaultDBLess2: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsHojoKazeiKbnError: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsKamokuKazeiKbnError: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsShiwakeKazeiKbnError: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsShiwakeKazeiKbnError2: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsShiwakeKazeiKbnErrorDBLess: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsShiwakeKazeiKbnErrorDBLess2: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsTekiyoKazeiKbnError: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ShohizeiKbnLogicGW.IsTekiyoKazeiKbnError_Zeigaku: logic class ZaiFw2ShohizeiKbnLogic left out of the build (ZaiFw2ShohizeiKbnLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetHyojiKikan: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuInfo: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuListJgs: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuListKus: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuListKusKakucho: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuZandakaKoj: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetKamokuZandakaKus: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetShiwakeDataJgs: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetShiwakeDataKus: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetShiwakeDataKusKakucho: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetTekiyoList: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.GetTsukibetsuInfoJgs: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZaimuInyoLogicGW.ImportShiwakeDenpyo: logic class ZaiFw2ZaimuInyoLogic left out of the build (ZaiFw2ZaimuInyoLogic.vb)",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2ZeigakuShiwakeBunriLogicGW.ZeigakuShiwakeBunriDBLess: logic class ZaiFw2ZeigakuShiwakeBunriLogic left out of the build (ZaiFw2ZeigakuShiwakeBunriLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtEigyoShushihyoOutputCreateLogicGW.CreateReportData: ZaiGtEigyoShushihyoOutputCreateLogic.CreateReportData is in ZaiGtEigyoShushihyoOutputCreateLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtHakushiShisanhyoOutputCreateLogicGW.CreateReportData: ZaiGtHakushiShisanhyoOutputCreateLogic.CreateReportData is in ZaiGtHakushiShisanhyoOutputCreateLogic.2.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtHojoMotochoOutputCreateLogicGW.CreateReportData: logic class ZaiGtHojoMotochoOutputCreateLogic left out of the build (ZaiGtHojoMotochoOutputCreateLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.ConvertTannitsuToMotocho: ZaiGtMotochoLogic.ConvertTannitsuToMotocho is in ZaiGtMotochoLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.GetHojoGokeiList: ZaiGtMotochoLogic.GetHojoGokeiList is in ZaiGtMotochoLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.GetKamokuIndexGenkaHassei: ZaiGtMotochoLogic.GetKamokuIndexGenkaHassei is in ZaiGtMotochoLogic.2.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.GetMotochoList: ZaiGtMotochoLogic.GetMotochoList is in ZaiGtMotochoLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.IsHojoGokeiList: ZaiGtMotochoLogic.IsHojoGokeiList is in ZaiGtMotochoLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.IsMotochoList: ZaiGtMotochoLogic.IsMotochoList is in ZaiGtMotochoLogic.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoLogicGW.ReCalcMotoZandaka: ZaiGtMotochoLogic.ReCalcMotoZandaka is in ZaiGtMotochoLogic.Motochosaisanshutsu.vb, left out of the build",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoOutputCreateLogicGW.CreateMotochoInputReportData: logic class ZaiGtMotochoOutputCreateLogic left out of the build (ZaiGtMotochoOutputCreateLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtMotochoOutputCreateLogicGW.CreateReportData: logic class ZaiGtMotochoOutputCreateLogic left out of the build (ZaiGtMotochoOutputCreateLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtRengetsuTaishakuOutputCreateLogicGW.CreateReportData: logic class ZaiGtRengetsuTaishakuOutputCreateLogic left out of the build (ZaiGtRengetsuTaishakuOutputCreateLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtSearchMotochoLogicGW.GetMotochoList: logic class ZaiGtSearchMotochoLogic left out of the build (ZaiGtSearchMotochoLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtSearchMotochoLogicGW.IsMotochoList: logic class ZaiGtSearchMotochoLogic left out of the build (ZaiGtSearchMotochoLogic.vb)",
        "Zai.Gt.UI.ServiceGateway ZaiGtSuitochoOutputCreateLogicGW.CreateReportData: logic class ZaiGtSuitochoOutputCreateLogic left out of the build (ZaiGtSuitochoOutputCreateLogic.vb)",
        "Zai.Kb.UI.ServiceGateway ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogicGW.CreateReportData: logic class ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic left out of the build (ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.vb)",
        "Zai.Kb.UI.ServiceGateway ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogicGW.CreateReportData: ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic.CreateReportData is in ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic.2.vb, left out of the build",
        "Zai.Kb.UI.ServiceGateway ZaiKbKeieiNaiyoShirabeOutputCreateLogicGW.CreateReportData: ZaiKbKeieiNaiyoShirabeOutputCreateLogic.CreateReportData is in ZaiKbKeieiNaiyoShirabeOutputCreateLogic.2.vb, left out of the build",
        "Zai.Kb.UI.ServiceGateway ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogicGW.CreateReportData: ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic.CreateReportData is in ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic.3.vb, left out of the build",
        "Zai.Kb.UI.ServiceGateway ZaiKbRengetsuSonnekihyoOutputCreateLogicGW.CreateReportData: logic class ZaiKbRengetsuSonnekihyoOutputCreateLogic left out of the build (ZaiKbRengetsuSonnekihyoOutputCreateLogic.vb)",
        "Zai.Kb.UI.ServiceGateway ZaiKbShikinguriJikokinyu1OutputCreateLogicGW.CreateReportData: logic class ZaiKbShikinguriJikokinyu1OutputCreateLogic left out of the build (ZaiKbShikinguriJikokinyu1OutputCreateLogic.vb)",
        "Zai.Kc.UI.ServiceGateway ZaiKcShohizeiErrorCheckKikanSetteiLogicGW.CheckShohizeiError: no CheckShohizeiError in ZaiKcShohizeiErrorCheckKikanSetteiLogic (the check is Zai.Sh ZaiShShohizeiCalcLogic.CheckShohizeiError, which the screens call through ZaiShShohizeiCalcLogicGW); the gateway method has no caller",
        "Zai.Ks.UI.ServiceGateway ZaiKsCSVKessanshoBusinessLogicGW.GetData: logic class ZaiKsCSVKessanshoBusinessLogic left out of the build (ZaiKsCSVKessanshoBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCSVKessanshoBusinessLogicGW.GetETaxKanjoKamokuData: logic class ZaiKsCSVKessanshoBusinessLogic left out of the build (ZaiKsCSVKessanshoBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCSVKessanshoBusinessLogicGW.MakeCSVDataMergeAndCheck: logic class ZaiKsCSVKessanshoBusinessLogic left out of the build (ZaiKsCSVKessanshoBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCSVKessanshoBusinessLogicGW.SaveData: logic class ZaiKsCSVKessanshoBusinessLogic left out of the build (ZaiKsCSVKessanshoBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsChukiInputBusinessLogicGW.GetZaiKessanshoChukiDaiGenponData: logic class ZaiKsChukiInputBusinessLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsChukiInputBusinessLogicGW.GetZaiKessanshoChukiShoGenponData: logic class ZaiKsChukiInputBusinessLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsChushoKaikeiYoryoOutputCreateLogicGW.CreateReportData: logic class ZaiKsChushoKaikeiYoryoOutputCreateLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanHikakuBusinessLogicGW.GetChohyouOrderData: logic class ZaiKsCreateChukanHikakuBusinessLogic left out of the build (ZaiKsCreateChukanHikakuBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanHikakuBusinessLogicGW.GetTaJohoShutoku: logic class ZaiKsCreateChukanHikakuBusinessLogic left out of the build (ZaiKsCreateChukanHikakuBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanHikakuBusinessLogicGW.ProcGassan: logic class ZaiKsCreateChukanHikakuBusinessLogic left out of the build (ZaiKsCreateChukanHikakuBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanHikakuBusinessLogicGW.execute: logic class ZaiKsCreateChukanHikakuBusinessLogic left out of the build (ZaiKsCreateChukanHikakuBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanKessanBusinessLogicGW.GetChohyouOrderData: logic class ZaiKsCreateChukanKessanBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanKessanBusinessLogicGW.GetTaJohoShutoku: logic class ZaiKsCreateChukanKessanBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanKessanBusinessLogicGW.ProcGassan: logic class ZaiKsCreateChukanKessanBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateChukanKessanBusinessLogicGW.execute: logic class ZaiKsCreateChukanKessanBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiHikakuBusinessLogicGW.GetChohyouOrderData: logic class ZaiKsCreateShihankiHikakuBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.8.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiHikakuBusinessLogicGW.GetTaJohoShutoku: logic class ZaiKsCreateShihankiHikakuBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.8.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiHikakuBusinessLogicGW.ProcGassan: logic class ZaiKsCreateShihankiHikakuBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.8.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiHikakuBusinessLogicGW.execute: logic class ZaiKsCreateShihankiHikakuBusinessLogic left out of the build (ZaiKsCreateChukanKessanBusinessLogic.8.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiKessanBusinessLogicGW.GetChohyouOrderData: logic class ZaiKsCreateShihankiKessanBusinessLogic left out of the build (ZaiKsCreateShihankiKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiKessanBusinessLogicGW.GetTaJohoShutoku: logic class ZaiKsCreateShihankiKessanBusinessLogic left out of the build (ZaiKsCreateShihankiKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiKessanBusinessLogicGW.ProcGassan: logic class ZaiKsCreateShihankiKessanBusinessLogic left out of the build (ZaiKsCreateShihankiKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsCreateShihankiKessanBusinessLogicGW.execute: logic class ZaiKsCreateShihankiKessanBusinessLogic left out of the build (ZaiKsCreateShihankiKessanBusinessLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsGokiTaihiOutputCreateLogicGW.CreateReportData: logic class ZaiKsGokiTaihiOutputCreateLogic left out of the build (ZaiKsGokiTaihiOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsKeieiJotaiBunsekiOutputCreateLogicGW.CreateReportData: logic class ZaiKsKeieiJotaiBunsekiOutputCreateLogic left out of the build (ZaiKsKeieiJotaiBunsekiOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsKessanHokokushoLogicGW.KabunushiShihonInnyo: logic class ZaiKsKessanHokokushoLogic left out of the build (ZaiKsKessanHokokushoLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsKessanshoOutputCreateLogicGW.HikakuKessanshoCreateReportData: logic class ZaiKsKessanshoOutputCreateLogic left out of the build (ZaiKsKessanshoOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsKessanshoOutputCreateLogicGW.KessanshoCreateReportData: logic class ZaiKsKessanshoOutputCreateLogic left out of the build (ZaiKsKessanshoOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsKinyuKakudukeOutputCreateLogicGW.CreateReportData: logic class ZaiKsKinyuKakudukeOutputCreateLogic left out of the build (ZaiKsKinyuKakudukeOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsSankiHikakuSonnekiOutputCreateLogicGW.CreateReportData: logic class ZaiKsSankiHikakuSonnekiOutputCreateLogic left out of the build (ZaiKsSankiHikakuSonnekiOutputCreateLogic.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsTaishakuSonekiSuiihyoOutputCreateLogicGW.CreateReportData: logic class ZaiKsTaishakuSonekiSuiihyoOutputCreateLogic left out of the build (ZaiKsTaishakuSonekiSuiihyoOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetData: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetInvoiceKeikasochiUse: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetRiekikinShobunNameData: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetShiwakeUseBeforeTermNewTaxMonth: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetSubInputUser: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.GetTokiUseBeforeTermNewTaxMonth: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsBasicInfoBusinessLogicGW.SetData: logic class ZaiMsBasicInfoBusinessLogic left out of the build (ZaiMsBasicInfoBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsFukaJohoSetteiBusinessLogicGW.CreateData: logic class ZaiMsFukaJohoSetteiBusinessLogic left out of the build (ZaiMsFukaJohoSetteiBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsFukaJohoSetteiBusinessLogicGW.GetData: logic class ZaiMsFukaJohoSetteiBusinessLogic left out of the build (ZaiMsFukaJohoSetteiBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsFukaJohoSetteiBusinessLogicGW.SetData: logic class ZaiMsFukaJohoSetteiBusinessLogic left out of the build (ZaiMsFukaJohoSetteiBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsHojoKamokuCopyLogicGW.HojoCopyToOtherKamoku: logic class ZaiMsHojoKamokuCopyLogic left out of the build (ZaiMsHojoKamokuCopyLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsHojoKamokuInyoLogicGW.HojoInyoFromOtherKamoku: logic class ZaiMsHojoKamokuInyoLogic left out of the build (ZaiMsHojoKamokuInyoLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsHojoListBusinessLogicGW.SetData: no SetData in ZaiMsHojoListBusinessLogic (SetData of ZaiMsKakuninMarkInputResultData is ZaiMsKakuninMarkInputBusinessLogic's); the gateway method has no caller",
        "Zai.Ms.UI.ServiceGateway ZaiMsKakuchoHojoXlsOutputCreateLogicGW.CreateReportData: logic class ZaiMsKakuchoHojoXlsOutputCreateLogic left out of the build (ZaiMsKakuchoHojoXlsOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsKanjoKamokuOutputCreateLogicGW.CreatereportData: logic class ZaiMsKanjoKamokuOutputCreateLogic left out of the build (ZaiMsKanjoKamokuOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsKazeiKubunBusinessLogicGW.GetData: logic class ZaiMsKazeiKubunBusinessLogic left out of the build (ZaiMsKazeiKubunBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsKazeiKubunBusinessLogicGW.SetData: logic class ZaiMsKazeiKubunBusinessLogic left out of the build (ZaiMsKazeiKubunBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsKazeiKubunOutputCreateLogicGW.CreatereportData: logic class ZaiMsKazeiKubunOutputCreateLogic left out of the build (ZaiMsKazeiKubunOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsShiwakeJishoOutputCreateLogicGW.CreateReportData: logic class ZaiMsShiwakeJishoOutputCreateLogic left out of the build (ZaiMsShiwakeJishoOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanCalcLogicGW.NenkanToTsukigakuCalc: logic class ZaiMsYosanCalcLogic left out of the build (ZaiMsYosanCalcLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanCalcLogicGW.TsukigakuToNenkanGoukeiCalc: logic class ZaiMsYosanCalcLogic left out of the build (ZaiMsYosanCalcLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanJissekiInyoLogicGW.BumonJissekiInyo: logic class ZaiMsYosanJissekiInyoLogic left out of the build (ZaiMsYosanJissekiInyoLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanJissekiInyoLogicGW.JissekiInyo: logic class ZaiMsYosanJissekiInyoLogic left out of the build (ZaiMsYosanJissekiInyoLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanLogicGW.GetBumonYosanInfo: logic class ZaiMsYosanLogic is in no source file (other logic calls it too)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanLogicGW.GetGokeiBumonYosanInfo: logic class ZaiMsYosanLogic is in no source file (other logic calls it too)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanLogicGW.GetGokeiKamokuYosanInfo: logic class ZaiMsYosanLogic is in no source file (other logic calls it too)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanLogicGW.GetKamokuYosanInfo: logic class ZaiMsYosanLogic is in no source file (other logic calls it too)",
        "Zai.Ms.UI.ServiceGateway ZaiMsYosanOutputCreateLogicGW.CreateReportData: logic class ZaiMsYosanOutputCreateLogic left out of the build (ZaiMsYosanOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsZandakaInputBusinessLogicGW.GetData: logic class ZaiMsZandakaInputBusinessLogic left out of the build (ZaiMsZandakaInputBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsZandakaInputBusinessLogicGW.SetData: logic class ZaiMsZandakaInputBusinessLogic left out of the build (ZaiMsZandakaInputBusinessLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsZandakaRengetsuOutputCreateLogicGW.CreateReportData: logic class ZaiMsZandakaRengetsuOutputCreateLogic left out of the build (ZaiMsZandakaRengetsuOutputCreateLogic.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsZandakaTangetsuOutputCreateLogicGW.CreatereportData: logic class ZaiMsZandakaTangetsuOutputCreateLogic left out of the build (ZaiMsZandakaTangetsuOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjDaichoOutputCreateLogicGW.CreateReportData: logic class ZaiPjDaichoOutputCreateLogic left out of the build (ZaiPjDaichoOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjGenkaOutputCreateLogicGW.CreateReportData: logic class ZaiPjGenkaOutputCreateLogic left out of the build (ZaiPjGenkaOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjGenkaRengetsuOutputCreateLogicGW.CreateReportData: logic class ZaiPjGenkaRengetsuOutputCreateLogic left out of the build (ZaiPjGenkaRengetsuOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjHaifugakuOutputCreateLogicGW.CreateReportData: logic class ZaiPjHaifugakuOutputCreateLogic left out of the build (ZaiPjHaifugakuOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjHaifusakiInputBusinessLogicGW.SelectData: logic class ZaiPjHaifusakiInputBusinessLogic left out of the build (ZaiPjHaifusakiInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjHaifusakiInputBusinessLogicGW.WriteData: logic class ZaiPjHaifusakiInputBusinessLogic left out of the build (ZaiPjHaifusakiInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjHaifusakiOutputCreateLogicGW.CreateReportData: logic class ZaiPjHaifusakiOutputCreateLogic left out of the build (ZaiPjHaifusakiOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjInputBusinessLogicGW.GetData: logic class ZaiPjInputBusinessLogic left out of the build (ZaiPjInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjInputBusinessLogicGW.WriteData: logic class ZaiPjInputBusinessLogic left out of the build (ZaiPjInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjKanriOutputCreateLogicGW.CreateReportData: logic class ZaiPjKanriOutputCreateLogic left out of the build (ZaiPjKanriOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjOutputCreateLogicGW.CreateReportData: logic class ZaiPjOutputCreateLogic left out of the build (ZaiPjOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjOutputNameInputBusinessLogicGW.GetData: logic class ZaiPjOutputNameInputBusinessLogic left out of the build (ZaiPjOutputNameInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjOutputNameInputBusinessLogicGW.GetInitialData: logic class ZaiPjOutputNameInputBusinessLogic left out of the build (ZaiPjOutputNameInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjOutputNameInputBusinessLogicGW.SetData: logic class ZaiPjOutputNameInputBusinessLogic left out of the build (ZaiPjOutputNameInputBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjSonnekiOutputCreateLogicGW.CreateReportData: logic class ZaiPjSonnekiOutputCreateLogic left out of the build (ZaiPjSonnekiOutputCreateLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjYosanBusinessLogicGW.SelectData: logic class ZaiPjYosanBusinessLogic left out of the build (ZaiPjYosanBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjYosanBusinessLogicGW.SelectInfoPjYosanTotal: logic class ZaiPjYosanBusinessLogic left out of the build (ZaiPjYosanBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjYosanBusinessLogicGW.WriteData: logic class ZaiPjYosanBusinessLogic left out of the build (ZaiPjYosanBusinessLogic.vb)",
        "Zai.Pj.UI.ServiceGateway ZaiPjYosanOutputCreateLogicGW.CreateReportData: logic class ZaiPjYosanOutputCreateLogic left out of the build (ZaiPjYosanBusinessLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKamokuOutputCreateLogicGW.CreateReportData: logic class ZaiShKamokuOutputCreateLogic left out of the build (ZaiShKamokuOutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKeisanHohoBetsuOutputCreateLogicGW.CreateReportData: logic class ZaiShKeisanHohoBetsuOutputCreateLogic left out of the build (ZaiShKeisanHohoBetsuOutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKeisanOutputCreateLogicGW.CreateReportData: logic class ZaiShKeisanOutputCreateLogic left out of the build (ZaiShKeisanOutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKeisanOutputCreateLogicGW.GetKeisanUchiwakeHyoReportData: logic class ZaiShKeisanOutputCreateLogic left out of the build (ZaiShKeisanOutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKeisanOutputCreateLogicGW.GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber: logic class ZaiShKeisanOutputCreateLogic left out of the build (ZaiShKeisanOutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKentoInfoData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiEigyoSeisekiData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiEigyoSeisekiKikanData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiEigyoSeisekiKisuData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetShokuinData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetTodokedeshoData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.IsShzJigyoKazeiRecordAri: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.SetData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKikanShiteiBusinessLogicGW.GetData: logic class ZaiShKikanShiteiBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKikanShiteiBusinessLogicGW.SetData: logic class ZaiShKikanShiteiBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.CheckKeikaSochi: no CheckKeikaSochi in any piece of ZaiShShohizeiCalcLogic (frmZaiShKikanShitei checks it itself); the gateway method has no caller",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.CreateShohizeiUchiwake: ZaiShShohizeiCalcLogic.CreateShohizeiUchiwake is in ZaiShShohizeiCalcLogic.35.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.CreateShohizeiUchiwakeDivide: ZaiShShohizeiCalcLogic.CreateShohizeiUchiwakeDivide is in ZaiShShohizeiCalcLogic.39.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideJigyoBunruiCalcControlVR051: ZaiShShohizeiCalcLogic.DivideJigyoBunruiCalcControlVR051 is in ZaiShShohizeiCalcLogic.34.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideJigyoBunruiCalcVR051: ZaiShShohizeiCalcLogic.DivideJigyoBunruiCalcVR051 is in ZaiShShohizeiCalcLogic.33.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideJudgement: ZaiShShohizeiCalcLogic.DivideJudgement is in ZaiShShohizeiCalcLogic.31.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideVR051Calc: ZaiShShohizeiCalcLogic.DivideVR051Calc is in ZaiShShohizeiCalcLogic.32.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideVR051CalcControl: ZaiShShohizeiCalcLogic.DivideVR051CalcControl is in ZaiShShohizeiCalcLogic.Control.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.GetShohizeiKamokuShukei: ZaiShShohizeiCalcLogic.GetShohizeiKamokuShukei is in ZaiShShohizeiCalcLogic.30.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Honsoku10PerCalc: ZaiShShohizeiCalcLogic.Honsoku10PerCalc is in ZaiShShohizeiCalcLogic.24.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Honsoku8PerCalc: ZaiShShohizeiCalcLogic.Honsoku8PerCalc is in ZaiShShohizeiCalcLogic.22.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.HonsokuCalc: ZaiShShohizeiCalcLogic.HonsokuCalc is in ZaiShShohizeiCalcLogic.21.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.HonsokuV272Calc: ZaiShShohizeiCalcLogic.HonsokuV272Calc is in ZaiShShohizeiCalcLogic.23.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.HonsokuVR030Calc: ZaiShShohizeiCalcLogic.HonsokuVR030Calc is in ZaiShShohizeiCalcLogic.25.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.JigyoBunruiCalc1: ZaiShShohizeiCalcLogic.JigyoBunruiCalc1 is in ZaiShShohizeiCalcLogic.3.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.JigyoBunruiCalc10Per: ZaiShShohizeiCalcLogic.JigyoBunruiCalc10Per is in ZaiShShohizeiCalcLogic.5.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.JigyoBunruiCalc2: ZaiShShohizeiCalcLogic.JigyoBunruiCalc2 is in ZaiShShohizeiCalcLogic.4.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.JigyoBunruiCalcVR051: ZaiShShohizeiCalcLogic.JigyoBunruiCalcVR051 is in ZaiShShohizeiCalcLogic.6.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.KamikiKazeiUriageKyuyoShiharaiShukei: ZaiShShohizeiCalcLogic.KamikiKazeiUriageKyuyoShiharaiShukei is in ZaiShShohizeiCalcLogic.30.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Kanni10PerCalc: ZaiShShohizeiCalcLogic.Kanni10PerCalc is in ZaiShShohizeiCalcLogic.9.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Kanni6ShuCalc: ZaiShShohizeiCalcLogic.Kanni6ShuCalc is in ZaiShShohizeiCalcLogic.9.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Kanni8PerCalc: ZaiShShohizeiCalcLogic.Kanni8PerCalc is in ZaiShShohizeiCalcLogic.9.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.KanniCalc: ZaiShShohizeiCalcLogic.KanniCalc is in ZaiShShohizeiCalcLogic.8.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.KanniVR030Calc: ZaiShShohizeiCalcLogic.KanniVR030Calc is in ZaiShShohizeiCalcLogic.9.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.KazeiUriageWariaiCalc: ZaiShShohizeiCalcLogic.KazeiUriageWariaiCalc is in ZaiShShohizeiCalcLogic.30.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.ShohizeiCalc: ZaiShShohizeiCalcLogic.ShohizeiCalc is in ZaiShShohizeiCalcLogic.7.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.ShohizeiCalc2: ZaiShShohizeiCalcLogic.ShohizeiCalc2 is in ZaiShShohizeiCalcLogic.7.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.ShohizeiDenpyoUchiwakeShukei(UserContextData, Int32, Int32, Int32, Boolean, Int32, Boolean, String): slip: passes one Integer serialNumber where the logic takes Integer() (ZaiShShohizeiCalcLogicGW.vb:31); the overload has no caller",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.ShohizeiKentoInfoInyo: ZaiShShohizeiCalcLogic.ShohizeiKentoInfoInyo is in ZaiShShohizeiCalcLogic.30.vb, left out of the build",
        "Zai.Sh.UI.ServiceGateway ZaiShZeigakuAfter201910OutputCreateLogicGW.CreateReportData: logic class ZaiShZeigakuAfter201910OutputCreateLogic left out of the build (ZaiShZeigakuAfter201910OutputCreateLogic.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShZeigakuOutputCreateLogicGW.CreateReportData: logic class ZaiShZeigakuOutputCreateLogic left out of the build (ZaiShZeigakuOutputCreateLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpChohyobetsuGenponSetteiBusinessLogicGW.GetData: logic class ZaiSpChohyobetsuGenponSetteiBusinessLogic left out of the build (ZaiSpChohyobetsuGenponSetteiBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpChohyobetsuGenponSetteiBusinessLogicGW.SetData: logic class ZaiSpChohyobetsuGenponSetteiBusinessLogic left out of the build (ZaiSpChohyobetsuGenponSetteiBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpChohyobetsuSetteiBusinessLogicGW.GetData: logic class ZaiSpChohyobetsuSetteiBusinessLogic left out of the build (ZaiSpChohyobetsuSetteiBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpChohyobetsuSetteiBusinessLogicGW.SetData: logic class ZaiSpChohyobetsuSetteiBusinessLogic left out of the build (ZaiSpChohyobetsuSetteiBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKaikeiDataChushutsuBusinessLogicGW.GetInitializeData: logic class ZaiSpKaikeiDataChushutsuBusinessLogic left out of the build (ZaiSpKaikeiDataChushutsuBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKaikeiDataChushutsuBusinessLogicGW.GetResultData: logic class ZaiSpKaikeiDataChushutsuBusinessLogic left out of the build (ZaiSpKaikeiDataChushutsuBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKamokuTaikeiHenkoBusinessLogicGW.CheckBunsanNyuryoku: logic class ZaiSpKamokuTaikeiHenkoBusinessLogic left out of the build (ZaiSpKamokuTaikeiHenkoBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKamokuTaikeiHenkoBusinessLogicGW.CheckKamokuShiyoUmu: logic class ZaiSpKamokuTaikeiHenkoBusinessLogic left out of the build (ZaiSpKamokuTaikeiHenkoBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKamokuTaikeiHenkoBusinessLogicGW.GetInitializeData: logic class ZaiSpKamokuTaikeiHenkoBusinessLogic left out of the build (ZaiSpKamokuTaikeiHenkoBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpKamokuTaikeiHenkoBusinessLogicGW.GetKamokuCount: logic class ZaiSpKamokuTaikeiHenkoBusinessLogic left out of the build (ZaiSpKamokuTaikeiHenkoBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpShiwakeDataChushutsuBusinessLogicGW.GetShiwakeData: no GetShiwakeData in ZaiSpShiwakeDataChushutsuBusinessLogic; the gateway method has no caller",
        "Zai.Sp.UI.ServiceGateway ZaiSpZandakaDataImportBusinessLogicGW.GetKanjoKamokuTable: logic class ZaiSpZandakaDataImportBusinessLogic left out of the build (ZaiSpZandakaDataImportBusinessLogic.vb)",
        "Zai.Sp.UI.ServiceGateway ZaiSpZandakaDataImportBusinessLogicGW.SetData: logic class ZaiSpZandakaDataImportBusinessLogic left out of the build (ZaiSpZandakaDataImportBusinessLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwFurikaeDenpyoOutputCreateLogicGW.CreateReportData: logic class ZaiSwFurikaeDenpyoOutputCreateLogic left out of the build (ZaiSwFurikaeDenpyoOutputCreateLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.CalcZaimuZandaka: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetBasicInfo: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetDispData: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetDispShohinList: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetKazeiKbnbetsuShohizeiKbnDefault: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetShohinUriageKamoku: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.GetTableData: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.SaveData: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.SaveShiwakeDenpyo: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.UpdateZandakaPopup: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwJidoTanaoroshiKeisanLogicGW.UseCheck: logic class ZaiSwJidoTanaoroshiKeisanLogic left out of the build (ZaiSwJidoTanaoroshiKeisanLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShisanhyoKanjoShukeiLogicGW.GetData: logic class ZaiSwShisanhyoKanjoShukeiLogic left out of the build (ZaiSwShisanhyoKanjoShukeiLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.CheckShohizeiKentoTokuteiKazeiKikan: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.GetDenpyoNumbering: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.GetInputOrderNumbering: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.GetInputOrderNumberingDBLess: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.InputOrderReNumbering: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwShiwakeInputLogicGW.UpdateKazeiGyoshaCheckExecKbn: logic class ZaiSwShiwakeInputLogic left out of the build (ZaiSwShiwakeInputLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwSuitochoLogicGW.ConvertSuitochoToTannitsu: logic class ZaiSwSuitochoLogic left out of the build (ZaiSwSuitochoLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwSuitochoLogicGW.ConvertTannitsuToSuitocho: logic class ZaiSwSuitochoLogic left out of the build (ZaiSwSuitochoLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwSuitochoLogicGW.EntryTempTannitsuInfoAddData: logic class ZaiSwSuitochoLogic left out of the build (ZaiSwSuitochoLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwSuitochoLogicGW.EntryTempTannitsuInfoEditData: logic class ZaiSwSuitochoLogic left out of the build (ZaiSwSuitochoLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwSuitochoLogicGW.FixedTempData: logic class ZaiSwSuitochoLogic left out of the build (ZaiSwSuitochoLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwZandakaPopupLogicGW.GetZandakaInfo: logic class ZaiSwZandakaPopupLogic left out of the build (ZaiSwZandakaPopupLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwZandakaPopupLogicGW.GetZandakaInfoNotCalc: logic class ZaiSwZandakaPopupLogic left out of the build (ZaiSwZandakaPopupLogic.vb)",
        "Zai.Sw.UI.ServiceGateway ZaiSwZandakaPopupLogicGW.ZandakaCalc: logic class ZaiSwZandakaPopupLogic left out of the build (ZaiSwZandakaPopupLogic.vb)"
    }

    Private Shared ReadOnly FromDate As New Date(2026, 4, 1)
    Private Shared ReadOnly ToDate As New Date(2027, 3, 31)
    Private Shared ReadOnly CallTimeout As TimeSpan = TimeSpan.FromSeconds(10)

    Private ReadOnly output As ITestOutputHelper

    Public Sub New(ByVal output As ITestOutputHelper)
        Me.output = output
    End Sub

    Public Shared Function GatewayAssemblies() As IEnumerable(Of Object())
        Return Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "Zai.*.UI.ServiceGateway.dll").
            Select(Function(f) Path.GetFileNameWithoutExtension(f)).
            Concat({GetType(ServiceGatewayBase).Assembly.GetName().Name}).OrderBy(Function(n) n).
            Select(Function(n) New Object() {n})
    End Function

    <Theory>
    <MemberData(NameOf(GatewayAssemblies))>
    Public Sub EveryGatewayMethodReachesItsLogic(ByVal assemblyName As String)
        Dim misses As New List(Of String)()
        Dim known As New List(Of String)()
        Dim called As Integer = 0
        Dim timedOut As Integer = 0
        For Each gatewayType In Assembly.Load(assemblyName).GetTypes().Where(
                Function(t) t.IsPublic AndAlso Not t.IsAbstract AndAlso t.IsSubclassOf(GetType(ServiceGatewayBase)) AndAlso t.Name.EndsWith("GW")).OrderBy(Function(t) t.Name)
            For Each method In gatewayType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.DeclaredOnly).
                    Where(Function(m) Not m.IsSpecialName AndAlso Not m.IsGenericMethodDefinition).OrderBy(Function(m) m.Name)
                called += 1
                Dim name As String = assemblyName & " " & gatewayType.Name & "." & method.Name
                Dim args = method.GetParameters().Select(Function(p) ArgumentFor(p)).ToArray()
                Dim finished As Boolean
                Dim failure As Exception = CallWithTimeout(method, gatewayType, args, finished)
                If Not finished Then timedOut += 1
                If failure IsNot Nothing AndAlso Not New StackTrace(failure, False).GetFrames().Any(Function(f) f.GetMethod() IsNot Nothing AndAlso f.GetMethod().DeclaringType Is GetType(ServiceGatewayBase)) Then
                    output.WriteLine("failed in the gateway itself (before its Invoke or on the value it returned): {0}: {1}: {2}", name, failure.GetType().Name, failure.Message)
                End If
                Dim miss As String = MissOf(failure)
                If miss Is Nothing Then Continue For
                Dim signature As String = name & "(" & String.Join(", ", method.GetParameters().Select(Function(p) p.ParameterType.Name)) & ")"
                Dim gap As String = KnownGaps.FirstOrDefault(Function(g) g.StartsWith(name & ":") OrElse g.StartsWith(signature & ":"))
                If gap IsNot Nothing Then
                    known.Add(gap)
                Else
                    misses.Add(signature & ": " & miss)
                End If
            Next
        Next
        output.WriteLine("{0}: {1} gateway methods, {2} reached ({3} timed out), {4} known gaps, {5} new misses",
                         assemblyName, called, called - known.Count - misses.Count, timedOut, known.Count, misses.Count)
        For Each gap In KnownGaps.Where(Function(g) g.StartsWith(assemblyName & " ") AndAlso Not known.Contains(g))
            output.WriteLine("now reached, drop from KnownGaps: " & gap)
        Next
        Assert.True(misses.Count = 0, misses.Count & " of " & called & " gateway methods miss their logic:" & vbLf & String.Join(vbLf, misses))
    End Sub

    ''' <summary>
    ''' Calls the gateway method on a fresh gateway on its own thread, and gives back the exception it
    ''' ended with (unwrapped from TargetInvocationException), or Nothing when it returned or ran past the time-out.
    ''' </summary>
    Private Shared Function CallWithTimeout(ByVal method As MethodInfo, ByVal gatewayType As Type, ByVal args() As Object, ByRef finished As Boolean) As Exception
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         method.Invoke(If(method.IsStatic, Nothing, Activator.CreateInstance(gatewayType)), args)
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub) With {.IsBackground = True}
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        finished = worker.Join(CallTimeout)
        If Not finished Then Return Nothing
        Do While TypeOf failure Is TargetInvocationException AndAlso failure.InnerException IsNot Nothing
            failure = failure.InnerException
        Loop
        Return failure
    End Function

    ''' <summary>
    ''' Why the call did not reach the logic, or Nothing when it did: a TypeLoadException thrown by
    ''' FindLogicType, or a MissingMemberException/AmbiguousMatchException/InvalidCastException thrown
    ''' by the late binder itself while it looked for the method (its frames run straight from
    ''' ServiceGatewayBase.CallLogic into the VB runtime). An exception the logic throws comes back
    ''' through the binder's InvokeMethod, which the binder's own failures never leave from.
    ''' </summary>
    Private Shared Function MissOf(ByVal failure As Exception) As String
        If failure Is Nothing Then Return Nothing
        Dim frames = New StackTrace(failure, False).GetFrames()
        If frames Is Nothing Then Return Nothing
        Dim methods = frames.Select(Function(f) f.GetMethod()).Where(Function(m) m IsNot Nothing).ToList()
        If methods.Count = 0 Then Return Nothing
        If TypeOf failure Is TypeLoadException Then
            Return If(methods(0).DeclaringType Is GetType(ServiceGatewayBase) AndAlso methods(0).Name = "FindLogicType", failure.Message, Nothing)
        End If
        If Not (TypeOf failure Is MissingMemberException OrElse TypeOf failure Is AmbiguousMatchException OrElse TypeOf failure Is InvalidCastException) Then Return Nothing
        If methods(0).Name = "InvokeMethod" Then Return Nothing
        For Each m In methods
            If m.DeclaringType Is GetType(ServiceGatewayBase) AndAlso m.Name = "CallLogic" Then Return failure.GetType().Name & ": " & failure.Message.Replace(vbLf, " ")
            If m.DeclaringType Is Nothing OrElse m.DeclaringType.Assembly IsNot GetType(Microsoft.VisualBasic.CompilerServices.NewLateBinding).Assembly Then Return Nothing
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A plain value for the parameter: the user context of the empty office, "" for strings, 0 for
    ''' numbers, a date of the seed's fiscal year, a new empty DataSet/table/row/list/array or data
    ''' class, the default of an optional parameter, else Nothing.
    ''' </summary>
    Private Shared Function ArgumentFor(ByVal p As ParameterInfo) As Object
        Dim t As Type = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
        t = If(Nullable.GetUnderlyingType(t), t)
        Dim name As String = If(p.Name, String.Empty)
        If p.IsOptional Then Return If(p.DefaultValue Is DBNull.Value OrElse p.DefaultValue Is Missing.Value, Nothing, p.DefaultValue)
        If t Is GetType(UserContextData) Then Return EmptyOfficeContext()
        If t Is GetType(String) Then Return String.Empty
        If t Is GetType(Date) Then Return If(Text.RegularExpressions.Regex.IsMatch(name, "^to|To[A-Z]|End|Shuryo"), ToDate, FromDate)
        If t.IsValueType Then Return Activator.CreateInstance(t)
        If t.IsArray Then Return Array.CreateInstance(t.GetElementType(), 0)
        If GetType(DataRow).IsAssignableFrom(t) Then Return NewRow(t)
        If t Is GetType(SqlConnection) OrElse t Is GetType(SqlTransaction) OrElse t.IsAbstract OrElse t.IsInterface OrElse t.ContainsGenericParameters Then Return Nothing
        Dim plainData As Boolean = GetType(DataSet).IsAssignableFrom(t) OrElse GetType(DataTable).IsAssignableFrom(t) OrElse
            If(t.Namespace, String.Empty).StartsWith("System.Collections") OrElse
            (Not GetType(ComponentModel.Component).IsAssignableFrom(t) AndAlso (t.Assembly.GetName().Name.StartsWith("Zai.") OrElse t.Assembly.GetName().Name.StartsWith("Jalnorex.")))
        If Not plainData OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Try
            Return Activator.CreateInstance(t)
        Catch ex As TargetInvocationException
            Return Nothing
        End Try
    End Function

    ''' <summary>A new detached row of the typed table that makes rows of the type (Nothing when none does).</summary>
    Private Shared Function NewRow(ByVal rowType As Type) As DataRow
        If rowType Is GetType(DataRow) Then Return New DataTable().NewRow()
        Dim owner As Type = rowType.DeclaringType
        If owner Is Nothing OrElse Not GetType(DataSet).IsAssignableFrom(owner) OrElse owner.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Dim ds As DataSet = DirectCast(Activator.CreateInstance(owner), DataSet)
        For Each table As DataTable In ds.Tables
            Dim row As DataRow = table.NewRow()
            If rowType.IsInstanceOfType(row) Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>The seeded user and client in an office with no data.</summary>
    Private Shared Function EmptyOfficeContext() As UserContextData
        Dim context As New UserContextData() With {.JimushoID = "9999", .SubSystemID = "Zai"}
        context.User.UserID = "zai01"
        context.Komonsaki.NaibuID = 1
        context.Komonsaki.KomonsakiID = "1001"
        context.Komonsaki.FromJigyoNendo = FromDate
        context.Komonsaki.ToJigyoNendo = ToDate
        context.Komonsaki.ShimebiMonth = 3
        context.Komonsaki.ShimebiDay = 31
        Return context
    End Function

End Class
