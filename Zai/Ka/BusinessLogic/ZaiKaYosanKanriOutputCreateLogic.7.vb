' Decides which report lines carry any figures and builds extended total-account rows from balance
' and budget data. The two check functions read only the first balance row and the first budget
' row they are given. Through the class's Get helpers they derive the prior-month balance, the
' month's balance and occurrence, the annual budget and the budget summed up to the month, and
' they keep a line unless all five are zero. GetChohyoOrderExData loads report order rows for the
' office and client held in the user context. CopyGokeiZandaka and CopyGokeiYosan fill a new
' extended row from a matching total-account balance or budget row. When no match exists they fill
' it with zeros and blanks, still keyed by the report order row.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data


Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region "＜チェック関数＞"
    ''' <summary>
    ''' 帳票対象行のチェック（科目）
    ''' </summary>
    ''' <param name="zandakaRow">科目残高データ</param>
    ''' <param name="yosanRow">科目予算データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>Boolean</returns>
    Protected Overridable Function CheckTaishoGyoForKamoku(ByVal zandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                                          ByVal yosanRow() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
                                                          ByVal tsukisu As Integer) As Boolean

        ' These are the five amounts tested at the end: the prior-month balance, the month's
        ' balance, the month's occurrence, the annual budget and the budget summed from month 1 to
        ' the month.
        Dim zenzen As Decimal
        Dim kessan As Decimal
        Dim hassei As Decimal
        Dim nenYosanGaku As Decimal
        Dim tsukiYosanGaku As Decimal

        ' Zero start values stand for a missing balance row, so an empty zandakaRow array adds
        ' nothing to the keep-or-drop test.
        zenzen = 0
        kessan = 0
        hassei = 0

        ' Only element 0 is read; any further elements in the array are ignored.
        If zandakaRow.Length > 0 Then

            ' For month 1 the prior balance is taken as zero, so the helper is never asked for
            ' month 0.
            If tsukisu = 1 Then
                zenzen = 0
            Else
                ' With tsukisu = 4 this reads the month-3 balance, while the next two lines read
                ' the month-4 balance and the month-4 occurrence.
                zenzen = Me.GetZandakaFromKamokuZandaka(zandakaRow(0), tsukisu - 1)
            End If
            kessan = Me.GetZandakaFromKamokuZandaka(zandakaRow(0), tsukisu)
            ' The occurrence is taken for the single month tsukisu, not summed over earlier
            ' months, unlike the budget below.
            hassei = Me.GetHasseiFromKamokuZandaka(zandakaRow(0), tsukisu)

        End If

        ' The budget figures also start at zero, so an empty yosanRow array contributes nothing.
        nenYosanGaku = 0
        tsukiYosanGaku = 0

        ' The same element-0 rule applies as for the balance array.
        If yosanRow.Length > 0 Then
            nenYosanGaku = yosanRow(0).NenYosanGaku
            ' This sums the budget cumulatively: with tsukisu = 3 the helper is called for months
            ' 1, 2 and 3 and the results are added. If tsukisu is below 1, the loop body never
            ' runs and the sum stays zero.
            For i As Integer = 1 To tsukisu
                tsukiYosanGaku += Me.GetYosanFromKamokuYosan(yosanRow(0), i)
            Next
        End If

        ' The line is dropped only when every figure is zero, and any one nonzero amount keeps it.
        ' For example, no balance row and NenYosanGaku = 1200 gives True, while both arrays empty
        ' gives False. Negative amounts count as nonzero.
        If zenzen = 0 AndAlso kessan = 0 AndAlso hassei = 0 AndAlso nenYosanGaku = 0 AndAlso tsukiYosanGaku = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' 帳票対象行のチェック（合計科目）
    ''' </summary>
    ''' <param name="zandakaRow">科目残高データ</param>
    ''' <param name="yosanRow">科目予算データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>Boolean</returns>
    Protected Overridable Function CheckTaishoGyoForGokei(ByVal zandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                                          ByVal yosanRow() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, _
                                                          ByVal tsukisu As Integer) As Boolean

        ' This mirrors CheckTaishoGyoForKamoku for total-account rows and uses the Gokei helpers
        ' in place of the Kamoku ones. The five amounts play the same roles.
        Dim zenzen As Decimal
        Dim kessan As Decimal
        Dim hassei As Decimal
        Dim nenYosanGaku As Decimal
        Dim tsukiYosanGaku As Decimal

        zenzen = 0
        kessan = 0
        hassei = 0


        ' Only element 0 of the total-account balance array is read. An empty array leaves all
        ' three balance figures at zero.
        If zandakaRow.Length > 0 Then

            ' Month 1 again uses a zero prior balance rather than a month-0 lookup.
            If tsukisu = 1 Then
                zenzen = 0
            Else
                ' With tsukisu = 6 this reads the month-5 total balance, and the next two lines
                ' read month 6.
                zenzen = Me.GetZandakaFromGokeiZandaka(zandakaRow(0), tsukisu - 1)
            End If
            kessan = Me.GetZandakaFromGokeiZandaka(zandakaRow(0), tsukisu)
            hassei = Me.GetHasseiFromGokeiZandaka(zandakaRow(0), tsukisu)

        End If

        nenYosanGaku = 0
        tsukiYosanGaku = 0

        ' The budget side reads element 0 only. An empty array leaves both budget figures at zero.
        If yosanRow.Length > 0 Then
            nenYosanGaku = yosanRow(0).NenYosanGaku
            ' With tsukisu = 2 this adds the helper's results for months 1 and 2.
            For i As Integer = 1 To tsukisu
                tsukiYosanGaku += Me.GetYosanFromGokeiYosan(yosanRow(0), i)
            Next
        End If
        ' As in the account check, only all five values equal to zero yields False.
        If zenzen = 0 AndAlso kessan = 0 AndAlso hassei = 0 AndAlso nenYosanGaku = 0 AndAlso tsukiYosanGaku = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region

#Region "<GetChohyoOrderExData>"
    ''' <summary>
    ''' 帳票順序データ拡張データを返す
    ''' </summary>
    ''' <param name="sonnekiOutput">損益＆精算表出力チェック</param>
    ''' <param name="seizooutput">精算表出力チェック</param>
    ''' <returns>帳票順序データ拡張データ</returns>
    Protected Overridable Function GetChohyoOrderExData(ByVal sonnekiOutput As Boolean, _
                                                        ByVal seizooutput As Boolean) As VZaiChohyoOrderExData

        ' A new data-access object is made on each call, so nothing is kept between calls.
        Dim chohyoOrderExDac As New ZaiKaVChohyoOrderExDac

        ' The query is filtered by the office ID and the client's internal ID from UserContext,
        ' and the two output flags pass through unchanged. The last three arguments are fixed at
        ' Nothing, Nothing and 0. DirectCast throws InvalidCastException if the returned object is
        ' of another type.
        Return DirectCast(chohyoOrderExDac.SelectInfoKaVChohyoOrderExHanyo(Me.UserContext.JimushoID _
                                                           , Me.UserContext.Komonsaki.NaibuID _
                                                           , sonnekiOutput _
                                                           , seizooutput _
                                                           , Nothing _
                                                           , Nothing _
                                                           , 0), VZaiChohyoOrderExData)

    End Function
#End Region

#Region "CopyGokeiZandaka"
    ''' <summary>
    ''' This fills newKamokuRow from the first element of kamokuRow, or with zero and blank defaults
    ''' when the array is empty. Either way, the key columns KakuchoHyoKbn and GyoRenban come from
    ''' chohyoRow. The row is only written, never added to a table here.
    ''' </summary>
    Private Sub CopyGokeiZandaka( _
           ByVal newKamokuRow As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow _
           , ByVal kamokuRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
           , ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)

        ' Only element 0 is copied, and any further matches are ignored.
        If kamokuRow.Length > 0 Then
            ' Identity and display name come from the balance row itself.
            newKamokuRow.GokeiNaibuID = kamokuRow(0).GokeiNaibuID
            newKamokuRow.GokeiCode = kamokuRow(0).GokeiCode
            newKamokuRow.GokeiHyojiName = kamokuRow(0).GokeiHyojiName

            ' The key columns are taken from the report order row, not the balance row. Both
            ' branches set them the same way, so the new row is keyed by the report line whatever
            ' data was found.
            newKamokuRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newKamokuRow.GyoRenban = chohyoRow.GyoRenban

            ' Table class, level, sign class and roll-up target ID are copied as they are.
            newKamokuRow.HyoKbn = kamokuRow(0).HyoKbn
            newKamokuRow.LevelKbn = kamokuRow(0).LevelKbn
            newKamokuRow.SeifuKbn = kamokuRow(0).SeifuKbn
            newKamokuRow.ShukeisakiNaibuID = kamokuRow(0).ShukeisakiNaibuID
            ' The opening balance is copied before the period columns.
            newKamokuRow.KishuZandaka = kamokuRow(0).KishuZandaka

            ' Thirteen period groups follow, each holding a debit occurrence, a credit occurrence,
            ' a net occurrence and a balance. This first run of 13 covers the KessanNashi columns.
            newKamokuRow.KarikataHasseiGaku1KessanNashi = kamokuRow(0).KarikataHasseiGaku1KessanNashi
            newKamokuRow.KashikataHasseiGaku1KessanNashi = kamokuRow(0).KashikataHasseiGaku1KessanNashi
            newKamokuRow.HasseiGaku1KessanNashi = kamokuRow(0).HasseiGaku1KessanNashi
            newKamokuRow.Zandaka1KessanNashi = kamokuRow(0).Zandaka1KessanNashi

            newKamokuRow.KarikataHasseiGaku2KessanNashi = kamokuRow(0).KarikataHasseiGaku2KessanNashi
            newKamokuRow.KashikataHasseiGaku2KessanNashi = kamokuRow(0).KashikataHasseiGaku2KessanNashi
            newKamokuRow.HasseiGaku2KessanNashi = kamokuRow(0).HasseiGaku2KessanNashi
            newKamokuRow.Zandaka2KessanNashi = kamokuRow(0).Zandaka2KessanNashi

            newKamokuRow.KarikataHasseiGaku3KessanNashi = kamokuRow(0).KarikataHasseiGaku3KessanNashi
            newKamokuRow.KashikataHasseiGaku3KessanNashi = kamokuRow(0).KashikataHasseiGaku3KessanNashi
            newKamokuRow.HasseiGaku3KessanNashi = kamokuRow(0).HasseiGaku3KessanNashi
            newKamokuRow.Zandaka3KessanNashi = kamokuRow(0).Zandaka3KessanNashi

            newKamokuRow.KarikataHasseiGaku4KessanNashi = kamokuRow(0).KarikataHasseiGaku4KessanNashi
            newKamokuRow.KashikataHasseiGaku4KessanNashi = kamokuRow(0).KashikataHasseiGaku4KessanNashi
            newKamokuRow.HasseiGaku4KessanNashi = kamokuRow(0).HasseiGaku4KessanNashi
            newKamokuRow.Zandaka4KessanNashi = kamokuRow(0).Zandaka4KessanNashi

            newKamokuRow.KarikataHasseiGaku5KessanNashi = kamokuRow(0).KarikataHasseiGaku5KessanNashi
            newKamokuRow.KashikataHasseiGaku5KessanNashi = kamokuRow(0).KashikataHasseiGaku5KessanNashi
            newKamokuRow.HasseiGaku5KessanNashi = kamokuRow(0).HasseiGaku5KessanNashi
            newKamokuRow.Zandaka5KessanNashi = kamokuRow(0).Zandaka5KessanNashi

            newKamokuRow.KarikataHasseiGaku6KessanNashi = kamokuRow(0).KarikataHasseiGaku6KessanNashi
            newKamokuRow.KashikataHasseiGaku6KessanNashi = kamokuRow(0).KashikataHasseiGaku6KessanNashi
            newKamokuRow.HasseiGaku6KessanNashi = kamokuRow(0).HasseiGaku6KessanNashi
            newKamokuRow.Zandaka6KessanNashi = kamokuRow(0).Zandaka6KessanNashi

            newKamokuRow.KarikataHasseiGaku7KessanNashi = kamokuRow(0).KarikataHasseiGaku7KessanNashi
            newKamokuRow.KashikataHasseiGaku7KessanNashi = kamokuRow(0).KashikataHasseiGaku7KessanNashi
            newKamokuRow.HasseiGaku7KessanNashi = kamokuRow(0).HasseiGaku7KessanNashi
            newKamokuRow.Zandaka7KessanNashi = kamokuRow(0).Zandaka7KessanNashi

            newKamokuRow.KarikataHasseiGaku8KessanNashi = kamokuRow(0).KarikataHasseiGaku8KessanNashi
            newKamokuRow.KashikataHasseiGaku8KessanNashi = kamokuRow(0).KashikataHasseiGaku8KessanNashi
            newKamokuRow.HasseiGaku8KessanNashi = kamokuRow(0).HasseiGaku8KessanNashi
            newKamokuRow.Zandaka8KessanNashi = kamokuRow(0).Zandaka8KessanNashi

            newKamokuRow.KarikataHasseiGaku9KessanNashi = kamokuRow(0).KarikataHasseiGaku9KessanNashi
            newKamokuRow.KashikataHasseiGaku9KessanNashi = kamokuRow(0).KashikataHasseiGaku9KessanNashi
            newKamokuRow.HasseiGaku9KessanNashi = kamokuRow(0).HasseiGaku9KessanNashi
            newKamokuRow.Zandaka9KessanNashi = kamokuRow(0).Zandaka9KessanNashi

            newKamokuRow.KarikataHasseiGaku10KessanNashi = kamokuRow(0).KarikataHasseiGaku10KessanNashi
            newKamokuRow.KashikataHasseiGaku10KessanNashi = kamokuRow(0).KashikataHasseiGaku10KessanNashi
            newKamokuRow.HasseiGaku10KessanNashi = kamokuRow(0).HasseiGaku10KessanNashi
            newKamokuRow.Zandaka10KessanNashi = kamokuRow(0).Zandaka10KessanNashi

            newKamokuRow.KarikataHasseiGaku11KessanNashi = kamokuRow(0).KarikataHasseiGaku11KessanNashi
            newKamokuRow.KashikataHasseiGaku11KessanNashi = kamokuRow(0).KashikataHasseiGaku11KessanNashi
            newKamokuRow.HasseiGaku11KessanNashi = kamokuRow(0).HasseiGaku11KessanNashi
            newKamokuRow.Zandaka11KessanNashi = kamokuRow(0).Zandaka11KessanNashi

            newKamokuRow.KarikataHasseiGaku12KessanNashi = kamokuRow(0).KarikataHasseiGaku12KessanNashi
            newKamokuRow.KashikataHasseiGaku12KessanNashi = kamokuRow(0).KashikataHasseiGaku12KessanNashi
            newKamokuRow.HasseiGaku12KessanNashi = kamokuRow(0).HasseiGaku12KessanNashi
            newKamokuRow.Zandaka12KessanNashi = kamokuRow(0).Zandaka12KessanNashi

            ' Period 13 exists among the balance columns, while the budget row built in
            ' CopyGokeiYosan has only 12 monthly amounts.
            newKamokuRow.KarikataHasseiGaku13KessanNashi = kamokuRow(0).KarikataHasseiGaku13KessanNashi
            newKamokuRow.KashikataHasseiGaku13KessanNashi = kamokuRow(0).KashikataHasseiGaku13KessanNashi
            newKamokuRow.HasseiGaku13KessanNashi = kamokuRow(0).HasseiGaku13KessanNashi
            newKamokuRow.Zandaka13KessanNashi = kamokuRow(0).Zandaka13KessanNashi

            ' This is the second run of 13 period groups, the columns without the KessanNashi
            ' suffix, copied one for one in the same order.
            newKamokuRow.KarikataHasseiGaku1 = kamokuRow(0).KarikataHasseiGaku1
            newKamokuRow.KashikataHasseiGaku1 = kamokuRow(0).KashikataHasseiGaku1
            newKamokuRow.HasseiGaku1 = kamokuRow(0).HasseiGaku1
            newKamokuRow.Zandaka1 = kamokuRow(0).Zandaka1

            newKamokuRow.KarikataHasseiGaku2 = kamokuRow(0).KarikataHasseiGaku2
            newKamokuRow.KashikataHasseiGaku2 = kamokuRow(0).KashikataHasseiGaku2
            newKamokuRow.HasseiGaku2 = kamokuRow(0).HasseiGaku2
            newKamokuRow.Zandaka2 = kamokuRow(0).Zandaka2

            newKamokuRow.KarikataHasseiGaku3 = kamokuRow(0).KarikataHasseiGaku3
            newKamokuRow.KashikataHasseiGaku3 = kamokuRow(0).KashikataHasseiGaku3
            newKamokuRow.HasseiGaku3 = kamokuRow(0).HasseiGaku3
            newKamokuRow.Zandaka3 = kamokuRow(0).Zandaka3

            newKamokuRow.KarikataHasseiGaku4 = kamokuRow(0).KarikataHasseiGaku4
            newKamokuRow.KashikataHasseiGaku4 = kamokuRow(0).KashikataHasseiGaku4
            newKamokuRow.HasseiGaku4 = kamokuRow(0).HasseiGaku4
            newKamokuRow.Zandaka4 = kamokuRow(0).Zandaka4

            newKamokuRow.KarikataHasseiGaku5 = kamokuRow(0).KarikataHasseiGaku5
            newKamokuRow.KashikataHasseiGaku5 = kamokuRow(0).KashikataHasseiGaku5
            newKamokuRow.HasseiGaku5 = kamokuRow(0).HasseiGaku5
            newKamokuRow.Zandaka5 = kamokuRow(0).Zandaka5

            newKamokuRow.KarikataHasseiGaku6 = kamokuRow(0).KarikataHasseiGaku6
            newKamokuRow.KashikataHasseiGaku6 = kamokuRow(0).KashikataHasseiGaku6
            newKamokuRow.HasseiGaku6 = kamokuRow(0).HasseiGaku6
            newKamokuRow.Zandaka6 = kamokuRow(0).Zandaka6

            newKamokuRow.KarikataHasseiGaku7 = kamokuRow(0).KarikataHasseiGaku7
            newKamokuRow.KashikataHasseiGaku7 = kamokuRow(0).KashikataHasseiGaku7
            newKamokuRow.HasseiGaku7 = kamokuRow(0).HasseiGaku7
            newKamokuRow.Zandaka7 = kamokuRow(0).Zandaka7

            newKamokuRow.KarikataHasseiGaku8 = kamokuRow(0).KarikataHasseiGaku8
            newKamokuRow.KashikataHasseiGaku8 = kamokuRow(0).KashikataHasseiGaku8
            newKamokuRow.HasseiGaku8 = kamokuRow(0).HasseiGaku8
            newKamokuRow.Zandaka8 = kamokuRow(0).Zandaka8

            newKamokuRow.KarikataHasseiGaku9 = kamokuRow(0).KarikataHasseiGaku9
            newKamokuRow.KashikataHasseiGaku9 = kamokuRow(0).KashikataHasseiGaku9
            newKamokuRow.HasseiGaku9 = kamokuRow(0).HasseiGaku9
            newKamokuRow.Zandaka9 = kamokuRow(0).Zandaka9

            newKamokuRow.KarikataHasseiGaku10 = kamokuRow(0).KarikataHasseiGaku10
            newKamokuRow.KashikataHasseiGaku10 = kamokuRow(0).KashikataHasseiGaku10
            newKamokuRow.HasseiGaku10 = kamokuRow(0).HasseiGaku10
            newKamokuRow.Zandaka10 = kamokuRow(0).Zandaka10

            newKamokuRow.KarikataHasseiGaku11 = kamokuRow(0).KarikataHasseiGaku11
            newKamokuRow.KashikataHasseiGaku11 = kamokuRow(0).KashikataHasseiGaku11
            newKamokuRow.HasseiGaku11 = kamokuRow(0).HasseiGaku11
            newKamokuRow.Zandaka11 = kamokuRow(0).Zandaka11

            newKamokuRow.KarikataHasseiGaku12 = kamokuRow(0).KarikataHasseiGaku12
            newKamokuRow.KashikataHasseiGaku12 = kamokuRow(0).KashikataHasseiGaku12
            newKamokuRow.HasseiGaku12 = kamokuRow(0).HasseiGaku12
            newKamokuRow.Zandaka12 = kamokuRow(0).Zandaka12

            newKamokuRow.KarikataHasseiGaku13 = kamokuRow(0).KarikataHasseiGaku13
            newKamokuRow.KashikataHasseiGaku13 = kamokuRow(0).KashikataHasseiGaku13
            newKamokuRow.HasseiGaku13 = kamokuRow(0).HasseiGaku13
            newKamokuRow.Zandaka13 = kamokuRow(0).Zandaka13

        Else
            ' 科目残高データがない場合

            newKamokuRow.GokeiNaibuID = chohyoRow.InyoKamokuNaibuID
            newKamokuRow.GokeiCode = 0  ' 6桁目の帳票順序コードでセットされるため、初期値を設定
            ' Name, table class and sign class become empty strings, and the numeric attributes
            ' become zero. These match the defaults CopyGokeiYosan uses for its fallback row.
            newKamokuRow.GokeiHyojiName = String.Empty

            newKamokuRow.KakuchoHyoKbn = chohyoRow.HyoKbn  ' キー項目
            newKamokuRow.GyoRenban = chohyoRow.GyoRenban   ' キー項目

            ' Every column written by the copy branch is also written in this branch, so the same
            ' set of columns ends up filled either way.
            newKamokuRow.HyoKbn = String.Empty
            newKamokuRow.LevelKbn = 0
            newKamokuRow.SeifuKbn = String.Empty
            newKamokuRow.ShukeisakiNaibuID = 0
            ' A zero opening balance here means the check functions would treat the line as empty
            ' unless budget data is nonzero.
            newKamokuRow.KishuZandaka = 0

            ' All 13 KessanNashi groups are zeroed, with debit, credit, net and balance for each
            ' period.
            newKamokuRow.KarikataHasseiGaku1KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku1KessanNashi = 0
            newKamokuRow.HasseiGaku1KessanNashi = 0
            newKamokuRow.Zandaka1KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku2KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku2KessanNashi = 0
            newKamokuRow.HasseiGaku2KessanNashi = 0
            newKamokuRow.Zandaka2KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku3KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku3KessanNashi = 0
            newKamokuRow.HasseiGaku3KessanNashi = 0
            newKamokuRow.Zandaka3KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku4KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku4KessanNashi = 0
            newKamokuRow.HasseiGaku4KessanNashi = 0
            newKamokuRow.Zandaka4KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku5KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku5KessanNashi = 0
            newKamokuRow.HasseiGaku5KessanNashi = 0
            newKamokuRow.Zandaka5KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku6KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku6KessanNashi = 0
            newKamokuRow.HasseiGaku6KessanNashi = 0
            newKamokuRow.Zandaka6KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku7KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku7KessanNashi = 0
            newKamokuRow.HasseiGaku7KessanNashi = 0
            newKamokuRow.Zandaka7KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku8KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku8KessanNashi = 0
            newKamokuRow.HasseiGaku8KessanNashi = 0
            newKamokuRow.Zandaka8KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku9KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku9KessanNashi = 0
            newKamokuRow.HasseiGaku9KessanNashi = 0
            newKamokuRow.Zandaka9KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku10KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku10KessanNashi = 0
            newKamokuRow.HasseiGaku10KessanNashi = 0
            newKamokuRow.Zandaka10KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku11KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku11KessanNashi = 0
            newKamokuRow.HasseiGaku11KessanNashi = 0
            newKamokuRow.Zandaka11KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku12KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku12KessanNashi = 0
            newKamokuRow.HasseiGaku12KessanNashi = 0
            newKamokuRow.Zandaka12KessanNashi = 0

            newKamokuRow.KarikataHasseiGaku13KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku13KessanNashi = 0
            newKamokuRow.HasseiGaku13KessanNashi = 0
            newKamokuRow.Zandaka13KessanNashi = 0


            ' All 13 plain period groups are zeroed the same way, ending with period 13.
            newKamokuRow.KarikataHasseiGaku1 = 0
            newKamokuRow.KashikataHasseiGaku1 = 0
            newKamokuRow.HasseiGaku1 = 0
            newKamokuRow.Zandaka1 = 0

            newKamokuRow.KarikataHasseiGaku2 = 0
            newKamokuRow.KashikataHasseiGaku2 = 0
            newKamokuRow.HasseiGaku2 = 0
            newKamokuRow.Zandaka2 = 0

            newKamokuRow.KarikataHasseiGaku3 = 0
            newKamokuRow.KashikataHasseiGaku3 = 0
            newKamokuRow.HasseiGaku3 = 0
            newKamokuRow.Zandaka3 = 0

            newKamokuRow.KarikataHasseiGaku4 = 0
            newKamokuRow.KashikataHasseiGaku4 = 0
            newKamokuRow.HasseiGaku4 = 0
            newKamokuRow.Zandaka4 = 0

            newKamokuRow.KarikataHasseiGaku5 = 0
            newKamokuRow.KashikataHasseiGaku5 = 0
            newKamokuRow.HasseiGaku5 = 0
            newKamokuRow.Zandaka5 = 0

            newKamokuRow.KarikataHasseiGaku6 = 0
            newKamokuRow.KashikataHasseiGaku6 = 0
            newKamokuRow.HasseiGaku6 = 0
            newKamokuRow.Zandaka6 = 0

            newKamokuRow.KarikataHasseiGaku7 = 0
            newKamokuRow.KashikataHasseiGaku7 = 0
            newKamokuRow.HasseiGaku7 = 0
            newKamokuRow.Zandaka7 = 0

            newKamokuRow.KarikataHasseiGaku8 = 0
            newKamokuRow.KashikataHasseiGaku8 = 0
            newKamokuRow.HasseiGaku8 = 0
            newKamokuRow.Zandaka8 = 0

            newKamokuRow.KarikataHasseiGaku9 = 0
            newKamokuRow.KashikataHasseiGaku9 = 0
            newKamokuRow.HasseiGaku9 = 0
            newKamokuRow.Zandaka9 = 0

            newKamokuRow.KarikataHasseiGaku10 = 0
            newKamokuRow.KashikataHasseiGaku10 = 0
            newKamokuRow.HasseiGaku10 = 0
            newKamokuRow.Zandaka10 = 0

            newKamokuRow.KarikataHasseiGaku11 = 0
            newKamokuRow.KashikataHasseiGaku11 = 0
            newKamokuRow.HasseiGaku11 = 0
            newKamokuRow.Zandaka11 = 0

            newKamokuRow.KarikataHasseiGaku12 = 0
            newKamokuRow.KashikataHasseiGaku12 = 0
            newKamokuRow.HasseiGaku12 = 0
            newKamokuRow.Zandaka12 = 0

            newKamokuRow.KarikataHasseiGaku13 = 0
            newKamokuRow.KashikataHasseiGaku13 = 0
            newKamokuRow.HasseiGaku13 = 0
            newKamokuRow.Zandaka13 = 0

        End If

    End Sub

    ''' <summary>
    ''' This fills newYosanRow from the first element of yosanRow, or with zero and blank defaults
    ''' when the array is empty. It follows the same pattern as CopyGokeiZandaka, with the key
    ''' columns again taken from chohyoRow. It carries the annual budget plus 12 monthly amounts,
    ''' which is the set the check functions sum month by month.
    ''' </summary>
    Private Sub CopyGokeiYosan(ByVal newYosanRow As CZaiGokeiKamokuYosanKakuchoData.C_ZaiGokeiKamokuYosanKakuchoRow _
                               , ByVal yosanRow() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow _
                               , ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)

        ' Only element 0 is used; later elements in the array are ignored.
        If yosanRow.Length > 0 Then

            ' The total-account internal ID comes from the budget row when one exists.
            newYosanRow.GokeiNaibuID = yosanRow(0).GokeiNaibuID

            ' The keys come from the report order row in both branches, matching the balance copy.
            ' This lets a balance row and a budget row built for the same report line share
            ' KakuchoHyoKbn and GyoRenban.
            newYosanRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newYosanRow.GyoRenban = chohyoRow.GyoRenban

            ' The budget row's name column is HyojiName, while the balance row uses
            ' GokeiHyojiName.
            newYosanRow.GokeiCode = yosanRow(0).GokeiCode
            newYosanRow.HyojiName = yosanRow(0).HyojiName
            newYosanRow.HyoKbn = yosanRow(0).HyoKbn
            newYosanRow.LevelKbn = yosanRow(0).LevelKbn
            newYosanRow.SeifuKbn = yosanRow(0).SeifuKbn
            newYosanRow.ShukeisakiNaibuID = yosanRow(0).ShukeisakiNaibuID
            ' The annual budget is copied as its own column; it is not recomputed from the monthly
            ' amounts below.
            newYosanRow.NenYosanGaku = yosanRow(0).NenYosanGaku
            ' The twelve monthly budget amounts are copied in month order, 1 through 12.
            newYosanRow.YosanGaku1 = yosanRow(0).YosanGaku1
            newYosanRow.YosanGaku2 = yosanRow(0).YosanGaku2
            newYosanRow.YosanGaku3 = yosanRow(0).YosanGaku3
            newYosanRow.YosanGaku4 = yosanRow(0).YosanGaku4
            newYosanRow.YosanGaku5 = yosanRow(0).YosanGaku5
            newYosanRow.YosanGaku6 = yosanRow(0).YosanGaku6
            newYosanRow.YosanGaku7 = yosanRow(0).YosanGaku7
            newYosanRow.YosanGaku8 = yosanRow(0).YosanGaku8
            newYosanRow.YosanGaku9 = yosanRow(0).YosanGaku9
            newYosanRow.YosanGaku10 = yosanRow(0).YosanGaku10
            newYosanRow.YosanGaku11 = yosanRow(0).YosanGaku11
            newYosanRow.YosanGaku12 = yosanRow(0).YosanGaku12

        Else
            ' 科目予算データがない場合

            newYosanRow.GokeiNaibuID = chohyoRow.InyoKamokuNaibuID

            ' Even with no budget data, the row is keyed by the report line, and its internal ID
            ' falls back to the order row's InyoKamokuNaibuID.
            newYosanRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newYosanRow.GyoRenban = chohyoRow.GyoRenban

            newYosanRow.GokeiCode = 0  ' 6桁目の帳票順序コードでセットされるため、初期値を設定
            ' Text attributes become empty strings and numeric attributes become zero, the same
            ' defaults as the balance fallback.
            newYosanRow.HyojiName = String.Empty
            newYosanRow.HyoKbn = String.Empty
            newYosanRow.LevelKbn = 0
            newYosanRow.SeifuKbn = String.Empty
            newYosanRow.ShukeisakiNaibuID = 0
            ' The annual and monthly budgets are all zeroed, so this row adds nothing to any
            ' budget total.
            newYosanRow.NenYosanGaku = 0
            newYosanRow.YosanGaku1 = 0
            newYosanRow.YosanGaku2 = 0
            newYosanRow.YosanGaku3 = 0
            newYosanRow.YosanGaku4 = 0
            newYosanRow.YosanGaku5 = 0
            newYosanRow.YosanGaku6 = 0
            newYosanRow.YosanGaku7 = 0
            newYosanRow.YosanGaku8 = 0
            newYosanRow.YosanGaku9 = 0
            newYosanRow.YosanGaku10 = 0
            newYosanRow.YosanGaku11 = 0
            newYosanRow.YosanGaku12 = 0

        End If

    End Sub
#End Region

End Class
