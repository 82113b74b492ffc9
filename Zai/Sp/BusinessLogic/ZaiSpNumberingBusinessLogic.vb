' Runs the renumbering process and checks whether transfer vouchers exist, each by delegating to a
' new numbering data-access object. Numbering passes the period category, month range, order
' category, target category and start number straight through. No range check is made here on
' fromTsuki, toTsuki or startNo. IsExistFurikaeDenpyo turns the transfer-voucher count between two
' dates, as returned by the data-access object, into a Boolean. Neither method keeps state, so
' they can be called in any order.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 番号振り直しビジネスロジック
''' </summary>
<ClassVersionAttribute("1.5.0")> _
Public Class ZaiSpNumberingBusinessLogic
    Inherits BusinessLogicBase

#Region "Numbering 番号振り直し処理"

    '-------------------------------------------------------------------------------
    '　機能：番号振り直し処理を行う
    '　引数：userContext：ユーザコンテキスト情報
    '       ：kiKbn：期区分
    '       ：fromTsuki：対象期間From
    '       ：toTsuki：対象期間To
    '       ：numberingOrderKbn：番号振り直し順区分
    '       ：numberingShiteiKbn：番号振り直し指定区分
    '       ：startNo：開始番号
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Public Sub Numbering(ByVal userContext As UserContextData, _
                         ByVal kiKbn As String, _
                         ByVal fromTsuki As Integer, _
                         ByVal toTsuki As Integer, _
                         ByVal numberingOrderKbn As String, _
                         ByVal numberingShiteiKbn As String, _
                         ByVal startNo As Integer)


        'データアクセスクラスの生成
        Dim numberingDac As New ZaiSpNumberingDac()

        '番号振り直し処理を行う
        numberingDac.Numbering(userContext, kiKbn, fromTsuki, toTsuki, numberingOrderKbn, numberingShiteiKbn, startNo, Nothing, Nothing, 0)

        numberingDac = Nothing

    End Sub


#End Region

#Region "IsExistFurikaeDenpyo 振り替え伝票が存在するか"

    ''' <summary>
    ''' 振り替え伝票が存在するか
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromDate">開始日付</param>
    ''' <param name="toDate">終了日付</param>
    ''' <returns>振り替え伝票が存在する場合True</returns>
    Public Function IsExistFurikaeDenpyo(ByVal userContext As UserContextData, _
                                         ByVal fromDate As Date, _
                                         ByVal toDate As Date) As Boolean

        Dim cnt As Integer

        '振り替え伝票数を取得
        Dim numberingDac As New ZaiSpNumberingDac()
        ' The count covers fromDate to toDate as given, with no check that fromDate is not later
        ' than toDate.
        cnt = numberingDac.GetFurikaeDenpyoCount(userContext, fromDate, toDate, Nothing, Nothing, 0)


        ' result starts as False, the Boolean default, and becomes True only for a positive count:
        ' a count of 0 gives False, and a count of 3 gives True.
        Dim result As Boolean
        If 0 < cnt Then
            result = True
        End If
        numberingDac = Nothing

        Return result

    End Function

#End Region

End Class
