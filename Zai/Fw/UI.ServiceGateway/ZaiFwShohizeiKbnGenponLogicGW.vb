' Provides ShohizeiKbn Genpon lookups and error checks, each one Invoke that names a service
' operation and passes its arguments in the declared order. The three error checks return an
' Integer from the service, and the lookups return typed output data. IsKamokuGenponKazeiKbnError
' also takes a ReadOnlyCollection of ZaiFwSeikyuKbnData, the type that ZaiFwSeikyuKbnLogicGW
' returns, so one gateway's result can be passed into the other.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwShohizeiKbnGenponLogicGW
    Inherits ServiceGatewayBase

    Public Function GetKazeiKbnbetsuShohizeiKbnDefaultGenpon(ByVal userContext As UserContextData, _
                                ByVal shohizeiKbnDefaultGenponData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData, ByVal yosoKbn As String) As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        ' yosoKbn is sent after the input data, so reordering the arguments changes what the
        ' service receives by position.
        Return Invoke(userContext, "GetKazeiKbnbetsuShohizeiKbnDefaultGenpon", shohizeiKbnDefaultGenponData, yosoKbn)
    End Function

    '14482:id分割対応 課税区分功法科目エラーチェック機能 Add
    Public Function IsKamokuGenponKazeiKbnError(ByVal userContext As UserContextData, ByVal kamokuGenponKazeiKbnErrorData As ZaiFwIsKamokuGenponKazeiKbnErrorInputData, _
                        ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As Integer
        Return Invoke(userContext, "IsKamokuGenponKazeiKbnError", kamokuGenponKazeiKbnErrorData, seikyuKbnData)
    End Function
    '14482:id分割対応 課税区分功法科目エラーチェック機能 Add end

    '14482:id分割対応 税国税移行対策(エラー) Add
    Public Function IsTekiyoGenponKazeiKbnError(ByVal userContext As UserContextData, ByVal tekiyoGenponKazeiKbnErrorData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData) As Integer
        Return Invoke(userContext, "IsTekiyoGenponKazeiKbnError", tekiyoGenponKazeiKbnErrorData)
    End Function
    '14482:id分割対応 税国税移行対策(エラー) Add end

    '2014/04/21 ADD Str
    Public Function IsTekiyoGenponKazeiKbnError_Zeigaku(ByVal userContext As UserContextData, ByVal tekiyoGenponKazeiKbnErrorData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData) As Integer
        ' This takes the same input type as IsTekiyoGenponKazeiKbnError and differs only in the
        ' operation name with the _Zeigaku suffix, so that string alone selects which check runs.
        Return Invoke(userContext, "IsTekiyoGenponKazeiKbnError_Zeigaku", tekiyoGenponKazeiKbnErrorData)
    End Function
    '2014/04/21 ADD End

    '課税区分原本情報を取得する
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化  Add
    Public Function GetKazeiKbnGenponInfo(ByVal userContext As UserContextData, _
                                          ByVal kazeiKbnGenponDs As ZaiKazeiKbnGenponData, _
                                          ByVal kazeiKbn As Integer, _
                                          ByVal shoriKbn As String, _
                                          ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnGenponData
        ' isInvalidKazeiKbnUse is a ZaiFwInvalidKazeiKbnUseSettingData object, not a Boolean, and
        ' it is passed last, after kazeiKbn and shoriKbn.
        Return Invoke(userContext, "GetKazeiKbnGenponInfo", kazeiKbnGenponDs, kazeiKbn, shoriKbn, isInvalidKazeiKbnUse)
    End Function
    '14482:id分割対応 税国税一体のため インボイス対応により課税区分を一時的に無効化  Add end

End Class
