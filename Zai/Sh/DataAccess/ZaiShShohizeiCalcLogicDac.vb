' Reads consumption-tax error checks, period totals and per-KamokuCodeChar breakdowns for the
' Komonsaki in the caller's UserContextData, returning each as a typed DataSet. Each public method
' fills a DacBase.ParameterCollection, starting with the context's JimushoID and
' Komonsaki.NaibuID. It then calls the inherited ExecSelect with either a stored procedure name or
' a fixed SELECT over a table-valued function. Every public method takes an optional con and
' trans. When con is Nothing, the ExecSelect overload without a connection is used; otherwise con
' and trans are passed through. Each call hands ExecSelect a private factory that creates the
' matching typed DataSet, and the class declares no fields, so the methods can be called in any
' order.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>消費税計算ロジックデータアクセスクラス</summary>
Public Class ZaiShShohizeiCalcLogicDac : Inherits ZaiDacBase

#Region " 消費税エラーチェック "

    ''' <summary>
    ''' 消費税チェックエラーを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="isKazeiKbnHyojunCheck">課税区分(標準)のチェックをするかを表すフラグ</param>
    ''' <param name="processKbn">処理区分</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税エラーチェックの結果</returns>
    Public Function GetShohizeiErrCheck(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fromMonth As Integer, _
                                       ByVal toMonth As Integer, _
                                       ByVal isKazeiKbnHyojunCheck As Boolean, _
                                       Optional ByVal processKbn As Integer = 0, _
                                       Optional con As System.Data.SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Parameter names must match those declared by UP_ZaiShGetShohizeiErrCheck. The two IDs
        ' come from the context, and the rest come from the arguments unchanged, with processKbn
        ' defaulting to 0 when omitted.
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@kiKbn", kiKbn)
        params.Add("@fromMonth", fromMonth)
        params.Add("@toMonth", toMonth)
        params.Add("@ProcessKbn", processKbn)
        ' The Boolean is added as is. No argument is range-checked here, so, for example, a
        ' fromMonth larger than toMonth goes to the procedure unchanged.
        params.Add("@IsKazeiKbnHyojunCheck", isKazeiKbnHyojunCheck)


        ' For example, a caller that omits con takes the first branch. A caller that passes con
        ' but omits trans takes the second branch, with trans as Nothing.
        If con Is Nothing Then
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiShGetShohizeiErrCheck", params, AddressOf GetCZaiShohizeiErrorListOutputMeisaiData, dataVersion)
        Else
            ' dataVersion is forwarded unchanged in both branches and defaults to 0.
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiShGetShohizeiErrCheck", params, AddressOf GetCZaiShohizeiErrorListOutputMeisaiData, dataVersion)
        End If
    End Function

    ''' <summary>財務消費税エラー一覧出力明細データセットを生成</summary>
    ''' <returns>財務消費税エラー一覧出力明細データセット</returns>
    Private Function GetCZaiShohizeiErrorListOutputMeisaiData() As DataSet
        ' Creates the empty typed DataSet that ExecSelect receives through the delegate.
        ' CaseSensitive = True makes string comparisons inside this DataSet, such as Select
        ' filters, sorting and unique constraints, distinguish upper and lower case.
        Dim ds As New CZaiShohizeiErrorListOutputMeisaiData()
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " 消費税計算 "

    ''' <summary>
    ''' 消費税転記結果を集計する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税転記結果</returns>
    Public Function GetShohizeiDenpyoShukei(ByVal userContext As UserContextData, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal errorSerialNumber As String, _
                                        Optional con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder()
        ' The text is a parameterised SELECT over the table-valued function
        ' UF_ZaiShGetDenpyoShukei. Only fixed SQL is appended, and every variable value is
        ' supplied through _params.
        _strSql.Append("SELECT")
        _strSql.Append("    KazeiKbn, ")
        _strSql.Append("    ZeiritsuKbn, ")
        _strSql.Append("    ZeikomiKingaku, ")
        _strSql.Append("    ZeinukiKingaku, ")
        _strSql.Append("    ZeigakuKingaku, ")
        _strSql.Append("    FurikaegozeinukiKingaku, ")
        _strSql.Append("    FurikaeshohizeiKingaku, ")
        ' Each name in this list must be a column that the function returns, or SQL Server rejects
        ' the query.
        _strSql.Append("    SonotaKingakku ")
        _strSql.Append("  FROM ")
        ' The sixth argument is the literal 0. GetShohizeiDenpyoShukeiYosoku calls the same
        ' function with 1, and otherwise differs only in its select list and result DataSet.
        _strSql.Append("    UF_ZaiShGetDenpyoShukei(@jimushoID, @naibuID, @toJigyoNendo, @fromMonth, @toMonth, 0, @errorSerialNumber) ")
        _strSql.Append(" ORDER BY ")
        ' Rows are sorted by KazeiKbn and then Zeiritsu, both ascending, so callers can rely on
        ' this order when walking the table.
        _strSql.Append("    KazeiKbn ASC, Zeiritsu ASC")

        Dim _params As New Framework.DataAccess.DacBase.ParameterCollection()
        _params.Add("@jimushoID", userContext.JimushoID)
        _params.Add("@naibuID", userContext.Komonsaki.NaibuID)
        ' @toJigyoNendo is taken from userContext.Komonsaki.ToJigyoNendo rather than from an
        ' argument, so a caller can change it only through the context.
        _params.Add("@toJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        _params.Add("@fromMonth", fromMonth)
        _params.Add("@toMonth", toMonth)
        ' errorSerialNumber is a String passed through as is, including when it is Nothing or
        ' empty.
        _params.Add("@errorSerialNumber", errorSerialNumber)

        If con Is Nothing Then
            ' This uses Me.ExecSelect with query text instead of a CommandType, unlike the
            ' stored-procedure methods in this class.
            Return Me.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiTotalShohizeiDenpyoKekkaInfoData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiTotalShohizeiDenpyoKekkaInfoData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' This factory is shared by GetShohizeiDenpyoShukei and ShohizeiDenpyoShukeiBase. Their select
    ''' lists are identical, so both return this DataSet type with the same columns.
    ''' </summary>
    Private Function GetCZaiTotalShohizeiDenpyoKekkaInfoData() As DataSet
        Dim ds As New CZaiTotalShohizeiDenpyoKekkaInfoData()
        ' CaseSensitive is set on a new instance on every call, so results handed to different
        ' callers never share a DataSet.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 消費税予測転記結果を集計する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税予測転記結果</returns>
    Public Function GetShohizeiDenpyoShukeiYosoku(ByVal userContext As UserContextData, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal errorSerialNumber As String, _
                                             Optional con As SqlClient.SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder()
        ' SELECT * passes through whatever columns the function returns for flag 1. This means no
        ' column list here has to change when the function's output changes.
        _strSql.Append("SELECT * ")
        _strSql.Append("  FROM ")
        ' The flag 1 is the only argument that differs from the call in GetShohizeiDenpyoShukei.
        _strSql.Append("    UF_ZaiShGetDenpyoShukei(@jimushoID, @naibuID, @toJigyoNendo, @fromMonth, @toMonth, 1, @errorSerialNumber) ")
        _strSql.Append(" ORDER BY ")
        ' The sort keys are the same as in GetShohizeiDenpyoShukei, so rows from the two queries
        ' line up by KazeiKbn and Zeiritsu.
        _strSql.Append("    KazeiKbn ASC, Zeiritsu ASC")

        Dim _params As New Framework.DataAccess.DacBase.ParameterCollection()
        _params.Add("@jimushoID", userContext.JimushoID)
        _params.Add("@naibuID", userContext.Komonsaki.NaibuID)
        _params.Add("@toJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        _params.Add("@fromMonth", fromMonth)
        _params.Add("@toMonth", toMonth)
        _params.Add("@errorSerialNumber", errorSerialNumber)

        If con Is Nothing Then
            ' The result is a CZaiYosokuTotalShohizeiInfoData rather than the DataSet type used by
            ' the non-Yosoku total.
            Return Me.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiYosokuTotalShohizeiInfoData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiYosokuTotalShohizeiInfoData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' This is the same factory pattern as the others, and it is used only by
    ''' GetShohizeiDenpyoShukeiYosoku.
    ''' </summary>
    Private Function GetCZaiYosokuTotalShohizeiInfoData() As DataSet
        Dim ds As New CZaiYosokuTotalShohizeiInfoData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 消費税転記結果内訳を集計する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="jigyoKbnFlg">事業区分フラグ</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="kessanShiwakeKbn">決算区分仕分（True:「決算のみ」, False:「決算のみ以外」）</param>
    ''' <param name="hojoMeisaiKbn">補助明細区分(項目内的には、Nullを許容しないが、ストアドがNullを許容してるため、そう設計)</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税転記結果内訳</returns>
    Public Function GetShohizeiDenpyoUchiwakeShukei(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal jigyoKbnFlg As Boolean, ByVal errorSerialNumber As String, ByVal kessanShiwakeKbn As Boolean, ByVal hojoMeisaiKbn As String, _
                                        Optional con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder()
        _strSql.Append("SELECT * ")
        _strSql.Append(" FROM ")
        ' The function takes ten arguments, and the placeholders here appear in the order the
        ' function declares them. Each placeholder has a matching entry in _params below.
        _strSql.Append("    UF_ZaiShGetDenpyoUchiwake(@jimushoID, @naibuID, @toJigyoNendo, @kiKbn, @fromMonth, @toMonth, @jigyoKbnFlg, @kessanShiwakeKbn, @hojoMeisaiKbn, @errorSerialNumber) ")
        _strSql.Append(" ORDER BY ")
        ' KamokuCodeChar is a third sort key, so rows within each KazeiKbn and Zeiritsu group are
        ' ordered by it ascending.
        _strSql.Append("    KazeiKbn ASC, Zeiritsu ASC, KamokuCodeChar ASC")

        Dim _params As New Framework.DataAccess.DacBase.ParameterCollection()
        _params.Add("@jimushoID", userContext.JimushoID)
        _params.Add("@naibuID", userContext.Komonsaki.NaibuID)
        _params.Add("@toJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        _params.Add("@kiKbn", kiKbn)
        _params.Add("@fromMonth", fromMonth)
        _params.Add("@toMonth", toMonth)
        ' The two Boolean arguments are added directly as Boolean parameter values.
        _params.Add("@jigyoKbnFlg", jigyoKbnFlg)
        _params.Add("@kessanShiwakeKbn", kessanShiwakeKbn)
        ' No check is made on hojoMeisaiKbn, so Nothing or an empty string is passed through as
        ' given.
        _params.Add("@hojoMeisaiKbn", hojoMeisaiKbn)
        _params.Add("@errorSerialNumber", errorSerialNumber)


        If con Is Nothing Then
            ' This method and GetShohizeiDenpyoUchiwakeShukeiBase fill the same DataSet type.
            Return Me.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiShohizeiUchiwakeShukeiInfoData, dataVersion)

        Else
            Return Me.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiShohizeiUchiwakeShukeiInfoData, dataVersion)

        End If

    End Function

    ''' <summary>
    ''' 消費税転記結果内訳を集計する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromDate">開始日付</param>
    ''' <param name="toDate">終了日付</param>
    ''' <param name="isKessan">決算のみかを表す文字列</param>
    ''' <param name="jigyoKbnFlg">事業区分フラグ</param>
    ''' <param name="hojoMeisaiKbn">補助明細区分(項目内的には、Nullを許容しないが、ストアドがNullを許容してるため、そう設計)</param>
    ''' <param name="isNenIkkatsu">年一括処理かを表すフラグ</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税転記結果内訳</returns>
    ''' <remarks>2008.04.20 追加</remarks>
    Public Function GetShohizeiDenpyoUchiwakeShukeiBase(ByVal userContext As UserContextData, _
                                                        ByVal kiKbn As Integer, _
                                                        ByVal fromDate As Date, _
                                                        ByVal toDate As Date, _
                                                        ByVal isKessan As String, _
                                                        ByVal jigyoKbnFlg As Boolean, _
                                                        ByVal hojoMeisaiKbn As String, _
                                                        ByVal isNenIkkatsu As Boolean, _
                                                        ByVal errorSerialNumber As String, _
                                                        Optional con As SqlClient.SqlConnection = Nothing, _
                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder()

        ' This is the date-based variant of GetShohizeiDenpyoUchiwakeShukei. It takes fromDate and
        ' toDate instead of month numbers and a String isKessan instead of a Boolean, and adds an
        ' isNenIkkatsu flag.
        _strSql.Append("SELECT * ")
        _strSql.Append("FROM UF_ZaiShGetDenpyoUchiwakeBase(@jimushoID, @naibuID, @toJigyoNendo, @kiKbn, @fromDate, @toDate, @isKessan, @jigyoKbnFlg, @hojoMeisaiKbn, @IsNenIkkatsu, @errorSerialNumber) ")
        ' The order matches the month-based variant, so callers can process results from either
        ' method the same way.
        _strSql.Append("ORDER BY KazeiKbn ASC, Zeiritsu ASC, KamokuCodeChar ASC")

        Dim _params As New Framework.DataAccess.DacBase.ParameterCollection()
        _params.Add("@jimushoID", userContext.JimushoID)
        _params.Add("@naibuID", userContext.Komonsaki.NaibuID)
        ' As in the other queries, @toJigyoNendo comes from the context's Komonsaki rather than
        ' from an argument.
        _params.Add("@toJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        _params.Add("@kiKbn", kiKbn)
        _params.Add("@fromDate", fromDate)
        _params.Add("@toDate", toDate)
        _params.Add("@isKessan", isKessan)
        _params.Add("@jigyoKbnFlg", jigyoKbnFlg)
        _params.Add("@hojoMeisaiKbn", hojoMeisaiKbn)
        ' The name is written @IsNenIkkatsu both here and in the query text above, so the two must
        ' be kept identical when editing.
        _params.Add("@IsNenIkkatsu", isNenIkkatsu)
        _params.Add("@errorSerialNumber", errorSerialNumber)

        If con Is Nothing Then
            ' The factory is shared with GetShohizeiDenpyoUchiwakeShukei, so both methods return
            ' CZaiShohizeiUchiwakeShukeiInfoData.
            Return Me.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiShohizeiUchiwakeShukeiInfoData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiShohizeiUchiwakeShukeiInfoData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' This factory serves both breakdown queries, so any change to its type affects both methods.
    ''' </summary>
    Private Function GetCZaiShohizeiUchiwakeShukeiInfoData() As DataSet

        Dim ds As New CZaiShohizeiUchiwakeShukeiInfoData()
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' 過年度課税取引金額計算区分を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="isFromShiwakeInput">仕分入力からの呼び出しかを表すフラグ</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>DB処理結果</returns>
    Public Function GetKamikiKazeiUriageKyuyoShiharai(ByVal userContext As UserContextData, _
                                                       ByVal isFromShiwakeInput As Boolean, _
                                                       Optional con As SqlClient.SqlConnection = Nothing, _
                                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                       Optional ByVal dataVersion As Integer = 0) As DataSet

        ' For example, isFromShiwakeInput True sends "0" and False sends "1". The value goes to
        ' @ShoriKbn as a String, not as an Integer.
        Dim _shoriKbn As String
        If isFromShiwakeInput Then
            ' 仕分入力からの呼び出しだった場合（0固定）
            _shoriKbn = "0"
        Else
            ' 決算書・付随明細表からの呼び出しだった場合（1固定）
            _shoriKbn = "1"
        End If

        ' Of all the methods in this class, only this one also passes the context's user ID to the
        ' database.
        Dim params As New DacBase.ParameterCollection
        ' 事務所ID
        params.Add("@JimushoID", userContext.JimushoID)
        ' 内部ID
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' 処理区分
        params.Add("@ShoriKbn", _shoriKbn) '0:仕分 1:決算
        ' ユーザーID
        params.Add("@UserID", userContext.User.UserID)

        If con Is Nothing Then
            ' This branch runs the stored procedure UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei
            ' without the caller's connection.
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei", params, _
                              AddressOf GetCZaiShohizeiKentoTokuteiKikanData, dataVersion)
        Else
            ' This branch runs the same procedure on the caller's con and trans.
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei", params, _
                              AddressOf GetCZaiShohizeiKentoTokuteiKikanData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Only GetKamikiKazeiUriageKyuyoShiharai uses this factory.
    ''' </summary>
    Private Function GetCZaiShohizeiKentoTokuteiKikanData() As DataSet
        Dim ds As New CZaiShohizeiKentoTokuteiKikanData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 科目集計明細を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="jigyoKbnFlg">事業区分フラグ</param>
    ''' <param name="kessanShiwakeKbn">決算区分仕分（True:「決算のみ」, False:「決算のみ以外」）</param>
    ''' <param name="hojoMeisaiKbn">補助明細区分(項目内的には、Nullを許容しないが、ストアドがNullを許容してるため、そう設計)</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税計算結果</returns>
    Public Function GetKamokuShukeiMeisai(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fromMonth As Integer, _
                                       ByVal toMonth As Integer, _
                                       ByVal jigyoKbnFlg As Boolean, _
                                       ByVal kessanShiwakeKbn As Boolean, _
                                       ByVal hojoMeisaiKbn As String, _
                                       ByVal errorSerialNumber As String, _
                                       Optional con As System.Data.SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder(950)
        ' 950 is only the builder's starting capacity. The builder grows if the appended text
        ' turns out to be longer.
        Dim _params As New DacBase.ParameterCollection

        ' The columns are listed explicitly, and each one must be a column that
        ' UF_ZaiShGetKamokuShukeihyo returns.
        _strSql.Append("SELECT")
        _strSql.Append("    YosoKbn, ")
        _strSql.Append("    KamokuNaibuID, ")
        _strSql.Append("    HojoNaibuID, ")
        _strSql.Append("    KamokuCode, ")
        _strSql.Append("    KamokuCodeChar, ")
        _strSql.Append("    HyojiName, ")
        _strSql.Append("    HojoCode, ")
        _strSql.Append("    HojoHyojiName, ")
        _strSql.Append("    BSPLKbn, ")
        _strSql.Append("    KamokuKbn, ")
        _strSql.Append("    KichuZogengaku, ")
        _strSql.Append("    FukazeiTorihiki, ")
        _strSql.Append("    YushutsuTorihiki, ")
        _strSql.Append("    HikazeiTorihiki, ")
        _strSql.Append("    TokuteiKazeiShiire, ")
        _strSql.Append("    KazeiTorihikiTotal, ")
        _strSql.Append("    KazeiTorihiki3percent, ")
        _strSql.Append("    KazeiTorihiki4percent, ")
        _strSql.Append("    KazeiTorihiki6_3percent, ")
        _strSql.Append("    KazeiTorihiki6_24percent, ")
        _strSql.Append("    KazeiTorihiki7_8percent, ")
        _strSql.Append("    KazeiKamotsuTotal, ")
        _strSql.Append("    KazeiKamotsu3percent, ")
        _strSql.Append("    KazeiKamotsu4percent, ")
        _strSql.Append("    KazeiKamotsu6_3percent, ")
        _strSql.Append("    KazeiKamotsu6_24percent, ")
        _strSql.Append("    KazeiKamotsu7_8percent, ")
        _strSql.Append("    KazeiShiireTotal, ")
        _strSql.Append("    KazeiShiire3percent, ")
        _strSql.Append("    KazeiShiire4percent, ")
        _strSql.Append("    KazeiShiire6_3percent, ")
        _strSql.Append("    KazeiShiire6_24percent, ")
        _strSql.Append("    KazeiShiire7_8percent, ")
        _strSql.Append("    TokuteiKazeiShiireTotal, ")
        _strSql.Append("    TokuteiKazeiShiire6_3percent, ")
        _strSql.Append("    TokuteiKazeiShiire6_24percent, ")
        _strSql.Append("    TokuteiKazeiShiire7_8percent, ")
        _strSql.Append("    UriageShiireKbn, ")
        _strSql.Append("    HyoKbn, ")
        _strSql.Append("    GyoRenban, ")
        _strSql.Append("    NameKbn, ")
        _strSql.Append("    ShiteiHyojiNameH, ")
        _strSql.Append("    NameKakkoKbn, ")
        _strSql.Append("    KasenKbn, ")
        _strSql.Append("    GokeiHyojiName, ")
        _strSql.Append("    GokeiKamokuKbn ")
        _strSql.Append("  FROM ")
        ' This function takes no @toJigyoNendo, unlike the UF_ZaiShGetDenpyo functions above. The
        ' query also has no ORDER BY, so SQL Server returns the rows in no guaranteed order.
        _strSql.Append("    UF_ZaiShGetKamokuShukeihyo(@JimushoID, @NaibuID, @KiKbn, @FromMonth, @ToMonth, @JigyoKbnFlg, @KessanShiwakeKbn, @HojoMeisaiKbn, @ErrorSerialNumber) ")

        ' These names use leading capitals and must match the placeholders in the query text. Each
        ' of the nine placeholders has exactly one entry here.
        _params.Add("@JimushoID", userContext.JimushoID)
        _params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        _params.Add("@KiKbn", kiKbn)
        _params.Add("@FromMonth", fromMonth)
        _params.Add("@ToMonth", toMonth)
        _params.Add("@JigyoKbnFlg", jigyoKbnFlg)
        _params.Add("@KessanShiwakeKbn", kessanShiwakeKbn)
        _params.Add("@HojoMeisaiKbn", hojoMeisaiKbn)
        _params.Add("@ErrorSerialNumber", errorSerialNumber)

        If con Is Nothing Then
            ' コネクションがNULL の場合、新規のコネクションを生成する
            Return MyBase.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiShKamokuShukeiMeisaiData, dataVersion)
        Else
            ' This calls MyBase.ExecSelect with the caller's connection and transaction. The class
            ' shows no override, so this reaches the same method that Me.ExecSelect would.
            Return MyBase.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiShKamokuShukeiMeisaiData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Only GetKamokuShukeiMeisai uses this factory.
    ''' </summary>
    Private Function GetCZaiShKamokuShukeiMeisaiData() As DataSet
        Dim ds As New CZaiShKamokuShukeiMeisaiData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 消費税据置経過措置対象計算データ集計
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税消費税売上仕入金額集計データセット</returns>
    Public Function GetShohizeiKentoShukei(ByVal userContext As UserContextData, _
                                           Optional con As System.Data.SqlClient.SqlConnection = Nothing, _
                                           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Only the two context IDs are sent. This method takes no period or flag arguments.
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        If con Is Nothing Then

            ' This branch runs UP_ZaiShGetKentoShukei as a stored procedure without the caller's
            ' connection.
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiShGetKentoShukei", params, AddressOf GetCZaiShohizeiKentoShukeiData, dataVersion)
        Else
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiShGetKentoShukei", params, AddressOf GetCZaiShohizeiKentoShukeiData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Only GetShohizeiKentoShukei uses this factory.
    ''' </summary>
    Private Function GetCZaiShohizeiKentoShukeiData() As DataSet
        Dim ds As New CZaiShohizeiKentoShukeiData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 消費税転記結果を集計する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="isKessan">決算のみかを表す文字列</param>
    ''' <param name="errorSerialNumber">指定エラー仕分連番</param>
    ''' <param name="con">データベースコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>消費税転記結果</returns>
    Public Function ShohizeiDenpyoShukeiBase(ByVal userContext As UserContextData, _
                                             ByVal fromMonth As Date, _
                                             ByVal toMonth As Date, _
                                             ByVal isKessan As String, _
                                             ByVal errorSerialNumber As String, _
                                             Optional con As System.Data.SqlClient.SqlConnection = Nothing, _
                                             Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As DataSet

        ' **************************************************
        ' ストアドプロシージャ作成
        ' **************************************************
        Dim _strSql As New System.Text.StringBuilder()
        ' The select list is the same as in GetShohizeiDenpyoShukei. The query reads
        ' UF_ZaiShGetDenpyoShukeiBase instead, which takes @isKessan before the literal 0.
        _strSql.Append("SELECT")
        _strSql.Append("    KazeiKbn, ")
        _strSql.Append("    ZeiritsuKbn, ")
        _strSql.Append("    ZeikomiKingaku, ")
        _strSql.Append("    ZeinukiKingaku, ")
        _strSql.Append("    ZeigakuKingaku, ")
        _strSql.Append("    FurikaegozeinukiKingaku, ")
        _strSql.Append("    FurikaeshohizeiKingaku, ")
        _strSql.Append("    SonotaKingakku ")
        _strSql.Append("  FROM ")
        ' The literal 0 sits in the seventh position here, not the sixth, because @isKessan comes
        ' first.
        _strSql.Append("    UF_ZaiShGetDenpyoShukeiBase(@jimushoID, @naibuID, @toJigyoNendo, @fromMonth, @toMonth, @isKessan, 0, @errorSerialNumber) ")
        _strSql.Append(" ORDER BY ")
        _strSql.Append("    KazeiKbn ASC, Zeiritsu ASC")

        Dim _params As New Framework.DataAccess.DacBase.ParameterCollection()
        _params.Add("@jimushoID", userContext.JimushoID)
        _params.Add("@naibuID", userContext.Komonsaki.NaibuID)
        _params.Add("@toJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        ' fromMonth and toMonth are Date values despite their names, so they are bound as dates,
        ' not as month numbers.
        _params.Add("@fromMonth", fromMonth)
        _params.Add("@toMonth", toMonth)
        _params.Add("@isKessan", isKessan)
        _params.Add("@errorSerialNumber", errorSerialNumber)

        If con Is Nothing Then
            ' The result has the same DataSet type and columns as GetShohizeiDenpyoShukei, because
            ' both methods use the same factory.
            Return Me.ExecSelect(_strSql.ToString(), _params, AddressOf GetCZaiTotalShohizeiDenpyoKekkaInfoData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, _strSql.ToString(), _params, AddressOf GetCZaiTotalShohizeiDenpyoKekkaInfoData, dataVersion)
        End If

    End Function

#End Region

End Class
