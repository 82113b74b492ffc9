' Provides Zeiritsu, KazeiKbn and name lookups, each wrapping one Invoke call whose operation name
' repeats the method name. Callers pass the data set to read from (ZaiZeiritsuData,
' ZaiKazeiKbnData or ZaiKbnNameInfoData) with selection values, and they get typed results back.
' The Zeiritsu calls share the leading arguments zeiritsuDs, useBeforeTermNewTax and zeiritsuDate
' in that order. The KazeiKbn calls share kazeiKbnDs, jigyobunruiType, kazeiType, shoriKbn, kiKbn
' and isInvalidKazeiKbnUse, and they insert kazeiKbn after kazeiType where a single code is given.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwShohizeiKbnLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' This returns an array of ZaiFwZeiritsuListData, and useBeforeTermNewTax is an Integer, not a
    ''' Boolean, forwarded unchanged.
    ''' </summary>
    Public Function GetZeiritsuList(ByVal userContext As UserContextData, _
                                    ByVal zeiritsuDs As ZaiZeiritsuData, _
                                    ByVal useBeforeTermNewTax As Integer, _
                                    ByVal zeiritsuDate As Date) As ZaiFwZeiritsuListData()

        Return Invoke(userContext, "GetZeiritsuList", zeiritsuDs, useBeforeTermNewTax, zeiritsuDate)
    End Function

    '2017/04/11 追加 【バグ管理】No.893 未計上税抜欄の選択が適さないバグの対応
    Public Function GetZeiritsuListUnknownTax(ByVal userContext As UserContextData, _
                                    ByVal zeiritsuDs As ZaiZeiritsuData, _
                                    ByVal useBeforeTermNewTax As Integer, _
                                    ByVal zeiritsuDate As Date, _
                                    ByVal useUnknownTax As Boolean) As ZaiFwZeiritsuListData()

        ' This sends the same three arguments as GetZeiritsuList, then useUnknownTax last, so the
        ' shared leading order is unchanged.
        Return Invoke(userContext, "GetZeiritsuListUnknownTax", zeiritsuDs, useBeforeTermNewTax, zeiritsuDate, useUnknownTax)
    End Function

    '2014/01/23 追加 税地方税一体
    '課税区分の消費税率を取得する(税込欄、税込内訳欄、インボイス対応で追加する消費税用か)
    Public Function GetZeiritsuListInput(ByVal userContext As UserContextData, _
                                    ByVal zeiritsuDs As ZaiZeiritsuData, _
                                    ByVal useBeforeTermNewTax As Integer, _
                                    ByVal zeiritsuDate As Date) As ZaiFwZeiritsuListData()

        ' The signature is identical to GetZeiritsuList, and only the operation name
        ' GetZeiritsuListInput tells the two requests apart.
        Return Invoke(userContext, "GetZeiritsuListInput", zeiritsuDs, useBeforeTermNewTax, zeiritsuDate)
    End Function

    Public Function GetZeiritsu(ByVal userContext As UserContextData, _
                                ByVal zeiritsuDs As ZaiZeiritsuData, _
                                ByVal useBeforeTermNewTax As Integer, _
                                ByVal zeiritsuDate As Date, _
                                ByVal zeiritsuKbn As String) As ZaiFwZeiritsuListData

        ' This returns a single ZaiFwZeiritsuListData rather than an array, with the extra
        ' zeiritsuKbn string sent after the date.
        Return Invoke(userContext, "GetZeiritsu", zeiritsuDs, useBeforeTermNewTax, zeiritsuDate, zeiritsuKbn)
    End Function

    '課税区分名を取得する
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化
    Public Function GetKazeiKbnName(ByVal userContext As UserContextData, _
                                    ByVal kazeiKbnDs As ZaiKazeiKbnData, _
                                    ByVal jigyobunruiType As Boolean, _
                                    ByVal kazeiType As String, _
                                    ByVal kazeiKbn As Integer, _
                                    ByVal shoriKbn As String, _
                                    ByVal kiKbn As ZaiFwConst.KiKbn, _
                                    ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwGetKazeiKbnNameData
        ' This takes the same arguments as GetKazeiKbnList plus kazeiKbn, placed between kazeiType
        ' and shoriKbn, and returns a ZaiFwGetKazeiKbnNameData.
        Return Invoke(userContext, "GetKazeiKbnName", kazeiKbnDs, jigyobunruiType, kazeiType, kazeiKbn, shoriKbn, kiKbn, isInvalidKazeiKbnUse)
    End Function
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化 Add end

    '請求区分名を取得する
    Public Function GetSeikyuKbnName(ByVal userContext As UserContextData, _
                                     ByVal kbnNameInfoDS As ZaiKbnNameInfoData, _
                                     ByVal seikyuKbn As String) As ZaiFwGetSeikyuKbnNameData
        ' GetSeikyuKbnName and GetInputKbnName share the ZaiKbnNameInfoData argument and differ in
        ' the code string sent and the result type.
        Return Invoke(userContext, "GetSeikyuKbnName", kbnNameInfoDS, seikyuKbn)
    End Function
    'データ入力区分名を取得する
    Public Function GetInputKbnName(ByVal userContext As UserContextData, _
                                     ByVal kbnNameInfoDS As ZaiKbnNameInfoData, _
                                     ByVal inputKbn As String) As ZaiFwGetInputKbnNameData
        Return Invoke(userContext, "GetInputKbnName", kbnNameInfoDS, inputKbn)
    End Function
    '課税区分一覧データを取得する
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化
    Public Function GetKazeiKbnList(ByVal userContext As UserContextData, _
                                    ByVal kazeiKbnDs As ZaiKazeiKbnData, _
                                    ByVal jigyobunruiType As Boolean, _
                                    ByVal kazeiType As String, _
                                    ByVal shoriKbn As String, _
                                    ByVal kiKbn As ZaiFwConst.KiKbn, _
                                    ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData()
        ' This returns an array of ZaiFwKazeiKbnData, and it sends no single kazeiKbn code, unlike
        ' GetKazeiKbnName and GetKazeiKbnInfo.
        Return Invoke(userContext, "GetKazeiKbnList", kazeiKbnDs, jigyobunruiType, kazeiType, shoriKbn, kiKbn, isInvalidKazeiKbnUse)
    End Function
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化 Add end

    '税区分情報を取得する
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化 Add
    Public Function GetKazeiKbnInfo(ByVal userContext As UserContextData, _
                                    ByVal kazeiKbnDs As ZaiKazeiKbnData, _
                                    ByVal jigyobunruiType As Boolean, _
                                    ByVal kazeiType As String, _
                                    ByVal kazeiKbn As Integer, _
                                    ByVal shoriKbn As String, _
                                    ByVal kiKbn As ZaiFwConst.KiKbn, _
                                    ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData
        ' This sends the same arguments in the same order as GetKazeiKbnName, but the operation
        ' GetKazeiKbnInfo returns one ZaiFwKazeiKbnData instead of name data.
        Return Invoke(userContext, "GetKazeiKbnInfo", kazeiKbnDs, jigyobunruiType, kazeiType, kazeiKbn, shoriKbn, kiKbn, isInvalidKazeiKbnUse)
    End Function
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化  Add end

End Class
