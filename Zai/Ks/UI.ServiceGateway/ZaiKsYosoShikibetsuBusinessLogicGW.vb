' Wraps balance checks and budget-table lookups as calls to the inherited Invoke. Each call passes
' the user context, an operation name string and the method's arguments in declared order. The
' check methods take a ZaiKsKessanshoResultData plus one or two CZaiKessanshoZandakaData sets and
' are typed to return a ZaiKsKessanshoResultData. The lookups return a Decimal, a String or a
' ZaiYosoShikibetsuData. The class declares no fields, so no state is kept between calls and no
' call order is imposed.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

  ''' <summary>
    '''  本支店間科目残高チェック用ビジネスロジッククラス
    ''' </summary>
Public Class ZaiKsYosoShikibetsuBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    '''  本支店間科目残高チェック
    ''' </summary>
    ''' <param name="kessandata">会計基準書AキャッシュフロークラスData</param>
    ''' <param name="ds">本支店間科目残高クラスData</param>
    ''' <returns>会計基準書AキャッシュフロークラスData</returns>
    Public Function CheckHonshitenKanjoZandak(ByVal userContext As Framework.Data.UserContextData _
                                          , ByVal kessandata As ZaiKsKessanshoResultData _
                                          , ByVal ds As CZaiKessanshoZandakaData _
                                             ) As ZaiKsKessanshoResultData
        ' The two-set overload below uses the same operation name. The number of data arguments,
        ' two here and three there, is what tells the two requests apart.
        Return Me.Invoke(userContext, _
                        "CheckHonshitenKanjoZandak", _
                        kessandata, ds _
                        )
    End Function
    ''' <summary>
    '''  本支店間科目残高チェック
    ''' </summary>
    ''' <param name="kessandata">会計基準書AキャッシュフロークラスData</param>
    ''' <param name="tokiZandaka">本支店間科目残高（本年度）クラスData</param>
    ''' <param name="zenkiZandaka">本支店間科目残高（前年度）クラスData</param>
    ''' <returns>会計基準書AキャッシュフロークラスData</returns>
    Public Function CheckHonshitenKanjoZandak(ByVal userContext As Framework.Data.UserContextData _
                                          , ByVal kessandata As ZaiKsKessanshoResultData _
                                          , ByVal tokiZandaka As Data.CZaiKessanshoZandakaData _
                                          , ByVal zenkiZandaka As Data.CZaiKessanshoZandakaData _
                                             ) As ZaiKsKessanshoResultData
        ' tokiZandaka is passed before zenkiZandaka. Both share one declared type, so swapping
        ' them at a call site compiles yet sends each set in the other's position.
        Return Me.Invoke(userContext, _
                        "CheckHonshitenKanjoZandak", _
                        kessandata, tokiZandaka, zenkiZandaka _
                        )
    End Function
    ''' <summary>
    '''  差額（貸借不一致）チェック
    ''' </summary>
    ''' <param name="kessandata">会計基準書Aキャッシュフロークラスdata</param>
    ''' <param name="ds">科目残高クラスData</param>
    ''' <returns>会計基準書Aキャッシュフロークラスdata</returns>
    Public Function CheckBalanceError(ByVal userContext As Framework.Data.UserContextData, ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        ' Pairs with the three-argument overload below the same way the two
        ' CheckHonshitenKanjoZandak overloads do: one name, told apart only by argument count.
        Return Me.Invoke(userContext, "CheckBalanceError", kessandata, ds)

    End Function
    ''' <summary>
    '''  差額（貸借不一致）チェック
    ''' </summary>
    ''' <param name="kessandata">会計基準書Aキャッシュフロークラスdata</param>
    ''' <param name="tokiZandaka">科目残高（本年度）クラスData</param>
    ''' <param name="zenkiZandaka">科目残高（前年度）クラスData</param>
    ''' <returns>会計基準書Aキャッシュフロークラスdata</returns>
    Public Function CheckBalanceError(ByVal userContext As Framework.Data.UserContextData, ByVal kessandata As ZaiKsKessanshoResultData, ByVal tokiZandaka As CZaiKessanshoZandakaData, ByVal zenkiZandaka As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        ' The same positional rule holds as in the two-set balance check above: the current set
        ' goes first, then the prior one, both of the same type.
        Return Me.Invoke(userContext, "CheckBalanceError", kessandata, tokiZandaka, zenkiZandaka)

    End Function
    ''' <summary>
    '''  当期純損益チェック
    ''' </summary>
    ''' <param name="kessandata">会計基準書Aキャッシュフロークラスdata</param>
    ''' <param name="ds">科目残高クラスdata</param>
    ''' <returns>会計基準書Aキャッシュフロークラスdata</returns>
    Public Function CheckTokiJunsoneki(ByVal userContext As Framework.Data.UserContextData, ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData
        ' Unlike the two checks above, this one has only a single-set form, so no overload shares
        ' its operation name.
        Return Me.Invoke(userContext, "CheckTokiJunsoneki", kessandata, ds)
    End Function
    ''' <summary>
    '''  予算管理表（資金収支計算書）自動仕訳科目残高の未達残高１を取得する
    ''' </summary>
    ''' <param name="ds">科目残高クラスdata</param>
    ''' <param name="outputtsukisu">出力対象期、　期間指定から算出した対象月から期を呼んでいる</param>
    ''' <returns>未達残高１</returns>
    Public Function GetKyakuchuKingaku1(ByVal userContext As Framework.Data.UserContextData, ByVal ds As CZaiKamokuZandakaData, ByVal outputtsukisu As Integer) As Decimal
        ' ds here is a CZaiKamokuZandakaData, not the CZaiKessanshoZandakaData the check methods
        ' take. outputtsukisu is forwarded as given, with no range check in this class.
        Return Me.Invoke(userContext, "GetKyakuchuKingaku1", ds, outputtsukisu)
    End Function
    ''' <summary>
    '''  予算管理表（資金収支計算書）自動仕訳科目残高の未達残高2を取得する
    ''' </summary>
    ''' <param name="ds">科目残高クラスdata</param>
    ''' <param name="outputtsukisu">出力対象期、　期間指定から算出した対象月から期を呼んでいる</param>
    ''' <returns>未達残高2</returns>
    Public Function GetKyakuchuKingaku2(ByVal userContext As Framework.Data.UserContextData, ByVal ds As CZaiKamokuZandakaData, ByVal outputtsukisu As Integer) As Decimal
        ' Identical in signature and argument order to GetKyakuchuKingaku1. Only the operation
        ' literal differs, so copying one method to make another must update that string too.
        Return Me.Invoke(userContext, "GetKyakuchuKingaku2", ds, outputtsukisu)
    End Function
    ''' <summary>
    '''  予算管理同士の識別IDを元に予算管理表の区分を取得する
    ''' </summary>
    ''' <param name="yosoShikibetsuId">予算管理同士の識別ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <returns>予算管理（資金収支計算書）の区分</returns>
    Public Function GetYosoKbn(ByVal userContext As Framework.Data.UserContextData, ByVal yosoShikibetsuId As String, ByVal kamokuKbn As String) As String
        ' yosoShikibetsuId goes before kamokuKbn. Both are Strings, so the compiler will not catch
        ' callers that swap them.
        Return Me.Invoke(userContext, "GetYosoKbn", yosoShikibetsuId, kamokuKbn)
    End Function
    ''' <summary>
    '''  予算管理同士の識別IDを元に予算管理表の区分を取得する
    ''' </summary>
    ''' <param name="yosoShikibetsuId">予算管理同士の識別ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <returns>予算管理（資金収支計算書）の区分</returns>
    Public Function GetYosoKbnArray(ByVal userContext As Framework.Data.UserContextData, ByVal yosoShikibetsuId As String, ByVal kamokuKbn As String) As String
        ' Takes the same two Strings in the same order as GetYosoKbn and is also declared to
        ' return a String. Only the operation name sent to Invoke differs.
        Return Me.Invoke(userContext, "GetYosoKbnArray", yosoShikibetsuId, kamokuKbn)
    End Function
    ''' <summary>
    '''  予算管理同士の識別クラスデータセットを取得する
    ''' </summary>
    ''' <returns>予算管理表同士の識別データ</returns>
    Public Function get_YosoSikibetsuDs(ByVal userContext As Framework.Data.UserContextData) As ZaiYosoShikibetsuData
        ' The literal repeats the method's underscored name exactly. Renaming the method does not
        ' change the string that Invoke receives.
        Return Me.Invoke(userContext, "get_YosoSikibetsuDs")
    End Function

End Class
