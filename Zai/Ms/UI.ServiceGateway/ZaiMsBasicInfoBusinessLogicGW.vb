' Client-side gateway for the basic information settings screen. Each public method passes the
' caller's user context, a fixed operation name and its own arguments to the Invoke method
' inherited from ServiceGatewayBase, then casts the returned Object to the declared type. The
' class holds no fields, so no call here depends on an earlier one.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsBasicInfoResultData
Imports DC2 = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData

''' <summary>
''' ZaiMsBasicInfoBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsBasicInfoBusinessLogicGW

    Inherits ServiceGatewayBase

    '基本情報設定呼出し
    Public Function GetData(ByVal userContext As FC) As DC
        ' The cast is the only processing. A Nothing reply stays Nothing, and an object of another
        ' type throws InvalidCastException.
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function
    ''' <summary>
    ''' 基本情報設定画面追加-基本情報設定を登録する
    ''' </summary>
    Public Function SetData(ByVal userContext As FC, ByVal resultData As DC, _
                            ByVal isMultiUserEnable As Boolean, ByVal isKabunushiTotalReCalc As Boolean, ByVal isZandakaRecalc As Boolean, ByVal isKazeiKbnSettei As Boolean, _
                            ByVal kazeiKbnSetteiFromTsuki As Integer, ByVal kazeiKbnSetteiToTsuki As Integer) As String

        ' The seven values after the operation name are passed by position in exactly this order,
        ' so adding or reordering parameters changes what Invoke receives. The month range is
        ' forwarded without any check here.
        Return CType(Me.Invoke(userContext, "SetData", resultData, isMultiUserEnable, isKabunushiTotalReCalc, isZandakaRecalc, isKazeiKbnSettei, kazeiKbnSetteiFromTsuki, kazeiKbnSetteiToTsuki), String)


    End Function
    ''' <summary>
    ''' 基本情報設定画面追加-利益金処分用Entity作成
    ''' </summary>
    Public Function GetRiekikinShobunNameData(ByVal userContext As FC) As DC2
        Return CType(Me.Invoke(userContext, "GetRiekikinShobunNameData"), DC2)

    End Function

    Public Function GetShiwakeUseBeforeTermNewTaxMonth(ByVal usercontext As FC) As Integer
        ' CType turns a Nothing reply into 0 for Integer, so a caller cannot tell an absent value
        ' from a real 0.
        Return CType(Me.Invoke(usercontext, "GetShiwakeUseBeforeTermNewTaxMonth"), Integer)

    End Function

    Public Function GetTokiUseBeforeTermNewTaxMonth(ByVal usercontext As FC) As Integer
        Return CType(Me.Invoke(usercontext, "GetTokiUseBeforeTermNewTaxMonth"), Integer)

    End Function

    Public Function GetSubInputUser(ByVal userContext As FC) As String
        Return CType(Me.Invoke(userContext, "GetSubInputUser"), String)

    End Function

    Public Function GetInvoiceKeikasochiUse(ByVal usercontext As FC, ByVal isUseOutSide As Boolean) As System.Collections.Generic.List(Of Integer)
        ' The reply must already be a List(Of Integer), because CType does not build a list from
        ' another collection type.
        Return CType(Me.Invoke(usercontext, "GetInvoiceKeikasochiUse", isUseOutSide), System.Collections.Generic.List(Of Integer))
    End Function


End Class
