' Prints one line per account in a comparison statement. Each line has the item name and the
' current and prior amounts, each with its own unit label. ReportStart stores OutputInfo.Customize
' in m_CustomInfo and sets up justification. DataInitialize binds only the name column. FetchData
' copies the row's two amounts into m_Kingaku and m_ZenKingaku. Detail.Format then reads both
' members and m_CustomInfo.Tanni to choose which pair of amount boxes to fill, so ReportStart must
' have run and FetchData must have fetched the row before Format runs.
Imports GrapeCity.ActiveReports

#Region "外部参照"
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Library
#End Region

''' <summary>決算書編集_階層②(比較)</summary>
''' <remarks></remarks>
''' <history>
'''   [2009.08.31] 【テスト障害[0010113]】比較決算書の端数調整項目とその他項目の表示が逆になっていた
''' </history>
Public Class ZaiKsHikakuKessanshoOutputEditSub2
    Inherits ZaiFwAREditBase

    ''' <summary>カスタムデータ</summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData

    ''' <summary>金額</summary>
    Private m_Kingaku As String = String.Empty

    ''' <summary>金額</summary>
    Private m_ZenKingaku As String = String.Empty

    ''' <summary>円</summary>
    Private Const Yen As String = "円"
    ''' <summary>千円</summary>
    Private Const SenYen As String = "千円"

    ''' <summary>均等割付対象項目数</summary>
    Private Const KintouWaritukeCount As Integer = 1

    ''' <summary>均等割付桁数</summary>
    Private Const KintouWaritukeLength As Integer = 16

    ''' <summary>均等割付対象フォントの最小ポイントサイズ</summary>
    Private Const KintouWaritukeMinFontSize As Double = 5

    'ユーザー定義型のコント
    Private WithEvents Detail As SectionReportModel.Detail
    ''' <summary>
    ''' Unit label for the current amount; Detail.Format sets it to Tanni or blank per row.
    ''' </summary>
    Private KingakuTanni As SectionReportModel.TextBox
    Private ZenkiKingakuTanni As SectionReportModel.TextBox
    Private KomokuName As SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden label (Visible False), and nothing in this class writes to it.
    ''' </summary>
    Private lblVersion_1_0_3 As SectionReportModel.Label
    ''' <summary>
    ''' ZenkiKingaku1 (1.5 wide) and ZenkiKingaku2 (1.361 wide) both start at left 3.306, so only
    ''' one of them holds a value on any row.
    ''' </summary>
    Private ZenkiKingaku1 As SectionReportModel.TextBox
    Private ZenkiKingaku2 As SectionReportModel.TextBox
    ''' <summary>
    ''' Kingaku1 and Kingaku2 both start at left 1.774; the unit in Tanni decides which one is
    ''' filled.
    ''' </summary>
    Private Kingaku1 As SectionReportModel.TextBox
    Private Kingaku2 As SectionReportModel.TextBox

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        InitializeComponent()
        Me.BoldOutputPermit = False
    End Sub

    '/**
    ' * コント初期化メソッド
    ' *
    ' * @class	: 
    ' * @method	: InitializeComponent
    ' *
    ' * @param	: なし
    ' * @return   : なし
    ' * @remarks  : <履歴>  2009/06/11 新規作成
    ' **/
    Private Sub InitializeComponent()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsHikakuKessanshoOutputEditSub2))
        'コント設定　
        Me.Detail = New SectionReportModel.Detail
        Me.KingakuTanni = New SectionReportModel.TextBox
        Me.ZenkiKingakuTanni = New SectionReportModel.TextBox
        Me.KomokuName = New SectionReportModel.TextBox
        Me.lblVersion_1_0_3 = New SectionReportModel.Label
        Me.ZenkiKingaku1 = New SectionReportModel.TextBox
        Me.ZenkiKingaku2 = New SectionReportModel.TextBox
        Me.Kingaku1 = New SectionReportModel.TextBox
        Me.Kingaku2 = New SectionReportModel.TextBox
        CType(Me.KingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New SectionReportModel.ARControl() {Me.KingakuTanni, Me.ZenkiKingakuTanni, Me.KomokuName, Me.lblVersion_1_0_3, Me.ZenkiKingaku1, Me.ZenkiKingaku2, Me.Kingaku1, Me.Kingaku2})
        Me.Detail.Height = 0.1875!
        Me.Detail.Name = "Detail"
        '
        'KingakuTanni
        '
        Me.KingakuTanni.Height = 0.188!
        Me.KingakuTanni.Left = 3.07775!
        Me.KingakuTanni.Name = "KingakuTanni"
        Me.KingakuTanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.KingakuTanni.Text = "千円"
        Me.KingakuTanni.Top = 0.0004999638!
        Me.KingakuTanni.Width = 0.375!
        '
        'ZenkiKingakuTanni
        '
        Me.ZenkiKingakuTanni.Height = 0.188!
        Me.ZenkiKingakuTanni.Left = 4.60075!
        Me.ZenkiKingakuTanni.Name = "ZenkiKingakuTanni"
        Me.ZenkiKingakuTanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.ZenkiKingakuTanni.Text = "千円"
        Me.ZenkiKingakuTanni.Top = 0.0!
        Me.ZenkiKingakuTanni.Width = 0.375!
        '
        'KomokuName
        '
        Me.KomokuName.Height = 0.188!
        Me.KomokuName.Left = 0.172!
        Me.KomokuName.Name = "KomokuName"
        Me.KomokuName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.KomokuName.Text = "０１２３４５６７８"
        Me.KomokuName.Top = 0.0!
        Me.KomokuName.Width = 1.52!
        '
        'lblVersion_1_0_3
        '
        Me.lblVersion_1_0_3.Height = 0.2!
        Me.lblVersion_1_0_3.HyperLink = Nothing
        Me.lblVersion_1_0_3.Left = 0.0!
        Me.lblVersion_1_0_3.Name = "lblVersion_1_0_3"
        Me.lblVersion_1_0_3.Style = ""
        Me.lblVersion_1_0_3.Text = "Label1"
        Me.lblVersion_1_0_3.Top = 0.0!
        Me.lblVersion_1_0_3.Visible = False
        Me.lblVersion_1_0_3.Width = 0.2!
        '
        'ZenkiKingaku1
        '
        Me.ZenkiKingaku1.CanGrow = False
        Me.ZenkiKingaku1.Height = 0.188!
        Me.ZenkiKingaku1.Left = 3.306!
        Me.ZenkiKingaku1.Name = "ZenkiKingaku1"
        Me.ZenkiKingaku1.OutputFormat = resources.GetString("ZenkiKingaku1.OutputFormat")
        Me.ZenkiKingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.ZenkiKingaku1.Text = "△012,345,678,900"
        Me.ZenkiKingaku1.Top = 0.0!
        Me.ZenkiKingaku1.Width = 1.5!
        '
        'ZenkiKingaku2
        '
        Me.ZenkiKingaku2.CanGrow = False
        Me.ZenkiKingaku2.Height = 0.188!
        Me.ZenkiKingaku2.Left = 3.306!
        Me.ZenkiKingaku2.Name = "ZenkiKingaku2"
        Me.ZenkiKingaku2.OutputFormat = resources.GetString("ZenkiKingaku2.OutputFormat")
        Me.ZenkiKingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: top;" & _
            " white-space: nowrap; ddo-char-set: 1"
        Me.ZenkiKingaku2.Text = "△012,345,678,0"
        Me.ZenkiKingaku2.Top = 0.0!
        Me.ZenkiKingaku2.Width = 1.361!
        '
        'Kingaku1
        '
        Me.Kingaku1.CanGrow = False
        Me.Kingaku1.Height = 0.188!
        Me.Kingaku1.Left = 1.774!
        Me.Kingaku1.Name = "Kingaku1"
        Me.Kingaku1.OutputFormat = resources.GetString("Kingaku1.OutputFormat")
        Me.Kingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap; d" & _
            "do-char-set: 1"
        Me.Kingaku1.Text = "△012,345,678,900"
        Me.Kingaku1.Top = 0.0!
        Me.Kingaku1.Width = 1.5!
        '
        'Kingaku2
        '
        Me.Kingaku2.CanGrow = False
        Me.Kingaku2.Height = 0.188!
        Me.Kingaku2.Left = 1.774!
        Me.Kingaku2.Name = "Kingaku2"
        Me.Kingaku2.OutputFormat = resources.GetString("Kingaku2.OutputFormat")
        Me.Kingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: top; " & _
            "white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku2.Text = "△012,345,678,0"
        Me.Kingaku2.Top = 0.0!
        Me.Kingaku2.Width = 1.361!
        '
        'ZaiKsHikakuKessanshoOutputEditSub2
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 6.40625!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                        "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; " & _
                        "font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                        "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>分析レポート開始処理</summary>
    ''' <remarks></remarks>
    ''' <histroy>作成　2009/06/08</histroy>
    Private Sub ZaiKsHikakuKessanshoOutputEditSub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' CType fails if Customize is some other type; if Customize is Nothing, m_CustomInfo stays
        ' Nothing and the first Detail.Format fails when it reads Tanni.
        Try
            'カスタムデータの退避
            Me.m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKsKessanshoResultData)

            '均等割付対象項目数
            Me.JustifyFieldCount = KintouWaritukeCount
            '均等割付桁数
            Me.JustifyLength = KintouWaritukeLength
            ' This runs after JustifyFieldCount and JustifyLength are assigned; keep that order.
            Me.JustifyFieldInit(Me.Detail)

        Catch ex As Exception
            ' Throw with no operand rethrows the same exception with its stack trace.
            Throw '呼び出し元のエラー制御にスロー
        End Try
    End Sub
    '/**
    ' * データ項目設定処理
    ' *
    ' * @class	: 
    ' * @method	: ZaiKsHikakuKessanshoOutputEditSub2_DataInitialize
    ' *
    ' * @param	: sender As Object
    ' * @param	: e As System.EventArgs
    ' * @return   : なし
    ' * @remarks  : <履歴>  2009/06/25 新規作成
    ' **/
    Private Sub ZaiKsHikakuKessanshoOutputEditSub2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' The amount boxes get no DataField; Detail.Format fills them from the members that
        ' FetchData sets.
        Try
            'データソース
            '勘定科目名称
            Me.KomokuName.DataField = "KyakuchuKanjoName"

        Catch ex As Exception
            Throw '呼び出し元のエラー制御にスロー
        End Try
    End Sub

    ''' <summary>明細書式設定処理</summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の情報</param>
    ''' <remarks></remarks>
    ''' <histroy>
    '''  作成　2009/06/22
    ''' </histroy>
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Amounts come from m_Kingaku and m_ZenKingaku, which FetchData sets for the current row
        ' before this event. Tanni must not be Nothing. If Tanni is neither 円 nor 千円, no amount
        ' field is written here.
        Try
            ' The base formatting runs before any box below is written, so the values assigned
            ' later in this handler are the last ones set.
            MyBase.DetailFormat(sender, e)

            '円「金額単位」フィールド
            If Me.m_CustomInfo.Tanni.Equals(Yen) Then
                ' Only the exact string "0" counts as zero and prints blank.
                If Me.m_Kingaku = "0" Then
                    Me.Kingaku1.Value = ""
                Else
                    ' The amount is assigned as the string that FetchData read from
                    ' KyakuchuKanjoToukiKingaku.
                    Me.Kingaku1.Value = Me.m_Kingaku
                End If
                ' Kingaku1 and Kingaku2 share the same left edge, so the one not used for this
                ' unit is blanked to stop the two from overprinting.
                Me.Kingaku2.Value = ""
                '前期「金額単位」フィールド
                If Me.m_ZenKingaku = "0" Then
                    Me.ZenkiKingaku1.Value = ""
                Else
                    Me.ZenkiKingaku1.Value = Me.m_ZenKingaku
                End If
                ' The prior-period pair is handled like the current pair: the box not used for 円
                ' is blanked.
                Me.ZenkiKingaku2.Value = ""
            End If

            ' This is a separate If, not an ElseIf, but 円 and 千円 are different strings, so at most
            ' one of the two branches runs for a row.
            If Me.m_CustomInfo.Tanni.Equals(SenYen) Then
                ' 千円 uses the narrower Kingaku2 (1.361 wide against 1.5 for Kingaku1).
                Me.Kingaku1.Value = ""
                ' Example: with Tanni 千円 and m_Kingaku "1234", Kingaku1 becomes blank and Kingaku2
                ' shows "1234".
                If Me.m_Kingaku = "0" Then
                    Me.Kingaku2.Value = ""
                Else
                    Me.Kingaku2.Value = Me.m_Kingaku
                End If
                '前期金額単位
                Me.ZenkiKingaku1.Value = ""
                ' Example: with m_ZenKingaku "0", both prior-period boxes end up blank on a 千円
                ' row.
                If Me.m_ZenKingaku = "0" Then
                    Me.ZenkiKingaku2.Value = ""
                Else
                    Me.ZenkiKingaku2.Value = Me.m_ZenKingaku
                End If
            End If

            '金額が０の時は金額単位を消す
            If Me.Fields.Count > 0 _
                    AndAlso NullReplace.NDec(Me.Fields("KyakuchuKanjoToukiKingaku").Value) <> 0 Then
                ' The unit label prints only when the current amount is nonzero. Otherwise it is
                ' blanked, and that includes the case where no fields are defined. The Count check
                ' keeps the field lookup from running in that case.
                Me.KingakuTanni.Value = Me.m_CustomInfo.Tanni
            Else
                ' This test reads the field value as a decimal, not m_Kingaku, so the label and
                ' the amount box each apply their own zero test.
                Me.KingakuTanni.Value = ""
            End If
            '前期金額が０の時は金額単位を消す
            If Me.Fields.Count > 0 _
                    AndAlso NullReplace.NDec(Me.Fields("KyakuchuKanjoZenkiKingaku").Value) <> 0 Then
                ' Same rule as the current-period label, applied to the prior-period amount.
                Me.ZenkiKingakuTanni.Value = Me.m_CustomInfo.Tanni
            Else
                ' The two labels are decided independently. With a current amount of 500 and a
                ' prior amount of 0, only KingakuTanni shows the unit.
                Me.ZenkiKingakuTanni.Value = ""
            End If

            ' KomokuName is the single justified field, matching KintouWaritukeCount = 1.
            MyBase.JustifyFull(Me.KomokuName, False, 5.0!, 0.0!, 0.0!)

        Catch ex As Exception
            Throw '呼び出し元のエラー制御にスロー
        End Try
    End Sub

    ''' <summary>レポートデータフェッチ処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''  作成 2009/07/25
    ''' </history>
    Private Sub ZaiKsHikakuKessanshoOutputEditSub2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' This local hides the Kingaku1 text box inside this method.
        Dim Kingaku1 As String
        ' The line below casts DataSource to Array, so DataSource must be an array; Nothing or a
        ' non-array makes the cast or .Length fail, and this handler has no Try.
        Dim ZenKingaku1 As String
        '空データの場合金額項目「金額」が"0"のため金額チェックがかかる
        If CType(Me.DataSource, Array).Length > 0 Then
            '「金額」項目
            Kingaku1 = NullReplace.NStr(Me.Fields("KyakuchuKanjoToukiKingaku").Value)
            ' When DataSource is an empty array, both members are left as they were (String.Empty
            ' at start).
            Me.m_Kingaku = Kingaku1
            '「前期金額」項目
            ZenKingaku1 = NullReplace.NStr(Me.Fields("KyakuchuKanjoZenkiKingaku").Value)
            ' The value stays in m_ZenKingaku until the next fetched row overwrites it, and
            ' Detail.Format reads it in between.
            Me.m_ZenKingaku = ZenKingaku1
        End If
    End Sub
End Class
