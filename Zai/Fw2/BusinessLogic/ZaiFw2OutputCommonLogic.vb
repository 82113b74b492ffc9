' Prepares shared data for output screens. It builds fiscal-year and per-month period rows with
' every date split into Japanese-era parts, a legend string for taxable-purchase classification
' marks, and a list of unassigned account items for a report. GetOutputJigyoNendo and
' GetMishiteiKamoku read through other logic classes and copy the results into new data objects.
' GetOutputKazeiKbnInfo depends only on its arguments. No fields are held, so calls are
' independent.
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Linq.Expressions
Imports System.Reflection

<ClassVersionAttribute("11.1.20")>
Public Class ZaiFw2OutputCommonLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Finds the fiscal year for kiKbn and splits its start and end dates into era parts. It then
    ''' copies that period's month rows, splitting each row's period start and end the same way.
    ''' </summary>
    Public Function GetOutputJigyoNendo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As ZaiFw2OutputJigyoNendoInfoData
        Dim jigyoNendoAry As ZaiFw6JigyoNendoData()
        Dim tsukisuAry As CZaiTsukisuData
        Dim targetTsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim targetJigyoNendoRow As ZaiFw6JigyoNendoData
        Dim dateUtilObj As DateUtil
        Dim where As String
        Dim japaneseEraObj As JapaneseEra = Nothing

        'output画面に表示する人の年月数を取得する
        Dim zaiFw2TsukisuLogicObj As ZaiFwTsukisuCalcLogic
        zaiFw2TsukisuLogicObj = New ZaiFwTsukisuCalcLogic()

        '複数の事業年度のデータを取得する
        jigyoNendoAry = zaiFw2TsukisuLogicObj.GetJigyoNendo(userContext)

        'output画面の制御データの準備と新規作成 
        Dim zaiFw2OutputJigyoNendoInfoDataObj As ZaiFw2OutputJigyoNendoInfoData
        zaiFw2OutputJigyoNendoInfoDataObj = New ZaiFw2OutputJigyoNendoInfoData()

        '渡された期区分に対応している事業年度のデータを取得してformデータにセットする
        For Each targetJigyoNendoRow In jigyoNendoAry
            ' Only the first fiscal year with a matching KiKbn is used. With no match, the From/To
            ' dates keep the data object's defaults and are still converted below.
            If targetJigyoNendoRow.KiKbn = kiKbn Then
                zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendo = targetJigyoNendoRow.FromJigyoNendo
                zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendo = targetJigyoNendoRow.ToJigyoNendo
                Exit For
            End If
        Next

        '事業年度のから元号,年,月,日を取得してformにセットする
        dateUtilObj = New DateUtil
        japaneseEraObj = dateUtilObj.ToJapaneseEra(zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendo)
        zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendoEra = japaneseEraObj.Era
        zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendoYear = japaneseEraObj.Year
        zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendoMonth = japaneseEraObj.Month
        zaiFw2OutputJigyoNendoInfoDataObj.FromJigyoNendoDay = japaneseEraObj.Day

        japaneseEraObj = dateUtilObj.ToJapaneseEra(zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendo)
        zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendoEra = japaneseEraObj.Era
        zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendoYear = japaneseEraObj.Year
        zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendoMonth = japaneseEraObj.Month
        zaiFw2OutputJigyoNendoInfoDataObj.ToJigyoNendoDay = japaneseEraObj.Day

        '年月のデータを取得する
        tsukisuAry = zaiFw2TsukisuLogicObj.GetTsukiInfo(userContext, kiKbn)

        ' Period division 0 also requires YukoKbn = True, so invalid months are dropped. Any other
        ' value, for example 3, gives the filter "KiKbn = 3" and keeps every month row of that
        ' period.
        If kiKbn = 0 Then
            '*基金であったら、有効区分が有効なもの全てを対象とする*
            where = "KiKbn = " & kiKbn & " AND YukoKbn = True "
        Else
            where = "KiKbn = " & kiKbn
        End If

        ' DataTable.Select applies the filter text and sorts by Tsukisu ascending, so output rows
        ' are added in month-count order.
        For Each tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow In tsukisuAry.C_ZaiTsukisu.Select(where, "Tsukisu ASC")

            targetTsukiRow = tsukisuRow
            Dim str As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
            str = zaiFw2OutputJigyoNendoInfoDataObj.OutputTsukisuData.C_ZaiOutputTsukisu.NewC_ZaiOutputTsukisuRow()
            ' The N-prefixed columns are copied as they are. Only the era parts below are
            ' computed, from the source row's KikanFrom and KikanTo.
            str.NKiKbn = targetTsukiRow.NKiKbn
            str.NTsukisu = targetTsukiRow.NTsukisu
            str.NTsuki = targetTsukiRow.NTsuki
            str.NKikanFrom = targetTsukiRow.NKikanFrom
            str.NKikanTo = targetTsukiRow.NKikanTo
            str.NSortNumber = targetTsukiRow.NSortNumber
            str.NYukoKbn = targetTsukiRow.NYukoKbn
            str.NShiwakeInputUmu = targetTsukiRow.NShiwakeInputUmu
            japaneseEraObj = dateUtilObj.ToJapaneseEra(targetTsukiRow.KikanFrom)
            str.NKikanFromEra = japaneseEraObj.Era
            str.NKikanFromYear = japaneseEraObj.Year
            str.NKikanFromMonth = japaneseEraObj.Month
            str.NKikanFromDay = japaneseEraObj.Day
            japaneseEraObj = dateUtilObj.ToJapaneseEra(targetTsukiRow.KikanTo)
            str.NKikanToEra = japaneseEraObj.Era
            str.NKikanToYear = japaneseEraObj.Year
            str.NKikanToMonth = japaneseEraObj.Month
            str.NKikanToDay = japaneseEraObj.Day
            zaiFw2OutputJigyoNendoInfoDataObj.OutputTsukisuData.C_ZaiOutputTsukisu.Rows.Add(str)
        Next

        ' The source dataset is disposed only after every needed value has been copied into the
        ' output object's own rows.
        tsukisuAry.Dispose()

        Return zaiFw2OutputJigyoNendoInfoDataObj

    End Function

    ''' <summary>
    ''' Builds the legend text for taxable-purchase classification marks. The text is returned only
    ''' when every nested condition holds; any failed check falls through to an empty string.
    ''' </summary>
    Public Function GetOutputKazeiKbnInfo(
            ByVal shohizeiOutputKbn As Boolean,
            ByVal kazeiKbnOutputKbn As String,
            ByVal seikyuYukoKbn As Boolean,
            ByVal shirekojoAnbunKbn As Boolean,
            ByVal kazeiKbn As String,
            ByVal menzeiShohizeiCalcKbn As Boolean,
            ByVal kamokuKazeiKbn As Integer,
            ByVal isTokuteiKazeiShiireUmu As Boolean,
            ByVal isMultipleLine As Boolean
        ) As String

        Dim isNonTaxSales As Boolean = False


        ' These six account tax codes mark non-taxable sales. For them the legend can appear even
        ' when seikyuYukoKbn is False.
        Select Case kamokuKazeiKbn
            Case 42,
                 43,
                 52,
                 53,
                 62,
                 63
                isNonTaxSales = True
        End Select

        ' Required in order: tax output on, kazeiKbnOutputKbn exactly "0", seikyuYukoKbn or a
        ' non-taxable-sales code, shirekojoAnbunKbn on, and then kazeiKbn not "0" or
        ' menzeiShohizeiCalcKbn on. kazeiKbnOutputKbn must not be Nothing, because Equals is
        ' called on it.
        If shohizeiOutputKbn = True Then
            If kazeiKbnOutputKbn.Equals("0") Then
                If seikyuYukoKbn = True OrElse isNonTaxSales = True Then
                    If shirekojoAnbunKbn = True Then
                        If kazeiKbn <> "0" OrElse menzeiShohizeiCalcKbn = True Then
                            If isTokuteiKazeiShiireUmu Then
                                Dim SpaceStr As String
                                ' With isMultipleLine, the separator is a line break plus four
                                ' spaces, which gives three lines with the second and third
                                ' indented. Otherwise a single space keeps the text on one line.
                                If isMultipleLine Then
                                    SpaceStr = vbCrLf & Space(4)
                                Else
                                    SpaceStr = Space(1)
                                End If

                                ' {0} appears twice, so the chosen separator follows the heading
                                ' and also splits the two groups of marks.
                                Return String.Format("課税仕入の分類{0}＊:課税売上 ＃:非課税売上 ＄:課税・非課税共通{0}＆:課税売上(特定) ∬:非課税売上(特定) §:課税・非課税共通(特定)", SpaceStr)
                            Else
                                Return "課税仕入の分類 ＊:課税売上 ＃:非課税売上 ＄:課税・非課税共通"
                            End If

                        End If
                    End If

                End If
            End If
        End If

        Return String.Empty


    End Function

    ''' <summary>
    ''' 帳票に未指定勘定科目を追加する
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="chohyoNumber">元の帳票番号</param>
    ''' <param name="whereColumns">検索対象の列名</param>
    ''' <param name="kamokuZanData"></param>
    ''' <param name="chohyoOrderExData"></param>
    ''' <returns></returns>
    ''' <remarks>主に仕訳伝票Inputで帳票上の勘定科目を選択する場合に未指定の項目を表示する<br/>
    ''' whereColumns(配列)は検索対象の列名<br/>
    ''' </remarks>
    Public Function GetMishiteiKamoku(
        ByVal usercontext As UserContextData,
        ByVal chohyoNumber As Integer,
        ByVal whereColumns As ArrayList,
        ByVal kamokuZanData As CZaiKamokuZandakaData,
        ByVal chohyoOrderExData As VZaiChohyoOrderExData
        ) As CZaiChohyoMishiteiKamokuListData

        Dim taisho As IEnumerable(Of CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)
        Dim retData As New CZaiChohyoMishiteiKamokuListData
        Dim chohyoMishiyoKamokuCheckData As ZaiChohyoMishiyoKamokuCheckInfoData
        Dim kamokuLogic As New ZaiFwKamokuTaikeiLogic
        '科目体系に未設定の科目を取得する
        chohyoMishiyoKamokuCheckData = kamokuLogic.GetChohyoMishiyoKamokuCheckData(usercontext, chohyoNumber, 0)

        '　Where/キャッシュ(未指定勘定科目)で未指定勘定科目を抽出する
        taisho = (From targetData In kamokuZanData.C_ZaiKamokuZandaka
                               Where Not (From comparisonData1 In chohyoOrderExData.V_ZaiChohyoOrderEx
                                    Where comparisonData1.ChohyoNumber = chohyoNumber And
                                    comparisonData1.TokushuLineKbn = 0
                                    Select comparisonData1.InyoKamokuNaibuID).Contains(targetData.KamokuNaibuID) And
                                    Not (From comparisonData2 In chohyoMishiyoKamokuCheckData.Tables(0)
                                         Select comparisonData2.Field(Of String)("YosoKbn")).Contains(targetData.YosoKbn)
                               Select targetData
                               Order By targetData.KamokuCodeChar).Where(CreateLinqWhereForKazmokuZandaka(whereColumns))

        '未指定勘定科目リストに勘定科目をコピーする
        If taisho.Count > 0 Then
            ' Count is checked first because CopyToDataTable throws on an empty sequence.
            ' ToTable(True, ...) keeps only distinct rows over the three listed columns before
            ' they are merged into the result.
            retData.C_ZaiChohyoMishiteiKamokuList.Merge(taisho.CopyToDataTable().DefaultView.
                        ToTable(True, "KamokuNaibuID", "KamokuCodeChar", "KamokuHyojiName"))
        End If

        chohyoMishiyoKamokuCheckData = Nothing

        Return retData

    End Function

    ''' <summary>
    ''' 検索条件からキャッシュ(勘定科目残高より)のLINQ検索条件を生成し返す
    ''' </summary>
    ''' <param name="whereColumns">検索対象の列名</param>
    ''' <returns>Func(Of CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, Boolean)</returns>
    ''' <remarks>検索列名からCZaiKamokuZandakaData.C_ZaiKamokuZandakaRowの列を指定した
    ''' Linqの検索条件を生成する.which句は OR条件にて接続する.<br/>
    ''' whereColumnsの値量分リストを生成されます.<br/>
    ''' </remarks>
    Private Function CreateLinqWhereForKazmokuZandaka(whereColumns As ArrayList) As Func(Of CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, Boolean)
        ' For the columns A and B, this builds the compiled test clm => Not 0D.Equals(clm("A"))
        ' OrElse Not 0D.Equals(clm("B")). A row passes when any listed column is non-zero, and
        ' OrElse stops at the first such column.
        Dim type As Type = GetType(CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)
        Dim method As MethodInfo = type.GetMethod("get_Item", BindingFlags.Instance _
                                                                Or BindingFlags.Public, Nothing, {GetType(String)}, New ParameterModifier() {})
        '条件判定にてEqualsを使用する
        Dim equals As MethodInfo = GetType(Object).GetMethod("Equals", {GetType(Object)})
        ' retExp stays Nothing until the first column is read. An empty whereColumns leaves it
        ' Nothing, and Expression.Lambda rejects a null body, so at least one name is required.
        Dim retExp As Expression = Nothing
        'Linq整数定数
        Dim conZero As Expression
        ' The zero is a Decimal. Decimal.Equals(Object) is true only for a boxed Decimal of equal
        ' value, so a column holding another type, or DBNull, counts as non-zero.
        conZero = Expression.Constant(0D, GetType(Decimal))
        Dim param As ParameterExpression = System.Linq.Expressions.Expression.Parameter(GetType(CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow), "clm")
        Dim colNames As Expression
        Dim call1 As MethodCallExpression

        ' ArrayListをループして、変数colNameに当てはめる
        For Each colName As String In whereColumns
            ' object型のColumnに当てはめられた値を定数(string)にする。
            colNames = Expression.Constant(colName, GetType(String))
            call1 = Expression.Call(param, method, colNames)

            ' 最初の列はそのまま条件とし、以降の列はOR条件で接続する
            If retExp Is Nothing Then
                retExp = Expression.[Not](Expression.[Call](conZero, equals, call1))
            Else
                retExp = Expression.OrElse(retExp, Expression.[Not](Expression.[Call](conZero, equals, call1)))
            End If

        Next

        Return Expression.Lambda(Of Func(Of CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, Boolean))(retExp, New ParameterExpression() {param}).Compile()
    End Function

End Class
