Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports FwMath = Jalnorex.Ixvorio.Framework.Library.Math
Imports FwStrings = Jalnorex.Ixvorio.Framework.Library.Strings

''' <summary>
''' [機能] 日計表分析用損益計算書の帳票データを作成する
''' </summary>
''' <remarks>日計表分析用損益計算書の帳票データを作成する</remarks>
<ClassVersion("1.5.2")> _
Public Class ZaiGtNikiHikakuSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 売上高
    ''' </summary>
    ''' <remarks>売上高の主キー名と対応</remarks>
    Private Const YosoJunUriage As String = "JunUriage"

    ''' <summary>
    ''' 売上高計
    ''' </summary>
    ''' <remarks>売上高の主キー名と対応</remarks>
    Private Const YosoJunUriageKei As String = "JunUriageKei"

    ''' <summary>
    ''' 期首製造原価
    ''' </summary>
    ''' <remarks>期首製造原価の主キー名と対応</remarks>
    Private Const YosoTokiSeizoGenka As String = "TokiSeizoGenka"

    ''' <summary>
    ''' 事業区分が建設事業
    ''' </summary>
    ''' <remarks>建設事業のコード</remarks>
    Private Const GyoshuKensetsu As String = "2"

    ''' <summary>
    ''' 製造原価・構成費分母を当月期首にする
    ''' </summary>
    ''' <remarks>製造原価・構成費分母を当月期末にする場合のコード</remarks>
    Private Const SeizoGenkaKoseihiBunbo As String = "1"

    ''' <summary>
    ''' 出力区分が前期同月
    ''' </summary>
    ''' <remarks>前期同月のコード</remarks>
    Private Const ZenkiOutputDogetsu As String = "1"

    ''' <summary>
    ''' 帳票で使用する前期を表す期区分
    ''' </summary>
    ''' <remarks>期設定マスタの前期を表す期区分</remarks>
    Private Const KiZenki As Integer = 2

    ''' <summary>
    ''' 決算月
    ''' </summary>
    ''' <remarks>決算月の区分</remarks>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' 決算仕訳なしを表す区分
    ''' </summary>
    ''' <remarks>決算仕訳なしを表す区分</remarks>
    Private Const KessanNashi As Integer = 0

    ''' <summary>
    ''' 金額単位が千円
    ''' </summary>
    ''' <remarks>千円を示す区分</remarks>
    Private Const Kingaku1000 As Integer = 1

    ''' <summary>
    ''' プラス符号
    ''' </summary>
    ''' <remarks>プラス符号を表す符号区分</remarks>
    Private Const SeifuKbnP = "P"

    ''' <summary>
    ''' マイナス符号
    ''' </summary>
    ''' <remarks>マイナス符号を表す符号区分</remarks>
    Private Const SeifuKbnM = "M"

    ''' <summary>
    ''' 科目名区分が自動
    ''' </summary>
    ''' <remarks>自動を表す区分</remarks>
    Private Const NameKbnAuto = "0"

    ''' <summary>
    ''' 表区分が製造原価の構成費
    ''' </summary>
    ''' <remarks>表区分の構成費の値</remarks>
    Private Const HyoKbnSeizo = 5

    ''' <summary>
    ''' 行の区分が勘定行
    ''' </summary>
    ''' <remarks>勘定行を表す区分値</remarks>
    Private Const GyoKbnKamoku = "0"

    ''' <summary>
    ''' 科目コード出力区分がアステリスク出力
    ''' </summary>
    ''' <remarks>アステリスク出力を表す区分値</remarks>
    Private Const CodeOutputKbnAste = "0"

    ''' <summary>
    ''' 月数データ
    ''' </summary>
    ''' <remarks>月数データ</remarks>
    Private tsukisuData As CZaiTsukisuData

    ''' <summary>
    ''' 帳票出力形式
    ''' </summary>
    ''' <remarks>帳票出力形式のデータセット</remarks>
    Private outputStyleData As ZaiOutputStyleData

    ''' <summary>
    ''' 帳票順番指定データ
    ''' </summary>
    ''' <remarks>帳票順番指定データ</remarks>
    Private chohyoOrderExData As VZaiChohyoOrderExData

    ''' <summary>
    ''' 期首期末区分用の前年度科目残高
    ''' </summary>
    ''' <remarks>前年度科目残高テーブル</remarks>
    Private tokiKamokuZandaka As CZaiKamokuZandakaData

    ''' <summary>
    ''' 前期区分用の前年度科目残高
    ''' </summary>
    ''' <remarks>前年度科目残高テーブル</remarks>
    Private zenkiKamokuZandaka As CZaiKamokuZandakaData

    ''' <summary>
    ''' 期首期末区分用の前年度合計科目残高
    ''' </summary>
    ''' <remarks>前年度科目残高テーブル</remarks>
    Private tokiGokeiZandaka As CZaiGokeiKamokuZandakaData

    ''' <summary>
    ''' 前期区分用の前年度合計科目残高
    ''' </summary>
    ''' <remarks>前年度科目残高テーブル</remarks>
    Private zenkiGokeiZandaka As CZaiGokeiKamokuZandakaData

    ''' <summary>
    ''' 出力区分が決算仕訳つきかないか
    ''' </summary>
    ''' <remarks>出力区分が決算仕訳つきかないかを区分する文字列</remarks>
    Private kessanKbn As String = String.Empty

    ''' <summary>
    ''' 累計の終端となる月
    ''' </summary>
    ''' <remarks>累計の終端となる月。帳票の指定で変更する。</remarks>
    Private ruikeiTsukisu As Integer = KessanTsuki

    ''' <summary>
    ''' 当月前期分母の値
    ''' </summary>
    ''' <remarks>当月前期分母の値</remarks>
    Private togetsuZenkiBunbo As Decimal

    ''' <summary>
    ''' 当月期末分母の値
    ''' </summary>
    ''' <remarks>当月期末分母の値</remarks>
    Private togetsuTokiBunbo As Decimal

    ''' <summary>
    ''' 累計前期分母の値
    ''' </summary>
    ''' <remarks>累計前期分母の値</remarks>
    Private ruikeiZenkiBunbo As Decimal

    ''' <summary>
    ''' 累計期末分母の値
    ''' </summary>
    ''' <remarks>累計期末分母の値</remarks>
    Private ruikeiTokiBunbo As Decimal

    ''' <summary>
    ''' 製造原価・構成費当月前期分母の値
    ''' </summary>
    ''' <remarks>製造原価・構成費当月前期分母の値</remarks>
    Private seizoTogetsuZenkiBunbo As Decimal

    ''' <summary>
    ''' 製造原価・構成費当月期末分母の値
    ''' </summary>
    ''' <remarks>製造原価・構成費当月期末分母の値</remarks>
    Private seizoTogetsuTokiBunbo As Decimal

    ''' <summary>
    ''' 製造原価・構成費累計前期分母の値
    ''' </summary>
    ''' <remarks>製造原価・構成費累計前期分母の値</remarks>
    Private seizoRuikeiZenkiBunbo As Decimal

    ''' <summary>
    ''' 製造原価・構成費累計期末分母の値
    ''' </summary>
    ''' <remarks>製造原価・構成費累計期末分母の値</remarks>
    Private seizoRuikeiTokiBunbo As Decimal

    ''' <summary>
    ''' [機能] 日計表分析用損益計算書の帳票データを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="tsukisuFrom">開始月数</param>
    ''' <param name="tsukisuTo">終了月数</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>日計表分析用損益計算書の帳票データ</returns>
    ''' <remarks>日計表分析用損益計算書の帳票データを作成する</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kessanShiwakeKbn As Integer, ByVal kingakuTanni As Integer) As ZaiGtNikiHikakuSonnekiOutputResultData
        ' Everything inside Try fills the fields that the helper methods read. The Finally block
        ' disposes those fields even when a lookup throws, except outputStyleData, which is handed
        ' to the caller in the result and so must stay alive.
        Try
            ' 帳票形式の取得
            Dim outputStyleDac As New ZaiOutputStyleDac
            ' The output style row at index 0 drives two later choices: whether the
            ' previous-period cumulative column is the same month or the year end, and whether
            ' manufacturing-cost lines use their own denominator.
            outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                    userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            ' 基本情報の取得
            Dim basicInfoDac As New ZaiBasicInfoDac
            Dim basicInfoData As ZaiBasicInfoData = _
                basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                        Nothing, Nothing, 0)

            ' 帳票順番指定データの取得
            Dim chohyoOrderExDac As New ZaiFw2VChohyoOrderExDac()
            ' These order rows are the line layout iterated by SetMeisaiData. Each row's
            ' InyoKamokuNaibuID links it to an account or total-account balance row, and its
            ' SeifuKbn gives the sign used when that line is shown.
            chohyoOrderExData = chohyoOrderExDac.SelectInfoFw2NikiHikakuSonneki(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            ' 事業区分によって売上高の集計コードを決定する
            Dim sourceNaibukey As String = YosoJunUriage
            ' Business type code "2" switches the sales total used as the composition-ratio
            ' denominator from JunUriage to JunUriageKei; any other value keeps JunUriage.
            If (basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKensetsu)) Then
                sourceNaibukey = YosoJunUriageKei
            End If

            ' 基本情報はもう使わないので、解放
            basicInfoData.Dispose()
            ' Only GyoshuKbn was needed from the basic info, so it is disposed here rather than in
            ' the Finally block.
            basicInfoData = Nothing

            ' 予測名称から内部IDを取得する
            Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic()
            ' The sales key is resolved to a total-account internal ID. If the lookup returns
            ' Nothing, sourceNaibuID keeps its default 0, and the later FindByGokeiNaibuID and
            ' Select calls then search for ID 0.
            Dim tmpData As ZaiGokeiKamokuData = _
                                gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, sourceNaibukey)

            ' 売上高
            Dim sourceNaibuID As Integer
            If Not tmpData Is Nothing Then
                sourceNaibuID = tmpData.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If

            ' 製造原価の構成費分母を使用するか
            Dim seizoGenkaNaibuID As Integer
            ' The opening manufacturing cost ID is resolved only when the style asks for a
            ' separate manufacturing denominator; otherwise seizoGenkaNaibuID stays 0 and the
            ' block that would use it does not run.
            If outputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaKoseihiBunbo) Then
                tmpData = _
                            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, YosoTokiSeizoGenka)

                ' 期首製造原価
                If Not tmpData Is Nothing Then
                    seizoGenkaNaibuID = tmpData.M_ZaiGokeiKamoku(0).GokeiNaibuID
                End If
            End If

            ' 解放
            gokeiKamokuLogic = Nothing
            If Not tmpData Is Nothing Then
                tmpData.Dispose()
                tmpData = Nothing
            End If

            ' 損益計算書の分子に含まれている科目を取得する
            Dim zandakaLogic As New ZaiFw2ZandakaLogic()
            ' Period class 1 goes into the toki fields and period class KiZenki (2) into the zenki
            ' fields, for both individual accounts and total accounts. Every amount and
            ' denominator on the report is read from these four tables.
            tokiKamokuZandaka = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
            zenkiKamokuZandaka = zandakaLogic.GetKamokuZandakaInfo(userContext, KiZenki, Nothing, Nothing, 0)
            tokiGokeiZandaka = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
            zenkiGokeiZandaka = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, KiZenki)
            zandakaLogic = Nothing

            Dim uriageTokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim uriageZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim seizoTokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim seizoZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim uriageSeifuKbn = SeifuKbnP
            Dim rowForSeifu() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            Dim seizoSeifuKbn = SeifuKbnP
            ' Find returns Nothing when no total-account row has the ID. CalcKoseihiBunbo then
            ' leaves the matching sales denominators at zero, which turns that side's composition
            ' ratios into 0.
            uriageTokiRow = tokiGokeiZandaka.C_ZaiGokeiKamokuZandaka.FindByGokeiNaibuID(sourceNaibuID)
            uriageZenkiRow = zenkiGokeiZandaka.C_ZaiGokeiKamokuZandaka.FindByGokeiNaibuID(sourceNaibuID)

            ' The sign of the sales total is taken from the first order row that references it. If
            ' the total does not appear in the report layout, the sign stays "P".
            rowForSeifu = _
                        DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", sourceNaibuID)), _
                                    VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            If 0 < rowForSeifu.Length Then
                uriageSeifuKbn = rowForSeifu(0).SeifuKbn
            End If

            ' The manufacturing rows are looked up only under the same style condition. When it is
            ' off they stay Nothing, and CalcKoseihiBunbo copies the sales denominators instead.
            If outputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaKoseihiBunbo) Then
                seizoTokiRow = tokiGokeiZandaka.C_ZaiGokeiKamokuZandaka.FindByGokeiNaibuID(seizoGenkaNaibuID)
                seizoZenkiRow = zenkiGokeiZandaka.C_ZaiGokeiKamokuZandaka.FindByGokeiNaibuID(seizoGenkaNaibuID)
                rowForSeifu = _
                            DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", seizoGenkaNaibuID)), _
                                        VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If 0 < rowForSeifu.Length Then
                    seizoSeifuKbn = rowForSeifu(0).SeifuKbn
                End If
            End If
            rowForSeifu = Nothing

            ' kessanKbn becomes the column-name suffix for every GetKingaku call in this run.
            ' "KessanNashi" selects the columns without closing entries, and the empty string
            ' selects the plain columns. For example, month 3 and HasseiGaku read
            ' HasseiGaku3KessanNashi or HasseiGaku3.
            kessanKbn = String.Empty
            ' 決算仕訳つきでない場合
            If kessanShiwakeKbn = KessanNashi Then
                kessanKbn = "KessanNashi"
            End If

            ' 行数
            Dim rowCount As Integer = tsukisuTo - tsukisuFrom + 1
            ' There is one header and one detail data set per month. For tsukisuFrom 4 and
            ' tsukisuTo 6, rowCount is 3, and months 4, 5 and 6 go into indexes 0 to 2.
            Dim headerData(rowCount - 1) As CZaiNikiHikakuSonnekiHeaderData
            Dim meisaiData(rowCount - 1) As CZaiNikiHikakuSonnekiMeisaiData
            For rowIndex As Integer = 0 To rowCount - 1
                ' 月数
                Dim tsukisu As Integer = tsukisuFrom + rowIndex
                ' ruikeiTsukisu is reset for every month. It is 13, the closing month, so the
                ' previous-period cumulative column shows the year end, unless the style selects
                ' same month. In that case it follows the current month: month 5 is compared
                ' against the previous period's month 5.
                ruikeiTsukisu = KessanTsuki
                If outputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputDogetsu) Then
                    ruikeiTsukisu = tsukisu
                End If

                ' パラメータの生成
                headerData(rowIndex) = New CZaiNikiHikakuSonnekiHeaderData
                ' The calls below must stay in this order. CalcKoseihiBunbo overwrites the eight
                ' denominator fields for this month, and SetMeisaiData reads them together with
                ' the ruikeiTsukisu set just above.
                meisaiData(rowIndex) = New CZaiNikiHikakuSonnekiMeisaiData
                headerData(rowIndex).CaseSensitive = True
                meisaiData(rowIndex).CaseSensitive = True

                ' ヘッダーの設定
                SetHeaderData(userContext, headerData(rowIndex), tsukisu, kingakuTanni)

                ' 構成費分母の計算
                CalcKoseihiBunbo(tsukisu, _
                                uriageTokiRow, _
                                uriageZenkiRow, _
                                uriageSeifuKbn, _
                                seizoTokiRow, _
                                seizoZenkiRow, _
                                seizoSeifuKbn)

                ' 明細の設定
                SetMeisaiData(meisaiData(rowIndex), tsukisu, kingakuTanni)

                ' 次の行の下線区分が大きい場合、その区分を前の行に反映する
                For meisaiIndex As Integer = 0 To meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai.Count - 2
                    ' Each detail line takes the larger underline class of itself and the next
                    ' line, in one forward pass. Line k is compared with line k+1 before k+1
                    ' changes, so a value moves back only one line: classes 0, 0, 2 become 0, 2,
                    ' 2. The last line never changes.
                    Dim kasenKbn As Integer
                    kasenKbn = meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai(meisaiIndex).KasenKbn
                    If kasenKbn < meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai(meisaiIndex + 1).KasenKbn Then
                        meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai(meisaiIndex).KasenKbn = meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai(meisaiIndex + 1).KasenKbn
                    End If
                Next
            Next

            Dim result As New ZaiGtNikiHikakuSonnekiOutputResultData()
            For rowIndex As Integer = 0 To meisaiData.Length - 1
                ' OutputDataFlg is set as soon as any month has at least one detail line; when
                ' every month is empty it keeps its default.
                If 0 < meisaiData(rowIndex).C_ZaiNikiHikakuSonnekiMeisai.Count Then
                    ' 1件でも出力する科目がある場合
                    result.OutputDataFlg = True
                    Exit For
                End If
            Next
            result.OutputStyleDs = outputStyleData
            result.ChohyoNumber = 1
            result.NikiHikakuSonnekiHeaderDs = headerData
            result.NikiHikakuSonnekiMeisaiDs = meisaiData

            Return result
        Finally
            ' tsukisuData is loaded on first use by SetHeaderData and cleared here, so the next
            ' call to CreateReportData reloads it.
            If Not tsukisuData Is Nothing Then
                tsukisuData.Dispose()
                tsukisuData = Nothing
            End If

            If Not chohyoOrderExData Is Nothing Then
                chohyoOrderExData.Dispose()
                chohyoOrderExData = Nothing
            End If

            If Not tokiKamokuZandaka Is Nothing Then
                tokiKamokuZandaka.Dispose()
                tokiKamokuZandaka = Nothing
            End If

            If Not zenkiKamokuZandaka Is Nothing Then
                zenkiKamokuZandaka.Dispose()
                zenkiKamokuZandaka = Nothing
            End If

            If Not tokiGokeiZandaka Is Nothing Then
                tokiGokeiZandaka.Dispose()
                tokiGokeiZandaka = Nothing
            End If

            If Not zenkiGokeiZandaka Is Nothing Then
                zenkiGokeiZandaka.Dispose()
                zenkiGokeiZandaka = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' [機能] 構成費分母を計算する
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="uriageTokiRow">期首期末区分用の売上高行</param>
    ''' <param name="uriageZenkiRow">前期区分用の売上高行</param>
    ''' <param name="uriageSeifuKbn">売上高の符号区分</param>
    ''' <param name="seizoTokiRow">期首期末区分用の製造原価行</param>
    ''' <param name="seizoZenkiRow">前期区分用の製造原価行</param>
    ''' <param name="seizoSeifuKbn">製造原価の符号区分</param>
    ''' <remarks>構成費分母を計算する</remarks>
    Private Sub CalcKoseihiBunbo(ByVal tsukisu As Integer, ByVal uriageTokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                            ByVal uriageZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                            ByVal uriageSeifuKbn As String, _
                            ByVal seizoTokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                            ByVal seizoZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                            ByVal seizoSeifuKbn As String)
        ' 構成費分母はゼロクリアする
        togetsuZenkiBunbo = 0
        ' All eight denominators are zeroed first, so a missing balance row cannot leave the
        ' previous month's value behind.
        togetsuTokiBunbo = 0
        ruikeiZenkiBunbo = 0
        ruikeiTokiBunbo = 0
        seizoTogetsuZenkiBunbo = 0
        seizoTogetsuTokiBunbo = 0
        seizoRuikeiZenkiBunbo = 0
        seizoRuikeiTokiBunbo = 0


        ' A sign class of "M" multiplies the amounts read for the denominator by -1; any other
        ' value leaves them as read.
        Dim uriageSeifu As Decimal = 1
        If uriageSeifuKbn.Equals(SeifuKbnM) Then
            uriageSeifu = -1
        End If

        ' 売上高の分母を構成
        If Not uriageZenkiRow Is Nothing Then
            ' 売上高(当期首残)
            togetsuZenkiBunbo = GetKingaku(uriageZenkiRow, "HasseiGaku", tsukisu, kessanKbn) * uriageSeifu
            ' 累計
            ruikeiZenkiBunbo = GetKingaku(uriageZenkiRow, "Zandaka", ruikeiTsukisu, kessanKbn) * uriageSeifu
        End If

        ' The month denominators use the current month's HasseiGaku for both periods, while the
        ' cumulative ones use Zandaka: the previous period reads it at ruikeiTsukisu and the
        ' current period at tsukisu. With the year-end style, month 5 divides current cumulative
        ' amounts by sales Zandaka5 and previous cumulative amounts by Zandaka13.
        If Not uriageTokiRow Is Nothing Then
            ' 売上高(期末残)
            togetsuTokiBunbo = GetKingaku(uriageTokiRow, "HasseiGaku", tsukisu, kessanKbn) * uriageSeifu
            ' 累計
            ruikeiTokiBunbo = GetKingaku(uriageTokiRow, "Zandaka", tsukisu, kessanKbn) * uriageSeifu
        End If

        ' 製造原価の構成費分母を使用しない場合は、すべて売上高と同じ分母を使用する
        If Not outputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaKoseihiBunbo) Then
            ' With the separate manufacturing denominator off, manufacturing lines (HyoKbn 5) are
            ' divided by the sales values. SetMeisaiData can therefore always pick the seizo
            ' fields for those lines without checking the style again.
            seizoTogetsuZenkiBunbo = togetsuZenkiBunbo
            seizoTogetsuTokiBunbo = togetsuTokiBunbo
            seizoRuikeiZenkiBunbo = ruikeiZenkiBunbo
            seizoRuikeiTokiBunbo = ruikeiTokiBunbo
        Else
            ' 製造原価の構成費分母は期首製造原価を使用する
            Dim seizoSeifu As Decimal = 1
            ' The manufacturing sign comes from its own order row and follows the same rule: "M"
            ' gives -1, anything else 1.
            If seizoSeifuKbn.Equals(SeifuKbnM) Then
                seizoSeifu = -1
            End If

            If Not seizoZenkiRow Is Nothing Then
                ' 期首製造原価
                seizoTogetsuZenkiBunbo = GetKingaku(seizoZenkiRow, "HasseiGaku", tsukisu, kessanKbn) * seizoSeifu
                ' 累計
                seizoRuikeiZenkiBunbo = GetKingaku(seizoZenkiRow, "Zandaka", ruikeiTsukisu, kessanKbn) * seizoSeifu
            End If

            If Not seizoTokiRow Is Nothing Then
                ' 期末製造原価
                seizoTogetsuTokiBunbo = GetKingaku(seizoTokiRow, "HasseiGaku", tsukisu, kessanKbn) * seizoSeifu
                ' 累計
                seizoRuikeiTokiBunbo = GetKingaku(seizoTokiRow, "Zandaka", tsukisu, kessanKbn) * seizoSeifu
            End If
        End If
    End Sub

    ''' <summary>
    ''' [機能]ヘッダの内容をセットする
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="header">ヘッダー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="tanni">金額単位</param>
    ''' <remarks>ヘッダの内容をセットする</remarks>
    Private Sub SetHeaderData(ByVal userContext As UserContextData, ByVal header As CZaiNikiHikakuSonnekiHeaderData, ByVal tsukisu As Integer, ByVal tanni As Integer)
        ' The month table is read once per CreateReportData call with period class 1 and kept in
        ' the field; later months reuse it.
        If tsukisuData Is Nothing Then
            Dim calcLogic As New ZaiFwTsukisuCalcLogic()
            tsukisuData = calcLogic.GetTsukiInfo(userContext, 1)
        End If

        Dim dateUtil As New DateUtil()
        ' Only a valid (YukoKbn 1) current-period row for the month fills the submission era,
        ' year, month and month number. When none matches, those header columns stay unset and the
        ' row is still added.
        Dim tsukisuRow() As CZaiTsukisuData.C_ZaiTsukisuRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = 1", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
        Dim headerRow As CZaiNikiHikakuSonnekiHeaderData.C_ZaiNikiHikakuSonnekiHeaderRow = header.C_ZaiNikiHikakuSonnekiHeader.NewC_ZaiNikiHikakuSonnekiHeaderRow()
        If 0 < tsukisuRow.Length Then
            Dim ymd As JapaneseEra = dateUtil.ToJapaneseEra(tsukisuRow(0).KikanTo)
            headerRow.NTeishutsuGengo = ymd.Era
            headerRow.NTeishutsuNen = ymd.Year
            headerRow.NTeishutsuTsuki = ymd.Month
            headerRow.NTsukisu = tsukisuRow(0).Tsukisu
        End If
        tsukisuRow = Nothing
        headerRow.NKomonsakiID = userContext.Komonsaki.KomonsakiID
        headerRow.NKomonsakiName = userContext.Komonsaki.Name

        Dim tmpData As JapaneseEra
        ' The era and era year come from the Japanese-era conversion, while month and day are
        ' taken directly from the original dates.
        tmpData = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        headerRow.NFromJigyoNendoGGG = tmpData.Era
        headerRow.NFromJigyoNendoYY = tmpData.Year
        headerRow.NFromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
        headerRow.NFromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day

        tmpData = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        headerRow.NToJigyoNendoGGG = tmpData.Era
        headerRow.NToJigyoNendoYY = tmpData.Year
        headerRow.NToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
        headerRow.NToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day


        ' Only unit code 1 prints thousand yen and any other value prints yen, matching the
        ' division by 1000 done in SetMeisaiData.
        If tanni = Kingaku1000 Then
            headerRow.NTanni = "千円"
        Else
            headerRow.NTanni = "円"
        End If

        ' 前期に比較対象の期を表示するか
        If outputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputDogetsu) Then
            ' The previous-period column title follows the same style flag that sets
            ' ruikeiTsukisu, so the label matches the cumulative month actually read.
            headerRow.NRuiZen = "前  期  同  月"
        Else
            headerRow.NRuiZen = "前  期  期  末"
        End If

        header.C_ZaiNikiHikakuSonnekiHeader.AddC_ZaiNikiHikakuSonnekiHeaderRow(headerRow)
    End Sub

    ''' <summary>
    ''' [機能] 明細の内容をセットする
    ''' </summary>
    ''' <param name="meisai">明細</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="tanni">金額単位</param>
    ''' <remarks>明細の内容をセットする</remarks>
    Private Sub SetMeisaiData(ByVal meisai As CZaiNikiHikakuSonnekiMeisaiData, _
                            ByVal tsukisu As Integer, _
                            ByVal tanni As Integer)
        ' i is the position inside the current group of order rows that share HyoKbn and
        ' GyoRenban. Only the row at position 0 produces a detail line; the rest of the group is
        ' consumed by the merge in SelectKamokuZandaka.
        Dim i As Integer = 0
        Dim chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' 参照IDの行数
        Dim selRowCount As Integer
        ' 金額算出に使用する符号
        Dim seifu As Decimal

        ' 明細データ
        Dim meisaiRow As CZaiNikiHikakuSonnekiMeisaiData.C_ZaiNikiHikakuSonnekiMeisaiRow

        ' 期計算用残高(勘定)
        Dim tokiZandaka As New CZaiKamokuZandakaData
        ' The four work tables are created once per call and cleared for each group, so each group
        ' starts from empty balance tables.
        Dim zenkiZandaka As New CZaiKamokuZandakaData
        ' 期計算用残高(合計)
        Dim tokiGokei As New CZaiGokeiKamokuZandakaData
        Dim zenkiGokei As New CZaiGokeiKamokuZandakaData

        tokiZandaka.CaseSensitive = True
        zenkiZandaka.CaseSensitive = True
        tokiGokei.CaseSensitive = True
        zenkiGokei.CaseSensitive = True

        ' 帳票順番指定データの件数分、ループを行う
        For index As Integer = 0 To chohyoOrderExData.V_ZaiChohyoOrderEx.Count - 1
            ' 1行を参照し続ける必要があるかをチェックする
            If i = 0 Then
                Dim kamokuZandakaIndex As Integer

                chohyoRow = chohyoOrderExData.V_ZaiChohyoOrderEx(index)
                kamokuZandakaIndex = index
                ' selRowCount counts every order row with the same HyoKbn and GyoRenban. The next
                ' selRowCount-1 rows by position are skipped, so the grouping relies on the
                ' members of one display line being adjacent in the order data.
                selRowCount = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", chohyoRow.HyoKbn, chohyoRow.GyoRenban)).Length

                ' 科目残高を参照する必要があるかをチェックする
                If chohyoRow.GyoKbn.Equals(GyoKbnKamoku) Then
                    ' 残高テーブルをクリアする
                    tokiZandaka.Clear()
                    zenkiZandaka.Clear()
                    ' For account lines the whole group is merged into one current row and one
                    ' previous row. The returned index points at the group member with the
                    ' smallest account code.
                    kamokuZandakaIndex = SelectKamokuZandaka(tokiZandaka, zenkiZandaka, tsukisu, index, selRowCount)
                Else
                    ' 残高テーブルをクリアする
                    tokiGokei.Clear()
                    ' Total lines copy at most one balance row per period, found by the current
                    ' order row's ID.
                    zenkiGokei.Clear()
                    ' 合計科目残高から取得する
                    SelectGokeiZandaka(chohyoRow, tokiGokei, zenkiGokei)
                End If

                ' 金額が1件でもあった場合は処理を行う
                If (chohyoRow.GyoKbn.Equals(GyoKbnKamoku) AndAlso 0 < tokiZandaka.C_ZaiKamokuZandaka.Count) OrElse _
                (Not chohyoRow.GyoKbn.Equals(GyoKbnKamoku) AndAlso 0 < tokiGokei.C_ZaiGokeiKamokuZandaka.Count) Then
                    ' A line is produced only when the work table received a row, and
                    ' SelectKamokuZandaka adds none when all of the group's amounts are zero. From
                    ' here on, the row it picked supplies the sign, name, code and layout values.
                    ' For total lines kamokuZandakaIndex is still index, so the group's first row
                    ' is used.
                    chohyoRow = chohyoOrderExData.V_ZaiChohyoOrderEx(kamokuZandakaIndex)
                    ' 金額計算で使用する符号を設定する
                    If chohyoRow.SeifuKbn.Equals(SeifuKbnM) Then
                        seifu = -1
                    Else
                        seifu = 1
                    End If

                    ' 明細行の生成
                    meisaiRow = meisai.C_ZaiNikiHikakuSonnekiMeisai.NewC_ZaiNikiHikakuSonnekiMeisaiRow
                    meisaiRow.NTsukisu = tsukisu
                    meisaiRow.NHyoKbn = chohyoRow.NHyoKbn
                    meisaiRow.NGyoRenban = chohyoRow.NGyoRenban
                    meisaiRow.NGyoKbn = chohyoRow.NGyoKbn

                    ' 括弧を設定する
                    If chohyoRow.NameKakkoKbn.Equals("0") Then
                        ' Bracket classes 0 to 3 select no brackets or one of three bracket pairs;
                        ' other values leave Kakko1 and Kakko2 unset.
                        meisaiRow.Kakko1 = ""
                        meisaiRow.Kakko2 = ""
                    ElseIf chohyoRow.NameKakkoKbn.Equals("1") Then
                        meisaiRow.Kakko1 = "【"
                        meisaiRow.Kakko2 = "】"
                    ElseIf chohyoRow.NameKakkoKbn.Equals("2") Then
                        meisaiRow.Kakko1 = "〔"
                        meisaiRow.Kakko2 = "〕"
                    ElseIf chohyoRow.NameKakkoKbn.Equals("3") Then
                        meisaiRow.Kakko1 = "（"
                        meisaiRow.Kakko2 = "）"
                    End If

                    Dim kamokuHyojiName As String
                    ' 科目・合計科目の名称区分による処理場合分け
                    If chohyoRow.NameKbn.Equals(NameKbnAuto) Then
                        If chohyoRow.GyoKbn.Equals(GyoKbnKamoku) Then
                            ' With automatic naming, the account or total-account display name is
                            ' used according to the line kind; otherwise the specified name is
                            ' used. Spaces are removed before output.
                            kamokuHyojiName = chohyoRow.KamokuHyojiName
                        Else
                            kamokuHyojiName = chohyoRow.GokeiHyojiName
                        End If
                    Else
                        ' 自動以外は指定名称
                        kamokuHyojiName = chohyoRow.ShiteiHyojiNameH
                    End If
                    ' 科目名称
                    meisaiRow.NKamokuName = FwStrings.RemoveSpace(kamokuHyojiName)

                    Dim tokiRow As DataRow
                    Dim zenkiRow As DataRow

                    ' 科目残高からの取得、合計科目残高からの取得場合分け
                    If chohyoRow.GyoKbn.Equals(GyoKbnKamoku) Then
                        ' Index 0 is the merged row built by SelectKamokuZandaka, or the total row
                        ' imported by SelectGokeiZandaka.
                        tokiRow = tokiZandaka.C_ZaiKamokuZandaka(0)
                        zenkiRow = zenkiZandaka.C_ZaiKamokuZandaka(0)

                        ' A second current-period row exists only as the blank marker that
                        ' SelectKamokuZandaka adds when two or more accounts were merged. In that
                        ' case, if the code output class is 0, "****" replaces the single account
                        ' code.
                        If 1 < tokiZandaka.C_ZaiKamokuZandaka.Count AndAlso _
                        chohyoRow.CodeOutputKbn.Equals(CodeOutputKbnAste) Then
                            ' 勘定科目が複数ある場合
                            meisaiRow.NKamokuCode = "****"
                        Else
                            meisaiRow.NKamokuCode = chohyoRow.NKamokuCodeChar
                        End If
                    Else
                        tokiRow = tokiGokei.C_ZaiGokeiKamokuZandaka(0)
                        zenkiRow = zenkiGokei.C_ZaiGokeiKamokuZandaka(0)
                        ' Total lines carry no account code.
                        meisaiRow.SetKamokuCodeNull()
                    End If

                    Dim denominator As Decimal

                    ' 当月金額(当期前期)
                    meisaiRow.NTogetsuZenKingaku = GetKingaku(zenkiRow, "HasseiGaku", tsukisu, kessanKbn) * seifu

                    ' HyoKbn 5, the manufacturing cost components, divides by the seizo
                    ' denominators; all other lines divide by the sales ones.
                    If chohyoRow.HyoKbn = HyoKbnSeizo Then
                        ' 製造原価の表示
                        denominator = seizoTogetsuZenkiBunbo
                    Else
                        denominator = togetsuZenkiBunbo
                    End If

                    ' 構成比(当期前期)
                    If denominator = 0 Then
                        meisaiRow.TogetsuZenKoseihi = 0
                    Else
                        ' The composition ratio is amount over denominator as a percentage,
                        ' truncated to two decimals. For example, 1,234,567 over 10,000,000 gives
                        ' 12.34567, stored as 12.34. A zero denominator gives 0 instead of
                        ' dividing.
                        meisaiRow.TogetsuZenKoseihi = _
                            FwMath.RoundDown( _
                                (meisaiRow.TogetsuZenKingaku / denominator) * 100, _
                                2 _
                            )
                        ' Ratios of 10000 or more are stored as 9999.99; only the upper side is
                        ' limited, and the same limit is applied to every ratio below.
                        If 10000 <= meisaiRow.TogetsuZenKoseihi Then
                            meisaiRow.TogetsuZenKoseihi = 9999.99D
                        End If
                    End If

                    ' 当月金額(当期末残)
                    meisaiRow.NTogetsuTokiKingaku = GetKingaku(tokiRow, "HasseiGaku", tsukisu, kessanKbn) * seifu

                    If chohyoRow.HyoKbn = HyoKbnSeizo Then
                        ' 製造原価の表示
                        denominator = seizoTogetsuTokiBunbo
                    Else
                        denominator = togetsuTokiBunbo
                    End If

                    ' 構成比(当月期末残)
                    If denominator = 0 Then
                        meisaiRow.TogetsuTokiKoseihi = 0
                    Else
                        meisaiRow.TogetsuTokiKoseihi = _
                            FwMath.RoundDown( _
                                (meisaiRow.TogetsuTokiKingaku / denominator) * 100, _
                                2 _
                            )
                        If 10000 <= meisaiRow.TogetsuTokiKoseihi Then
                            meisaiRow.TogetsuTokiKoseihi = 9999.99D
                        End If
                    End If

                    ' 当月増減
                    meisaiRow.TogetsuZogen = meisaiRow.TogetsuTokiKingaku - meisaiRow.TogetsuZenKingaku

                    ' 当月比(当期前期)
                    If meisaiRow.TogetsuZenKingaku = 0 Then
                        ' The month ratio compares the current amount with the previous one as a
                        ' percentage, with the same truncation and limit; a previous amount of 0
                        ' gives 0. For 150,000 against 120,000 the result is 125.00.
                        meisaiRow.TogetsuHiritsu = 0
                    Else
                        meisaiRow.TogetsuHiritsu = _
                            FwMath.RoundDown( _
                                (meisaiRow.TogetsuTokiKingaku / meisaiRow.TogetsuZenKingaku) * 100, _
                                2 _
                            )
                        If 10000 <= meisaiRow.TogetsuHiritsu Then
                            meisaiRow.TogetsuHiritsu = 9999.99D
                        End If
                    End If

                    ' 累計金額(当期首残)
                    meisaiRow.NRuikeiZenKingaku = GetKingaku(zenkiRow, "Zandaka", ruikeiTsukisu, kessanKbn) * seifu

                    ' The previous cumulative amount above is read at ruikeiTsukisu. With the
                    ' year-end style it is therefore the previous period's month 13 Zandaka,
                    ' divided by the sales denominator read at that same month.
                    If chohyoRow.HyoKbn = HyoKbnSeizo Then
                        ' 製造原価の表示
                        denominator = seizoRuikeiZenkiBunbo
                    Else
                        denominator = ruikeiZenkiBunbo
                    End If

                    ' 構成比(当期首残)
                    If denominator = 0 Then
                        meisaiRow.RuikeiZenKoseihi = 0
                    Else
                        meisaiRow.RuikeiZenKoseihi = _
                            FwMath.RoundDown( _
                                (meisaiRow.RuikeiZenKingaku / denominator) * 100, _
                                2 _
                            )
                        If 10000 <= meisaiRow.RuikeiZenKoseihi Then
                            meisaiRow.RuikeiZenKoseihi = 9999.99D
                        End If
                    End If

                    ' 累計金額(当期末残)
                    meisaiRow.NRuikeiTokiKingaku = GetKingaku(tokiRow, "Zandaka", tsukisu, kessanKbn) * seifu

                    If chohyoRow.HyoKbn = HyoKbnSeizo Then
                        ' 製造原価の表示
                        denominator = seizoRuikeiTokiBunbo
                    Else
                        denominator = ruikeiTokiBunbo
                    End If

                    ' 構成比(累計当期末残)
                    If denominator = 0 Then
                        meisaiRow.RuikeiTokiKoseihi = 0
                    Else
                        meisaiRow.RuikeiTokiKoseihi = _
                            FwMath.RoundDown( _
                                (meisaiRow.RuikeiTokiKingaku / denominator) * 100, _
                                2 _
                            )
                        If 10000 <= meisaiRow.RuikeiTokiKoseihi Then
                            meisaiRow.RuikeiTokiKoseihi = 9999.99D
                        End If
                    End If
                    ' 累計増減
                    meisaiRow.RuikeiZogen = meisaiRow.RuikeiTokiKingaku - meisaiRow.RuikeiZenKingaku

                    ' 累計比
                    If meisaiRow.RuikeiZenKingaku = 0 Then
                        meisaiRow.RuikeiHiritsu = 0
                    Else
                        meisaiRow.RuikeiHiritsu = _
                            FwMath.RoundDown( _
                                (meisaiRow.RuikeiTokiKingaku / meisaiRow.RuikeiZenKingaku) * 100, _
                                2 _
                            )
                        If 10000 <= meisaiRow.RuikeiHiritsu Then
                            meisaiRow.RuikeiHiritsu = 9999.99D
                        End If

                    End If

                    ' 下線区分、網掛区分は数字のまま出力する
                    meisaiRow.NKasenKbn = chohyoRow.NKasenKbn
                    meisaiRow.NAmikakeKbn = chohyoRow.NKasenKbn


                    ' 4つの金額が0の場合は出力しない
                    If Not (meisaiRow.TogetsuZenKingaku = 0 AndAlso _
                            meisaiRow.TogetsuTokiKingaku = 0 AndAlso _
                            meisaiRow.RuikeiZenKingaku = 0 AndAlso _
                            meisaiRow.RuikeiTokiKingaku = 0) Then

                        ' 単位による除算処理
                        If tanni = Kingaku1000 Then
                            ' Scaling to thousand yen truncates each amount and difference to a
                            ' whole number, for example 1,234,999 becomes 1,234. It runs only
                            ' after all ratios and differences were computed, so those use the
                            ' unscaled amounts.
                            meisaiRow.NTogetsuZenKingaku = FwMath.RoundDown(meisaiRow.TogetsuZenKingaku / 1000, 0)
                            meisaiRow.NTogetsuTokiKingaku = FwMath.RoundDown(meisaiRow.TogetsuTokiKingaku / 1000, 0)
                            meisaiRow.NTogetsuZogen = FwMath.RoundDown(meisaiRow.TogetsuZogen / 1000, 0)
                            meisaiRow.NRuikeiZenKingaku = FwMath.RoundDown(meisaiRow.RuikeiZenKingaku / 1000, 0)
                            meisaiRow.NRuikeiTokiKingaku = FwMath.RoundDown(meisaiRow.RuikeiTokiKingaku / 1000, 0)
                            meisaiRow.NRuikeiZogen = FwMath.RoundDown(meisaiRow.RuikeiZogen / 1000, 0)
                        End If

                        ' Lines whose four amounts are all zero are never added, so a month can
                        ' end up with no detail lines.
                        meisai.C_ZaiNikiHikakuSonnekiMeisai.AddC_ZaiNikiHikakuSonnekiMeisaiRow(meisaiRow)
                    End If
                End If
            End If
            ' i advances for every order row and wraps to 0 after selRowCount rows. With
            ' selRowCount 3, the rows at positions 5, 6 and 7 count 0, 1 and 2, and position 8
            ' starts the next group.
            i = i + 1
            If selRowCount <= i Then
                i = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' [機能]科目の明細を取得する
    ''' </summary>
    ''' <param name="tokiZandaka">前年度科目残高テーブル</param>
    ''' <param name="zenkiZandaka">前期同月科目残高テーブル</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="curIndex">カーレントの帳票順番指定データIndex</param>
    ''' <param name="rowCount">帳票順番指定データの件数</param>
    ''' <returns>科目の行インデックス</returns>
    Private Function SelectKamokuZandaka(ByVal tokiZandaka As CZaiKamokuZandakaData, _
                                         ByVal zenkiZandaka As CZaiKamokuZandakaData, _
                                         ByVal tsukisu As Integer, _
                                         ByVal curIndex As Integer, ByVal rowCount As Integer) As Integer
        ' Merges the balance rows of every account in the group starting at curIndex into one new
        ' current-period row and one new previous-period row, added to the caller's tables.
        ' dataCount counts the accounts that have any non-zero amount.
        Dim dataCount As Integer = 0
        Dim targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim zenkiTargetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim seifu As Decimal
        Dim returnIndex As Integer
        Dim chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kamokuCode As String = String.Empty
        ' ichiban holds the index of the member with the smallest account code. It is returned
        ' only if some account was merged; otherwise 0 is returned.
        Dim ichiban As Integer

        ' 帳票順番指定データの件数分、ループを行う
        For index As Integer = curIndex To curIndex + rowCount - 1
            Dim selRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            Dim selZenkiDogetuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            chohyoRow = chohyoOrderExData.V_ZaiChohyoOrderEx(index)

            ' 科目の行を取得する(期首期末科目残高から取得)
            selRow = DirectCast(tokiKamokuZandaka.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoRow.InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            ' 科目の行を取得する(前期同月科目残高から取得)
            selZenkiDogetuRow = DirectCast(zenkiKamokuZandaka.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoRow.InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            ' Accounts without a current-period balance row are skipped. The four amounts checked
            ' are the same four that SetMeisaiData prints, read at the same months, so an account
            ' that would show only zeros adds nothing.
            If 0 < selRow.Length Then
                If GetKingaku(selZenkiDogetuRow(0), "HasseiGaku", tsukisu, kessanKbn) = 0 AndAlso _
                GetKingaku(selRow(0), "HasseiGaku", tsukisu, kessanKbn) = 0 AndAlso _
                GetKingaku(selZenkiDogetuRow(0), "Zandaka", ruikeiTsukisu, kessanKbn) = 0 AndAlso _
                GetKingaku(selRow(0), "Zandaka", tsukisu, kessanKbn) = 0 Then
                    '取得した金額がすべて0の場合は何もしない
                    Continue For
                End If

                ' The target rows are created on the first contributing account and added to their
                ' tables only after the loop. A group with no contributing account therefore
                ' leaves both tables empty, and SetMeisaiData skips the line.
                If dataCount = 0 Then
                    targetRow = tokiZandaka.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    zenkiTargetRow = zenkiZandaka.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                End If

                '期首期末区分金額集計
                dataCount = dataCount + 1
                ' 移動元の符号を求める
                If chohyoRow.KamokuTotalSeifuKbn.Equals(SeifuKbnM) Then
                    ' KamokuTotalSeifuKbn decides whether this account is added to or subtracted
                    ' from the merged total. For example, accounts of 500 and 200, with the second
                    ' marked "M", merge to 300.
                    seifu = -1
                Else
                    seifu = 1
                End If

                ' 金額を集計で1行にする
                ' 行の構造は、期首期末科目残高と前期同月科目残高のどちらも同じ
                AddKamokuZandakaData(targetRow, selRow(0), seifu)
                ' Both periods use the same sign, so the current and previous merged rows stay
                ' comparable.
                AddKamokuZandakaData(zenkiTargetRow, selZenkiDogetuRow(0), seifu)

                ' String.Compare keeps the smallest code among the contributing accounts, so codes
                ' 0420 and 0410 keep 0410 and its index. The first contributing account sets it
                ' because kamokuCode starts empty.
                If kamokuCode.Equals(String.Empty) OrElse _
                String.Compare(chohyoRow.KamokuCodeChar, kamokuCode) < 0 Then
                    ' 比較値が初期値であるか、科目コードがより小さい場合、
                    ' その科目コードと行のインデックスを保持する
                    kamokuCode = chohyoRow.KamokuCodeChar
                    ichiban = index
                End If

            End If
        Next

        If 0 < dataCount Then
            tokiZandaka.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(targetRow)
            zenkiZandaka.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(zenkiTargetRow)
            ' With more than one contributing account, an extra blank current-period row is added.
            ' SetMeisaiData reads the resulting count as the signal to print "****" instead of a
            ' single code.
            If 1 < dataCount Then
                ' 運用上の問題で、勘定科目が複数関連付けられている場合
                ' 複数の科目残高テーブルをまとめて1件にし、
                ' 科目コードはアステリスクを出力する用にブランクのレコードを追加する
                tokiZandaka.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(tokiZandaka.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow)
            End If
        End If

        If Not kamokuCode.Equals(String.Empty) Then
            returnIndex = ichiban
        End If

        Return returnIndex
    End Function

    ''' <summary>
    ''' [機能] 合計科目残高テーブルから代入を行う
    ''' </summary>
    ''' <param name="chohyoRow">帳票順番指定データ</param>
    ''' <param name="tokiGokei">期首期末区分用合計科目残高</param>
    ''' <param name="zenkiGokei">前期区分用合計科目残高</param>
    ''' <remarks>合計科目残高テーブルから代入を行う</remarks>
    Private Sub SelectGokeiZandaka(ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                   ByVal tokiGokei As CZaiGokeiKamokuZandakaData, _
                                   ByVal zenkiGokei As CZaiGokeiKamokuZandakaData)
        ' 合計科目の行を取得する
        Dim tokiRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
            CType(tokiGokeiZandaka.C_ZaiGokeiKamokuZandaka.Select( _
                String.Format("GokeiNaibuID = {0}", chohyoRow.InyoKamokuNaibuID)), _
            CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' Looks up the total-account row for the line's ID in both periods and copies the first
        ' match of each into the work tables with ImportRow, leaving the shared tables untouched.
        Dim zenkiRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
            CType(zenkiGokeiZandaka.C_ZaiGokeiKamokuZandaka.Select( _
                String.Format("GokeiNaibuID = {0}", chohyoRow.InyoKamokuNaibuID)), _
            CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' Rows are imported only when a current-period row exists; without it both work tables
        ' stay empty and the line is skipped.
        If 0 < tokiRow.Length Then
            tokiGokei.C_ZaiGokeiKamokuZandaka.ImportRow(tokiRow(0))
            zenkiGokei.C_ZaiGokeiKamokuZandaka.ImportRow(zenkiRow(0))
        End If
    End Sub

    ''' <summary>
    ''' [機能] 科目残高テーブルのデータを集計する
    ''' </summary>
    ''' <param name="targetRow">複数の科目残高の集計結果として1行にする行</param>
    ''' <param name="sourceRow">集計元の科目残高</param>
    ''' <param name="seifu">金額集計を行う場合の符号 [ 1, -1 ]</param>
    ''' <remarks>科目残高テーブルのデータを集計する</remarks>
    Private Sub AddKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                     ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                     ByVal seifu As Decimal)
        ' This local kessanKbn shadows the field. The outer loop first fills the "KessanNashi"
        ' columns and then the columns with no suffix, for months 1 to 13, so both closing
        ' variants are merged whatever the report's own setting.
        Dim kessanKbn = "KessanNashi"
        ' The opening balance, HasseiGaku and Zandaka are added with seifu applied, while the
        ' debit and credit amounts below are added as read.
        targetRow.KishuZandaka = targetRow.KishuZandaka + (sourceRow.KishuZandaka * seifu)

        For kessan As Integer = 0 To 1
            If kessan = 1 Then
                kessanKbn = String.Empty
            End If
            For tsukisu As Integer = 1 To KessanTsuki
                ' Column names follow GetKingaku's pattern; for example, month 13 in the first
                ' pass writes KarikataHasseiGaku13KessanNashi.
                targetRow(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, kessanKbn)) = _
                    GetKingaku(targetRow, "KarikataHasseiGaku", tsukisu, kessanKbn) + _
                    GetKingaku(sourceRow, "KarikataHasseiGaku", tsukisu, kessanKbn)

                targetRow(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, kessanKbn)) = _
                    GetKingaku(targetRow, "KashikataHasseiGaku", tsukisu, kessanKbn) + _
                    GetKingaku(sourceRow, "KashikataHasseiGaku", tsukisu, kessanKbn)

                targetRow(String.Format("HasseiGaku{0}{1}", tsukisu, kessanKbn)) = _
                    GetKingaku(targetRow, "HasseiGaku", tsukisu, kessanKbn) + _
                    (GetKingaku(sourceRow, "HasseiGaku", tsukisu, kessanKbn) * seifu)

                targetRow(String.Format("Zandaka{0}{1}", tsukisu, kessanKbn)) = _
                    GetKingaku(targetRow, "Zandaka", tsukisu, kessanKbn) + _
                    (GetKingaku(sourceRow, "Zandaka", tsukisu, kessanKbn) * seifu)
            Next
        Next
    End Sub

    ''' <summary>
    ''' [機能] 金額を取得する
    ''' </summary>
    ''' <param name="row">データ行</param>
    ''' <param name="name">取得フィールド名</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kessan">決算区分</param>
    ''' <returns>取得金額</returns>
    ''' <remarks>金額を取得する</remarks>
    Private Function GetKingaku(ByVal row As DataRow, ByVal name As String, _
                                ByVal tsukisu As Integer, _
                                ByVal kessan As String) As Decimal
        ' Builds the column name as field, month, then suffix: HasseiGaku, 5 and "KessanNashi"
        ' read HasseiGaku5KessanNashi, while an empty suffix reads HasseiGaku5. The row may come
        ' from either balance table, which is why the parameter is typed as DataRow.
        Dim column As String = String.Format("{0}{1}{2}", name, tsukisu, kessan)

        Return NullReplace.NDec(row(column))
    End Function
End Class
