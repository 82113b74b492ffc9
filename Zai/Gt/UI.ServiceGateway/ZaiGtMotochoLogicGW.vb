' Groups seven gateway calls, and each one forwards its arguments unchanged to
' ServiceGatewayBase.Invoke, with userContext first and then a string identical to the method
' name. Object replies are converted with DirectCast, and the two Is… checks convert theirs with
' CBool. GetMotochoList and IsMotochoList take the same four arguments, as do GetHojoGokeiList and
' IsHojoGokeiList, so a caller can test and fetch with one set of inputs. The class declares no
' fields, so nothing links the paired calls except the caller passing the same values.
' ConvertTannitsuToMotocho accepts a CZaiMotochoResultData, the type GetMotochoList returns, and
' yields another one.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data


''' <summary>
'''諸繰越処理 ビジネスロジックサービスゲートウェイ
''' </summary>
''' <remarks></remarks>
Public Class ZaiGtMotochoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' getMotochoList"
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="pageGyosu"></param>
    ''' <param name="zaiGtMotocho"></param>
    ''' <returns>格納した検索結果</returns>
    ''' <remarks></remarks>
    Public Function GetMotochoList(ByVal userContext As UserContextData,
                                 ByVal syoriKbn As Integer,
                                 ByVal outputKbn As Integer,
                                 ByVal pageGyosu As Integer,
                                 ByVal zaiGtMotocho As ZaiGtMotochoData) As CZaiMotochoResultData
        ' syoriKbn, outputKbn, pageGyosu and zaiGtMotocho are passed in that order. IsMotochoList
        ' sends the identical list, so changing one signature without the other makes the pair
        ' send different inputs. A reply of another type makes DirectCast throw, and Nothing is
        ' returned as Nothing.
        Return DirectCast(
            Me.Invoke(userContext, "GetMotochoList", syoriKbn, outputKbn, pageGyosu, zaiGtMotocho), CZaiMotochoResultData)
    End Function

    ''' <summary>
    '''getMotochoListの動作"
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="pageGyosu"></param>
    ''' <param name="zaiGtMotocho"></param>
    ''' <returns>
    ''' True:格納した検索結果が基本情報に格納されている
    ''' False:がない
    ''' </returns>
    ''' <remarks></remarks>
    Public Function IsMotochoList(ByVal userContext As UserContextData,
                                  ByVal syoriKbn As Integer,
                                  ByVal outputKbn As Integer,
                                  ByVal pageGyosu As Integer,
                                  ByVal zaiGtMotocho As ZaiGtMotochoData) As Boolean

        ' CBool converts whatever the service returns. Nothing becomes False, a Boolean passes
        ' through, a string such as "True" is parsed, and an unconvertible object throws
        ' InvalidCastException. An empty reply therefore reads as False rather than as an error.
        Return CBool(
            Me.Invoke(userContext, "IsMotochoList", syoriKbn, outputKbn, pageGyosu, zaiGtMotocho))
    End Function

    ''' <summary>
    ''' 補助元帳情報取得処理実行"
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="pageGyosu"></param>
    ''' <param name="zaiGtMotocho"></param>
    ''' <returns>CZaiMotochoHojoGokei:情報取得結果</returns>
    ''' <remarks></remarks>
    Public Function GetHojoGokeiList(ByVal userContext As UserContextData,
                               ByVal pageGyosu As Integer,
                               ByVal zaiGtMotocho As ZaiGtMotochoData) As CZaiMotochoHojoGokeiData
        ' Unlike GetMotochoList, no syoriKbn or outputKbn is sent; only pageGyosu and zaiGtMotocho
        ' follow the operation name.
        Return DirectCast(
            Me.Invoke(userContext, "GetHojoGokeiList", pageGyosu, zaiGtMotocho), CZaiMotochoHojoGokeiData)
    End Function

    ''' <summary>
    ''' 確定処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="pageGyosu"></param>
    ''' <param name="zaiGtMotocho"></param>
    ''' <returns>
    ''' True:基本情報に情報がある
    ''' False:ない
    ''' </returns>
    ''' <remarks></remarks>
    Public Function IsHojoGokeiList(ByVal userContext As UserContextData,
                              ByVal pageGyosu As Integer,
                              ByVal zaiGtMotocho As ZaiGtMotochoData) _
                              As Boolean
        ' This sends the same two arguments as GetHojoGokeiList. The reply goes through CBool, so
        ' a Nothing result reports False.
        Return CBool(
            Me.Invoke(userContext, "IsHojoGokeiList", pageGyosu, zaiGtMotocho))
    End Function

    ''' <summary>
    ''' 単一データを元帳に変換"
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shoriKbn"></param>
    ''' <param name="choboKamoku"></param>
    ''' <param name="choboHojoKamoku"></param>
    ''' <param name="choboBumon"></param>
    ''' <param name="cZaiTannitsuInfo"></param>
    ''' <param name="cZaiMotochoResult"></param>
    ''' <param name="outputStyleDs"></param>
    ''' <param name="colorSearchShiji"></param>
    ''' <param name="komonsakiInfoData"></param>
    ''' <param name="komonsakiEarlyShohizeiInfo"></param>
    ''' <param name="basicDs"></param>
    ''' <param name="kanjoKamokuData"></param>
    ''' <param name="hojoKamokuData"></param>
    ''' <param name="bumonData"></param>
    ''' <param name="zeiritsuData"></param>
    ''' <param name="kazeiKubunData"></param>
    ''' <param name="inputKbnNameData"></param>
    ''' <param name="fusenColorNameData"></param>
    ''' <param name="kariUkeNaibuID"></param>
    ''' <param name="kariBaraiNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTannitsuToMotocho(ByVal userContext As UserContextData,
                                        ByVal shoriKbn As Integer, _
                                        ByVal choboKamoku As Integer, _
                                        ByVal choboHojoKamoku As Integer, _
                                        ByVal choboBumon As Integer, _
                                        ByVal cZaiTannitsuInfo As CZaiTannitsuInfoData, _
                                        ByVal cZaiMotochoResult As CZaiMotochoResultData, _
                                        ByVal outputStyleDs As ZaiOutputStyleData, _
                                        ByVal colorSearchShiji As ZaiFwColorSearchShijiData, _
                                        ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
                                        ByVal komonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData, _
                                        ByVal basicDs As ZaiBasicInfoData, _
                                        ByVal kanjoKamokuData As ZaiKanjoKamokuData, _
                                        ByVal hojoKamokuData As ZaiHojoKamokuData, _
                                        ByVal bumonData As CmmZaiKomonsakiBumonInfoData, _
                                        ByVal zeiritsuData As ZaiZeiritsuData, _
                                        ByVal kazeiKubunData As ZaiKazeiKbnData, _
                                        ByVal inputKbnNameData As ZaiKbnNameInfoData, _
                                        ByVal fusenColorNameData As ZaiKbnNameInfoData, _
                                        ByVal kariUkeNaibuID As Integer, _
                                        ByVal kariBaraiNaibuID As Integer) As CZaiMotochoResultData
        ' Twenty arguments go positionally after the operation name in declared order. Six are
        ' Integer (shoriKbn, the three chobo values and the two NaibuID values), and
        ' inputKbnNameData and fusenColorNameData share ZaiKbnNameInfoData. Swapping two of these
        ' still compiles but delivers the wrong data to the service. The reply is cast to
        ' CZaiMotochoResultData, the same type as the cZaiMotochoResult argument.
        Return DirectCast(
            Me.Invoke(userContext, "ConvertTannitsuToMotocho", shoriKbn, choboKamoku, _
                      choboHojoKamoku, choboBumon, cZaiTannitsuInfo, cZaiMotochoResult, _
                      outputStyleDs, colorSearchShiji, komonsakiInfoData, _
                      komonsakiEarlyShohizeiInfo, basicDs, kanjoKamokuData, hojoKamokuData, _
                      bumonData, zeiritsuData, kazeiKubunData, inputKbnNameData, _
                      fusenColorNameData, kariUkeNaibuID, kariBaraiNaibuID), CZaiMotochoResultData)
    End Function

    ''' <summary>
    ''' 残高再算出のLogicGW呼出し
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="reCalcData">再算出データ</param>
    ''' <param name="komonsakiEarlyShohizeiInfoData">工事毎早期消費税方式(工事情報による管理)</param>
    ''' <returns>再算出結果データ</returns>
    ''' <remarks></remarks>
    Public Function ReCalcMotoZandaka(ByVal userContext As UserContextData, ByVal reCalcData As ZaiGtMotoZanReCalcData, _
                                      ByVal komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As ZaiGtMotoZanReCalcResultData

        ' reCalcData and then komonsakiEarlyShohizeiInfoData are the only arguments. The result is
        ' cast to ZaiGtMotoZanReCalcResultData, and any other reply type throws.
        Return DirectCast(Me.Invoke(userContext, "ReCalcMotoZandaka", reCalcData, _
                                    komonsakiEarlyShohizeiInfoData), ZaiGtMotoZanReCalcResultData)

    End Function

    ''' <summary>
    ''' 科目別評価単価 取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuIndexGenkaHassei(ByVal usercontext As UserContextData, ByVal fromDate As Date,
                             ByVal toDate As Date, ByVal kessanKbnConditions As String) As System.Data.DataSet

        ' fromDate and toDate go as Date values and kessanKbnConditions as a raw String, forwarded
        ' without any check here on their order or content. The reply is cast to
        ' System.Data.DataSet, so a typed DataSet subclass also passes DirectCast.
        Return DirectCast(Me.Invoke(usercontext, "GetKamokuIndexGenkaHassei", fromDate, toDate, kessanKbnConditions), DataSet)

    End Function

End Class
