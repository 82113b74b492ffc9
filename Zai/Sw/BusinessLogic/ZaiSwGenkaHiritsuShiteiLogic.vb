' Computes the display values for a prior-period cost ratio screen: the goods account's prior
' balance, a sales total and a cost percentage. GetDispData looks up four account groups by
' element ID and loads one balance table. It passes that table with each group to GetZandaka, or
' with the caller's sales accounts to GetUriage. Each of those turns its account list into a
' DataTable Select filter of KamokuNaibuID equalities and sums the Zandaka13 column of the
' matching rows, negating rows marked "M" where signs matter. GetZenkiGenkaHiritsu then combines
' purchases, opening inventory and closing inventory with sales into a percentage held between 0
' and 100.
Option Strict On
Option Explicit On
Option Compare Binary
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic


<ClassVersionAttribute("1.3.0")>
Public Class ZaiSwGenkaHiritsuShiteiLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 表示データの取得 
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiBasicInfo">処理対象期の情報</param>
    ''' <param name="shohinUriageKamokuData">商品基本情報への選択した売上科目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDispData(ByVal userContext As Framework.Data.UserContextData, _
                                ByVal zaiBasicInfo As ZaiBasicInfoData, _
                                ByVal shohinUriageKamokuData As CZaiShohinUriageKamokuData) As ZaiSwGenkaHiritsuShiteiData

        ' Only three fields of the result are filled: the goods prior balance, the sales total and
        ' the cost ratio.
        Dim dispData As New ZaiSwGenkaHiritsuShiteiData

        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        '外部 商品区分
        Dim ShohinKanjoKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Shohin")

        '範囲 仕入高
        Dim RangeShiiredaka As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiiredaka")
        Dim ShohinShiiredaka As Decimal = 0

        '商品期首棚卸高
        Dim shohinKishuTanaoroshidaka As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKishuTanaoroshidaka")
        '商品期末棚卸高
        Dim shohinKimatsuTanaoroshidaka As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKimatsuTanaoroshidaka")
        Dim shohinKishuTanaoroshi As Decimal = 0
        Dim shohinKimatsuTanaoroshi As Decimal = 0
        Dim ShohinZenZandaka As Decimal = 0
        Dim Uriagedaka As Decimal = 0

        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        Dim ct As CZaiKamokuZandakaData
        ' The balance table is loaded once and reused for all five totals below, so every total is
        ' drawn from the same set of rows.
        ct = zandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)

        '商品 前期残高
        ShohinZenZandaka = Me.GetZandaka(ct, ShohinKanjoKamoku, True)
        '売上高
        Uriagedaka = Me.GetUriage(ct, shohinUriageKamokuData)
        '範囲 仕入高
        ShohinShiiredaka = Me.GetZandaka(ct, RangeShiiredaka, False)
        '商品期首棚卸高
        shohinKishuTanaoroshi = Me.GetZandaka(ct, shohinKishuTanaoroshidaka, True)
        '商品期末棚卸高
        shohinKimatsuTanaoroshi = Me.GetZandaka(ct, shohinKimatsuTanaoroshidaka, True)

        ' The prior balance and both inventories were summed with the flag True, which keeps each
        ' row's sign, while purchases used False, so rows marked "M" reduce the purchase total.
        Dim zenkiGenkaHiritsu As Decimal = GetZenkiGenkaHiritsu(Uriagedaka, ShohinShiiredaka, shohinKishuTanaoroshi, shohinKimatsuTanaoroshi)
        dispData.ShohinZenZandaka = ShohinZenZandaka
        dispData.Uriagedaka = Uriagedaka
        dispData.ZenkiGenkaHiritsu = zenkiGenkaHiritsu

        Return dispData
    End Function

    ''' <summary>
    ''' 項目の残高を取得 
    ''' </summary>
    ''' <param name="zandakaData"></param>
    ''' <param name="value"></param>
    ''' <param name="tanitsuKamokuFlg">単一科目判定フラグ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZandaka(ByVal zandakaData As CZaiKamokuZandakaData, _
                                ByVal value As ZaiKanjoKamokuData, _
                                ByVal tanitsuKamokuFlg As Boolean) As Decimal

        ' Returns 0 when the account data is Nothing or when no balance row matches the filter.
        Dim zan As Decimal = 0

        If value Is Nothing = False Then
            Dim sel As String = Me.GetKanjoKamokuSelectFilter(value)
            If sel.Length > 0 Then
                Dim cz() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
                    DirectCast(zandakaData.C_ZaiKamokuZandaka.Select(sel), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                Dim c As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                For Each c In cz
                    Dim dcZandaka As Decimal = c.Zandaka13
                    ' With the flag False, a row marked "M" counts against the total: rows of 500
                    ' (not "M") and 120 ("M") give 380, while with the flag True they give 620.
                    If Not tanitsuKamokuFlg AndAlso "M".Equals(c.TotalSeifuKbn) Then
                        dcZandaka = dcZandaka * -1
                    End If
                    zan += dcZandaka
                Next c
            End If
        End If

        Return zan
    End Function

    ''' <summary>
    ''' 科目コード番号抜き出し
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuSelectFilter(ByVal value As ZaiKanjoKamokuData) As String
        Dim sb As New System.Text.StringBuilder
        Dim k As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' first stays False only until the first ID is written, so " OR " goes between IDs and
        ' never before the first one.
        Dim first As Boolean = False
        sb.Append("(")
        For Each k In value.M_ZaiKanjoKamoku
            If first Then
                sb.Append(" OR ")
            End If
            sb.Append("KamokuNaibuID = ")
            ' For IDs 5 and 7 the finished filter reads "(KamokuNaibuID = 5 OR KamokuNaibuID =
            ' 7)".
            sb.Append(k.KamokuNaibuID)
            first = True
        Next k
        sb.Append(")")

        Return sb.ToString
    End Function

    ''' <summary>
    ''' 商品売上科目残高合計を取得 
    ''' </summary>
    ''' <param name="zandakaData"></param>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUriage(ByVal zandakaData As CZaiKamokuZandakaData, _
                               ByVal value As CZaiShohinUriageKamokuData) As Decimal

        ' Unlike GetZandaka, this method always negates rows marked "M" and takes no flag for it.
        Dim zan As Decimal = 0

        If value Is Nothing = False Then
            Dim sel As String = Me.GetShohinUriageKamokuSelectFilter(value)
            If sel.Length > 0 Then
                Dim cz() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
                DirectCast(zandakaData.C_ZaiKamokuZandaka.Select(sel), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                Dim c As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                For Each c In cz
                    Dim dcZandaka As Decimal = c.Zandaka13
                    If "M".Equals(c.TotalSeifuKbn) Then
                        dcZandaka = dcZandaka * -1
                    End If
                    zan += dcZandaka
                Next c
            End If
        End If

        Return zan
    End Function

    ''' <summary>
    ''' 科目コード番号抜き出し
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetShohinUriageKamokuSelectFilter(ByVal value As CZaiShohinUriageKamokuData) As String
        Dim sb As New System.Text.StringBuilder
        Dim first As Boolean = False
        ' Returning an empty string here makes GetUriage skip the Select and report 0 sales, which
        ' in turn makes the cost ratio 0.
        If value Is Nothing OrElse value.C_ZaiShohinUriageKamoku.Count = 0 Then
            Return sb.ToString
        End If
        sb.Append("(")
        Dim k As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow
        For Each k In value.C_ZaiShohinUriageKamoku
            If first Then
                sb.Append(" OR ")
            End If
            sb.Append("KamokuNaibuID = ")
            ' The sales account's ShohinUriageKamokuNaibuID is matched against the balance table's
            ' KamokuNaibuID column.
            sb.Append(k.ShohinUriageKamokuNaibuID)
            first = True
        Next
        sb.Append(")")

        Return sb.ToString
    End Function

    ''' <summary>
    ''' 前期原価率計算
    ''' </summary>
    ''' <param name="uriage"></param>
    ''' <param name="shohinShiiredaka"></param>
    ''' <param name="shohinKishuTanaoroshidaka"></param>
    ''' <param name="shohinKimatsuTanaoroshidaka"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZenkiGenkaHiritsu(ByVal uriage As Decimal, ByVal shohinShiiredaka As Decimal, ByVal shohinKishuTanaoroshidaka As Decimal, ByVal shohinKimatsuTanaoroshidaka As Decimal) As Decimal
        Dim genkaHiritsu As Decimal = 0

        ' With zero sales the division is skipped and the ratio stays 0, since dividing a Decimal
        ' by zero would throw.
        If uriage <> 0 Then
            ' Cost of goods is purchases plus opening inventory minus closing inventory. For
            ' example, 600 + 200 − 100 = 700, divided by sales of 1000 and multiplied by 100,
            ' gives 70, which then passes through RoundDown with 2 as its digit argument.
            genkaHiritsu = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((shohinShiiredaka + shohinKishuTanaoroshidaka - shohinKimatsuTanaoroshidaka) / uriage * 100, 2) ' 計算式
            ' Costs of 1200 on sales of 1000 would give 120, which is reported as 100. A closing
            ' inventory larger than purchases plus opening inventory gives a negative value, which
            ' is reported as 0.
            If genkaHiritsu > 100 Then
                genkaHiritsu = 100
            ElseIf genkaHiritsu < 0 Then
                genkaHiritsu = 0
            End If
        End If

        Return genkaHiritsu
    End Function

End Class
