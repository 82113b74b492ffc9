' Shows the journal rows returned by GetStackShiwake in an ElTabelle sheet and lets the user quote
' selected rows through a context menu. GetGuideData loads year names and rows through
' ZaiFwUIUtil.ShiwakeStaker, renumbers them, blanks some name columns and binds the table's
' default view. It then calls GuideSetting, which applies the account filter that GetFilter builds
' from the IDs stored by SelectData, renumbers the visible rows, highlights the rows listed in
' AddSerialNumber and picks the view mode. GuideDataSetting runs only GuideSetting with no reload,
' while ShowGuide, InitializeGuide and GetDBtoGuideData reload. BackupData captures scroll
' position, focus and the selected IDs, which ReBuildGuide restores after ShowGuide. The menu
' raises GuideShiwakeStackerQuote with the chosen row numbers, which GetSelectRow maps back to
' data rows.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.ComponentModel
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle

Public Class ZaiFwImplantGuideShiwakeStacker

#Region "私用変数"

    ''' <summary>
    ''' Holds the table last loaded by GetGuideData; every reload replaces it, so rows taken from it
    ''' earlier belong to the old data.
    ''' </summary>
    Private m_StackData As CZaiTannitsuInfoData
    ''' <summary>
    ''' Default view of m_StackData's C_ZaiTannitsuInfo table and the sheet's data source;
    ''' GuideSetting sets its RowFilter and GetSelectRow indexes into it, so positions follow the
    ''' current filter.
    ''' </summary>
    Private m_StackerView As DataView

    ''' <summary>
    ''' InitializeGuide rebuilds this with a DispTable of string display columns plus an integer
    ''' RowIndex column.
    ''' </summary>
    Private m_InitDs As DataSet
    ''' <summary>
    ''' Maps a NaibuID to the name that GetGuideData copies into KakuninMarkName for rows owned by
    ''' another NaibuID; refreshed on each reload.
    ''' </summary>
    Private _NendoData As IDictionary(Of Integer, String)
    ''' <summary>
    ''' 案内の追加フィルタ
    ''' </summary>
    ''' <remarks></remarks>
    Private nowAdditionalFilter As String

    ''' <summary>
    ''' １つ前の案内の追加フィルタ
    ''' </summary>
    ''' <remarks></remarks>
    Private oldAdditionalFilter As String

    ''' <summary>
    ''' ChangeColor sets this and nothing here clears it; it makes GuideSetting highlight with
    ''' LightSeaGreen instead of YellowGreen.
    ''' </summary>
    Private isChangeColor As Boolean
    ''' <summary>
    ''' -1 means no account is selected, which makes GetFilter return an empty filter so every row
    ''' shows.
    ''' </summary>
    Private m_SelectKamokuNaibuID As Integer = -1
    ''' <summary>
    ''' -1 means GetFilter adds no sub-account condition.
    ''' </summary>
    Private m_SelectHojoNaibuID As Integer = -1
    ''' <summary>
    ''' -1 means GetFilter adds no department condition.
    ''' </summary>
    Private m_SelectBumonNaibuID As Integer = -1
    'SQLで即時表示
    Private m_isInstantDisplay As Boolean = False

#Region "メニュー"

    ''' <summary>
    ''' 仕訳引用メニュー 
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents mnuSwStackerQuoteItem As New ToolStripMenuItem("仕訳引用開始")

    ''' <summary>
    ''' コピー仕訳一覧用コンテキストメニュー
    ''' </summary>
    ''' <remarks></remarks>
    Private mnuSwStackerQuote As New ContextMenuStrip

#End Region

#End Region

#Region "列挙型定義・構造体定義"

    ''' <summary>
    ''' ガイドシートの状態を保持する構造体
    ''' </summary>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Structure ShiwakeStackerGuideState
        ''' <summary>
        ''' 検索パラメータ
        ''' </summary>
        ''' <remarks></remarks>
        Dim SearchGuideString As String
        ''' <summary>
        ''' シート表示位置
        ''' </summary>
        ''' <remarks></remarks>
        Dim ShtPosition As SheetPositionStatus

        ''' <summary>
        ''' フォーカス
        ''' </summary>
        Dim IsFocus As Boolean

        ''' <summary>
        ''' 科目内部ID
        ''' </summary>
        ''' <remarks></remarks>
        Dim SelectKamokuNaibuID As Integer

        ''' <summary>
        ''' 補助内部ID
        ''' </summary>
        ''' <remarks></remarks>
        Dim SelectHojoNaibuID As Integer

        ''' <summary>
        ''' 部門内部ID
        ''' </summary>
        ''' <remarks></remarks>
        Dim SelectBumonNaibuID As Integer

    End Structure

#End Region

#Region "デリゲート定義"

    ''' <summary>
    ''' Receives the distinct values read from column 0 of the selected sheet rows, in order of
    ''' first appearance; GetSelectRow turns them back into data rows.
    ''' </summary>
    Public Delegate Sub GuideShiwakeStackerQuoteEventHandler(selects As List(Of Integer))

#End Region


#Region "メンバー変数"
    ''' <summary>
    ''' シート表示位置
    ''' </summary>
    ''' <remarks></remarks>
    Private m_shtPosition As SheetPositionStatus

    ''' <summary>
    ''' フォーカス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsFocus As Boolean

#End Region

#Region "イベント宣言」"
    ''' <summary>
    ''' コピー仕訳一覧の引引用イベント
    ''' </summary>
    ''' <remarks></remarks>
    Public Event GuideShiwakeStackerQuote As GuideShiwakeStackerQuoteEventHandler

#End Region


#Region "プロパティ"

    ''' <summary>    
    ''' ガイド内のデータセットを取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ガイド内のデータセットを取得または設定します。"), Category("Jalnorex")>
    Public Property StackData() As CZaiTannitsuInfoData
        Get
            Return m_StackData
        End Get
        Set(ByVal Value As CZaiTannitsuInfoData)
            ' Replacing the data neither rebinds the sheet nor changes m_StackerView, and the next
            ' GetGuideData overwrites it with freshly loaded rows.
            m_StackData = Value
        End Set
    End Property

    ''' <summary>
    ''' バックアップデータのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackupData() As Object
        Get
            ' The snapshot is a structure, so later changes to the fields do not alter a state
            ' that was already handed out.
            Dim state As New ShiwakeStackerGuideState

            'State取得
            state.ShtPosition = GetSheetPosition(shtShiwakeStacker)
            ' Focus is captured so that ReBuildGuide can put focus back on the sheet.
            state.IsFocus = shtShiwakeStacker.Focused

            state.SelectKamokuNaibuID = m_SelectKamokuNaibuID
            state.SelectHojoNaibuID = m_SelectHojoNaibuID
            state.SelectBumonNaibuID = m_SelectBumonNaibuID

            Return state
        End Get
        Set(ByVal Value As Object)

            ' Assigning Nothing leaves the fields untouched; the restored position and focus only
            ' take effect when ReBuildGuide applies them.
            If Not Value Is Nothing Then
                Dim state As ShiwakeStackerGuideState = CType(Value, ShiwakeStackerGuideState)

                m_shtPosition = state.ShtPosition
                m_IsFocus = state.IsFocus
                ' Restoring the selected IDs also restores the account filter that GetFilter
                ' builds on the next GuideSetting.
                m_SelectKamokuNaibuID = state.SelectKamokuNaibuID
                m_SelectHojoNaibuID = state.SelectHojoNaibuID
                m_SelectBumonNaibuID = state.SelectBumonNaibuID

            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイドビューを取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Property GuideView() As DataView
        Get
            Return m_StackerView
        End Get
        Set(ByVal Value As DataView)
            ' GuideSetting filters and binds whatever view is set here, until GetGuideData
            ' replaces it with the table's default view.
            m_StackerView = Value
        End Set
    End Property

    ''' <summary>
    ''' 即時表示
    ''' </summary>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Property isInstantDisplay() As Boolean
        Get
            Return Me.m_isInstantDisplay
        End Get
        Set(ByVal Value As Boolean)
            Me.m_isInstantDisplay = Value
            'コピー仕訳一覧隠し
            If Me.shtShiwakeStacker.ContextMenuStrip IsNot Nothing Then
                ' While instant display is on, the quote menu is disabled; GuideSetting turns it
                ' on whenever it consumes an AddSerialNumber list and off otherwise.
                Me.shtShiwakeStacker.ContextMenuStrip.Enabled = Not Me.m_isInstantDisplay
            End If
        End Set

    End Property

    ''' <summary>
    ''' 入力された行のSerialNumberを複数保持します
    ''' 用意されているデータは入力シートのSerialNumberと同値です
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Property AddSerialNumber As List(Of Integer)


    ''' <summary>
    ''' 選択中の科目内部ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public ReadOnly Property SelectKamokuNaibuID As Integer
        Get
            Return m_SelectKamokuNaibuID
        End Get
    End Property

    ''' <summary>
    ''' 選択中の補助内部ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public ReadOnly Property SelectHojoNaibuID As Integer
        Get
            Return m_SelectHojoNaibuID
        End Get
    End Property

    ''' <summary>
    ''' 選択中の部門内部ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public ReadOnly Property SelectBumonNaibuID As Integer
        Get
            Return m_SelectBumonNaibuID
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' コピー仕訳一覧ロード
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub ZaiFwImplantGuideShiwakeStacker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaches the quote menu to the sheet; the item is added to the menu again on each Load.
        Try
            'メニュー登録
            Me.mnuSwStackerQuote.Items.AddRange(New ToolStripItem() {Me.mnuSwStackerQuoteItem})
            Me.shtShiwakeStacker.ContextMenuStrip = Me.mnuSwStackerQuote

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' コピー仕訳一覧をクリックした時の入力シートアクティブ処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtShiwakeStacker_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtShiwakeStacker.MouseDown
        Try
            ' With no parent set, a click does nothing beyond the sheet's own handling.
            If myParent IsNot Nothing Then
                Me.myParent.ResetCtrlKeyDownTime()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' コピー仕訳一覧スクロール時の入力シートアクティブ処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtShiwakeStacker_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShiwakeStacker.MouseWheel
        Try
            If myParent IsNot Nothing Then
                ' Despite its name this handler is wired to MouseWheel, so scrolling resets the
                ' parent's Ctrl key timing just as a click does.
                Me.myParent.ResetCtrlKeyDownTime()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrlキー解放処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub ZaiFwImplantGuideShiwakeStacker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        'Ctrlキーが押されたフラグを未押下に設定
        Me.TargetControl = Nothing
    End Sub

    ''' <summary>
    ''' 仕訳引用メニュー選択時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub mnuSwStackerQuoteItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSwStackerQuoteItem.Click
        Try
            ' With no selection the handler returns without raising the event.
            Dim Selection() = Me.shtShiwakeStacker.GetSelectionRanges()
            If Selection.Length = 0 Then
                Exit Sub
            End If

            Dim selects As New List(Of Integer)
            ' Ranges can overlap; Contains keeps each value once, so ranges covering records 0–2
            ' and 1–3 yield four values, from records 0, 1, 2 and 3.
            For Each r In Selection
                For i = r.TopMRow To r.BottomMRow
                    ' Reads the first column of the first sub-row of each record; a value that
                    ' cannot be converted to Integer throws and lands in the Catch below.
                    Dim Number As Integer = CType(Me.shtShiwakeStacker(i, 0, 0).Value, Integer)
                    If selects.Contains(Number) = False Then
                        selects.Add(Number)
                    End If
                Next
            Next

            ' Count converts to Boolean, so any non-zero count raises the event.
            If selects.Count Then
                RaiseEvent GuideShiwakeStackerQuote(selects)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳一覧引用メニュー選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Redraw is turned off first so the reset and reload paint once; GetGuideData turns it back on
    ''' before the final line below does.
    ''' </summary>
    Public Overrides Sub InitializeGuide()
        '最初に再描画を止める
        shtShiwakeStacker.Redraw = False

        ' After the base initialization the selected IDs go back to -1, so the reload below runs
        ' with no account filter.
        MyBase.InitializeGuide()

        '事前に呼んでおいた方がいい
        m_SelectKamokuNaibuID = -1
        m_SelectHojoNaibuID = -1
        m_SelectBumonNaibuID = -1

        ' Display table of the listed fields; every column is a string except RowIndex.
        m_InitDs = New DataSet()
        m_InitDs.Tables.Add("DispTable")

        '処理日付・伝票番号・借方科目コード・借方科目表示名
        '・借方補助科目コード・借方補助科目名・借方部門コード
        '・借方入力区分・借方税率・借方課税区分・借方請求区分
        '・貸方科目コード・貸方科目表示名・貸方補助科目コード
        '・貸方補助科目名・貸方部門コード
        '・貸方入力区分・貸方税率・貸方課税区分・貸方請求区分
        '消費税取引区分・金額・消費税金額・摘要

        m_InitDs.Tables("DispTable").Columns.Add("InputSortNumber", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("DenpyoNumber", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariKamokuCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariHyojiName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariHojoCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariHojoName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariBumonCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariInputKbnName3", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariZeiritsuName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariKazeiKbnName2", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KariSeikyuKbnName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiKamokuCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiHyojiName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiHojoCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiHojoName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiBumonCode", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiInputKbnName3", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiZeiritsuName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiKazeiKbnName2", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("KashiSeikyuKbnName", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("ShohizeiTorihikiKbn", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("Kingaku", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("ShohizeiKingaku", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("Tekiyo", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("RowIndex", GetType(Integer))

        ' Both additional filters start empty on every initialization.
        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty

        'ガイドデータ取得
        Call GetGuideData()

        '再描画を再開する
        shtShiwakeStacker.Redraw = True

    End Sub

    ''' <summary>
    ''' Always reloads from the database through GetGuideData, then makes this guide the parent's
    ''' current one.
    ''' </summary>
    Public Overrides Sub ShowGuide()
        '最初に再描画を止める
        Me.shtShiwakeStacker.Redraw = False

        MyBase.ShowGuide()

        ' DBからのデータ取得処理
        GetGuideData()

        '案内再描画しなかった場合は再描画を再開する
        If Me.IsNotReBuildGuide = True Then
            ' During ReBuildGuide IsNotReBuildGuide is False, and that method turns redraw back on
            ' after restoring position and focus.
            Me.shtShiwakeStacker.Redraw = True
        End If

        'ステータスバーの更新
        myParent.CurrentImplantGuide = Me

    End Sub

    ''' <summary>
    ''' Reapplies filter, numbering and highlighting to the view already loaded, with no database
    ''' call; nothing happens while the control is hidden.
    ''' </summary>
    Public Overrides Sub GuideDataSetting()
        'dbとのやりとりはゼロにしないと早くできない。
        '最初に再描画を止める

        Dim isRedrawAlready = shtShiwakeStacker.Redraw

        ' Redraw is switched off and back on only if it was on at entry, so a caller that already
        ' suspended painting keeps it suspended.
        If isRedrawAlready Then shtShiwakeStacker.Redraw = False

        ' dbアクセスは無しでガイドビューから
        If (Me.Visible = True) Then
            'ガイドの設定
            GuideSetting()
        End If

        If isRedrawAlready Then shtShiwakeStacker.Redraw = True
    End Sub

    ''' <summary>
    ''' Reloads every time, whether or not the data changed.
    ''' </summary>
    Public Overrides Sub GetDBtoGuideData()
        '一旦テキスト保持ゼロ (数行の場合はテキスト保存して使う事)
        'dbとのやりとりが無い場合が発生？めんどくさいので常に更新
        ' DBからのデータ取得処理
        GetGuideData()
    End Sub


    Private Sub GetGuideData()
        ' In the designer nothing is loaded and redraw is left as it was.
        If Me.DesignMode = True Then Exit Sub

        'コントロールの再表示OFF
        shtShiwakeStacker.Redraw = False

        '年度データゲット
        _NendoData = ZaiFwUIUtil.ShiwakeStaker.GetNendo(UserContext)

        ' データ取得処理
        m_StackData = ZaiFwUIUtil.ShiwakeStaker.GetStackShiwake(UserContext)

        Dim GridRowCnt As Integer = 0
        ' Each loaded row is numbered from 1 in table order; GuideSetting numbers them again in
        ' filtered display order.
        For Each Row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.m_StackData.C_ZaiTannitsuInfo.Rows
            GridRowCnt = GridRowCnt + 1
            'コピー仕訳一覧の行番号振り直し
            Row.InputSortNumber = GridRowCnt
            '確認困難内部IDだった場合表示名をコピー
            If Row.NaibuID <> Me.UserContext.Komonsaki.NaibuID AndAlso _NendoData.ContainsKey(Row.NaibuID) Then
                Row.KakuninMarkName = _NendoData(Row.NaibuID)
            Else
                Row.KakuninMarkName = String.Empty
            End If
            '貸借両方が入力なし課税なし請求なしの場合、元に対しクリア
            If Row.KariInputKbn = "0" AndAlso Row.KariZeiritsuKbn = "0" AndAlso Row.KariKazeiKbn = 0 _
                AndAlso Row.KariSeikyuKbn = "2" Then
                Row.KariInputKbnName = String.Empty
                Row.KariZeiritsuKbnName = String.Empty
                Row.SetKariKazeiKbnNull()
                Row.KariSeikyuKbnName = String.Empty
            End If
            If Row.KashiInputKbn = "0" AndAlso Row.KashiZeiritsuKbn = "0" AndAlso Row.KashiKazeiKbn = 0 _
                AndAlso Row.KashiSeikyuKbn = "2" Then
                Row.KashiInputKbnName = String.Empty
                Row.KashiZeiritsuKbnName = String.Empty
                Row.SetKashiKazeiKbnNull()
                Row.KashiSeikyuKbnName = String.Empty
            End If
        Next

        ' Binding the default view lets GuideSetting change RowFilter on the same rows later
        ' without a reload.
        m_StackerView = m_StackData.C_ZaiTannitsuInfo.DefaultView
        shtShiwakeStacker.DataSource = m_StackerView

        'ガイドの設定
        GuideSetting()

        'コントロールの再表示ON
        shtShiwakeStacker.Redraw = True

    End Sub

    ''' <summary>
    ''' Moves the sheet's top record by one page (the number of whole records GridViewCount says
    ''' fit) or by one record when isRow is True; the Finally block turns redraw back on for every
    ''' exit, including the early Exit Sub.
    ''' </summary>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        Try
            'データ行数
            Dim GridViewRowCount As Integer
            If isRow = True Then
                GridViewRowCount = 1
            Else
                GridViewRowCount = Me.GridViewCount()
            End If
            'シートの再描画を停止
            shtShiwakeStacker.Redraw = False

            ' Forward with 20 records, 5 visible and a step of 5: a top of 14 gives 19 > 15, so
            ' the top is clamped to 15 and the method exits, while a top of 5 moves to 10.
            ' Backward: a top of 3 goes to 0, and a top of -1 is left alone.
            If (IsForward = True) Then
                'スクロール可能なら
                If shtShiwakeStacker.TopLeft.MRow + GridViewRowCount > shtShiwakeStacker.MaxMRows - Me.GridViewCount() Then
                    'データスクロールできない

                    If shtShiwakeStacker.MaxMRows - Me.GridViewCount() > 0 Then
                        '最大行以下ならば

                        '表示の一番上の位置をデータ数の設定(表示数ぶん引いた残り)にする
                        'この条件に当てはまる場合は無いはず。
                        shtShiwakeStacker.TopLeft = New MPosition(shtShiwakeStacker.MaxMRows - Me.GridViewCount(), shtShiwakeStacker.TopLeft.Column, 0)

                    End If

                    ' Leaving here still runs the Finally block, so redraw comes back on.
                    Exit Sub
                Else
                    '行scroll,fooder見切れてしまう動作。まずいでしょ。
                    '表示の一番上の位置を移動
                    shtShiwakeStacker.TopLeft = New MPosition(shtShiwakeStacker.TopLeft.MRow + GridViewRowCount, shtShiwakeStacker.TopLeft.Column, 0)

                End If
            Else
                'スクロール可能なら（表示の一番上の位置が0より大きければ)
                If shtShiwakeStacker.TopLeft.MRow <> -1 Then
                    '表示の一番上の位置が0なら
                    If shtShiwakeStacker.TopLeft.MRow - GridViewRowCount < 0 Then
                        '表示の一番上の位置を0にする
                        shtShiwakeStacker.TopLeft = New MPosition(0, shtShiwakeStacker.TopLeft.Column, 0)
                    Else
                        '表示の一番上の位置を移動
                        shtShiwakeStacker.TopLeft = New MPosition(shtShiwakeStacker.TopLeft.MRow - GridViewRowCount, shtShiwakeStacker.TopLeft.Column, 0)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進・後退時のガイドスクロール処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            shtShiwakeStacker.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' Detaches the sheet, sets the view's filter and rebinds, then numbers, highlights and
    ''' scrolls; AddSerialNumber is consumed and reset to Nothing on every call, so each list
    ''' affects one call only.
    ''' </summary>
    Public Sub GuideSetting()
        'テンプレートデータが残っていることがある原因不明
        shtShiwakeStacker.DataSource = Nothing

        ' The filter is set while the sheet is detached, so the sheet is rebuilt once from the
        ' filtered rows.
        Me.m_StackerView.RowFilter = GetFilter()

        'フィルタを掛ける
        '2.clear行数を０行にする
        shtShiwakeStacker.MaxMRows = 0
        'シートの再作成
        shtShiwakeStacker.DataSource = m_StackerView

        shtShiwakeStacker.Controller.InitCell()

        '3 背景色をを塗り直してtopleft指定
        Dim trgtTop As Integer = -1

        Dim PaintColor As Color
        ' The highlight colour depends on whether ChangeColor has been called.
        If Me.isChangeColor = True Then
            PaintColor = Color.LightSeaGreen
        Else
            PaintColor = Color.YellowGreen
        End If

        Dim masterTable As Template = Me.shtShiwakeStacker.Template

        Dim GridRowCnt As Integer = 0
        ' Sheet record i is treated as view row i, so InputSortNumber becomes 1..n in display
        ' order; GetSelectRow relies on this when it subtracts 1.
        For i As Integer = 0 To Me.shtShiwakeStacker.MaxMRows - 1
            GridRowCnt = GridRowCnt + 1
            'データテーブルレイアウト変更未変更チェック
            Dim Row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.m_StackerView(i).Row
            'コピー仕訳一覧の行番号振り直し
            Row.InputSortNumber = GridRowCnt
            '直前入力内容データテーブルの中に居た時
            If Not AddSerialNumber Is Nothing AndAlso AddSerialNumber.Contains(Row.SerialNumber) Then
                'かつ確認杢内部IDが自身のIDだった時
                If Row.NaibuID = Me.UserContext.Komonsaki.NaibuID Then
                    '色を塗る
                    For TargetY As Integer = 0 To masterTable.Cells.MaxRows - 1 'マルチ行番号
                        ' Every column of every template sub-row is painted, so a record with 3
                        ' sub-rows and 10 columns gets 30 cells coloured.
                        For TargetX As Integer = 0 To masterTable.Cells.MaxColumns - 1 '開始列（０固定）
                            shtShiwakeStacker.Controller.SetCellBackColor(New MPosition(i, TargetX, TargetY), PaintColor)
                        Next
                    Next
                    'カーソルの最初の位置
                    If trgtTop = -1 Then
                        ' Only the first highlighted record is kept as the scroll target.
                        trgtTop = i
                    End If
                End If
            End If

        Next

        ' Without a highlighted record the scroll position is left where rebinding put it.
        If trgtTop <> -1 Then

            shtShiwakeStacker.TopLeft = New MPosition(trgtTop, 0, 0)
        End If


        'i/o後アクションガイドデータが空になっていると行が大きくなってしまう
        If AddSerialNumber IsNot Nothing Then
            '追加记录一览
            shtShiwakeStacker.ViewMode = MViewMode.Scrollable
            '表示するのは直前入力内容データテーブルの中身
            AddSerialNumber.Clear()
            ' A non-Nothing list, even an empty one, selects scrollable mode and turns instant
            ' display on, which disables the quote menu.
            isInstantDisplay = True
        Else
            ' Without a list the sheet is continuous and instant display is off, re-enabling the
            ' quote menu.
            shtShiwakeStacker.ViewMode = MViewMode.Continuous
            '即時表示非表示
            isInstantDisplay = False
        End If
        ' Dropping the list means the next call, for example from GuideDataSetting, takes the Else
        ' branch unless a caller sets a new one.
        AddSerialNumber = Nothing
    End Sub

    ''' <summary>
    ''' Whole records that fit in the sheet height, using template row 0's height for every sub-row:
    ''' a height of 400, row height 20 and 3 sub-rows give 400 \ 60 = 6.
    ''' </summary>
    Private Function GridViewCount() As Integer
        Return shtShiwakeStacker.Height \ (shtShiwakeStacker.Template.Cells.GetRowHeight(0) * shtShiwakeStacker.Template.Cells.MaxRows)
    End Function

    ''' <summary>
    ''' 再描画します。他のガイドに切り替わった時などに、再描画を行い最新の状態に更新します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ReBuildGuide()

        ' Clearing the flag keeps ShowGuide from turning redraw on itself; it is set back to True
        ' before exit.
        Me.IsNotReBuildGuide = False

        shtShiwakeStacker.Redraw = False

        Me.ShowGuide()

        ' Position and focus come from the last BackupData assignment; before any assignment the
        ' fields keep their default values.
        Me.SetSheetPosition(Me.shtShiwakeStacker, Me.m_shtPosition)
        If (Me.m_IsFocus) Then
            Me.shtShiwakeStacker.Focus()
        End If

        Me.IsNotReBuildGuide = True

        shtShiwakeStacker.Redraw = True
    End Sub

    ''' <summary>
    ''' Restyles the template and title label and switches the highlight colour used by later
    ''' GuideSetting calls.
    ''' </summary>
    Public Sub ChangeColor(ByVal backColor As Color, ByVal foreColor As Color, ByVal borderColor As Color, ByVal labelBackColor As Color)

        Me.isChangeColor = True

        Dim table As Template = shtShiwakeStacker.Template

        table.Cells.BackColor = backColor
        table.Cells.DisabledBackColor = backColor
        lblTitle.BackColor = labelBackColor

        table.Cells.ForeColor = foreColor
        table.Cells.DisabledForeColor = foreColor
        lblTitle.ForeColor = foreColor

        shtShiwakeStacker.FocusForeColor = foreColor
        lblTitle.Appearance.BorderColor = borderColor
        shtShiwakeStacker.HighlightColor = Color.DeepSkyBlue

        table.Cells(0, 0, shtShiwakeStacker.MaxColumns - 1, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.All)
        ' The dotted edges are set after the thin all-round border, so these edges end up dotted.
        table.Cells(0, 0, 0, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(1, 0, 1, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(2, 0, 2, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(7, 0, 7, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(12, 0, 12, 1).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(12, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(14, 0, 14, 1).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(14, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Top)
        table.Cells(16, 0, 16, 1).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Bottom)
        table.Cells(16, 2).SetBorder(New BorderLine(borderColor, BorderLineStyle.Dotted), Borders.Bottom)
        table.Cells.EdgeLine = New GridLine(GridLineStyle.Double, borderColor)
        ' The edited template is assigned back to the sheet; the new highlight colour only shows
        ' on the next GuideSetting.
        Me.shtShiwakeStacker.Template = table

        shtShiwakeStacker.SingleBorderColor = borderColor

        'コピー仕訳一覧の背景色を設定
        Me.shtShiwakeStacker.GrayAreaColor = backColor

    End Sub


    ''' <summary>
    ''' 選択行のRowを返す
    ''' </summary>
    ''' <param name="selectNumber"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(selectNumber As List(Of Integer)) As List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' Each number is taken as a 1-based position in the current filtered view, so 3 maps to
        ' m_StackerView(2); the view must still have the filter that was in place when the numbers
        ' were read, and a number outside 1..count makes the indexer throw.
        Dim result As New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        For Each i In selectNumber
            result.Add(m_StackerView(i - 1).Row)
        Next

        Return result

    End Function

    ''' <summary>
    ''' 選択している科目を保持します。
    ''' </summary>
    ''' <param name="KamokuNaibuID"></param>
    ''' <param name="HojoNaibuID"></param>
    ''' <param name="BumonNaibuID"></param>
    ''' <remarks></remarks>
    Public Sub SelectData(KamokuNaibuID As Integer, HojoNaibuID As Integer, BumonNaibuID As Integer)
        ' Only stores the IDs; the sheet is filtered on the next GuideSetting, for example through
        ' GuideDataSetting or a reload, and -1 clears a level.
        m_SelectKamokuNaibuID = KamokuNaibuID
        m_SelectHojoNaibuID = HojoNaibuID
        m_SelectBumonNaibuID = BumonNaibuID
    End Sub

    ''' <summary>
    ''' 選択している科目から絞り込みます
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetFilter() As String

        ' No selected account gives an empty RowFilter, which shows every row.
        If m_SelectKamokuNaibuID = -1 Then
            Return String.Empty
        End If

        ' The account is looked up in the parent's account master; an ID missing there also gives
        ' no filter.
        Dim Kamoku = Me.myParent.KanjoKamoku.M_ZaiKanjoKamoku.FirstOrDefault(Function(x) x.KamokuNaibuID = m_SelectKamokuNaibuID)
        If Kamoku Is Nothing Then
            Return String.Empty
        End If
        ' Hojo and Bumon stay empty when their condition is not added and are prefixed with Kari
        ' and Kashi, so both sides get the same conditions. For account code 111 with sub-account
        ' 'A1' and no department, the result is "(KariKamokuCode=111 AND KariHojoCode='A1') OR
        ' (KashiKamokuCode=111 AND KashiHojoCode='A1')", with the account code unquoted.
        Dim KariOrKashi = String.Empty
        Dim Hojo = String.Empty
        Dim Bumon = String.Empty

        ' The sub-account condition is added only when the account uses sub-accounts and the
        ' selected sub-account exists under it.
        If Kamoku.HojoShiyoKbn = True AndAlso m_SelectHojoNaibuID <> -1 Then
            Dim HojoKamokuData = Me.myParent.HojoKamoku.M_ZaiHojoKamoku.FirstOrDefault(Function(x) x.KamokuNaibuID = Kamoku.KamokuNaibuID AndAlso x.HojoNaibuID = m_SelectHojoNaibuID)
            If HojoKamokuData IsNot Nothing Then
                Hojo = String.Format("HojoCode='{0}'", HojoKamokuData.HojoCode)
            End If
        End If

        ' The department condition applies when the account uses departments or projects and a
        ' department is selected.
        If Kamoku.BumonShiyoKbn = True OrElse Kamoku.ProjectShiyoKbn = True Then
            If m_SelectBumonNaibuID <> -1 Then
                Dim BumonKamokuData = CType(myParent.KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID={0}", m_SelectBumonNaibuID)), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                ' When several rows match, the first row's code is used.
                If BumonKamokuData IsNot Nothing AndAlso BumonKamokuData.Length <> 0 Then
                    Bumon = String.Format("BumonCode='{0}'", BumonKamokuData(0).BumonCode)
                End If
            End If
        End If
        '(KariKamokuCode=52121 AND KariHojoCode=0014 AND KariBumonCode=0001)
        'OR (KashiKamokuCode = 52121 AND KashiHojoCode=0014 AND KashiBumonCode=0001)
        Return String.Format("(KariKamokuCode={0}{1}{2}) OR (KashiKamokuCode={0}{3}{4})",
                             Kamoku.KamokuCode,
                             If(Hojo = String.Empty, String.Empty, " AND Kari" & Hojo),
                             If(Bumon = String.Empty, String.Empty, " AND Kari" & Bumon),
                             If(Hojo = String.Empty, String.Empty, " AND Kashi" & Hojo),
                             If(Bumon = String.Empty, String.Empty, " AND Kashi" & Bumon))


    End Function


#End Region

End Class
