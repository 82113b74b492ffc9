' Shows a grid guide of Renso Tekiyo entries from the parent's TekiyoRensoData, filtered to the
' Kari and Kashi account IDs or to one Shitei account, and lets the user pick one by double-click,
' by typed number or by furigana prefix. InitializeGuide builds the empty DispTable schema and
' loads the SeikyuKbn master. GetGuideData wraps the parent's table in two DataViews, and
' GuideSetting filters and sorts them, lays their rows into three five-column blocks, binds the
' result to shtRensoTekiyo, then numbers, colors and labels the sheet. The double-click, number
' and furigana paths each end in SelectGuide after SetKariKashiClick records the chosen side,
' which GetSelectRow and IncrementUseCount then read. A KamokuNaibuID_Shitei of -1 means no
' designated account and selects the two-sided layout throughout, while BackupData captures this
' state for ReBuildGuide to replay.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
'''   ガイドクラス(連想摘要)
''' </summary>
''' <remarks>
'''   連想摘要ガイドを表示する処理と検索を行う
''' </remarks>
Public Class ZaiFwImplantGuideRensoTekiyo
    Inherits ZaiFwImplantGuideBase

#Region "実装項目"
    ''' <summary>
    ''' Filled by GetGuideData from the parent's TekiyoRensoData; UpdateUseCount sends this dataset
    ''' to the gateway, so only changes made to its own table reach the database.
    ''' </summary>
    <Description("ガイド内のデータセットを取得または設定します。")>
    <Category("Jalnorex")>
    Public Property GuideData() As ZaiTekiyoRensoData
        Get
            Return m_GuideData
        End Get
        Set(ByVal value As ZaiTekiyoRensoData)
            m_GuideData = value
        End Set
    End Property

    ''' <summary>
    ''' The Kari view is this dataset's table DefaultView, so UseCount edits through that view land
    ''' here; the Kashi view sits on a copy of the table and its edits do not.
    ''' </summary>
    Private m_GuideData As ZaiTekiyoRensoData

    ''' <summary>
    ''' ガイドのソート順を指定します。
    ''' </summary>
    <DefaultValue(0)>
    <Category("Jalnorex")>
    <Description("ガイドのソート順を指定します。")>
    Public Property SortKbn As Integer
        Get
            Return m_SortKbn
        End Get
        Set(ByVal value As Integer)
            m_SortKbn = value
        End Set
    End Property

    ''' <summary>
    ''' ガイドの振り仮名検索機能の使用有無を設定・取得します。
    ''' </summary>
    <DefaultValue(False)>
    <Description("振り仮名絞込みの使用有無を設定・取得する。")>
    <Category("Jalnorex")>
    Public Property IsFuriganaSerch As Boolean
        Get
            Return m_IsFuriganaSearch
        End Get
        Set(ByVal value As Boolean)
            m_IsFuriganaSearch = value
        End Set
    End Property

    <Category("Jalnorex")>
    <Description("借方の科目内部ID")>
    Public Property KamokuNaibuID_Kari() As Integer
        Get
            Return m_KamokuNaibuID_Kari
        End Get
        Set(ByVal Value As Integer)
            m_KamokuNaibuID_Kari = Value
            ' Changing either side ID drops any designated account, which returns GuideSetting,
            ' NumberReset and the selection methods to the two-sided layout.
            m_KamokuNaibuID_Shitei = -1
        End Set
    End Property
    Private m_KamokuNaibuID_Kari As Integer

    <Description("貸方の科目内部ID")>
    <Category("Jalnorex")>
    Public Property KamokuNaibuID_Kashi() As Integer
        Get
            Return m_KamokuNaibuID_Kashi
        End Get
        Set(ByVal Value As Integer)
            m_KamokuNaibuID_Kashi = Value
            m_KamokuNaibuID_Shitei = -1
        End Set
    End Property
    Private m_KamokuNaibuID_Kashi As Integer

    ''' <summary>
    ''' -1 means no designated account. The Kari and Kashi setters and InitializeGuide all reset it
    ''' to -1, so a Shitei ID must be assigned after the side IDs to take effect.
    ''' </summary>
    Private m_KamokuNaibuID_Shitei As Integer = -1
    ''' <summary>
    ''' Chooses the view sort in GuideSetting: 0 by RensoTekiyoNumber, 1 by Furigana then number, 2
    ''' by UseCount descending then number; any other value leaves the sort string empty.
    ''' </summary>
    Private m_SortKbn As Integer = 0
    ''' <summary>
    ''' Gates SelectFurigana in SearchGuide; when False, a non-numeric code finds nothing and a
    ''' numeric code that misses in SelectHeader is not retried.
    ''' </summary>
    Private m_IsFuriganaSearch As Boolean = False

    <Category("Jalnorex")>
    <Description("指定科目の科目内部ID")>
    Public Property KamokuNaibuID_Shitei() As Integer
        Get
            Return m_KamokuNaibuID_Shitei
        End Get
        Set(ByVal Value As Integer)
            ' Unlike the side setters, this setter touches no other field; GuideSetting must run
            ' afterwards for the layout to change.
            m_KamokuNaibuID_Shitei = Value
        End Set
    End Property

    Private m_KamokuName_Kari As String
    Public Property KamokuName_Kari() As String
        Get
            Return m_KamokuName_Kari
        End Get
        Set(ByVal Value As String)
            m_KamokuName_Kari = Value
        End Set
    End Property

    Private m_KamokuName_Kashi As String
    Public Property kamokuname_kashi() As String
        Get
            Return m_KamokuName_Kashi
        End Get
        Set(ByVal Value As String)
            m_KamokuName_Kashi = Value
        End Set
    End Property

    Private m_KamokuName_Shitei As String
    Public Property KamokuName_Shitei() As String
        Get
            Return m_KamokuName_Shitei
        End Get
        Set(ByVal Value As String)
            m_KamokuName_Shitei = Value
        End Set
    End Property

    ''' <summary>
    ''' When True, GuideSetting sets KariPriority to False whatever the entry counts, so the Kari
    ''' side keeps one block and the Kashi side spreads over two.
    ''' </summary>
    <Description("True：固定モード　False：非固定モード")>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    Public Property FixMode() As Boolean
        Get
            Return m_FixMode
        End Get
        Set(ByVal value As Boolean)
            m_FixMode = value
        End Set
    End Property

    Private m_FixMode As Boolean

    ''' <summary>
    ''' 借方：True
    ''' 貸方:False
    ''' </summary>
    ''' <remarks>固定科目はFalseで設定する</remarks>
    <DefaultValue(False)>
    <Category("Jalnorex")>
    <Browsable(False)>
    Public Property KariKashiClick As Boolean
        Get
            Return m_KariKashiClick
        End Get
        Set(ByVal value As Boolean)
            m_KariKashiClick = value
        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackupData As Object
        Get
            ' Packs the search string, sheet position, focus, account IDs and names, modes and
            ' filters into a RensoTekiyoGuideState, returned boxed as an Object.
            Dim state As RensoTekiyoGuideState
            state.SearchGuideString = Me.SearchGuideString
            state.ShtPosition = Me.GetSheetPosition(Me.shtRensoTekiyo)
            state.IsFocus = Me.shtRensoTekiyo.Focused
            state.KamokuNaibuID_Kari = Me.m_KamokuNaibuID_Kari
            state.KamokuNaibuID_Kashi = Me.KamokuNaibuID_Kashi
            state.KamokuNaibuID_Shitei = Me.KamokuNaibuID_Shitei
            state.KamokuName_Kari = Me.KamokuName_Kari
            state.kamokuname_kashi = Me.kamokuname_kashi
            state.kamokuname_Shitei = Me.KamokuName_Shitei
            state.FixMode = Me.FixMode
            state.KariPriority = Me.KariPriority
            state.KariKashiClick = Me.m_KariKashiClick
            state.nowAdditionalFilter = Me.nowAdditionalFilter
            state.oldAdditionalFilter = Me.oldAdditionalFilter

            Return state
        End Get
        Set(ByVal value As Object)
            ' Nothing is ignored; any other object that is not a boxed RensoTekiyoGuideState makes
            ' CType throw. Sheet position and focus are only stored here and are applied later by
            ' ReBuildGuide.
            If Not value Is Nothing Then
                Dim state As RensoTekiyoGuideState = CType(value, RensoTekiyoGuideState)
                Me.SearchGuideString = state.SearchGuideString
                Me.m_shtPosition = state.ShtPosition
                Me.m_IsFocus = state.IsFocus
                ' Order matters: the Kashi property setter resets the Shitei ID to -1, so the
                ' Shitei ID is restored after it; the Kari ID goes straight to the field and
                ' resets nothing.
                Me.m_KamokuNaibuID_Kari = state.KamokuNaibuID_Kari
                Me.KamokuNaibuID_Kashi = state.KamokuNaibuID_Kashi
                Me.KamokuNaibuID_Shitei = state.KamokuNaibuID_Shitei
                Me.KamokuName_Kari = state.KamokuName_Kari
                Me.kamokuname_kashi = state.kamokuname_kashi
                Me.KamokuName_Shitei = state.kamokuname_Shitei
                Me.FixMode = state.FixMode
                Me.KariPriority = state.KariPriority
                Me.m_KariKashiClick = state.KariKashiClick
                Me.nowAdditionalFilter = state.nowAdditionalFilter
                Me.oldAdditionalFilter = state.oldAdditionalFilter
            End If
        End Set
    End Property

    ''' <summary>
    ''' When True, the third block holds the InvoiceTokurei rows numbered "+Renban" instead of
    ''' ordinary entries, one block fewer is left for entries, and the merged template cell, tokurei
    ''' label and tokurei border are shown.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Description("帳簿のみ保存の特例ガイドを表示するか否かを設定又は取得します。")>
    Public Property IsInvoiceTokurei As Boolean = False

#End Region

#Region "変数"
    Private m_GuideView_Kari As DataView      'ガイドで表示している行が入ったデータビュー(借方)
    Private m_GuideView_Kashi As DataView     'ガイドで表示している行が入ったデータビュー(貸方)
    ''' <summary>
    ''' Rebuilt by each GuideSetting call as a fresh copy of m_InitDs and bound to the sheet as its
    ''' data source.
    ''' </summary>
    Private m_DispData As DataSet       'ガイド表示するデータ
    ''' <summary>
    ''' Empty schema built in InitializeGuide; GuideSetting copies it, so display rows start empty
    ''' on each rebuild.
    ''' </summary>
    Private m_InitDs As DataSet         'ガイドを初期表示で作成するデータセット
    ''' <summary>
    ''' nowAdditionalFilter holds the filter last passed to GuideSetting; SearchGuide copies it to
    ''' oldAdditionalFilter before searching so SelectFurigana can restore it when nothing matches.
    ''' </summary>
    Private nowAdditionalFilter As String   'ガイドの追加フィルタ
    Private oldAdditionalFilter As String   'ガイドの追加フィルタ
    ''' <summary>
    ''' Recomputed in two-sided GuideSetting: True when the Kari view has at least as many entries
    ''' as the Kashi view and FixMode is off. It decides which side spreads over two blocks, where
    ''' numbering switches to 51, and the label widths.
    ''' </summary>
    Private KariPriority As Boolean
    Private m_KariKashiClick As Boolean
    ''' <summary>
    ''' "0" or "1"; InitializeGuide sets "1" from the parent's license option. It is passed to
    ''' GetGuideShohizeiKbnName and, when "1", turns on the tax and Seikyu cell coloring in
    ''' GuideSetting. Nothing in this class sets it back to "0".
    ''' </summary>
    Private m_KazeiKbnOutputKbn As String = "0"
    Private m_ShohizeiKazeiKbn40Color As Color
    Private m_ShohizeiKazeiKbn50Color As Color
    Private m_ShohizeiKazeiKbn60Color As Color
    ''' <summary>
    ''' Set by ChangeColor and never cleared in this class; once True, GuideSetting and SetRowNumber
    ''' stop forcing white backgrounds and black or white text, so theme colors stay.
    ''' </summary>
    Private isChangeColor As Boolean
    ''' <summary>
    ''' Loaded in InitializeGuide and queried by SetMeisaiRowData for each written entry, so
    ''' InitializeGuide must run before GuideSetting.
    ''' </summary>
    Private seikyuKbnMasterData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>
    ''' 0 means the template font size has not been captured; the tokurei branch of GuideSetting
    ''' captures it before shrinking the font, and the other branch restores only when it is
    ''' nonzero.
    ''' </summary>
    Private defaultFontSize As Single = 0
    ''' <summary>
    ''' Filled by the BackupData setter and applied by ReBuildGuide after the sheet is rebuilt.
    ''' </summary>
    Private m_shtPosition As SheetPositionStatus
    Private m_IsFocus As Boolean

    ''' <summary>
    ''' Value snapshot used by BackupData; each field mirrors the class field of the same name.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Structure RensoTekiyoGuideState
        Public SearchGuideString As String
        Public ShtPosition As SheetPositionStatus
        Public IsFocus As Boolean
        Public KamokuNaibuID_Kari As Integer
        Public KamokuNaibuID_Kashi As Integer
        Public KamokuNaibuID_Shitei As Integer
        Public KamokuName_Kari As String
        Public kamokuname_kashi As String
        Public kamokuname_Shitei As String
        Public FixMode As Boolean
        Public KariPriority As Boolean
        Public KariKashiClick As Boolean
        Public nowAdditionalFilter As String
        Public oldAdditionalFilter As String
    End Structure
#End Region

#Region "初期定義"
    ''' <summary>
    ''' Each entry takes five sheet columns. As the code reads them, offset 0 shows the row number,
    ''' 1 the name, 2 the tax label, 3 the Seikyu label and 4 the RensoTekiyoNumber; the three
    ''' blocks start at columns 0, 5 and 10.
    ''' </summary>
    Private Const ColCount As Integer = 5
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "連想摘要シート変更イベント"
    ''' <summary>
    ''' 連想摘要の行を選択した場合にセルの連想摘要情報をコントロールに取得する
    ''' </summary>
    Private Sub shtRensoTekiyo_CellDoubleClick(
        ByVal sender As Object,
        ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs
    ) Handles shtRensoTekiyo.CellDoubleClick

        ' Double-clicks do nothing unless a target control is set; the Leave handler clears it.
        If (Not Me.TargetControl Is Nothing) Then

            ' Each entry spans ColCount sheet columns, so this maps any clicked column to the
            ' RensoTekiyoNumber column of its block. For example, column 7 gives (7 \ 5) * 5 + 4 =
            ' 9. iCol - 4 is then the block's number column.
            Dim iCol As Integer = CInt((e.Position.Column \ ColCount) * ColCount + ColCount - 1)
            Dim Selobj As Object, iTargetCol As Integer

            '帳簿のみ保存の特例
            If IsInvoiceTokurei AndAlso iCol >= 10 Then
                ' In the tokurei block the number column holds "+Renban" text, so only values that
                ' start with "+" and are numeric go to SelectGuide, as a string. For example a
                ' click in column 12 gives iCol 14 and reads column 10.
                Dim obj As Object = shtRensoTekiyo(e.Position.MRow, iCol - 4, e.Position.Row).Value
                If obj IsNot Nothing AndAlso obj.ToString.StartsWith("+") AndAlso IsNumeric(obj) Then
                    Me.SelectGuide(obj.ToString)
                End If
            Else
                ' For ordinary blocks the RensoTekiyoNumber is read from the block's last column,
                ' while the side is decided from the displayed number in its first column.
                Selobj = shtRensoTekiyo(e.Position.MRow, iCol, e.Position.Row).Value
                iTargetCol = iCol - 4
                Me.SetKariKashiClick(e.Position.MRow, iTargetCol)

                ' Blank cells hold nothing numeric, so double-clicking them selects nothing.
                If IsNumeric(Selobj) Then
                    Me.SelectGuide(NullReplace.NInt(Selobj))
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' シートがスクロールしたときに行号数を再度設定する
    ''' </summary>
    Private Sub shtKeyTekiyo_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRensoTekiyo.Scroll
        ' NumberReset numbers only the rows now on screen, so numbers are recomputed after each
        ' scroll, with redraw held off meanwhile.
        shtRensoTekiyo.Redraw = False

        'シートのナンバーリングを再度設定
        Me.NumberReset()

        shtRensoTekiyo.Redraw = True
    End Sub

#End Region

#Region "コンテロールのターゲットの制御イベント"
    ''' <summary>
    ''' フォームから離れたときに取得対象のコントロールをnothingにする
    ''' </summary>
    Private Sub ZaiFwImplantGuideRensoTekiyo_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        ' Clearing the target makes later double-clicks no-ops until a target is set again.
        Me.TargetControl = Nothing
    End Sub
#End Region

#Region "ガイド起動ボタン処理"
    ''' <summary>
    ''' ガイドをオープンする処理を行う
    ''' </summary>
    Public Overrides Sub InitializeGuide()
        ' Order matters: GetGuideData at the end calls GuideSetting, which needs m_InitDs, the
        ' colors and the Seikyu master set up first, and the Shitei reset to -1 starts it in the
        ' two-sided layout.
        Me.shtRensoTekiyo.Redraw = False

        MyBase.InitializeGuide()

        Me.KamokuNaibuID_Shitei = -1

        ' Three groups of seven columns, suffixed 1 to 3, one group per five-column sheet block;
        ' SetMeisaiRowData fills a group by its suffix.
        Me.m_InitDs = New DataSet()
        m_InitDs.Tables.Add("DispTable")

        For i As Integer = 1 To 3
            Me.m_InitDs.Tables("DispTable").Columns.Add("Number" & i, GetType(String))
            Me.m_InitDs.Tables("DispTable").Columns.Add("Name" & i, GetType(String))
            Me.m_InitDs.Tables("DispTable").Columns.Add("SyohizeiKbn" & i, GetType(String))
            Me.m_InitDs.Tables("DispTable").Columns.Add("SeikyuKbn" & i, GetType(String))
            Me.m_InitDs.Tables("DispTable").Columns.Add("RensoTekiyoNumber" & i, GetType(Integer))
            ' Unfilled cells keep KazeiKbn -1, which falls to Case Else in GuideSetting's
            ' coloring.
            Me.m_InitDs.Tables("DispTable").Columns.Add("KazeiKbn" & i, GetType(Integer)).DefaultValue = -1
            Me.m_InitDs.Tables("DispTable").Columns.Add("SeikyuControlKbn" & i, GetType(String))
        Next


        If Me.myParent.OptionLicense(2) = 1 Then
            m_KazeiKbnOutputKbn = "1"
        End If

        ''消費税課税区分別に背景色を変更する
        m_ShohizeiKazeiKbn40Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ColorPattern_44)
        m_ShohizeiKazeiKbn50Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ColorPattern_45)
        m_ShohizeiKazeiKbn60Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ColorPattern_46)

        ' Read once per InitializeGuide through the gateway; later GuideSetting calls reuse it.
        Me.seikyuKbnMasterData = New ZaiFwSeikyuKbnLogicGW().GetSeikyuKbnGenpon(Me.UserContext)

        ' Starts with no extra filter, non-fixed mode and Kari priority; GuideSetting recomputes
        ' KariPriority in the two-sided layout.
        Me.nowAdditionalFilter = String.Empty
        Me.oldAdditionalFilter = String.Empty
        Me.m_FixMode = False
        Me.KariPriority = True

        'このとき初めてGetDBをやる
        Me.GetGuideData(False)

        Me.shtRensoTekiyo.Redraw = True
    End Sub

    ''' <summary>
    ''' GuideSetting rebuilds the sheet from the current views. During ReBuildGuide
    ''' IsNotReBuildGuide is False, so redraw stays off here until ReBuildGuide ends. The guide then
    ''' registers itself as the parent's current guide.
    ''' </summary>
    Public Overrides Sub ShowGuide()
        Me.shtRensoTekiyo.Redraw = False
        MyBase.ShowGuide()

        Me.GuideSetting()
        If Me.IsNotReBuildGuide Then
            Me.shtRensoTekiyo.Redraw = True
        End If
        Me.myParent.CurrentImplantGuide = Me
    End Sub
#End Region

#Region "データの取得・設定処理"
    ''' <summary>
    ''' ガイドデータの再設定を行う
    ''' </summary>
    Public Overrides Sub GuideDataSetting()

        ' Keeps the caller's redraw state: redraw is switched off and back on only when it was on
        ' at entry.
        Dim tempRedraw As Boolean = Me.shtRensoTekiyo.Redraw
        If tempRedraw Then
            Me.shtRensoTekiyo.Redraw = False
        End If

        ' A hidden guide is not rebuilt here; ShowGuide calls GuideSetting when it is shown.
        Dim tempVisible As Boolean = Me.Visible
        If tempVisible Then
            'ガイドデータの再設定
            Me.GuideSetting()
        End If

        If tempRedraw Then
            Me.shtRensoTekiyo.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' DBからガイドデータを再取得する
    ''' </summary>
    Public Overrides Sub GetDBtoGuideData()
        ' True makes GetGuideData ask the parent to refresh its TekiyoRensoData before rebuilding
        ' the views.
        Me.GetGuideData(True)
    End Sub

#End Region


    ''' <summary>
    ''' ガイドの情報をメンバ変数に格納する
    ''' </summary>
    Private Sub GetGuideData(ByVal isRead As Boolean)

        ' Skipped in design mode, leaving the views unset.
        If Me.DesignMode Then Return

        Me.shtRensoTekiyo.Redraw = False

        ' Only a reload asks the parent to refresh; the first load from InitializeGuide uses what
        ' the parent already holds.
        If isRead Then
            Me.myParent.RefreshTekiyoRenso()
        End If

        ' CType does not copy, so the guide works on the same object the parent returns.
        Me.m_GuideData = CType(Me.myParent.TekiyoRensoData, ZaiTekiyoRensoData)

        '検索で使用するデータビューをインスタンス化
        Me.m_GuideView_Kari = Me.m_GuideData.M_ZaiTekiyoRenso.DefaultView      '借方
        ' Two views are needed because the Kari and Kashi sides are filtered to different account
        ' IDs at once. The Kari view is the table's own DefaultView, so its filter and sort also
        ' apply to any other user of that DefaultView; the Kashi view is over a copy made now and
        ' does not see later table changes until the next load.
        Me.m_GuideView_Kashi = Me.m_GuideData.M_ZaiTekiyoRenso.Copy.DefaultView    '貸方

        Me.GuideSetting()

        Me.shtRensoTekiyo.Redraw = True
    End Sub

#Region "スクロールバー処理"

    ''' <summary>
    ''' スクロールの処理
    ''' </summary>
    ''' <param name="IsForward">True.ページ数の前進　False.ページ数の前退</param>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        'scroll方向の決定
        '１ページの行数
        Dim scrollLine As Integer

        ' Row scroll moves one line; page scroll moves by the number of rows that fit on screen.
        If isRow Then
            scrollLine = 1
        Else
            scrollLine = Me.GridViewCount()
        End If

        ' Forward scroll clamps the top row at MaxMRows minus the visible rows so the last page
        ' stays full. For example with 30 rows, 10 visible and the top at 15, a page scroll asks
        ' for 25 and is clamped to 20.
        Me.shtRensoTekiyo.Redraw = False

        'スクロールした時の処理
        If IsForward Then
            'スクロールボタン前進
            If (Me.shtRensoTekiyo.TopLeft.MRow + scrollLine) > (Me.shtRensoTekiyo.MaxMRows - Me.GridViewCount()) Then
                '全体の行数-１行目にするとスクロールバー操作で表示していない表示していなくてもフォーカスをあげると入力していたデータを表示してしまう不具合が発生
                Me.shtRensoTekiyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition((Me.shtRensoTekiyo.MaxMRows - Me.GridViewCount()), Me.shtRensoTekiyo.TopLeft.Column)
            Else
                Me.shtRensoTekiyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition((Me.shtRensoTekiyo.TopLeft.MRow + scrollLine), Me.shtRensoTekiyo.TopLeft.Column)
            End If
        Else
            'スクロールボタン後退
            If (Me.shtRensoTekiyo.TopLeft.MRow - scrollLine) < 0 Then
                ' Backward scroll stops at the first row.
                Me.shtRensoTekiyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, Me.shtRensoTekiyo.TopLeft.Column)
            Else
                Me.shtRensoTekiyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition((Me.shtRensoTekiyo.TopLeft.MRow - scrollLine), Me.shtRensoTekiyo.TopLeft.Column)
            End If
        End If

        'シートのナンバーリングを再度設定
        Me.NumberReset()

        Me.shtRensoTekiyo.Redraw = True

    End Sub

#End Region

#Region "科目検索ファンクション"
    ''' <summary>
    ''' ガイドの中から検索の対象となるデータキーがマチする行へフォーカスセットする
    ''' </summary>
    ''' <param name="Code">検索コード</param>
    ''' <returns>True.マチする番号が存在　False.マチする番号が存在しない</returns>
    Public Overrides Function SearchGuide(ByVal Code As String) As Boolean
        ' The saved code lets ReBuildGuide repeat the search after the guide is rebuilt.
        Me.SearchGuideString = Code    'ガイドに表示した検索対象コードをメンバー変数に保存

        Me.shtRensoTekiyo.Redraw = False

        ' Remembers the filter in effect before this search so SelectFurigana can put it back when
        ' nothing matches.
        Me.oldAdditionalFilter = Me.nowAdditionalFilter

        Dim ret As Boolean = False

        ' A numeric code is first matched against the row numbers on screen; only if that fails,
        ' and furigana search is on, is it tried as a furigana prefix. Non-numeric input goes
        ' straight to the furigana search.
        If IsNumeric(Code) Then
            '補助検索
            ret = Me.SelectHeader(Code)
            If Not ret Then
                '対応する科目がない場合は振り仮名検索
                If Me.m_IsFuriganaSearch Then
                    ' GuideSetting with no argument clears any earlier furigana filter, so the new
                    ' prefix filters the full lists.
                    Me.GuideSetting()

                    ret = Me.SelectFurigana(Code)
                End If
            End If
        Else
            '振り仮名検索
            If Me.m_IsFuriganaSearch Then
                Me.GuideSetting()

                ret = Me.SelectFurigana(Code)
            End If
        End If

        If Me.IsNotReBuildGuide Then
            Me.shtRensoTekiyo.Redraw = True
        End If

        Return ret
    End Function
#End Region

#Region "選択モード"

    Public Overloads Function GetSelectRow(ByVal RensoTekiyoNumber As Integer) As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow
        Dim ret As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow = Nothing

        ' Temporarily narrows the Kari view to the number, takes the first match and restores the
        ' saved filter. The appended text starts with AND, so GuideSetting must already have set a
        ' filter. Only the Kari view is searched.
        Dim filter As String = Me.m_GuideView_Kari.RowFilter

        Me.m_GuideView_Kari.RowFilter &= " AND RensoTekiyoNumber=" & RensoTekiyoNumber

        If m_GuideView_Kari.Count = 0 Then
            ret = Nothing
        Else
            ret = CType(m_GuideView_Kari(0).Row, ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow)
        End If

        Me.m_GuideView_Kari.RowFilter = filter

        Return ret

    End Function

    Public Overloads Function GetSelectRow(ByVal RensoTekiyoNumber As Integer, ByVal valKamokuNaibuID As Integer) As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow
        Dim ret As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow = Nothing
        Dim filter As String = String.Empty

        Dim selectView As DataView
        ' The Kari view is used when the last pick was on the Kari side or a Shitei account is
        ' active, otherwise the Kashi view. A row found in the Kashi view belongs to the copied
        ' table, not to m_GuideData.
        If Me.m_KariKashiClick OrElse
            Me.m_KamokuNaibuID_Shitei <> -1 Then
            selectView = Me.m_GuideView_Kari       '建設が使用されている(借方科目のみ)
            filter = Me.m_GuideView_Kari.RowFilter
        Else
            selectView = Me.m_GuideView_Kashi
            filter = Me.m_GuideView_Kashi.RowFilter
        End If

        ' The number and account ID are appended to the current filter, and the original filter is
        ' restored after the lookup so the displayed view is unchanged.
        selectView.RowFilter &= " AND RensoTekiyoNumber=" & RensoTekiyoNumber & " AND KamokuNaibuID = " & valKamokuNaibuID

        If selectView.Count = 0 Then
            ret = Nothing
        Else
            ret = CType(selectView(0).Row, ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow)
        End If

        selectView.RowFilter = filter

        Return ret
    End Function

    ''' <summary>
    ''' 摘要の選択回数を増加する
    ''' </summary>
    ''' <param name="RensoTekiyoNumber"></param>
    Public Sub IncrementUseCount(ByVal RensoTekiyoNumber As Integer)
        'おそらく、内部IDを使っている
        Dim Filter As String = String.Empty

        ' The account ID follows the same priority as elsewhere: the Shitei account first, then
        ' the Kari ID when the last pick was on the Kari side, otherwise the Kashi ID.
        If (Me.m_KamokuNaibuID_Shitei <> -1) Then
            Filter = "KamokuNaibuID=" & Me.m_KamokuNaibuID_Shitei & " AND RensoTekiyoNumber=" & RensoTekiyoNumber
        ElseIf Me.m_KariKashiClick Then
            Filter = "KamokuNaibuID=" & Me.m_KamokuNaibuID_Kari & " AND RensoTekiyoNumber=" & RensoTekiyoNumber
        Else
            Filter = "KamokuNaibuID=" & Me.m_KamokuNaibuID_Kashi & " AND RensoTekiyoNumber=" & RensoTekiyoNumber
        End If

        ' The filter is replaced rather than appended, so the entry is found even while a furigana
        ' filter hides it; the saved filter is put back afterwards.
        Dim BackupFilter As String = Me.m_GuideView_Kari.RowFilter
        Me.m_GuideView_Kari.RowFilter = Filter

        Dim dr As DataRowView
        Dim useCount As Integer = Integer.MinValue
        ' The new count is read from the Kari view, whose rows belong to m_GuideData, so this is
        ' the value UpdateUseCount later saves; for example a stored UseCount of 4 becomes 5.
        If Me.m_GuideView_Kari.Count <> 0 Then
            dr = Me.m_GuideView_Kari(0)
            useCount = NullReplace.NInt(dr.Item("UseCount")) + 1
            dr.Item("UseCount") = useCount
        End If

        Me.m_GuideView_Kari.RowFilter = BackupFilter

        ' The same count is copied into the Kashi view's separate table so its UseCount sort sees
        ' the new value too.
        Dim BackupFilter1 As String = Me.m_GuideView_Kashi.RowFilter
        Me.m_GuideView_Kashi.RowFilter = Filter

        If Me.m_GuideView_Kashi.Count <> 0 Then
            dr = Me.m_GuideView_Kashi(0)
            dr.Item("UseCount") = useCount
        End If

        Me.m_GuideView_Kashi.RowFilter = BackupFilter1
    End Sub

    ''' <summary>
    ''' 選択回数をDBに書き込む
    ''' </summary>
    Public Function UpdateUseCount() As Integer
        ' Writes the counts held in m_GuideData through the gateway and returns its result; counts
        ' changed only in the Kashi copy are not included.
        Dim LogicGW As New ZaiFwTekiyoRensoLogicGW()
        Return LogicGW.UpdateUseCount(UserContext, Me.m_GuideData)
    End Function

#End Region

#Region "ガイド処理"

#Region "コード一致"
    Private Function SelectHeader(
        ByVal code As String
    ) As Boolean
        Dim ret As Boolean = False

        ' Only rows on screen are scanned, the same rows NumberReset numbers, and the code is
        ' compared as text with the shown number. Numbers are shown as two digits, so "05" matches
        ' and "5" does not.
        Dim gridViewCount As Integer = Me.GridViewCount()

        For j As Integer = 0 To 2
            ' col is the number column of block j: 0, 5 or 10.
            Dim col As Integer = j * ColCount
            For i As Integer = 0 To (gridViewCount - 1)
                Dim row As Integer

                row = Me.shtRensoTekiyo.TopLeft.MRow + i

                'フォーカス制御
                If NullReplace.NStr(Me.shtRensoTekiyo(row, col, 0).Value) = code Then
                    'フォーカス・アクティブ位置の決定
                    Me.shtRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(row, col, 0)

                    ' A third-block match while tokurei is on is a "+Renban" row, so the code
                    ' itself goes to SelectGuide; otherwise the side is recorded and the block's
                    ' RensoTekiyoNumber, four columns right, is selected.
                    If IsInvoiceTokurei AndAlso j = 2 Then
                        Me.SelectGuide(code)
                    Else
                        Call SetKariKashiClick(row, col)

                        Me.SelectGuide(Me.shtRensoTekiyo(row, col + 4, 0).Value)
                    End If
                    ret = True

                    ' Exit For leaves only the row loop, so the remaining blocks are still
                    ' scanned.
                    Exit For
                End If
            Next
        Next

        Return ret
    End Function
#End Region

#Region "振り仮名検索"
    ''' <summary>
    ''' 摘要の振り仮名を使った検索
    ''' </summary>
    ''' <param name="FuriganaString">検索文字列</param>
    ''' <remarks>旧ReSearchItem,SearchResultItemについての取得</remarks>
    Private Function SelectFurigana(
        ByVal FuriganaString As String
    ) As Boolean
        Dim ret As Boolean = False
        ' The prefix filter is applied through GuideSetting with the text quote-escaped, so both
        ' views and the sheet are rebuilt with only entries whose Furigana starts with it.
        GuideSetting(" AND Furigana Like'" & Framework.Library.Strings.EscapeQ(FuriganaString, True) & "%'")

        Dim cnt_Kari As Integer = Me.m_GuideView_Kari.Count
        Dim cnt_Kashi As Integer

        ' With a Shitei account the Kashi view is not displayed, so its matches are not counted.
        If Me.m_KamokuNaibuID_Shitei <> -1 Then
            cnt_Kashi = 0
        Else
            cnt_Kashi = Me.m_GuideView_Kashi.Count
        End If

        Dim number As Integer

        ' No match: the filter in effect before the search is restored and False is returned.
        If cnt_Kari = 0 AndAlso cnt_Kashi = 0 Then
            GuideSetting(Me.oldAdditionalFilter)
            ret = False
        ElseIf (cnt_Kari = 1 AndAlso cnt_Kashi = 0) OrElse (cnt_Kari = 0 AndAlso cnt_Kashi = 1) Then
            If cnt_Kari = 0 Then
                number = NullReplace.NInt(Me.m_GuideView_Kashi(0).Item("RensoTekiyoNumber"))
            Else
                number = NullReplace.NInt(Me.m_GuideView_Kari(0).Item("RensoTekiyoNumber"))
            End If

            ' Each block's RensoTekiyoNumber column is scanned over all rows to put the cursor on
            ' the match and record its side from the block's number column.
            For j As Integer = 0 To 2
                Dim col As Integer = j * ColCount + 4
                For i As Integer = 0 To Me.shtRensoTekiyo.MaxMRows - 1
                    Dim pos As New MPosition(i, col, 0)
                    If (Not Me.shtRensoTekiyo(pos).Value Is Nothing) AndAlso (NullReplace.NInt(Me.shtRensoTekiyo(pos).Value) = number) Then
                        Me.shtRensoTekiyo.ActivePosition = pos
                        Me.shtRensoTekiyo.TopLeft = New MPosition(0, 0, 0)
                        'clickedをセット
                        Me.SetKariKashiClick(i, j * ColCount)
                    End If
                Next
            Next

            Me.SelectGuide(number)
            ret = True
        End If

        Return ret
    End Function
#End Region

#Region "ガイドの再設定"

    Public Sub GuideSetting(Optional additionalFilter As String = "")

        ' Stores the filter for SearchGuide to keep as the previous one. additionalFilter is
        ' appended as is, so a non-empty value must start with " AND".
        Me.nowAdditionalFilter = additionalFilter

        Me.m_DispData = Me.m_InitDs.Copy  'ガイドに表示するルックアップ科目のデータテーブルを格納するデータセットをコピー

        Dim sortk As String = String.Empty
        ' Both views get the same sort, so entries appear in the same order on each side.
        Select Case Me.m_SortKbn
            Case 0
                sortk = "RensoTekiyoNumber"
            Case 1
                sortk = "Furigana,RensoTekiyoNumber"
            Case 2
                sortk = "UseCount DESC,RensoTekiyoNumber"
        End Select
        m_GuideView_Kari.Sort = sortk
        Me.m_GuideView_Kashi.Sort = sortk
        Dim val As Integer
        ' With a Shitei account the Kari view shows that account's entries instead of the Kari
        ' account's.
        If (Me.m_KamokuNaibuID_Shitei <> -1) Then
            val = Me.m_KamokuNaibuID_Shitei
        Else
            val = Me.m_KamokuNaibuID_Kari
        End If

        Dim CustomerFilter As String = "KamokuNaibuID=" & val
        If Not additionalFilter = String.Empty Then
            CustomerFilter &= additionalFilter
        End If

        Me.m_GuideView_Kari.RowFilter = CustomerFilter

        ' The Kashi view always filters on the Kashi ID, even in Shitei mode, where that view is
        ' not laid out.
        CustomerFilter = "KamokuNaibuID=" & Me.m_KamokuNaibuID_Kashi
        Dim kashiVal As Integer = Me.m_KamokuNaibuID_Kashi
        If Not additionalFilter = String.Empty Then
            CustomerFilter &= additionalFilter
        End If

        Me.m_GuideView_Kashi.RowFilter = CustomerFilter

        ' These account rows go to SetMeisaiRowData for building tax labels; kariKamokuRow follows
        ' the Shitei account when one is set.
        Dim kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.myParent.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, val)
        Dim kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.myParent.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kashiVal)
        '固定データによるガイドの並び替え

        Dim maxRow As Integer

        If Not Me.m_KamokuNaibuID_Shitei = -1 Then
            '------------------------------------------------------
            '貸方のガイドを表示する場合

            Dim KariView As DataView = Me.m_GuideView_Kari
            Dim viewCount As Integer = GridViewCount()

            maxRow = viewCount

            ' The table gets at least a screenful of rows, and more when there are more entries or
            ' more tokurei rows.
            If maxRow < KariView.Count Then
                maxRow = KariView.Count
            End If

            '帳簿のみ保存の特例
            If IsInvoiceTokurei AndAlso maxRow < CType(myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo, DataTable).Rows.Count Then
                maxRow = CType(myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo, DataTable).Rows.Count
            End If

            ' maxRow becomes the last index, so the loop below adds exactly the counted number of
            ' rows.
            maxRow -= 1

            ' With tokurei on only the first two blocks take entries; the third is kept for
            ' tokurei rows.
            Dim maxCol As Integer = If(IsInvoiceTokurei, 1, 2)

            For i As Integer = 0 To maxRow
                Dim newRow As DataRow
                newRow = Me.m_DispData.Tables("DispTable").NewRow
                Me.m_DispData.Tables("DispTable").Rows.Add(newRow)
            Next

            Dim firstRow As Integer = 0

            For Each kariRow As DataRowView In KariView
                For col As Integer = 0 To maxCol
                    ' Entry k goes to row k of block 1, row k minus viewCount of block 2 and row k
                    ' minus twice viewCount of block 3, skipping negative rows. For example with
                    ' 10 visible rows, entry 12 is written to row 12 of block 1 and row 2 of block
                    ' 2, so the blocks read on as one list from the top.
                    Dim setRow As Integer = (firstRow - (col * viewCount)) ' DataTableの設定位置
                    If (setRow >= 0) Then
                        '　今の段の処理
                        Me.SetMeisaiRowData(Me.m_DispData.Tables("DispTable").Rows(setRow), kariRow, (col + 1), kariKamokuRow)
                    End If
                Next
                firstRow += 1
            Next

        Else
            '------------------------------------------------------
            '借方・貸方両方のガイドを表示する場合

            Dim ksView() As DataView = {Me.m_GuideView_Kari, Me.m_GuideView_Kashi}
            Dim kskRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = {kariKamokuRow, kashiKamokuRow}
            '　show（借方と貸方表示する場合）

            Dim kskCnt As Integer

            ' Two-sided mode: the table gets at least a screenful of rows and at least the larger
            ' side's or tokurei's count, while maxRow stays one screenful and is the offset used
            ' when a side spreads over two blocks.
            maxRow = GridViewCount()

            kskCnt = maxRow
            For Each ksv As DataView In ksView
                If kskCnt < ksv.Count Then
                    kskCnt = ksv.Count
                End If
            Next

            '帳簿のみ保存の特例
            If IsInvoiceTokurei AndAlso kskCnt < CType(myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo, DataTable).Rows.Count Then
                kskCnt = CType(myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo, DataTable).Rows.Count
            End If

            kskCnt -= 1

            For i As Integer = 0 To kskCnt
                Dim newRow As DataRow
                newRow = Me.m_DispData.Tables("DispTable").NewRow
                Me.m_DispData.Tables("DispTable").Rows.Add(newRow)
            Next

            '優先表示は借方
            Me.KariPriority = True
            ' Kari keeps priority unless it has fewer entries than Kashi, and FixMode always gives
            ' priority to Kashi; the priority side is the one spread over two blocks.
            If Not Me.m_FixMode Then
                If (Me.m_GuideView_Kari.Count < Me.m_GuideView_Kashi.Count) Then
                    Me.KariPriority = False
                End If
            Else
                Me.KariPriority = False
            End If

            '2.データテーブルへのデータ格納処理

            For i As Integer = 0 To ksView.Length - 1

                ' isOutput marks a side written down a single block: the non-priority side, or
                ' both sides when tokurei is on.
                Dim isOutput As Boolean = False
                If IsInvoiceTokurei Then
                    isOutput = True
                Else
                    If Me.KariPriority Then
                        If i = 1 Then
                            isOutput = True
                        End If
                    Else
                        If i = 0 Then
                            isOutput = True
                        End If
                    End If
                End If

                If isOutput Then
                    ' Kari goes to block 1; Kashi goes to block 3, or to block 2 when tokurei
                    ' keeps block 3.
                    Dim maxCol As Integer = 1
                    If i = 1 Then
                        If IsInvoiceTokurei Then
                            maxCol = 2
                        Else
                            maxCol = 3
                        End If
                    End If

                    Dim firstRow As Integer = 0

                    For Each Row As DataRowView In ksView(i)

                        Me.SetMeisaiRowData(Me.m_DispData.Tables("DispTable").Rows(firstRow), Row, maxCol, kskRow(i))

                        firstRow += 1
                    Next

                Else
                    ' The priority side is written into two adjacent blocks, 1 and 2 for Kari or 2
                    ' and 3 for Kashi, with the same row shift as the Shitei layout and maxRow as
                    ' the offset.
                    Dim firstRow As Integer = 0

                    '　左詰（連番が連続して続くように表示）
                    For Each Row As DataRowView In ksView(i)
                        For col As Integer = 0 To 1
                            Dim idx As Integer = col + 1
                            If i = 1 Then
                                idx += 1
                            End If

                            Dim setRow As Integer = (firstRow - (col * maxRow)) ' DataTableの設定位置

                            If (setRow >= 0) Then
                                '　今の段の処理
                                Me.SetMeisaiRowData(Me.m_DispData.Tables("DispTable").Rows(setRow), Row, idx, kskRow(i))
                            End If
                        Next
                        firstRow += 1
                    Next
                End If
            Next
        End If

        ' With tokurei on, tokurei rows fill the third block from the top; their RensoTekiyoNumber
        ' and KazeiKbn are 0, so clicks on them are recognized by the "+" prefix rather than by
        ' number.
        If Me.IsInvoiceTokurei Then
            Dim count As Integer = 3
            For i As Integer = 0 To CType(Me.myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo, DataTable).Rows.Count - 1
                Dim row As DataRow = Me.m_DispData.Tables("DispTable").Rows(i)
                Dim tokureiRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = Me.myParent.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(i)

                row("Number" & count) = "+" & tokureiRow.Renban
                row("Name" & count) = tokureiRow.TokureiName
                ' The tax cell shows the fixed label only when CheckType is "1", and is blank
                ' otherwise.
                row("SyohizeiKbn" & count) = If(tokureiRow.CheckType = "1", "税込3万未満", "")
                row("SeikyuKbn" & count) = ""
                row("RensoTekiyoNumber" & count) = 0
                row("KazeiKbn" & count) = 0
            Next

            Dim TempTemplate As GrapeCity.Win.ElTabelle.Template = Me.shtRensoTekiyo.Template
            ' Merges template cells (12,0)-(13,0) with a font one point smaller only when nothing
            ' is merged yet, so repeated calls do not shrink it again; the default size is
            ' captured first so it can be restored.
            If TempTemplate.Cells.GetMergedRanges().Count = 0 Then
                If defaultFontSize = 0 Then
                    defaultFontSize = TempTemplate.Cells(12, 0).Font.Size
                End If
                TempTemplate.Cells.Merge(New TRange(12, 0, 13, 0))
                TempTemplate.Cells(12, 0).Font = New Font("ＭＳ ゴシック", defaultFontSize - 1)
                Me.shtRensoTekiyo.Template = TempTemplate
            End If

        Else
            Dim TempTemplate As GrapeCity.Win.ElTabelle.Template = Me.shtRensoTekiyo.Template
            ' Undoes the tokurei merge, restores the captured font size and rebinds cell (13,0) to
            ' SeikyuKbn3; skipped when nothing is merged or no size was captured.
            If TempTemplate.Cells.GetMergedRanges().Count > 0 Then
                If defaultFontSize <> 0 Then
                    TempTemplate.Cells(12, 0).Font = New Font("ＭＳ ゴシック", defaultFontSize)
                    TempTemplate.Cells.Unmerge(New TRange(12, 0, 13, 0))
                    TempTemplate.Cells(13, 0).DataField = "SeikyuKbn3"
                    Me.shtRensoTekiyo.Template = TempTemplate
                End If
            End If
        End If

        ' The sheet is emptied before being rebound to the freshly built DispTable.
        Me.shtRensoTekiyo.MaxMRows = 0
        Me.shtRensoTekiyo.DataSource = Me.m_DispData
        Me.shtRensoTekiyo.DataMember = "DispTable"

        'シートのナンバーリングを再度設定
        Me.NumberReset()

        Me.shtRensoTekiyo.Controller.InitCell()

        '簡単編集の画面背景色
        Dim simpleEdit As Boolean = Not (Me.myParent.ShiwakeInputBaseDataHolder.ShiwakeColor = "0" AndAlso Me.m_KamokuNaibuID_Shitei = -1)

        '消費税課税区分別に背景色を変更する
        If Me.m_KazeiKbnOutputKbn.Equals("1") Then
            ' Coloring runs only in the "1" tax output mode. simpleEdit is True unless
            ' ShiwakeColor is "0" and no Shitei account is set, and when True the Seikyu colors
            ' below are skipped.
            For rowIndex As Integer = 0 To Me.m_DispData.Tables("DispTable").Rows.Count - 1
                For i As Integer = 1 To 3
                    '消費税課税区分別に背景色を変更する
                    If Me.m_KamokuNaibuID_Shitei = -1 Then
                        ' Tax-class ranges color the tax column of block i, i*5-3, which is offset
                        ' 2 of that block; for example block 2 uses column 7.
                        Select Case NullReplace.NInt(Me.m_DispData.Tables("DispTable").Rows(rowIndex)("KazeiKbn" & i))
                            Case 40 To 47
                                Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn40Color
                                If isChangeColor Then
                                    Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).ForeColor = Color.Black
                                End If
                            Case 50 To 57
                                Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn50Color
                                If isChangeColor Then
                                    Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).ForeColor = Color.Black
                                End If
                            Case 60 To 67
                                Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn60Color
                                If isChangeColor Then
                                    Me.shtRensoTekiyo(rowIndex, i * 5 - 3, 0).ForeColor = Color.Black
                                End If
                            ' Other values, including the -1 of unfilled cells, are reset to white
                            ' unless a ChangeColor theme is in force.
                            Case Else
                                If Not isChangeColor Then
                                    '　背景色
                                    If Not CType(Me.shtRensoTekiyo.Item(rowIndex, (i * 5 - 3), 0).BackColor, Color).Equals(Color.White) Then
                                        Me.shtRensoTekiyo.Item(rowIndex, (i * 5 - 3), 0).BackColor = Color.White
                                    End If
                                End If
                        End Select
                    Else
                        ' With a Shitei account no tax labels are built, so the tax column is only
                        ' reset to white.
                        If Not isChangeColor Then
                            '　背景色
                            If Not CType(Me.shtRensoTekiyo.Item(rowIndex, (i * 5 - 3), 0).BackColor, Color).Equals(Color.White) Then
                                Me.shtRensoTekiyo.Item(rowIndex, (i * 5 - 3), 0).BackColor = Color.White
                            End If
                        End If
                    End If

                    '簡単編集の時はセルの背景色を変更しない
                    If Not simpleEdit Then
                        '請求区分別に背景色
                        Dim bck As Color = Nothing
                        ' The Seikyu column, i*5-2, is colored by the entry's ControlKbn from the
                        ' master; values other than "1" to "3" leave bck as Color.Empty.
                        Select Case NullReplace.NStr(Me.m_DispData.Tables("DispTable").Rows(rowIndex)("SeikyuControlKbn" & i))
                            Case "1"
                                bck = Color.FromArgb(CType(-256, Integer))
                            Case "2"
                                bck = Color.FromArgb(CType(-29696, Integer))
                            Case "3"
                                bck = Color.FromArgb(CType(-6632142, Integer))
                        End Select
                        Me.shtRensoTekiyo(rowIndex, i * 5 - 2, 0).BackColor = bck
                    End If
                Next
            Next
        End If

        ' The Kari label names the Shitei account when one is set; the Kashi label always gets the
        ' Kashi name, even when it is hidden.
        If Me.m_KamokuNaibuID_Shitei <> -1 Then
            Me.lblKari.Text = Me.m_KamokuName_Shitei
        Else
            Me.lblKari.Text = Me.m_KamokuName_Kari
        End If
        Me.lblKashi.Text = Me.m_KamokuName_Kashi

        If (Me.m_KamokuNaibuID_Shitei <> -1) Then
            If IsInvoiceTokurei Then
                Dim columnWidth As Integer = 0
                ' columnWidth is the width of one five-column block; labels are sized in whole
                ' blocks, with one-pixel overlaps where they meet.
                For Each width As Integer In Me.shtRensoTekiyo.GetColumnWidth(0, 4)
                    columnWidth += width
                Next
                Me.lblKari.Width = columnWidth * 2 + 1
                Me.lblKashi.Visible = False
                Me.lblTitle.Width = columnWidth * 2 + 1
                Me.lblInvoiceTokurei.Visible = True
            Else
                Me.lblKari.Width = Me.lblTitle.Width
                Me.lblKashi.Visible = False
                Me.lblTitle.Width = Me.shtRensoTekiyo.Width
                Me.lblInvoiceTokurei.Visible = False
            End If
        Else
            Dim columnWidth As Integer = 0
            For Each width As Integer In Me.shtRensoTekiyo.GetColumnWidth(0, 4)
                columnWidth += width
            Next
            If IsInvoiceTokurei Then
                Me.lblKari.Width = columnWidth + 1
                Me.lblKashi.Width = columnWidth + 1
                Me.lblKashi.Location = New Drawing.Point(Me.lblKari.Location.X + Me.lblKari.Width - 1, Me.lblKashi.Location.Y)
                Me.lblKashi.Visible = True
                Me.lblTitle.Width = columnWidth * 2 + 1
                Me.lblInvoiceTokurei.Visible = True
            Else
                ' The Kari label spans two blocks under Kari priority and one otherwise, matching
                ' the data layout; the Kashi label takes the rest of the sheet width and starts
                ' where the Kari label ends.
                Me.lblKari.Width = If(Me.KariPriority, columnWidth * 2 + 1, columnWidth + 1)
                Me.lblKashi.Width = Me.shtRensoTekiyo.Width - Me.lblKari.Width + 1
                Me.lblKashi.Location = New Drawing.Point(Me.lblKari.Location.X + Me.lblKari.Width - 1, Me.lblKashi.Location.Y)
                Me.lblKashi.Visible = True
                Me.lblTitle.Width = Me.shtRensoTekiyo.Width
                Me.lblInvoiceTokurei.Visible = False
            End If

        End If

        ' The dividing line follows the Kashi label's left edge and is hidden when only one side
        ' is shown.
        If Me.m_KamokuNaibuID_Shitei <> -1 Then
            Me.linBorder.Visible = False
        Else
            Me.linBorder.Left = Me.lblKashi.Location.X
            Me.linBorder.Height = Me.shtRensoTekiyo.Height
            Me.linBorder.Visible = True
        End If

        ' The tokurei line sits at the right edge of the Kashi label, where the tokurei block
        ' begins.
        If IsInvoiceTokurei Then
            Me.linInvoiceBorder.Visible = True
            Me.linInvoiceBorder.Left = Me.lblKashi.Location.X + Me.lblKashi.Width - 1
            Me.linInvoiceBorder.Height = Me.shtRensoTekiyo.Height
        Else
            Me.linInvoiceBorder.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Writes one view row into group no (1 to 3) of a DispTable row; the number column is left
    ''' blank for NumberReset to fill.
    ''' </summary>
    Private Sub SetMeisaiRowData(ByVal row As DataRow, ByVal vRow As DataRowView, ByVal no As Integer, ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        Dim rensoTekiyoRow As DataRowView = vRow

        row("Number" & no) = ""
        row("Name" & no) = NullReplace.NStr(rensoTekiyoRow("Tekiyo"))

        '初期化
        Dim KazeiKbn As Object = rensoTekiyoRow("KazeiKbn")

        ' A null KazeiKbn becomes -1, the same value the schema gives unfilled cells.
        If KazeiKbn Is DBNull.Value Then KazeiKbn = -1

        '償却資産流用科目の対応として課税区分をセット時に判定
        If Me.m_KamokuNaibuID_Shitei = -1 Then
            ' Tax labels are built only without a Shitei account; in Shitei mode the tax and
            ' Seikyu label columns stay empty.
            Dim shohizei As String = ZaiFwUIUtil.GetGuideShohizeiKbnName(Me.UserContext _
                , Me.myParent.KazeiKbnData, Me.myParent.FwkZeiritsuData, Me.myParent.FwkInputData _
                , Me.seikyuKbnMasterData, NullReplace.NInt(KazeiKbn), NullReplace.NStr(rensoTekiyoRow("ZeiRituKbn")), NullReplace.NStr(rensoTekiyoRow("InputKbn")), NullReplace.NStr(rensoTekiyoRow("SeikyuKbn")), Me.m_KazeiKbnOutputKbn, kamokuRow)

            If shohizei <> String.Empty Then
                ' The helper's result is tab-separated: the first part is the tax label and a
                ' second part the Seikyu label; with any other number of parts only the tax label
                ' is set.
                Dim tekiyo() As String = shohizei.Split(ControlChars.Tab)
                row("SyohizeiKbn" & no) = tekiyo(0)

                If tekiyo.Length = 2 Then
                    row("SeikyuKbn" & no) = tekiyo(1)
                End If
            End If

        End If


        row("RensoTekiyoNumber" & no) = NullReplace.NInt(rensoTekiyoRow("RensoTekiyoNumber"))

        row("KazeiKbn" & no) = KazeiKbn

        ' The master entry is matched by SeikyuKbn as text; FirstOrDefault gives Nothing when none
        ' matches.
        Dim seikyuRow As ZaiFwSeikyuKbnData = (From x As ZaiFwSeikyuKbnData In Me.seikyuKbnMasterData
                                               Where x.SeikyuKbn = NullReplace.NStr(rensoTekiyoRow("SeikyuKbn")) Select x).FirstOrDefault
        ' A missing master entry is replaced by a new default object, so ControlKbn is read from
        ' that default instead of from a null reference.
        If seikyuRow Is Nothing Then
            seikyuRow = New ZaiFwSeikyuKbnData
        End If

        row("SeikyuControlKbn" & no) = seikyuRow.ControlKbn

    End Sub

    ''' <summary>
    ''' ガイドの行数
    ''' </summary>
    Private Function GridViewCount() As Integer
        ' Integer division counts whole rows only; for example a 300-pixel sheet with 20-pixel
        ' rows shows 15.
        Return Me.shtRensoTekiyo.Height \ Me.shtRensoTekiyo.Template.Cells.GetRowHeight(0)
    End Function

    ''' <summary>
    ''' Numbers only the on-screen rows that hold a name, counting down each block in turn, and
    ''' clears numbers on named rows off screen. Numbers therefore mark screen position, not the
    ''' entry, and SelectHeader and SetKariKashiClick read them.
    ''' </summary>
    Private Sub NumberReset()
        Dim gridViewCount As Integer = Me.GridViewCount()

        Dim isKariKashi As Boolean = True
        ' With tokurei on only the first two blocks are numbered; the third keeps its "+Renban"
        ' text.
        Dim maxCols As Integer = If(IsInvoiceTokurei, 1, 2)

        Dim VariableNum As Integer = 1

        Dim col As Integer
        ' Shitei mode numbers all blocks as one sequence capped at 99.
        If Me.m_KamokuNaibuID_Shitei <> -1 Then
            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            '　指定科目があるとき
            'ナンバーリング
            For i As Integer = 0 To maxCols
                col = i * ColCount

                For Index As Integer = 0 To Me.shtRensoTekiyo.MaxMRows - 1
                    If (Index >= Me.shtRensoTekiyo.TopLeft.MRow) AndAlso (Index < (Me.shtRensoTekiyo.TopLeft.MRow + gridViewCount)) AndAlso Not (Me.shtRensoTekiyo(Index, col + 1, 0).Value Is Nothing) Then
                        Me.SetRowNumber(VariableNum, 99, Index, col)
                        VariableNum += 1
                    Else
                        ' A named row scrolled off screen keeps no old number.
                        If Not Me.shtRensoTekiyo(Index, col + 1, 0).Value Is Nothing Then
                            Me.shtRensoTekiyo(Index, col, 0).Value = Nothing
                        End If
                    End If
                Next
            Next
        Else
            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            '　指定科目がないとき
            'ナンバーリング
            For i As Integer = 0 To maxCols
                col = i * ColCount

                ' Two-sided mode: Kari rows count from 1 and stop at 50, Kashi rows restart at 51
                ' and stop at 99. Kashi starts in the last numbered block under Kari priority,
                ' otherwise in block 2; for example with 10 visible rows and Kari priority, blocks
                ' 1 and 2 show 01-20 and block 3 shows 51-60.
                If Me.KariPriority Then
                    If i = maxCols Then
                        VariableNum = 51
                        isKariKashi = False
                    End If
                Else
                    If i = 1 Then
                        VariableNum = 51
                        isKariKashi = False
                    End If
                End If

                For Index As Integer = 0 To Me.shtRensoTekiyo.MaxMRows - 1
                    If (Index >= Me.shtRensoTekiyo.TopLeft.MRow) AndAlso (Index < (Me.shtRensoTekiyo.TopLeft.MRow + gridViewCount)) AndAlso Not (Me.shtRensoTekiyo(Index, col + 1, 0).Value Is Nothing) Then
                        If isKariKashi Then
                            Me.SetRowNumber(VariableNum, 50, Index, col)
                        Else
                            Me.SetRowNumber(VariableNum, 99, Index, col)
                        End If
                        VariableNum += 1
                    Else
                        If Not Me.shtRensoTekiyo(Index, col + 1, 0).Value Is Nothing Then
                            Me.shtRensoTekiyo(Index, col, 0).Value = Nothing
                        End If
                    End If
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' 連想摘要の行数を設定する
    ''' </summary>
    ''' <param name="val">設定する行数</param>
    ''' <param name="max">最大行数</param>
    ''' <param name="mrow">入れる行のマルチロウ数</param>
    ''' <param name="col">入れる行の列番号</param>
    Private Sub SetRowNumber(ByVal val As Integer, ByVal max As Integer, ByVal mrow As Integer, ByVal col As Integer)
        ' Past the cap the number is cleared, the other three columns get white text unless
        ' themed, and the row cannot be activated; for example a 100th Shitei row or a 51st
        ' visible Kari row.
        If (val > max) Then
            Me.shtRensoTekiyo(mrow, col, 0).Value = Nothing
            If Not isChangeColor Then
                Me.shtRensoTekiyo(mrow, col + 1, 0).ForeColor = Color.White
                Me.shtRensoTekiyo(mrow, col + 2, 0).ForeColor = Color.White
                Me.shtRensoTekiyo(mrow, col + 3, 0).ForeColor = Color.White
            End If
            Me.shtRensoTekiyo(mrow, col, 0).CanActivate = False
            Me.shtRensoTekiyo(mrow, col + 1, 0).CanActivate = False
            Me.shtRensoTekiyo(mrow, col + 2, 0).CanActivate = False
            Me.shtRensoTekiyo(mrow, col + 3, 0).CanActivate = False
        Else
            'ナンバーリング
            Me.shtRensoTekiyo(mrow, col, 0).Value = Format(val, "00")
            If Not isChangeColor Then
                Me.shtRensoTekiyo(mrow, col + 1, 0).ForeColor = Color.Black
                Me.shtRensoTekiyo(mrow, col + 2, 0).ForeColor = Color.Black
                Me.shtRensoTekiyo(mrow, col + 3, 0).ForeColor = Color.Black
            End If
            Me.shtRensoTekiyo(mrow, col, 0).CanActivate = True
            Me.shtRensoTekiyo(mrow, col + 1, 0).CanActivate = True
            Me.shtRensoTekiyo(mrow, col + 2, 0).CanActivate = True
            Me.shtRensoTekiyo(mrow, col + 3, 0).CanActivate = True
        End If
    End Sub

    ''' <summary>
    ''' 現段で借方か貸方かを設定する
    ''' </summary>
    ''' <param name="MRowIndex">現在の行の場所</param>
    ''' <param name="ColumnIndex">現在の列の場所</param>
    Private Sub SetKariKashiClick(ByVal MRowIndex As Integer, ByVal ColumnIndex As Integer)
        ' Reads the shown number: 51 or more with no Shitei account means the Kashi side, anything
        ' else the Kari side. An empty cell leaves the previous value.
        Dim clickedObject As Object = Me.shtRensoTekiyo(MRowIndex, ColumnIndex, 0).Value

        If Not clickedObject Is Nothing Then
            If NullReplace.NInt(clickedObject) >= 51 AndAlso Me.m_KamokuNaibuID_Shitei = -1 Then
                Me.m_KariKashiClick = False
            Else
                Me.m_KariKashiClick = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' IsNotReBuildGuide False keeps ShowGuide and SearchGuide from turning redraw back on, so the
    ''' whole rebuild paints once at the end.
    ''' </summary>
    Public Overrides Sub ReBuildGuide()
        Me.IsNotReBuildGuide = False
        Me.shtRensoTekiyo.Redraw = False

        Me.ShowGuide()
        ' The search is repeated before the saved position is applied because the search itself
        ' moves the cursor and top row.
        If Not Me.SearchGuideString.Equals(String.Empty) Then
            Me.SearchGuide(Me.SearchGuideString)
        End If


        ' Position and focus come from the BackupData setter.
        Me.SetSheetPosition(Me.shtRensoTekiyo, Me.m_shtPosition)

        If Me.m_IsFocus Then
            Me.shtRensoTekiyo.Focus()
        End If

        Me.IsNotReBuildGuide = True
        Me.shtRensoTekiyo.Redraw = True
    End Sub

#End Region


#End Region

    ''' <summary>
    ''' Applies a theme to the sheet template and labels and sets isChangeColor, which stays True
    ''' from then on, so later rebuilds keep these colors instead of forcing white or black cells.
    ''' </summary>
    Public Sub ChangeColor(backColor As Color, foreColor As Color, borderColor As Color, labelBackColor As Color)
        Me.isChangeColor = True
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.shtRensoTekiyo.Template

        template.Cells.BackColor = backColor
        template.Cells.DisabledBackColor = backColor
        Me.lblTitle.BackColor = labelBackColor
        Me.lblKari.BackColor = labelBackColor
        Me.lblKashi.BackColor = labelBackColor
        Me.lblInvoiceTokurei.BackColor = labelBackColor
        template.Cells.ForeColor = foreColor
        template.Cells.DisabledForeColor = foreColor
        Me.lblTitle.ForeColor = foreColor
        Me.lblKari.ForeColor = foreColor
        Me.lblKashi.ForeColor = foreColor
        Me.lblInvoiceTokurei.ForeColor = foreColor
        Me.lblTitle.Appearance.BorderColor = borderColor
        Me.lblKari.Appearance.BorderColor = borderColor
        Me.lblKashi.Appearance.BorderColor = borderColor
        Me.lblInvoiceTokurei.Appearance.BorderColor = borderColor
        Me.linBorder.LineColor = borderColor
        Me.linInvoiceBorder.LineColor = borderColor
        ' Borders are set on fixed template cells in the theme color; the template taken from the
        ' sheet is edited and then assigned back to it.
        template.Cells(0, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Right)
        template.Cells(2, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Right)
        template.Cells(3, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Bottom)
        template.Cells(7, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Right)
        template.Cells(8, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Bottom)
        template.Cells(12, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Right)
        template.Cells(13, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Bottom)
        Me.shtRensoTekiyo.Template = template
        Me.shtRensoTekiyo.SingleBorderColor = borderColor
        Me.shtRensoTekiyo.GrayAreaColor = labelBackColor
    End Sub

End Class
