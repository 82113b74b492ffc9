Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports System.Data.SqlClient

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "本則計算"

    ''' <summary>
    ''' v27.2本則計算（一般）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">消費税額集計結果</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税計算基本</param>
    ''' Ver93.0 ADD S
    ''' <param name="isZeigakuOutput">【出力可否】消費税額出力可否項目</param>
    ''' Ver93.0 ADD E
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function HonsokuV272Calc(ByVal userContext As UserContextData, _
                                       ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                       ByVal shinkokushoKbn As Integer, _
                                       ByVal fromMonth As Integer, _
                                       ByVal toMonth As Integer, _
                                       ByVal isZeigakuOutput As Boolean, _
                                       ByVal shohizeiBaseTable As DataTable, _
                                       ByVal shzUserContext As UserContextData _
                                       ) As ZaiShHonsokuCalcData

        '///////////////////////////////////////////////////////////////////////////////////////////////
        '【注意】                                                                                    //
        'テーブル（シートなど）の行数は１始まり、列数は１始まり                                      //
        'それに対し、配列の添え字は０始まり                                                          //
        '（Shz.DataAccess.ShzColumnNumberクラスにて、列記号（A,B,C）と列番号をマッピングしている）  //
        '///////////////////////////////////////////////////////////////////////////////////////////////

        '項目BASEよりテーブル取得
        Dim basicInfoDac As New ZaiBasicInfoDac
        ' Customer, basic, prior-period and rate data are loaded, and the sheet tables come from
        ' the Shz.BusinessLogic assembly. Schedule 2, schedule 2-2, schedule 1, the
        ' special-purchase row and the return row are filled in that order, each later step
        ' reading earlier cells. IppanAll then runs and its result is returned. Each table's
        ' Rows(0) and each loaded data's row 0 must exist, or IndexOutOfRangeException is thrown.
        Dim basicInfoData As ZaiBasicInfoData

        ' Despite its name this holds an assembly file name built from SubSystemVersion, not a
        ' class name. It is the first argument of InstanceUtil.CreateInstance, and the class name
        ' ShzZaimuLogic is passed separately, so changing the version changes which DLL file is
        ' loaded.
        Dim shzLogicClassName As String
        ' The type is Object because the assembly is chosen at run time. Its methods are reached
        ' only through InstanceUtil.ExcuteInstanceMethod with a method name string, so a wrong
        ' name or argument list is not caught at compile time.
        Dim shzLogic As Object
        ' The argument array for the late-bound calls. It starts with one slot for
        ' GetShzTableIppan, is rebuilt with ReDim to nine slots before each Check5OkuOver call and
        ' to two slots before IppanAll. Each call therefore receives only the arguments set just
        ' before it, in the order its parameter list expects.
        Dim shzMethodParameter(0) As Object
        ' Holds the sheet tables from GetShzTableIppan. It is then replaced by the DataSet that
        ' SetKazeiKikan returns, and every DataRow written later is taken from that later
        ' instance, not from the first one.
        Dim shzTable As DataSet

        ' The ShzCalcLogic instance, created from the same Shz.DataAccess assembly name as
        ' ShzDacCommon. It is used once, for IppanAll, and released before the method returns.
        Dim shzCalcLogic As Object
        ' First a new DataSet that receives merged copies of the filled sheet tables, then
        ' reassigned to the DataSet IppanAll returns. HonsokuData is filled only from that second
        ' value.
        Dim shzCalcData As DataSet

        Dim m_CmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        ' Besides the fields read here, the whole M_CmmKomonsakiInfo table is merged into the
        ' DataSet passed to IppanAll, so IppanAll sees the same customer row this method used.
        Dim m_CmmKomonsakiInfo As CmmKomonsakiInfoData

        ' The prior-period reader is called with the extra argument "3", passed as it stands. Only
        ' the first returned row's KazeiUriagedaka and YushutuUriagedaka are read, for
        ' KijunkikanKazeiuriage near the end.
        Dim zenkiZenzenkiShohizeigakuDac As New ZaiZenkiZenzenkiShohizeigakuDac
        Dim zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData

        'Ver93.0 ADD S
        Dim zeiritsuDac As New ZaiZeiritsuDac
        ' Rate data used by the three GetZeiritsuKbn calls that produce the rate keys. Every
        ' per-rate TotalShohizeiDenpyoCalc call below filters by one of those keys.
        Dim zeiritsuData As ZaiZeiritsuData
        'Ver93.0 ADD E

        m_CmmKomonsakiInfo = DirectCast(m_CmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID _
                                                                       , userContext.Komonsaki.NaibuID _
                                                                       , Nothing, Nothing, 0), CmmKomonsakiInfoData)

        ' M_ZaiBasicInfo(0) is read throughout, so at least one row must exist.
        ' ShohizeiCalcMethodKbn values "0" to "3" pick every branch. Any other value leaves many
        ' cells at the values the tables already held.
        basicInfoData = DirectCast(basicInfoDac.SelectInfo(userContext.JimushoID _
                                                         , userContext.Komonsaki.NaibuID _
                                                         , Nothing, Nothing, 0), ZaiBasicInfoData)

        ' An empty result is allowed; only the row count is checked before use.
        zenkiZenzenkiShohizeigakuData = DirectCast(zenkiZenzenkiShohizeigakuDac.SelectInfo(userContext.JimushoID _
                                                                                          , userContext.Komonsaki.NaibuID _
                                                                                          , "3", Nothing, Nothing, 0), ZaiZenkiZenzenkiShohizeigakuData)

        ' Like the other three SelectInfo calls, this one is keyed by userContext's JimushoID and
        ' Komonsaki.NaibuID, so all Zai-side data in one run belongs to the same pair. It is read
        ' only after SetKazeiKikan, by GetZeiritsuKbn.
        zeiritsuData = DirectCast(zeiritsuDac.SelectInfo(userContext.JimushoID _
                                                       , userContext.Komonsaki.NaibuID _
                                                       , Nothing, Nothing, 0), ZaiZeiritsuData)

        'shzUserContext.SubSystemNameと同じValueがSubSystemVersion
        shzLogicClassName = String.Format("Shz.BusinessLogic{0}.dll", shzUserContext.SubSystemVersion)

        'シートテーブル取得
        shzLogic = InstanceUtil.CreateInstance(shzLogicClassName, "ShzZaimuLogic", New Object() {})
        ' The sheet logic gets shzUserContext, not userContext. userContext serves only the
        ' Zai-side SelectInfo calls, SetKazeiKikan and GetZeiritsuKbn, while shzUserContext goes
        ' to every late-bound call and to InitShzV272IppanData.
        shzMethodParameter(0) = shzUserContext

        ' The assembly, class and method are found by name at run time. The assembly name depends
        ' on SubSystemVersion, so a missing assembly or a renamed method fails only when this
        ' runs.
        shzTable = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzLogic, "GetShzTableIppan", shzMethodParameter), DataSet)
        'バージョン依存の不要なデータはNothingに戻す
        shzLogic = Nothing

        '初期値セット
        InitShzV272IppanData(shzUserContext, shzTable)

        'ﾃｰﾌﾞﾙ（シート）を更新（この段階では課税基本ユーザ情報、外字作成画面で入力された初期データのみ） 
        shzTable.Tables(TableNameShzBase).Clear()
        ' Clear then Merge makes the base table hold only the rows of shohizeiBaseTable. Merge
        ' matches tables by name, so shohizeiBaseTable must be named TableNameShzBase. Otherwise
        ' it is added as a separate table, the base table stays empty, and Rows(0) below throws
        ' IndexOutOfRangeException.
        shzTable.Merge(shohizeiBaseTable)

        '申告書区分：個別の帳票を計算する場合は、その区分を取得
        Dim shzBase As DataRow = shzTable.Tables(TableNameShzBase).Rows(0)
        ' Only fuhyoYoshikiKbn "0" is treated apart later; every other value takes the summed
        ' path.
        Dim fuhyoYoshikiKbn As String = NullReplace.NStr(shzBase.Item("FuhyoYoshikiKbn"))

        '課税期間処理　ただし、消費税号様式は中間・確定共用なので単体判定
        'ADD 2016/08/04 匿名課税事業者対応 Start -------------------------------------------------->
        shzTable = SetKazeiKikan(userContext, True, shzTable, shinkokushoKbn, fromMonth, toMonth)
        'ADD 2016/08/04 匿名課税事業者対応 End ---------------------------------------------------<

        '消費税率種別取得(※対象が6.3%でない場合、空白になる)
        Dim zeiritsuKbn3 As String = GetZeiritsuKbn(userContext, zeiritsuData, 3D, False)
        ' Each key is fetched once and reused by every per-rate call, so all columns of one run
        ' filter by the same three keys. The three lookups do not depend on one another, so their
        ' order does not matter. zeiritsuKbn3 feeds the A columns (100/103, 3/103) and
        ' zeiritsuKbn5 feeds the B columns (100/105, 4/105, 0.8).
        Dim zeiritsuKbn5 As String = GetZeiritsuKbn(userContext, zeiritsuData, 5D, False)
        ' The 6.3 column is looked up with the 8D key. 3D and 5D give the 3% and 4% columns.
        Dim zeiritsuKbn63 As String = GetZeiritsuKbn(userContext, zeiritsuData, 8D, False)

        ' Every write below goes to these DataRow objects, which belong to the DataSet returned by
        ' SetKazeiKikan.
        Dim sinkokusho As DataRow = shzTable.Tables(TableNameShzV272ShinkokushoIppan).Rows(0)
        Dim fhyo2Data As DataRow = shzTable.Tables(TableNameShzV272Fhyo2Ippan).Rows(0)

        '事業区分課税売上げに係る消費税額の計算
        Dim jigyoKbnKazeiUriageShohizei As Decimal = 0D
        ' For "0" and "1", only ZeikomiKingaku is converted by 100/108, ZeinukiKingaku is added as
        ' it stands, and ZeigakuKingaku is left out. For "2" and "3", all three are summed first
        ' and converted once, so the floor applies to the total. Any other value leaves 0.
        ' Example: 108,000 and 50,000 give 100,000 + 50,000 = 150,000 under "0"/"1". Under
        ' "2"/"3", adding 4,000 of tax makes 162,000, which also gives 150,000.
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
            ' The sales base for the 6.3 key under the split rule. It is not written on its own
            ' and becomes the positive part of Fhyo2Kingaku1, so any change here also moves
            ' fhyo2Kingaku1to3 and the ratio tested against 0.95.
            jigyoKbnKazeiUriageShohizei = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) _
                                              * 100D / 108D, 0) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            jigyoKbnKazeiUriageShohizei = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)) _
                                                         * 100D / 108D, 0)
        End If

        ' Returns at the 6.3 key are summed over all three amounts and converted by 100/108 in one
        ' step under every method.
        fhyo2Data.Item("Fhyo2Kingaku1") = jigyoKbnKazeiUriageShohizei - _
            Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63)) _
                           * 100D / 108D, 0)
        '改正附則第44条
        fhyo2Data.Item("Fhyo2Kingaku1Kbn") = True

        fhyo2Data.Item("Fhyo2Kingaku2") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "30") - _
                                          TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "31")
        fhyo2Data.Item("Fhyo2Kingaku3") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "32") - _
                                          TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "33")
        ' Code "34" minus code "35", plus 5% of code "36" cut to a whole number. Example: 200,000
        ' on "34", nothing on "35" and 1,000,010 on "36" give 200,000 + 50,000 = 250,000, since
        ' 50,000.5 is cut. This line enters only the ratio's denominator.
        fhyo2Data.Item("Fhyo2Kingaku6") = (TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "34") - _
                                           TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "35")) + _
                                          Math.RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "36") * 0.05D, 0)

        '改正附則第39条
        fhyo2Data.Item("KazeiUriageRateKbn") = False

        '4.1
        fhyo2Data.Item("Fhyo2Kingaku8") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) - _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) - _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) - _
                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63)
        '改正附則第44条
        fhyo2Data.Item("Fhyo2Kingaku8Kbn") = True

        '4.3
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Purchases group ShohizeiCalcMethodKbn differently from sales. Here "0" and "3" split
            ' the amounts, while sales split for "0" and "1". So "0" splits both, "1" splits sales
            ' only, "3" splits purchases only, and "2" splits neither. Under this branch
            ' ZeikomiKingaku is scaled by 6.3/108 and ZeigakuKingaku by 6.3/8, each floored on its
            ' own, and ZeinukiKingaku is not counted. Example: 108,000 tax-included gives 6,300
            ' and 8,000 of tax gives 6,300.
            fhyo2Data.Item("Fhyo2Kingaku9") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) _
                                                              * 6.3D / 108D, 0) + _
                                               Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) _
                                                              * 6.3D / 8D, 0)) - _
                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) _
                                                              * 6.3D / 108D, 0) + _
                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) _
                                                              * 6.3D / 8D, 0))

            fhyo2Data.Item("Fhyo2Kingaku13") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) _
                                                              * 6.3D / 108D, 0) + _
                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) _
                                                              * 6.3D / 8D, 0)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' Under "1"/"2", purchases and DenkiTsushinEkimuKazeiKbn amounts over all three
            ' columns are summed and cut once at 6.3/108, and the returns are cut once the same
            ' way before subtracting. Example: 216,000 of purchases and 108,000 of returns give
            ' 12,600 − 6,300 = 6,300.
            fhyo2Data.Item("Fhyo2Kingaku9") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) _
                                                             * 6.3D / 108D, 0) - _
                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63)) _
                                                             * 6.3D / 108D, 0)

            fhyo2Data.Item("Fhyo2Kingaku13") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63)) _
                                                              * 6.3D / 108D, 0)
        End If

        If Math.RoundDown(NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku8")) * 6.3D / 108D, 0) = NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku9")) Then
            fhyo2Data.Item("Fhyo2Kingaku9Kbn") = False
        Else
            fhyo2Data.Item("Fhyo2Kingaku9Kbn") = True
        End If

        Dim fhyo2Kingaku1to3 As Decimal = NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku1")) + _
                                          NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku2")) + _
                                          NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku3"))

        Dim fhyo2Kingaku1to6 As Decimal = fhyo2Kingaku1to3 + NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku6"))

        Dim fhyo2Kingaku1to6Rate As Decimal
        ' When the 1 to 6 total is zero, the ratio is set to 0 instead of dividing. That 0 is
        ' below 0.95, so the special-purchase lines are filled rather than zeroed. Example:
        ' 9,000,000 / (9,000,000 + 1,000,000) = 0.9.
        If fhyo2Kingaku1to6 <> 0D Then
            fhyo2Kingaku1to6Rate = fhyo2Kingaku1to3 / fhyo2Kingaku1to6
        Else
            fhyo2Kingaku1to6Rate = 0D
        End If

        If fhyo2Kingaku1to6Rate < 0.95D Then
            fhyo2Data.Item("Fhyo2Kingaku10") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn) - _
                                               TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn)

            fhyo2Data.Item("Fhyo2Kingaku11") = Math.RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn) _
                                                              * 6.3D / 100D, 0) - _
                                               Math.RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn) _
                                                              * 6.3D / 100D, 0)
        Else
            ' Explicit zeros instead of skipping the write, so whatever the cells held before is
            ' replaced. The Kbn check below then compares 0 with 0 and sets the flag False.
            fhyo2Data.Item("Fhyo2Kingaku10") = Decimal.Zero
            fhyo2Data.Item("Fhyo2Kingaku11") = Decimal.Zero
        End If

        If Math.RoundDown(NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku10")) * 6.3D / 100D, 0) = NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku11")) Then
            fhyo2Data.Item("Fhyo2Kingaku11Kbn") = False
        Else
            fhyo2Data.Item("Fhyo2Kingaku11Kbn") = True
        End If

        '12
        fhyo2Data.Item("Fhyo2Kingaku12") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn63) _
                                                          * 6.3D / 8D, 0) + _
                                           Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn63) _
                                                          * 6.3D / 108D, 0) + _
                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, zeiritsuKbn63)

        '付表2の計算式に必要なロジック
        Dim fhyo2Sashihiki16SonotaKeisan As Boolean = False

        ' The Shz.DataAccess assembly name is built once and used twice, for ShzDacCommon here and
        ' for ShzCalcLogic before IppanAll, so both classes always come from the assembly of the
        ' same SubSystemVersion.
        Dim shzShzKomonsakiLogicClassName As String = String.Format("Shz.DataAccess{0}.dll", shzUserContext.SubSystemVersion)
        ' One ShzDacCommon instance serves both Check5OkuOver calls, first for schedule 2 and then
        ' for schedule 2-2. It is released only after the second call.
        Dim shzDacCommonClass As Object = InstanceUtil.CreateInstance(shzShzKomonsakiLogicClassName, "ShzDacCommon", New Object() {})
        ' The single-slot array used for GetShzTableIppan is discarded and nine empty slots,
        ' indexes 0 to 8, replace it. Check5OkuOver is matched by name, so the count and order of
        ' these nine arguments must match its parameters.
        ReDim shzMethodParameter(8)
        shzMethodParameter(0) = shzUserContext
        shzMethodParameter(1) = sinkokusho.Item("ShinkokushoKbn")
        ' The four period cells are read after SetKazeiKikan has run on the tables with fromMonth
        ' and toMonth, so Check5OkuOver receives whatever that step left in the return row.
        shzMethodParameter(2) = sinkokusho.Item("FromChukanShinkokuKikan")
        shzMethodParameter(3) = sinkokusho.Item("ToChukanShinkokuKikan")
        shzMethodParameter(4) = sinkokusho.Item("FromKazeiKikan")
        shzMethodParameter(5) = sinkokusho.Item("ToKazeiKikan")
        shzMethodParameter(6) = fhyo2Data.Item("Fhyo2Kingaku1")
        shzMethodParameter(7) = fhyo2Data.Item("Fhyo2Kingaku2")
        ' The last argument is the literal 0D in both calls, so schedule 2 and schedule 2-2 send
        ' the same value in this slot.
        shzMethodParameter(8) = 0D

        ' DirectCast to Boolean needs the late-bound call to return a boxed Boolean. A result of
        ' another type throws InvalidCastException here instead of being converted.
        Dim is5okuOver As Boolean = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzDacCommonClass, "Check5OkuOver", shzMethodParameter), Boolean)

        If Not is5okuOver Then
            If 0D < fhyo2Kingaku1to3 Then
                If 0.95D <= fhyo2Kingaku1to6Rate OrElse fhyo2Kingaku1to6 <= 0D Then
                    fhyo2Sashihiki16SonotaKeisan = True
                End If
            End If

        End If

        If fhyo2Sashihiki16SonotaKeisan OrElse m_CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
            fhyo2Data.Item("Fhyo2Kingaku16") = Decimal.Zero
            fhyo2Data.Item("Fhyo2Kingaku17") = Decimal.Zero
        Else
            '16 仕入れの区分
            If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

                fhyo2Data.Item("Fhyo2Kingaku16") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn63) + _
                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "44", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn63) + _
                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "44", zeiritsuKbn63)) * 6.3D / 8D, 0)) - _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn63) + _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn63) * 6.3D / 8D, 0))

                fhyo2Data.Item("Fhyo2Kingaku17") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn63) + _
                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "64", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn63) + _
                                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "64", zeiritsuKbn63)) * 6.3D / 8D, 0)) - _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn63) + _
                                                   (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn63) * 6.3D / 8D, 0))

            ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse _
                   basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

                ' Under "1"/"2", the three amounts of each code are summed and converted once.
                ' Code 45 is still split into tax-included and tax parts, and code 46 is still
                ' added unconverted.
                fhyo2Data.Item("Fhyo2Kingaku16") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "40", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "44", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "44", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "44", zeiritsuKbn63)) * 6.3D / 108D, 0) - _
                                                   Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn63) * 6.3D / 8D, 0) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn63) + _
                                                   Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn63)) * 6.3D / 108D, 0)

                fhyo2Data.Item("Fhyo2Kingaku17") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "60", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "64", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "64", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "64", zeiritsuKbn63)) * 6.3D / 108D, 0) - _
                                                   Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn63) * 6.3D / 8D, 0) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn63) + _
                                                   Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", zeiritsuKbn63) + _
                                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn63)) * 6.3D / 108D, 0)

            End If

            ' After either branch, and only below 0.95, codes 42 and 62 are added and codes 43 and
            ' 63 subtracted at 6.3/100, with no tax-included conversion. If ShohizeiCalcMethodKbn
            ' matched neither group above, this adds to whatever value the row already held.
            ' Example: 1,000,000 on code 42 adds 63,000.
            If fhyo2Kingaku1to6Rate < 0.95D Then

                fhyo2Data.Item("Fhyo2Kingaku16") = NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku16")) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "42", zeiritsuKbn63) * 6.3D / 100D, 0) - _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "43", zeiritsuKbn63) * 6.3D / 100D, 0)

                fhyo2Data.Item("Fhyo2Kingaku17") = NullReplace.NDec(fhyo2Data.Item("Fhyo2Kingaku17")) + _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", zeiritsuKbn63) * 6.3D / 100D, 0) - _
                                                   Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", zeiritsuKbn63) * 6.3D / 100D, 0)
            End If

        End If

        '24
        fhyo2Data.Item("Fhyo2Kingaku24") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", zeiritsuKbn63) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", zeiritsuKbn63) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", zeiritsuKbn63)) _
                                                          * 6.3D / 108D, 0)

        '付表２の２
        Dim shzBaseV272Fhyo22 As DataRow = shzTable.Tables(TableNameShzV272Fhyo2_2Ippan).Rows(0)

        ' These three locals keep 0 when ShohizeiCalcMethodKbn is outside "0" to "3". In that case
        ' 1A to 1C below come out as the negated converted returns alone.
        Dim kazeiShiireShohizeiA As Decimal = 0D
        Dim kazeiShiireShohizeiB As Decimal = 0D
        Dim kazeiShiireShohizeiC As Decimal = 0D

        '1.1
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            ' Despite their names, these three hold the taxable sales bases for the 3%, 4% and
            ' 6.3% columns. The 3% column uses 100/103, and the 4% column uses the 5% key with
            ' 100/105. Example: 103,000 gives 100,000 and 105,000 gives 100,000.
            kazeiShiireShohizeiA = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) * 100D / 103D, 0) + _
                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)
            ' Under the split rule, 1B cuts only the converted tax-included part and adds
            ' ZeinukiKingaku whole. Example: 210,000 tax-included and 10,000 tax-excluded give
            ' 200,000 + 10,000 = 210,000.
            kazeiShiireShohizeiB = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) * 100D / 105D, 0) + _
                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5)
            ' In both branches, kazeiShiireShohizeiC is built with the same formula as
            ' jigyoKbnKazeiUriageShohizei, and 1C deducts the same returns as Fhyo2Kingaku1.
            ' Fhyo2_2Kingaku1C and Fhyo2Kingaku1 therefore always hold the same value.
            kazeiShiireShohizeiC = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) * 100D / 108D, 0) + _
                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Under "2"/"3" all three amounts are summed and cut once at 100/103. Example: 100,000
            ' tax-excluded plus 3,000 of tax gives 103,000 and then 100,000.
            kazeiShiireShohizeiA = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)) * 100D / 103D, 0)
            kazeiShiireShohizeiB = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5)) * 100D / 105D, 0)
            kazeiShiireShohizeiC = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)) * 100D / 108D, 0)
        End If

        ' Returns at the 3 key have all three amounts summed and cut once at 100/103 under every
        ' method, so only the sales side of 1A depends on ShohizeiCalcMethodKbn. Example: a sales
        ' base of 100,000 and 10,300 of returns give 100,000 − 10,000 = 90,000.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1A") = kazeiShiireShohizeiA - _
            Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3)) * 100D / 103D, 0)

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1B") = kazeiShiireShohizeiB - _
            Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5)) * 100D / 105D, 0)

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1C") = kazeiShiireShohizeiC - _
            Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63)) * 100D / 108D, 0)

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1AKbn") = True
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1BKbn") = True
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1CKbn") = True

        ' 1D adds A, B and C after each was floored on its own.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1D") = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1A")) + _
                                                    NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1B")) + _
                                                    NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1C"))

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku2D") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "30") - _
                                                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "31")

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku3D") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "32") - _
                                                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "33")

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku6D") = (TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "34") - _
                                                     TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "35")) + _
                                                    Math.RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "36") * 0.05D, 0)

        ' Set False on every run, matching KazeiUriageRateKbn on schedule 2.
        shzBaseV272Fhyo22.Item("KazeiUriageRateKbn") = False

        ' 8A and 8B deduct returns but do not add DenkiTsushinEkimuKazeiKbn; only 8C does.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8A") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3)
        ' 8AKbn, 8BKbn and 8CKbn are always True, like Fhyo2Kingaku8Kbn. Only the 9xKbn flags
        ' depend on the figures.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8AKbn") = True

        '4.1
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8B") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5)
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8BKbn") = True

        '4.3
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8C") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) - _
                                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63)

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8CKbn") = True

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' In the 3% column ZeigakuKingaku is added whole. The 4% column takes 0.8 of it, and
            ' 6.3 takes 6.3/8. Example: 105,000 tax-included gives 4,000 and 5,000 of tax gives
            ' 4,000 at 4%.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9A") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) * 3D / 103D, 0) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3)) - _
                                                         (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3) * 3D / 103D, 0) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3))

            ' As in 9A, ZeinukiKingaku is left out under this branch. The returns of
            ' TaikaHenkanKazeiHikazeiKazeiKbn are converted by the same two factors, 4/105 and
            ' 0.8, each cut, before they are subtracted.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9B") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) * 4D / 105D, 0) + _
                                                          Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) * 0.8D, 0)) - _
                                                         (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) * 4D / 105D, 0) + _
                                                          Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) * 0.8D, 0))

            ' 9C also takes the DenkiTsushinEkimuKazeiKbn amounts, as 8C does, while 9A and 9B
            ' take only KazeiShiireKazeiKbn purchases.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9C") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                          Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) * 6.3D / 8D, 0)) - _
                                                         (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                          Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) * 6.3D / 8D, 0))

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' Under "1"/"2" each column sums all three amounts, cuts once and subtracts the
            ' returns cut once. Example: 103,000 of purchases and 10,300 of returns at the 3 key
            ' give 3,000 − 300 = 2,700.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn3)) * 3D / 103D, 0) - _
                                                         Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn3)) * 3D / 103D, 0)

            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn5)) * 4D / 105D, 0) - _
                                                         Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn5)) * 4D / 105D, 0)

            ' Identical to Fhyo2Kingaku9 under "1"/"2".
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiShiireKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", DenkiTsushinEkimuKazeiKbn, zeiritsuKbn63)) * 6.3D / 108D, 0) - _
                                                         Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63) + _
                                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, zeiritsuKbn63)) * 6.3D / 108D, 0)
        End If

        If Math.RoundDown(NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8A")) * 3D / 103D, 0) = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9A")) Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9AKbn") = False
        Else
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9AKbn") = True
        End If

        If Math.RoundDown(NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8B")) * 4D / 105D, 0) = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9B")) Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9BKbn") = False
        Else
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9BKbn") = True
        End If

        ' 8C includes the DenkiTsushinEkimuKazeiKbn amounts, so this check and 9C draw on the same
        ' vouchers.
        If Math.RoundDown(NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku8C")) * 6.3D / 108D, 0) = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9C")) Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9CKbn") = False
        Else
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku9CKbn") = True
        End If

        ' Unlike schedule 2, this numerator uses 1D, which sums all three rate columns, so 3% and
        ' 4% sales count toward schedule 2-2's ratio.
        Dim fhyo22Kingaku1to3 As Decimal = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1D")) + _
                                           NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku2D")) + _
                                           NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku3D"))

        Dim fhyo22Kingaku1to6 As Decimal = fhyo22Kingaku1to3 + NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku6D"))

        Dim fhyo22Kingaku1to6Rate As Decimal
        If fhyo22Kingaku1to6 <> 0D Then
            ' Example: 1D of 9,000,000 with 2D and 3D zero and 6D of 300,000 gives about 0.9677,
            ' so 10C and 11C are zeroed. With 6D of 1,000,000 the ratio is 0.9 and both are
            ' filled.
            fhyo22Kingaku1to6Rate = fhyo22Kingaku1to3 / fhyo22Kingaku1to6
        Else
            fhyo22Kingaku1to6Rate = 0D
        End If

        If fhyo22Kingaku1to6Rate < 0.95D Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku10C") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn63) - _
                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn63)

            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11C") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn63) * 6.3D / 100D, 0) - _
                                                         Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn63) * 6.3D / 100D, 0)
        Else
            ' Zeroing both cells here is what later makes 10D and 11D zero as well, since they
            ' copy 10C and 11C.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku10C") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11C") = Decimal.Zero
        End If

        ' The D column copies C because C is the only column holding special purchases. The copy
        ' comes after the zeroing branch, so D is zero whenever the ratio is 0.95 or more.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku10D") = shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku10C")
        ' The check reads 10C as just set. When both cells were zeroed it compares 0 with 0 and
        ' leaves 11CKbn False.
        If Math.RoundDown(NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku10C")) * 6.3D / 100D, 0) = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11C")) Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11CKbn") = False
        Else
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11CKbn") = True
        End If

        ' 11D copies 11C in the same way as 10D copies 10C, so D holds the C figures whether they
        ' were filled or zeroed.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11D") = shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku11C")

        ' KazeiKamotsuKokuzeiKazeiKbn tax is added whole in every column, while the
        ' KazeiKamotsuKazeiKbn tax is scaled: whole at 3%, 0.8 at 4% and 6.3/8 at 6.3.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku12A") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn3) + _
                                                     Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn3) * 3D / 103D, 0) + _
                                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, zeiritsuKbn3)

        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku12B") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn5) * 0.8D, 0) + _
                                                     Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn5) * 4D / 105D, 0) + _
                                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, zeiritsuKbn5)

        ' 12C is the same expression as schedule 2's Fhyo2Kingaku12.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku12C") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn63) * 6.3D / 8D, 0) + _
                                                     Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, zeiritsuKbn63)

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            ' 13A cuts only the tax-included part at 3/103 and adds the 3% tax whole. Example:
            ' 103,000 tax-included and 1,000 of tax give 3,000 + 1,000 = 4,000.
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13A") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn3) * 3D / 103D, 0) + _
                                                         TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn3)
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13B") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn5) * 4D / 105D, 0) + _
                                                         Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn5) * 0.8D, 0)
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13C") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                         Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) * 6.3D / 8D, 0)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn3) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn3) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn3)) * 3D / 103D, 0)
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn5) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn5) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn5)) * 4D / 105D, 0)
            ' Same formula as schedule 2's Fhyo2Kingaku13 under "1"/"2".
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku13C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63) + _
                                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, zeiritsuKbn63)) * 6.3D / 108D, 0)
        End If

        '付表2の2の計算式に必要なロジック
        Dim fhyo22Sashihiki16SonotaKeisan As Boolean = False

        ' ReDim without Preserve gives a fresh nine-slot array. The second Check5OkuOver call gets
        ' 1D and 2D from schedule 2-2 and overwrites is5okuOver. The zeroing decision for
        ' schedule 2 and the one for schedule 2-2 can therefore come out differently.
        ReDim shzMethodParameter(8)
        shzMethodParameter(0) = shzUserContext
        shzMethodParameter(1) = sinkokusho.Item("ShinkokushoKbn")
        shzMethodParameter(2) = sinkokusho.Item("FromChukanShinkokuKikan")
        shzMethodParameter(3) = sinkokusho.Item("ToChukanShinkokuKikan")
        shzMethodParameter(4) = sinkokusho.Item("FromKazeiKikan")
        shzMethodParameter(5) = sinkokusho.Item("ToKazeiKikan")
        shzMethodParameter(6) = shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku1D")
        shzMethodParameter(7) = shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku2D")
        shzMethodParameter(8) = 0D

        is5okuOver = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzDacCommonClass, "Check5OkuOver", shzMethodParameter), Boolean)
        ' The ShzDacCommon instance is not needed after this point. Its assembly name is reused
        ' below to create ShzCalcLogic.
        shzDacCommonClass = Nothing

        If Not is5okuOver Then
            If 0D < fhyo22Kingaku1to3 Then
                If 0.95D <= fhyo22Kingaku1to6Rate OrElse fhyo22Kingaku1to6 <= 0D Then
                    fhyo22Sashihiki16SonotaKeisan = True
                End If
            End If

        End If

        If fhyo22Sashihiki16SonotaKeisan OrElse (m_CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False) Then
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16A") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16B") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16C") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17A") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17B") = Decimal.Zero
            shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17C") = Decimal.Zero
        Else
            '16 仕入れの区分
            If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

                ' Only the C column combines codes 44 and 64 with 40 and 60; A and B leave 44 and
                ' 64 out. A applies 3/103 and adds tax whole, and B applies 4/105 and 0.8.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16A") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn3)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn3)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn3)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn3) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn3))

                ' 16B converts each code's tax-included amount at 4/105 and its tax at 0.8,
                ' cutting each, while the tax of code "46" again enters whole. Example: 105,000
                ' tax-included on "40" and 5,000 of tax on "41" give 4,000 − 4,000 = 0.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16B") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn5) * 0.8D, 0)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn5) * 0.8D, 0)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn5) * 0.8D, 0)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn5) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn5) * 0.8D, 0))

                ' 16C is the same expression as schedule 2's Fhyo2Kingaku16 in this branch, before
                ' the below-0.95 additions.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16C") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn63) + _
                                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "44", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn63) + _
                                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "44", zeiritsuKbn63)) * 6.3D / 8D, 0)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn63) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn63) * 6.3D / 8D, 0))

                ' 17A puts codes "60", "61", "65", "66" and "76" where 16A has "40", "41", "45",
                ' "46" and "74", with the same 3/103 conversion and whole tax.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17A") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn3)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn3)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn3)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn3) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn3))

                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17B") = (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn5) * 0.8D, 0)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn5) * 0.8D, 0)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn5) * 0.8D, 0)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn5) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn5) * 0.8D, 0))

                ' 17C likewise equals schedule 2's Fhyo2Kingaku17 in this branch.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17C") = (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn63) + _
                                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "64", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn63) + _
                                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "64", zeiritsuKbn63)) * 6.3D / 8D, 0)) - _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn63) * 6.3D / 8D, 0)) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn63) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn63) * 6.3D / 8D, 0))

            ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse _
                   basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

                ' Under "1"/"2", codes "40", "41" and "74" sum all three amounts and cut once,
                ' while code "45" is still split. Example: 103,000 tax-excluded on code "40" gives
                ' 3,000 here, which the "0"/"3" branch would not count.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "40", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn3)) * 3D / 103D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn3)) * 3D / 103D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn3) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn3) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn3)) * 3D / 103D, 0)

                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "40", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn5)) * 4D / 105D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn5)) * 4D / 105D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn5) * 0.8D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn5) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn5)) * 4D / 105D, 0)

                ' Equals schedule 2's Fhyo2Kingaku16 under "1"/"2".
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "40", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "40", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "40", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "44", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "44", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "44", zeiritsuKbn63)) * 6.3D / 108D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", zeiritsuKbn63) * 6.3D / 8D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", zeiritsuKbn63) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", zeiritsuKbn63)) * 6.3D / 108D, 0)

                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "60", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn3)) * 3D / 103D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn3)) * 3D / 103D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn3) * 3D / 103D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn3) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn3) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", zeiritsuKbn3) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn3)) * 3D / 103D, 0)

                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "60", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn5)) * 4D / 105D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn5)) * 4D / 105D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn5) * 4D / 105D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn5) * 0.8D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn5) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", zeiritsuKbn5) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn5)) * 4D / 105D, 0)

                ' Equals schedule 2's Fhyo2Kingaku17 under "1"/"2".
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "60", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "60", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "60", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "64", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "64", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "64", zeiritsuKbn63)) * 6.3D / 108D, 0) - _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", zeiritsuKbn63)) * 6.3D / 108D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", zeiritsuKbn63) * 6.3D / 108D, 0) + _
                                                              Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", zeiritsuKbn63) * 6.3D / 8D, 0) + _
                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", zeiritsuKbn63) + _
                                                              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", zeiritsuKbn63) + _
                                                                              TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", zeiritsuKbn63)) * 6.3D / 108D, 0)

            End If

            ' Below 0.95 only the C column gets the amounts of codes 42, 43, 62 and 63. A and B
            ' keep the values just computed.
            If fhyo22Kingaku1to6Rate < 0.95D Then

                ' These amounts are added to the value 16C already holds, so this must come after
                ' the branch that sets 16C. The ratio tested is schedule 2-2's, which can fall on
                ' the other side of 0.95 from schedule 2's.
                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16C") = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku16C")) + _
                                                             Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "42", zeiritsuKbn63) * 6.3D / 100D, 0) - _
                                                             Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "43", zeiritsuKbn63) * 6.3D / 100D, 0)

                shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17C") = NullReplace.NDec(shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku17C")) + _
                                                             Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", zeiritsuKbn63) * 6.3D / 100D, 0) - _
                                                             Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", zeiritsuKbn63) * 6.3D / 100D, 0)
            End If

        End If

        '22.A~22.C[地方消費税額の差引税額]
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku22AKbn") = False
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku22BKbn") = False
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku22CKbn") = False
        '23.A~23.C[地方消費税の納付税額]
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku23AKbn") = False
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku23BKbn") = False
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku23CKbn") = False

        '24.A~24.C[小計]
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku24A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", zeiritsuKbn3) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", zeiritsuKbn3) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", zeiritsuKbn3)) * 3D / 103D, 0)

        ' 24B converts the summed code "37" amounts at 4/105 and cuts. Example: 105,000 gives
        ' 4,000.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku24B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", zeiritsuKbn5) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", zeiritsuKbn5) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", zeiritsuKbn5)) * 4D / 105D, 0)

        ' 24C is the same expression as schedule 2's Fhyo2Kingaku24.
        shzBaseV272Fhyo22.Item("Fhyo2_2Kingaku24C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", zeiritsuKbn63) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", zeiritsuKbn63) + _
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", zeiritsuKbn63)) * 6.3D / 108D, 0)

        Dim isTokuteiShiirezeiKazeiKbn As Boolean = False

        ' isTokuteiShiirezeiKazeiKbn is True only when the schedule 2-2 ratio is below 0.95 and
        ' special purchases or their returns are non-zero at any rate. It drives 2C, 1_1, 1_2,
        ' 5_1, 5_2 and the TokuKazeiShiire row. It is also stored as TokuKazeiShiireKbn in the
        ' base row, which IppanAll receives.
        If fhyo22Kingaku1to6Rate < 0.95D Then
            ' The test uses TotalShohizeiDenpyoCalcAll, but 2C, 1_2C and 5_2C read only the 6.3
            ' key. Amounts under another rate key can therefore set the flag while adding nothing
            ' to those cells.
            If TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn) <> Decimal.Zero OrElse _
               TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn) <> Decimal.Zero Then
                isTokuteiShiirezeiKazeiKbn = True

            End If
        End If

        '消費税特例計算時に付表2で入力できるロジックあり(３号様式)
        shzTable.Tables(TableNameShzBase).Rows(0).Item("TokuKazeiShiireKbn") = isTokuteiShiirezeiKazeiKbn

        ' Schedule 1's row. Its 1A to 1C are cut to the thousand, while schedule 2-2's 1A to 1C
        ' keep whole units.
        Dim fhyo1 As DataRow = shzTable.Tables(TableNameShzV272Fhyo1Ippan).Rows(0)

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            ' RoundDown to -3 drops to the thousand, for example 1,234,567 to 1,234,000. A, B and
            ' C are each floored on their own, so the return's IppanKingaku1 is the sum of floored
            ' columns.
            fhyo1.Item("Fhyo1Kingaku1A") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) * 100D / 103D, 0) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3), -3)
            ' The converted part is cut to whole units, then the sum is cut to the thousand.
            ' Example: 210,500 tax-included and 1,000 tax-excluded give 200,476 + 1,000 = 201,476,
            ' then 201,000.
            fhyo1.Item("Fhyo1Kingaku1B") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) * 100D / 105D, 0) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5), -3)
            fhyo1.Item("Fhyo1Kingaku1C") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) * 100D / 108D, 0) + _
                                                          TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63), -3)

            ' The tax-included sales are converted and floored to the thousand before the 0.03 is
            ' applied. ZeinukiKingaku sales, which are part of 1A, do not enter 2A. ZeigakuKingaku
            ' at 3% is added whole. Example: 10,300,000 becomes 10,000,000, which gives 300,000.
            fhyo1.Item("Fhyo1Kingaku2A") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) * 100D / 103D, -3) * 0.03D, 0) + _
                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)
            ' 2AKbn to 2CKbn are True only on this branch and False under "2"/"3".
            fhyo1.Item("Fhyo1Kingaku2AKbn") = True

            ' For the 4% column the key is the 5% rate. The base uses 0.04, and ZeigakuKingaku is
            ' cut to 4/5, so 50,000 of tax gives 40,000.
            fhyo1.Item("Fhyo1Kingaku2B") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) * 100D / 105D, -3) * 0.04D, 0) + _
                                           Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) * 4D / 5D, 0)
            fhyo1.Item("Fhyo1Kingaku2BKbn") = True

            ' 10,800,000 tax-included gives 10,000,000 and then 630,000. 80,000 of tax gives
            ' 63,000.
            fhyo1.Item("Fhyo1Kingaku2C") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) * 100D / 108D, -3) * 0.063D, 0) + _
                                           Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) * 6.3D / 8D, 0)

            ' Special purchases are added to 2C only under "0"/"1" and only when the flag is set.
            ' Example: 1,000,000 adds 63,000.
            If isTokuteiShiirezeiKazeiKbn Then
                ' The addition builds on the 2C value just assigned, so it must stay after that
                ' assignment and before 2CKbn is set.
                fhyo1.Item("Fhyo1Kingaku2C") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku2C")) + _
                                               Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn63) * 6.3D / 100D, 0)
            End If
            fhyo1.Item("Fhyo1Kingaku2CKbn") = True

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Under "2"/"3" all three amounts are summed, converted and cut straight to the
            ' thousand in one step, with no cut to whole units first. Example: 1,030,000 at the 3
            ' key gives 1,000,000.
            fhyo1.Item("Fhyo1Kingaku1A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)) * 100D / 103D, -3)
            fhyo1.Item("Fhyo1Kingaku1B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5)) * 100D / 105D, -3)
            fhyo1.Item("Fhyo1Kingaku1C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)) * 100D / 108D, -3)

            fhyo1.Item("Fhyo1Kingaku2AKbn") = False
            fhyo1.Item("Fhyo1Kingaku2BKbn") = False
            fhyo1.Item("Fhyo1Kingaku2CKbn") = False

        End If

        '5.2.5.B
        fhyo1.Item("Fhyo1Kingaku1AKbn") = False
        fhyo1.Item("Fhyo1Kingaku1BKbn") = False
        fhyo1.Item("Fhyo1Kingaku1CKbn") = False


        If isTokuteiShiirezeiKazeiKbn Then

            If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

                ' Example: 103,500 tax-included and 500 tax-excluded give 100,485 + 500 = 100,985.
                fhyo1.Item("Fhyo1Kingaku1_1A") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) * 100D / 103D, 0) + _
                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)

                fhyo1.Item("Fhyo1Kingaku1_1B") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) * 100D / 105D, 0) + _
                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5)

                fhyo1.Item("Fhyo1Kingaku1_1C") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) * 100D / 108D, 0) + _
                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)

            ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

                fhyo1.Item("Fhyo1Kingaku1_1A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn3)) * 100D / 103D, 0)

                fhyo1.Item("Fhyo1Kingaku1_1B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn5)) * 100D / 105D, 0)

                fhyo1.Item("Fhyo1Kingaku1_1C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63) + _
                                                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn63)) * 100D / 108D, 0)
            End If


            ' 1_2C is the 6.3-key special-purchase amount, unconverted. It is written for every
            ' ShohizeiCalcMethodKbn once the flag is set, even one that wrote no 1_1 cells.
            fhyo1.Item("Fhyo1Kingaku1_2C") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn63)
        Else
            ' Without the flag all four cells are set to zero, so whatever the table held there is
            ' replaced rather than carried into the TokuKazeiShiire step.
            fhyo1.Item("Fhyo1Kingaku1_1A") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku1_1B") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku1_1C") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku1_2C") = Decimal.Zero
        End If

        fhyo1.Item("Fhyo1Kingaku1_1AKbn") = False
        fhyo1.Item("Fhyo1Kingaku1_1BKbn") = False
        fhyo1.Item("Fhyo1Kingaku1_1CKbn") = False
        fhyo1.Item("Fhyo1Kingaku1_2CKbn") = False

        '3.B
        fhyo1.Item("Fhyo1Kingaku3AKbn") = False
        fhyo1.Item("Fhyo1Kingaku3BKbn") = False
        fhyo1.Item("Fhyo1Kingaku3CKbn") = False

        '4.B
        fhyo1.Item("Fhyo1Kingaku4AKbn") = False
        fhyo1.Item("Fhyo1Kingaku4BKbn") = False
        fhyo1.Item("Fhyo1Kingaku4CKbn") = False

        '5.B
        fhyo1.Item("Fhyo1Kingaku5A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn3)) * 3D / 103D, 0)
        fhyo1.Item("Fhyo1Kingaku5B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn5)) * 4D / 105D, 0)
        fhyo1.Item("Fhyo1Kingaku5C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63)) * 6.3D / 108D, 0)

        ' 5_1 copies 5A to 5C as they stand, so it must follow their assignment. 5_2C converts the
        ' 6.3-key TokuteiHenkanKazeiKbn amount at 6.3/100 and cuts it.
        If isTokuteiShiirezeiKazeiKbn Then

            fhyo1.Item("Fhyo1Kingaku5_1A") = fhyo1.Item("Fhyo1Kingaku5A")
            fhyo1.Item("Fhyo1Kingaku5_1B") = fhyo1.Item("Fhyo1Kingaku5B")
            fhyo1.Item("Fhyo1Kingaku5_1C") = fhyo1.Item("Fhyo1Kingaku5C")

            ' Example: 100,000 of special-purchase returns gives 6,300.
            fhyo1.Item("Fhyo1Kingaku5_2C") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn63) * 6.3D / 100D, 0)
        Else
            fhyo1.Item("Fhyo1Kingaku5_1A") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku5_1B") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku5_1C") = Decimal.Zero
            fhyo1.Item("Fhyo1Kingaku5_2C") = Decimal.Zero
        End If

        '6.B
        fhyo1.Item("Fhyo1Kingaku6A") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "70", zeiritsuKbn3) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "70", zeiritsuKbn3) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "70", zeiritsuKbn3)) * 3D / 103D, 0)

        fhyo1.Item("Fhyo1Kingaku6B") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "70", zeiritsuKbn5) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "70", zeiritsuKbn5) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "70", zeiritsuKbn5)) * 4D / 105D, 0)

        fhyo1.Item("Fhyo1Kingaku6C") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "70", zeiritsuKbn63) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "70", zeiritsuKbn63) + _
                                                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "70", zeiritsuKbn63)) * 6.3D / 108D, 0)

        '11.B
        fhyo1.Item("Fhyo1Kingaku11BKbn") = False
        fhyo1.Item("Fhyo1Kingaku11CKbn") = False
        '12.B
        fhyo1.Item("Fhyo1Kingaku12BKbn") = False
        fhyo1.Item("Fhyo1Kingaku12CKbn") = False

        ' 特定課税仕入れがある場合、様式第三号の付表2では参照設定がされているが、参照元が空白なため、
        ' 本則計算時に特定課税仕入れの金額を計算して参照元に直接金額を設定する必要あり
        Dim tokuKazeiShiireData As DataRow = shzTable.Tables(TableNameShzV272TokuKazeiShiire).Rows(0)
        ' The TokuKazeiShiire row is written only when the flag is set. Otherwise it keeps
        ' whatever values the table already held. Kingaku2 and Kingaku5 are the column sums of 1_1
        ' and 5_1, already floored per column.
        If isTokuteiShiirezeiKazeiKbn Then
            ' Kingaku2 sums the three per-column values already cut on their own. Example:
            ' 100,000, 200,000 and 300,000 give 600,000.
            tokuKazeiShiireData.Item("Kingaku2") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1_1A")) + _
                                                   NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1_1B")) + _
                                                   NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1_1C"))
            tokuKazeiShiireData.Item("Kingaku2Kbn") = False

            ' Kingaku3 and Kingaku6 copy 1_2C and 5_2C, so this block must come after schedule 1's
            ' special-purchase cells are set.
            tokuKazeiShiireData.Item("Kingaku3") = fhyo1.Item("Fhyo1Kingaku1_2C")
            tokuKazeiShiireData.Item("Kingaku3Kbn") = False

            tokuKazeiShiireData.Item("Kingaku5") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku5_1A")) + _
                                                   NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku5_1B")) + _
                                                   NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku5_1C"))
            tokuKazeiShiireData.Item("Kingaku5Kbn") = False

            tokuKazeiShiireData.Item("Kingaku6") = fhyo1.Item("Fhyo1Kingaku5_2C")
            tokuKazeiShiireData.Item("Kingaku6Kbn") = False

            ' The per-rate cells copy 1_1A to 1_1C and 1_2C one to one, so this row repeats
            ' schedule 1's special-purchase figures column by column.
            tokuKazeiShiireData.Item("ShisanjotoTaika3Per") = fhyo1.Item("Fhyo1Kingaku1_1A")
            tokuKazeiShiireData.Item("ShisanjotoTaika4Per") = fhyo1.Item("Fhyo1Kingaku1_1B")
            tokuKazeiShiireData.Item("ShisanjotoTaika63Per") = fhyo1.Item("Fhyo1Kingaku1_1C")
            tokuKazeiShiireData.Item("ShiharaiTaika63Per") = fhyo1.Item("Fhyo1Kingaku1_2C")
        End If

        '本則計算（データ作成）
        '--------------------------------------------------------------------------------------------------

        If shinkokushoKbn <> -1 Then
            ' -1 keeps the ShinkokushoKbn already in the return row. Both Check5OkuOver calls
            ' above were given the value read before this assignment, so moving this step earlier
            ' would change what they receive.
            sinkokusho.Item("ShinkokushoKbn") = NullReplace.NStr(shinkokushoKbn)
        End If

        '一般課税分

        sinkokusho.Item("IppanKingaku1Kbn") = False

        ' For "0" the return takes the C column alone, and any 3% or 4% figures are left off. For
        ' any other fuhyoYoshikiKbn it sums A, B and C.
        If fuhyoYoshikiKbn.Equals("0") Then
            'fuhyoYoshikiKbn = "0" の場合
            sinkokusho.Item("IppanKingaku1") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1C"))
            ' Under "2"/"3", 2C is not written in this method, so IppanKingaku2 takes whatever
            ' that cell already held.
            sinkokusho.Item("IppanKingaku2") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku2C"))

            ' IppanKingaku2Kbn follows the sales split: True under "0"/"1" and False under
            ' "2"/"3".
            If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
                basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
                sinkokusho.Item("IppanKingaku2Kbn") = True

            ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
                sinkokusho.Item("IppanKingaku2Kbn") = False
            End If

            ' IppanKingaku5 and IppanKingaku6 repeat the formulas of Fhyo1Kingaku5C and 6C, so the
            ' two must change together. For any other fuhyoYoshikiKbn they are not written here.
            sinkokusho.Item("IppanKingaku5") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn63)) * 6.3D / 108D, 0)

            sinkokusho.Item("IppanKingaku6") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "70", zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "70", zeiritsuKbn63) + _
                                                               TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "70", zeiritsuKbn63)) * 6.3D / 108D, 0)

        Else
            ' A sum of three columns each cut to the thousand can be lower than one cut of the
            ' total. Example: columns of 1,500 each become 1,000, giving 3,000, while 4,500 cut
            ' once would give 4,000.
            sinkokusho.Item("IppanKingaku1") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1A")) + _
                                               NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1B")) + _
                                               NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku1C"))

            ' Under "2"/"3", 2A to 2C were not written in this method, so this sum uses the values
            ' the table already held.
            sinkokusho.Item("IppanKingaku2") = NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku2A")) + _
                                               NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku2B")) + _
                                               NullReplace.NDec(fhyo1.Item("Fhyo1Kingaku2C"))

            '「２」欄には 資産の譲渡等の対価の額の合計額に係る消費税額 が転記されます
            sinkokusho.Item("IppanKingaku2Kbn") = False

        End If

        sinkokusho.Item("IppanKingaku3Kbn") = False
        sinkokusho.Item("IppanKingaku4Kbn") = False
        sinkokusho.Item("IppanKingaku5Kbn") = False
        sinkokusho.Item("IppanKingaku6Kbn") = False

        ' Codes 81 and 82 are summed over all rates and taken without conversion.
        sinkokusho.Item("IppanKingaku10") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "81")

        sinkokusho.Item("IppanKingaku15Kbn") = False
        sinkokusho.Item("IppanKingaku16Kbn") = False
        sinkokusho.Item("IppanKingaku17Kbn") = False
        sinkokusho.Item("IppanKingaku18Kbn") = False

        sinkokusho.Item("IppanKingaku21") = TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "82")

        '特例有無
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
            ' TokureiYuko and TokureiMuko follow the sales split, "0"/"1" against "2"/"3". Any
            ' other value leaves both as they were.
            sinkokusho.Item("TokureiYuko") = True
            sinkokusho.Item("TokureiMuko") = False

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse _
            basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            sinkokusho.Item("TokureiYuko") = False
            sinkokusho.Item("TokureiMuko") = True

        End If

        ' KoujoZeigakuCalc is "1" when schedule 2-2's flag is False and ShirekojoAnbunKbn is True,
        ' "2" when the flag is False and ShirekojoAnbunKbn is False, and "3" whenever the flag is
        ' True. It follows the schedule 2-2 result, not schedule 2's.
        If fhyo22Sashihiki16SonotaKeisan = False AndAlso _
            m_CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            sinkokusho.Item("KoujoZeigakuCalc") = "1"
        ElseIf fhyo22Sashihiki16SonotaKeisan = False AndAlso _
            m_CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
            sinkokusho.Item("KoujoZeigakuCalc") = "2"
        Else
            sinkokusho.Item("KoujoZeigakuCalc") = "3"
        End If

        ' This is written only when a prior-period row exists; otherwise the field keeps its
        ' earlier value. The sum is expressed in thousands and floored: 12,345,678 + 1,000,000
        ' gives 13,345.
        If 0 < zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' Only row 0 is read, even when more prior-period rows are returned.
            sinkokusho.Item("KijunkikanKazeiuriage") = Math.RoundDown((zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + _
                                                                       zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka) _
                                                                      / 1000D, 0)
        End If

        sinkokusho.Item("KazeiHyojun3PKingakuKbn") = False
        sinkokusho.Item("KazeiHyojun4PKingakuKbn") = False
        sinkokusho.Item("KazeiHyojun6_3PKingakuKbn") = False
        ' The blank fields are reset on every run, so values from earlier input do not carry over.
        sinkokusho.Item("KazeiHyojunBlankKbn") = String.Empty
        sinkokusho.Item("KazeiHyojunBlankKingaku") = DBNull.Value

        sinkokusho.Item("Shohizei3PKingakuKbn") = False
        sinkokusho.Item("Shohizei4PKingakuKbn") = False
        sinkokusho.Item("Shohizei6_3PKingakuKbn") = False
        sinkokusho.Item("ShohizeiBlankKingaku") = DBNull.Value

        sinkokusho.Item("ChihoShohizei4PKingakuKbn") = False
        sinkokusho.Item("ChihoShohizei6_3PKingakuKbn") = False

        '本則計算（一般課税分計算）
        '--------------------------------------------------------------------------------------------------
        shzCalcLogic = InstanceUtil.CreateInstance(shzShzKomonsakiLogicClassName, "ShzCalcLogic", New Object() {})
        ' DataSet.Merge copies rows, so IppanAll works on a copy. Anything it changes reaches
        ' HonsokuData only through the returned DataSet, never through shzTable.
        ' TokuKazeiShiireKbn and every row written above must be set before these merges.
        shzCalcData = New DataSet()
        ' Each Merge brings a table's schema and rows into the new DataSet, and tables are matched
        ' by name. The names used here are therefore the ones IppanAll reads and the ones looked
        ' up in its result afterwards.
        shzCalcData.Merge(m_CmmKomonsakiInfo.M_CmmKomonsakiInfo)
        shzCalcData.Merge(shzTable.Tables(TableNameShzBase))
        shzCalcData.Merge(shzTable.Tables(TableNameShzV272Fhyo2Ippan))
        shzCalcData.Merge(shzTable.Tables(TableNameShzV272Fhyo2_2Ippan))
        shzCalcData.Merge(shzTable.Tables(TableNameShzV272Fhyo1Ippan))
        shzCalcData.Merge(shzTable.Tables(TableNameShzV272TokuKazeiShiire))
        shzCalcData.Merge(shzTable.Tables(TableNameShzV272ShinkokushoIppan))

        'メソッドパラメータセット
        ReDim shzMethodParameter(1)
        ' IppanAll receives only the sheet user context and the merged DataSet; userContext and
        ' the Zai-side data are not passed to it.
        shzMethodParameter(0) = shzUserContext
        shzMethodParameter(1) = shzCalcData

        '本則計算
        shzCalcData = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzCalcLogic, "IppanAll", shzMethodParameter), DataSet)

        ' HonsokuData gets one DataSet per sheet, each merged from the table of that name in
        ' IppanAll's result. The customer table merged in earlier is not copied out.
        Dim HonsokuData As New ZaiShHonsokuCalcData
        ' Each Merge needs a table of that name in IppanAll's result. Tables(name) returns Nothing
        ' for a missing table, and Merge then throws ArgumentNullException.
        HonsokuData.ShzBaseDs.Merge(shzCalcData.Tables(TableNameShzBase))
        HonsokuData.ShzV272Fhyo2Ds.Merge(shzCalcData.Tables(TableNameShzV272Fhyo2Ippan))
        HonsokuData.ShzV272Fhyo22Ds.Merge(shzCalcData.Tables(TableNameShzV272Fhyo2_2Ippan))
        HonsokuData.ShzV272Fhyo1Ds.Merge(shzCalcData.Tables(TableNameShzV272Fhyo1Ippan))
        HonsokuData.ShzV272TokuKazeiShiireDs.Merge(shzCalcData.Tables(TableNameShzV272TokuKazeiShiire))
        HonsokuData.ShzV272ShinkokushoIppanDs.Merge(shzCalcData.Tables(TableNameShzV272ShinkokushoIppan))

        ' Only the merged copies in HonsokuData leave this method; shzTable and the DataRows
        ' written above are not returned.
        shzCalcLogic = Nothing

        ' After IppanAll has run, when isZeigakuOutput is True and KazeiKbn is "0", the returned
        ' 1A is replaced with gross sales minus gross returns summed over every rate. This figure
        ' has no 100/103 conversion and no rounding, and 1B and 1C become zero. Because this
        ' happens after the calculation module, nothing IppanAll derived from 1A to 1C is
        ' recomputed. Example: 1,080,000 tax-included plus 500,000 tax-excluded minus 108,000 of
        ' returns gives 1,472,000.
        If isZeigakuOutput AndAlso _
           m_CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then

            HonsokuData.ShzV272Fhyo22Ds.Tables(TableNameShzV272Fhyo2_2Ippan).Rows(0).Item("Fhyo2_2Kingaku1A") = _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu) + _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu) + _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu) - _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu) - _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu) - _
                TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu)
            HonsokuData.ShzV272Fhyo22Ds.Tables(TableNameShzV272Fhyo2_2Ippan).Rows(0).Item("Fhyo2_2Kingaku1B") = Decimal.Zero
            HonsokuData.ShzV272Fhyo22Ds.Tables(TableNameShzV272Fhyo2_2Ippan).Rows(0).Item("Fhyo2_2Kingaku1C") = Decimal.Zero
        End If


        ' The caller gets the six DataSets as IppanAll left them, except for the 1A to 1C
        ' overwrite on schedule 2-2 when that condition held.
        Return HonsokuData
    End Function

#End Region

End Class
