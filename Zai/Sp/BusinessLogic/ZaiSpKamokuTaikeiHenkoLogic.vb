' Switches a client to another account system in one pass. A single result data-access object
' loads the current accounts, the template accounts of the new system, the element data and the
' basic info. The template rows are then edited in memory, and everything goes back to the same
' object in one UpdateData call. Values from the current accounts are carried onto the matching
' template rows by account internal ID, and the reset flags decide which groups of values keep
' their template contents. After that, the basic-info row is pointed at the new system, and a
' history row is built for each account whose use category, code or display name has changed. All
' edits must be made before UpdateData, which also receives the history data.
Imports System
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 科目体系変更ロジック
''' </summary>
Public Class ZaiSpKamokuTaikeiHenkoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Index of the single basic-info row that receives the new account-system values.
    ''' </summary>
    Private Const TargetRowNo As Integer = 0

    ''' <summary>
    ''' Use category written to manufacturing-cost accounts when manufacturing cost is switched off.
    ''' The history step tests the same "0" to record a deletion.
    ''' </summary>
    Private Const Unuse As String = "0"

#Region "科目体系変更処理"

    '-------------------------------------------------------------------------------
    '　機能：科目体系変更処理
    '　詳細：画面にて入力された科目体系内部ID、科目体系サブID、科目体系名をもとに
    '　　　：ベーシック情報マスタ、勘定科目マスタの更新と履歴マスタの作成を行う
    '　引数：UserContext ユーザコンテキスト
    '       ：KamokuTaikeiNaibuID 科目体系内部ID
    '　　　：KamokuTaikeiSubID 科目体系サブID
    '　　　：KamokuTaikeiName 科目体系名
    '　　　：KamokuCodeKbn 科目コード再設定区分
    '　　　：KamokuNameKbn 科目名称再設定区分
    '　　　：ShohizeiKbn 消費税再設定区分
    '　　　：ShutsuryokuKbn 合計転記区分
    '　　　：UchiwakeKbn 内訳表示区分
    '　　　：RensoKbn 連想表示区分
    '　　　：SeizoKbn 製造原価使用区分
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Public Sub KamokuTaikeiHenko(ByVal userContext As UserContextData, _
                                 ByVal kamokuTaikeiNaibuID As Integer, _
                                 ByVal kamokuTaikeiSubID As Integer, _
                                 ByVal kamokuTaikeiName As String, _
                                 ByVal kamokuCodeKbn As Boolean, _
                                 ByVal kamokuNameKbn As Boolean, _
                                 ByVal shohizeiKbn As Boolean, _
                                 ByVal shutsuryokuKbn As Boolean, _
                                 ByVal uchiwakeKbn As Boolean, _
                                 ByVal rensoKbn As Boolean, _
                                 ByVal seizoKbn As Boolean)

        ' Holds the template rows found for the current account in each pass. The filter is on
        ' KamokuNaibuID, and only the first match is edited.
        Dim KamokuRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        'データアクセスオブジェクトの生成
        Dim kamokuTaikeiHenkoResultDac As New ZaiSpKamokuTaikeiHenkoResultDac()


        '結果データセットの生成
        Dim kamokuTaikeiHenkoResultData As ZaiSpKamokuTaikeiHenkoResultData = kamokuTaikeiHenkoResultDac.GetData(userContext, kamokuTaikeiNaibuID, shutsuryokuKbn, uchiwakeKbn, rensoKbn)

        ' 要素識別マスタ(要素区分)の取得
        Dim yosoKbn As String = kamokuTaikeiHenkoResultData.YosoShikibetsu.M_ZaiYosoShikibetsu(0).YosoKbn


        ' 各テーブルの要素取得
        For Each targetRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kamokuTaikeiHenkoResultData.KanjoKamoku.M_ZaiKanjoKamoku

            '勘定科目マスタの該当勘定科目の更新
            '**********************
            KamokuRows = CType(kamokuTaikeiHenkoResultData.KanjoKamokuGenpon.M_ZaiKanjoKamoku. _
                             Select(String.Format("KamokuNaibuID = {0}", targetRow.KamokuNaibuID)), _
                             ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' A current account with no template counterpart in the new system is skipped. A
            ' template row with no current counterpart keeps its template values.
            If 0 < KamokuRows.Length Then
                ' The flags set first (total transfer, guide display, sub-account, department,
                ' project use and similar) are carried over from the current account whatever
                ' reset options were chosen.
                With KamokuRows(0)

                    '合計転記区分
                    .GokeiTenkiKbn = targetRow.GokeiTenkiKbn

                    'ガイド表示区分
                    .GuideDispKbn = targetRow.GuideDispKbn

                    '主要項目変更区分
                    .ShuyoChangeKbn = targetRow.ShuyoChangeKbn

                    '補助科目使用区分
                    .HojoShiyoKbn = targetRow.HojoShiyoKbn

                    'スペース補助使用区分
                    .SpaceHojoShiyoKbn = targetRow.SpaceHojoShiyoKbn

                    '部門管理使用区分
                    .BumonShiyoKbn = targetRow.BumonShiyoKbn

                    '補助科目名称転記区分
                    .HojoNameTenkiKbn = targetRow.HojoNameTenkiKbn

                    '補助科目明細出力区分
                    .HojoMeisaiOutputKbn = targetRow.HojoMeisaiOutputKbn

                    'プロジェクト使用区分
                    .ProjectShiyoKbn = targetRow.ProjectShiyoKbn

                    '科目コード
                    If kamokuCodeKbn = False Then
                        ' The reset parameters act when True, and False keeps the client's current
                        ' values. For example, with kamokuCodeKbn False a current code of 111
                        ' replaces the template's 110, while True leaves 110.
                        .KamokuCode = targetRow.KamokuCode
                        .KamokuCodeChar = targetRow.KamokuCodeChar
                    End If

                    '科目名称
                    If kamokuNameKbn = False Then
                        ' Name, display name and reading are kept or reset as one group. With
                        ' kamokuNameKbn True, all three keep the template's values.
                        .KamokuName = targetRow.KamokuName
                        .HyojiName = targetRow.HyojiName
                        .Furigana = targetRow.Furigana
                    End If

                    '消費税情報
                    If shohizeiKbn = False Then
                        ' Likewise, all five tax settings are taken from the current account only
                        ' when shohizeiKbn is False.
                        .KazeiKbn = targetRow.KazeiKbn
                        .ZeirituKbn = targetRow.ZeirituKbn
                        .ZeiritsuHenkoKbn = targetRow.ZeiritsuHenkoKbn
                        .InputKbn = targetRow.InputKbn
                        .SeikyuKbn = targetRow.SeikyuKbn

                    End If

                    '製造原価使用
                    If .YosoKbn.StartsWith(yosoKbn) = True Then
                        '製造原価使用区分がTrueの場合は科目マスタをコピー 
                        'False の場合は初期値をセット
                        If seizoKbn = True Then
                            ' SeizogenkaShiyoKbn still holds the client's previous setting here,
                            ' because the basic-info row is overwritten only after this loop.
                            ' Moving that update earlier would change the result of this test.
                            If kamokuTaikeiHenkoResultData.BasicInfoData.M_ZaiBasicInfo(0).SeizogenkaShiyoKbn = True Then
                                ' When manufacturing cost is used both before and after the
                                ' change, the current use category is kept. When it was off before
                                ' and is now switched on, the template's use category stays.
                                .ShiyoKbn = targetRow.ShiyoKbn
                            End If
                        Else
                            ' Switching manufacturing cost off marks each matched
                            ' manufacturing-cost account as unused. The history step then records
                            ' a deletion for any of these that were in use.
                            .ShiyoKbn = Unuse
                        End If
                    Else
                        ' Accounts outside the manufacturing-cost prefix take the current use
                        ' category whatever seizoKbn is.
                        .ShiyoKbn = targetRow.ShiyoKbn

                    End If


                End With
            End If
        Next

        '区分変更区分の更新
        If kamokuTaikeiHenkoResultData.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then

            ' Collects the element categories found for up to three element keys into a quoted,
            ' comma-separated list for a DataTable IN filter.
            Dim strYosoKubun As New StringBuilder
            '要素識別マスタ(要素区分)の取得
            Dim yosoShikibetsu1 As ZaiYosoShikibetsuData
            yosoShikibetsu1 = CType(New ZaiYosoShikibetsuDac().SelectInfoByKamoku(userContext.JimushoID, _
                                                                 "MiseiKojiShisyutsukin", _
                                                                 Nothing, _
                                                                 Nothing, 0), ZaiYosoShikibetsuData)

            Dim yosoShikibetsu2 As ZaiYosoShikibetsuData
            yosoShikibetsu2 = CType(New ZaiYosoShikibetsuDac().SelectInfoByKamoku(userContext.JimushoID, _
                                                                 "KanseiKojiMishunyukin", _
                                                                 Nothing, _
                                                                 Nothing, 0), ZaiYosoShikibetsuData)

            Dim yosoShikibetsu3 As ZaiYosoShikibetsuData
            yosoShikibetsu3 = CType(New ZaiYosoShikibetsuDac().SelectInfoByKamoku(userContext.JimushoID, _
                                                                 "MiseiKojiUkeirekin", _
                                                                 Nothing, _
                                                                 Nothing, 0), ZaiYosoShikibetsuData)


            If Not yosoShikibetsu1 Is Nothing AndAlso yosoShikibetsu1.M_ZaiYosoShikibetsu.Rows.Count > 0 Then
                strYosoKubun.AppendFormat("'{0}'", yosoShikibetsu1.M_ZaiYosoShikibetsu(0).YosoKbn)
            End If

            If Not yosoShikibetsu2 Is Nothing AndAlso yosoShikibetsu2.M_ZaiYosoShikibetsu.Rows.Count > 0 Then
                ' A comma is added only when the builder already holds an entry. For example, if
                ' only the second and third keys return rows, with categories X1 and X2, the list
                ' becomes 'X1','X2'.
                strYosoKubun.AppendFormat("{0}'{1}'", IIf(strYosoKubun.Length > 0, ",", ""), yosoShikibetsu2.M_ZaiYosoShikibetsu(0).YosoKbn)
            End If

            If Not yosoShikibetsu3 Is Nothing AndAlso yosoShikibetsu3.M_ZaiYosoShikibetsu.Rows.Count > 0 Then
                strYosoKubun.AppendFormat("{0}'{1}'", IIf(strYosoKubun.Length > 0, ",", ""), yosoShikibetsu3.M_ZaiYosoShikibetsu(0).YosoKbn)
            End If

            ' If none of the three keys returns a row, the filter is not run, so an empty IN list
            ' never reaches Select.
            If strYosoKubun.Length > 0 Then
                Dim rows As DataRow() = kamokuTaikeiHenkoResultData.KanjoKamokuGenpon.M_ZaiKanjoKamoku.Select(String.Format("yosokbn in({0})", strYosoKubun.ToString()))
                For Each r As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In rows
                    ' KubunHenkoKbn is set after the copy loop, which never touches this column,
                    ' so the False value stays for the matched template accounts.
                    r.KubunHenkoKbn = False
                Next

            End If

            ' The three lookup datasets are needed only to build the filter, and they are disposed
            ' once it has run.
            If Not yosoShikibetsu1 Is Nothing Then
                yosoShikibetsu1.Dispose()
            End If

            If Not yosoShikibetsu2 Is Nothing Then
                yosoShikibetsu2.Dispose()
            End If

            If Not yosoShikibetsu3 Is Nothing Then
                yosoShikibetsu3.Dispose()
            End If


        End If

        'ベーシック情報マスタの更新
        '**********************
        With kamokuTaikeiHenkoResultData.BasicInfoData.M_ZaiBasicInfo(TargetRowNo)
            '科目体系内部ID
            .KamokuTaikeiNaibuID = kamokuTaikeiNaibuID

            '科目体系サブID
            .KamokuTaikeiSubID = kamokuTaikeiSubID

            '科目体系名称
            .KamokuTaikeiName = kamokuTaikeiName

            '製造原価使用を更新
            .SeizogenkaShiyoKbn = seizoKbn

        End With


        '履歴マスタの作成
        '********************
        Dim historyMasterData As New ZaiHistoryMasterData
        ' Holds the current account that matches each template row by office ID, internal ID and
        ' account internal ID. Nothing means the account exists only in the new system, and no
        ' history is written for it.
        Dim preKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        For Each targetRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kamokuTaikeiHenkoResultData.KanjoKamokuGenpon.M_ZaiKanjoKamoku

            preKanjoKamokuRow = kamokuTaikeiHenkoResultData.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(targetRow.JimushoID, targetRow.NaibuID, targetRow.KamokuNaibuID)

            If Not preKanjoKamokuRow Is Nothing Then

                '使用区分・科目コード・表示名が変更されている場合
                If targetRow.ShiyoKbn <> preKanjoKamokuRow.ShiyoKbn _
                    OrElse targetRow.KamokuCode <> preKanjoKamokuRow.KamokuCode _
                    OrElse targetRow.HyojiName <> preKanjoKamokuRow.HyojiName Then

                    ' A history row is made only when use category, code or display name differs
                    ' between the edited template row and the current row. Values copied in the
                    ' loop above cannot differ; for example, with kamokuCodeKbn False the codes
                    ' are equal.
                    Dim historyMasterRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = historyMasterData.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow

                    'New事業所ID
                    historyMasterRow.NJimushoID = targetRow.NJimushoID

                    'New内部ID
                    historyMasterRow.NNaibuID = targetRow.NNaibuID

                    'マスタ区分
                    historyMasterRow.MasterKbn = "0"

                    'タイムスタンプ日付
                    historyMasterRow.TimeStampDate = DateTime.Now

                    '処理区分
                    If targetRow.ShiyoKbn <> preKanjoKamokuRow.ShiyoKbn Then
                        ' A change of use category to "0" gives "04", and any other change of use
                        ' category gives "03". A change only to code or display name gives "01".
                        ' For example, a current "1" that became "0" records "04".
                        If targetRow.ShiyoKbn = "0" Then
                            '削除
                            historyMasterRow.ActionKbn = "04"
                        Else
                            '復活
                            historyMasterRow.ActionKbn = "03"
                        End If
                    Else
                        '変更
                        historyMasterRow.ActionKbn = "01"
                    End If

                    'ユーザID
                    historyMasterRow.UserID = userContext.User.UserID

                    'New科目内部ID
                    historyMasterRow.NKamokuNaibuID = targetRow.NKamokuNaibuID

                    'New補助科目内部ID
                    historyMasterRow.SetHojoNaibuIDNull()

                    'New部門内部ID
                    historyMasterRow.SetBumonNaibuIDNull()

                    'Newコード 科目
                    historyMasterRow.NCode = targetRow.NKamokuCodeChar

                    'New名称
                    historyMasterRow.NName = targetRow.NHyojiName

                    '最終更新者ID
                    historyMasterRow.LastUpdateUserID = userContext.User.UserID

                    '最終更新日時
                    historyMasterRow.NLastUpdateTime = DateTime.Now

                    '仮想エンティティの生成
                    historyMasterData.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(historyMasterRow)
                End If
            End If

        Next


        '勘定科目体系変更の実行
        kamokuTaikeiHenkoResultDac.UpdateData( _
                            kamokuTaikeiHenkoResultData, userContext, shutsuryokuKbn, uchiwakeKbn, rensoKbn, historyMasterData)

    End Sub

#End Region

End Class
