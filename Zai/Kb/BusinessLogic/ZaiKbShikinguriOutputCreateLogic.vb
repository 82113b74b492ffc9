' Builds the cash-flow report result for the current client from one period's month table, kept in
' the tsukisuData field. CreateReportData loads that table first, and SetHeaderData and
' SetMeisaiData then both read it, so neither can run before it is loaded. The header gets company
' code and name, a unit label, the era and year of the earliest active period start, and the month
' number for each of thirteen slots. Detail rows come from a join query chosen by industry flag;
' months that are not in effect are zeroed, and amounts are divided by 1000 for thousand-yen
' output. Afterwards the output-style dataset is attached and the month table is disposed.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data

' ** クラス定義
<ClassVersion("1.1.0")> _
Public Class ZaiKbShikinguriOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 月数の最大値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TsukiMax As Integer = 12

    Private outputStyleData As ZaiOutputStyleData

    Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    Private tsukisuData As CZaiTsukisuData

    ''' <summary>
    ''' レポート作成メソッド
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>ZaiFw資金繰り用レポートデータセット</returns>
    ''' <remarks>会社内訳用月次資金繰りを作成するレポートデータセットを返却する</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As ZaiKbShikinguriOutputResultData

        '戻り値戻り値格納エリア準備
        Dim ret As New ZaiKbShikinguriOutputResultData

        'ロジック
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic

        '部課対比　HeaderＤａｔａの取得
        tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, kiKbn)
        ' Only the local reference is dropped; the month table it returned stays in the field for
        ' the two Set methods below.
        tsukisuLogic = Nothing

        'ZaiFw資金繰り用レポートHeaderデータの取得
        ret.ShikinguriHeaderDs = SetHeaderData(userContext, kiKbn, kingakuTanni)

        'ZaiFw資金繰り用レポートMeisaiデータの取得
        ret.ShikinguriMeisaiDs = SetMeisaiData(userContext, kiKbn, kingakuTanni)
        ' The flag is False both when SetMeisaiData returns Nothing (no basic-info row for the
        ' client) and when the query yields zero rows.
        If ret.ShikinguriMeisaiDs Is Nothing OrElse ret.ShikinguriMeisaiDs.C_ZaiShikinguriOutputMeisai.Count = 0 Then
            ret.OutputDataFlg = False
        Else
            ret.OutputDataFlg = True
        End If

        ' *************************************************
        ' 出力スタイル取得
        ' *************************************************
        Dim dac As New ZaiOutputStyleDac()
        ' The style rows are keyed by office ID and client internal ID. They are kept in the field
        ' and also handed back in the result.
        Me.outputStyleData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ret.OutputStyleDs = outputStyleData

        '月数Dataのクリア
        If Not tsukisuData Is Nothing Then
            ' Disposal must come after both Set methods, because they read tsukisuData; calling
            ' either of them after this point would find Nothing.
            tsukisuData.Dispose()
            tsukisuData = Nothing
        End If

        Return ret

    End Function

    ''' <summary>
    ''' 資金繰り用レポートの　Headerデータを作成します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>資金繰り用レポート用のデータセット</returns>
    ''' <remarks></remarks>
    Private Function SetHeaderData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As CZaiShikinguriOutputHeaderData

        Dim Ret As New CZaiShikinguriOutputHeaderData

        Dim HeaderRecord As CZaiShikinguriOutputHeaderData.C_ZaiShikinguriOutputHeaderRow = Ret.C_ZaiShikinguriOutputHeader.NewC_ZaiShikinguriOutputHeaderRow()

        '日付関連
        Dim DateMoney As New DateUtil
        Dim Wareki As JapaneseEra
        Dim TempNen As Date

        '変数の用意
        Dim BeforeShugoNen As Boolean

        '****************************************
        'データの格納
        '****************************************

        'HEADER部分の設定
        HeaderRecord.KomonsakiCode = userContext.Komonsaki.KomonsakiID                              '顧問先コード
        HeaderRecord.KomonsakiName = userContext.Komonsaki.Name                                     '顧問先名称
        ' Only 0 gives the yen label, and any other value gives the thousand-yen label.
        ' SetMeisaiData divides by 1000 only when the value is exactly 1.
        If kingakuTanni = 0 Then
            '円単位の場合
            HeaderRecord.Tanni = "円"                                                            '単位
        Else
            '千円単位の場合
            HeaderRecord.Tanni = "千円"                                                            '単位
        End If

        '帳票の期首月数取得
        BeforeShugoNen = False

        ' Runs 0 to TsukiMax inclusive, i.e. 13 passes, reading rows by position. The month table
        ' must therefore hold at least 13 rows, or the indexer throws.
        For ShishutsuEndCount As Integer = 0 To TsukiMax

            '作業用行変数にデータを設定
            Dim BaseDataRow As CZaiTsukisuData.C_ZaiTsukisuRow
            BaseDataRow = DirectCast(tsukisuData.C_ZaiTsukisu(ShishutsuEndCount), CZaiTsukisuData.C_ZaiTsukisuRow)

            ' Only active rows set the era and year and copy their month number into the slot
            ' chosen by Tsukisu.
            If BaseDataRow.YukoKbn = True Then

                '集約期なのか判断
                '期首月=期末月の翌月の場合、括りとなる
                Wareki = DateMoney.ToJapaneseEra(BaseDataRow.KikanFrom)
                ' The first active row seeds the era, year and TempNen. Later active rows replace
                ' them only if they start earlier, so the header ends up showing the earliest
                ' KikanFrom. For example, if row 0 starts in a later month than row 5, row 5's era
                ' and year win.
                If BeforeShugoNen = False Then
                    '初めての処理の時
                    HeaderRecord.Gengo = Wareki.Era                                             '元号
                    HeaderRecord.Nen = Wareki.Year                                              '年
                    BeforeShugoNen = True
                    TempNen = BaseDataRow.KikanFrom
                Else
                    If BaseDataRow.KikanFrom < TempNen Then
                        HeaderRecord.Gengo = Wareki.Era                                             '元号
                        HeaderRecord.Nen = Wareki.Year                                              '年
                        TempNen = BaseDataRow.KikanFrom
                    End If
                End If

                '月数に応じて月を設定
                Select Case BaseDataRow.Tsukisu
                    ' Tsukisu 1 to 13 selects the slot Tsuki1 to Tsuki13; any other value leaves
                    ' the header untouched.
                    Case 1
                        HeaderRecord.Tsuki1 = BaseDataRow.Tsuki
                    Case 2
                        HeaderRecord.Tsuki2 = BaseDataRow.Tsuki
                    Case 3
                        HeaderRecord.Tsuki3 = BaseDataRow.Tsuki
                    Case 4
                        HeaderRecord.Tsuki4 = BaseDataRow.Tsuki
                    Case 5
                        HeaderRecord.Tsuki5 = BaseDataRow.Tsuki
                    Case 6
                        HeaderRecord.Tsuki6 = BaseDataRow.Tsuki
                    Case 7
                        HeaderRecord.Tsuki7 = BaseDataRow.Tsuki
                    Case 8
                        HeaderRecord.Tsuki8 = BaseDataRow.Tsuki
                    Case 9
                        HeaderRecord.Tsuki9 = BaseDataRow.Tsuki
                    Case 10
                        HeaderRecord.Tsuki10 = BaseDataRow.Tsuki
                    Case 11 '11月期の場合はTsuki11に設定する
                        HeaderRecord.Tsuki11 = BaseDataRow.Tsuki
                    Case 12 '12月期の場合はTsuki12に設定する
                        HeaderRecord.Tsuki12 = BaseDataRow.Tsuki
                    Case 13
                        HeaderRecord.Tsuki13 = BaseDataRow.Tsuki
                End Select

            End If

            ' Inactive rows write 0 into their slot. Because rows are visited in order, a slot
            ' shared by several rows keeps whatever the last row wrote.
            If BaseDataRow.YukoKbn = False Then
                Select Case BaseDataRow.Tsukisu
                    Case 1
                        HeaderRecord.Tsuki1 = 0
                    Case 2
                        HeaderRecord.Tsuki2 = 0
                    Case 3
                        HeaderRecord.Tsuki3 = 0
                    Case 4
                        HeaderRecord.Tsuki4 = 0
                    Case 5
                        HeaderRecord.Tsuki5 = 0
                    Case 6
                        HeaderRecord.Tsuki6 = 0
                    Case 7
                        HeaderRecord.Tsuki7 = 0
                    Case 8
                        HeaderRecord.Tsuki8 = 0
                    Case 9
                        HeaderRecord.Tsuki9 = 0
                    Case 10
                        HeaderRecord.Tsuki10 = 0
                    Case 11
                        HeaderRecord.Tsuki11 = 0
                    Case 12
                        HeaderRecord.Tsuki12 = 0
                    Case 13
                        HeaderRecord.Tsuki13 = 0
                End Select
            End If

        Next

        ' The header table always receives exactly one row, even if no month row was active.
        Ret.C_ZaiShikinguriOutputHeader.AddC_ZaiShikinguriOutputHeaderRow(HeaderRecord)

        Return Ret

    End Function

    ''' <summary>
    ''' 資金繰り用レポートの会社内訳用　Meisaiデータを作成します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>ZaiFw資金繰り用レポート用のデータセット</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As CZaiShikinguriOutputMeisaiData

        'Diポイント
        Dim basicDac As ZaiBasicInfoDac

        'データセット
        Dim meisaiDs As CZaiShikinguriOutputMeisaiData
        Dim basicDs As ZaiBasicInfoData

        '変数定義
        Dim GyoshuKbn As String

        '単体データセットの初期化
        meisaiDs = New CZaiShikinguriOutputMeisaiData

        '業種区分の取得
        basicDac = New ZaiBasicInfoDac

        ' Basic client info is read only to learn the industry flag that selects the query
        ' variant.
        basicDs = basicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' Without a basic-info row, no detail dataset is built, and CreateReportData then sets
        ' OutputDataFlg to False.
        If basicDs.M_ZaiBasicInfo.Count = 0 Then
            Return Nothing
        End If

        ' Any value other than "1" is passed to the query as "0".
        If basicDs.M_ZaiBasicInfo(0).GyoshuKbn = "1" Then
            GyoshuKbn = "1"
        Else
            GyoshuKbn = "0"
        End If

        '資金繰りレポート用データセットの作成
        Dim meisaiDac As New ZaiFw2ShikinGuriDac

        '会社内訳の設定
        meisaiDs = meisaiDac.SelectInfoFw2ShikinguriOutputJoin(userContext.JimushoID, userContext.Komonsaki.NaibuID, kiKbn, GyoshuKbn, Nothing, Nothing, 0)   '資金繰りレポート用データセットの作成

        ' 単位改訂
        For Each row As CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow In meisaiDs.C_ZaiShikinguriOutputMeisai
            Dim shishutsuEndCount As Integer
            For shishutsuEndCount = 1 To 13
                ' The filter finds month rows for this kiKbn and this Tsukisu whose Tsuki is
                ' non-zero. Only the first match's YukoKbn is checked; if none match, the amount
                ' is left as fetched.
                Dim tsukiDataRows As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1} AND Tsuki <> 0", kiKbn, shishutsuEndCount)), CZaiTsukisuData.C_ZaiTsukisuRow())
                If tsukiDataRows.Length > 0 AndAlso tsukiDataRows(0).YukoKbn = False Then
                    row.Item(String.Format("ShikinGuriJisseki{0}", shishutsuEndCount)) = 0D
                End If
            Next
            If kingakuTanni = 1 Then
                For shishutsuEndCount = 1 To 13
                    ' Runs after the zeroing above, so zeroed months stay 0. A null amount becomes
                    ' 0 through NDec. For example, 1,234,567 becomes 1234.567 before
                    ' Math.RoundDown with 0 digits.
                    row.Item(String.Format("ShikinGuriJisseki{0}", shishutsuEndCount)) = Math.RoundDown(NullReplace.NDec(row.Item(String.Format("ShikinGuriJisseki{0}", shishutsuEndCount))) / 1000, 0)
                Next
            End If
        Next

        ' Returns the dataset as built even if it has no rows; the caller decides the output flag
        ' from its count.
        Return meisaiDs

    End Function

End Class
