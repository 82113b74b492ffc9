' Prepares carried-forward data for a new fiscal period by editing the tables inside a
' ZaiTransferLogicData object in place and returning that same object. UpdateZaiBasicInfo resets
' and rolls the period settings on the first basic-info row, using month information and the
' latest slip date read through the old context. UpdateZaiKanjoKamoku sets a guide flag on
' accounts whose main-account setting changed, based on the current-period month-13 balance.
' UpdateZaiKamokuZandaka either renumbers balance rows up one period class, or, when
' flgJigyonendoHantei is True, moves monthly amounts between neighbouring period rows by zure
' months and recomputes opening balances. The last two methods end with AcceptChanges on the
' tables they changed.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.SystemData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data.Component
Imports Jalnorex.Ixvorio.Framework.Data.Common


''' <summary>
''' 財務データ繰り越し処理
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiTransferLogic : Inherits BusinessLogicBase

#Region "財務電算基本情報複製"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 財務電算基本情報複製
    ''' </summary>
    ''' <param name="oldContext">旧サービスコンテキスト</param>
    ''' <param name="newContext">新サービスコンテキスト</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">データベーストランザクション</param>
    ''' <param name="dataTransfer">繰り越しデータ格納クラス</param>
    ''' <returns>登録データセット</returns>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Function UpdateZaiBasicInfo(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, _
                                        ByVal con As SqlConnection, ByVal trans As SqlTransaction, _
                                        ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData


        ' 消費税対象情報 初期値
        '消費税仕訳発生計算対象 = 有り
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiShiwakeSanshutsuKbn = True


        '財務月数データ設定
        Dim zaiFwTsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' 仕訳入力開始月の年月日を取得する。
        Dim svcKikan As CZaiTsukisuData = zaiFwTsukisuLogic.GetTsukiInfoDBLess(oldContext, 0, Me.shiwakeInputStartMonth)
        ' Only the first row of the returned month table is checked; if its valid flag is False,
        ' ShiwakeInputKaishiTsuki keeps the value already on the carried row.
        If svcKikan.C_ZaiTsukisu(0).YukoKbn = True Then
            dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki = svcKikan.C_ZaiTsukisu(0).Tsuki
        End If

        '締共通の取引年月日の最大月を求める
        Dim maxDate As Object = Me.logicDac.GetMaxDenpyoDate(oldContext, con, trans, 0)
        ' Both Nothing and DBNull go to the Else branch, which sets the current-period last
        ' processed month to 0.
        If Not maxDate Is Nothing AndAlso Not maxDate Is DBNull.Value Then
            Dim rows() As DataRow
            ' Finds the month row whose KikanFrom..KikanTo range contains the latest slip date,
            ' inclusive at both ends, with the date written as a quoted yyyy/MM/dd string in the
            ' filter; for example, a date inside the range of the row with Tsuki 7 gives
            ' SaishuShoriTsukiToki = 7.
            rows = CType(svcKikan.C_ZaiTsukisu, DataTable).Select(String.Format("KikanFrom<='{0}' AND '{0}'<=KikanTo", CDate(maxDate).ToString("yyyy/MM/dd")))

            ' When no month range contains the date, the first match cannot be used and the month
            ' falls back to 0.
            If 0 < rows.Length Then
                dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = CType(rows(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsuki
            Else
                dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0
            End If
        Else
            dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0
        End If
        ' The next-period last processed month always starts at 0.
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki = 0

        '一括更新日時
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SetNenIkkatsuKeisanTimeNull()

        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ShikinGuriKeisanKbn = False

        ' The CF fiscal-year bounds come from the new context's Komonsaki settings, not from the
        ' carried row.
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).FromCFJigyoNendo = newContext.Komonsaki.FromJigyoNendo
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ToCFJigyoNendo = newContext.Komonsaki.ToJigyoNendo
        ' These four assignments must keep this order: the period two back takes the previous
        ' period's range before that range is overwritten with the current one. If the order were
        ' reversed, both would end up with the current range. The current range and its kind are
        ' then cleared.
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanFrom = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenkiKeisanKikanFrom
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanTo = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenkiKeisanKikanTo
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenkiKeisanKikanFrom = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NKeisanKikanFrom
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NZenkiKeisanKikanTo = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NKeisanKikanTo
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SetKeisanKikanFromNull()
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SetKeisanKikanToNull()
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SetKeisanKikankbnNull()
        '財務管理共通支所個別情報のＣＦ処理実行区分がFalseの場合
        If dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            ' CF処理実行区分
            dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).SetJikkouKbnNull()
        End If

        ' Same ordering rule: the current-period allocation flags copy the next-period flags
        ' before those are reset to 1. Swapping these lines would copy 1 instead.
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NHaifuKeisanTokiKbn = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NHaifuKeisanYokukiKbn
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NHaifuKeisanTokiKessanNashiKbn = dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).NHaifuKeisanYokukiKessanNashiKbn

        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).HaifuKeisanYokukiKbn = 1
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).HaifuKeisanYokukiKessanNashiKbn = 1

        ' 案件計算実行区分
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ProjectCalcKbn = 0

        ' 新・課税業者照合処理実行区分
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).KazeiGyoshaCheckExecKbn = True

        ' 初年度税額適用中モード譲渡含む
        If dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax <> 0 Then
            ' 月数のセット（期開始月を加算するのは戻り値としてくる。）
            dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax -= _
                Me.logicDac.GetUseBeforeTermNewTaxMinusMonth(oldContext, newContext, dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, Nothing, Nothing, 0)
        End If

        ' IsMenuZandakaReCalc is set with the string "0", not a number.
        dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).IsMenuZandakaReCalc = "0"

        ' The caller's object is returned. No AcceptChanges is called on this table, so the edited
        ' row stays marked as modified.
        Return dataTransfer

    End Function
#End Region

#Region "勘定科目情報複製"
    ''' <summary>
    ''' 勘定科目情報複製
    ''' </summary>
    ''' <param name="transferData">繰り越しデータ格納クラス</param>
    ''' <param name="toukiZandaka">当期の科目残高(仮)</param>
    ''' <returns>設定されていた繰り越しデータ</returns>
    ''' <remarks></remarks>
    ''' <history>5.0.0対応 勘定科目情報に主要勘定変更区分を追加 2009/02/10</history>
    Private Function UpdateZaiKanjoKamoku(ByVal transferData As ZaiTransferLogicData, _
                                          ByVal toukiZandaka As CZaiKamokuZandakaData) As ZaiTransferLogicData
        ' 主要勘定変更区分
        ' 元の勘定科目情報を取得する
        Dim drZaiKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable = transferData.ZaiKanjoKamoku.M_ZaiKanjoKamoku
        ' 更新対象の勘定科目情報を取得する
        Dim drZaiKanjoKamokus As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        ' 当期の科目残高データ
        Dim toukiZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' 勘定科目情報の更新対象 DataRow
        Dim drKanjoKamokuBase As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' Only rows with ShuyoChangeKbn = 1 are touched; every other account keeps its
        ' GuideDispKbn.
        Try
            ' 主要勘定変更区分が1のデータを取得（主要勘定の変更があったデータ）
            drZaiKanjoKamokus = CType(drZaiKanjoKamoku.Select("ShuyoChangeKbn = 1"), _
                                                    ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' For each selected account, the current-period balance row is found by KamokuNaibuID,
            ' and only the first match is used.
            For index = 0 To drZaiKanjoKamokus.Length - 1
                drKanjoKamokuBase = drZaiKanjoKamokus(index)

                ' 勘定科目内部ID に該当する当期科目データ取得
                toukiZandakaRows = CType(toukiZandaka.C_ZaiKamokuZandaka.Select( _
                                    String.Format("KamokuNaibuID = {0}", drKanjoKamokuBase.KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                ' 当期科目の残高が存在し、13月が0でない場合
                'GuideDispKbn(勘定科目情報テーブル) = 0
                ' それ以外の場合
                'GuideDispKbn = 1
                If 1 <= toukiZandakaRows.Length AndAlso Not toukiZandakaRows(0).Zandaka13 = 0 Then
                    ' A nonzero month-13 balance gives "0". A missing balance row or a zero
                    ' Zandaka13 gives "1".
                    drKanjoKamokuBase.GuideDispKbn = "0"
                Else
                    drKanjoKamokuBase.GuideDispKbn = "1"
                End If
            Next
            ' AcceptChanges marks every row of the account table as Unchanged, including edits
            ' made earlier. These flag changes then no longer show up through GetChanges or as
            ' modifications to a data adapter.
            drZaiKanjoKamoku.AcceptChanges()
        Catch ex As Exception
            ' RejectChanges returns the whole table to its last accepted state before the
            ' exception is rethrown, so a failure partway through the loop leaves no flags half
            ' updated.
            drZaiKanjoKamoku.RejectChanges()
            Throw
        End Try

        Return transferData
    End Function

#End Region

#Region "勘定科目残高複製"
    ''' <summary>
    ''' 勘定科目残高複製
    ''' </summary>
    ''' <param name="oldContext">旧サービスコンテキスト</param>
    ''' <param name="dataKamokuZandaka">科目残高情報</param>
    ''' <param name="dataGoekiZandaka">合計科目残高</param>
    ''' <param name="flgJigyonendoHantei">事業年度跨ぎ判定</param>
    ''' <param name="zure">ずれ月数</param>
    ''' <param name="dataTransfer">繰り越しデータ格納クラス</param>
    ''' <returns>登録データセット</returns>
    ''' <remarks>
    ''' <para>修正履歴：</para>
    ''' <para>[2012/12/26] 5.4.0 対応 事業年度跨ぎを考慮した繰り越し処理に対応</para>
    ''' </remarks>
    Private Function UpdateZaiKamokuZandaka(ByVal oldContext As UserContextData, _
                                            ByVal dataKamokuZandaka As CZaiKamokuZandakaData, _
                                            ByVal dataGoekiZandaka As CZaiGokeiKamokuZandakaData, _
                                            ByVal flgJigyonendoHantei As Boolean, _
                                            ByVal zure As Integer, _
                                            ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        ' data is the balance set inside dataTransfer itself, so every edit below changes the
        ' caller's object.
        Dim data As ZaiKamokuZandakaData = dataTransfer.ZaiKamokuZandaka

        Dim rs As DataRow()
        Dim idx As Integer
        Dim where As String

        If flgJigyonendoHantei = False Then

            '-----------------------------------
            ' 事業年度跨ぎ無しの場合
            '-----------------------------------

            ' 期区分5のデータは削除する
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 5))
            ' Class 5 rows are removed first so they do not collide with the rows renumbered from
            ' 4 to 5.
            For idx = 0 To rs.Length - 1
                data.M_ZaiKamokuZandaka.RemoveM_ZaiKamokuZandakaRow(CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow))
            Next
            ' 期区分0～4のデータは期区分を1つずつ繰り上げる
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 4))
            ' Renumbering runs from 4 down to 0 because each Select runs after the previous step.
            ' Going upward, rows just moved from 0 to 1 would be selected again as 1 and pushed on
            ' to 2, and so on up to 5.
            For idx = 0 To rs.Length - 1
                CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow).KiKbn = 5
            Next
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 3))
            For idx = 0 To rs.Length - 1
                CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow).KiKbn = 4
            Next
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 2))
            For idx = 0 To rs.Length - 1
                CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow).KiKbn = 3
            Next
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 1))
            For idx = 0 To rs.Length - 1
                CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow).KiKbn = 2
            Next
            rs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 0))
            For idx = 0 To rs.Length - 1
                CType(rs(idx), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow).KiKbn = 1
            Next

        Else

            '-----------------------------------
            ' 事業年度跨ぎ有りの場合
            '-----------------------------------

            Dim KurikoshiRiekiJoyokinNaibuId As Integer = GetKamokuNaibuID(oldContext, "KurikoshiRiekiJoyokin")
            Dim TokiJunsonekiNaibuId As Integer = GetGokeiNaibuID(oldContext, "TokiJunsoneki")

            Dim zandakaLogic As New ZaiFw2ZandakaLogic()

            ' Indexed by period class so that a row's KiKbn selects its source directly. Slot 1
            ' holds the caller's dataKamokuZandaka; the other slots are loaded here.
            Dim servicekamokuZandaka(5) As CZaiKamokuZandakaData
            servicekamokuZandaka(5) = zandakaLogic.GetKamokuZandakaInfo(oldContext, 5, Nothing, Nothing, 0)
            servicekamokuZandaka(4) = zandakaLogic.GetKamokuZandakaInfo(oldContext, 4, Nothing, Nothing, 0)
            servicekamokuZandaka(3) = zandakaLogic.GetKamokuZandakaInfo(oldContext, 3, Nothing, Nothing, 0)
            servicekamokuZandaka(2) = zandakaLogic.GetKamokuZandakaInfo(oldContext, 2, Nothing, Nothing, 0)
            servicekamokuZandaka(1) = dataKamokuZandaka
            servicekamokuZandaka(0) = zandakaLogic.GetKamokuZandakaInfo(oldContext, 0, Nothing, Nothing, 0)

            ' Same layout for the total balances, with slot 1 holding the caller's
            ' dataGoekiZandaka.
            Dim servicegzandaka(5) As CZaiGokeiKamokuZandakaData
            servicegzandaka(5) = zandakaLogic.GetGokeiKamokuZandakaInfo(oldContext, 5)
            servicegzandaka(4) = zandakaLogic.GetGokeiKamokuZandakaInfo(oldContext, 4)
            servicegzandaka(3) = zandakaLogic.GetGokeiKamokuZandakaInfo(oldContext, 3)
            servicegzandaka(2) = zandakaLogic.GetGokeiKamokuZandakaInfo(oldContext, 2)
            servicegzandaka(1) = dataGoekiZandaka
            servicegzandaka(0) = zandakaLogic.GetGokeiKamokuZandakaInfo(oldContext, 0)

            zandakaLogic = Nothing

            Dim drs As DataRow()
            Dim drT As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow
            Dim drT2 As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow
            Dim drT3 As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow

            ' Class 0 is excluded, and rows are sorted by account and then by KiKbn descending.
            ' For each account, class k+1 is therefore processed before class k, so row k+1 has
            ' already slid its own months down before row k writes into the tail of row k+1.
            ' Ascending order would let that slide overwrite the tail.
            drs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn<>{0}", 0), _
                    "KamokuNaibuID,KiKbn Desc")


            For Each dr As DataRow In drs
                drT = CType(dr, ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow)

                ' Month 13 is folded into month 12 for every processed row. Only class 2 and above
                ' then clear month 13, because class 1 rows are removed later in the loop.
                drT.KarikataHasseiGaku12KessanNashi += drT.KarikataHasseiGaku13KessanNashi
                drT.KashikataHasseiGaku12KessanNashi += drT.KashikataHasseiGaku13KessanNashi
                drT.KarikataHasseiGaku12 += drT.KarikataHasseiGaku13
                drT.KashikataHasseiGaku12 += drT.KashikataHasseiGaku13

                ' KiKbn is compared as a string; for the single-digit classes 0 to 5, this order
                ' matches the numeric one.
                If "2" <= drT.KiKbn Then
                    drT.SetKarikataHasseiGaku13KessanNashiNull()
                    drT.SetKashikataHasseiGaku13KessanNashiNull()
                    drT.SetKarikataHasseiGaku13Null()
                    drT.SetKashikataHasseiGaku13Null()
                End If

                '期首残高をクリアする
                drT.SetKishuZandakaNull()

                '翌期更新
                '次期に持っていくと科目がない場合、以前の更新と同じように追加する
                If drT.KiKbn <> "5" Then
                    ' Looks up the same account's row one class higher. Class 5 has no higher row
                    ' to receive months.
                    where = String.Format("KamokuNaibuId={0} AND KiKbn='{1}'", dr("KamokuNaibuID"), CType(dr("KiKbn"), Integer) + 1)
                    rs = data.M_ZaiKamokuZandaka.Select(where)

                    ' A missing target row is added with only its keys and class set. Because it
                    ' is added after drs was built, this loop never visits it.
                    If rs.Length = 0 Then
                        drT3 = data.M_ZaiKamokuZandaka.NewM_ZaiKamokuZandakaRow
                        drT3.JimushoID = drT.JimushoID
                        drT3.NaibuID = drT.NaibuID
                        drT3.KamokuNaibuID = drT.KamokuNaibuID
                        drT3.KiKbn = CType(drT.KiKbn, Integer) + 1
                        data.M_ZaiKamokuZandaka.AddM_ZaiKamokuZandakaRow(drT3)
                    Else
                        drT3 = CType(rs(0), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow)
                    End If

                    ' With zure = 3, months 1, 2 and 3 of this row go to months 10, 11 and 12 of
                    ' the next class row, for both debit and credit and both no-settlement
                    ' variants. With zure = 0, this loop and the next two do nothing.
                    For idx = 1 To zure

                        drT3(String.Format("KarikataHasseiGaku{0}", 12 - zure + idx)) = dr(String.Format("KarikataHasseiGaku{0}", idx))
                        drT3(String.Format("KashikataHasseiGaku{0}", 12 - zure + idx)) = dr(String.Format("KashikataHasseiGaku{0}", idx))
                        drT3(String.Format("KarikataHasseiGaku{0}KessanNashi", 12 - zure + idx)) = dr(String.Format("KarikataHasseiGaku{0}KessanNashi", idx))
                        drT3(String.Format("KashikataHasseiGaku{0}KessanNashi", 12 - zure + idx)) = dr(String.Format("KashikataHasseiGaku{0}KessanNashi", idx))

                    Next

                End If

                ' This row's own months then slide down: with zure = 3, months 1 to 9 take the
                ' values of months 4 to 12. Months 10 to 12 keep their old values until the next
                ' lower class row fills them.
                For idx = 1 To 12 - zure
                    dr(String.Format("KarikataHasseiGaku{0}", idx)) = dr(String.Format("KarikataHasseiGaku{0}", idx + zure))
                    dr(String.Format("KashikataHasseiGaku{0}", idx)) = dr(String.Format("KashikataHasseiGaku{0}", idx + zure))
                    dr(String.Format("KarikataHasseiGaku{0}KessanNashi", idx)) = dr(String.Format("KarikataHasseiGaku{0}KessanNashi", idx + zure))
                    dr(String.Format("KashikataHasseiGaku{0}KessanNashi", idx)) = dr(String.Format("KashikataHasseiGaku{0}KessanNashi", idx + zure))
                Next

                ' For class 2 and above, if the account has no row one class lower, nothing will
                ' refill the tail, so months 13 - zure to 12 are set to DBNull. Any class 1 row is
                ' still in the table at this point, because it is removed only when it is itself
                ' reached.
                If "2" <= drT.KiKbn Then
                    where = String.Format("KamokuNaibuID={0} AND KiKbn='{1}'", dr("KamokuNaibuID"), CType(drT.KiKbn, Integer) - 1)
                    rs = data.M_ZaiKamokuZandaka.Select(where)
                    If rs.Length = 0 Then
                        '立ち上げ、期首の場合
                        For idx = 13 - zure To 12
                            dr(String.Format("KarikataHasseiGaku{0}", idx)) = DBNull.Value
                            dr(String.Format("KashikataHasseiGaku{0}", idx)) = DBNull.Value
                            dr(String.Format("KarikataHasseiGaku{0}KessanNashi", idx)) = DBNull.Value
                            dr(String.Format("KashikataHasseiGaku{0}KessanNashi", idx)) = DBNull.Value
                        Next
                    End If
                End If

                ' Only accounts that GetBSPLKbn reports as "B" get an opening balance; the others
                ' keep the null set above.
                If GetBSPLKbn(dataTransfer.ZaiKanjoKamoku, drT.KamokuNaibuID) = "B" Then
                    '科目内部ＩＤは勘定科目を調べる。
                    If drT.KamokuNaibuID = KurikoshiRiekiJoyokinNaibuId Then
                        ' This account's KishuZandaka is its own balance from this row's class
                        ' plus the TokiJunsoneki total's balance from the same class, with null
                        ' counted as 0; for example, 1,000 and 250 give 1,250.
                        drT.KishuZandaka = NullReplace.NDec(GetZandaka(servicekamokuZandaka(CType(drT.KiKbn, Integer)), KurikoshiRiekiJoyokinNaibuId, zure)) + _
                            NullReplace.NDec(GetZandaka(servicegzandaka(CType(drT.KiKbn, Integer)), TokiJunsonekiNaibuId, zure))
                    Else
                        ' Other "B" accounts get NKishuZandaka straight from GetZandaka, with no
                        ' null replacement.
                        drT.NKishuZandaka = GetZandaka(servicekamokuZandaka(CType(drT.KiKbn, Integer)), drT.KamokuNaibuID, zure)
                    End If
                End If

                ' Class 1 rows are removed only after they have passed their first zure months to
                ' class 2.
                If drT.KiKbn = "1" Then
                    data.M_ZaiKamokuZandaka.RemoveM_ZaiKamokuZandakaRow(drT)
                End If
            Next

            ' Class 0 rows were never processed by the loop, so their amounts move unchanged into
            ' class 1. No class 1 row remains at this point: the loop removed them all, and added
            ' rows only get class 2 or higher.
            drs = data.M_ZaiKamokuZandaka.Select(String.Format("KiKbn={0}", 0), _
                    "KamokuNaibuID")

            For Each dr As DataRow In drs

                drT2 = CType(dr, ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow)
                drT2.KiKbn = "1"

            Next

            ' Only the sets loaded in this method are disposed; slot 1 holds the caller's objects
            ' and is only set to Nothing.
            servicekamokuZandaka(5).Dispose()
            servicekamokuZandaka(5) = Nothing
            servicekamokuZandaka(4).Dispose()
            servicekamokuZandaka(4) = Nothing
            servicekamokuZandaka(3).Dispose()
            servicekamokuZandaka(3) = Nothing
            servicekamokuZandaka(2).Dispose()
            servicekamokuZandaka(2) = Nothing
            servicekamokuZandaka(0).Dispose()
            servicekamokuZandaka(0) = Nothing
            servicekamokuZandaka(1) = Nothing

            servicegzandaka(5).Dispose()
            servicegzandaka(5) = Nothing
            servicegzandaka(4).Dispose()
            servicegzandaka(4) = Nothing
            servicegzandaka(3).Dispose()
            servicegzandaka(3) = Nothing
            servicegzandaka(2).Dispose()
            servicegzandaka(2) = Nothing
            servicegzandaka(0).Dispose()
            servicegzandaka(0) = Nothing
            servicegzandaka(1) = Nothing

        End If

        ' Makes the renumbering, month moves, additions and removals the new baseline in either
        ' branch, so none of them remain pending as row changes.
        dataTransfer.ZaiKamokuZandaka.AcceptChanges()

        Return dataTransfer

    End Function
#End Region

End Class

'--- End of File -----------------------------------------------------------------
