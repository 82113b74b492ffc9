' Prints one note line per row. DataInitialize binds the only visible text box, KyakuchuChui, to
' the field of the same name. No Format or FetchData handler is present, so each row prints the
' bound value as is, in a band of fixed height.
Imports GrapeCity.ActiveReports

''' <summary>決算書編集_階層③(比較)</summary>
''' <remarks>
''' </remarks>
''' <history>
'''   [2009.08.31] 【テスト障害[0010113]】比較決算書の端数調整項目とその他項目の表示が逆になっていた
'''   [2009.09.29] 【テスト障害[0010634]】比較決算書の(その他)客体項目注書き表示見直し
''' </history>
Public Class ZaiKsHikakuKessanshoOutputEditSub3
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'ユーザー定義型のコント
    Private WithEvents Detail As SectionReportModel.Detail
    ''' <summary>
    ''' Hidden (Visible False), and nothing in this class writes to it.
    ''' </summary>
    Private lblVersion_1_0_0 As SectionReportModel.Label
    ''' <summary>
    ''' The note text box is 2.8125 wide, starts at left 0.515 and is 0.1875 high, inside the 0.2
    ''' band.
    ''' </summary>
    Private KyakuchuChui As SectionReportModel.TextBox

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        InitializeComponent()
        ' The same setting as in the level-2 report is applied after the layout is built.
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
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsHikakuKessanshoOutputEditSub3))
        'コント設定　
        Me.Detail = New SectionReportModel.Detail
        Me.lblVersion_1_0_0 = New SectionReportModel.Label
        Me.KyakuchuChui = New SectionReportModel.TextBox
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyakuchuChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New SectionReportModel.ARControl() {Me.lblVersion_1_0_0, Me.KyakuchuChui})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'lblVersion_1_0_0
        '
        Me.lblVersion_1_0_0.Height = 0.2!
        Me.lblVersion_1_0_0.HyperLink = Nothing
        Me.lblVersion_1_0_0.Left = 0.0!
        Me.lblVersion_1_0_0.Name = "lblVersion_1_0_0"
        Me.lblVersion_1_0_0.Style = ""
        Me.lblVersion_1_0_0.Text = "Label1"
        Me.lblVersion_1_0_0.Top = 0.0!
        Me.lblVersion_1_0_0.Visible = False
        Me.lblVersion_1_0_0.Width = 0.2!
        '
        'KyakuchuChui
        '
        Me.KyakuchuChui.Height = 0.1875!
        Me.KyakuchuChui.Left = 0.515!
        Me.KyakuchuChui.Name = "KyakuchuChui"
        Me.KyakuchuChui.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; vertical-align: middle; ddo-char-set: 1"
        Me.KyakuchuChui.Text = "１２３４５６７８９０１２３４５６７８"
        Me.KyakuchuChui.Top = 0.0!
        Me.KyakuchuChui.Width = 2.8125!
        '
        'ZaiKsHikakuKessanshoOutputEditSub3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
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
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyakuchuChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    '/**
    ' * データ項目設定処理
    ' *
    ' * @class	: 
    ' * @method	: ZaiKsHikakuKessanshoOutputEditSub3_DataInitialize
    ' *
    ' * @param	: sender As Object
    ' * @param	: e As System.EventArgs
    ' * @return   : なし
    ' * @remarks  : <履歴>  2009/06/25 新規作成
    ' **/
    Private Sub ZaiKsHikakuKessanshoOutputEditSub3_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' The section is fixed at 0.2 inch with CanGrow False, so each note line gets one row of
        ' that height.
        Try
            '客体注書 KyakuchuChui
            Me.KyakuchuChui.DataField = "KyakuchuChui"

        Catch ex As Exception
            ' Throw with no operand rethrows the original exception and its stack trace.
            Throw '呼び出し元のエラー制御にスロー
        End Try
    End Sub

End Class
