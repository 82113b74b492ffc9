' Part of a journal-entry input user control built around a multi-row grid (dgdShiwakeDenpyo): it
' exposes settings that the parent screen hands in, read-only views of data the control loads, and
' the control's lifecycle event handlers. Load fetches controlData through a logic gateway and
' then sets up the grid's shortcuts, tooltips and key behaviour, the guide controls, the drop-down
' list form, the invoice transition period and the parent event hooks, in that order. Most
' reference properties read controlData or a guide's GuideData, so they only give useful values
' after Load has run and before Disposed clears them. Enter, Leave and Click move focus, close the
' calculator, hide the drop-down and update the function keys. Disposed releases data sets and
' helper forms and unhooks the parent and function-key events.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.LibraryGW
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.LibraryGW
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.[Interface]
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.LibraryGW
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports System.Collections.ObjectModel
Imports System.ComponentModel

''' <summary>
''' 仕訳入力用汎用コントロール
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

#Region "変数宣言"

#Region "定数"

#End Region

#Region "変数"
#End Region

#End Region

#Region "プロパティ"

#Region "一般参照プロパティ"

    ''' <summary>
    ''' 指定行の仕訳ビュー上のインデックスを参照します
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeViewIndex(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) As Integer
        ' No view yet gives -1, the same result as a row that is not found, so callers cannot tell
        ' the two cases apart.
        If Me._shiwakeView Is Nothing Then Return -1

        ' A linear scan that compares each entry's Row with Is, so it matches by object reference
        ' only. A different row object with equal contents does not match. Example: if the third
        ' view entry wraps the given row, the loop returns 2.
        For ii = 0 To Me._shiwakeView.Count - 1
            If Me._shiwakeView.Item(ii).Row Is row Then
                Return ii
            End If
        Next

        ' Reached when the row is Nothing or is not in the view, for instance because the view
        ' leaves it out.
        Return -1
    End Function


#Region "仕訳入力のアクティブ行を保持する"
    ''' <summary>
    ''' 仕訳入力のアクティブ行
    ''' </summary>
    ''' <returns>一覧表示のアクティブ行</returns>
    ''' <remarks></remarks>
    <Description("仕訳入力のアクティブ行を返却します。")> _
    <Browsable(False)> _
    Public ReadOnly Property ActiveDataRowIndex() As Integer
        Get
            ' The grid's active row is reported only while this control is the parent form's
            ' ActiveControl; at any other time -1 is returned, even if the grid keeps an active
            ' row. ParentForm must be set, so reading this before the control sits on a form
            ' throws.
            If Me.ParentForm.ActiveControl Is Me Then
                Return CType(Me.dgdShiwakeDenpyo, MultiRowSheet).ActiveMRowIndex
            Else
                Return -1
            End If
        End Get
    End Property

    ''' <summary>
    ''' フィンテック情報を設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <Description("フィンテック情報を設定・取得します。親画面の起動時に取得して設定してください。")> _
    Public Property FintechInfoResult() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechInfoResultModel
        Get
            Return _FintechInfoResult
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechInfoResultModel)
            _FintechInfoResult = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' 仕訳拡張データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiwakeExtensionData() As ZaiShiwakeDenpyoExtensionData
        Get
            Return _ShiwakeExtensionData
        End Get
        Set(ByVal Value As ZaiShiwakeDenpyoExtensionData)
            _ShiwakeExtensionData = Value
        End Set
    End Property

    ''' <summary>
    ''' フィンテック解析手動指示データを設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property ImageAnalysisInstructData() As Dictionary(Of String, Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2FintechAnalysisInstructData)
        Get
            ' The dictionary reference itself is stored, so entries the caller adds or removes
            ' later are visible here too.
            Return _ImageAnalysisInstructData
        End Get
        Set(ByVal value As Dictionary(Of String, Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2FintechAnalysisInstructData))
            _ImageAnalysisInstructData = value
        End Set
    End Property

    ''' <summary>
    ''' 通帳レシート読取時、又は銀行処理ファイル取込時に、要素逆変換をする場合に必須の要素逆変換データを設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("通帳レシート読取時、又は銀行データファイル取込時に、フィードバックを行う際に要素逆変換をおこなうための通帳レシート要素逆変換を設定します。")> _
    <Browsable(False)> _
    Public Property FintechYosoReverseConvertReceiptData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFintechYosoReverseConvertReceiptData
        Get
            Return _FintechYosoReverseConvertReceiptData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFintechYosoReverseConvertReceiptData)
            _FintechYosoReverseConvertReceiptData = value
        End Set
    End Property

    ''' <summary>
    ''' 共通取込選択処理結果データを設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property ShaerdImportData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSharedImportResultAccountingDataModel
        Get
            Return _ShaerdImportData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSharedImportResultAccountingDataModel)
            _ShaerdImportData = value
        End Set
    End Property

    ''' <summary>
    ''' 取引一覧を設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property SharedImportDataList() As CZaiSharedImportDataListData
        Get
            Return _SharedImportDataList
        End Get
        Set(ByVal value As CZaiSharedImportDataListData)
            _SharedImportDataList = value
        End Set
    End Property

    ''' <summary>
    ''' 共有取込のサービス種別を設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property SharedImportServiceType() As ZaiFwConst.SharedImport.ServiceType
        Get
            Return _SharedImportServiceType
        End Get
        Set(ByVal value As ZaiFwConst.SharedImport.ServiceType)
            _SharedImportServiceType = value
        End Set
    End Property

    ''' <summary>
    ''' 共有取込選択処理における選択グループモデルを設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property SharedImportGroupModel() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSharedImportDataSelectGroupModel
        Get
            Return _SharedImportGroupModel
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSharedImportDataSelectGroupModel)
            _SharedImportGroupModel = value
        End Set
    End Property

    ''' <summary>
    ''' 共有取込選択処理用の対応テーブルデータ設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property SharedImportMapping() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiSharedImportMappingData
        Get
            Return _SharedImportMapping
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiSharedImportMappingData)
            _SharedImportMapping = value
        End Set
    End Property

    ''' <summary>
    ''' 共有取込選択処理にて指定された日付範囲の科目推測実行された仕訳データを設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public Property SharedImportImportedShiwakeDenpyo() As VZaiShiwakeDenpyoData
        Get
            Return _SharedImportImportedShiwakeDenpyo
        End Get
        Set(ByVal value As VZaiShiwakeDenpyoData)
            _SharedImportImportedShiwakeDenpyo = value
        End Set
    End Property


    ''' <summary>
    ''' 通帳レシート読取及び銀行データ取込での業種フィードバックの内容を設定・取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <Description("通帳レシート読取及び銀行データ取込で、科目推測の精度向上を目的としたフィードバックで使用する業種を設定します。")> _
    Public Property IndustryType() As String
        Get
            Return _IndustryType
        End Get
        Set(ByVal Value As String)
            _IndustryType = Value
        End Set
    End Property

#Region "表示制御プロパティ(設定)"

    ''' <summary>
    ''' 検証タグ列幅サイズ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsVerification() As Boolean
        Get
            ' An index of -1 means the verification column is unknown; the column then counts as
            ' hidden. Otherwise visibility is taken only from the column width: any nonzero width
            ' reads as True.
            If (Me.columnIndex_Verification = -1) Then Return False

            Return Not CType(Me.dgdShiwakeDenpyo, MultiRowSheet).GetColumnWidth(Me.columnIndex_Verification) = 0
        End Get
        Set(ByVal value As Boolean)
            ' With no known verification column, setting the property changes neither the control
            ' width nor the grid.
            If (Me.columnIndex_Verification = -1) Then Return
            If value Then
                ' The width changes only when the state actually changes, so setting True on a
                ' visible column keeps the current width. Example: MinimumSize.Width 800 with
                ' columnWidth_Verification 60 makes the control 860 wide.
                If CType(Me.dgdShiwakeDenpyo, MultiRowSheet).GetColumnWidth(Me.columnIndex_Verification) = 0 Then
                    Me.Width = Me.MinimumSize.Width + Me.columnWidth_Verification
                    CType(Me.dgdShiwakeDenpyo, MultiRowSheet).SetColumnWidth(Me.columnIndex_Verification, Me.columnWidth_Verification)
                End If
            Else
                If CType(Me.dgdShiwakeDenpyo, MultiRowSheet).GetColumnWidth(Me.columnIndex_Verification) <> 0 Then
                    ' Hiding always snaps the control back to MinimumSize.Width, so any wider
                    ' width it had before is lost.
                    Me.Width = Me.MinimumSize.Width
                    CType(Me.dgdShiwakeDenpyo, MultiRowSheet).SetColumnWidth(Me.columnIndex_Verification, 0)
                End If
            End If
        End Set
    End Property

#End Region

#Region "表示制御プロパティ(参照)"

    ''' <summary>
    ''' 顧問先データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KomonsakiData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            ' controlData is assigned in Load and set to Nothing in Disposed, so this and the
            ' other controlData-based properties throw outside that span.
            Return Me.controlData.KomonsakiData
        End Get
    End Property

    ''' <summary>
    ''' 顧問先の事前消費税データを参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KomonsakiEarlyShohizeiData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return Me.controlData.KomonsakiEarlyShohizeiData
        End Get
    End Property

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property BasicInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Get
            Return controlData.BasicInfoData
        End Get
    End Property

    ''' <summary>
    ''' 勘定科目
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KamokuData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' Comes from the guide control and not from controlData, so it returns whatever the
            ' guide holds after the InitializeGuide call made in Load.
            Return guiKamokuGuide.GuideData
        End Get
    End Property

    ''' <summary>
    ''' 補助科目データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property HojoData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
        Get
            Return Me.guiHojoGuide.GuideData
        End Get
    End Property

    ''' <summary>
    ''' 部門データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property BumonData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        Get
            Return Me.guiBumonGuide.GuideData
        End Get
    End Property

    ''' <summary>
    ''' 課税区分データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KazeiKbnData() As ZaiKazeiKbnData
        Get
            Return Me.controlData.KazeiKbnData
        End Get
    End Property

    ''' <summary>
    ''' 課税区分設定データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KazeiKbnSetteiData() As ZaiKazeiKbnSetteiData
        Get
            Return Me.controlData.KazeiKbnSetteiData
        End Get
    End Property

    ''' <summary>
    ''' 区分マスタ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property InputKbnNameData() As ZaiKbnNameInfoData
        Get
            Return Me.controlData.InputKbnNameData
        End Get
    End Property

    ''' <summary>
    ''' 適格区分選択ガイドデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property InvoiceTokureiInfoData() As ZaiInvoiceTokureiInfoData
        Get
            Return Me.guiTokureiGuide.GuideData
        End Get
    End Property

    ''' <summary>
    ''' 税率データ参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property ZeiritsuData() As ZaiZeiritsuData
        Get
            Return Me.controlData.ZeiritsuData
        End Get
    End Property

    ''' <summary>
    ''' 要素識別情報を参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property YosoShikibetsuData() As ZaiYosoShikibetsuData
        Get
            Return Me.controlData.YosoShikibetsuData
        End Get
    End Property

    ''' <summary>
    ''' 消費税区分の要素識別情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property YosoShikibetsuShohizeiKbn() As ZaiYosoShikibetsuData
        Get
            Return m_YosoShikibetsuShohizeiKbn
        End Get
    End Property

    ''' <summary>
    ''' 仮受消費税内部IDを参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KariukeShohizeiNaibuID() As Integer
        Get
            Return Me.m_KariukeShohizeiNaibuID
        End Get
    End Property

    ''' <summary>
    ''' 仮払消費税内部IDを参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return Me.m_KaribaraiShohizeiNaibuID
        End Get
    End Property

    ''' <summary>
    ''' 	月数マスタ参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property TsukisuData() As CZaiTsukisuData
        Get
            Return Me.controlData.TsukisuData
        End Get
    End Property


    ''' <summary>
    ''' インボイス対応など、税率から消費税、消費税から税率を計算する。
    ''' 経過措置期間設定における適用日付FROM
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property InvoiceKeikasochiFrom() As DateTime
        Get
            ' Assigned in Load as the earliest transition-period apply date among the request-type
            ' rows. It is not recomputed later.
            Return _invoiceKeikasochiFrom
        End Get

    End Property
    ''' <summary>
    ''' インボイス対応など、税率から消費税、消費税から税率を計算する。
    ''' 経過措置期間設定における適用日付TO 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    Public ReadOnly Property InvoiceKeikasochiTo() As DateTime
        Get
            ' Assigned in Load as the latest of those same dates. When only one row qualifies,
            ' From and To are equal.
            Return _invoiceKeikasochiTo
        End Get

    End Property


    ''' <summary>
    ''' インポート仕訳のチェック処理でエラーが発生したかどうかを返します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsImportCheckError() As Boolean
        Get
            Return _IsImportCheckError
        End Get
        Set(ByVal value As Boolean)
            _IsImportCheckError = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳入力開始日付を参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ShiwakeInputFromDate() As DateTime
        Get
            ' Assigned in Load from the month calculation that uses the first basic-info row's
            ' input start month.
            Return Me.shiwakeInputStartDate
        End Get
    End Property

    ''' <summary>
    ''' 仕訳確定月を参照します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ShiwakeKakuteiTsukiData() As ZaiShiwakeKakuteiTsukiData
        Get
            Return Me.controlData.ShiwakeKakuteiTsukiData
        End Get
    End Property

    Public ReadOnly Property IsWarekiInput() As Boolean
        Get
            ' There is no separate flag: the mode is read from whether grid column 8 has zero
            ' width. Load passes this value to SetDenpyoDateInputMode, so the grid layout at load
            ' time decides the date input mode.
            Return CType(dgdShiwakeDenpyo, MultiRowSheet).GetColumnWidth(8) = 0
        End Get
    End Property

    ''' <summary>
    ''' 請求区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SeikyuDataMaster() As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Get
            Return _SeikyuDataMaster
        End Get
    End Property

    ''' <summary>
    ''' 日付に応じて消費税の設定を返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Overloads ReadOnly Property isShohizeiEnable(ByVal targetDate As Date) As Boolean
        Get
            ' Date.MinValue marks a missing date. It is replaced by the date GetZeiritsuValidDate
            ' returns for YokkiKessan, the same call Load uses for yokkiToDate.
            If targetDate.CompareTo(Date.MinValue) = 0 Then
                targetDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.YokkiKessan)
            End If
            ' The result is simply the opposite of IsMenzei in the setting that applies to the
            ' date.
            If _shohizeiSetting.GetShohizeiSetting(targetDate).IsMenzei Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property
    ''' <summary>
    ''' 日付に応じて消費税の設定を返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property GetShohizeiSetting(ByVal targetDate As Date) As Fw.Data.ZaiShohizeiSetting.ShohizeiInfo
        Get
            ' The missing-date handling matches isShohizeiEnable, so both properties look at the
            ' same setting when given Date.MinValue.
            If targetDate.CompareTo(Date.MinValue) = 0 Then
                targetDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.YokkiKessan)
            End If
            Return _shohizeiSetting.GetShohizeiSetting(targetDate)
        End Get
    End Property

    ''' <summary>
    ''' 計算機コントロールが表示されているか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property IsShowCalculator() As Boolean
        Get
            ' This reflects only whether the calculator form is visible; before Load has built it
            ' (the grid can scroll during layout), none is shown.
            Return calculatorFrom IsNot Nothing AndAlso calculatorFrom.Visible
        End Get
    End Property

    ''' <summary>
    ''' 部門管理を使用するかどうか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property BumonKanriShiyoKbn() As Boolean
        Get
            Return Me._BumonKanriShiyoKbn
        End Get
    End Property
    Private ReadOnly Property ProjectKanriShiyoKbn() As Boolean
        Get
            Return _ProjectKanriShiyoKbn
        End Get
    End Property
#End Region

#End Region

#End Region

#Region "イベント"

#Region "コントロールイベント"
    ''' <summary>
    ''' Sets the control up once its handle exists. The steps depend on their order: controlData
    ''' must be loaded before KomonsakiData and BasicInfoData are read further down.
    ''' </summary>
    Private Sub ZaiShiwakeListInputControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' In the designer no service calls or grid setup take place.
            If (Me.DesignMode) Then Return
            Me.m_SystemKbn = AccessController.Instance.isZaimu(UserContext)

            'コントロール使用情報を取得する
            Me.controlData = New ZaiFw2ShiwakeListInputControlLogicGW().GetShiwakeListInputControlData(UserContext)

            ' Runs right after controlData is assigned, so it can use the loaded data.
            Me.SetLoadData()

            'キー入力を親画面で先に受け取る
            Me.ParentForm.KeyPreview = True

            '電卓表示用にショートカットを登録
            Dim colIndex(0) As Integer
            ' One array holding -1 is shared by all three shortcut registrations below.
            colIndex(0) = -1
            CType(dgdShiwakeDenpyo, MultiRowSheet).Shortcuts.Add(Keys.F4, colIndex)

            'リセットするためのショートカット登録
            CType(dgdShiwakeDenpyo, MultiRowSheet).Shortcuts.Add(Keys.Back Or Keys.Space Or Keys.Alt, colIndex)
            ' Each call combines key flags with Or into a single key value that the grid treats as
            ' one shortcut.
            CType(dgdShiwakeDenpyo, MultiRowSheet).Shortcuts.Add(Keys.Up Or Keys.Alt, colIndex)

            Me.dgdShiwakeDenpyo.UseToolTip = True
            Me.dgdShiwakeDenpyo.IsUseCustomToolTipInfo = True
            ' A new, empty tooltip collection replaces any collection the grid had. Custom tooltip
            ' info is switched on in the line before.
            Me.dgdShiwakeDenpyo.CustomToolTipInfo = New SheetToolTipDataCollection
            Me.dgdShiwakeDenpyo.ToolTipDisplayAdjustYPosition = -40

            'キー操作の初期化
            Me.dgdShiwakeDenpyo.Controller.IsFocusMoveOnEnter = False ' Enterキー:フォーカス移動OFF
            Me.dgdShiwakeDenpyo.Controller.IsCellMoveOnTab = True       ' Tabキー:セル移動ON
            Me.dgdShiwakeDenpyo.Controller.IsMoveOnTab = False
            CType(dgdShiwakeDenpyo, MultiRowSheet).ColumnHeaders.HideSplitLine = CType(3, DirectionMode)

            'フリガナ取得対象のIMEへの参照を取得
            Me.Furigana = CType(Me.dgdShiwakeDenpyo, MultiRowSheet).Ime

            'IME
            SetDenpyoDateInputMode(False, IsWarekiInput)
            ' The kamoku IME mode is read once here and kept. Later changes to what
            ' GetKamokuIMEMode would return are not picked up without reloading.
            kamokuImeMode = GetKamokuIMEMode()

            '勘定科目を初期化
            guiKamokuGuide.ParentForm = ParentForm
            ' Each guide is given ParentForm before InitializeGuide; all five guides below follow
            ' this order.
            guiKamokuGuide.InitializeGuide()

            '勘定科目候補を初期化
            guiKamokuCandidatesGuide.ParentForm = ParentForm
            guiKamokuCandidatesGuide.InitializeGuide()

            '補助科目を初期化
            guiHojoGuide.ParentForm = ParentForm
            guiHojoGuide.InitializeGuide()

            '部門を初期化
            Me.guiBumonGuide.ParentForm = Me.ParentForm
            Me.guiBumonGuide.InitializeGuide()

            '課税区分ガイドを初期化
            guiKazeiKbnGuide.KazeiType = KomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn
            ' Only the first client-info row is read. An empty table throws here, which sends Load
            ' to its catch and skips every step after this one.
            guiKazeiKbnGuide.JigyobunruiType = KomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' Both invalid-tax-category flags are off, and they are set before InitializeGuide
            ' runs on this guide.
            Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = New ZaiFwInvalidKazeiKbnUseSettingData With {
                .IsUseVer27_0 = False,
                .IsUseVer27_2 = False
            }
            Me.guiKazeiKbnGuide.ParentForm = Me.ParentForm
            guiKazeiKbnGuide.InitializeGuide()

            '適格区分ガイドを初期化
            guiTokureiGuide.ParentForm = Me.ParentForm
            guiTokureiGuide.InitializeGuide()

            '一覧表示用リストボックスを追加
            Me.DropDownListFrom.Controls.Add(Me.DropDownListbox)
            ' The list box fills the drop-down form, and that form is owned by the parent form.
            ' Leave and Disposed both rely on DropDownListFrom existing once Load gets past this
            ' point.
            Me.DropDownListFrom.Owner = Me.ParentForm
            Me.DropDownListbox.Dock = DockStyle.Fill
            AddHandler Me.DropDownListbox.Click, AddressOf DropDownListbox_Click

            ' This is the same date that isShohizeiEnable and GetShohizeiSetting fall back to for
            ' Date.MinValue.
            Me.yokkiToDate = CType(ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.YokkiKessan), DateTime)
            ' The first basic-info row's input start month is passed together with 1 to the month
            ' calculation. An empty basic-info table would throw and skip the rest of Load.
            Me.shiwakeInputStartDate = New ZaiFwTsukisuCalcLogicGW().GetTsukiFromDate(UserContext, 1, controlData.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

            'インボイス経過措置期間設定
            Dim seikyuKbnData = Me.seikyuKbnLogicGW.GetSeikyuKbnData(UserContext)
            ' Only rows with a non-null Keikasochi and a date after DateTime.MinValue are used.
            ' Min on an empty sequence of DateTime throws InvalidOperationException, which ends
            ' Load at its catch.
            Me._invoiceKeikasochiFrom = (From seikyuKbn In seikyuKbnData.M_ZaiSeikyuKbnInfo
                                       Where seikyuKbn.IsKeikasochiNull() = False AndAlso seikyuKbn.KeikasochiTekiyoDate > DateTime.MinValue
                                        Select seikyuKbn.KeikasochiTekiyoDate).Min
            ' Max over the same filter. The two dates bound the transition period that
            ' InvoiceKeikasochiFrom and InvoiceKeikasochiTo return.
            Me._invoiceKeikasochiTo = (From seikyuKbn In seikyuKbnData.M_ZaiSeikyuKbnInfo
                                       Where seikyuKbn.IsKeikasochiNull() = False AndAlso seikyuKbn.KeikasochiTekiyoDate > DateTime.MinValue
                                        Select seikyuKbn.KeikasochiTekiyoDate).Max

            'アクティブ化通知
            AddHandler Me.ParentForm.Activated, AddressOf ParentForm_Activated
            '親画面のコントロールがサイズ変更された時の動作　
            AddHandler Me.ParentForm.Move, AddressOf Parent_Move
            ' Both Move and SizeChanged of the direct parent go to the same Parent_Move handler as
            ' the form's Move.
            AddHandler Me.Parent.Move, AddressOf Parent_Move
            AddHandler Me.Parent.SizeChanged, AddressOf Parent_Move

            '電卓を初期化
            InitCalculator()

            ' Uses the property setter. If the verification column is known and visible, it is
            ' hidden and the control shrinks to MinimumSize.Width.
            IsVerification = False

            ' InitData runs after the calculator is set up, and the fixed guide is initialised
            ' last.
            Me.InitData()

            '固定ガイド初期化
            Me.InitFixGuide()

        Catch ex As Exception
            ' Any exception in the steps above shows this message and ends Load there. Later
            ' steps, such as the event hooks and InitData, do not run.
            UIUtil.ShowErrorMessage("仕訳訂正コントロールロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Runs each time the control is placed under a new parent. It repeats the form-level setup
    ''' from Load for whatever form now holds the control.
    ''' </summary>
    Private Sub ZaiShiwakeListInputControl_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        Try
            ' The check is written as Is Nothing = False; it passes only when a parent form
            ' exists, so removing the control from a form does nothing here.
            If Me.ParentForm Is Nothing = False Then
                Me.ParentForm.KeyPreview = True
                AddHandler Me.ParentForm.Activated, AddressOf ParentForm_Activated
                AddHandler Me.ParentForm.Move, AddressOf Parent_Move
                AddHandler Me.Parent.Move, AddressOf Parent_Move
                AddHandler Me.Parent.SizeChanged, AddressOf Parent_Move
                ' The fixed guide is rebuilt for the new form, just as at the end of Load.
                InitFixGuide()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロール親フォーム変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ZaiShiwakeListInputControl_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Enter
        Try
            'シート上に表示されている行数が0件の場合には、次のオブジェクトにフォーカスを移す
            If CType(dgdShiwakeDenpyo, MultiRowSheet).MaxMRows = 0 Then
                ' The next control after this one (the form's active control while it is entered; Mono
                ' updates that only after Enter, and the control after the old one is this one again).
                Me.ParentForm.SelectNextControl(Me, True, True, True, True)
                ' The function keys get the same "none" state as in Leave, because the grid never
                ' takes focus in this case.
                Me.SetFunction("none")

                Return
            End If

            ' Focus goes on to the grid itself, and then the function keys are set from the grid's
            ' active cell key, so they match the cell the user lands on.
            Me.dgdShiwakeDenpyo.Focus()

            Me.SetFunction(CType(Me.dgdShiwakeDenpyo, MultiRowSheet).ActiveCellKey)
            Me.SetFixGuide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールのフォーカス取得時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Whenever focus leaves the control, the calculator is closed and the drop-down form is
    ''' hidden, so neither stays on screen over other controls.
    ''' </summary>
    Private Sub ZaiShiwakeListInputControl_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Leave
        Try
            If Me.IsShowCalculator = True Then
                Me.CloseCalculator()
            End If

            If Me.DropDownListFrom.Visible = True Then
                Me.DropDownListFrom.Visible = False
            End If

            ' Clears the function-key state, the same as when Enter finds no rows.
            Me.SetFunction("none")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールからフォーカスが外れた時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ZaiShiwakeListInputControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Try
            ' A click on the control's own surface, outside the grid, closes an open calculator.
            If Me.IsShowCalculator = True Then
                Me.CloseCalculator()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳訂正コントロールのクリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' カスタムコントロールが破棄されるときの処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiShiwakeListInputControl_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Each object is released and then set to Nothing. The Is Nothing checks let every step be
        ' skipped when the object was never created.
        Try
            If (Me.controlData Is Nothing = False) Then
                Me.controlData.Dispose()
            End If
            Me.controlData = Nothing

            '内部で管理している対象テーブルの破棄
            If (Me.m_ShiwakeData Is Nothing = False) Then
                ' Data sets are cleared of their rows before they are disposed.
                Me.m_ShiwakeData.Clear()
                Me.m_ShiwakeData.Dispose()
            End If
            Me.m_ShiwakeData = Nothing

            '顧問先データ
            If Me.dmmyKomonsakiInfo Is Nothing = False Then
                Me.dmmyKomonsakiInfo.Clear()
                Me.dmmyKomonsakiInfo.Dispose()
            End If
            Me.dmmyKomonsakiInfo = Nothing

            If Me.dmmyEarlyShohizei Is Nothing = False Then
                Me.dmmyEarlyShohizei.Clear()
                Me.dmmyEarlyShohizei.Dispose()
            End If
            Me.dmmyEarlyShohizei = Nothing

            '税率リスト
            Me.zeiritsuListData = Nothing
            ' Goes through the property setter, which only clears the backing field.
            Me.FintechInfoResult = Nothing

            If prmShiwakeKazeiKbnError Is Nothing = False Then
                prmShiwakeKazeiKbnError.Dispose()
            End If
            prmShiwakeKazeiKbnError = Nothing
            If prmShiwakeShohizeiKbnDefault Is Nothing = False Then
                ' prmShiwakeShohizeiKbnDefault is disposed here but set to Nothing only further
                ' down, after the shohizei logic data set has been released.
                prmShiwakeShohizeiKbnDefault.Dispose()
            End If
            shohizeiLogicShiwakeRow = Nothing
            If shohizeiLogicShiwakeDs Is Nothing = False Then
                shohizeiLogicShiwakeDs.Clear()
                shohizeiLogicShiwakeDs.Dispose()
            End If
            shohizeiLogicShiwakeDs = Nothing
            prmShiwakeShohizeiKbnDefault = Nothing
            If kazeiKbnbetsuDefaultData Is Nothing = False Then
                kazeiKbnbetsuDefaultData.Dispose()
            End If
            kazeiKbnbetsuDefaultData = Nothing

            Me.m_ShiwakeKingakuInputControlData = Nothing

            Me.Furigana = Nothing

            If Me.objCalculator Is Nothing = False Then
                ' The calculator label is disposed only when objCalculator exists; both references
                ' are set to Nothing either way.
                If Me.lblCalculatorDisplayKingaku IsNot Nothing Then
                    Me.lblCalculatorDisplayKingaku.Dispose()
                End If
                Me.objCalculator.Dispose()
            End If
            Me.lblCalculatorDisplayKingaku = Nothing
            Me.objCalculator = Nothing

            If Me.DropDownListFrom IsNot Nothing Then
                ' The list box is disposed before the drop-down form that hosts it.
                If Me.DropDownListbox IsNot Nothing Then
                    Me.DropDownListbox.Dispose()
                End If

                Me.DropDownListbox = Nothing
                Me.DropDownListFrom.Dispose()
            End If
            Me.DropDownListFrom = Nothing

            If (Me.frmProgress Is Nothing = False) Then
                Me.frmProgress.Dispose()
            End If
            Me.frmProgress = Nothing

            'イベントの登録を解除
            If Me.ParentForm IsNot Nothing Then
                ' These removals mirror the AddHandler calls made in Load and ParentChanged for
                ' the form's Activated and Move events.
                RemoveHandler Me.ParentForm.Activated, AddressOf ParentForm_Activated
                '親画面のコントロールがサイズ変更された時の動作　
                RemoveHandler Me.ParentForm.Move, AddressOf Parent_Move
            End If
            ' These removals are skipped when ParentForm or Parent is already Nothing, so the
            ' function-key handlers below are still removed from m_FunctionControl.
            If Me.Parent IsNot Nothing Then
                ' Mirrors the Parent.Move and Parent.SizeChanged hooks, both of which go to
                ' Parent_Move.
                RemoveHandler Me.Parent.Move, AddressOf Parent_Move
                RemoveHandler Me.Parent.SizeChanged, AddressOf Parent_Move
            End If

            If (Me.m_FunctionControl Is Nothing = False) Then
                'ファンクションキーのイベントハンドラを解除
                RemoveHandler m_FunctionControl.F2KeyDown, AddressOf F2_KeyDown
                ' The F2, F3, F4 and shift-F5 handlers are all removed from m_FunctionControl
                ' before the reference is set to Nothing.
                RemoveHandler m_FunctionControl.F3KeyDown, AddressOf F3_KeyDown
                RemoveHandler m_FunctionControl.F4KeyDown, AddressOf F4_KeyDown
                RemoveHandler m_FunctionControl.SF5KeyDown, AddressOf SF5_KeyDown
            End If
            Me.m_FunctionControl = Nothing

            Me.dateUtil = Nothing

        Catch ex As Exception
            ' An exception during disposal is ignored without any message, and the remaining
            ' release steps after the failing one are skipped.
            Return
        End Try
    End Sub
#End Region

#End Region

End Class
