' Fills a consumption-tax error list report from the output's custom data. ReportStart binds the
' detail table, DataInitialize fills the page header from the single header row, and each
' GroupHeader1 and Detail format event then lays out one row. m_RowCount is the shared cursor into
' the detail table: GroupHeader1_Format reads the row it points at, and Detail_Format advances it
' by one after formatting, so it always points at the row being printed. SetLastLine, IsLastDraw
' and IsNextDrawDetail use m_GroupCount and m_DetailCount to estimate how full the page is. From
' that estimate they decide whether the bottom rule under a group header or detail row is drawn
' thick or hidden.
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text

Partial Public Class ZaiKcShohizeiErrorListOutputEdit
    Inherits ZaiFwAREditBase


#Region "定数（フィールド・エラーチェック関連）"

    ''' <summary>行区分：0</summary>
    Const GyoKbnNoErr As Integer = 0

    ''' <summary>行区分：1</summary>
    Const GyoKbnErr As Integer = 1

#End Region

#Region "メンバー変数"
    ''' <summary>レポート用カスタムデータ</summary>
    Private m_CustomInfo As ZaiKcShohizeiErrorListOutputResultData

    ''' <summary>消費税エラーリストデータの件数</summary>
    Private m_RowCount As Integer = 0

    ''' <summary>
    ''' Same detail table that ReportStart sets as DataSource; Detail_Format, SetLastLine and
    ''' IsNextDrawDetail index it with m_RowCount to read the flags of the row being printed.
    ''' </summary>
    Private m_ShohizeiErrorListOutputMeisaiRow As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiDataTable

    ''' <summary>グループデータの件数</summary>
    Private m_GroupCount As Integer = 0

    ''' <summary>明細データの件数</summary>
    Private m_DetailCount As Integer = 0

#End Region

#Region "イベント制御"

    ''' <summary>
    ''' レポート開始時処理
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub ZaiKcShohizeiErrorListOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Try

            ' レポート用カスタムデータを取得する

            m_CustomInfo = DirectCast(OutputInfo.Customize, ZaiKcShohizeiErrorListOutputResultData)

            ' A typed reference to the table is kept so rows can be read by index; DataSource on
            ' its own only feeds the bound fields.
            m_ShohizeiErrorListOutputMeisaiRow = m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai
            ' 消費税エラーリストデータをデータソースに設定する
            DataSource = m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai

            ' ※フィールダーの初期化は1度だけ行う
            If JustifyFieldCount = 0 Then
                ' 均等割付フィールドはセクション(ヘッダー部・明細部)毎に存在するので個別に初期化を行う
                JustifyFieldCount = 10
                ' This block runs only while JustifyFieldCount is still 0, so a repeated
                ' ReportStart on the same instance does not register the justified fields a second
                ' time.
                JustifyLength = 16
                ' The page header and the detail section each hold justified fields, so each
                ' section is passed separately.
                JustifyFieldInit(PageHeader)
                JustifyFieldInit(Detail)

            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' データ初期化時処理
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub ZaiKcShohizeiErrorListOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        Try
            Dim shohizeiErrorOutputHeaderRow As CZaiShohizeiErrorListOutputHeaderData.C_ZaiShohizeiErrorListOutputHeaderRow

            ' ヘッダーデータの取り出し
            With m_CustomInfo.ShohizeiErrorListOutputHeaderDs.C_ZaiShohizeiErrorListOutputHeader
                ' Only the first header row is read, so an empty header table makes Item(0) throw.
                ' m_CustomInfo must already have been set by ReportStart.
                shohizeiErrorOutputHeaderRow = .Item(0)

                KomonsakiID.Value = shohizeiErrorOutputHeaderRow.KomonsakiCode ' 顧問先ID
                KomonsakiName.Value = shohizeiErrorOutputHeaderRow.KomonsakiName ' 顧問先名
                Maisu.Value = shohizeiErrorOutputHeaderRow.ErrorMaisu ' 枚数
                FromJigyoNendoGGG.Value = shohizeiErrorOutputHeaderRow.CheckKikanFromGengo ' チェック期間From元号
                FromJigyoNendoYY.Value = shohizeiErrorOutputHeaderRow.NCheckKikanFromNen ' チェック期間From年(開始)
                FromJigyoNendoMM.Value = shohizeiErrorOutputHeaderRow.NCheckKikanFromTsuki ' チェック期間From月(開始)
                FromJigyoNendoDD.Value = shohizeiErrorOutputHeaderRow.NCheckKikanFromHi ' チェック期間From日(開始)
                ToJigyoNendoGGG.Value = shohizeiErrorOutputHeaderRow.CheckKikanToGengo ' チェック期間To元号
                ToJigyoNendoYY.Value = shohizeiErrorOutputHeaderRow.NCheckKikanToNen ' チェック期間To年(開始)
                ToJigyoNendoMM.Value = shohizeiErrorOutputHeaderRow.NCheckKikanToTsuki ' チェック期間To月(開始)
                ToJigyoNendoDD.Value = shohizeiErrorOutputHeaderRow.NCheckKikanToHi ' チェック期間To日(開始)

                TantoshaName.Value = shohizeiErrorOutputHeaderRow.UserName ' ユーザ名
                TimeStampDateYYYY.Value = shohizeiErrorOutputHeaderRow.NJissiNen '実施日時（年）
                TimeStampDateMM.Value = shohizeiErrorOutputHeaderRow.NJissiTsuki '実施日時（月）
                TimeStampDateDD.Value = shohizeiErrorOutputHeaderRow.NJissiHi '実施日時（日）
                TimeStampDateHH.Value = shohizeiErrorOutputHeaderRow.NJissiJi '実施日時（時）
                TimeStampDateMiMi.Value = shohizeiErrorOutputHeaderRow.NJissiFun '実施日時（分）

            End With

            ' 期間の出力制御：OFFの場合
            If m_CustomInfo.IsCheckKikanOutput = False Then
                ' With period output off, only the static labels and the range separator are
                ' hidden; the From/To value fields filled above are not touched by this block.
                lblNen1.Visible = False
                lblTsuki1.Visible = False
                lblHi1.Visible = False
                lblJKara.Visible = False
                lblNen2.Visible = False
                lblTsuki2.Visible = False
                lblHi2.Visible = False
            End If

            ' ログイン利用者の出力制御：OFFの場合
            If m_CustomInfo.IsUserOutput = False Then

                ' Only the caption is hidden; TantoshaName still receives the user name above.
                lblUserMei.Visible = False
            End If

            ' 実施日時の出力制御：OFFの場合
            If m_CustomInfo.IsJissiNichijiOutput = False Then

                ' Only the caption and the date/time separators are hidden; the TimeStampDate
                ' fields keep the values set above.
                lblJisshiNichiji.Visible = False
                Slash1.Visible = False
                Slash2.Visible = False
                Colon.Visible = False
            End If

            ' ログイン利用者、出力日時両方OFFの場合は罫線を非表示にする
            If m_CustomInfo.IsUserOutput = False AndAlso m_CustomInfo.IsJissiNichijiOutput = False Then
                ' These four rules frame the user and timestamp block, so they are hidden only
                ' when both parts are off; if either part is on they stay.
                Line1.Visible = False
                Line2.Visible = False
                Line3.Visible = False
                Line4.Visible = False
            End If

            ' データフィールド設定
            DenpyoNumber.DataField = "DenpyoNumber"
            DenpyoDateMM.DataField = "Tsuki"
            DenpyoDateDD.DataField = "Hi"
            ' Each debit account has two code controls and two name controls bound to the same
            ' column (code 1/2, name 3/4). Detail_Format blanks one control of each pair depending
            ' on the sub-account flag, so only one layout prints.
            KariKamokuCode1.DataField = "KariKamokuCode"
            KariKamokuCode2.DataField = "KariKamokuCode"
            KariKamokuName3.DataField = "KariBumonHyojiName"
            KariKamokuName4.DataField = "KariBumonHyojiName"
            KariHojoCode2.DataField = "KariHojoCode"
            KariHojoName2.DataField = "KariHojoHyojiName"
            KariJodan.DataField = "KariJodanInputKazeiKbnName"
            KariZeiritsuKbn.DataField = "KariGedanZeiritsuKbnName"

            KashiKamokuCode1.DataField = "KashiKamokuCode"
            KashiKamokuCode2.DataField = "KashiKamokuCode"
            KashiKamokuName3.DataField = "KashiBumonHyojiName"
            KashiKamokuName4.DataField = "KashiBumonHyojiName"
            KashiHojoCode2.DataField = "KashiHojoCode"
            KashiHojoName2.DataField = "KashiHojoHyojiName"
            KashiJodan.DataField = "KashiJodanInputKazeiKbnName"
            KashiZeiritsuKbn.DataField = "KashiGedanZeiritsuKbnName"

            Kingaku.DataField = "Kingaku"
            Tekiyo.DataField = "Tekiyo"

            ' GroupHeaderのDataField設定
            GroupHeader1.DataField = "ErrPatternID"

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' ページヘッダー部フォーマット時処理
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' The year fields are rewritten on every page header format, so a year of 1 prints as the
        ' first-year mark on each page.
        Try
            'ページ数
            Page.Value = PageNumber

            'チェック期間From年
            ChangeGannen(FromJigyoNendoYY)

            'チェック期間To年
            ChangeGannen(ToJigyoNendoYY)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' グループヘッダーフォーマット時処理
    ''' ※この処理はGroup_Format関数より先に処理が呼ばれる
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        Dim kbnNameInfoRowList As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        Dim whereString As StringBuilder

        ' GroupHeader1 formats before the first detail row of each ErrPatternID group, so at this
        ' point m_RowCount indexes that first row.
        Try

            ' 検索パターン名称を初期化
            SearchPatternName.Value = String.Empty


            ' 現在行の大区分名称取得

            If m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai.Rows.Count >= m_RowCount + 1 Then
                ' The check Rows.Count >= m_RowCount + 1 means m_RowCount is a valid index; past
                ' the end the pattern name stays empty.
                whereString = New StringBuilder
                whereString.Append("KbnNameItemID = ")
                whereString.Append(m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai(m_RowCount).ErrPatternID.ToString())
                ' Looks up the display name whose KbnNameItemID equals the row's ErrPatternID; for
                ' example, ErrPatternID 3 gives the filter KbnNameItemID = 3.
                kbnNameInfoRowList = DirectCast(m_CustomInfo.KbnNameInfoDs.M_ZaiKbnNameInfo.Select(whereString.ToString), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

                ' A group is counted, and its bottom rule is evaluated, only when a matching name
                ' exists. An unmatched pattern prints with an empty name and leaves m_GroupCount
                ' unchanged.
                If kbnNameInfoRowList.Length <> 0 Then
                    SearchPatternName.Value = kbnNameInfoRowList(0).KbnNameItemName1
                    m_GroupCount = m_GroupCount + 1

                    ' 0行の罫線制御を行う
                    SetLastLine(0)
                End If
            End If


        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 明細部フォーマット時処理
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Try
            MyBase.DetailFormat(sender, e)

            ' 行区分判定を行う
            ' 行区分が1の場合

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnErr Then
                ' 該当データありの表示非表示制御処理

                lblGaito.Visible = False
                ' GyoKbn 1 is an error row: the no-data label is hidden and the seven vertical
                ' rules are shown.
                lblTen.Visible = True
                Line_k1.Visible = True
                Line_k2.Visible = True
                Line_k3.Visible = True
                Line_k4.Visible = True
                Line_k5.Visible = True
                Line_k6.Visible = True
                Line_k7.Visible = True

            ElseIf m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr Then
                ' 該当データなしの表示非表示制御処理

                lblGaito.Visible = True
                ' GyoKbn 0 is a placeholder row for a pattern with no matching entries: only the
                ' no-data label shows and the vertical rules are hidden.
                lblTen.Visible = False
                Line_k1.Visible = False
                Line_k2.Visible = False
                Line_k3.Visible = False
                Line_k4.Visible = False
                Line_k5.Visible = False
                Line_k6.Visible = False
                Line_k7.Visible = False

            Else
                ' Any other GyoKbn value stops the report with an exception instead of printing a
                ' row with an undefined layout.
                Throw New Pap05ArgumentException("行区分にエラーデータが設定されています")

            End If

            ' 1行の罫線制御を行う
            SetLastLine(1)

            ' 補助科目制御
            ' 行区分が0の場合は非表示制御
            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KariHojoShiyoKbn = True Then
                ' The sub-account flag selects the layout. When KariHojoShiyoKbn is True, pair 1/3
                ' is blanked and pair 2/4 plus the sub-account fields remain. When it is False,
                ' the reverse happens. GyoKbn 0 blanks all of them.
                KariKamokuCode1.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
                KariKamokuCode2.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KariHojoShiyoKbn = True Then
                KariKamokuName3.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
                KariKamokuName4.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
                ' The sub-account code and name print only with the sub-account layout of an error
                ' row.
                KariHojoCode2.Value = String.Empty
                KariHojoName2.Value = String.Empty
            End If

            ' 補助科目制御
            ' 行区分が0の場合は非表示制御

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KashiHojoShiyoKbn = True Then
                ' The credit side follows the same rules, driven by KashiHojoShiyoKbn.
                KashiKamokuCode1.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
                KashiKamokuCode2.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KashiHojoShiyoKbn = True Then
                KashiKamokuName3.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
                KashiKamokuName4.Value = String.Empty
            End If

            If m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr OrElse m_ShohizeiErrorListOutputMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
                KashiHojoCode2.Value = String.Empty
                KashiHojoName2.Value = String.Empty
            End If


            ' 摘要上段、摘要下段の分割処理
            Dim tekiyoList() As String = Jalnorex.Ixvorio.Framework.Library.Strings.StringDivide(Tekiyo.Text, 2, 36)
            ' StringDivide is called with the arguments 2 and 36. A non-empty second piece is
            ' moved onto a new line; otherwise the text is left as it was.
            If Not (String.Empty.Equals(tekiyoList(1))) Then
                Tekiyo.Text = tekiyoList(0) & ControlChars.CrLf & tekiyoList(1)
            End If

            ' Full-width spaces are converted after the split, so the split works on the original
            ' text.
            Tekiyo.Text = ConvertSpaceFullToHalf(Tekiyo.Text)

            ' 科目名・補助科目名の均等割付
            JustifyFull(KariKamokuName3, True, 5, 0, 0)
            JustifyFull(KariKamokuName4, True, 5, 0, 0)
            JustifyFull(KariHojoName2, True, 5, 0, 0)
            JustifyFull(KashiKamokuName3, True, 5, 0, 0)
            JustifyFull(KashiKamokuName4, True, 5, 0, 0)
            JustifyFull(KashiHojoName2, True, 5, 0, 0)

            ' 金額等のデータフィールドの値を書式で取得して設定
            Kingaku.OutputFormat = GetOutputFormat("#,##0")
            ' Reassigning the value after setting OutputFormat makes the amount display in the
            ' grouped format, for example 1234567 as 1,234,567.
            Kingaku.Value = Kingaku.Value

            ' The cursor is advanced last so that every step above, including SetLastLine and the
            ' flag checks, refers to the current row. The next GroupHeader1 or Detail format then
            ' reads the following row.
            m_RowCount = m_RowCount + 1

        Catch ex As Exception

            Throw

        End Try

    End Sub

    ''' <summary>
    ''' レポート終了時処理
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub ZaiKcShohizeiErrorListOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

        ' Only the custom data reference is dropped; the detail table reference and the counters
        ' remain on the instance.
        Try

            ' レポート用カスタムデータをインスタンス破棄
            m_CustomInfo = Nothing

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 元年とフォーマットされた年に変換します。
    ''' </summary>
    ''' <param name="ctrl">テキストボックス</param>
    ''' <remarks></remarks>
    Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)

        ' Only the exact text 1 is replaced, so era year 1 prints as 元 (gannen), while 10 or 01
        ' stay as they are.
        If ctrl.Text = "1" Then
            ctrl.Text = "元"
        End If

    End Sub

    ''' <summary>
    ''' 罫線の表示・非表示を制御します。
    ''' </summary>
    ''' <param name="flg">0：グループの罫線／1：明細の罫線</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetLastLine(ByVal flg As Integer)

        Dim lastgrp As Boolean

        ' Only detail rows add to m_DetailCount; groups are counted by GroupHeader1_Format before
        ' it calls here.
        If flg = 1 Then
            m_DetailCount = m_DetailCount + 1
        End If

        ' The first = assigns and the second compares. lastgrp is True when the cursor is on the
        ' final detail row, for example 5 rows with m_RowCount 4.
        lastgrp = m_RowCount = (m_ShohizeiErrorListOutputMeisaiRow.Count - 1)

        ' Or does not short-circuit, so IsLastDraw is evaluated even for the final row.
        If IsLastDraw(flg) Or lastgrp Then
            ' 次頁に可変部が描画される位置の場合

            If flg = 0 Then
                ' グループ下罫線の場合

                If lastgrp = False Then
                    ' 最終行以外の場合

                    ' 罫線を太罫線にする
                    SetLineWeight(HLine3_h, FwkConst.LineWeight._2)
                    ' After a thick rule both counters restart at 0, so the fill estimate for the
                    ' rows that follow starts over.
                    m_DetailCount = 0
                    m_GroupCount = 0
                Else
                    ' 最終行の場合

                    ' 罫線を表示しない
                    SetLineWeight(HLine3_h, FwkConst.LineWeight._0)
                End If
            ElseIf flg = 1 Then
                ' 明細下罫線の場合

                If (IsLastDraw(0, 1) And IsNextDrawDetail) = False Or lastgrp Then
                    ' 同一グループ内の次の明細データ描画ができないかつ
                    ' 最終行以外の場合
                    ' 全行の最終行の場合

                    ' 罫線を太罫線にする
                    SetLineWeight(Line5, FwkConst.LineWeight._2)
                    ' This is reached unless the one-extra-row check overflows and the row also
                    ' ends its group; the final row overall always gets the thick rule. When the
                    ' condition is False, Line5 keeps whatever weight it was last given.
                    m_DetailCount = 0
                    m_GroupCount = 0

                End If
            End If
        Else
            ' 残りに1行で帳票がおさまる場合

            If flg = 0 Then
                ' グループ下罫線の場合

                ' 罫線を表示しない
                SetLineWeight(HLine3_h, FwkConst.LineWeight._0)
            ElseIf flg = 1 Then
                ' 明細下罫線の場合

                ' 罫線を表示しない
                SetLineWeight(Line5, FwkConst.LineWeight._0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' 1行出力後の領域に次のグループか明細が描画される位置かチェックをする。
    ''' </summary>
    ''' <param name="flg">0：グループループの罫線／1：明細の罫線</param>
    ''' <param name="optionCount">1行だけの場合は１</param>
    ''' <returns>描画できない場合はTrueを返す</returns>
    ''' <remarks>罫線も含む</remarks>
    Private Function IsLastDraw(ByVal flg As Integer, Optional ByVal optionCount As Single = 0) As Boolean

        Dim kouhakuHeight As Single
        Dim papaerHeight As Single
        Dim lineBottom As Single

        IsLastDraw = False

        ' 帳票の高さを取得する
        papaerHeight = PageSettings.PaperHeight
        ' lineBottom counts rows in units of the GroupHeader1 height. Each group adds 1, each
        ' detail plus one extra adds 2, and optionCount adds to the group case only. For example,
        ' m_GroupCount 1 and m_DetailCount 3 give 1 + 4 * 2 = 9 for flg 1, or 10 for flg 0 with
        ' optionCount 1.
        lineBottom = 0

        ' Any flg other than 0 or 1 leaves lineBottom at 0, so only the headers and margins are
        ' measured.
        If flg = 0 Then
            ' グループの罫線の場合

            ' 明細数＋１（ヘッダー合計）×グループヘッダーの高さを取得する
            lineBottom = m_GroupCount + optionCount + ((m_DetailCount + 1) * 2)
        ElseIf flg = 1 Then
            ' 明細の罫線の場合

            ' 明細数＋１（ヘッダー合計）×グループヘッダーの高さを取得する
            lineBottom = m_GroupCount + ((m_DetailCount + 1) * 2)
        End If

        ' コントロールの高さ＋行ごとの罫線の高さ＋帳票上下の余白の幅を取得する
        kouhakuHeight = PageHeader.Height + PageFooter.Height + GroupHeader1.Height * lineBottom + _
                        PageSettings.Margins.Top + PageSettings.Margins.Bottom

        ' 帳票の高さが
        ' コントロールの高さ＋帳票上下の余白の幅より小さい場合
        If papaerHeight < kouhakuHeight Then
            ' 同一グループ内の次の明細データ描画ができない
            IsLastDraw = True
        End If

    End Function

    ''' <summary>
    ''' 同一グループ内に次の明細が描画されるかをチェックをする
    ''' </summary>
    ''' <returns>True:現在行がグループ内の最終行/False:それ以外</returns>
    ''' <remarks></remarks>
    Private Function IsNextDrawDetail() As Boolean

        Dim i As Integer
        Dim whereString As StringBuilder

        ' Returns True when the current row is the last, or is not found, among the rows sharing
        ' its ErrPatternID.
        IsNextDrawDetail = False
        whereString = New StringBuilder
        whereString.Append("ErrPatternID = ")
        whereString.Append(m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai(m_RowCount).ErrPatternID.ToString)

        ' 行が次のグループかを調べる
        Dim dataRows() As DataRow = m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai.Select(whereString.ToString())
        i = 0

        ' Rows are matched by reference to find the current row's position i; if it is not found,
        ' the loop ends with i equal to dataRows.Length.
        For i = 0 To dataRows.Length - 1
            ' ループ行の現在行かを調べる
            If m_CustomInfo.ShohizeiErrorListOutputMeisaiDs.C_ZaiShohizeiErrorListOutputMeisai(m_RowCount) Is dataRows(i) Then
                Exit For
            End If
        Next

        ' Length < i + 2 means i is the last index or beyond. With 3 rows in the group, i = 2
        ' gives 3 < 4 (True), while i = 1 gives 3 < 3 (False).
        If dataRows.Length < i + 2 Then

            ' ループ行がこのグループの行で最後の場合
            IsNextDrawDetail = True

        End If

    End Function


#End Region

End Class
