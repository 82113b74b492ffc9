' Runs the consumption-tax calculation and returns every output data set in one
' ZaiShShohizeiCalcInfoData. ShohizeiCalc forwards to ShohizeiCalc2. ShohizeiCalc2 loads the
' sub-system's base table through a logic class found by name at run time, then settles the form
' code and edits flags on that table's first row. It then runs one simplified calculator and one
' standard calculator chosen by that code. Last, it updates prior-period amounts, optionally
' pushes results to the sub-system, and copies each result's data sets into the returned object.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.Util
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports System.Data.SqlClient

Partial Public Class ZaiShShohizeiCalcLogic
  Inherits BusinessLogicBase

#Region "定数定義"

#End Region

#Region "消費税計算"

  ''' <summary>
  ''' 消費税計算
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <param name="totalShohizeiDenpyoKekkaInfoData">消費税伝票集計結果情報データ</param>
  ''' <param name="jigyoBunruiCalcKekkaInfoData">事業分類計算結果情報データ</param>
  ''' <param name="jigyoBunruiCalcKekkaInfo2Data">事業分類計算結果情報２データ</param>
  ''' <param name="fromMonth">開始月</param>
  ''' <param name="toMonth">終了月</param>
  ''' <param name="shohizeiSystemUpdateKbn">消費税システム連携フラグ</param>
  ''' <param name="shinkokushoKbn">申告書区分
  ''' <list type="bullet">
  ''' <item>1：申告書(課税標準額に対する消費税額の計算)</item>
  ''' <item>2：申告書(地方消費税の譲渡割の課税標準となる消費税額の計算)</item>
  ''' <item>3：申告書(既納税額または還付額の計算)</item>
  ''' </list>
  ''' </param>
  ''' <param name="isZeigakuOutput">税額出力障害時フラグ(省略時False)</param>
  ''' <returns>消費税計算情報</returns>
  Public Function ShohizeiCalc( _
                               ByVal userContext As Framework.Data.UserContextData, _
                               ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                               ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, _
                               ByVal jigyoBunruiCalcKekkaInfo2Data As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                               ByVal zaiDivideJudgementData As CZaiDivideJudgementData, _
                               ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData, _
                               ByVal fromMonth As Integer, _
                               ByVal toMonth As Integer, _
                               ByVal shohizeiSystemUpdateKbn As Boolean, _
                               ByVal shinkokushoKbn As Integer, _
                               Optional ByVal isZeigakuOutput As Boolean = False) As ZaiShShohizeiCalcInfoData

    ' Leaves isKeisanHohoBetsu at False, so this path never copies the caller's fiscal-year range
    ' into the sub-system context and never clears NiwaritokureiKbn.
    Return Me.ShohizeiCalc2(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, zaiDivideJudgementData, zaiDivideVR051CalcData, fromMonth, toMonth, shohizeiSystemUpdateKbn, shinkokushoKbn, isZeigakuOutput)

  End Function

  ''' <summary>
  ''' 消費税計算
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <param name="totalShohizeiDenpyoKekkaInfoData">消費税伝票集計結果情報データ</param>
  ''' <param name="jigyoBunruiCalcKekkaInfoData">事業分類計算結果情報データ</param>
  ''' <param name="jigyoBunruiCalcKekkaInfo2Data">事業分類計算結果情報２データ</param>
  ''' <param name="fromMonth">開始月</param>
  ''' <param name="toMonth">終了月</param>
  ''' <param name="shohizeiSystemUpdateKbn">消費税システム連携フラグ</param>
  ''' <param name="shinkokushoKbn">申告書区分
  ''' <list type="bullet">
  ''' <item>1：申告書(課税標準額に対する消費税額の計算)</item>
  ''' <item>2：申告書(地方消費税の譲渡割の課税標準となる消費税額の計算)</item>
  ''' <item>3：申告書(既納税額または還付額の計算)</item>
  ''' </list>
  ''' </param>
  ''' <param name="isZeigakuOutput">税額出力障害時フラグ(省略時False)</param>
  ''' <param name="isKeisanHohoBetsu">計算方法別フラグ(省略時False)</param>
  ''' <returns>消費税計算情報</returns>
  Public Function ShohizeiCalc2( _
                             ByVal userContext As Framework.Data.UserContextData, _
                             ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                             ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, _
                             ByVal jigyoBunruiCalcKekkaInfo2Data As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                             ByVal zaiDivideJudgementData As CZaiDivideJudgementData, _
                             ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData, _
                             ByVal fromMonth As Integer, _
                             ByVal toMonth As Integer, _
                             ByVal shohizeiSystemUpdateKbn As Boolean, _
                             ByVal shinkokushoKbn As Integer, _
                             Optional ByVal isZeigakuOutput As Boolean = False, _
                             Optional ByVal isKeisanHohoBetsu As Boolean = False) As ZaiShShohizeiCalcInfoData

    ' The sub-system context is built from the result of Copy2NewUserContext and then re-fetched
    ' for SubSystemIDShz and the client's NaibuID. Later edits therefore target that context
    ' rather than the userContext the caller passed.
    Dim comLogic As New FwkKomonsakiUtilLogic
    Dim subSystemUserContext As Framework.Data.UserContextData = comLogic.Copy2NewUserContext(userContext)
    subSystemUserContext = comLogic.GetSubSystemUserContext(subSystemUserContext, subSystemUserContext.Komonsaki.NaibuID, SubSystemIDShz)

    ' For per-method calculation, the fiscal-year range set by GetSubSystemUserContext is
    ' overwritten with the caller's range. This happens before the context is passed to
    ' GetShzTableIppan.
    If isKeisanHohoBetsu Then
      subSystemUserContext.Komonsaki.FromJigyoNendo = userContext.Komonsaki.FromJigyoNendo
      subSystemUserContext.Komonsaki.ToJigyoNendo = userContext.Komonsaki.ToJigyoNendo
    End If

    ' The assembly name embeds the sub-system version; for example, a version of "2" gives
    ' "Shz.BusinessLogic2.dll". A context with a different version therefore loads a different
    ' assembly.
    Dim dllName As String = String.Format("Shz.BusinessLogic{0}.dll", subSystemUserContext.SubSystemVersion)
    Dim className As String = "ShzZaimuLogic"
    ' One-element array, because GetShzTableIppan is invoked with the sub-system context as its
    ' only argument.
    Dim params(0) As Object

    '消費税消費税計算ロジッククラスのインスタンスを生成
    Dim shzZaimuLogic As Object = Framework.Library.InstanceUtil.CreateInstance(dllName, className)
    'サブシステムユーザーコンテキストのセット
    params(0) = subSystemUserContext

    ' The method is invoked by its string name, so a rename on the loaded class is not caught at
    ' compile time. The returned DataSet must contain a table named TableNameShzBase. The
    ' DataTableCollection indexer returns Nothing for an unknown name, and the next line would
    ' then fail.
    Dim shohizeiDs As DataSet = Framework.Library.InstanceUtil.ExcuteInstanceMethod(shzZaimuLogic, "GetShzTableIppan", params)
    Dim shohizeiDt As DataTable = shohizeiDs.Tables(TableNameShzBase)
    ' rowCount is captured before InitShzBaseData runs, so the check below still sees 0 after a
    ' blank row has been built. Every branch after this reads Rows(0), so the table must hold a
    ' row from this point on.
    Dim rowCount As Integer = shohizeiDt.Rows.Count
    If rowCount = 0 Then
      '申請書一般空データ作成
      InitShzBaseData(shohizeiDt, subSystemUserContext)

    End If

    Dim shinkokushoYoshiki As String = String.Empty

    ' The form code is recomputed from the month range and the Fudosanchi period info when the
    ' output flag is set or the table started empty. Otherwise the stored code is trusted.
    If isZeigakuOutput OrElse rowCount = 0 Then
      Dim tsuki As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
      Dim shohizeiShinkokushoYoshikiKbn As ZaiShConst.ShinkokushoYoshikiKbn = GetShohizeiShinkokushoYoshiki(fromMonth, toMonth, ZaiFwConst.KiKbn.Fudosanchi, tsuki.GetTsukiInfo(userContext, ZaiFwConst.KiKbn.Fudosanchi))
      ' Sonota and Kanni both map to code "1", so they share the 8% branches below.
      If shohizeiShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Sonota OrElse shohizeiShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kanni Then
        'その他は簡易扱い
        shinkokushoYoshiki = "1"
      Else
        ' The enum's numeric value is implicitly converted into the String code. For example, a
        ' value of 4 becomes "4", which selects Kanni10PerCalc and Honsoku10PerCalc.
        shinkokushoYoshiki = CInt(shohizeiShinkokushoYoshikiKbn)
      End If

      ' Row 0 is edited before any calculator receives shohizeiDt, so the calculators see this
      ' code and FuhyoYoshikiKbn "1".
      shohizeiDt.Rows(0)("ShinkokushoYoshikiKbn") = shinkokushoYoshiki
      shohizeiDt.Rows(0)("FuhyoYoshikiKbn") = "1" '不動産所得

      ' Commits the edits so the row no longer reports them as pending changes.
      shohizeiDt.AcceptChanges()
    Else
      ' A stored code outside "0" to "6" matches no branch below, and both calculation results
      ' then stay Nothing.
      shinkokushoYoshiki = NullReplace.NStr(shohizeiDt.Rows(0)("ShinkokushoYoshikiKbn"))

    End If

    ' The three flags are reset only in output-flag or per-method runs whose processing info did
    ' not come from the sub-system. In every other call, the stored values are left as read.
    If isZeigakuOutput OrElse isKeisanHohoBetsu Then
      If shohizeiSystemUpdateKbn = False Then
        '20160304 keigen 経理処理情報が消費税システムからインポートされたものでない場合、軽減税率5条の1～3の該否について経理委任通知書を基に個別に設定せず、連動制御する0として画面保持することとする。
        shohizeiDt.Rows(0)("KeigenTokurei5_1Kbn") = False
        shohizeiDt.Rows(0)("KeigenTokurei5_2Kbn") = False
        shohizeiDt.Rows(0)("KeigenTokurei5_3Kbn") = False

        shohizeiDt.AcceptChanges()
      End If
    End If

    If isKeisanHohoBetsu Then
      ' Per-method runs always clear this flag on row 0 before the calculators receive the table.
      shohizeiDt.Rows(0)("NiwaritokureiKbn") = False
      shohizeiDt.AcceptChanges()
    End If

    ' The simplified calculator is chosen by code. "0" and "1" use the first
    ' business-classification result. "2" to "6" use the second one. Only code "0" does not pass
    ' shohizeiDt.
    Dim kanniCalcResult As ZaiShKanniCalcData = Nothing

    ' Ordinal string comparison is used, so a code with padding or other characters matches no
    ' branch.
    If shinkokushoYoshiki.Equals("0") Then
      '簡易課税方式による計算
      kanniCalcResult = KanniCalc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, _
                                 fromMonth, toMonth)

    ElseIf shinkokushoYoshiki.Equals("1") Then
      '簡易課税8%主義による計算
      kanniCalcResult = Kanni8PerCalc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, _
                                     fromMonth, toMonth, shohizeiDt)

    ElseIf shinkokushoYoshiki.Equals("2") OrElse shinkokushoYoshiki.Equals("3") Then
      '簡易課税方式(選択)計算
      kanniCalcResult = Kanni6ShuCalc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn, _
                                     fromMonth, toMonth, shohizeiDt)

      ''20110905
    ElseIf "4".Equals(shinkokushoYoshiki) Then
      '簡易課税方式の10%主義による計算
      kanniCalcResult = Kanni10PerCalc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn, _
                                     fromMonth, toMonth, shohizeiDt)

      ''20150106
    ElseIf "5".Equals(shinkokushoYoshiki) Then
      '簡易課税方式のVR030による計算
      kanniCalcResult = KanniVR030Calc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn, _
                                     fromMonth, toMonth, shohizeiDt)

      ''20171101 軽減税率
    ElseIf "6".Equals(shinkokushoYoshiki) Then
      '簡易課税方式のVR051による計算
      kanniCalcResult = KanniVR051Calc(userContext, totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, zaiDivideJudgementData, zaiDivideVR051CalcData, shinkokushoKbn, _
                                     fromMonth, toMonth, shohizeiDt)

    End If

    ' The standard calculator is chosen by the same code. Here "2" pairs with the 8% calculator,
    ' while in the simplified dispatch "2" and "3" share Kanni6ShuCalc. Only code "0" does not
    ' pass shohizeiDt.
    Dim honsokuCalcResult As ZaiShHonsokuCalcData = Nothing

    ' Every branch passes subSystemUserContext, which carries the fiscal-year override when
    ' isKeisanHohoBetsu is set.
    If shinkokushoYoshiki.Equals("0") Then
      '本則課税方式による計算
      honsokuCalcResult = HonsokuCalc(userContext, totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, subSystemUserContext)
    ElseIf shinkokushoYoshiki.Equals("1") OrElse shinkokushoYoshiki.Equals("2") Then
      '本則課税8%主義による計算
      honsokuCalcResult = Honsoku8PerCalc(userContext, totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiDt, subSystemUserContext)
    ElseIf shinkokushoYoshiki.Equals("3") Then
      '本則課税V272による計算
      honsokuCalcResult = HonsokuV272Calc(userContext, totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiDt, subSystemUserContext)

      ' 20110824
    ElseIf "4".Equals(shinkokushoYoshiki) Then
      '本則課税10%主義による計算
      honsokuCalcResult = Honsoku10PerCalc(userContext, totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiDt, subSystemUserContext)

      'VR030追加  20150106
    ElseIf "5".Equals(shinkokushoYoshiki) Then
      '本則課税VR030主義による計算
      honsokuCalcResult = HonsokuVR030Calc(userContext, totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiDt, subSystemUserContext)
      'VR051追加  20171101 軽減税率
    ElseIf "6".Equals(shinkokushoYoshiki) Then
      '本則課税VR051主義による計算
      honsokuCalcResult = HonsokuVR051Calc(userContext, totalShohizeiDenpyoKekkaInfoData, zaiDivideJudgementData, zaiDivideVR051CalcData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiDt, subSystemUserContext)
    End If

    ' Called on every run, after both calculators, and given both results together with the month
    ' range.
    Me.UpdateZenkiZenzenkiShohizeigaku(userContext, totalShohizeiDenpyoKekkaInfoData, honsokuCalcResult, kanniCalcResult, fromMonth, toMonth)

    'System連携フラグON
    If shohizeiSystemUpdateKbn = True Then
      ' Sends both results to the sub-system only when the caller requests linkage. The returned
      ' object is built the same way either way.
      Me.UpdateShohizeiSystem(userContext, honsokuCalcResult, kanniCalcResult)
    End If
    '消費税計算情報データ
    Dim shohizeiCalcInfoData As New Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShShohizeiCalcInfoData
    ' Both results are dereferenced without a check. This requires the code to be one of "0" to
    ' "6" so that both calculators ran. The base data set is taken from the standard result, not
    ' from the shohizeiDs loaded above.
    shohizeiCalcInfoData.ShzBaseDs = honsokuCalcResult.ShzBaseDs
    '簡易課税計算用データ
    shohizeiCalcInfoData.Fhyo5KanniDs = kanniCalcResult.Fhyo5KanniDs
    shohizeiCalcInfoData.ShinkokushoKanniDs = kanniCalcResult.ShinkokushoKanniDs
    '本則計算用データ
    shohizeiCalcInfoData.Fhyo2IppanDs = honsokuCalcResult.Fhyo2IppanDs
    shohizeiCalcInfoData.ShinkokushoIppanDs = honsokuCalcResult.ShinkokushoIppanDs
    '8%主義計算用データ
    shohizeiCalcInfoData.Shz8perFhyo4Ds = kanniCalcResult.Shz8perFhyo4Ds
    shohizeiCalcInfoData.Shz8perFhyo5Ds = kanniCalcResult.Shz8perFhyo5Ds
    shohizeiCalcInfoData.Shz8perFhyo52Ds = kanniCalcResult.Shz8perFhyo52Ds
    shohizeiCalcInfoData.Shz8perShinkokushoKanniDs = kanniCalcResult.Shz8perShinkokushoKanniDs

    ' The 8% standard-form appendices and return come from the standard result. Their simplified
    ' counterparts were copied just above.
    shohizeiCalcInfoData.Shz8perFhyo1Ds = honsokuCalcResult.Shz8perFhyo1Ds
    shohizeiCalcInfoData.Shz8perFhyo2Ds = honsokuCalcResult.Shz8perFhyo2Ds
    shohizeiCalcInfoData.Shz8perFhyo22Ds = honsokuCalcResult.Shz8perFhyo22Ds
    shohizeiCalcInfoData.Shz8perShinkokushoIppanDs = honsokuCalcResult.Shz8perShinkokushoIppanDs

    '簡易課税方式選択計算用データ
    shohizeiCalcInfoData.Shz6ShuFhyo5Ds = kanniCalcResult.Shz6ShuFhyo5Ds
    shohizeiCalcInfoData.Shz6ShuFhyo52Ds = kanniCalcResult.Shz6ShuFhyo52Ds
    shohizeiCalcInfoData.Shz6ShuShinkokushoKanniDs = kanniCalcResult.Shz6ShuShinkokushoKanniDs
    'V272追加データ
    shohizeiCalcInfoData.ShzV272Fhyo1Ds = honsokuCalcResult.ShzV272Fhyo1Ds
    shohizeiCalcInfoData.ShzV272Fhyo2Ds = honsokuCalcResult.ShzV272Fhyo2Ds
    shohizeiCalcInfoData.ShzV272Fhyo22Ds = honsokuCalcResult.ShzV272Fhyo22Ds
    shohizeiCalcInfoData.ShzV272ShinkokushoIppanDs = honsokuCalcResult.ShzV272ShinkokushoIppanDs
    shohizeiCalcInfoData.ShzV272TokuKazeiShiireDs = honsokuCalcResult.ShzV272TokuKazeiShiireDs

    '消費税10%主義データ(20110915)
    shohizeiCalcInfoData.Shz10PerShinkokushoIppanDs = honsokuCalcResult.Shz10PerShinkokushoIppanDs
    shohizeiCalcInfoData.Shz10PerFuhyo11Ds = honsokuCalcResult.Shz10PerFuhyo11Ds
    shohizeiCalcInfoData.Shz10PerFuhyo12Ds = honsokuCalcResult.Shz10PerFuhyo12Ds
    shohizeiCalcInfoData.Shz10PerFuhyo21Ds = honsokuCalcResult.Shz10PerFuhyo21Ds
    shohizeiCalcInfoData.Shz10PerFuhyo22Ds = honsokuCalcResult.Shz10PerFuhyo22Ds

    shohizeiCalcInfoData.Shz10PerShinkokushoKaniDs = kanniCalcResult.Shz10PerShinkokushoKaniDs
    shohizeiCalcInfoData.Shz10PerFuhyo41Ds = kanniCalcResult.Shz10PerFuhyo41Ds
    shohizeiCalcInfoData.Shz10PerFuhyo42Ds = kanniCalcResult.Shz10PerFuhyo42Ds
    shohizeiCalcInfoData.Shz10PerFuhyo51Ds = kanniCalcResult.Shz10PerFuhyo51Ds
    shohizeiCalcInfoData.Shz10PerFuhyo52Ds = kanniCalcResult.Shz10PerFuhyo52Ds

    ' The tax-base and T05 sets for 10% come only from the standard result.
    shohizeiCalcInfoData.Shz10PerKazeihyojunDs = honsokuCalcResult.Shz10PerKazeihyojunDs
    shohizeiCalcInfoData.Shz10PerT05x01xDs = honsokuCalcResult.Shz10PerT05x01xDs
    shohizeiCalcInfoData.Shz10PerT05x02xDs = honsokuCalcResult.Shz10PerT05x02xDs
    shohizeiCalcInfoData.Shz10PerT05x03xDs = honsokuCalcResult.Shz10PerT05x03xDs
    'VR030追加（20150106）
    shohizeiCalcInfoData.ShzVR030Fuhyo13Ds = honsokuCalcResult.ShzVR030Fuhyo13Ds
    shohizeiCalcInfoData.ShzVR030Fuhyo21Ds = honsokuCalcResult.ShzVR030Fuhyo21Ds
    shohizeiCalcInfoData.ShzVR030Fuhyo22Ds = honsokuCalcResult.ShzVR030Fuhyo22Ds
    shohizeiCalcInfoData.ShzVR030Fuhyo23Ds = honsokuCalcResult.ShzVR030Fuhyo23Ds
    shohizeiCalcInfoData.ShzVR030Fuhyo43Ds = kanniCalcResult.ShzVR030Fuhyo43Ds
    shohizeiCalcInfoData.ShzVR030Fuhyo53Ds = kanniCalcResult.ShzVR030Fuhyo53Ds
    'VR051軽減税率追加(20171101)
    shohizeiCalcInfoData.ShzVR051ShinkokushoIppanDs = honsokuCalcResult.ShzVR051ShinkokushoIppanDs
    ' The standard result spells these properties "Fhyo" while the returned object uses "Fuhyo".
    ' Match each pair by name when adding fields.
    shohizeiCalcInfoData.ShzVR051Fuhyo21Ds = honsokuCalcResult.ShzVR051Fhyo21Ds
    shohizeiCalcInfoData.ShzVR051Fuhyo22Ds = honsokuCalcResult.ShzVR051Fhyo22Ds
    shohizeiCalcInfoData.ShzVR051Fuhyo23Ds = honsokuCalcResult.ShzVR051Fhyo23Ds
    shohizeiCalcInfoData.ShzVR051ShinkokushoKaniDs = kanniCalcResult.ShzVR051ShinkokushoKaniDs
    ' The simplified result's Fhyo6Ds is stored under Fhyo6xDs on the returned object.
    shohizeiCalcInfoData.ShzVR051Fhyo6xDs = kanniCalcResult.ShzVR051Fhyo6Ds
    Return shohizeiCalcInfoData

  End Function

#End Region

End Class
