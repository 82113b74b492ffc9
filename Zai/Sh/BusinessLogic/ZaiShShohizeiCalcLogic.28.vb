' Sends computed consumption-tax form data to the separately versioned consumption-tax subsystem,
' stores prior-period tax figures, sums voucher totals by tax category and rate, and seeds default
' rows into empty form tables. UpdateShohizeiSystem reads the form-style code from the first
' base-table row and uses it to pick a set of tables. It merges those tables into DataSets and
' calls a subsystem method by name on an object created at runtime. Each style sends a
' general-taxation update first and a simple-taxation update second. The summing helpers rely on
' DataTable.Compute with filter strings built from the caller's arguments, so their text must be
' valid filter syntax.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "HashTable名の定数"

    '共通 サブシステムID

#End Region

#Region "テーブル物理名"

#Region "T_ShzBaseのグループとM_ShzKeisanKihon"

#End Region


#End Region

#Region "注意"
    '========================================================================
    ' 　　　　　　　　　　　　その他
    '========================================================================
    ' ■ 注意 ■
    ' 　　・　規定シートの名称は、シート名称をそのまま使用し、
    ' 　　　　その後に「Logic」を付加したものとしてください。
    '
    ' 　　【例】　シート名称： 租税公課
    ' 　　　　　　規定シート名： ZeisyukukaLogic
    '
    ' 　　・　規定メソッドの名称は、シート名称をそのまま使用し、
    ' 　　　　その後に「Calc」を付加したものとしてください。
    ' 　　　　なお、明細リストを表示する場合のメソッドの名称は、
    ' 　　　　シート名称をそのまま使用し、その後に「CreateDataSet」を
    ' 　　　　付加したものとしてください。
    '
    ' 　　【例】　シート名称： 租税公課 計算メソッド名：ZeisyukukaCalc
    '　　　　　　　　　　　　　　　　　　　　　 　明細設定用メソッド名：ZeisyukukaCreateDataSet
    '
    ' 　　・　サロゲートペアの文字列については、システムの方で判別ができないため、
    ' 　　　　規定シートでの処理が必要となります。その為、サロゲートペアの操作
    ' 　　　　を行う場合には、以下、関数を利用してください。
    ' 　　　　なお、この関数は共通基盤の中に用意しています。
    '
    ' 　　　　戻り値(文字数)=Library.StringLikeFunctions.GetCharCount（string:文字列）
    ' 　　　　戻り値(Index)=Library.StringLikeFunctions.GetCharIndex（string:文字列,int:開始位置）
    ' 　　　　戻り値(Bln)=Library.StringLikeFunctions.IsSurrogatePare（Char(2):判定文字）
    '========================================================================

#End Region

#Region "属性"
    '========================================================================
    ' 属性		種類				説明
    '========================================================================
    ' 前提		"入力チェック"	[入出力シート対象]	計算を実行するための前提条件を満たしていない明細を定義
    ' 必須		"入力チェック"	[入出力シート対象]	入力必須項目（省略不可）
    ' 明細	    "入力チェック"	[入出力シート対象]	明細の移し、置換項目及び抽出条件として定義
    ' 移	    "出力設定"		[入出力シート対象]	XSLの_TYPEに「MOVABLE」を定義
    ' 置	    "出力設定"		[入出力シート対象]	XSLの_TYPEに「REPLACEABLE」を定義
    ' 用紙IDX     "出力設定"      [入出力シート対象]  明細の帳票定義名(XSL)
    ' 開始形式    "出力設定"      [入出力シート対象]  
    ' 重要    	"表示" 		[入出力シート対象]	描画時の文字色を赤にする
    '========================================================================
#End Region

#Region "[事業者IDシート]"
    '========================================================================
    '　　　　　　　　　　　　[事業者IDシート]
    '========================================================================

#End Region

#Region "[管内シート]"
    '========================================================================
    '　　　　　　　　　　　　[管内シート]
    '========================================================================

#Region "データの取得"
#End Region

#Region "入力項目設定"

#End Region

#Region "計算処理"

    ''' <summary>
    ''' 期中納税額シート計算処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zenkiZenzenkiShohizeigakuData"></param>
    Private Sub UpdateTokiShohizeigaku(ByVal userContext As UserContextData, ByVal zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData)

        ' A new data-access object is created on each call and the reference is cleared at the end
        ' of the method.
        Dim zenkiZenzenkiShohizeigakuDac As New ZaiZenkiZenzenkiShohizeigakuDac()

        ' The lookup uses the office ID, the client's internal ID and the fixed third argument
        ' "1". Its result is used only to decide between update and insert, never as the data to
        ' write.
        Dim selectedZenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData =
            CType(zenkiZenzenkiShohizeigakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "1"), ZaiZenkiZenzenkiShohizeigakuData)

        ' Exactly one existing row takes the update path. Any other count, including zero, takes
        ' the insert path.
        If selectedZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count = 1 Then
            ' The caller's data is written, not the selected rows. The two omitted optional
            ' arguments take their defaults, and the subsystem version and user ID are passed
            ' along with it.
            zenkiZenzenkiShohizeigakuDac.UpdateInfo(zenkiZenzenkiShohizeigakuData, , , userContext.SubSystemVersion, userContext.User.UserID)
        Else
            ' The same arguments as the update, so the saved row carries identical version and
            ' user stamps whichever path runs.
            zenkiZenzenkiShohizeigakuDac.InsertInfo(zenkiZenzenkiShohizeigakuData, , , userContext.SubSystemVersion, userContext.User.UserID)
        End If

        ' Drops the reference to the data-access object before returning.
        zenkiZenzenkiShohizeigakuDac = Nothing

    End Sub

    ''' <summary>
    ''' 消費税システム計算ロジック呼出処理
    ''' </summary>
    Private Function UpdateShohizeiSystem(ByVal UcToDac As UserContextData, ByVal honsokuCalcData As ZaiShHonsokuCalcData, ByVal kanniCalcData As ZaiShKanniCalcData) As Boolean
        ' The helper object supplies both the context copy and the subsystem context, and it is
        ' released in the cleanup block at the end.
        Dim sKomonsakiLogic As New FwkKomonsakiUtilLogic
        ' Later steps work on the object returned by Copy2NewUserContext rather than on UcToDac.
        ' UcToDac is still used directly for the client lookup in the fallback branch.
        Dim subsystemUcToDac As UserContextData = sKomonsakiLogic.Copy2NewUserContext(UcToDac)
        ' The subsystem context is built for SubSystemIDShz. Its SubSystemVersion decides which
        ' assembly is loaded next, and it is the first argument of every subsystem call below.
        subsystemUcToDac = sKomonsakiLogic.GetSubSystemUserContext(subsystemUcToDac, subsystemUcToDac.Komonsaki.NaibuID, SubSystemIDShz) '消費税側のユーザーコンテキスト生成

        'Zai側の税区分クリア処理は消費税計算ロジックで行っているため、Zai側でのクリア処理は不要
        Dim svrClassName As String = String.Format("Shz.BusinessLogic{0}.dll", subsystemUcToDac.SubSystemVersion)

        ' The assembly name comes from the subsystem version, e.g. version "28" gives
        ' "Shz.BusinessLogic28.dll". Every later update is invoked on this object by method-name
        ' string, so a misspelled or removed method fails only at runtime.
        Dim objShzZaimulogic As Object = InstanceUtil.CreateInstance(svrClassName, "ShzZaimuLogic", New Object() {})

        ' The base table must have at least one row, because Rows(0) is read directly. The value
        ' goes through NullReplace.NStr and then picks one of the branches below by exact string
        ' comparison.
        Dim sShinkokushoYoshikiKbn As String = NullReplace.NStr(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase).Rows(0).Item("ShinkokushoYoshikiKbn"))                                    '消費税：申告書様式区分取得

#Region "DataSetへのテーブルマージ"

        ' Each branch reuses shzDs for the general update and then replaces it with a fresh
        ' DataSet for the simple update.
        Dim shzDs As New DataSet
        Dim shzIppanUpdateData As DataSet
        Dim shzKanniUpdateData As DataSet
        ' Used only in the fallback branch, where the subsystem method name is looked up from the
        ' form-style code instead of being fixed.
        Dim updateMethodMei As String

#Region "DataSetへのテーブルマージ"


        ' The base table is merged first, and it is merged again into every second DataSet, so
        ' each subsystem call receives the base row together with its forms.
        shzDs.Merge(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase))

        ' Code "0" sends the older general forms (appendix 2 and the general return), then the
        ' simple-taxation appendix 5 and return.
        If sShinkokushoYoshikiKbn.Equals("0") Then
            '消費税訂正申告で一般用が選択されている場合
            shzDs.Merge(honsokuCalcData.Fhyo2IppanDs.Tables("T_ShzFhyo2Ippan"))                                    '一般消費税訂正申告書
            shzDs.Merge(honsokuCalcData.ShinkokushoIppanDs.Tables("T_ShzShinkokushoIppan"))                        '一般消費税訂正申告書関連
            ' The subsystem receives the subsystem context and the merged DataSet, and it writes
            ' the tables on its side.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShzTableIppan", New Object() {subsystemUcToDac, shzDs})  '内部で各表の表データに更新
            ' The DataSet is dropped so the general tables are not sent again with the
            ' simple-taxation call.
            shzDs = Nothing

            shzDs = New DataSet
            ' A second copy of the base table goes into the new DataSet, because the simple call
            ' also needs the base row.
            shzDs.Merge(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase))
            shzDs.Merge(kanniCalcData.Fhyo5KanniDs.Tables("T_ShzFhyo5Kani"))                                       '簡易課税用表５
            shzDs.Merge(kanniCalcData.ShinkokushoKanniDs.Tables("T_ShzShinkokushoKani"))                           '簡易消費税申告書
            ' The simple-taxation update always runs after the general one within the same branch.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShzTableKani", New Object() {subsystemUcToDac, shzDs})   '内部で各表の表データに更新

        ElseIf sShinkokushoYoshikiKbn.Equals("1") Then
            ' Code "1" sends the 8%-form tables: appendices 1, 2 and 2-2 plus the related general
            ' table.
            shzDs.Merge(honsokuCalcData.Shz8perFhyo1Ds.Tables("T_Shz8perFhyo1Ippan"))                               '８％用付表１_一般
            shzDs.Merge(honsokuCalcData.Shz8perFhyo2Ds.Tables("T_Shz8perFhyo2Ippan"))                             '８％用付表２_一般
            shzDs.Merge(honsokuCalcData.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan"))                           '８％用付表２
            shzDs.Merge(honsokuCalcData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan"))             '８％用付表関連
            ' The 8% general-table method is shared with code "2". Branches "1" and "2" differ
            ' only in their simple-taxation tables.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShz8PerTableIppan", New Object() {subsystemUcToDac, shzDs}) '内部で各表の表データに更新
            shzDs = Nothing

            shzDs = New DataSet
            shzDs.Merge(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase))
            ' For code "1", the simple side uses the 8% appendix 4, appendix 5, appendix 5-2 and
            ' the simple return tables.
            shzDs.Merge(kanniCalcData.Shz8perFhyo4Ds.Tables(TableNameShz8perFuhyo4))                               'T_Shz8perFhyo4Kani
            shzDs.Merge(kanniCalcData.Shz8perFhyo5Ds.Tables(TableNameShz8PerFuhyo5))                               'T_Shz8perFhyo5Kani
            shzDs.Merge(kanniCalcData.Shz8perFhyo52Ds.Tables(TableNameShz8perFuhyo5_2))                            'T_Shz8perFhyo5_2Kani
            shzDs.Merge(kanniCalcData.Shz8perShinkokushoKanniDs.Tables(TableNameShz8perShinkokushoKanni))          'T_Shz8perShinkokushoKani
            ' The method name here must match the table set merged above, because the subsystem
            ' reads the tables by name from the DataSet.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShz8PerTableKani", New Object() {subsystemUcToDac, shzDs})   '内部で各表の表データに更新

        ElseIf sShinkokushoYoshikiKbn.Equals("2") Then
            ' Code "2" sends the same general tables as code "1".
            shzDs.Merge(honsokuCalcData.Shz8perFhyo1Ds.Tables("T_Shz8perFhyo1Ippan"))                               '８％用付表１_一般
            shzDs.Merge(honsokuCalcData.Shz8perFhyo2Ds.Tables("T_Shz8perFhyo2Ippan"))                             '８％用付表２_一般
            shzDs.Merge(honsokuCalcData.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan"))                           '８％用付表２
            shzDs.Merge(honsokuCalcData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan"))             '８％用付表関連
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShz8PerTableIppan", New Object() {subsystemUcToDac, shzDs}) '内部で各表の表データに更新
            shzDs = Nothing

            shzDs = New DataSet
            shzDs.Merge(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase))
            shzDs.Merge(kanniCalcData.Shz8perFhyo4Ds.Tables(TableNameShz8perFuhyo4))                               'T_Shz8perFhyo4Kani
            ' For code "2", the simple side uses the six-category appendix 5 tables while keeping
            ' the 8% appendix 4.
            shzDs.Merge(kanniCalcData.Shz6ShuFhyo5Ds.Tables(TableNameShz6ShuFuhyo5))                               'T_Shz6ShuFhyo5Kani
            shzDs.Merge(kanniCalcData.Shz6ShuFhyo52Ds.Tables(TableNameShz6ShuFuhyo5_2))                            'T_Shz6ShuFhyo5_2Kani
            shzDs.Merge(kanniCalcData.Shz6ShuShinkokushoKanniDs.Tables(TableNameShz6ShuShinkokushoKanni))          'T_Shz6ShuShinkokushoKani
            ' The six-category simple method is shared with code "3".
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShz6ShuTableKani", New Object() {subsystemUcToDac, shzDs})    '内部で各表の表データに更新

        ElseIf sShinkokushoYoshikiKbn.Equals("3") Then
            ' Code "3" sends the version 27.2 general tables. These add the
            ' purchases-from-qualified-invoice-issuers table to the appendix and return tables.
            shzDs.Merge(honsokuCalcData.ShzV272Fhyo1Ds.Tables(TableNameShzV272Fhyo1Ippan))                                               '(Ver.27.2用)消費税申告書付表１_一般用
            shzDs.Merge(honsokuCalcData.ShzV272Fhyo2Ds.Tables(TableNameShzV272Fhyo2Ippan))                                               '(Ver.27.2用)消費税申告書付表２_一般用
            shzDs.Merge(honsokuCalcData.ShzV272Fhyo22Ds.Tables(TableNameShzV272Fhyo2_2Ippan))                                           '(Ver.27.2用)消費税申告書付表２－２_一般用
            shzDs.Merge(honsokuCalcData.ShzV272ShinkokushoIppanDs.Tables(TableNameShzV272ShinkokushoIppan))                             '(Ver.27.2用)消費税申告書_一般用
            shzDs.Merge(honsokuCalcData.ShzV272TokuKazeiShiireDs.Tables(TableNameShzV272TokuKazeiShiire))                               '(Ver.27.2用)消費税申告書用データ_適格請求書発行事業者のみ課税仕入れ
            ' This general method exists only for this branch. The simple side below repeats the
            ' code "2" table set.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShzV272TableIppan", New Object() {subsystemUcToDac, shzDs})
            shzDs = Nothing

            shzDs = New DataSet
            shzDs.Merge(honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase))
            ' The simple tables and method for code "3" are identical to those for code "2".
            shzDs.Merge(kanniCalcData.Shz8perFhyo4Ds.Tables(TableNameShz8perFuhyo4))                               'T_Shz8perFhyo4Kani
            shzDs.Merge(kanniCalcData.Shz6ShuFhyo5Ds.Tables(TableNameShz6ShuFuhyo5))                               'T_Shz6ShuFhyo5Kani
            shzDs.Merge(kanniCalcData.Shz6ShuFhyo52Ds.Tables(TableNameShz6ShuFuhyo5_2))                            'T_Shz6ShuFhyo5_2Kani
            shzDs.Merge(kanniCalcData.Shz6ShuShinkokushoKanniDs.Tables(TableNameShz6ShuShinkokushoKanni))          'T_Shz6ShuShinkokushoKani
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, "SetShz6ShuTableKani", New Object() {subsystemUcToDac, shzDs})

        Else

            ' Any other code, including an unrecognized one, lands here. The method name is
            ' resolved from the code rather than fixed.
            updateMethodMei = GetShzShohizeiUpdateMethodNameHonsoku(sShinkokushoYoshikiKbn)              '消費税表示判定フラグ設定(一般)

            ' The general update DataSet is built from the code and the general calculation data
            ' by a helper.
            shzIppanUpdateData = CreateShzShohizeiUpdateDataHonsoku(sShinkokushoYoshikiKbn, honsokuCalcData)

            ' The general update is sent before the simple data is prepared, so the Fhyo6 copy
            ' below cannot affect it.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, updateMethodMei, New Object() {subsystemUcToDac, shzIppanUpdateData})   '内部で各表の表データに更新
            shzIppanUpdateData = Nothing

            '消費税課税区分が"1"以外の場合
            Dim komonsakiKanriData As New CmmKomonsakiInfoDac
            ' The client record is read with the original context. Its first row is read by index,
            ' so the lookup must return at least one row.
            Dim selectedKomonsakiData As CmmKomonsakiInfoData = CType(komonsakiKanriData.SelectInfo(UcToDac.JimushoID, UcToDac.Komonsaki.NaibuID), CmmKomonsakiInfoData)
            komonsakiKanriData = Nothing

            ' When KazeiKbn is anything other than "1", the general side's Fhyo6 DataSet is placed
            ' on the caller's kanniCalcData before the simple data is built. The caller's object
            ' is therefore changed.
            If selectedKomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn <> "1" Then
                kanniCalcData.ShzVR051Fhyo6Ds = honsokuCalcData.ShzVR051Fhyo6xDs                                                             '消費税用表６
            End If

            updateMethodMei = GetShzShohizeiUpdateMethodNameKani(sShinkokushoYoshikiKbn)              '消費税表示判定フラグ設定(簡易)

            ' Unlike the general builder, this one receives the base table itself rather than the
            ' whole calculation data, plus the simple-taxation data.
            shzKanniUpdateData = CreateShzShohizeiUpdateDataKani(sShinkokushoYoshikiKbn, honsokuCalcData.ShzBaseDs.Tables(TableNameShzBase), kanniCalcData)

            ' The simple update follows the same name-based call pattern as the general one.
            InstanceUtil.ExcuteInstanceMethod(objShzZaimulogic, updateMethodMei, New Object() {subsystemUcToDac, shzKanniUpdateData})
            shzKanniUpdateData = Nothing

        End If
#End Region


#End Region



#Region "クラスの一括削除"
        ' Both objects created in this method are released before it returns.
        sKomonsakiLogic = Nothing
        objShzZaimulogic = Nothing
#End Region

        ' The method returns True on every path that completes. Failures surface only as
        ' exceptions from the data reads or the subsystem calls.
        Return True
    End Function

    ''' <summary>
    ''' 指定の税率に応じた税区分を取得します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zeiritsuData"></param>
    ''' <param name="zeiritsu"></param>
    ''' <param name="isReducedTax"></param>
    ''' <returns></returns>
    Private Function GetZeiritsuKbn(ByVal userContext As UserContextData,
                               ByVal zeiritsuData As ZaiZeiritsuData,
                               ByVal zeiritsu As Decimal,
                               Optional ByVal isReducedTax As Boolean = False) As String

        '適用税率
        Dim zeiritsuRows As ZaiZeiritsuData.M_ZaiZeiritsuRow() = CType(zeiritsuData.M_ZaiZeiritsu.Select(
                String.Format("Zeiritsu = {0} AND ZeiritsuTekiyoKikanFrom <= '{1}' AND '{1}' <= ZeiritsuTekiyoKikanTo AND IsReducedTax = {2}",
                              zeiritsu,
                              userContext.Komonsaki.ToJigyoNendo.ToString("yyyy/MM/dd"),
                              If(isReducedTax, "1", "0"))),
                              ZaiZeiritsuData.M_ZaiZeiritsuRow())

        ' The filter matches the rate, a period that contains the client's fiscal-year end
        ' formatted as yyyy/MM/dd, and the reduced-rate flag as 1 or 0. With rate 8 and
        ' isReducedTax True, the last clause reads IsReducedTax = 1. The fixed-width date text
        ' lets the string comparison order dates correctly.
        If 0 < zeiritsuRows.Length Then
            ' When several rows match, the first one returned by Select is used.
            Return zeiritsuRows(0).ZeiritsuKbn
        Else
            ' "-1" tells the caller that no tax-rate row matched.
            Return "-1"
        End If

    End Function

#Region "怜悧コンバート用のリクエストオブジェクト生成後"
    ''' <summary>
    ''' [消費税仮払金額・消費税未払金額・期末残高・期首残高　取得]
    ''' </summary>
    ''' <param name="totalShohizeiDenpyoKekka"></param>
    ''' <param name="columnName"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    Private Function TotalShohizeiDenpyoCalc(ByVal totalShohizeiDenpyoKekka As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                             ByVal columnName As String,
                                             ByVal kazeiKbn As String,
                                             ByVal zeiritsuKbn As String) As Decimal

        ' kazeiKbn is placed as-is inside IN(...), so callers pass a comma-separated list such as
        ' "1,2". zeiritsuKbn is unquoted here, whereas DenpyoCalcMap quotes it.
        Dim filterQuery As String = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = {1}",
                                                  kazeiKbn,
                                                  zeiritsuKbn)

        ' Sums the named column over the filtered rows. When no row matches, Compute returns
        ' DBNull, which NullReplace.NDec converts to a Decimal.
        Return NullReplace.NDec(totalShohizeiDenpyoKekka.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute(String.Format("Sum({0})",
                                                                                                                 columnName),
                                                                                                        filterQuery))
    End Function

    ''' <summary>
    ''' Each comma-separated entry in kazeiKbn is a tax-category code with one extra trailing
    ''' character. That character is the key into shukeiColumnNames that picks which column to sum
    ''' for that code.
    ''' </summary>
    Private Function DenpyoCalcMap(ByVal totalShohizeiDenpyoKekka As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                             ByVal kazeiKbn As String,
                                             ByVal zeiritsuKbn As String) As Decimal

        Dim filterQuery As String
        Dim kazeiKbnDai As String
        Dim kazeiKbnCode As String
        Dim retVal As Decimal = Decimal.Zero

        '890欄,880欄合計
        For Each shukeiCode As String In kazeiKbn.Split(","c)
            ' For the entry "1012", the code is "101". An empty entry, as from a trailing comma,
            ' makes Substring receive a negative length and throw.
            kazeiKbnCode = shukeiCode.Substring(0, shukeiCode.Length - 1)
            ' For the entry "1012", the key is "2", the last single character.
            kazeiKbnDai = shukeiCode.Substring(shukeiCode.Length - 1, 1)

            ' KazeiKbn is compared unquoted and ZeiritsuKbn as a quoted string, so the category
            ' code must be numeric text.
            filterQuery = String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'",
                                        kazeiKbnCode,
                                        zeiritsuKbn)

            ' Each entry's sum, passed through NDec, is added to the running total. Different
            ' entries can therefore sum different columns into one result.
            retVal = retVal + NullReplace.NDec(totalShohizeiDenpyoKekka.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute(
                                                       String.Format("Sum({0})", shukeiColumnNames(kazeiKbnDai)),
                                                       filterQuery))
        Next

        ' The total over all entries is returned. An input that yields no rows gives the starting
        ' value of zero.
        Return retVal

    End Function

    ''' <summary>
    ''' [消費税仮払金額・消費税未払金額・期末残高・期首残高　取得]
    ''' </summary>
    ''' <param name="totalShohizeiDenpyoKekka"></param>
    ''' <param name="columnName"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <returns></returns>
    Private Function TotalShohizeiDenpyoCalcAll(ByVal totalShohizeiDenpyoKekka As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                             ByVal columnName As String,
                                             ByVal kazeiKbn As String) As Decimal

        ' The same as TotalShohizeiDenpyoCalc but with no tax-rate condition, so rows of every
        ' rate for the listed categories are included.
        Dim filterQuery As String = String.Format("KazeiKbn IN ({0})",
                                                  kazeiKbn)

        ' Sums the named column over all filtered rows. A DBNull result from no matches goes
        ' through NDec.
        Return NullReplace.NDec(totalShohizeiDenpyoKekka.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute(String.Format("Sum({0})",
                                                                                                                 columnName),
                                                                                                        filterQuery))
    End Function

#End Region

#End Region

#Region "未入力時初期値設定"
    ''' <summary>
    ''' 消費税課税売上の初期値設定
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kaniData"></param>
    Private Sub InitShzKanniData(ByVal userContext As UserContextData, ByVal kaniData As DataSet)

        'T_ShzKazeiUriage
        If kaniData.Tables("T_ShzKazeiUriage").Rows.Count = 0 Then
            ' A default row is built only when the table is empty, so existing input is never
            ' overwritten. The row carries the office and client keys, and every amount flag is
            ' set to False.
            Dim row As DataRow = kaniData.Tables("T_ShzKazeiUriage").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("KazeiUriageKingaku1Kbn") = False
            row("KazeiUriageKingaku2Kbn") = False
            row("KazeiUriageKingaku4Kbn") = False
            row("KazeiUriageKingaku5Kbn") = False
            row("KazeiUriageKingaku7Kbn") = False
            row("KazeiUriageKingaku8Kbn") = False

            ' Once the row is added, later code that reads the table's first row always finds one.
            kaniData.Tables("T_ShzKazeiUriage").Rows.Add(row)

        End If

        'T_ShzFhyo5Kani
        If kaniData.Tables("T_ShzFhyo5Kani").Rows.Count = 0 Then
            ' The simple appendix 5 defaults set every listed amount, rate and calculation flag to
            ' False, including the selection flag for item 30.
            Dim row As DataRow = kaniData.Tables("T_ShzFhyo5Kani").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("Fhyo5Kingaku1Kbn") = False
            row("Fhyo5KazeiUriage6Kbn") = False
            row("Fhyo5UriageRate7Kbn") = False
            row("Fhyo5UriageRate8Kbn") = False
            row("Fhyo5UriageRate9Kbn") = False
            row("Fhyo5UriageRate10Kbn") = False
            row("Fhyo5UriageRate11Kbn") = False
            row("Fhyo5Sanshutsu18Kbn") = False
            row("Fhyo5Sanshutsu19Kbn") = False
            row("Fhyo5Sanshutsu20Kbn") = False
            row("Fhyo5Sanshutsu21Kbn") = False
            row("Fhyo5Sanshutsu22Kbn") = False
            row("Fhyo5Sanshutsu23Kbn") = False
            row("Fhyo5Sanshutsu24Kbn") = False
            row("Fhyo5Sanshutsu25Kbn") = False
            row("Fhyo5Sanshutsu26Kbn") = False
            row("Fhyo5Sanshutsu27Kbn") = False
            row("Fhyo5Sanshutsu28Kbn") = False
            row("Fhyo5Sanshutsu29Kbn") = False
            row("Fhyo5Sanshutsu30SelectKbn") = False
            row("Fhyo5Sanshutsu30Kbn") = False

            ' Each table is checked on its own, so a DataSet with some tables filled gets defaults
            ' only in the empty ones.
            kaniData.Tables("T_ShzFhyo5Kani").Rows.Add(row)

        End If

        'T_ShzShinkokushoKani
        If kaniData.Tables("T_ShzShinkokushoKani").Rows.Count = 0 Then
            ' In the simple return defaults, ShinkokushoSofuKbn is True and ShinkokushoKbn is "1".
            ' Every other listed column is False.
            Dim row As DataRow = kaniData.Tables("T_ShzShinkokushoKani").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("ShinkokushoSofuKbn") = True
            row("ZeimuShochoNameKbn") = False
            row("NozeichiAddressKbn") = False
            row("YagoFuriganaKbn") = False
            row("YagoKbn") = False
            row("DaihyoshaFuriganaKbn") = False
            row("DaihyoshaNameKbn") = False
            row("KeiriTantoshaNameKbn") = False
            row("ShinkokushoKbn") = "1"
            row("KaniKingaku1Kbn") = False
            row("KaniKingaku2Kbn") = False
            row("KaniKingaku3Kbn") = False
            row("KaniKingaku4Kbn") = False
            row("KaniKingaku5Kbn") = False
            row("KaniKingaku15Kbn") = False
            row("KappuKijunYuko") = False
            row("KappuKijunMuko") = False
            row("NobebaraiKijunYuko") = False
            row("NobebaraiKijunMuko") = False
            row("KojiShinkoKijunYuko") = False
            row("KojiShinkoKijunMuko") = False
            row("GenkinShugiYuko") = False
            row("GenkinShugiMuko") = False
            row("TokureiYuko") = False
            row("TokureiMuko") = False
            row("KazeiUriage1RateKbn") = False
            row("KazeiUriage2RateKbn") = False
            row("KazeiUriage3RateKbn") = False
            row("KazeiUriage4RateKbn") = False
            row("KazeiUriage5RateKbn") = False
            row("KazeiUriagekeiKbn") = False
            row("TokureitekiyoYuko") = False
            row("TokureitekiyoMuko") = False
            row("ShitenNameKbn") = False
            row("KozaBangoKbn") = False

            ' The table names must exist in the DataSet. A missing table returns Nothing from
            ' Tables(), and calling Rows on it throws.
            kaniData.Tables("T_ShzShinkokushoKani").Rows.Add(row)

        End If

    End Sub

    ''' <summary>
    ''' 消費税課税仕入の初期値設定
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ippanData"></param>
    Private Sub InitShzIppanData(ByVal userContext As UserContextData, ByVal ippanData As DataSet)

        'T_ShzKazeiUriage
        If ippanData.Tables("T_ShzKazeiUriage").Rows.Count = 0 Then
            ' This is the same sales-table default row as in InitShzKanniData, so both paths start
            ' from identical sales flags.
            Dim row As DataRow = ippanData.Tables("T_ShzKazeiUriage").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("KazeiUriageKingaku1Kbn") = False
            row("KazeiUriageKingaku2Kbn") = False
            row("KazeiUriageKingaku4Kbn") = False
            row("KazeiUriageKingaku5Kbn") = False
            row("KazeiUriageKingaku7Kbn") = False
            row("KazeiUriageKingaku8Kbn") = False

            ippanData.Tables("T_ShzKazeiUriage").Rows.Add(row)

        End If

        'T_ShzKazeiShiire
        If ippanData.Tables("T_ShzKazeiShiire").Rows.Count = 0 Then
            ' The taxable-purchases table exists only on the general side. Its default row sets
            ' each listed purchase amount flag to False.
            Dim row As DataRow = ippanData.Tables("T_ShzKazeiShiire").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("KazeiShiireKingaku1Kbn") = False
            row("KazeiShiireKingaku2Kbn") = False
            row("KazeiShiireKingaku4Kbn") = False
            row("KazeiShiireKingaku5Kbn") = False
            row("KazeiShiireKingaku7Kbn") = False
            row("KazeiShiireKingaku8Kbn") = False

            ippanData.Tables("T_ShzKazeiShiire").Rows.Add(row)

        End If

        'T_ShzFhyo2Ippan
        If ippanData.Tables("T_ShzFhyo2Ippan").Rows.Count = 0 Then
            ' The general appendix 2 default sets its amount and taxable-sales-ratio flags to
            ' False.
            Dim row As DataRow = ippanData.Tables("T_ShzFhyo2Ippan").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("Fhyo2Kingaku1Kbn") = False
            row("KazeiUriageRateKbn") = False
            row("Fhyo2Kingaku8Kbn") = False
            row("Fhyo2Kingaku9Kbn") = False

            ippanData.Tables("T_ShzFhyo2Ippan").Rows.Add(row)

        End If

        'T_ShzShinkokushoIppan
        If ippanData.Tables("T_ShzShinkokushoIppan").Rows.Count = 0 Then
            ' The general return defaults mirror the simple return: ShinkokushoSofuKbn is True and
            ' ShinkokushoKbn is "1". The general amount flags differ from the simple ones.
            Dim row As DataRow = ippanData.Tables("T_ShzShinkokushoIppan").NewRow()
            row("JimushoID") = userContext.JimushoID
            row("NaibuID") = userContext.Komonsaki.NaibuID
            row("ShinkokushoSofuKbn") = True
            row("ZeimuShochoNameKbn") = False
            row("NozeichiAddressKbn") = False
            row("YagoFuriganaKbn") = False
            row("YagoKbn") = False
            row("DaihyoshaFuriganaKbn") = False
            row("DaihyoshaNameKbn") = False
            row("KeiriTantoshaNameKbn") = False
            row("ShinkokushoKbn") = "1"
            row("IppanKingaku1Kbn") = False
            row("IppanKingaku2Kbn") = False
            row("IppanKingaku3Kbn") = False
            row("IppanKingaku4Kbn") = False
            row("IppanKingaku15Kbn") = False
            row("IppanKingaku16Kbn") = False
            row("KappuKijunYuko") = False
            row("KappuKijunMuko") = False
            row("NobebaraiKijunYuko") = False
            row("NobebaraiKijunMuko") = False
            row("KojiShinkoKijunYuko") = False
            row("KojiShinkoKijunMuko") = False
            row("GenkinShugiYuko") = False
            row("GenkinShugiMuko") = False
            row("TokureiYuko") = False
            row("TokureiMuko") = False
            row("ShitenNameKbn") = False
            row("KozaBangoKbn") = False

            ' Adding the row in place changes the caller's DataSet directly, and nothing is
            ' returned.
            ippanData.Tables("T_ShzShinkokushoIppan").Rows.Add(row)

        End If

    End Sub

#End Region

#End Region

End Class
