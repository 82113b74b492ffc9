' Fills a section report for either the income statement (processing code 22) or the manufacturing
' cost report (code 52), chosen by the customization data's OutputShorikbn. ReportStart reads that
' data, decides whether the footer comment prints, counts the balance rows for the active report
' kind, and sets the detail row spacing from GetGyoKan before setting up justification.
' DataInitialize binds the name and amount boxes, and FetchData copies each record's name, bracket
' kind, underline kinds, placement and output position into member fields. Detail.Format then
' reads those fields to choose which boxes get text and which underline lines show, while
' ReportHeader.Format fills the title, client name, period and unit.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 損益計算書／製造原価   実際レポートクラス
''' </summary>
Partial Public Class ZaiKsKessanshoHokokuPLSeizoGenkaOutputEditSub
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>積上げ割付数（１回目）</summary>
    Private Const KintouWaritukeCount As Integer = 1

    ''' <summary>金読み割付文字数</summary>
    Private Const KintouWaritukeLength As Integer = 30

    ''' <summary>金読み割付最小文字サイズ</summary>
    Private Const KintouWaritukeMinFontSize As Single = 5

    ''' <summary>
    ''' メインのコンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' 作 成 日      : 2007/12/10
    ''' </remarks>
    Public Sub New()

        InitializeComponent()
        Me.BoldOutputPermit = False

    End Sub

#Region "メンバー変数"
    ''' <summary>カスタム情報</summary>
    Dim m_CustomInfo As Data.ZaiKsKessanshoResultData

    ''' <summary>行カウンタ</summary>
    Dim m_RowNumber As Integer = 0

    ''' <summary>番号振り区分</summary>
    Dim m_NumberingKbn As String

    ''' <summary>項目名 勘括弧区分</summary>
    Dim m_NameKakkoKbn As String

    ''' <summary>項目名左</summary>
    Dim m_NameL As String

    ''' <summary>項目名右</summary>
    Dim m_NameR As String

    ''' <summary>下線左</summary>
    Dim m_KasenL As String

    ''' <summary>下線右</summary>
    Dim m_KasenR As String

    ''' <summary>配置区分</summary>
    Dim m_HaichiKbn As String

    ''' <summary>項目名　出力位置</summary>
    Dim m_NameOutPutPos As Integer

#End Region

#Region "定数"
    ''' <summary>標準の行間隔</summary>
    Private Const GyoKanLv1 As Single = 0.44
    ''' <summary>最小の行間隔</summary>
    Private Const GyoKanLv2 As Single = 0.29
    ''' <summary>最小２の行間隔</summary>
    Private Const GyoKanLv3 As Single = 0.22
    ''' <summary>最小３の行間隔</summary>
    Private Const GyoKanLv4 As Single = 0.21

    ''' <summary>出力処理区分(損益計算書)</summary>
    Private Const OutputKbnSonneki As Integer = 22
    ''' <summary>出力処理区分(製造原価報告書)</summary>
    Private Const OutputKbnSeizoGenka As Integer = 52

    ''' <summary>
    ''' Opening brackets (Kakko1_x) and closing brackets (Kakko2_x) pair by suffix: bracket kind "1"
    ''' gives 【】, "2" gives 〔〕 and "3" gives （）, as GetMeishoKakkoF and GetMeishoKakkoR pick them.
    ''' </summary>
    Private Const Kakko1_1 As String = "【"
    Private Const Kakko1_2 As String = "〔"
    Private Const Kakko1_3 As String = "（"
    Private Const Kakko2_1 As String = "】"
    Private Const Kakko2_2 As String = "〕"
    Private Const Kakko2_3 As String = "）"
    Private Const MeisyouKakkoKbnZero As String = "0"

#Region "ヘッダー部定数"
    ''' <summary>出力タイトル(「損益計算書」)</summary>
    Private Const OutputTitle As String = "損益計算書"

#End Region

#Region "明細部定数"

#Region "番号振り定数"
    ''' <summary> 番号振り区分(0:出力する)</summary>
    Private Const MidashiNumberingKbn As String = "0"
#End Region

#Region "出力文字数上限"

    ''' <summary>
    ''' 顧問先名のバイト数(34)
    ''' 本定数を超える文字列は幅の広い欄に出力する。
    ''' </summary>
    Private Const KomonsakiNameByte As Byte = 34
#End Region

#Region "下線区分"
    ''' <summary>下線区分(1:一本線)</summary>
    Private Const LineMiddle As String = "1"
    ''' <summary>下線区分(2:二本線)</summary>
    Private Const LineWide As String = "2"
#End Region

#Region "配置区分"
    ''' <summary>配置区分(R:右側出力)</summary>
    Private Const HaichiKbnR As String = "R"
#End Region

    ''' <summary>
    ''' These are Shift_JIS byte limits that split indented names between the short box KamokuNameL2
    ''' (under 21 bytes) and the long box KamokuNameL3 (over 20 bytes). The two tests are
    ''' complements, so exactly one box gets the name. Example: ten full-width characters are 20
    ''' bytes and go to L2, while eleven are 22 bytes and go to L3.
    ''' </summary>
    Private Const KamokumeiByte20 As Integer = 20
    Private Const KamokumeiByte21 As Integer = 21


    Private Const MeishoKakkoKbnZero As String = "0"
    Private Const MeishoKakkoKbnIti As String = "1"
    Private Const MeishoKakkoKbnNi As String = "2"
    Private Const MeishoKakkoKbnSan As String = "3"

    '項目名出力位置
#Region "項目名出力位置定数"
    ''' <summary>
    ''' Output position 0 marks a top-level row, printed in KamokuNameL1; Detail.Format treats every
    ''' other value as an indented row.
    ''' </summary>
    Private Const NameOutPutPosLv0 As Integer = 0
#End Region

#End Region

#End Region

    '----------------------------------------------------------------------
    ' 主な処理 
    '----------------------------------------------------------------------

#Region "読み込み制御"

    ''' <summary>
    ''' レポート開始時
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">データの付帯情報</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    '*****************************         処理         ************************************
        'カスタム情報の取得
        m_CustomInfo = Me.OutputInfo.Customize

        'コメントが[別紙コメント]の場合は出力しない
        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then

            ' The footer comment prints only when comments are not on a separate sheet and the
            ' report is the income statement. In every other case Biko is cleared and the footer
            ' hidden. GetGyoKan applies the same rule when it decides whether to count the footer
            ' height.
            If OutputKbnSonneki = m_CustomInfo.OutputShorikbn Then '出力処理区分が「22」の時にコメントを表示する
                Me.Biko.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui
                ReportFooter.Visible = True

            Else '上記以外の時はコメントを表示しない

                Me.Biko.Value = ""
                ReportFooter.Visible = False

            End If

        Else

            Me.Biko.Value = ""
            ReportFooter.Visible = False

        End If
        '損益計算書か製造原価報告書の個数を求める。
        Dim maxCnt As Integer
        ' maxCnt stays 0 for any processing code other than 22 or 52, so GetGyoKan then lays out
        ' no detail rows.
        If OutputKbnSonneki = m_CustomInfo.OutputShorikbn Then
            maxCnt = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka.Count()
        ElseIf OutputKbnSeizoGenka = m_CustomInfo.OutputShorikbn Then
            maxCnt = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka.Count()
        End If

        '行間の設定
        Dim gyoKan As Single = GetGyoKan(maxCnt)
        'Detail部の高さと配置を設定する
        Me.SetSectionHeightAndArrangement(Me.Detail, gyoKan)

        '積上げ割り付け設定
        Me.JustifyFieldCount = KintouWaritukeCount
        ' One justified field and a 30-character length are assigned before the header and detail
        ' sections are initialized for justification below.
        Me.JustifyLength = KintouWaritukeLength

        '割り付けに必要な情報を初期化
        Me.JustifyFieldInit(Me.ReportHeader)
        ' These are the two sections whose boxes are later passed to JustifyFull: Title in the
        ' header and the four name boxes in the detail.
        Me.JustifyFieldInit(Me.Detail)


    End Sub

    ''' <summary>
    ''' ページ開始時
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">データの付帯情報</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Each event handler's Try/Catch rethrows the exception unchanged and adds no handling.
        Try
            'Detail部
            '項目名
            'この段階ではどちらにバインドするか決まっていないためすべてにバインドしておく
            KamokuNameL1.DataField = "NameL"
            ' Both left name boxes take NameL because the row's target box is only decided in
            ' Detail.Format, which clears every box and reassigns the one that applies.
            KamokuNameL2.DataField = "NameL"
            KamokuNameR.DataField = "NameR"

            '金額

            KingakuL.DataField = "ZandakaL"
            ' Amounts print straight from the bound fields; nothing in this class reformats them.
            KingakuR.DataField = "ZandakaR"

        Catch ex As Exception
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' データフェッチ時
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="eArgs">レポート上で発生するイベントに関連するデータ</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        ' Runs for each record before Detail.Format and caches every value that method needs in
        ' member fields. Both left and right names are read because the placement code is only
        ' applied during formatting.
        Try
            '番号振り
            m_NumberingKbn = NullReplace.NStr(Me.Fields.Item("TitleNumberingKbn").Value)
            '名称左

            'この段階では左右どちらに出力するかが決まっていないかもしれないため
            'すべてをここで抜いておく
            m_NameL = NullReplace.NStr(Me.Fields.Item("NameL").Value)
            m_NameR = NullReplace.NStr(Me.Fields.Item("NameR").Value)

            ' The bracket kind "1" to "3" is later turned into bracket characters by
            ' GetMeishoKakkoF and GetMeishoKakkoR.
            m_NameKakkoKbn = NullReplace.NStr(Me.Fields.Item("NameKakkoKbn").Value)

            ' Underline kinds follow LineMiddle ("1", single line) and LineWide ("2", double
            ' line).
            m_KasenL = NullReplace.NStr(Me.Fields.Item("KasenKbnL").Value)
            m_KasenR = NullReplace.NStr(Me.Fields.Item("KasenKbnR").Value)

            '配置区分
            m_HaichiKbn = NullReplace.NStr(Me.Fields.Item("HaichiKbn").Value)
            '項目名出力位置
            m_NameOutPutPos = NullReplace.NInt(Me.Fields.Item("NameOutPutPos").Value)

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region "ヘッダー部制御"

    ''' <summary>
    ''' ヘッダー部フォーマット
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">データの付帯情報</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format

        Try
            ' The base class formats the header first; this class's own header values are set
            ' afterward.
            Me.ReportHeaderFormat(sender, e)

            '*****************************         処理         ************************************
            If OutputKbnSonneki = m_CustomInfo.OutputShorikbn Then '出力処理区分「22」の場合

                ' Code 22 uses the fixed title, and code 52 uses the heading from the output
                ' style. Any other code leaves Title as designed.
                Title.Value = OutputTitle

            ElseIf OutputKbnSeizoGenka = m_CustomInfo.OutputShorikbn Then
                Title.Value = m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai '見出し

            End If
            ' The title is justified with the False flag, and the minimum font size of 5 is
            ' passed.
            Me.JustifyFull(Title, False, KintouWaritukeMinFontSize, 0.0F, 0.0F)

            ' Client names over 34 Shift_JIS bytes go to the wider KomonsakiName2, and the other
            ' box is blanked so only one prints. Example: 17 full-width characters are 34 bytes
            ' and stay in KomonsakiName, but 18 (36 bytes) move to KomonsakiName2. A null name
            ' counts as 0 bytes and uses the first box.
            If GetByte(m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName) > KomonsakiNameByte Then

                KomonsakiName.Value = ""
                KomonsakiName2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            Else

                KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                KomonsakiName2.Value = ""

            End If

            ' ChangeGannen rewrites a first era year into the 元年 form before the 自 and 至 prefixes
            ' are added.
            FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
            ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)

            ' Unit 0 prints yen and unit 1 prints thousand yen; any other value leaves Tanni
            ' unchanged.
            If m_CustomInfo.KessanshoShiji.KingakuTanni = 0 Then
                Tanni.Value = "（単位：円）"
            ElseIf m_CustomInfo.KessanshoShiji.KingakuTanni = 1 Then
                Tanni.Value = "（単位：千円）"
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region "明細部制御"

    ''' <summary>
    ''' 明細部フォーマット
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">データの付帯情報</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            '*****************************         処理         ************************************

            Me.DetailFormat(sender, e)

            ' Every name and bracket box is blanked first, overriding both the bound NameL/NameR
            ' values and text set for the previous row. Only the boxes chosen below get text
            ' again. The amount bracket boxes stay blank because this method never refills them.
            KamokuNameL1.Value = ""
            KamokuNameL2.Value = ""
            KamokuNameL3.Value = ""
            KamokuNameR.Value = ""
            KamokuNameL1KakkoF.Value = ""
            KamokuNameL1KakkoR.Value = ""
            KamokuNameL2KakkoF.Value = ""
            KamokuNameL2KakkoR.Value = ""
            KamokuNameL3KakkoR.Value = ""
            KamokuNameRKakkoF.Value = ""
            KamokuNameRKakkoR.Value = ""
            KingakuLKakkoF.Value = ""
            KingakuLKakkoR.Value = ""
            KingakuRKakkoF.Value = ""
            KingakuRKakkoR.Value = ""

            '配置区分＝「L」のとき項目名(左)，金額(左)を出力
            If m_HaichiKbn.Equals(HaichiKbnR) = False Then

                '項目名出力位置=[0]の場合は基本レベル１の行です
                If m_NameOutPutPos = NameOutPutPosLv0 Then
                    ' A top-level left row uses the single wide box L1, whatever its length.
                    KamokuNameL1.Value = m_NameL

                    '項目名出力位置=[0]以外の場合は Lv1以下です。
                ElseIf m_NameOutPutPos <> NameOutPutPosLv0 Then
                    ' Indented rows use the byte split described at KamokumeiByte20/21: up to 20
                    ' bytes go to L2 and longer names go to L3.
                    If GetByte(m_NameL) < KamokumeiByte21 Then
                        KamokuNameL2.Value = m_NameL
                    End If

                    '名称バイト数が20バイトを超える場合
                    If GetByte(m_NameL) > KamokumeiByte20 Then
                        KamokuNameL3.Value = m_NameL
                    End If
                End If
            End If

            '配置区分＝「R」のとき項目名(右)，金額(右)を出力
            If m_HaichiKbn.Equals(HaichiKbnR) = True Then
                ' Right placement uses only KamokuNameR; none of the left boxes gets text.
                KamokuNameR.Value = m_NameR
            End If

            ' All four boxes are justified on every row, including the ones left blank above. L2
            ' takes the False flag and the others take True.
            Me.JustifyFull(KamokuNameL1, True, KintouWaritukeMinFontSize, 0.0F, 0.0F)
            Me.JustifyFull(KamokuNameL2, False, KintouWaritukeMinFontSize, 0.0F, 0.0F)
            Me.JustifyFull(KamokuNameL3, True, KintouWaritukeMinFontSize, 0.0F, 0.0F)
            Me.JustifyFull(KamokuNameR, True, KintouWaritukeMinFontSize, 0.0F, 0.0F)


            '項目名出力位置=[0]の場合は基本レベル１の行です
            If m_HaichiKbn.Equals(HaichiKbnR) = False Then
                If m_NameOutPutPos = NameOutPutPosLv0 Then
                    ' Brackets follow the same box choice as the names. Indented rows always put
                    ' the opening bracket in L2KakkoF, and the closing bracket goes to L2KakkoR or
                    ' L3KakkoR by the same byte split. Example: a 22-byte name of kind "2" gets 〔
                    ' in L2KakkoF and 〕 in L3KakkoR.
                    KamokuNameL1KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                    KamokuNameL1KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                ElseIf m_NameOutPutPos <> NameOutPutPosLv0 Then
                    KamokuNameL2KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                    If GetByte(m_NameL) < KamokumeiByte21 Then
                        KamokuNameL2KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)

                    End If
                    If GetByte(m_NameL) > KamokumeiByte20 Then
                        KamokuNameL3KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                    End If
                End If
            End If
            '配置区分＝「R」のとき項目名(右)，金額(右)を出力
            If m_HaichiKbn.Equals(HaichiKbnR) = True Then
                KamokuNameRKakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                KamokuNameRKakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
            End If

            ' Kind "2" shows both left lines and "1" shows only LineL1. Any other value, including
            ' empty, hides both.
            If m_KasenL.Equals(LineWide) Then
                LineL1.Visible = True
                LineL2.Visible = True

            ElseIf m_KasenL.Equals(LineMiddle) Then
                LineL1.Visible = True
                LineL2.Visible = False
            Else
                LineL1.Visible = False
                LineL2.Visible = False
            End If

            ' The right underline lines follow the same rule from KasenKbnR.
            If m_KasenR.Equals(LineWide) Then
                LineR1.Visible = True
                LineR2.Visible = True

            ElseIf m_KasenR.Equals(LineMiddle) Then
                LineR1.Visible = True
                LineR2.Visible = False
            Else
                LineR1.Visible = False
                LineR2.Visible = False
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

#Region "各レベルの行間計算"
#Region "明細部の行間を求める"
    ''' <summary>
    ''' Simulates stacking dataKensu detail rows of the current height under the report header,
    ''' counting pages in rNum, and then adds the footer. If everything fits on one page, the
    ''' spacing depends on how full that page is. If it spills over, the tightest spacing is used
    ''' when the last page holds at most two rows' worth of height; otherwise the current detail
    ''' height is kept.
    ''' </summary>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single
        '該当データが何行必要かを求める
        'それをもとに倍数計算をして行間を求める
        '行間を設定する

        Const R_MARGIN As Single = 0.0001F
        Dim detailHeight As Single
        Dim currentY As Single
        Dim paperWidth As Single = 0.0
        Dim pageHeight As Single
        Dim footerHeight As Single
        Dim rNum As Integer
        Dim loopCnt As Integer
        Dim reportHeaderHeight As Single
        Dim resultGyoKan As Single

        ' A fresh instance of the other report is used only to read its paper, margin and page
        ' header/footer sizes. The usable height is computed from its paper width minus those
        ' sizes.
        Dim tmpOutputStyle As New ZaiKsKessanshoOutputEdit
        '出力用紙幅取得
        paperWidth = tmpOutputStyle.PageSettings.PaperWidth

        '出力できる行数を求めるためにページで使えるスペースを求める
        pageHeight = paperWidth _
                    - tmpOutputStyle.Sections("PageHeader").Height _
                    - tmpOutputStyle.Sections("PageFooter").Height _
                    - tmpOutputStyle.PageSettings.Margins.Top _
                    - tmpOutputStyle.PageSettings.Margins.Bottom

        'ここまでは現在の行間でのDetailSectionの高さ。
        detailHeight = Me.Detail.Height + R_MARGIN
        '固定高さの部分ヘッダーレポートのみ。
        reportHeaderHeight = Me.ReportHeader.Height
        '固定高の部分：フッター。
        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = True Then
            '「別紙コメント」設定

            footerHeight = 0.0
        Else
            '出力処理区分が「22」ならフッターの高さを加える
            If OutputKbnSonneki = m_CustomInfo.OutputShorikbn Then
                ' Footer height is counted under the same rule ReportStart uses to show the
                ' footer; otherwise it is 0.
                footerHeight = Me.ReportFooter.Height
                'それ以外はフッターを出力しない
            Else
                footerHeight = 0.0
            End If


        End If

        '最初の行数を設定
        rNum = 1
        currentY = reportHeaderHeight
        ' When dataKensu is 0 the loop is skipped, so only the header and footer are measured.
        For loopCnt = 1 To dataKensu

            ' On overflow a new page begins, and currentY restarts at one row's height with no
            ' report header, since the header is counted only on the first page.
            If pageHeight < (currentY + detailHeight) Then
                rNum = rNum + 1
                currentY = 0.0

                currentY = currentY + detailHeight
            Else
                currentY = currentY + detailHeight

            End If

        Next
        'フッター部の高さ分の改行を考える。
        If pageHeight < (currentY + footerHeight) Then
            rNum = rNum + 1
            currentY = 0.0
            currentY = currentY + footerHeight
        Else
            currentY = currentY + footerHeight
        End If

        ' kijyunY is the height of rows plus footer, excluding the header. If it is at most 45% of
        ' the space below the header, GyoKanLv1 is used; at most 70% gives GyoKanLv2; otherwise
        ' the current height is kept. Example: with 9 units below the header, 3.5 gives 0.44, 5.0
        ' gives 0.29 and 7.0 keeps detailHeight.
        If rNum = 1 Then
            Dim kijyunY As Single
            kijyunY = currentY - reportHeaderHeight
            If kijyunY <= (pageHeight - reportHeaderHeight) * 0.45 Then

                resultGyoKan = Me.GyoKanLv1
            ElseIf kijyunY <= (pageHeight - reportHeaderHeight) * 0.7 Then
                resultGyoKan = Me.GyoKanLv2
            Else
                resultGyoKan = detailHeight
            End If
        ElseIf rNum > 1 Then
            ' Example: with detailHeight 0.3, a last page filled to 0.5 is within 0.6, so
            ' GyoKanLv4 (0.21) is chosen; 0.9 keeps 0.3. A page count of 0 cannot occur because
            ' rNum starts at 1.
            If currentY <= detailHeight * 2 Then
                resultGyoKan = Me.GyoKanLv4
            Else
                resultGyoKan = detailHeight
            End If
        End If

        ' ReportStart passes this value to SetSectionHeightAndArrangement for the Detail section.
        Return resultGyoKan


    End Function

#End Region

#End Region

#Region "判別関数群"

    ''' <summary>
    ''' Replaces every " 1年" (a space, a single digit one, then 年) with 元年, dropping the space. "
    ''' 11年" does not match, because the character before "1年" there is a digit rather than a space.
    ''' </summary>
    Private Function ChangeGannen(ByVal text As String) As String

        text = text.Replace(" 1年", "元年")

        Return text

    End Function
#End Region

#Region "GetByte( ByVal stTarget As String ) As Integer 文字列の バイト数を戻す"

    ''' <summary>
    ''' 文字列の バイト数を戻す
    ''' </summary>
    ''' <param name="stTarget">stTarget　対象Byte数を求める文字列</param>
    ''' <returns>Byte数</returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer
        ' Counts bytes in Shift_JIS, so full-width Japanese characters count 2 and ASCII counts 1;
        ' Nothing returns 0. All name-width limits in this class are measured this way.
        Return If(stTarget Is Nothing, 0, System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget))
    End Function

#End Region

#Region "GetMeishoKakkoF( ByVal meishoKakkoKbn As String) As String 括弧前コードを返す"

    ''' <summary>
    ''' 括弧前コードを返す
    ''' </summary>
    ''' <param name="MeishoKakkoKbn">名称 括弧区分</param>
    ''' <returns>括弧前コード</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String

        Dim kakkoF As String

        ' Bracket kinds "1", "2" and "3" map to opening brackets. Any other value, such as "0",
        ' leaves kakkoF unassigned, so Nothing is returned.
        If meishoKakkoKbn.Equals("1") Then
            ''勘括弧区分=[1:【】]の場合

            kakkoF = Kakko1_1
        ElseIf meishoKakkoKbn.Equals("2") Then
            ''勘括弧区分=[2:〔〕]の場合

            kakkoF = Kakko1_2
        ElseIf meishoKakkoKbn.Equals("3") Then
            ''勘括弧区分=[3:（）]の場合

            kakkoF = Kakko1_3
        End If

        Return kakkoF

    End Function

#End Region
#Region " Private Function GetMeishoKakkoR( ByVal meishoKakkoKbn As String) As String 括弧後コードを返す"
    ''' <summary>
    ''' 括弧後コードを返す
    ''' </summary>
    ''' <param name="MeishoKakkoKbn">名称 括弧区分</param>
    ''' <returns>括弧後コード</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String

        Dim kakkoR As String


        ' The same mapping gives the closing bracket that matches GetMeishoKakkoF; other kinds
        ' also return Nothing.
        If meishoKakkoKbn.Equals("1") Then
            ''勘括弧区分=[1:【】]の場合

            kakkoR = Kakko2_1
        ElseIf meishoKakkoKbn.Equals("2") Then
            ''勘括弧区分=[2:〔〕]の場合

            kakkoR = Kakko2_2
        ElseIf meishoKakkoKbn.Equals("3") Then
            ''勘括弧区分=[3:（）]の場合

            kakkoR = Kakko2_3

        End If

        Return kakkoR

    End Function

#End Region

#Region "レポートサイズ変更用式群"
    Public ReadOnly Property MyReportDetailHeight As Single
        Get
            ' Returns the Detail section's current height to callers outside the class.
            Return Detail.Height
        End Get

    End Property


#End Region


End Class
