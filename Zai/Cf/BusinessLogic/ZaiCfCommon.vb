' Keeps the user context passed at construction and offers helpers that pick one period's value
' out of a balance row whose thirteen periods are stored as separate numbered columns. Three
' helpers read a total-account balance row (balance, debit amount, credit amount), and three read
' the same values from an account balance row. Each maps tsukisu 1 through 13 to the column with
' that suffix. Any other tsukisu falls out of the Select Case and raises Pap05Exception with a
' message naming the helper. The helpers use neither the stored context nor other fields, so they
' can be called in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' CF機能の共通メソッド処理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfCommon
    Inherits BusinessLogicBase

    '=========================================================
    '定数宣言
    '=========================================================
#Region " 定数宣言 "

#End Region

    '=========================================================
    'フィールド宣言
    '=========================================================
#Region " フィールド宣言 "

    ' ユーザーコンテキスト
    Private userContext As UserContextData = Nothing

    Private kanjoKamokuTable As ZaiKanjoKamokuData = Nothing
    Private hojoKamokuTable As ZaiHojoKamokuData = Nothing
    Private gokeiKamokuTable As ZaiGokeiKamokuData = Nothing
    Private choseiKamokuTable As ZaiCFChoseiKamokuData = Nothing

#End Region

    '=========================================================
    'コンストラクタ
    '=========================================================
#Region "　New　"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal userContext As UserContextData)
        ' ユーザーコンテキストが渡されていない場合はエラー
        If userContext Is Nothing Then
            ' A missing context fails here at construction instead of in a later call.
            Throw New Pap05Exception("引数不正")
        End If

        ' Because of the check above, the stored context is never Nothing once an instance exists.
        Me.userContext = userContext
    End Sub
#End Region

    '=========================================================
    '「合計科目残高」テーブル関連処理
    '=========================================================
#Region " GetZandakaFromGokeiZandaka　（合計科目残高)"

    ''' <summary>
    ''' 合計科目残高取得処理
    ''' </summary>
    ''' <param name="row">合計科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>残高</returns>
    ''' <remarks></remarks>
    Public Function GetZandakaFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                          ByVal tsukisu As Integer) As Decimal

        ' tsukisu picks the balance column with the same suffix, e.g. 5 returns Zandaka5 and 13
        ' returns Zandaka13; the value is returned as stored, with no summing or sign change.
        Select Case tsukisu
            Case 1
                Return row.Zandaka1
            Case 2
                Return row.Zandaka2
            Case 3
                Return row.Zandaka3
            Case 4
                Return row.Zandaka4
            Case 5
                Return row.Zandaka5
            Case 6
                Return row.Zandaka6
            Case 7
                Return row.Zandaka7
            Case 8
                Return row.Zandaka8
            Case 9
                Return row.Zandaka9
            Case 10
                Return row.Zandaka10
            Case 11
                Return row.Zandaka11
            Case 12
                Return row.Zandaka12
            Case 13
                Return row.Zandaka13
        End Select

        ' Reached only when tsukisu is outside 1 to 13, such as 0 or 14; the caller gets an
        ' exception rather than a zero.
        Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
    End Function

    ''' <summary>
    ''' 合計科目借方発生額取得処理
    ''' </summary>
    ''' <param name="row">合計科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>発生額</returns>
    ''' <remarks></remarks>
    Public Function GetKariHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                              ByVal tsukisu As Integer) As Decimal

        ' Same 1-to-13 mapping onto the debit amount columns: tsukisu 3 returns
        ' KarikataHasseiGaku3.
        Select Case tsukisu
            Case 1
                Return row.KarikataHasseiGaku1
            Case 2
                Return row.KarikataHasseiGaku2
            Case 3
                Return row.KarikataHasseiGaku3
            Case 4
                Return row.KarikataHasseiGaku4
            Case 5
                Return row.KarikataHasseiGaku5
            Case 6
                Return row.KarikataHasseiGaku6
            Case 7
                Return row.KarikataHasseiGaku7
            Case 8
                Return row.KarikataHasseiGaku8
            Case 9
                Return row.KarikataHasseiGaku9
            Case 10
                Return row.KarikataHasseiGaku10
            Case 11
                Return row.KarikataHasseiGaku11
            Case 12
                Return row.KarikataHasseiGaku12
            Case 13
                Return row.KarikataHasseiGaku13
        End Select

        ' An out-of-range tsukisu raises an exception whose message names the debit helper, so the
        ' failing lookup can be told apart.
        Throw New Pap05Exception("合計科目借方発生額取得処理でエラーが発生しました")
    End Function

    ''' <summary>
    ''' 合計科目貸方発生額取得処理
    ''' </summary>
    ''' <param name="row">合計科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>発生額</returns>
    ''' <remarks></remarks>
    Public Function GetKashiHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                              ByVal tsukisu As Integer) As Decimal

        ' Credit counterpart of the debit helper: tsukisu 12 returns KashikataHasseiGaku12.
        Select Case tsukisu
            Case 1
                Return row.KashikataHasseiGaku1
            Case 2
                Return row.KashikataHasseiGaku2
            Case 3
                Return row.KashikataHasseiGaku3
            Case 4
                Return row.KashikataHasseiGaku4
            Case 5
                Return row.KashikataHasseiGaku5
            Case 6
                Return row.KashikataHasseiGaku6
            Case 7
                Return row.KashikataHasseiGaku7
            Case 8
                Return row.KashikataHasseiGaku8
            Case 9
                Return row.KashikataHasseiGaku9
            Case 10
                Return row.KashikataHasseiGaku10
            Case 11
                Return row.KashikataHasseiGaku11
            Case 12
                Return row.KashikataHasseiGaku12
            Case 13
                Return row.KashikataHasseiGaku13
        End Select

        ' Reached only for tsukisu outside 1 to 13; the message names the credit helper.
        Throw New Pap05Exception("合計科目貸方発生額取得処理でエラーが発生しました")
    End Function
#End Region

    '=========================================================
    '「勘定科目残高」テーブル関連処理
    '=========================================================
#Region " GetZandakaFromKamokuZandaka　（勘定科目残高)"

    ''' <summary>
    ''' 勘定科目残高取得処理
    ''' </summary>
    ''' <param name="row">勘定科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>残高</returns>
    ''' <remarks></remarks>
    Public Function GetZandakaFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                          ByVal tsukisu As Integer) As Decimal

        ' Same mapping as the total-account balance helper but on a C_ZaiKamokuZandakaRow; only
        ' the row type differs, so a change to the period range must be made in both.
        Select Case tsukisu
            Case 1
                Return row.Zandaka1
            Case 2
                Return row.Zandaka2
            Case 3
                Return row.Zandaka3
            Case 4
                Return row.Zandaka4
            Case 5
                Return row.Zandaka5
            Case 6
                Return row.Zandaka6
            Case 7
                Return row.Zandaka7
            Case 8
                Return row.Zandaka8
            Case 9
                Return row.Zandaka9
            Case 10
                Return row.Zandaka10
            Case 11
                Return row.Zandaka11
            Case 12
                Return row.Zandaka12
            Case 13
                Return row.Zandaka13
        End Select

        ' Reached only for tsukisu outside 1 to 13; the message names the account balance helper
        ' rather than the total-account one.
        Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
    End Function

    ''' <summary>
    ''' 勘定科目借方発生額取得処理
    ''' </summary>
    ''' <param name="row">勘定科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>発生額</returns>
    ''' <remarks></remarks>
    Public Function GetKariHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                          ByVal tsukisu As Integer) As Decimal

        ' Debit amount columns of the account balance row, e.g. tsukisu 1 returns
        ' KarikataHasseiGaku1.
        Select Case tsukisu
            Case 1
                Return row.KarikataHasseiGaku1
            Case 2
                Return row.KarikataHasseiGaku2
            Case 3
                Return row.KarikataHasseiGaku3
            Case 4
                Return row.KarikataHasseiGaku4
            Case 5
                Return row.KarikataHasseiGaku5
            Case 6
                Return row.KarikataHasseiGaku6
            Case 7
                Return row.KarikataHasseiGaku7
            Case 8
                Return row.KarikataHasseiGaku8
            Case 9
                Return row.KarikataHasseiGaku9
            Case 10
                Return row.KarikataHasseiGaku10
            Case 11
                Return row.KarikataHasseiGaku11
            Case 12
                Return row.KarikataHasseiGaku12
            Case 13
                Return row.KarikataHasseiGaku13
        End Select

        ' Reached only for tsukisu outside 1 to 13; the message names the account debit helper.
        Throw New Pap05Exception("勘定科目借方発生額取得処理でエラーが発生しました")
    End Function

    ''' <summary>
    ''' 勘定科目貸方発生額取得処理
    ''' </summary>
    ''' <param name="row">勘定科目残高テーブルの行</param>
    ''' <param name="tsukisu">月（１：４月・２：５月・１３：４月）</param>
    ''' <returns>発生額</returns>
    ''' <remarks></remarks>
    Public Function GetKashiHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                          ByVal tsukisu As Integer) As Decimal

        ' Credit amount columns of the account balance row, e.g. tsukisu 7 returns
        ' KashikataHasseiGaku7.
        Select Case tsukisu
            Case 1
                Return row.KashikataHasseiGaku1
            Case 2
                Return row.KashikataHasseiGaku2
            Case 3
                Return row.KashikataHasseiGaku3
            Case 4
                Return row.KashikataHasseiGaku4
            Case 5
                Return row.KashikataHasseiGaku5
            Case 6
                Return row.KashikataHasseiGaku6
            Case 7
                Return row.KashikataHasseiGaku7
            Case 8
                Return row.KashikataHasseiGaku8
            Case 9
                Return row.KashikataHasseiGaku9
            Case 10
                Return row.KashikataHasseiGaku10
            Case 11
                Return row.KashikataHasseiGaku11
            Case 12
                Return row.KashikataHasseiGaku12
            Case 13
                Return row.KashikataHasseiGaku13
        End Select

        ' Reached only for tsukisu outside 1 to 13; the message names the account credit helper,
        ' so no out-of-range value ever yields a default amount.
        Throw New Pap05Exception("勘定科目貸方発生額取得処理でエラーが発生しました")
    End Function
#End Region

End Class
