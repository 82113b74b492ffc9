Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' インターフェース
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IZaiFw2ShiwakeListInputControl() As IZaiFw2ShiwakeListInputControlInterface

    Public Sub New()
        InitializeComponent()

        Dim t As Template = dgdShiwakeDenpyo.Template
        For j As Integer = 0 To t.Cells.MaxRows - 1
            For i As Integer = 0 To t.Cells.MaxColumns - 1
                If t.Cells(i, j).Key = "Verification" Then
                    columnIndex_Verification = i
                    Exit For
                End If
            Next
            If columnIndex_Verification <> -1 Then
                Exit For
            End If
        Next
        If columnIndex_Verification <> -1 Then
            columnWidth_Verification = dgdShiwakeDenpyo.GetColumnWidth(columnIndex_Verification)
        End If
    End Sub

#Region "変数宣言"

    'ドロップダウンリスト用フォーム
    Private DropDownListFrom As FormEx = New FormEx With {
        .ShowInTaskbar = False,
        .FormBorderStyle = FormBorderStyle.None,
        .Visible = False,
        .Size = New Size(100, 100)}

    'ドロップダウンリスト
    Private DropDownListbox As ListBox = New ListBox With {
        .Font = New Font("ＭＳ ゴシック", 11.0!),
        .TabStop = False}

    '計算機用オブジェクトの定義
    Private WithEvents objCalculator As GrapeCity.Win.Input.Calculator
    Private WithEvents lblCalculatorDisplayKingaku As JalnorexLabel = New JalnorexLabel With {
        .Font = New Font("ＭＳ ゴシック", 12.0!),
        .AutoSize = False,
        .BorderStyleOuter = UIElementBorderStyle.Solid,
        .Text = "0."}

    '計算機用フォーム
    Private WithEvents calculatorFrom As FormEx
    Private calculatorEnterCount As Integer = 0
    Private Shadows WithEvents Furigana As ImeHandler = New ImeHandler()

#End Region

#Region "初期設定のイベント"

    '電子帳簿法対応 2023/08/21 -ST-
    ''' <summary>
    ''' 電帳法不要エラーのチェックを行う項目
    ''' </summary>
    ''' <remarks></remarks>
    Private noInputCheckColumnShohizei As String() = New String() {"KariInputKbn_Input", "KariZeiritsuKbn_Input", "KariKazeiKbn_Input", "KariSeikyuKbn_Input", "KashiInputKbn_Input", "KashiZeiritsuKbn_Input", "KashiKazeiKbn_Input", "KashiSeikyuKbn_Input"}
    '電子帳簿法対応 2023/08/21 -ED-

    ''' <summary>
    ''' 電帳法不要エラーのチェックを行う項目（日付系のみ）
    ''' </summary>
    ''' <remarks></remarks>
    Private noInputCheckColumnDate As String() = New String() {"DenpyoEra", "DenpyoYear", "DenpyoMonth", "DenpyoDay", "DenpyoYearS", "DenpyoMonthS", "DenpyoDayS"}

    ''' <summary>
    ''' 電帳法不要エラーのチェックを行う項目（全部）
    ''' </summary>
    ''' <remarks></remarks>
    Private noInputCheckColumnAll As String() = New String() {"DenpyoEra", "DenpyoYear", "DenpyoMonth", "DenpyoDay", "DenpyoYearS", "DenpyoMonthS", "DenpyoDayS",
                                                              "KariKamokuCode", "KariHojoCode", "KariBumonCode", "KariInputKbn_Input", "KariZeiritsuKbn_Input", "KariKazeiKbn_Input", "KariSeikyuKbn_Input",
                                                              "KashiKamokuCode", "KashiHojoCode", "KashiBumonCode", "KashiInputKbn_Input", "KashiZeiritsuKbn_Input", "KashiKazeiKbn_Input", "KashiSeikyuKbn_Input",
                                                              "Kingaku", "Tekiyo"}
    ''' <summary>
    ''' 非活性にする項目
    ''' </summary>
    ''' <remarks></remarks>
    Private disableColumns As String() = New String() {"DenpyoNumber", "DenpyoNumberS", "NaibuTorihikiKbn", "NaibuTorihikiKbnS",
                                                        "DenpyoEra", "DenpyoYear", "DenpyoMonth", "DenpyoDay", "DenpyoYearS", "DenpyoMonthS", "DenpyoDayS",
                                                        "KariKamokuCode", "KariHojoCode", "KariBumonCode", "KariInputKbn_Input", "KariZeiritsuKbn_Input", "KariKazeiKbn_Input", "KariSeikyuKbn_Input",
                                                        "KashiKamokuCode", "KashiHojoCode", "KashiBumonCode", "KashiInputKbn_Input", "KashiZeiritsuKbn_Input", "KashiKazeiKbn_Input", "KashiSeikyuKbn_Input",
                                                        "Kingaku", "Shohizeigaku", "Tekiyo", "FusenButton"}

    Private focusBackColor As Color = Color.FromArgb(244, 226, 189)
    Private sJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")

    ''' <summary>摘要のバイト長</summary>
    Private tekiyoMaxLength As Integer = 74
    ''' <summary>軽減の対象「科目」の種別コードのリスト</summary>
    Private KazeiKbnKamotsuList As New List(Of Integer) From {
        45,  ' 資産_動産・事業用資産(10%)
        55,  ' 資産_貸付金等(10%)
        65}  ' 資産_固定資産(10%)

    ''' <summary>読み取り専用セルの色</summary>
    Private backColor_ReadOnly As Color = Color.FromArgb(220, 210, 255)
#End Region

#Region "スプレットコラムの設定"

    ''' <summary>モード</summary>
    Private m_Mode As ModeType = ModeType.NormalImportMode
#End Region

#Region "前にフォーカスのあった行の番号"
    Private beforeMRow As Integer = -1
#End Region

#Region "イベントの設定"

#Region "カスタムイベント"

#Region "即時入金カスタムイベント"
    ''' <summary>
    ''' FastYokinオブジェクト 作成
    ''' </summary>
    Public Event FastYokin As FastYokinEventHandler

#End Region

#Region "インボイス登録番号インポートチェックエラーカスタムイベント"
    Public Event ImportCheckError As ImportCheckErrorEventHandler
#End Region

#Region "日付表示をカスタムイベント"
    Public Event DateDisplayTypeChange As DateDisplayTypeChangeEventHandler
#End Region

#Region "画像表示切替イベント"
    Public Event ImageChange As ImageChangeEventHandler
#End Region

#Region "重複チェックイベント"
    ''' <summary>重複チェックイベントイベント</summary>
    Public Event DuplicateCheckEvent As DuplicateCheckEventEventHandler
#End Region

#End Region

#End Region

#Region "コントロール専用項目プロパティーの設定"
#Region "コントロール専用項目プロパティーの設定：入力モード"
    ''' <summary>
    ''' コントロール専用項目プロパティーの設定：入力モード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DescriptionAttribute("入力画面のモードを設定・取得します。")> _
    <DefaultValueAttribute(3)> _
    <Category("Jalnorex")> _
    Public Property Mode() As ModeType
        Get
            Return m_Mode
        End Get
        Set(ByVal value As ModeType)
            If m_Mode <> value Then
                m_Mode = value
                Dim currentVerification As Boolean = IsVerification
                Select Case m_Mode
                    Case ModeType.NormalImportMode


                    Case ModeType.ReceiptImportMode
                        Dim t As Template = CType(dgdShiwakeDenpyo.Template.Clone(), Template)

                        t.Cells.Merge(New TRange(1, 0, 1, 1))
                        Dim te As Editors.TextEditor = CType(t.Cells(1, 0).Editor, Editors.TextEditor)
                        te.MultiLine = True
                        t.Cells(1, 0).Editor = te
                        dgdShiwakeDenpyo.Template = t

                        dgdShiwakeDenpyo.ColumnHeaders(1, 0).Caption = "要素名称、インボイス情報" & vbCrLf & "/名称照合類似率"

                    Case ModeType.ZaimImportMode


                        dgdShiwakeDenpyo.ColumnHeaders(1, 0).Caption = "カテゴリ、ジャンル、お店"

                    Case ModeType.BankFileImportMode


                        dgdShiwakeDenpyo.ColumnHeaders(1, 0).Caption = "要素、支店、口座情報"

                    Case ModeType.SmartStorageMode, ModeType.BillOneMode
                        Dim t As Template = CType(dgdShiwakeDenpyo.Template.Clone(), Template)

                        t.Cells.Merge(New TRange(1, 0, 1, 1))
                        Dim te As Editors.TextEditor = CType(t.Cells(1, 0).Editor, Editors.TextEditor)
                        te.MultiLine = True
                        t.Cells(1, 0).Editor = te
                        dgdShiwakeDenpyo.Template = t

                        dgdShiwakeDenpyo.ColumnHeaders(1, 0).Caption = If(m_Mode = ModeType.SmartStorageMode, "取引内容、", "取引先名称、") & vbCrLf & "インボイス情報"

                    Case ModeType.SmartSeikyuKanriMode

                        Dim t As Template = CType(dgdShiwakeDenpyo.Template.Clone(), Template)

                        t.Cells.Merge(New TRange(1, 0, 1, 2))
                        Dim te As Editors.TextEditor = CType(t.Cells(1, 0).Editor, Editors.TextEditor)
                        te.MultiLine = True
                        t.Cells(1, 0).Editor = te
                        dgdShiwakeDenpyo.Template = t

                        dgdShiwakeDenpyo.ColumnHeaders(1, 0).Caption = "取引内容"
                End Select

                dgdShiwakeDenpyo.SetColumnWidth(1, If(m_Mode = ModeType.NormalImportMode, 0, 140))
                dgdShiwakeDenpyo.ColumnHeaders(23, 0).Caption = If(m_Mode = ModeType.NormalImportMode, "金額", "金額(税込)")

                dgdShiwakeDenpyo.ColumnHeaders.HideSplitLine = DirectionMode.All
                IsVerification = currentVerification
                SetDenpyoDateInputMode(False, IsWarekiInput)
            End If
        End Set
    End Property

#End Region
#Region "ファンクションコントロール"
    ''' <summary>
    ''' ファンクションコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <DescriptionAttribute("ユーザーコントロール側から制御するため、ファンクションコントロールを設定します。")> _
    Public Property FunctionControl() As JalnorexFunctionControl
        Get
            Return m_FunctionControl
        End Get
        Set(ByVal value As JalnorexFunctionControl)
            RmoveFunctionEvent()
            m_FunctionControl = value
            If m_FunctionControl IsNot Nothing Then
                AddHandler m_FunctionControl.F2KeyDown, New JalnorexFunctionControl.F2KeyDownEventHandler(AddressOf F2_KeyDown)
                AddHandler m_FunctionControl.F3KeyDown, New JalnorexFunctionControl.F3KeyDownEventHandler(AddressOf F3_KeyDown)
                AddHandler m_FunctionControl.F4KeyDown, New JalnorexFunctionControl.F4KeyDownEventHandler(AddressOf F4_KeyDown)
                AddHandler m_FunctionControl.SF5KeyDown, New JalnorexFunctionControl.SF5KeyDownEventHandler(AddressOf SF5_KeyDown)
                m_FunctionControl.F4Enabled = True
            End If
        End Set
    End Property

    ''' <summary>ファンクションコントロール</summary>
    Private m_FunctionControl As JalnorexFunctionControl = Nothing
#End Region

#Region "仕訳データ"

    ''' <summary>仕訳データ</summary>
    Private m_ShiwakeData As CZaiShiwakeListInputControlUseData

    <Browsable(False)>
    <DescriptionAttribute("本コントロールで表示・入力する仕訳伝票データを設定・取得します。")>
    Public Property ShiwakeData() As CZaiShiwakeListInputControlUseData
        Get
            Return m_ShiwakeData
        End Get
        Set(ByVal value As CZaiShiwakeListInputControlUseData)
            If m_ShiwakeData Is Nothing Then
                m_ShiwakeData = New CZaiShiwakeListInputControlUseData()
                _shiwakeView = m_ShiwakeData.C_ZaiShiwakeListInputControlUse.DefaultView
                dgdShiwakeDenpyo.DataSource = _shiwakeView
                AddHandler m_ShiwakeData.C_ZaiShiwakeListInputControlUse.TableCleared, AddressOf ShiwakeDataClear
            End If
            AllGuideClode()
            If CType(DropDownListFrom, FormEx).Visible = True Then
                CType(DropDownListFrom, FormEx).Visible = False
            End If

            m_ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Clear()
            dgdShiwakeDenpyo.Controller.ClearData()
            If value IsNot Nothing Then
                m_ShiwakeData.Merge(value)
            End If
            dgdShiwakeDenpyo.Controller.InitCell()

        End Set
    End Property
#End Region
#End Region

#Region "日付関連変数の定義"

    ''' <summary>
    ''' 対応やから期一覧
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private eraList As List(Of DateUtil.JapaneseEraInfo) = New List(Of DateUtil.JapaneseEraInfo)
#End Region

#Region "内部変数"

    ''' <summary>内部上保持されている入力区分の一覧</summary>
    Private inputKbnList As New Dictionary(Of String, String)
    ''' <summary>内部上保持されている請求書区分の一覧</summary>
    Private seikyuKbnList As Dictionary(Of String, ZaiFwSeikyuKbnData) = New Dictionary(Of String, ZaiFwSeikyuKbnData)
    ''' <summary>日付変換用クラス</summary>
    Protected dateUtil As DateUtil = New DateUtil()
    ''' <summary>企業ID</summary>
    Private kigyoId As String = String.Empty


    ''' <summary>移動方向</summary>
    ''' <remarks>
    ''' True:前進（右方向）
    ''' False:後退（左方向）
    ''' </remarks>
    Private isForward As Boolean = True

    ''' <summary>勘定科目候補ガイド</summary>
    Private fixGuide As JalnorexFixGuide = Nothing

    ''' <summary>真の勘定科目候補ガイド</summary>
    Private fixGuideList As New Dictionary(Of String, String)

    ''' <summary>最後に表示した科目候補ガイド</summary>
    Private targetKamokuCandidates As List(Of Integer) = New List(Of Integer)
#End Region

#Region "内部クラスー"

#Region "税抜処理、内消費税計算用"
    Private gwBunri As New ZaiFw2ZeigakuShiwakeBunriLogicGW()
#End Region

#Region "仕訳伝票エラーチェッククラス"
    Private prmShiwakeKazeiKbnError As New ZaiFw2ShiwakeKazeiKbnErrCheckInputData()
#End Region

#Region "デフォルト消費税区分クラス"
    Private prmShiwakeShohizeiKbnDefault As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData()
    Private shohizeiLogicShiwakeDs As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData
    Private shohizeiLogicShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shohizeiLogicShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

#End Region

#Region "課税区分別仕訳伝票デフォルト消費税区分を設定するレイヤークラス"
    Private kazeiKbnbetsuDefaultData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
#End Region

#End Region

#Region "セルの単位変更"

#Region "日付・期間"
    ''' <summary>
    ''' セットされている日付
    ''' 日付表示変更時に使用する
    ''' </summary>
    Private _ValidDate As DateTime = DateTime.MinValue
#End Region

#End Region

#Region "請求書区分セル単位変更"
    ''' <summary>請求書区分の選択中のCellのMrowのインデックス</summary>
    ''' <remarks></remarks>
    Private seikyuKbnFocusMRow As Integer = -1

    Private seikyuKbnLogicGW As ZaiFwSeikyuKbnLogicGW = New ZaiFwSeikyuKbnLogicGW()
#End Region

#Region "部門・プロジェクト表示・非表示設定"
    Private _ViewFilter As String = String.Empty
    Public Property ViewFilter As String
        Get
            Return _ViewFilter
        End Get
        Set(value As String)
            _ViewFilter = value

            If _shiwakeView IsNot Nothing Then

                '2020/01/08 1.10.7用にバックポート
                '表示・非表示の連発による描画抑制
                Dim redraw As Boolean = dgdShiwakeDenpyo.Redraw

                Try

                    If redraw Then
                        dgdShiwakeDenpyo.Redraw = False
                    End If

                    '2020/01/08 1.10.7用にバックポート

                    AllGuideClode()
                    If CType(DropDownListFrom, FormEx).Visible = True Then
                        CType(DropDownListFrom, FormEx).Visible = False
                    End If
                    _shiwakeView.RowFilter = _ViewFilter

                    SetAllValue()
                    If dgdShiwakeDenpyo.MaxMRows > 0 Then
                        dgdShiwakeDenpyo.TopLeft = New MPosition(0, 0, 0)

                    End If

                Finally
                    '2020/01/08 1.10.7用にバックポート
                    If redraw Then
                        dgdShiwakeDenpyo.Redraw = True
                    End If
                    '2020/01/08 1.10.7用にバックポート
                End Try

            End If
        End Set
    End Property

    Private _ViewSort As String = String.Empty

    Public Property ViewSort As String
        Get
            Return _ViewSort
        End Get
        Set(value As String)
            _ViewSort = value
            If _shiwakeView IsNot Nothing Then
                _shiwakeView.Sort = _ViewSort
            End If
        End Set
    End Property


    Public Function GetSihwakeViewRow(index As Integer) As Zai.Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
        If _shiwakeView Is Nothing Then
            Return Nothing
        End If

        If _shiwakeView.Count <= index Then
            Return Nothing
        End If

        Return CType(_shiwakeView.Item(index).Row, Zai.Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
    End Function
#End Region


#Region "検証"

    Public Property columnIndex_Verification As Integer = -1
    Public Property columnWidth_Verification As Integer = -1

#End Region

    Private _BumonKanriShiyoKbn As Boolean = False

    Private _ProjectKanriShiyoKbn As Boolean = False

    Private isCellFocusSeikyuUpdate As Boolean = False

#Region "FintechAPIガイド"


#Region "画像解析用データ"

#End Region


#End Region


End Class
