' Computes the 本則課税 consumption tax figures for one client from totals of classified journal
' amounts and returns them as a ZaiShHonsokuCalcData. HonsokuCalc first reads the client,
' basic-info, prior-period and tax-rate records. It loads a base dataset through an object created
' at run time from an assembly named after the subsystem version, and sets the taxable period on
' that dataset. It then writes line amounts into the first rows of T_ShzFhyo2Ippan and
' T_ShzShinkokushoIppan, mostly by adding TotalShohizeiDenpyoCalc results for a kind code and
' scaling them by 100/105, 4/105 or 0.8; ShohizeiCalcMethodKbn picks the formula. Those rows go in
' order to the external Fuhyo2 and then ShinkokushoIppan calls, and the second call is fed the
' first call's output.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "本則課税"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   本則課税の表計算を行います
    ''' </summary>
    ''' <param name="userContext">ログインユーザーのコンテキストデータ</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">CZaiTotalShohizeiDenpyoKekkaInfoDataオブジェクト</param>
    ''' <param name="shinkokushoKbn">申告書区分(0:確定申告書 1:中間申告書)</param>
    ''' <param name="fromMonth">対象期間(自)</param>
    ''' <param name="toMonth">対象期間(至)</param>
    ''' <param name="isZeigakuOutput">総額転記の場合True</param>
    ''' <param name="shzUserContext">消費税用UserContextDataオブジェクト</param>
    ''' <returns>ZaiShHonsokuCalcDataオブジェクト</returns>
    ''' -----------------------------------------------------------------------------
    Public Function HonsokuCalc( _
        ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
        ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
        ByVal shinkokushoKbn As Integer, _
        ByVal fromMonth As Integer, _
        ByVal toMonth As Integer, _
        ByVal isZeigakuOutput As Boolean, _
        ByVal shzUserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiShHonsokuCalcData

#Region "宣言"

        '-----控除割合
        Dim waribikiRate As Decimal

        '-----クラス
        Dim shohizeiCalcData As ZaiShHonsokuCalcData   '消費税計算

        '-----DataSet
        Dim calcDs As DataSet
        ' Working dataset that holds the T_Shz tables. GetShzTableIppan fills it first, and
        ' SetKazeiKikan then replaces it. Every row written below lives in this dataset until its
        ' tables are merged into the datasets passed to the external calculations.
        Dim calcFroObjDs As DataSet
        '-----DataRow
        Dim fhyo2IppanRow As DataRow
        ' First row of T_ShzShinkokushoIppan. It is fetched only after the appendix-2 lines are
        ' done, and the return-form amounts and flags are written straight into it.
        Dim shinkokushoIppanRow As DataRow
        '-----基準期間課税売上額
        Dim kijunKikanKazeiUriageGaku As Decimal

        '国税の控除対象仕入税額の計算
        Dim tsuusokuFutanKingaku As Decimal
        ' Sum of the first three appendix-2 amounts plus Fhyo2Kingaku6. It is the denominator of
        ' waribikiRate, and its sign feeds the threshold test below.
        Dim kokuzeiTaisho As Decimal

        ' Set True when the ratio test passes. A True value zeroes Fhyo2Kingaku14 and
        ' Fhyo2Kingaku15 and selects KoujoZeigakuCalc "3".
        Dim chkKokuzeiTsuusokuFutan As Boolean

        '消費税用Dataset
        Dim shzZaimuLogic As Object
        ' Late-bound object created by class name from an assembly name held in shzBaseDllNm. The
        ' same variable is reused for a second object from a different assembly near the end of
        ' the method.
        Dim shzBaseDllNm As String
        ' Tax-rate category that GetZeiritsuKbn returns for rate argument 5. It is passed to every
        ' TotalShohizeiDenpyoCalc call as the fourth argument, so all totals in this method are
        ' filtered by the same category.
        Dim zeiritsuKbn5 As String

        '間接事業者用
        'ユーザー情報取得のため2017/05/11追加
        Dim cmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        ' Client record. The code reads ShirekojoAnbunKbn and KazeiKbn from its first row and
        ' merges its M_CmmKomonsakiInfo table into both external calculation datasets.
        Dim cmmKomonsakiInfoData As CmmKomonsakiInfoData

        '1．Dataset群
        Dim GetBasicInfo As ZaiBasicInfoDac = New ZaiBasicInfoDac
        ' Basic-info record. Its first row's ShohizeiCalcMethodKbn ("0" to "3") chooses between
        ' the two formula families at each branch below.
        Dim zaiBasicInfoData As ZaiBasicInfoData

        'アドバンスビルダー対応
        Dim zaiZenkiZenzenKijunShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData
        ' Prior-period data access object. Only the first row of its result is read, and only when
        ' that result has rows.
        Dim zaiZenkiZenzenkiShohizeigakuDac As New ZaiZenkiZenzenkiShohizeigakuDac '期間中・前期末基準期間算出用Dac クラス

        '-----標準税率手入力
        Dim zaiZeiritsuDac As New ZaiZeiritsuDac
        ' Rate settings passed to GetZeiritsuKbn to derive zeiritsuKbn5.
        Dim zaiZeiritsuData As ZaiZeiritsuData

        Dim fwkKomonsakiUtilLogic As FwkKomonsakiUtilLogic
        ' Used once, to ask IsShohizeiAfterVersion24 which form of the ratio test applies.
        Dim zaiFwCommonLogic As ZaiFwCommonLogic

        ' Late-bound object created from the ShzCommonLogic class. It exists only in the
        ' newer-version branch, to call Is5OkuOver.
        Dim FwkShzCommonLogic As Object
        ' Assembly file name for FwkShzCommonLogic. It is built the same way as shzBaseDllNm, from
        ' the consumption-tax subsystem version.
        Dim shzBaseZaimuDllNm As String

#End Region

        ' The trailing Nothing, Nothing, 0 arguments match the other SelectInfo calls. Later code
        ' indexes M_CmmKomonsakiInfo(0) with no count check, so the client must have a row here.
        cmmKomonsakiInfoData = cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '２．　BasicInfoDataSet抽出
        zaiBasicInfoData = CType(GetBasicInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        ' The "3" argument is passed through as given. This result is the only lookup whose row
        ' count the method checks before use, when it fills KijunkikanKazeiuriage.
        zaiZenkiZenzenKijunShohizeigakuData = zaiZenkiZenzenkiShohizeigakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "3", Nothing, Nothing, 0)

        '２．　会社マスタDataSet抽出
        zaiZeiritsuData = CType(zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiZeiritsuData)

        '消費税用会社マスタ、団体情報の読込
        fwkKomonsakiUtilLogic = New FwkKomonsakiUtilLogic
        ' The assembly name changes with shzUserContext.SubSystemVersion, so the base tables come
        ' from the business-logic assembly that matches the consumption-tax subsystem version in
        ' use.
        shzBaseDllNm = String.Format("Shz.BusinessLogic{0}.dll", shzUserContext.SubSystemVersion)
        ' The object is created from a class name given as a string, so a wrong assembly or class
        ' name is found only at run time.
        shzZaimuLogic = InstanceUtil.CreateInstance(shzBaseDllNm, "ShzZaimuLogic")
        ' GetShzTableIppan is called by name with the consumption-tax user context. Its result is
        ' cast to DataSet, and later steps assume it contains T_ShzFhyo2Ippan,
        ' T_ShzShinkokushoIppan, T_ShzKazeiUriage, T_ShzKazeiShiire and the table named by
        ' TableNameShzBase.
        calcFroObjDs = CType(InstanceUtil.ExcuteInstanceMethod(shzZaimuLogic, "GetShzTableIppan", shzUserContext), DataSet)

        ' These lines release only the access and logic objects. The records they returned stay in
        ' their own variables and are used throughout the rest of the method.
        cmmKomonsakiInfoDac = Nothing
        GetBasicInfo = Nothing
        zaiZenkiZenzenkiShohizeigakuDac = Nothing
        zaiZeiritsuDac = Nothing
        fwkKomonsakiUtilLogic = Nothing
        shzZaimuLogic = Nothing

        '３．　各種設定済　BasicInfoDataSetと会社マスタDataSetを各計算ロジックChildに渡す。
        zeiritsuKbn5 = GetZeiritsuKbn(userContext, zaiZeiritsuData, 5, False)

        'ユーザ情報等の作成
        InitShzIppanData(shzUserContext, calcFroObjDs)
        ' SetKazeiKikan returns the dataset to use from here on, and the variable is rebound to
        ' it. Any row reference must therefore be taken after this line, as the next line does.
        ' InitShzIppanData must run first, since it prepares the dataset passed in here.
        calcFroObjDs = SetKazeiKikan(userContext, True, calcFroObjDs, shinkokushoKbn, fromMonth, toMonth)
        ' The appendix-2 row is read by index 0. The table must have a row after SetKazeiKikan, or
        ' this throws.
        fhyo2IppanRow = calcFroObjDs.Tables("T_ShzFhyo2Ippan").Rows(0)


        ' Codes "0" and "1" keep tax-inclusive and tax-exclusive sales apart. Codes "2" and "3"
        ' pool inclusive, exclusive and tax amounts before conversion. For any other code neither
        ' branch runs, and kijunKikanKazeiUriageGaku stays at the Decimal default of 0.
        If zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
            ' Only the tax-inclusive sales are converted to a net amount. Multiplying by 100/105
            ' and truncating to whole units gives, for example, 105,000 → 100,000, and 100 → 95
            ' (95.238… cut down). The tax-exclusive sales are then added unchanged.
            kijunKikanKazeiUriageGaku = _
            Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                   "ZeikomiKingaku", _
                   KazeiUriageKazeiKbn, _
                   zeiritsuKbn5) * 100 / 105, _
                   0) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                   "ZeinukiKingaku", _
                   KazeiUriageKazeiKbn, _
                   zeiritsuKbn5)
        ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            ' Inclusive, exclusive and separately booked tax amounts are added first and then
            ' scaled by 100/105 in one truncation. For example, 84,000 + 20,000 + 1,000 = 105,000
            ' gives 100,000.
            kijunKikanKazeiUriageGaku = _
              Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                  "ZeikomiKingaku", _
                  KazeiUriageKazeiKbn, _
                  zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                  "ZeinukiKingaku", _
                  KazeiUriageKazeiKbn, _
                  zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                  "ZeigakuKingaku", _
                  KazeiUriageKazeiKbn, _
                  zeiritsuKbn5)) * 100 / 105, _
                  0)
        End If

        '[対価の返還等に係る消費税]
        fhyo2IppanRow("Fhyo2Kingaku1") = kijunKikanKazeiUriageGaku - Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                            "ZeikomiKingaku", _
                                                                                                            TaikaHenkanKazeiKbn, _
                                                                                                            zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                                                 "ZeinukiKingaku", _
                                                                                                                                                 TaikaHenkanKazeiKbn, _
                                                                                                                                                 zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                                                                                 "ZeigakuKingaku", _
                                                                                                                                                                                 TaikaHenkanKazeiKbn, _
                                                                                                                                                                                 zeiritsuKbn5)) * 100 / 105, _
                                                                                                                                                       0)
        ' The flag is set True unconditionally after Fhyo2Kingaku1 is written. Fhyo2Kingaku1 is
        ' the net sales base minus the net of the TaikaHenkanKazeiKbn amounts, converted with the
        ' same 100/105 truncation.
        fhyo2IppanRow("Fhyo2Kingaku1Kbn") = True

        '[売上の返還等の対価に係る消費税]
        fhyo2IppanRow("Fhyo2Kingaku2") = CDec(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(30), zeiritsuKbn5) - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(31), zeiritsuKbn5))
        '[中間申告分納める税額]
        fhyo2IppanRow("Fhyo2Kingaku3") = (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(32), zeiritsuKbn5) - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(33), zeiritsuKbn5))

        '[貸倒回収に係る消費税額] Fhyo2Kingaku6,Fhyo2Kingaku6Tsuk
        fhyo2IppanRow("Fhyo2Kingaku6") = (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(34), zeiritsuKbn5) - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(35), zeiritsuKbn5)) _
                                    + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                           "SonotaKingakku", _
                                                           CStr(36), _
                                                           zeiritsuKbn5) * 0.05D, 0)

        '国税の控除対象仕入税額の計算
        '消費税申告書一般用からセットコピー
        tsuusokuFutanKingaku = NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku1")) + NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku2")) + NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku3"))
        ' tsuusokuFutanKingaku holds the first three appendix-2 lines, and kokuzeiTaisho adds
        ' Fhyo2Kingaku6 to them. The values are read back from the row, not from locals, so they
        ' reflect exactly what was just stored.
        kokuzeiTaisho = tsuusokuFutanKingaku + NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku6"))

        ' Always cleared here. No later step in this method sets it.
        fhyo2IppanRow("KazeiUriageRateKbn") = False

        '^[課税仕入れに係る消費税額]
        fhyo2IppanRow("Fhyo2Kingaku8") = (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                      "ZeikomiKingaku", _
                                                      KazeiShiireKazeiKbn, _
                                                      zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                           "ZeinukiKingaku", _
                                                                                           KazeiShiireKazeiKbn, _
                                                                                           zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                                "ZeigakuKingaku", _
                                                                                                                                KazeiShiireKazeiKbn, _
                                                                                                                                zeiritsuKbn5)) _
                                                  - (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                             "ZeikomiKingaku", _
                                                                             TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                                             zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                  "ZeinukiKingaku", _
                                                                                                                  TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                                                                                  zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                                                       "ZeigakuKingaku", _
                                                                                                                                                       TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                                                                                                                       zeiritsuKbn5))
        ' Fhyo2Kingaku8 is the gross of purchases (inclusive + exclusive + tax amounts) for
        ' KazeiShiireKazeiKbn minus the same gross for TaikaHenkanKazeiHikazeiKazeiKbn. It has no
        ' rate conversion applied.
        fhyo2IppanRow("Fhyo2Kingaku8Kbn") = True
        '2016/01/16 標準率７・６・軽減４に対応 -------------------start-----------------------------
        '^[課税売上対応分の控除対象仕入税額等]Fhyo2Kingaku9,Fhyo2Kingaku9Tsuk
        If zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            '(8%計算はそのまま）
            fhyo2IppanRow("Fhyo2Kingaku9") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                    "ZeikomiKingaku", _
                                                    KazeiShiireKazeiKbn, _
                                                    zeiritsuKbn5) * 4 / 105 _
                                                 + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                    "ZeigakuKingaku", _
                                                    KazeiShiireKazeiKbn, _
                                                    zeiritsuKbn5), 0) * 0.8D, _
                                                 0) _
                                             - Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                    "ZeikomiKingaku", _
                                                    TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                    zeiritsuKbn5) * 4 / 105 _
                                                 + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                    "ZeigakuKingaku", _
                                                    TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                    zeiritsuKbn5), 0) * 0.8D, _
                                                  0)

            ' For codes "0" and "3", Fhyo2Kingaku11 uses the same split as Fhyo2Kingaku9 for the
            ' TanaoroshiShisanChoseiKazeiKbn totals. Inclusive amounts take 4/105, and separate
            ' tax amounts take 0.8 of their truncated value. For example, inclusive 105,000 and
            ' tax 5,000 give 4,000 + 4,000 = 8,000 in one outer truncation.
            fhyo2IppanRow("Fhyo2Kingaku11") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     TanaoroshiShisanChoseiKazeiKbn, _
                                                     zeiritsuKbn5) * 4 / 105 _
                                                  + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                    "ZeigakuKingaku", _
                                                    TanaoroshiShisanChoseiKazeiKbn, _
                                                    zeiritsuKbn5), 0) * 0.8D, _
                                                  0)

        ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then
            '（6.3%のみの計算）
            fhyo2IppanRow("Fhyo2Kingaku9") = Math.RoundDown(CDec((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     KazeiShiireKazeiKbn, _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                          "ZeinukiKingaku", _
                                                                                          KazeiShiireKazeiKbn, _
                                                                                          zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                               "ZeigakuKingaku", _
                                                                                                                               KazeiShiireKazeiKbn, _
                                                                                                                               zeiritsuKbn5)) * 4 / 105), _
                                                   0) _
                                             - Math.RoundDown(CDec((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                          "ZeinukiKingaku", _
                                                                                          TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                                                          zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                               "ZeigakuKingaku", _
                                                                                                                               TaikaHenkanKazeiHikazeiKazeiKbn, _
                                                                                                                               zeiritsuKbn5)) * 4 / 105), _
                                                   0)
            ' For codes "1" and "2", the inclusive, exclusive and tax amounts are pooled and
            ' scaled by 4/105. For example, a pooled 210,000 gives 8,000. Any other code leaves
            ' Fhyo2Kingaku9 and Fhyo2Kingaku11 as SetKazeiKikan left them.
            fhyo2IppanRow("Fhyo2Kingaku11") = Math.RoundDown(CDec((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     TanaoroshiShisanChoseiKazeiKbn, _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                          "ZeinukiKingaku", _
                                                                                          TanaoroshiShisanChoseiKazeiKbn, _
                                                                                          zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                               "ZeigakuKingaku", _
                                                                                                                               TanaoroshiShisanChoseiKazeiKbn, _
                                                                                                                               zeiritsuKbn5)) * 4 / 105), _
                                                   0)
        End If


        ' This checks whether Fhyo2Kingaku9 equals the plain 4/105 truncation of Fhyo2Kingaku8.
        ' For example, Fhyo2Kingaku8 of 105,000 gives 4,000. If Fhyo2Kingaku9 is also 4,000, the
        ' flag is cleared. Any difference from the separate rounding or the 0.8 path sets it.
        If Math.RoundDown(NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku8")) * 4 / 105, 0) = NullReplace.NDec(fhyo2IppanRow("Fhyo2Kingaku9")) Then
            ' Fhyo2Kingaku9 matches the simple derivation from Fhyo2Kingaku8.
            fhyo2IppanRow("Fhyo2Kingaku9Kbn") = False
        Else
            ' Fhyo2Kingaku9 differs from the 4/105 of Fhyo2Kingaku8.
            fhyo2IppanRow("Fhyo2Kingaku9Kbn") = True
        End If
        ' Fhyo2Kingaku10 has three parts. Tax amounts for KazeiKamotsuKazeiKbn are scaled by 0.8,
        ' and inclusive amounts for the same kind by 4/105, each truncated on its own. The tax
        ' amount for KazeiKamotsuKokuzeiKazeiKbn is then added with no scaling. It is written in
        ' both calculation-method branches.
        fhyo2IppanRow("Fhyo2Kingaku10") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                "ZeigakuKingaku", _
                                                                                KazeiKamotsuKazeiKbn, _
                                                                                zeiritsuKbn5) * 0.8D, _
                                                                            0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                  "ZeikomiKingaku", _
                                                                                  KazeiKamotsuKazeiKbn, _
                                                                                  zeiritsuKbn5) * 4 / 105, _
                                                                       0) _
                                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                "ZeigakuKingaku", _
                                                                                KazeiKamotsuKokuzeiKazeiKbn, _
                                                                                zeiritsuKbn5)

        '2016/01/16 標準率７・６・軽減４に対応 --------------------end------------------------------
        If kokuzeiTaisho <> 0 Then
            ' Share of the three-line total within the four-line total. For example, 950 / 1,000 =
            ' 0.95, which meets the 0.95 threshold tested below. A negative Fhyo2Kingaku6 can push
            ' the ratio above 1.
            waribikiRate = tsuusokuFutanKingaku / kokuzeiTaisho
        Else
            ' Guards the division. A zero denominator yields a rate of 0, but the kokuzeiTaisho <=
            ' 0 clause below can still set the flag.
            waribikiRate = 0
        End If

        ' The default is False, so the flag stays off unless one of the two tests below passes.
        chkKokuzeiTsuusokuFutan = False

        ' Created only to make the version check on the next line.
        zaiFwCommonLogic = New ZaiFwCommonLogic
        ' The newer path needs both the consumption-tax version check and a fiscal-year start on
        ' or after the fixed cutoff date. Only then is the external Is5OkuOver test added to the
        ' ratio test. Otherwise the ratio test alone decides.
        If zaiFwCommonLogic.IsShohizeiAfterVersion24(userContext) AndAlso shzUserContext.Komonsaki.FromJigyoNendo.Date >= #4/1/2012# Then
            '消費税版数が24-00年度以降かつ事業年度が平成24年4月1日以降の場合
            shzBaseZaimuDllNm = String.Format("Shz.BusinessLogic{0}.dll", shzUserContext.SubSystemVersion)
            ' Loaded from the same versioned business-logic assembly name as the base dataset, but
            ' from a different class.
            FwkShzCommonLogic = _
                InstanceUtil.CreateInstance(shzBaseZaimuDllNm, "ShzCommonLogic")

            ' calcFroObjDs is passed twice, as both dataset arguments. The flag can be set only
            ' when Is5OkuOver returns False and the three-line total is positive. A True result
            ' always leaves the flag False on this path.
            If DirectCast(InstanceUtil.ExcuteInstanceMethod(FwkShzCommonLogic, "Is5OkuOver", shzUserContext, calcFroObjDs, calcFroObjDs), Boolean) = False AndAlso _
               0 < tsuusokuFutanKingaku Then
                ' The ratio of at least 0.95 or a non-positive four-line total. With kokuzeiTaisho
                ' at 0 the rate was forced to 0, so only the second clause can pass.
                If 0.95D <= waribikiRate OrElse kokuzeiTaisho <= 0 Then

                    ' This disables the itemised appendix lines and selects KoujoZeigakuCalc "3"
                    ' later.
                    chkKokuzeiTsuusokuFutan = True
                End If
            End If
        Else
            ' Same test as the newer path, without the Is5OkuOver check. For example,
            ' tsuusokuFutanKingaku 960 and kokuzeiTaisho 1,000 give a rate of 0.96, so the flag is
            ' set.
            If 0 < tsuusokuFutanKingaku AndAlso _
                    (0.95D <= waribikiRate OrElse kokuzeiTaisho <= 0) Then
                ' Same effect as in the newer path: Fhyo2Kingaku14 and Fhyo2Kingaku15 are zeroed
                ' and KoujoZeigakuCalc becomes "3".
                chkKokuzeiTsuusokuFutan = True
            End If
        End If


        ' Either the ratio flag or a False ShirekojoAnbunKbn forces both lines to zero, and this
        ' check comes before the calculation-method branches. With ShirekojoAnbunKbn True and the
        ' flag False, the lines are computed from kind codes 40–46/74 and 60–66/76. A code outside
        ' "0"–"3" then leaves both lines unchanged.
        If chkKokuzeiTsuusokuFutan = True OrElse Not cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Zero is written explicitly rather than left as-is, so the external Fuhyo2 step
            ' receives 0 for both lines.
            fhyo2IppanRow("Fhyo2Kingaku14") = 0D
            ' Kept paired with Fhyo2Kingaku14. The KoujoZeigakuCalc choice further down relies on
            ' the same two conditions.
            fhyo2IppanRow("Fhyo2Kingaku15") = 0D
            '2016/01/16 標準率７・６・軽減４に対応 -------------------start-----------------------------
        ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            '(4%計算はそのまま)
            fhyo2IppanRow("Fhyo2Kingaku14") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(40), _
                                                     zeiritsuKbn5) * 4 / 105 _
                                                   + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(40), _
                                                     zeiritsuKbn5), 0) * 0.8D, _
                                                   0) _
                                               - Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(41), _
                                                     zeiritsuKbn5) * 4 / 105 _
                                                   + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(41), _
                                                     zeiritsuKbn5), 0) * 0.8D, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(45), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(45), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0) _
                                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(46), _
                                                     zeiritsuKbn5) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(74), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(74), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0)
            ' Fhyo2Kingaku15 mirrors Fhyo2Kingaku14 term for term, using kind codes 60, 61, 65, 66
            ' and 76 in place of 40, 41, 45, 46 and 74. Codes 61 and 41 are subtracted. Codes 66
            ' and 46 add raw tax amounts. Codes 65/45 and 76/74 have their inclusive and tax parts
            ' truncated separately.
            fhyo2IppanRow("Fhyo2Kingaku15") = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(60), _
                                                     zeiritsuKbn5) * 4 / 105 _
                                                   + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(60), _
                                                     zeiritsuKbn5), 0) * 0.8D, _
                                                   0) _
                                               - Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(61), _
                                                     zeiritsuKbn5) * 4 / 105 _
                                                   + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(61), _
                                                     zeiritsuKbn5), 0) * 0.8D, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(65), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(65), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0) _
                                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(66), _
                                                     zeiritsuKbn5) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(76), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(76), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0)

        ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then
            '(6.3%のみ計算)
            fhyo2IppanRow("Fhyo2Kingaku14") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(40), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(40), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(40), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0) _
                                               - Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(41), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(41), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(41), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(45), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(45), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0) _
                                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                         "ZeigakuKingaku", _
                                                                         CStr(46), _
                                                                         zeiritsuKbn5) _
                                               + Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(74), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(74), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(74), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0)
            ' In the "1"/"2" branch, codes 60, 61 and 76 are pooled (inclusive + exclusive + tax)
            ' before the 4/105 scaling. Code 65 keeps the split 4/105 and 0.8 handling, and code
            ' 66 is added raw, matching the shape of Fhyo2Kingaku14.
            fhyo2IppanRow("Fhyo2Kingaku15") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(60), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(60), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(60), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0) _
                                               - Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(61), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(61), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(61), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(65), _
                                                     zeiritsuKbn5) * 4 / 105, _
                                                   0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(65), _
                                                     zeiritsuKbn5) * 0.8D, _
                                                   0) _
                                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeigakuKingaku", _
                                                     CStr(66), _
                                                     zeiritsuKbn5) _
                                               + Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                     "ZeikomiKingaku", _
                                                     CStr(76), _
                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                         "ZeinukiKingaku", _
                                                                                         CStr(76), _
                                                                                         zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                             "ZeigakuKingaku", _
                                                                                                                             CStr(76), _
                                                                                                                             zeiritsuKbn5)) * 4 / 105, _
                                                   0)
        End If
        '^[控除対象仕入税額]
        fhyo2IppanRow("Fhyo2Kingaku22") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                "ZeikomiKingaku", _
                                                CStr(37), _
                                                zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                     "ZeinukiKingaku", _
                                                                                     CStr(37), _
                                                                                     zeiritsuKbn5) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, _
                                                                                                                          "ZeigakuKingaku", _
                                                                                                                          CStr(37), _
                                                                                                                          zeiritsuKbn5)) * 4 / 105, _
                                            0)
        '2016/01/16 標準率７・６・軽減４に対応 --------------------end------------------------------

        '一般用
        shinkokushoIppanRow = calcFroObjDs.Tables("T_ShzShinkokushoIppan").Rows(0)

        ' Codes "0" and "1" keep the inclusive sales apart, as in the sales-base calculation
        ' above. Codes "2" and "3" pool all three amount kinds. Any other code leaves
        ' IppanKingaku1, IppanKingaku2 and the three flags below them as they were.
        If zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            '1円単位四捨五入のため、切捨てが使用
            shinkokushoIppanRow("IppanKingaku1") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 100 / 105, 0) _
                                                                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5), _
                                                                  -3)


            ' The inclusive sales are taken to net with 100/105, cut at the -3 digit position,
            ' then multiplied by 0.04 and truncated. The separate tax amount times 0.8 is added to
            ' that. For example, 105,000 inclusive gives 100,000, then 4,000; tax 5,000 adds
            ' 4,000, for 8,000. Exclusive sales do not enter this line.
            shinkokushoIppanRow("IppanKingaku2") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 100 / 105, -3) * 0.04D, 0) _
                                               + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 0.8D, 0)
            ' In this branch the flag is set and TokureiYuko/TokureiMuko are set as a pair. The
            ' other branch sets all three the opposite way.
            shinkokushoIppanRow("IppanKingaku2Kbn") = True
            ' Always the opposite of TokureiMuko. Every branch that writes one writes the other.
            shinkokushoIppanRow("TokureiYuko") = True
            ' False here pairs with TokureiYuko True.
            shinkokushoIppanRow("TokureiMuko") = False
            '2016/01/16 標準率７・６・軽減４に対応 -------------------start-----------------------------
        ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            '1円単位四捨五入のため、切捨てが使用
            shinkokushoIppanRow("IppanKingaku1") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                                                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                                                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5)) * 100 / 105, -3)

            ' This line depends on IppanKingaku1 having been written on the line before. It is 4%
            ' of that stored base, truncated; for example, 100,000 gives 4,000. Swapping the two
            ' lines would read a stale or null value.
            shinkokushoIppanRow("IppanKingaku2") = Math.RoundDown(NullReplace.NDec(shinkokushoIppanRow("IppanKingaku1")) * 0.04D, 0)
            ' False here marks IppanKingaku2 as derived from IppanKingaku1 alone, unlike the other
            ' branch.
            shinkokushoIppanRow("IppanKingaku2Kbn") = False
            ' Opposite pairing to the "0"/"1" branch.
            shinkokushoIppanRow("TokureiYuko") = False
            ' Set together with TokureiYuko False.
            shinkokushoIppanRow("TokureiMuko") = True
            '2016/01/16 標準率７・６・軽減４に対応 --------------------end------------------------------

        End If
        ' These three flags are set regardless of ShohizeiCalcMethodKbn.
        shinkokushoIppanRow("IppanKingaku1Kbn") = True
        ' Always cleared here, as is IppanKingaku4Kbn.
        shinkokushoIppanRow("IppanKingaku3Kbn") = False
        ' Always False after this method's own writes.
        shinkokushoIppanRow("IppanKingaku4Kbn") = False
        '控除不足税額
        shinkokushoIppanRow("IppanKingaku5") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5)) * 4 / 105, 0)
        '貸倒回収額
        shinkokushoIppanRow("IppanKingaku6") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(70), zeiritsuKbn5) _
                                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(70), zeiritsuKbn5) _
                                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(70), zeiritsuKbn5)) * 4 / 105, 0)
        '納付税額
        shinkokushoIppanRow("IppanKingaku10") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(81), zeiritsuKbn5)
        '還付税額
        shinkokushoIppanRow("IppanKingaku15Kbn") = False
        ' Both refund-related flags are cleared unconditionally. IppanKingaku10 and IppanKingaku21
        ' take the SonotaKingakku totals for kind codes 81 and 82 as they stand, with no scaling.
        shinkokushoIppanRow("IppanKingaku16Kbn") = False
        '差引の納付税額、還付税額
        shinkokushoIppanRow("IppanKingaku21") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(82), zeiritsuKbn5)

        ' Computed again from the same two totals, with the same zero guard on the division.
        If kokuzeiTaisho <> 0 Then
            ' For example, 500 / 1,000 = 0.5.
            waribikiRate = tsuusokuFutanKingaku / kokuzeiTaisho
        Else
            ' A zero denominator yields a rate of 0, as in the first calculation.
            waribikiRate = 0
        End If

        '控除対象仕入税額等の計算之方法
        If Not chkKokuzeiTsuusokuFutan AndAlso cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Flag off and ShirekojoAnbunKbn True. This is the only case in which Fhyo2Kingaku14
            ' and Fhyo2Kingaku15 were computed rather than zeroed.
            shinkokushoIppanRow("KoujoZeigakuCalc") = "1"
        ElseIf Not chkKokuzeiTsuusokuFutan AndAlso Not cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Flag off but ShirekojoAnbunKbn False. The two appendix lines were zeroed because of
            ' ShirekojoAnbunKbn.
            shinkokushoIppanRow("KoujoZeigakuCalc") = "2"
        Else
            ' Flag on, whatever ShirekojoAnbunKbn is.
            shinkokushoIppanRow("KoujoZeigakuCalc") = "3"
        End If

        'シートS額
        shinkokushoIppanRow("KazeiHyojun4PKingaku") = Math.RoundDown(NullReplace.NDec(shinkokushoIppanRow("IppanKingaku1")) / 1000, 0)
        '税務署記入欄及び整理番号欄
        shinkokushoIppanRow("KazeiHyojun3PKingaku") = DBNull.Value
        ' KazeiHyojun3PKingaku and KazeiHyojunBlankKingaku are set to DBNull and this name to an
        ' empty string. The other fields on this form are cleared the same way below.
        shinkokushoIppanRow("KazeiHyojunBlankName") = String.Empty
        ' Cleared to DBNull on every run, so a value from an earlier call never carries over.
        shinkokushoIppanRow("KazeiHyojunBlankKingaku") = DBNull.Value
        ' Copies IppanKingaku2 as it stands now, so it must follow the branch that sets
        ' IppanKingaku2. KazeiHyojun4PKingaku likewise is IppanKingaku1 / 1000 truncated; for
        ' example, 123,000 gives 123.
        shinkokushoIppanRow("Shohizei4PKingaku") = shinkokushoIppanRow("IppanKingaku2")
        '税務署記入欄及び整理番号欄
        shinkokushoIppanRow("Shohizei3PKingaku") = DBNull.Value
        ' Cleared the same way as KazeiHyojunBlankName.
        shinkokushoIppanRow("ShohizeiBlankName") = String.Empty
        ' Cleared to DBNull like the matching KazeiHyojun field.
        shinkokushoIppanRow("ShohizeiBlankKingaku") = DBNull.Value


        '前期末の次の課税期間が免税事業者なのかを判定
        If 0 < zaiZenkiZenzenKijunShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' Taxable sales plus export sales from the first prior-period row. For example,
            ' 8,000,000 + 2,000,000 gives 10,000,000. With no rows the field keeps whatever value
            ' it had.
            shinkokushoIppanRow("KijunkikanKazeiuriage") = zaiZenkiZenzenKijunShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + zaiZenkiZenzenKijunShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If

        ' Result object. Its datasets receive copies of tables from calcFroObjDs and from the
        ' external calculations through Merge.
        shohizeiCalcData = New ZaiShHonsokuCalcData

        '1. 個別対応計算シート
        shohizeiCalcData.ShzBaseDs.Merge(calcFroObjDs.Tables(TableNameShzBase))

        ' The assembly name now comes from the versioned data-access assembly rather than the
        ' business-logic one. Both variables are reused, so the earlier object is no longer
        ' referenced.
        shzBaseDllNm = String.Format("Shz.DataAccess{0}.dll", shzUserContext.SubSystemVersion)
        ' The ShzCalcLogic instance provides the Fuhyo2 and ShinkokushoIppan methods, which are
        ' called by name in that order.
        shzZaimuLogic = InstanceUtil.CreateInstance(shzBaseDllNm, "ShzCalcLogic")

        '付表２一般作成
        calcDs = New DataSet
        ' The fresh dataset contains only the tables this call needs. The return-form table is
        ' included alongside the appendix-2 table.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzShinkokushoIppan"))
        ' Carries the appendix-2 amounts and flags written above.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzFhyo2Ippan"))
        ' Passes the T_ShzKazeiUriage table as the base dataset holds it.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzKazeiUriage"))
        ' Only this first external call receives the purchases table.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzKazeiShiire"))
        ' Client table merged in from the client record.
        calcDs.Merge(cmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        ' The returned dataset replaces calcDs. Only its T_ShzFhyo2Ippan table is read afterwards.
        calcDs = CType(InstanceUtil.ExcuteInstanceMethod(shzZaimuLogic, "Fuhyo2", shzUserContext, calcDs), DataSet)

        ' The external Fuhyo2 result is stored in the result object. From here on, this copy is
        ' the one that the next step and the final override use.
        shohizeiCalcData.Fhyo2IppanDs.Merge(calcDs.Tables("T_ShzFhyo2Ippan"))

        ' Dropping the reference makes the next block start with a new, empty dataset.
        calcDs = Nothing

        'ShznkokushoIppan作成 ()
        calcDs = New DataSet
        ' The return-form row is taken from the working dataset, with the amounts set earlier in
        ' this method.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzShinkokushoIppan"))
        ' The sales table is passed again, as in the first call.
        calcDs.Merge(calcFroObjDs.Tables("T_ShzKazeiUriage"))
        ' Appendix-2 data is taken from the result of Fuhyo2, not from calcFroObjDs. The
        ' return-form calculation therefore sees the post-Fuhyo2 values, and Fuhyo2 must run
        ' first.
        calcDs.Merge(shohizeiCalcData.Fhyo2IppanDs.Tables("T_ShzFhyo2Ippan"))
        ' The client table is supplied to both external calls.
        calcDs.Merge(cmmKomonsakiInfoData.M_CmmKomonsakiInfo)

        ' Called by name with the consumption-tax user context. The cast assumes the call returns
        ' a DataSet containing T_ShzShinkokushoIppan.
        calcDs = CType(InstanceUtil.ExcuteInstanceMethod(shzZaimuLogic, "ShinkokushoIppan", shzUserContext, calcDs), DataSet)
        ' Only the return-form table from this call is kept in the result.
        shohizeiCalcData.ShinkokushoIppanDs.Merge(calcDs.Tables("T_ShzShinkokushoIppan"))

        '消費税計算確定
        shzZaimuLogic = Nothing

        ' Applies only when isZeigakuOutput is True and the client's KazeiKbn is "0". It runs
        ' after both external calls, so those calls used the 100/105 net figure and only the
        ' returned copy is changed.
        If isZeigakuOutput = True AndAlso cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "0" Then

            ' This overwrites Fhyo2Kingaku1 in the result with gross amounts, with no 100/105
            ' conversion. Gross taxable sales (inclusive + exclusive + tax) minus gross
            ' TaikaHenkanKazeiKbn amounts gives, for example, 105,000 − 10,500 = 94,500, where the
            ' net path gave 90,000.
            shohizeiCalcData.Fhyo2IppanDs.Tables("T_ShzFhyo2Ippan").Rows(0).Item("Fhyo2Kingaku1") = _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                    - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                    - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                    - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5)

        End If

        ' Returns the base table, the Fuhyo2 output and the ShinkokushoIppan output. The working
        ' rows in calcFroObjDs are not returned directly.
        Return shohizeiCalcData

    End Function

#End Region

End Class
