Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 月数計算クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwTsukisuCalcLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 月数計算用情報を取得するメソッド。
    ''' mdlKaikeiTokuteiBun.取得難易度情報() 相当。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <returns>月数計算用情報データ</returns>
    ''' <remarks>月数計算用情報を取得します。
    ''' </remarks>
    Public Function GetTsukiInfo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kikbn As Integer) As CZaiTsukisuData
        ' The string must name the server method exactly. Renaming this function does not
        ' rename the call. A result of another type makes CType throw InvalidCastException,
        ' and Nothing comes back as Nothing.
        Return CType(Me.Invoke(userContext, "GetTsukiInfo", kikbn), CZaiTsukisuData)
    End Function

    ''' <summary>
    ''' 月数計算用情報を取得するメソッド。
    ''' mdlKaikeiTokuteiBun.取得難易度情報() 相当。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>月数計算用情報データ</returns>
    Public Function GetTsukiInfoDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                , ByVal kikbn As Integer _
                , ByVal shiwakeInputStartMonth As Integer) As CZaiTsukisuData
        ' Arguments go by position. The server method must take kikbn first and
        ' shiwakeInputStartMonth second, and swapping these two Integers still compiles.
        Return CType(Me.Invoke(userContext, "GetTsukiInfoDBLess", kikbn, shiwakeInputStartMonth), CZaiTsukisuData)
    End Function

    ''' <summary>
    ''' 月数計算用情報(拡張)を取得するメソッド。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <returns>月数計算用情報(拡張)データ</returns>
    Public Function GetTsukiInfoEx(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer) As ZaiFwTsukisuExpansionData

        ' This call returns ZaiFwTsukisuExpansionData, not CZaiTsukisuData. The cast must
        ' follow whatever type the server returns for this name.
        Return CType(Me.Invoke(userContext, "GetTsukiInfoEx", kikbn), ZaiFwTsukisuExpansionData)
    End Function

    ''' <summary>
    ''' 月数計算用情報(拡張)を取得するメソッド。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="shiwakeInputKaishiTsuki">仕訳入力開始月（月名） </param>
    ''' <returns>月数計算用情報(拡張)データ</returns>
    ''' <remarks>
    ''' このメソッドは、Buhinのメソッドをコールしているだけですので、
    ''' Buhinのメソッドを直接コールするのが望ましいですが、一応実装しています。
    ''' </remarks>
    Public Function GetTsukiInfoEx2(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer, ByVal shiwakeInputKaishiTsuki As Integer) As ZaiFwTsukisuExpansionData

        ' "GetTsukiInfoEx2" is its own server entry, apart from "GetTsukiInfoEx". Changing
        ' either name affects only that method.
        Return CType(Me.Invoke(userContext, "GetTsukiInfoEx2", kikbn, shiwakeInputKaishiTsuki), ZaiFwTsukisuExpansionData)
    End Function


    ''' <summary>
    ''' 入力された年月日が確定月内かどうかチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>年月日确定月内判定(True:確定月内、False:確定月外)</returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiGappi(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                , ByVal kikbn As Integer _
                , ByVal checkMonth As Integer _
                , ByVal checkDay As Integer) As Boolean

        ' CType turns a Nothing result into False. A missing answer therefore reads as outside
        ' the closed month, not as an error.
        Return CType(Me.Invoke(userContext, "IsKakuteiGappi", kikbn, checkMonth, checkDay), Boolean)

    End Function
    ''' <summary>
    ''' 入力された年月日が確定月内かどうかチェックする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <param name="checkDay"></param>
    ''' <param name="shiwakeInputStartMonth"></param>
    ''' <param name="dataKakuteitsuki"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiGappiDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                , ByVal kikbn As Integer _
                , ByVal checkMonth As Integer _
                , ByVal checkDay As Integer _
                , ByVal shiwakeInputStartMonth As Integer _
                , ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData) As Boolean

        ' The caller supplies the closed-month data. This method forwards it unread and
        ' unchecked, as the sixth positional argument.
        Return CType(Me.Invoke(userContext, "IsKakuteiGappiDBLess", kikbn, checkMonth, checkDay, shiwakeInputStartMonth, dataKakuteitsuki), Boolean)

    End Function
    ''' <summary>
    ''' 月数にて確定月内かどうかチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="tsukisu"></param>
    ''' <param name="dataKakuteitsuki">ヘッドキーから取得した確定更新月</param>
    ''' <returns>True:確定月以内、False：確定月範囲外</returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiGappiDBLess2(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                , ByVal kikbn As Integer _
                , ByVal tsukisu As Integer _
                , ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData) As Boolean
        ' tsukisu replaces the month and day pair, so the caller converts first.
        ' ConvertGappiToTsukisu or ConvertTsukiToTsukisu return such counts.
        Return CType(Me.Invoke(userContext, "IsKakuteiGappiDBLess2", kikbn, tsukisu, dataKakuteitsuki), Boolean)
    End Function

    ''' <summary>
    ''' 入力された年月が確定月内かどうかチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>年月确定月内判定(True:確定月内、False:確定月外)</returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiTsuki(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer) As Boolean

        ' This checks the month only. Use IsKakuteiGappi when the day matters.
        Return CType(Me.Invoke(userContext, "IsKakuteiTsuki", kikbn, checkMonth), Boolean)

    End Function
    ''' <summary>
    ''' 入力された年月が確定月内かどうかチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    '''<param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月</param>
    ''' <param name="dataKakuteitsuki">ヘッダーキーから取得した確定月</param>
    ''' <returns>年月确定月内判定(True:確定月内、False:確定月外)</returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiTsukiDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal shiwakeInputStartMonth As Integer _
        , ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData) As Boolean

        ' This has the same argument order as IsKakuteiGappiDBLess, less checkDay. The start
        ' month comes before the closed-month data.
        Return CType(Me.Invoke(userContext, "IsKakuteiTsukiDBLess", kikbn, checkMonth, shiwakeInputStartMonth, dataKakuteitsuki), Boolean)

    End Function

    ''' <summary>
    ''' 年月入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>年月入力判定(True:年月入力済、False:年月未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasTsukiInputCheck(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                    , ByVal kikbn As Integer _
                    , ByVal checkMonth As Integer) As Boolean
        ' A Nothing result becomes False through CType, the same value as "not entered".
        Return CType(Me.Invoke(userContext, "HasTsukiInputCheck", kikbn, checkMonth), Boolean)
    End Function
    ''' <summary>
    ''' 年月入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>年月入力判定(True:年月入力済、False:年月未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasTsukiInputCheckDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As Boolean
        ' shiwakeInputStartMonth is forwarded last. Any server signature change must keep it
        ' after checkMonth.
        Return CType(Me.Invoke(userContext, "HasTsukiInputCheckDBLess", kikbn, checkMonth, shiwakeInputStartMonth), Boolean)
    End Function

    ''' <summary>
    ''' 指定した年月が仕訳入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>年月入力判定(True:年月入力済、False:年月未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasShiwakeTsukiInputCheck(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                    , ByVal kikbn As Integer _
                    , ByVal checkMonth As Integer) As Boolean
        ' This goes to a different server method from HasTsukiInputCheck, though the arguments
        ' and return type match. Do not merge the two names.
        Return CType(Me.Invoke(userContext, "HasShiwakeTsukiInputCheck", kikbn, checkMonth), Boolean)
    End Function



    ''' <summary>
    ''' 指定した年月が仕訳入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>年月入力判定(True:年月入力済、False:年月未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasShiwakeTsukiInputCheckDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                    , ByVal kikbn As Integer _
                    , ByVal checkMonth As Integer _
                    , ByVal shiwakeInputStartMonth As Integer) As Boolean
        ' This has the same order as HasTsukiInputCheckDBLess: kikbn, checkMonth, then the
        ' start month.
        Return CType(Me.Invoke(userContext, "HasShiwakeTsukiInputCheckDBLess", kikbn, checkMonth, shiwakeInputStartMonth), Boolean)
    End Function


    ''' <summary>
    ''' 年月日入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>年月日入力判定(True:年月日入力済、False:年月日未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasGappiInputCheck(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer) As Boolean

        ' checkMonth and checkDay are both Integers and forwarded in this order. Swapping them
        ' is not caught here.
        Return CType(Me.Invoke(userContext, "HasGappiInputCheck", kikbn, checkMonth, checkDay), Boolean)
    End Function
    ''' <summary>
    ''' 年月日入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>年月日入力判定(True:年月日入力済、False:年月日未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasGappiInputCheckDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As Boolean

        ' The start month follows the day. The server must take these four values in this
        ' order.
        Return CType(Me.Invoke(userContext, "HasGappiInputCheckDBLess", kikbn, checkMonth, checkDay, shiwakeInputStartMonth), Boolean)
    End Function
    ''' <summary>
    ''' 指定した年月日が仕訳入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>年月日入力判定(True:年月日入力済、False:年月日未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasShiwakeGappiInputCheck(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer) As Boolean

        ' This is the day-level form of HasShiwakeTsukiInputCheck, and it goes to its own
        ' server name.
        Return CType(Me.Invoke(userContext, "HasShiwakeGappiInputCheck", kikbn, checkMonth, checkDay), Boolean)
    End Function
    ''' <summary>
    ''' 指定した年月日が仕訳入力されている月かをチェックする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>年月日入力判定(True:年月日入力済、False:年月日未入力)</returns>
    ''' <remarks></remarks>
    Public Function HasShiwakeGappiInputCheckDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As Boolean

        ' This has the same argument order as HasGappiInputCheckDBLess, sent to a different
        ' server method.
        Return CType(Me.Invoke(userContext, "HasShiwakeGappiInputCheckDBLess", kikbn, checkMonth, checkDay, shiwakeInputStartMonth), Boolean)
    End Function

    ''' <summary>
    ''' 年月日の値を月数に変換する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>月数</returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToTsukisu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer) As Integer
        ' CType to Integer also accepts numeric types other than Integer, where DirectCast
        ' would throw. A Nothing result becomes 0.
        Return CType(Me.Invoke(userContext, "ConvertGappiToTsukisu", kikbn, checkMonth, checkDay), Integer)
    End Function
    ''' <summary>
    ''' 年月日の値を月数に変換する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>月数</returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToTsukisuDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As Integer
        ' The start month is forwarded as the last of four values after userContext.
        Return CType(Me.Invoke(userContext, "ConvertGappiToTsukisuDBLess", kikbn, checkMonth, checkDay, shiwakeInputStartMonth), Integer)
    End Function

    ''' <summary>
    ''' 年月日の値を年月に変換する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>年月</returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToNengetsu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer) As DateTime
        ' A Nothing result becomes the default DateTime value (DateTime.MinValue) through
        ' CType, and no exception is raised.
        Return CType(Me.Invoke(userContext, "ConvertGappiToNengetsu", kikbn, checkMonth, checkDay), DateTime)
    End Function
    ''' <summary>
    ''' 年月日の値を年月に変換する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="checkDay">年月日</param>
    ''' <returns>年月</returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToNengetsuDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal checkDay As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As DateTime
        ' This forwards one more argument than ConvertGappiToNengetsu. shiwakeInputStartMonth
        ' goes last.
        Return CType(Me.Invoke(userContext, "ConvertGappiToNengetsuDBLess", kikbn, checkMonth, checkDay, shiwakeInputStartMonth), DateTime)
    End Function

    ''' <summary>
    ''' 事業年度取得クラス
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>6か月事業年度データ</returns>
    ''' <remarks></remarks>
    Public Function GetJigyoNendo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiFw6JigyoNendoData()
        ' An array is returned. A Nothing result stays Nothing, so callers must check before
        ' taking its length or indexing it.
        Return CType(Me.Invoke(userContext, "GetJigyoNendo"), ZaiFw6JigyoNendoData())
    End Function
    ''' <summary>
    ''' 事業年度取得クラス
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月</param>
    ''' <returns>6か月事業年度データ</returns>
    ''' <remarks></remarks>
    Public Function GetJigyoNendoDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                                        , ByVal shiwakeInputStartMonth As Integer) As ZaiFw6JigyoNendoData()
        ' Only the start month is sent besides userContext. No kikbn is taken here.
        Return CType(Me.Invoke(userContext, "GetJigyoNendoDBLess", shiwakeInputStartMonth), ZaiFw6JigyoNendoData())
    End Function

    ''' <summary>
    ''' 決算月指定を加味して年月日を和暦変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="checkDay"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertKessantsukiDate(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                                           , ByVal checkDay As Integer) As DateTime
        ' No kikbn is sent. Only checkDay goes to the server.
        Return CType(Me.Invoke(userContext, "ConvertKessantsukiDate", checkDay), DateTime)
    End Function
    ''' <summary>
    ''' 決算月指定を加味して年月日を和暦変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="checkDay"></param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertKessantsukiDateDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                                           , ByVal checkDay As Integer _
                                           , ByVal shiwakeInputStartMonth As Integer) As DateTime
        ' checkDay comes first and the start month second. Both are Integers, so swapping them
        ' still compiles.
        Return CType(Me.Invoke(userContext, "ConvertKessantsukiDateDBLess", checkDay, shiwakeInputStartMonth), DateTime)
    End Function

    ''' <summary>
    ''' 年月から月の始まりの年月日を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>日付データ</returns>
    ''' <remarks>月数計算の開始月の年月日を返します。</remarks>
    Public Function GetTsukiFromDate(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer) As DateTime

        ' This returns a DateTime. Nothing becomes DateTime.MinValue, not an error.
        Return CType(Me.Invoke(userContext, "GetTsukiFromDate", kikbn, checkMonth), DateTime)

    End Function
    ''' <summary>
    ''' 年月から月の始まりの年月日を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>日付データ</returns>
    ''' <remarks>月数計算の開始月の年月日を返します。</remarks>
    Public Function GetTsukiFromDateDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As DateTime

        ' The start month goes after checkMonth, matching the other DBLess month calls.
        Return CType(Me.Invoke(userContext, "GetTsukiFromDateDBLess", kikbn, checkMonth, shiwakeInputStartMonth), DateTime)

    End Function

    ''' <summary>
    ''' 年月から月の終わりの年月日を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>日付データ</returns>
    ''' <remarks></remarks>
    Public Function GetTsukiToDate(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer) As DateTime

        ' This pairs with GetTsukiFromDate. Both take the same arguments and go to separate
        ' server names.
        Return CType(Me.Invoke(userContext, "GetTsukiToDate", kikbn, checkMonth), DateTime)

    End Function

    ''' <summary>
    ''' 年月から月の終わりの年月日を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>日付データ</returns>
    ''' <remarks></remarks>
    Public Function GetTsukiToDateDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As DateTime

        ' This has the same argument order as GetTsukiFromDateDBLess.
        Return CType(Me.Invoke(userContext, "GetTsukiToDateDBLess", kikbn, checkMonth, shiwakeInputStartMonth), DateTime)

    End Function

    ''' <summary>
    ''' 年月を月数に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <returns>月数</returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukiToTsukisu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer) As Integer

        ' A Nothing result becomes 0 through CType to Integer.
        Return CType(Me.Invoke(userContext, "ConvertTsukiToTsukisu", kikbn, checkMonth), Integer)

    End Function
    ''' <summary>
    ''' 年月を月数に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">会計区分</param>
    ''' <param name="checkMonth">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>月数</returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukiToTsukisuDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal kikbn As Integer _
        , ByVal checkMonth As Integer _
        , ByVal shiwakeInputStartMonth As Integer) As Integer

        ' The start month is forwarded after checkMonth.
        Return CType(Me.Invoke(userContext, "ConvertTsukiToTsukisuDBLess", kikbn, checkMonth, shiwakeInputStartMonth), Integer)

    End Function

    ''' <summary>
    ''' 年月を月に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">年月</param>
    ''' <returns>月</returns>
    ''' <remarks></remarks>
    Public Function ConvertNengetsuToTsuki(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal checkDate As DateTime) As Integer

        ' A DateTime goes in, not an Integer month, and there is no kikbn.
        Return CType(Me.Invoke(userContext, "ConvertNengetsuToTsuki", checkDate), Integer)

    End Function

    ''' <summary>
    ''' 年月を月に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>月</returns>
    ''' <remarks></remarks>
    Public Function ConvertNengetsuToTsukiDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal checkDate As DateTime _
        , ByVal shiwakeInputStartMonth As Integer) As Integer

        ' checkDate is sent first and the start month second.
        Return CType(Me.Invoke(userContext, "ConvertNengetsuToTsukiDBLess", checkDate, shiwakeInputStartMonth), Integer)

    End Function

    ''' <summary>
    ''' 年月を月数に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">年月</param>
    ''' <returns>月数</returns>
    ''' <remarks>月の始まりを１ヶ月目とした月数（通算月数）を返します。</remarks>
    Public Function ConvertNengetsuToTsukisu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal checkDate As DateTime) As Integer

        ' This has the same inputs as ConvertNengetsuToTsuki but a different server name. Do
        ' not swap the strings.
        Return CType(Me.Invoke(userContext, "ConvertNengetsuToTsukisu", checkDate), Integer)

    End Function
    ''' <summary>
    ''' 年月を月数に変換するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">年月</param>
    ''' <param name="shiwakeInputStartMonth">仕訳入力開始月（月名） </param>
    ''' <returns>月数</returns>
    ''' <remarks>月の始まりを１ヶ月目とした月数（通算月数）を返します。</remarks>
    Public Function ConvertNengetsuToTsukisuDBLess(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal checkDate As DateTime _
        , ByVal shiwakeInputStartMonth As Integer) As Integer

        ' Order is checkDate, then the start month.
        Return CType(Me.Invoke(userContext, "ConvertNengetsuToTsukisuDBLess", checkDate, shiwakeInputStartMonth), Integer)

    End Function

    ''' <summary>
    ''' 締日年月日を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="fromJigyoNendo">事業年度</param>
    ''' <param name="shimebiMonth">締日の月の部分</param>
    ''' <param name="shimebiDay">締日の日付部分</param>
    ''' <returns>日付（年月日）</returns>
    ''' <remarks></remarks>
    Public Function GetShimebiDate(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
        , ByVal fromJigyoNendo As DateTime _
        , ByVal shimebiMonth As Integer _
        , ByVal shimebiDay As Integer) As DateTime

        ' shimebiMonth and shimebiDay are both Integers and forwarded in this order after
        ' fromJigyoNendo.
        Return CType(Me.Invoke(userContext, "GetShimebiDate", fromJigyoNendo, shimebiMonth, shimebiDay), DateTime)

    End Function

    ''' <summary>
    ''' 当月の締日年月日を取得するメソッド(戻り値：年月日)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>日付（年月日）</returns>
    ''' <remarks>当月の締日を取得します。</remarks>
    Public Function GetShimebiDateByUserContext(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As DateTime
        ' Only userContext is sent, so the server takes everything it needs from the context.
        Return CType(Me.Invoke(userContext, "GetShimebiDateByUserContext"), DateTime)
    End Function

End Class
