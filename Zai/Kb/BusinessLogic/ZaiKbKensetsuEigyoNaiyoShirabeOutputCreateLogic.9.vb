' Builds the header and detail data for the 営業内容調べ report output. SetHeaderData fills the header
' row in place with the client's ID and name. It also takes the Japanese-era year and month of the
' period end date from the ヶ月数 record that matches the requested month count. SetMeisaiData
' appends 41 items × 4 row kinds, 164 rows in all, in item-major order. Each row is filled by
' GetMeisaiData and its Kingaku is then truncated to thousand-yen units.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' ヘッダーの値を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="eigyoNaiyoShirabeHeaderDataRow">表示・出力用データ</param>
    ''' <returns>表示・出力用データ</returns>
    ''' <remarks></remarks>
    Private Function SetHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal eigyoNaiyoShirabeHeaderDataRow As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow) As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow

        Dim dateUtil As New DateUtil()

        ' The row passed in is modified in place and the same instance is returned.
        eigyoNaiyoShirabeHeaderDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
        eigyoNaiyoShirabeHeaderDataRow.KomonsakiName = userContext.Komonsaki.Name

        Dim teishutsuJapaneseEra As JapaneseEra

        'ヶ月数マスタより決算月の情報を取得する
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
        Dim kessanTsukiInfo As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, 1)

        ' Filters for KiKbn 1, the given month count and valid rows. If nothing matches, the
        ' tsukiInfoList(0) access below throws IndexOutOfRangeException.
        Dim tsukiInfoList() As CZaiTsukisuData.C_ZaiTsukisuRow = DirectCast(kessanTsukiInfo.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

        '期間終了日の和暦を求める
        teishutsuJapaneseEra = dateUtil.ToJapaneseEra(tsukiInfoList(0).KikanTo)

        'タイトルの時期情報を設定する
        eigyoNaiyoShirabeHeaderDataRow.TeishutsuGengo = teishutsuJapaneseEra.Era
        eigyoNaiyoShirabeHeaderDataRow.TeishutsuNen = teishutsuJapaneseEra.Year
        eigyoNaiyoShirabeHeaderDataRow.TeishutsuTsuki = teishutsuJapaneseEra.Month
        ' A count of 13 is labelled 決算. Any other count is shown with ヶ, so 6 becomes "6ヶ".
        If tsukisu = 13 Then
            eigyoNaiyoShirabeHeaderDataRow.TeishutsuTsukisu = "決算"
        Else
            eigyoNaiyoShirabeHeaderDataRow.TeishutsuTsukisu = tsukisu & "ヶ"
        End If

        Return eigyoNaiyoShirabeHeaderDataRow

    End Function

    ''' <summary>
    ''' 明細の値を設定する（マジックコーディング）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="outputStyleData">帳票出力設定データ</param>
    ''' <returns>表示・出力用データ</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal outputStyleData As ZaiOutputStyleData, ByVal eigyoNaiyoShirabeMeisaiData As CZaiEigyoNaiyoShirabeMeisaiData) As CZaiEigyoNaiyoShirabeMeisaiData

        Dim eigyoNaiyoShirabeMeisaiDataRow As CZaiEigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisaiRow

        ' The outer loop is the item number and the inner loop is the row kind, so rows are added
        ' as (1,1),(1,2)…(41,4).
        For komokuNumber As Integer = 1 To 41

            For gyoKbn As Integer = 1 To 4

                ' The new row has the table schema but stays detached until
                ' AddC_ZaiEigyoNaiyoShirabeMeisaiRow attaches it.
                eigyoNaiyoShirabeMeisaiDataRow = eigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisai.NewC_ZaiEigyoNaiyoShirabeMeisaiRow()

                eigyoNaiyoShirabeMeisaiDataRow.KomokuNumber = komokuNumber
                eigyoNaiyoShirabeMeisaiDataRow.GyoKbn = gyoKbn

                ' After this call the amount is divided by 1000 and rounded down to zero decimals,
                ' so 1,234,567 becomes 1234.
                eigyoNaiyoShirabeMeisaiDataRow = GetMeisaiData(eigyoNaiyoShirabeMeisaiDataRow, tsukisu, komokuNumber, gyoKbn, outputStyleData)

                '単位千円
                eigyoNaiyoShirabeMeisaiDataRow.Kingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(eigyoNaiyoShirabeMeisaiDataRow.Kingaku / 1000D, 0)

                eigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisai.AddC_ZaiEigyoNaiyoShirabeMeisaiRow(eigyoNaiyoShirabeMeisaiDataRow)

            Next

        Next

        Return eigyoNaiyoShirabeMeisaiData

    End Function

End Class
