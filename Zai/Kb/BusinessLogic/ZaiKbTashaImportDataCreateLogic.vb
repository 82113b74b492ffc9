' Produces CSV text for two balance exports: one line per department and account with twelve month
' columns, and one line per account for a five-period comparison. Each method takes a closing date
' from ZaiFwTsukisuCalcLogic, writes header lines with the company code and name and the date
' labels, then appends one line per dataset row. Text values are quoted through StrToCSV, while
' account codes, the company code and amounts are written unquoted. priorityCode supplies the
' department code for rows that carry none.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

' ** クラス定義
<ClassVersion("1.9.81")> _
Public Class ZaiKbTashaImportDataCreateLogic
    Inherits BusinessLogicBase

#Region "メンバー"

    ''' <summary>
    ''' 優先表示科目コード（ESM科目）
    ''' </summary>
    ''' <remarks></remarks>
    Private priorityCode As String() = New String() {"0  ", "0000"}

#End Region

#Region "メソッド - MAPKeiei3"

    ''' <summary>
    ''' 単年・継続MAP3月用データチャート（CSV）を取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="toTsukisu">期末月数</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="bumonOutputKbn">部門出力区分</param>
    ''' <returns>単年・継続MAP3月用データチャート（CSV）</returns>
    Public Function MapKeiei3TokiDataChushutsu(ByVal userContext As UserContextData, ByVal toTsukisu As Integer, ByVal kessanShiwakeKbn As Boolean, ByVal bumonOutputKbn As Boolean) As String

        Dim ret As New StringBuilder
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim shimebi As Date = tsukisuLogic.GetShimebiDateByUserContext(userContext)
        tsukisuLogic = Nothing
        Dim bumonOutputCode As String = String.Empty

        ' The fallback department code is looked up only when department output is requested;
        ' otherwise it stays an empty string.
        If bumonOutputKbn Then
            ' *************************************************
            ' 部門名称に出す値を取得
            ' *************************************************
            Dim dac As New Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac()
            Dim data As CmmZaiKomonsakiBumonInfoData = dac.SelectInfoFw2BumonLevelAndKyotsuhiBumonAndBumonCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, "0", "0", String.Empty, String.Empty, Nothing, Nothing, 0)
            dac = Nothing
            ' *************************************************
            ' 部門マスタに0がある場合
            ' *************************************************
            If data.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", Me.priorityCode(0))).Length = 0 Then
                bumonOutputCode = Me.priorityCode(0)
            Else
                bumonOutputCode = Me.priorityCode(1)
            End If
            If data IsNot Nothing Then
                data.Dispose()
            End If
            data = Nothing
        End If

        ' *************************************************
        ' 単年・継続MAP3月用データチャートデータを取得する
        ' *************************************************
        Dim dataAccess As New ZaiKbTashaImportDataResultDac
        Dim dataSet As CZaiKbMap3TokiData = dataAccess.GetMap3TokiData(userContext, kessanShiwakeKbn, bumonOutputKbn, Nothing, Nothing, 0)
        dataAccess = Nothing

        'ヘッダーセット
        ret.AppendFormat("{0}{1}", StrToCSV("ESM単年連月用"), vbCrLf)
        ret.AppendFormat("{0},{1},{2},{3}{4}", StrToCSV("会社コード"), userContext.Komonsaki.KomonsakiID, StrToCSV("会社名"), StrToCSV(userContext.Komonsaki.Name), vbCrLf)
        ' The period runs from the day after the date one year before shimebi up to shimebi
        ' itself. For a month-end shimebi, that is the first day of the following month one year
        ' earlier.
        ret.AppendFormat("{0},{1},{2}{3}", StrToCSV("集計期間"), StrToCSV(Format(shimebi.AddYears(-1).AddDays(1), "yyyy/MM/dd")), StrToCSV(Format(shimebi, "yyyy/MM/dd")), vbCrLf)
        ret.AppendFormat("{0},{1},{2},{3},{4}", StrToCSV("部署コード"), StrToCSV("部署名"), StrToCSV("科目コード"), StrToCSV("科目名"), StrToCSV("開始残高"))
        ' Eleven month labels, from shimebi minus 11 months to minus 1 month, followed by the
        ' closing-balance label. Together with the opening balance, each line carries 13 value
        ' columns.
        For ctr As Integer = -11 To -1
            ret.AppendFormat(",{0}", StrToCSV(Format(shimebi.AddMonths(ctr), "yyyy/MM")))
        Next
        ret.AppendFormat(",{0}{1}", StrToCSV("決算残高"), vbCrLf)

        'データセット
        For Each row As CZaiKbMap3TokiData.C_ZaiKbMap3TokiRow In dataSet.C_ZaiKbMap3Toki
            ' Rows without a department, when department output is on, show the fallback code in
            ' both the code and the name column.
            If bumonOutputKbn AndAlso row.IsBumonCodeNull Then
                ret.AppendFormat("{0},{1}", StrToCSV(bumonOutputCode), StrToCSV(bumonOutputCode))
            Else
                ret.AppendFormat("{0},{1}", StrToCSV(row.BumonCode), StrToCSV(row.BumonName))
            End If
            ' The account code has trailing spaces removed and is written without quotes, as is
            ' the opening balance.
            ret.AppendFormat(",{0},{1},{2}", row.KamokuCodeChar.TrimEnd(), StrToCSV(row.KamokuHyojiName), row.KishuZandaka)
            ' Months past toTsukisu repeat the last month's balance; for example, toTsukisu 8
            ' makes columns 9 through 12 all show Zandaka8. When toTsukisu is 13, the twelfth
            ' column takes Zandaka13 instead of Zandaka12.
            For ctr As Integer = 1 To 12
                If ctr > toTsukisu Then
                    ret.AppendFormat(",{0}", NullReplace.NDec(row.Item(String.Format("Zandaka{0}", toTsukisu))))
                ElseIf ctr = 12 AndAlso toTsukisu = 13 Then
                    ret.AppendFormat(",{0}", NullReplace.NDec(row.Item("Zandaka13")))
                Else
                    ret.AppendFormat(",{0}", NullReplace.NDec(row.Item(String.Format("Zandaka{0}", ctr))))
                End If
            Next
            ret.Append(vbCrLf)
        Next

        ' Disposal follows the loop, since the rows are read directly from this dataset.
        If dataSet IsNot Nothing Then
            dataSet.Dispose()
        End If
        dataSet = Nothing
        Return ret.ToString()

    End Function

    ''' <summary>
    ''' 単年・継続MAP3月対比用データチャート（CSV）を取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <returns>単年・継続MAP3月対比用データチャート（CSV）</returns>
    Public Function MapKeiei3GokiDataChushutsu(ByVal userContext As UserContextData) As String

        Dim ret As New StringBuilder
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim shimebi As Date = tsukisuLogic.GetShimebiDateByUserContext(userContext)
        tsukisuLogic = Nothing

        ' *************************************************
        ' 単年・継続MAP3月対比用データチャートデータを取得する
        ' *************************************************
        Dim dataAccess As New ZaiKbTashaImportDataResultDac
        Dim dataSet As CZaiKbMap3GokiData = dataAccess.GetMap3GokiData(userContext, Nothing, Nothing, 0)
        dataAccess = Nothing

        'ヘッダーセット
        ret.AppendFormat("{0}{1}", StrToCSV("ESM五期対比用"), vbCrLf)
        ret.AppendFormat("{0},{1},{2},{3}{4}", StrToCSV("会社コード"), userContext.Komonsaki.KomonsakiID, StrToCSV("会社名"), StrToCSV(userContext.Komonsaki.Name), vbCrLf)
        ret.AppendFormat("{0},{1}", StrToCSV("科目コード"), StrToCSV("科目名"))
        ' Five year labels, from five years before shimebi down to one year before.
        For ctr As Integer = 5 To 1 Step -1
            ret.AppendFormat(",{0}", StrToCSV(Format(shimebi.AddYears(-ctr), "yyyy/MM")))
        Next
        ret.Append(vbCrLf)

        'データセット
        For Each row As CZaiKbMap3GokiData.C_ZaiKbMap3GokiRow In dataSet.C_ZaiKbMap3Goki
            ' The literal 0 fills the column under the oldest year label, and the four balances
            ' follow from four periods back to one period back. Each data line therefore has as
            ' many values as the header has labels.
            ret.AppendFormat("{0},{1},0", row.KamokuCodeChar.TrimEnd(), StrToCSV(row.KamokuHyojiName))
            ret.AppendFormat(",{0},{1},{2},{3}{4}", row.Zandaka4Kimae, row.Zandaka3Kimae, row.Zandaka2Kimae, row.Zandaka1Kimae, vbCrLf)
        Next

        If dataSet IsNot Nothing Then
            dataSet.Dispose()
        End If
        dataSet = Nothing
        Return ret.ToString()

    End Function

#Region "ヘルパーメソッド"

    ''' <summary>
    ''' 渡された文字列をダブルクォートで括り、ダブルクォートをエスケープ(ダブルクォートを二重にする)する
    ''' </summary>
    ''' <param name="str">変換する文字列</param>
    ''' <returns>出力文字列（CSV形式）</returns>
    Private Function StrToCSV(ByVal str As String) As String

        ' Each double quote is doubled and the whole value is wrapped in quotes; for example, a"b
        ' is written as "a""b".
        Return String.Format("""{0}""", str.Replace("""", """"""))

    End Function

#End Region

#End Region

End Class
