' Formats a nested report that lists detail rows with previous balance, debit, credit and current
' balance columns, plus a ratio column. ReportStart copies spacing, row limits, column options and
' flags from the parent and grandparent reports and fixes the column layout once. PageStart sets
' the row budget for each page. The two group header handlers and Detail_Format share the index
' dataRowCount into the data-source array and a running rowCount, which decide where closing lines
' and page resets fall. After the last data row, FetchData and Detail_Format can work together to
' add blank padding rows, optionally drawn as an empty frame.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDCssLib
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.0")> _
Public Class ZaiGtKanjoshikiShisanhyoOutputEditSub
    Inherits ZaiFwAREditBase

#Region "定数定義"

    ''' <summary>空白行数</summary>
    Const BlankRow As Integer = 1
    ''' <summary>
    ''' Detail section heights for large, medium and small row spacing; ReportStart picks one and
    ''' every Detail_Format applies it.
    ''' </summary>
    Const GyokanSizeS As Single = 0.18!
    Const GyokanSizeM As Single = 0.27!
    Const GyokanSizeL As Single = 0.36!
    ''' <summary>
    ''' Extra height added to GroupHeader1 on top of its designer height, only while medium spacing
    ''' is in effect.
    ''' </summary>
    Const GyokanSizeMisHederAjust As Single = 0.09!

#End Region

#Region "変数宣言"
    ''' <summary>
    ''' Spacing code copied from the top-level report; "1", "2" or "3" select the same spacing as
    ''' the matching ShisanhyoGyokanKbn value.
    ''' </summary>
    Private gyokanAutoSize As String
#End Region

#Region "プライベート変数宣言"
    Private reportIndex As Integer
    ''' <summary>
    ''' Index of the array row being formatted. Detail_Format advances it and wraps it to zero after
    ''' the last row. The group header handlers read the row at this index to choose their layout.
    ''' </summary>
    Private dataRowCount As Integer                         'データ行数
    Private customInfo As Data.ZaiGtShisanhyoHakushiOutputResultData    '固定情報
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    Private shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
    Private shisanhyoHakushiMeisaiRow() As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
    Private colorList() As ZaiCategoryColorData
    ''' <summary>
    ''' Row budget for the current page, rebuilt from the base limits in every PageStart so the
    ''' breakdown header rows added there never accumulate across pages.
    ''' </summary>
    Private maxRow As Integer
    Private maxRowMSoneki As Integer
    ''' <summary>
    ''' Rows used on the current page: each detail row counts one and each group header counts
    ''' groupHeaderRow or pLGroupHeaderRow. It is reset to zero wherever the budget is judged full.
    ''' </summary>
    Private rowCount As Integer
    Private isPage1And2 As Boolean
    '101 上部科目合計名:規定行数描画用フラグ start
    Private uchiwakeFlag As Boolean
    Private pageStartFlag As Boolean
    Private subLenL As Integer
    Private subLenR As Integer
    Private subLen As Integer
    Private nextPageFlag As Boolean
    '101 上部科目合計名:規定行数描画用フラグ end
    Private gyokanSize As Single
    Private maxRowS As Integer     '1行
    Private maxRowM As Integer     '2行
    Private maxRowL As Integer     '3行
    ''' <summary>
    ''' Extra rows added to maxRow on every page while outputUchiwakeFlg is set.
    ''' </summary>
    Private uchiwakePageHeaderRow As Integer
    Private outputUchiwakeFlg As Boolean = False
    ''' <summary>
    ''' While False, FetchData keeps the report from ending so padding rows follow the data.
    ''' Detail_Format clears it after the last data row when blankOutputKbn is set, and sets it
    ''' again once padding is complete.
    ''' </summary>
    Private reportEndKbn As Boolean = True
    Private blankOutputKbn As Boolean = False
    ''' <summary>
    ''' Set by FetchData once padding starts; it is not cleared again in this class, so every later
    ''' detail is drawn as padding.
    ''' </summary>
    Private blankRowKbn As Boolean = False
    ''' <summary>
    ''' When set, padding rows are drawn as an empty frame blankWakuRowCount rows tall, and
    ''' wakuCount counts the frame rows drawn so far.
    ''' </summary>
    Private blankWakuOutputKbn As Boolean
    Private blankWakuRowCount As Integer
    Private wakuCount As Integer
    ''' <summary>
    ''' Row units charged per GroupHeader1; pLGroupHeaderRow is the smaller charge used for HyoKbn 3
    ''' or 4 rows outside the breakdown layout.
    ''' </summary>
    Private groupHeaderRow As Integer
    Private pLGroupHeaderRow As Integer
    Private outputKoseihi As Boolean = True
    Private outputKamokuCode As Boolean = True
    ''' <summary>
    ''' Counts formats of the UchiwakeNumber 10 title header while seizoGenkaInSoneki holds; from
    ''' the second format on, the header is given zero height.
    ''' </summary>
    Private seizoGenkaPageSu As Integer
    Private seizoGenkaInSoneki As Boolean = True
#End Region

    ''' <summary>製造原価を損益に含めて表示するかフラグ</summary>
    Private seizouGenkaInSonekiFlg As Boolean


    ''' <summary>
    ''' Set per page in PageStart when medium spacing applies; GroupHeader1_Format only resizes the
    ''' header when it is True.
    ''' </summary>
    Private gyokanJidoMiddleSize As Boolean = False

    ''' <summary>GroupHeader1 height as laid out in the designer.</summary>
    Private groupHeader1BaseHeight As Single

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Taken right after the designer layout is built, so GroupHeader1_Format can restore this
        ' height before adding the medium-spacing adjustment, keeping repeated formats from
        ' growing the header.
        groupHeader1BaseHeight = Me.GroupHeader1.Height

        '起票組織分類の指定
        Category = ZaiFwConst.Category.Kanjoshiki
    End Sub

#Region "レポートイベント"
    ''' <summary>
    ''' R_ReportStartイベント
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSub_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '会計用色情報定義ファイルの色情報リストを取得
        colorList = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.Kanjoshiki))

        'JustifyFieldに値が存在しない場合、デフォルト設定を行う
        If Me.JustifyFieldCount = 0 Then
            '最大行数4として確定数、端数数をそれぞれ１ずつ設定。行長は16バイト。
            Me.JustifyFieldCount = 2
            Me.JustifyLength = 16
            '定義を初期化
            Me.JustifyFieldInit(Me.Detail)
        End If


        IsKougoColorPrint = False

        ' Frame state is reset on every run. Only the R parent overwrites blankWakuOutputKbn
        ' below, so under the L parent padding is never framed.
        blankWakuOutputKbn = False
        wakuCount = 0

        ' The report must sit exactly two levels below ZaiGtKanjoshikiShisanhyoOutputEdit; CType
        ' throws an invalid cast exception if it is hosted any other way.
        Dim objectEditReport As ZaiGtKanjoshikiShisanhyoOutputEdit = CType(Me.ParentReport.ParentReport, ZaiGtKanjoshikiShisanhyoOutputEdit)
        seizouGenkaInSonekiFlg = objectEditReport.seizouGenkaInSonekiFlg
        gyokanAutoSize = objectEditReport.gyokanAutoSize


        '表示順固定フラグの設定
        If "ZaiGtKanjoshikiShisanhyoOutputEditSubR" = Me.ParentReport.GetType().Name Then
            Dim objectEditSubR As ZaiGtKanjoshikiShisanhyoOutputEditSubR = CType(Me.ParentReport, ZaiGtKanjoshikiShisanhyoOutputEditSubR)
            '101 上部科目合計名:規定行数描画用フラグ start
            uchiwakeFlag = objectEditSubR.uchiwakeFlag
            pageStartFlag = objectEditSubR.pageStartFlag
            '101 上部科目合計名:規定行数描画用フラグ end

            blankOutputKbn = objectEditSubR.blankOutputKbn
            blankWakuOutputKbn = objectEditSubR.blankWakuOutputKbn

        ElseIf "ZaiGtKanjoshikiShisanhyoOutputEditSubL" = Me.ParentReport.GetType().Name Then
            Dim objectEditSubL As ZaiGtKanjoshikiShisanhyoOutputEditSubL = CType(Me.ParentReport, ZaiGtKanjoshikiShisanhyoOutputEditSubL)
            '101 上部科目合計名:規定行数描画用フラグ start
            uchiwakeFlag = objectEditSubL.uchiwakeFlag
            pageStartFlag = objectEditSubL.pageStartFlag
            '101 上部科目合計名:規定行数描画用フラグ end

            blankOutputKbn = objectEditSubL.blankOutputKbn
        End If

        '親帳票から値を取得
        objectEditReport = CType(Me.ParentReport.ParentReport, ZaiGtKanjoshikiShisanhyoOutputEdit)
        customInfo = objectEditReport.customInfo
        ' Only the first style row is read, so the style table must hold at least one row.
        outputStyleRow = customInfo.OutputStyleDs.M_ZaiOutputStyle(0)
        subLenL = objectEditReport.uSumLenL
        subLenR = objectEditReport.uSumLenR
        maxRowS = objectEditReport.maxRowS
        maxRowM = objectEditReport.maxRowM
        maxRowL = objectEditReport.maxRowL
        maxRowMSoneki = objectEditReport.maxRowMSoneki
        uchiwakePageHeaderRow = objectEditReport.uchiwakePageHeaderRow
        outputUchiwakeFlg = objectEditReport.outputUchiwakeFlg
        blankWakuRowCount = objectEditReport.blankWakuRowCount

        shisanhyoHakushiHeaderRow = objectEditReport.shisanhyoHakushiHeaderRow

        reportIndex = objectEditReport.reportIndex

        ' The checks run in order, and a "1" in either source wins. For example, style "3" with
        ' auto "1" takes the first branch: spacing L, header 2 rows, profit-and-loss header 1 row.
        ' Smaller spacing charges more rows for the same header because each row is shorter. If
        ' neither source holds "1", "2" or "3", none of the three fields is assigned here.
        If outputStyleRow.ShisanhyoGyokanKbn = "1" OrElse gyokanAutoSize = "1" Then
            gyokanSize = GyokanSizeL
            groupHeaderRow = 2
            pLGroupHeaderRow = 1
        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "2" OrElse gyokanAutoSize = "2" Then
            gyokanSize = GyokanSizeM
            groupHeaderRow = 3
            pLGroupHeaderRow = 1
        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "3" OrElse gyokanAutoSize = "3" Then
            gyokanSize = GyokanSizeS
            groupHeaderRow = 4
            pLGroupHeaderRow = 2

        End If

        ' The data source must be this array type; Detail_Format reads amounts, line and shading
        ' codes straight from it by dataRowCount.
        shisanhyoHakushiMeisaiRow = CType(Me.DataSource, CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow())
        reportEndKbn = True
        blankRowKbn = False

        ' Columns 2 and 7 are hidden when the code column or the ratio column is off, and the
        ' remaining widths are spread out. In each branch the visible widths add to 6.211, for
        ' example 0.355+1.611+1.317+1.317+1.611, so the table keeps its total width. With both
        ' columns on, the designer widths stay.
        If outputStyleRow.KamokuCodeOutputKbn = True Then

            If outputStyleRow.KoseihiOutputKbn = False Then
                Me.ColumnVisible(7, False)
                outputKoseihi = False
                Me.ColumnWidth(2, 0.355)
                Me.ColumnWidth(3, 1.611)
                Me.ColumnWidth(4, 1.317)
                Me.ColumnWidth(5, 1.317)
                Me.ColumnWidth(6, 1.611)
            End If
        ElseIf outputStyleRow.KoseihiOutputKbn = True Then
            Me.ColumnVisible(2, False)
            outputKamokuCode = False
            Me.ColumnWidth(3, 1.542)
            Me.ColumnWidth(4, 1.249)
            Me.ColumnWidth(5, 1.248)
            Me.ColumnWidth(6, 1.543)
            Me.ColumnWidth(7, 0.629)
        Else
            Me.ColumnVisible(2, False)
            Me.ColumnVisible(7, False)
            outputKoseihi = False
            outputKamokuCode = False
            Me.ColumnWidth(3, 1.7)
            Me.ColumnWidth(4, 1.406)
            Me.ColumnWidth(5, 1.405)
            Me.ColumnWidth(6, 1.7)
        End If

        ' Reset per run so the collapse of the repeated title header starts afresh.
        seizoGenkaPageSu = 0
        seizoGenkaInSoneki = True
        ' Both headers repeat on every page and are kept from splitting across pages, which is why
        ' rowCount charges their full row cost at once.
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage

        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader2.KeepTogether = True

    End Sub

    ''' <summary>
    ''' Picks the page's row budget from the same spacing precedence as ReportStart. Medium spacing
    ''' uses a separate limit when the first array row has HyoKbn 3 or 4, so the data source must
    ''' not be empty then.
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSub_PageStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageStart
        gyokanJidoMiddleSize = False

        If outputStyleRow.ShisanhyoGyokanKbn = "1" OrElse gyokanAutoSize = "1" Then
            maxRow = maxRowL
        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "2" OrElse gyokanAutoSize = "2" Then
            maxRow = maxRowM
            gyokanJidoMiddleSize = True

            If shisanhyoHakushiMeisaiRow(0).HyoKbn = 3 OrElse shisanhyoHakushiMeisaiRow(0).HyoKbn = 4 Then
                maxRow = maxRowMSoneki
            End If

        ElseIf outputStyleRow.ShisanhyoGyokanKbn = "3" OrElse gyokanAutoSize = "3" Then
            maxRow = maxRowS
        End If


        ' For example, maxRowM 40 with uchiwakePageHeaderRow 2 gives a budget of 42 for that page.
        If outputUchiwakeFlg = True Then
            maxRow = maxRow + uchiwakePageHeaderRow
        End If

    End Sub
#End Region

#Region "グループヘッダー"
    ''' <summary>
    ''' GroupHeader1_Formatイベント
    ''' </summary>
    ''' <remarks>グループ単位の出力を開始するタイミングで発生します。</remarks>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        ' Sizes GroupHeader1 for the current row, starts a new page count when the header would
        ' not fit, chooses which title and rule lines show, and charges the header's row cost to
        ' rowCount.
        Dim groupHeader1ForPage As Single
        Dim groupHeader1Soneki As Single

        ' Restores the designer height first, so an adjustment made on an earlier format is not
        ' added twice.
        If gyokanJidoMiddleSize = True Then
            SetSectionHeightAndArrangement(Me.GroupHeader1, groupHeader1BaseHeight)
        End If

        ' Under medium spacing, the header grows by the adjustment for rows whose HyoKbn is not 3
        ' or 4, and also in breakdown mode.
        If gyokanJidoMiddleSize = True AndAlso shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn <> 3 _
            AndAlso shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn <> 4 Then

            groupHeader1ForPage = GroupHeader1.Height + GyokanSizeMisHederAjust
            SetSectionHeightAndArrangement(Me.GroupHeader1, groupHeader1ForPage)

        ElseIf gyokanJidoMiddleSize = True AndAlso uchiwakeFlag = True Then

            groupHeader1Soneki = GroupHeader1.Height + GyokanSizeMisHederAjust
            SetSectionHeightAndArrangement(Me.GroupHeader1, groupHeader1Soneki)

        End If

        ' The top rule is moved back to its base position on every format, and the secondary top
        ' rule is always hidden.
        Me.Line1_c1_h.Location = New System.Drawing.PointF(0, 0.009)
        Me.Line2_c1_u_h.Visible = False

        If shisanhyoHakushiMeisaiRow.Length = 0 Then
            Me.GroupHeader1.Visible = False
        Else

            ' A header normally counts as half of groupHeaderRow, rounded up: 3 gives 2, 4 gives 2
            ' and 2 gives 1.
            Dim tempRowCount As Integer = CInt(Global.Jalnorex.Ixvorio.Framework.Library.Math.RoundUp(groupHeaderRow / 2, 0))

            ' HyoKbn 4 with UchiwakeNumber 10 keeps the rounded half. Other HyoKbn 3 or 4 rows
            ' outside breakdown mode use the smaller pLGroupHeaderRow.
            If uchiwakeFlag = False AndAlso shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 4 AndAlso shisanhyoHakushiMeisaiRow(dataRowCount).UchiwakeNumber = 10 Then

            ElseIf uchiwakeFlag = False AndAlso (shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 3 OrElse shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 4) Then
                '製造原価なし損益の場合の処理
                tempRowCount = pLGroupHeaderRow
            End If


            ' For example, maxRow 40, rowCount 39 and a cost of 2 gives 41, which exceeds the
            ' budget, so counting restarts as if the header opens a new page.
            If maxRow < rowCount + tempRowCount Then
                rowCount = 0
            End If

            Me.GroupHeader1.Visible = True

            ' Title layout for breakdown mode and for the HyoKbn 4 UchiwakeNumber 10 section: the
            ' title lines replace the plain header rules.
            If uchiwakeFlag = True OrElse (shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 4 AndAlso shisanhyoHakushiMeisaiRow(dataRowCount).UchiwakeNumber = 10) Then
                If shisanhyoHakushiMeisaiRow(dataRowCount).UchiwakeNumber = 10 Then

                    If gyokanJidoMiddleSize = True AndAlso seizouGenkaInSonekiFlg = True Then

                        ' This adds to the current height, so it stacks on any adjustment already
                        ' applied above.
                        groupHeader1Soneki = GroupHeader1.Height + GyokanSizeMisHederAjust
                        SetSectionHeightAndArrangement(Me.GroupHeader1, groupHeader1Soneki)

                    End If

                    Me.SubTitle_c1.Location = New System.Drawing.PointF(Me.SubTitle_c1.Location.X, Me.SubTitle_c1.Location.Y - 0.03!)

                    Call TextAutoReduction(Me.SubTitle_c1, 18, 14)

                    Me.LineTitle1_c1.Visible = True
                    Me.LineTitle2_c1.Visible = True
                    Me.Line1_c1_h.Visible = False
                    Me.Line10_c1.Visible = False
                    Me.Line17_c1.Visible = False

                    ' The title header charges the full groupHeaderRow, not the half estimated for
                    ' the fit check.
                    rowCount = rowCount + groupHeaderRow

                    ' When the title header formats while the index is still on the first row, the
                    ' zero-height collapse below stays off for the rest of the run.
                    If dataRowCount = 0 Then
                        seizoGenkaInSoneki = False
                    End If

                    If seizoGenkaInSoneki = True Then
                        ' The header prints at full height the first time only; every later repeat
                        ' has zero height but still charges rows.
                        If 0 < seizoGenkaPageSu Then
                            Me.GroupHeader1.Height = 0
                        End If
                        seizoGenkaPageSu = seizoGenkaPageSu + 1
                    End If

                Else
                    ' Other breakdown headers show no title lines and no header rules.
                    Me.LineTitle1_c1.Visible = False
                    Me.LineTitle2_c1.Visible = False
                    Me.Line1_c1_h.Visible = False
                    Me.Line10_c1.Visible = False
                    Me.Line17_c1.Visible = False
                    rowCount = rowCount + groupHeaderRow
                End If
            ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 1 Then
                ' HyoKbn 1 shows the plain header rules without title lines.
                Me.LineTitle1_c1.Visible = False
                Me.LineTitle2_c1.Visible = False
                Me.Line1_c1_h.Visible = True
                Me.Line10_c1.Visible = True
                Me.Line17_c1.Visible = True
                rowCount = rowCount + groupHeaderRow
            ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 2 Then
                If shisanhyoHakushiMeisaiRow(dataRowCount).FusaiJunshisanKbn = 1 Then

                    Me.LineTitle1_c1.Visible = False
                    Me.LineTitle2_c1.Visible = False
                    Me.Line1_c1_h.Visible = True
                    Me.Line10_c1.Visible = True
                    Me.Line17_c1.Visible = True

                    rowCount = rowCount + groupHeaderRow

                ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).FusaiJunshisanKbn = 2 Then

                    Me.LineTitle1_c1.Visible = False
                    Me.LineTitle2_c1.Visible = False

                    ' For FusaiJunshisanKbn 2 the top rule is drawn only at the top of a page or
                    ' when the header is repeated at a page start. Otherwise it would double the
                    ' line closing the section above.
                    If rowCount = 0 OrElse DirectCast(sender, GroupHeader).IsRepeating = True Then
                        Me.Line1_c1_h.Visible = True
                    Else
                        Me.Line1_c1_h.Visible = False
                    End If

                    Me.Line10_c1.Visible = True
                    Me.Line17_c1.Visible = True

                    rowCount = rowCount + groupHeaderRow

                End If

            ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 3 OrElse shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 4 Then

                ' HyoKbn 3 or 4 outside the title case has zero height and charges only
                ' pLGroupHeaderRow. Rows of any other HyoKbn charge nothing.
                Me.GroupHeader1.Height = 0
                Me.Line1_c1_h.Visible = True
                Me.Line10_c1.Visible = True
                Me.Line17_c1.Visible = True

                rowCount = rowCount + pLGroupHeaderRow

            End If

            ' A header that fills the budget exactly also restarts the count.
            If maxRow <= rowCount Then
                rowCount = 0

            End If

        End If


    End Sub

    ''' <summary>
    ''' GroupHeader2_Formatイベント
    ''' </summary>
    ''' <remarks>グループ単位の出力を開始するタイミングで発生します。</remarks>
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

        ' The top rule of the second header is reset to its base position on every format.
        Me.Line30_c1_h.Location = New System.Drawing.PointF(0, 0.009)

        If shisanhyoHakushiMeisaiRow.Length = 0 Then
            Me.GroupHeader2.Visible = False
        Else

            Me.GroupHeader2.Visible = True

            ' The ratio heading switches between composition ratio and sales ratio by HyoKbn; for
            ' any other HyoKbn the label keeps its previous text.
            If (shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 1 OrElse shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 2) Then

                Me.KoseihiTitle_c3.Value = "構成比"
            ElseIf (shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 3 OrElse shisanhyoHakushiMeisaiRow(dataRowCount).HyoKbn = 4) Then

                Me.KoseihiTitle_c3.Value = "売上比"
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' DataInitializeイベント
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSub_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Binds the text boxes to the array row's fields; several of these are overwritten with
        ' row values in Detail_Format.
        DirectCast(Me.Kakko1, TextBox).DataField = "MeishoKakkoHidari"
        DirectCast(Me.KamokuName, TextBox).DataField = "KamokuName"
        DirectCast(Me.HojoName, TextBox).DataField = "HojoName"
        DirectCast(Me.Kakko2, TextBox).DataField = "MeishoKakkoMigi"

        DirectCast(Me.KamokuCode, TextBox).DataField = "KamokuCode"
        DirectCast(Me.ZenZandaka, TextBox).DataField = "ZengetsuZandaka"
        DirectCast(Me.KariKingaku, TextBox).DataField = "KarikataHasseiGaku"
        DirectCast(Me.KashiKingaku, TextBox).DataField = "KashikataHasseiGaku"
        DirectCast(Me.Zandaka, TextBox).DataField = "TogetsuZandaka"

        ' Both group headers group on TitleName, so a new group and header begin whenever the
        ' title changes between rows.
        DirectCast(Me.GroupHeader1, GroupHeader).DataField = "TitleName"
        DirectCast(Me.GroupHeader2, GroupHeader).DataField = "TitleName"
        DirectCast(Me.SubTitle_c1, TextBox).DataField = "TitleName"

    End Sub

    ''' <summary>
    ''' FetchDataイベント
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Forces another record after the data runs out, and marks that record as padding. Once
        ' reportEndKbn is True again, EOF is left to the engine and the report ends.
        If Not reportEndKbn Then
            eArgs.EOF = False
            blankRowKbn = True
        End If
    End Sub

#Region "明細"
    ''' <summary>
    ''' Detail_Formatイベント
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The base class handling runs before any of this row's own formatting.
        Call DetailFormat(sender, e)

        ' Resets every control's visibility for this row, so hiding done for the previous row does
        ' not carry over. It must run before the per-row hiding below.
        SetBlankRowFormat(blankRowKbn)

        ' Every detail, including blank and padding rows, uses one row of the page budget.
        rowCount = rowCount + 1

        ' Rows whose UchiwakeHyodai is the blank-row marker print as empty space and advance the
        ' index. They skip the page-end check and the closing-line logic.
        If shisanhyoHakushiMeisaiRow(dataRowCount).UchiwakeHyodai = "空白行" Then

            Call SetBlankRowMeisaiFormat()

            dataRowCount = dataRowCount + 1


            SetSectionHeightAndArrangement(Me.Detail, gyokanSize)

            Exit Sub

        End If

        ' Padding ends after one row when no frame is wanted, or after blankWakuRowCount rows when
        ' it is. For example, a count of 3 ends on the third padding row.
        If blankRowKbn Then

            If (blankWakuOutputKbn = False) OrElse (blankWakuRowCount = wakuCount) Then
                reportEndKbn = True
            End If

            SetSectionHeightAndArrangement(Me.Detail, gyokanSize)

            Exit Sub
        End If

        Call JustifyFull(Me.KamokuName, True, 5, 0, 0)
        Call JustifyFull(Me.HojoName, True, 5, 0, 0)

        If shisanhyoHakushiMeisaiRow.Length = 0 Then
            Me.Detail.Visible = False
        Else
            Me.Detail.Visible = True

            If dataRowCount < shisanhyoHakushiMeisaiRow.Length Then

                ' GyoKbn "0" and "2" hide the parentheses and the sub-account hyphen, while "1"
                ' prefixes the code with a space and wraps each amount in parentheses. Other
                ' values leave the visibility set by SetBlankRowFormat.
                If shisanhyoHakushiMeisaiRow(dataRowCount).GyoKbn.Equals("0") OrElse shisanhyoHakushiMeisaiRow(dataRowCount).GyoKbn.Equals("2") Then

                    '合計行、集計行、構成比行の場合

                    Me.lblHojoHaihun.Visible = False
                    Me.ZenZandakaKakko1.Visible = False
                    Me.ZenZandakaKakko2.Visible = False
                    Me.KariKingakuKakko1.Visible = False
                    Me.KariKingakuKakko2.Visible = False
                    Me.KashiKingakuKakko1.Visible = False
                    Me.KashiKingakuKakko2.Visible = False
                    Me.ZandakaKakko1.Visible = False
                    Me.ZandakaKakko2.Visible = False


                ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).GyoKbn.Equals("1") Then
                    '明細行の場合
                    DirectCast(Me.KamokuCode, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = " " & shisanhyoHakushiMeisaiRow(dataRowCount).KamokuCode

                    Me.lblHojoHaihun.Visible = True
                    Me.ZenZandakaKakko1.Visible = True
                    DirectCast(Me.ZenZandakaKakko1, TextBox).Value = "("
                    Me.ZenZandakaKakko2.Visible = True
                    DirectCast(Me.ZenZandakaKakko2, TextBox).Value = ")"

                    Me.KariKingakuKakko1.Visible = True
                    DirectCast(Me.KariKingakuKakko1, TextBox).Value = "("

                    Me.KariKingakuKakko2.Visible = True
                    DirectCast(Me.KariKingakuKakko2, TextBox).Value = ")"

                    Me.KashiKingakuKakko1.Visible = True
                    DirectCast(Me.KashiKingakuKakko1, TextBox).Value = "("

                    Me.KashiKingakuKakko2.Visible = True
                    DirectCast(Me.KashiKingakuKakko2, TextBox).Value = ")"

                    Me.ZandakaKakko1.Visible = True
                    DirectCast(Me.ZandakaKakko1, TextBox).Value = "("


                    Me.ZandakaKakko2.Visible = True
                    DirectCast(Me.ZandakaKakko2, TextBox).Value = ")"
                End If


                ' Under .NET numeric format rules, the pattern ending in 0 prints a zero balance
                ' as "0", while the all-# pattern leaves it blank. Debit and credit always use the
                ' blank form.
                If shisanhyoHakushiHeaderRow.ChohyoKbn = 0 Then
                    '5.3 0円表示等のエラー対応
                    DirectCast(Me.ZenZandaka, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,##0")

                ElseIf shisanhyoHakushiHeaderRow.ChohyoKbn = 1 Then
                    DirectCast(Me.ZenZandaka, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,###")

                End If

                DirectCast(Me.KariKingaku, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,###")
                DirectCast(Me.KashiKingaku, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,###")
                If shisanhyoHakushiHeaderRow.ChohyoKbn = 0 Then
                    '5.3 0円表示等のエラー対応
                    DirectCast(Me.Zandaka, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,##0")

                ElseIf shisanhyoHakushiHeaderRow.ChohyoKbn = 1 Then
                    DirectCast(Me.Zandaka, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####,###,###,###")

                End If

                ' Amounts are set from the array row directly, on top of the field binding.
                Me.ZenZandaka.Value = shisanhyoHakushiMeisaiRow(dataRowCount).ZengetsuZandaka
                Me.KariKingaku.Value = shisanhyoHakushiMeisaiRow(dataRowCount).KarikataHasseiGaku
                Me.KashiKingaku.Value = shisanhyoHakushiMeisaiRow(dataRowCount).KashikataHasseiGaku
                Me.Zandaka.Value = shisanhyoHakushiMeisaiRow(dataRowCount).TogetsuZandaka

                ' A nonzero ratio shows two decimals; a zero ratio uses the all-# pattern and so
                ' prints blank.
                If shisanhyoHakushiMeisaiRow(dataRowCount).Koseihi <> 0 Then
                    DirectCast(Me.Koseihi, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("###0.00")

                Else
                    DirectCast(Me.Koseihi, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).OutputFormat = GetOutputFormat("####.##")
                End If

                ' Negative ratios print as dashes unless ShisanhyoRedKouseihiKbn is set, in which
                ' case the value itself is shown.
                If outputKoseihi = True Then
                    If Decimal.Zero <= shisanhyoHakushiMeisaiRow(dataRowCount).Koseihi Then
                        Me.Koseihi.Value = shisanhyoHakushiMeisaiRow(dataRowCount).Koseihi
                    ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = False Then
                        Me.Koseihi.Value = "------"
                    ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = True Then
                        Me.Koseihi.Value = shisanhyoHakushiMeisaiRow(dataRowCount).Koseihi
                    End If
                Else
                    Me.Koseihi.Visible = False
                End If

                ' The rule under a row is the heavier of its own code and the next row's; the
                ' raised code is written back into the array. For example, 0 followed by 2 gives a
                ' double line. The last row always closes with a double line.
                If dataRowCount < shisanhyoHakushiMeisaiRow.Length - 1 Then
                    If shisanhyoHakushiMeisaiRow(dataRowCount).KasenKbn < shisanhyoHakushiMeisaiRow(dataRowCount + 1).KasenKbn Then
                        shisanhyoHakushiMeisaiRow(dataRowCount).KasenKbn = shisanhyoHakushiMeisaiRow(dataRowCount + 1).KasenKbn
                    End If

                    If shisanhyoHakushiMeisaiRow(dataRowCount).KasenKbn = 0 Then
                        Call SetLineWeight(Me.Line4_c1_u_h, Global.Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Lw_Normal)
                        Me.Line4_c1_u_h.LineColor = GetColor(colorList, "c1")
                    ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).KasenKbn = 1 Then
                        Call SetLineWeight(Me.Line4_c1_u_h, Global.Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Lw_Half)
                        Me.Line4_c1_u_h.LineColor = GetColor(colorList, "c1")
                    ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).KasenKbn = 2 Then
                        Call SetLineWeight(Me.Line4_c1_u_h, Global.Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Lw_Double)
                        Me.Line4_c1_u_h.LineColor = GetColor(colorList, "c1")
                    End If
                Else
                    Call SetLineWeight(Me.Line4_c1_u_h, Global.Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Lw_Double)
                    Me.Line4_c1_u_h.LineColor = GetColor(colorList, "c1")
                End If

                ' A row that uses up the budget gets a double closing line, and counting restarts
                ' for the next page.
                If rowCount = maxRow Then
                    Call SetLineWeight(Me.Line4_c1_u_h, Global.Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Lw_Double)
                    Me.Line4_c1_u_h.LineColor = GetColor(colorList, "c1")
                    rowCount = 0

                    nextPageFlag = True
                End If

                ' The account code "ZZZZZ" is printed as "***".
                If outputKamokuCode = True Then
                    If shisanhyoHakushiMeisaiRow(dataRowCount).KamokuCode.Equals("ZZZZZ") Then
                        DirectCast(Me.KamokuCode, Global.GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = "***"
                    End If
                Else
                    Me.KamokuCode.Visible = False
                End If

                ' Shading codes 1 and 2 take the "b1" and "b2" colors; code 0 clears the back
                ' color.
                If shisanhyoHakushiMeisaiRow(dataRowCount).AmikakeKbn = 0 Then
                    Me.Shape1_b2.BackColor = Nothing
                ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).AmikakeKbn = 1 Then
                    Me.Shape1_b2.BackColor = GetColor(colorList, "b1")
                ElseIf shisanhyoHakushiMeisaiRow(dataRowCount).AmikakeKbn = 2 Then
                    Me.Shape1_b2.BackColor = GetColor(colorList, "b2")
                End If

                ' After the last row, the index wraps to zero. If padding is wanted, reportEndKbn
                ' is cleared so the next FetchData keeps the report going.
                If dataRowCount < shisanhyoHakushiMeisaiRow.Length - 1 Then
                    dataRowCount = dataRowCount + 1
                Else
                    dataRowCount = 0
                    If blankOutputKbn = True Then
                        reportEndKbn = False
                    End If
                End If

            End If

        End If


        ' Every non-exit path ends with the spacing height, so detail rows stay uniform on the
        ' page.
        SetSectionHeightAndArrangement(Me.Detail, gyokanSize)

    End Sub
#End Region

    ''' <summary>
    ''' Releases the reference to the shared information taken from the grandparent report.
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSub_ReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        customInfo = Nothing
    End Sub

    ''' <summary>
    ''' 空白行のフォーマットセット
    ''' </summary>
    Private Sub SetBlankRowFormat(ByVal isBlankRow As Boolean)

        ' Shows every row control for a data row and hides them all for a padding row. The frame
        ' lines Line28 and Line29 start hidden and are turned on only for framed padding.
        Me.Kakko1.Visible = Not isBlankRow
        Me.lblHojoHaihun.Visible = Not isBlankRow
        Me.KamokuName.Visible = Not isBlankRow
        Me.HojoName.Visible = Not isBlankRow
        Me.Kakko2.Visible = Not isBlankRow
        Me.KamokuCode.Visible = Not isBlankRow
        Me.ZenZandakaKakko1.Visible = Not isBlankRow
        Me.ZenZandaka.Visible = Not isBlankRow
        Me.ZenZandakaKakko2.Visible = Not isBlankRow
        Me.KariKingakuKakko1.Visible = Not isBlankRow
        Me.KariKingaku.Visible = Not isBlankRow
        Me.KariKingakuKakko2.Visible = Not isBlankRow
        Me.KashiKingakuKakko1.Visible = Not isBlankRow
        Me.KashiKingaku.Visible = Not isBlankRow
        Me.KashiKingakuKakko2.Visible = Not isBlankRow
        Me.ZandakaKakko1.Visible = Not isBlankRow
        Me.Zandaka.Visible = Not isBlankRow
        Me.ZandakaKakko2.Visible = Not isBlankRow
        Me.Koseihi.Visible = Not isBlankRow
        Me.Line18_c1.Visible = Not isBlankRow
        Me.Line19_c1.Visible = Not isBlankRow
        Me.Line20_c1.Visible = Not isBlankRow
        Me.Line21_c1.Visible = Not isBlankRow
        Me.Line22_c1.Visible = Not isBlankRow
        Me.Line23_c1.Visible = Not isBlankRow
        Me.Line24_c1.Visible = Not isBlankRow
        Me.Line25_c1.Visible = Not isBlankRow

        Me.Line4_c1_u_h.Visible = Not isBlankRow
        Me.Shape1_b2.Visible = Not isBlankRow

        Me.Line28_c1.Visible = False
        Me.Line29_c1_u_h.Visible = False

        ' Builds the frame from successive padding rows. With a count of 3: the first row gets
        ' Line29, the second gets Line25 and Line28, and the third gets all three. With a count of
        ' 1, only Line29 is drawn, because the first-row test runs first.
        If blankRowKbn Then
            If blankWakuOutputKbn = True Then

                wakuCount = wakuCount + 1

                If wakuCount = 1 Then
                    Me.Line29_c1_u_h.Visible = True
                ElseIf wakuCount = blankWakuRowCount Then
                    Me.Line25_c1.Visible = True
                    Me.Line28_c1.Visible = True
                    Me.Line29_c1_u_h.Visible = True
                Else

                    Me.Line25_c1.Visible = True
                    Me.Line28_c1.Visible = True

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 空白行のフォーマットセットI
    ''' </summary>
    Private Sub SetBlankRowMeisaiFormat()
        ' 空白行データの場合、罫線、科目テキストを非表示
        Me.Kakko1.Visible = False
        Me.lblHojoHaihun.Visible = False
        Me.KamokuName.Visible = False
        Me.HojoName.Visible = False
        Me.Kakko2.Visible = False
        Me.KamokuCode.Visible = False
        Me.ZenZandakaKakko1.Visible = False
        Me.ZenZandaka.Visible = False
        Me.ZenZandakaKakko2.Visible = False
        Me.KariKingakuKakko1.Visible = False
        Me.KariKingaku.Visible = False
        Me.KariKingakuKakko2.Visible = False
        Me.KashiKingakuKakko1.Visible = False
        Me.KashiKingaku.Visible = False
        Me.KashiKingakuKakko2.Visible = False
        Me.ZandakaKakko1.Visible = False
        Me.Zandaka.Visible = False
        Me.ZandakaKakko2.Visible = False
        Me.Koseihi.Visible = False

        Me.Line18_c1.Visible = False
        Me.Line19_c1.Visible = False
        Me.Line20_c1.Visible = False
        Me.Line21_c1.Visible = False
        Me.Line22_c1.Visible = False
        Me.Line23_c1.Visible = False
        Me.Line24_c1.Visible = False
        Me.Line25_c1.Visible = False
        Me.Line4_c1_u_h.Visible = False
        Me.Shape1_b2.Visible = False

        ' Unlike SetBlankRowFormat, this also hides the frame lines, so blank-row markers inside
        ' the data never draw part of a frame.
        Me.Line28_c1.Visible = False
        Me.Line29_c1_u_h.Visible = False
    End Sub


End Class
