Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''計算書月数算出クラス
''' </summary>
''' <remarks>計算書において事業年度情報を算出する為のクラス</remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiKsTsukisuCalcLogic
    Inherits ZaiFwTsukisuCalcLogic

#Region "メンバー変数宣言"
    Private m_TsukisuDs As CZaiTsukisuData = Nothing

#End Region

#Region "計算書独自関数"

#Region "年月変換関数群"

    ''' <summary>
    ''' 年月から月数に変換する関数
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="checkdate">対象の年月</param>
    ''' <param name="kikbn">期区分 1：当期 2：前期</param>
    ''' <returns>算出された月数</returns>
    ''' <remarks></remarks>
    Public Overloads Function ConvertNengetsuToTsukisu(ByVal userContext As UserContextData, ByVal checkdate As Date, ByVal kikbn As ZaiFwConst.KiKbn) As Integer
        ' Stays 0 when checkdate falls inside no period row, so callers get 0 rather than an
        ' exception.
        Dim tsukisu = 0
        Dim _TsukiInfo As CZaiTsukisuData = GetTsukiInfo(userContext, kikbn)

        ''事業年度の該当月数を調べる
        For Each _tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow In _TsukiInfo.C_ZaiTsukisu
            ' Both bounds are inclusive. If periods overlap, the first row in table order
            ' wins.
            If _tsukisuRow.KikanFrom <= checkdate AndAlso checkdate <= _tsukisuRow.KikanTo Then
                ' The row's Tsukisu value is returned, not its position in the table.
                tsukisu = _tsukisuRow.Tsukisu
                Exit For
            End If
        Next _tsukisuRow
        ' Only the Integer is kept, so the data set can be disposed before returning.
        _TsukiInfo.Dispose()
        Return tsukisu
    End Function

    ''' <summary>
    ''' 月数に該当するC_ZaiTsukisu1行を返す関数
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分 1：当期 2：前期</param>
    ''' <returns>算出されたDataRow</returns>
    ''' <remarks></remarks>
    Public Function GetTsukisuRowWhereTsukisu(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As CZaiTsukisuData.C_ZaiTsukisuRow()
        Dim RowArray As CZaiTsukisuData.C_ZaiTsukisuRow()
        Dim tsukiInfo As CZaiTsukisuData = GetTsukiInfo(userContext, kikbn)
        '事業年度の該当月数を取得
        Dim sbWhere As New StringBuilder("Tsukisu = '")
        sbWhere.Append(tsukisu.ToString())
        sbWhere.Append("'")

        ' The returned rows belong to tsukiInfo's table; disposing it here would affect the
        ' rows handed to callers.
        RowArray = tsukiInfo.C_ZaiTsukisu.Select(sbWhere.ToString())

        Return RowArray
    End Function

    ''' <summary>
    ''' 月数から年月(至)へ変換する関数(月数⇒年月(至))
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分 1：当期 2：前期</param>
    ''' <returns>算出された年月</returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukisuToDate(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Date
        '事業年度の該当月数を取得
        Dim RowArray As CZaiTsukisuData.C_ZaiTsukisuRow() = GetTsukisuRowWhereTsukisu(userContext, tsukisu, kikbn)
        ' No row for the count is an error. When several rows match, only the first is used.
        If RowArray.Length <= 0 Then
            Dim ex As New Pap05Exception("月数指定終了年月日算出の処理でエラーが発生しました。")
            Throw ex
        End If

        Return RowArray(0).KikanTo
    End Function

    ''' <summary>
    ''' 月数から年月(自)へ変換する関数(月数⇒年月(自))
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分 1：当期 2：前期</param>
    ''' <returns>算出された年月</returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukisuFromDate(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Date
        '事業年度の該当月数を取得
        Dim RowArray As CZaiTsukisuData.C_ZaiTsukisuRow() = GetTsukisuRowWhereTsukisu(userContext, tsukisu, kikbn)
        ' Same rule as ConvertTsukisuToDate, but the period start is returned.
        If RowArray.Length <= 0 Then
            Dim ex As New Pap05Exception("月数→事業年度(自)処理でエラーが発生しました。")
            Throw ex
        End If

        Return RowArray(0).KikanFrom
    End Function

    ''' <summary>
    ''' 月数から月(自)へ変換する関数(月数⇒月(自))
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分 1：当期 2：前期</param>
    ''' <returns>算出された年月</returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukisuToTsuki(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Integer
        '事業年度の該当月数を取得
        Dim RowArray As CZaiTsukisuData.C_ZaiTsukisuRow() = GetTsukisuRowWhereTsukisu(userContext, tsukisu, kikbn)
        ' The Tsuki value of the first match is what CheckBalanceError stores as the check
        ' row's month.
        If RowArray.Length <= 0 Then
            Dim ex As New Pap05Exception("月数→事業年度(至)処理でエラーが発生しました。")
            Throw ex
        End If

        Return RowArray(0).Tsuki
    End Function

#End Region

#End Region

End Class
