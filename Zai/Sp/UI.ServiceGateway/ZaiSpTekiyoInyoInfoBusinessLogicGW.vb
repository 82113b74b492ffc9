' Looks up a ZaiSpTekiyoInyoInfoResultData by komonsakiID. Two further calls take an Integer ID
' and the same five Boolean flags: InyoTekiyoInfo, which returns nothing, and
' InyoDataZeiritsuCheck, which returns a DataSet. All three go through the inherited Invoke with
' arguments in parameter order.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpTekiyoInyoInfoBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetInyoKomonsakiData(ByVal userContext As UserContextData, ByVal komonsakiID As String) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpTekiyoInyoInfoResultData
        Return CType(Me.Invoke(userContext, "GetInyoKomonsakiData", komonsakiID), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpTekiyoInyoInfoResultData)
    End Function

    ''' <summary>
    ''' The five flags are positional Booleans sent as rensoKbn, keyKbn, codeKbn, JishoKbn, hojoKbn.
    ''' InyoDataZeiritsuCheck uses the same order, so a caller can pass one set of flags to both.
    ''' </summary>
    Public Sub InyoTekiyoInfo(ByVal userContext As UserContextData, ByVal inyoKomonsakiNaibuID As Integer, ByVal rensoKbn As Boolean, ByVal keyKbn As Boolean, ByVal codeKbn As Boolean, ByVal JishoKbn As Boolean, ByVal hojoKbn As Boolean)
        Me.Invoke(userContext, "InyoTekiyoInfo", inyoKomonsakiNaibuID, rensoKbn, keyKbn, codeKbn, JishoKbn, hojoKbn)
    End Sub

    ''' <summary>
    ''' 対象期間内において
    ''' 引用された摘要情報が既に更新されているか否かを
    ''' チェックする
    ''' </summary>
    ''' <returns>dataSetに 「1」が入っていれば、更新が100%である</returns>
    ''' <remarks>
    ''' DSの定義を帳票用にDS新規作成。PTDSをコピーし無駄な項目を削除して戻り値の型をDataSetに
    ''' </remarks>
    Public Function InyoDataZeiritsuCheck(ByVal userContext As UserContextData, ByVal inyomotoKomonsakiNaibuID As Integer, ByVal rensoKbn As Boolean, ByVal keyKbn As Boolean, ByVal codeKbn As Boolean, ByVal jishoKbn As Boolean, ByVal hojoKbn As Boolean) As System.Data.DataSet
        Return CType(Me.Invoke(userContext, "InyoDataZeiritsuCheck", inyomotoKomonsakiNaibuID, rensoKbn, keyKbn, codeKbn, jishoKbn, hojoKbn), System.Data.DataSet)
    End Function
End Class
