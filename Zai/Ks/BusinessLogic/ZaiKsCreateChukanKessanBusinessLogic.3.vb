' Produces the detail balance data for an interim statement. MishiteiKamokuCheck picks a report
' category code, names the single balance column for the requested month count, and hands both to
' ZaiFw2OutputCommonLogic.GetMishiteiKamoku. MergeOutputPositionZandaka walks the report order
' rows in sequence and builds one statement balance row per order row. It fills the amount from
' the account balance set for rows with GyoKbn "0" and from the total balance set for rows with
' GyoKbn "2". Rows of any other kind are still added, carrying only what CreateKessanshoZandakaRow
' copied from the order row.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
	Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "メンバー変数"
#End Region

#Region "中間決算書詳細データ作成"
    ''' <summary>
    ''' 該当科目の残高の取得
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="zaiChohyoOrderData">帳票出力指定Dataset</param>
    ''' <param name="kamokuZandakaDs">科目残高データ</param>
    ''' <param name="zaiOutputStyle">帳票スタイルDataset</param>
    ''' <returns>未指定科目残高Dataset</returns>
    '''-----------------------------------------------------------------------
    '''   <history>
    '''     </history>
    ''' <remarks>
    ''' 該当科目の残高を取得します。
    ''' </remarks>
    '''-----------------------------------------------------------------------
    Protected Function MishiteiKamokuCheck(ByVal userContext As UserContextData, _
                                           ByVal tsukisu As Integer, _
                                           ByVal hikakuKessanshoKbn As Boolean, _
                                           ByVal zaiChohyoOrderData As VZaiChohyoOrderExData, _
                                           ByVal kamokuZandakaDs As CZaiKamokuZandakaData, _
                                           ByVal zaiOutputStyle As ZaiOutputStyleData) As CZaiChohyoMishiteiKamokuListData

        Dim chohyoKbn As Integer                '帳票区分
        Dim targetColls As ArrayList            '取得対象科目コレクション
        Dim targetColl() As String              '月取得対象コレクション
        Dim outputCommonLogic As ZaiFw2OutputCommonLogic   'ビジネスロジック

        ' The comparison flag takes priority over the output style, so when it is True the style
        ' table is not read at all; otherwise the first row of M_ZaiOutputStyle must exist.
        If hikakuKessanshoKbn = True Then
            chohyoKbn = 9            '中間決算書帳票区分
        Else
            '決算要旨種類区分別に帳票区分を返す
            Select Case zaiOutputStyle.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn
                ' Style kinds "2" and "3" share code 8; every other value, including unexpected
                ' ones, falls through to 7.
                Case "2", "3"
                    chohyoKbn = 8
                Case Else
                    chohyoKbn = 7
            End Select
        End If

        '取得対象月コレクションをセット
        ReDim targetColl(0)
        ' The column name is built from the month count, so a tsukisu of 6 gives "Zandaka6"; only
        ' this one month is requested.
        targetColl(0) = String.Format("Zandaka{0}", tsukisu)

        ' The array is wrapped in an ArrayList because GetMishiteiKamoku takes the target columns
        ' as a collection.
        targetColls = New ArrayList(targetColl)

        outputCommonLogic = New ZaiFw2OutputCommonLogic()

        ' The result comes straight from the shared logic; this method only chooses the code and
        ' the column.
        Return outputCommonLogic.GetMishiteiKamoku(userContext, chohyoKbn, targetColls, kamokuZandakaDs, zaiChohyoOrderData)
    End Function

    ''' <summary>
    ''' データのマージ
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="outputTsukisu">出力月数</param>
    ''' <param name="zaiChohyoOrderData">帳票出力指定Dataset</param>
    ''' <param name="kamokuZandakaDs">科目残高データ</param>
    ''' <param name="totalKamokuZandakaDs">合計項目データ</param>
    ''' <returns>決算書残高Dataset</returns>
    '''-----------------------------------------------------------------------
    '''   <history>
    '''     </history>
    ''' <remarks>
    ''' データをマージします.
    ''' </remarks>
    '''-----------------------------------------------------------------------
    Protected Function MergeOutputPositionZandaka(ByVal userContext As UserContextData, _
                                                  ByVal outputTsukisu As Integer, _
                                                  ByVal zaiChohyoOrderData As VZaiChohyoOrderExData, _
                                                  ByVal kamokuZandakaDs As CZaiKamokuZandakaData, _
                                                  ByVal totalKamokuZandakaDs As CZaiGokeiKamokuZandakaExData) As CZaiKessanshoZandakaData

        ' Starts empty; rows are appended in the same order as the report order rows, one per
        ' order row.
        Dim kessanshoZandakaDs As New CZaiKessanshoZandakaData

        '法人税等科目の取得
        Dim HojinzeitoYosoKbn As String() = YosoKanri.GetYosoKbnArray(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeHojinzeito.ToString(), "0")

        For Each zaiChohyoOrderRowData As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In zaiChohyoOrderData.V_ZaiChohyoOrderEx

            Dim kessanshoZandakaRowData As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
            kessanshoZandakaRowData = kessanshoZandakaDs.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            ' The new row is filled from the order row before it is attached to the table, and the
            ' branches below read TotalSeifuKbn from it, so this call must come first.
            kessanshoZandakaRowData = CreateKessanshoZandakaRow(kessanshoZandakaRowData, zaiChohyoOrderRowData)

            If zaiChohyoOrderRowData.GyoKbn = "0" Then
                Dim KamokuFilter As New StringBuilder("KamokuNaibuID = ")
                KamokuFilter.Append(zaiChohyoOrderRowData.InyoKamokuNaibuID)

                Dim kamokuZandakaRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

                ' Only the first matching balance row is used; with an InyoKamokuNaibuID of 123
                ' the filter reads "KamokuNaibuID = 123".
                kamokuZandakaRows = DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(KamokuFilter.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                Dim zandaka As Decimal = 0

                ' With no match the amount stays 0, so the row is still emitted, with a zero
                ' balance.
                If kamokuZandakaRows.Length > 0 Then
                    zandaka = Framework.Library.NullReplace.NDec(GetKamokuKessanAriZandaka(kamokuZandakaRows(0), outputTsukisu))
                End If
                '科目の総勘定区分を見て、貸方科目の場合は−をかけておく
                Dim totalSeifyuKbn As String = kessanshoZandakaRowData.TotalSeifuKbn
                ' For example, a stored balance of 500 on an "M" row is written as -500; an
                ' unmatched row stays 0.
                If totalSeifyuKbn = "M" Then
                    zandaka = zandaka * -1
                End If

                kessanshoZandakaRowData.Zandaka = zandaka

                kessanshoZandakaRowData.IsItem = False

                '法人税等科目は左寄せにする
                For i As Integer = 0 To HojinzeitoYosoKbn.Length - 1
                    ' The loop does not stop at the first match; if no element code matches,
                    ' KingakuHaichiKbn keeps the value set by CreateKessanshoZandakaRow.
                    If HojinzeitoYosoKbn(i).Equals(zaiChohyoOrderRowData.KamokuYosoKbn) Then
                        kessanshoZandakaRowData.KingakuHaichiKbn = "L"
                    End If
                Next
            End If

            If zaiChohyoOrderRowData.GyoKbn = "2" Then
                Dim GokeiFilter As New StringBuilder("GokeiNaibuID = ")
                GokeiFilter.Append(zaiChohyoOrderRowData.InyoKamokuNaibuID)

                Dim GokeiZandakaRows() As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow

                GokeiZandakaRows = DirectCast(totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.Select(GokeiFilter.ToString), CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow())

                Dim GokeiZandaka As Decimal = 0

                ' This is set before the lookup so that a total row with no matching balance is
                ' marked as a non-item with a zero amount.
                kessanshoZandakaRowData.IsItem = False

                ' As with accounts, only the first row whose GokeiNaibuID matches is read, and
                ' both the amount and the item flag come from it for the same month count.
                If GokeiZandakaRows.Length > 0 Then
                    GokeiZandaka = Framework.Library.NullReplace.NDec(GetGokeiKessanAriZandaka(GokeiZandakaRows(0), outputTsukisu))
                    '金額項目フラグ
                    kessanshoZandakaRowData.IsItem = GetGokeiKessanAriItem(GokeiZandakaRows(0), outputTsukisu)
                End If

                ' Total balances are stored as found, with no sign flip by TotalSeifuKbn.
                kessanshoZandakaRowData.Zandaka = GokeiZandaka

            End If
            ' Every order row reaches this line, so the result has as many rows as the order data.
            kessanshoZandakaDs.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(kessanshoZandakaRowData)
        Next

        Return kessanshoZandakaDs

    End Function
#End Region

End Class
