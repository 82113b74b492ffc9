' Shows the parent's department records as an embedded pick list in the ElTabelle sheet shtBumon,
' laid out as four Code/Name column pairs. InitializeGuide builds an empty eight-column display
' table once and loads the parent's KomonsakiBumonInfo. GuideSetting then filters and sorts that
' table's DefaultView by display mode, copies the empty template, spreads the matching rows across
' the four pairs and binds the copy to the sheet. SearchGuide tries an exact code match first and
' a furigana prefix match second, and a double-click hands the code of the clicked pair to
' SelectGuide. BackupData and ReBuildGuide save and replay the search string, sheet position,
' focus and display mode around a rebuild, with IsNotReBuildGuide keeping redraw off until
' ReBuildGuide ends.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports GrapeCity.Win.ElTabelle

Public Class ZaiFwImplantGuideBumon
    Inherits ZaiFwImplantGuideBase

#Region "属性の宣言"
    ''' <summary>ガイドデータセットクラス</summary>
    Private m_GuideData As CmmZaiKomonsakiBumonInfoData
    ''' <summary>ガイドデータビュー</summary>
    Private m_GuideView As DataView
    ''' <summary>表示用データセットクラス(画面に表示されるデータの格納場所？)</summary>
    Private m_DispData As DataSet
    ''' <summary>検索結果のフィルター表示を行うかどうか</summary>
    Private m_DisplayMode As BumonGuideType

    ''' <summary>初期設定時のみ取得するだけのデータセット</summary>
    Private m_InitDs As DataSet

#End Region

#Region "フィルター用 変数"
    ''' <summary>絞り込みサーチ後の追加条件文字列です。</summary>
    ''' <remarks></remarks>
    Private nowAdditionalFilter As String

    ''' <summary>絞り込みサーチ時に渡された、前回絞り込みサーチ時の追加条件文字列を保持します。</summary>
    ''' <remarks></remarks>
    Private oldAdditionalFilter As String
#End Region

#Region "再構築用変数"
    ' ReBuildGuide用変数(古いバージョンから移植 2014/07/14)
    Private m_shtPosition As SheetPositionStatus
    ''' <summary>
    ''' Filled only by the BackupData setter and read by ReBuildGuide, which reapplies the saved
    ''' sheet position and focus after the list has been rebuilt.
    ''' </summary>
    Private m_IsFocus As Boolean


    ''' <summary>
    ''' Snapshot handed out and taken back through BackupData; being a structure, each Get returns
    ''' an independent value that the caller holds as Object.
    ''' </summary>
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Private Structure BumonGuideState
        Dim SearchGuideString As String
        Dim ShtPosition As SheetPositionStatus
        Dim IsFocus As Boolean
        Dim DisplayMode As BumonGuideType
    End Structure
#End Region

#Region "BackupData設定"
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            ' Position and focus are read live from shtBumon, so the snapshot reflects the sheet
            ' as it is now, not the values last restored into m_shtPosition and m_IsFocus.
            Dim Data As New BumonGuideState
            Data.SearchGuideString = Me.SearchGuideString
            Data.ShtPosition = Me.GetSheetPosition(shtBumon)
            Data.IsFocus = shtBumon.Focused
            Data.DisplayMode = m_DisplayMode
            Return Data
        End Get
        Set(ByVal Value As Object)
            ' Any value that is not a BumonGuideState makes this cast throw InvalidCastException.
            Dim Data As BumonGuideState = CType(Value, BumonGuideState)
            Me.SearchGuideString = Data.SearchGuideString
            ' Position and focus are only stored here; nothing moves on screen until ReBuildGuide
            ' applies them.
            m_shtPosition = Data.ShtPosition
            m_IsFocus = Data.IsFocus
            ' Assigned to the field rather than the DisplayMode property, so restoring a snapshot
            ' does not trigger GuideSetting.
            Me.m_DisplayMode = Data.DisplayMode
        End Set
    End Property
#End Region

#Region "プロパティ定義"
    ''' <summary>ガイドデータを保持するプロパティです。</summary>
    ''' <remarks></remarks>
    <Description("ガイド内のデータセットを取得または設定します。"), _
     Category("Jalnorex")> _
    Public Property GuideData() As CmmZaiKomonsakiBumonInfoData
        Get
            Return Me.m_GuideData
        End Get
        Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
            Me.m_GuideData = value
        End Set
    End Property

    ''' <summary>ガイド内に表示するデータの内容を取得または設定します。</summary>
    ''' <value>部門パターンを指定します。</value>
    ''' <remarks></remarks>
    <DefaultValue(GetType(BumonGuideType), "Bumon"), _
     Description("ガイド内に表示するデータの内容を取得または設定します。"), _
     Category("Jalnorex")> _
    Public Property DisplayMode() As BumonGuideType
        Get
            Return Me.m_DisplayMode
        End Get
        Set(ByVal value As BumonGuideType)
            ' Skipping an unchanged value avoids rebuilding the display table; any real change
            ' rebuilds at once, so GuideSetting needs m_InitDs and m_GuideView already set by
            ' InitializeGuide.
            If Me.m_DisplayMode = value Then Return
            Me.m_DisplayMode = value
            Me.GuideSetting()
        End Set
    End Property

#End Region

#Region "シートダブルクリック時に選択処理"
    ''' <summary>
    ''' シートダブルクリック時に選択処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 2015/10/21 空のクリック時処理追加
    ''' </remarks>
    Private Sub shtBumon_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtBumon.CellDoubleClick
        ' TargetControl is cleared on Leave, so a double-click after focus has left the guide does
        ' nothing.
        If TargetControl Is Nothing Then
            Return
        End If

        ' (e.Column / 2) * 2は、空列などを含む0列目、2列目、4列目等のセルの位置を求める場合に使います。
        Dim clickColNo As Integer = (e.Position.Column \ 2) * 2
        ' Example: a double-click on column 5, a name cell, reads column 4, the code of the same
        ' pair; MRow and Row locate the display row.
        Dim clickValue As Object = Me.shtBumon(e.Position.MRow, clickColNo, e.Position.Row).Value
        ' Only a cell value that is not Nothing is passed on, converted to a string with NStr.
        If (clickValue IsNot Nothing) Then
            Me.SelectGuide(NStr(clickValue))
        End If

    End Sub

#End Region

#Region "Leaveイベント発生時に処理を行う"
    ''' <summary>
    ''' Leaveイベント発生時に処理を行う
    ''' </summary>
    Private Sub ZaiFwImplantGuideBumon_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        TargetControl = Nothing
    End Sub

#End Region

#Region "ガイドの初期化"
    ''' <summary>
    ''' ガイドの初期化
    ''' </summary>
    Public Overrides Sub InitializeGuide()

        ' Base initialization runs first; the template table DispTable with Code1/Name1 through
        ' Code4/Name4 is built once here, and every GuideSetting call copies it instead of
        ' rebuilding the schema.
        MyBase.InitializeGuide()
        '初期設定時のみに取得
        m_InitDs = New DataSet
        'テーブルの追加
        m_InitDs.Tables.Add("DispTable")

        '列の定義
        For i As Integer = 1 To 4
            '２列
            m_InitDs.Tables("DispTable").Columns.Add("Code" & i, GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Name" & i, GetType(String))
        Next


        '本来の使い方がわからないので暫定設定
        m_DisplayMode = BumonGuideType.Bumon

        ' Both filter strings start empty, so the first search and a furigana search with no hits
        ' fall back to the unfiltered list.
        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty

        ' False takes the parent's current KomonsakiBumonInfo without asking the parent to refresh
        ' it.
        GetGuideData(False)

    End Sub

#End Region

#Region "ガイドを表示する"
    ''' <summary>
    ''' ガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ShowGuide()
        ' Redraw is turned off before the base and GuideSetting run so the sheet is repainted
        ' once; during ReBuildGuide it stays off and ReBuildGuide turns it back on itself.
        Me.shtBumon.Redraw = False

        MyBase.ShowGuide()

        '一応行っておく、再構築されていた場合の保険
        Me.GuideSetting()


        If IsNotReBuildGuide Then
            Me.shtBumon.Redraw = True
        End If

        ' Registers this instance as the parent's current embedded guide each time it is shown.
        Me.myParent.CurrentImplantGuide = Me

    End Sub

#End Region

#Region "データベースの内容をガイド構造体にセットする"
    ''' <summary>
    ''' データベースの内容をガイド構造体にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub GetDBtoGuideData()
        ' Unlike initialization, this asks the parent to reload its department data before
        ' rebuilding.
        GetGuideData(True)
    End Sub

    ''' <summary>ガイドを更新するメソッドです。</summary>
    ''' <remarks></remarks>
    Private Sub GetGuideData(ByVal isRead As Boolean)
        ' In the designer there is no parent data to read, so nothing is loaded.
        If Me.DesignMode Then Return

        shtBumon.Redraw = False

        If isRead Then myParent.RefreshBumon()
        'データ取得！！

        m_GuideData = Me.myParent.KomonsakiBumonInfo
        ' Pending row states in the parent's data set are committed here, so edits made through it
        ' before this point lose their modified state.
        m_GuideData.AcceptChanges()

        ' DefaultView belongs to the table, so the Sort and RowFilter that GuideSetting sets on it
        ' are also seen by any other code using the same DefaultView.
        m_GuideView = m_GuideData.M_CmmZaiKomonsakiBumonInfo.DefaultView


        'ガイド設定を行う
        Me.GuideSetting()

        ' Redraw is forced back on here whatever its state was before the call.
        shtBumon.Redraw = True


    End Sub

#End Region

#Region "ページスクロールを行う"
    ''' <summary>
    ''' ページスクロールを行う
    ''' </summary>
    ''' <param name="IsForward">前方に１ページスクロールするときにTrue</param>
    ''' <remarks></remarks>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        ' A page step is the number of rows that fit in the sheet; isRow turns it into a single
        ' row.
        Dim showMrows As Integer = If(isRow, 1, GridViewCount())

        shtBumon.Redraw = False
        If IsForward Then
            ' Example: 25 rows, 10 visible, top at 10, forward page: 10 + 10 = 20 exceeds 25 - 10
            ' = 15, so the top becomes 15 and the last row sits at the bottom of the view.
            If shtBumon.TopLeft.MRow + showMrows > shtBumon.MaxMRows - GridViewCount() Then
                '１ページに満たない場合の表示補正

                ' 最終行が表示行の最後の行になるように位置を調整( ＋ 1fixed )
                shtBumon.TopLeft = New MPosition(shtBumon.MaxMRows - GridViewCount(), shtBumon.TopLeft.Column, 0)

            Else
                shtBumon.TopLeft = New MPosition(shtBumon.TopLeft.MRow + showMrows, shtBumon.TopLeft.Column, 0)
            End If
        Else
            ' Backward steps stop at row 0 instead of going negative; the column of the top-left
            ' cell is kept in both directions.
            If (shtBumon.TopLeft.MRow - showMrows) < 0 Then
                shtBumon.TopLeft = New MPosition(0, shtBumon.TopLeft.Column, 0) '１ページに満たない場合の表示補正
            Else
                shtBumon.TopLeft = New MPosition(shtBumon.TopLeft.MRow - showMrows, shtBumon.TopLeft.Column, 0) '通常のスクロール
            End If
        End If
        shtBumon.Redraw = True

    End Sub

#End Region

#Region "引数のコードをサーチし、見つかればアクティブにする"
    ''' <summary>
    ''' 引数のコードをサーチし、見つかればアクティブにする
    ''' </summary>
    ''' <param name="BumonCode">検索する部門コード</param>
    ''' <returns>見つかった場合、True</returns>
    ''' <remarks></remarks>
    Public Overrides Function SearchGuide(ByVal BumonCode As String) As Boolean
        ' The string is kept so ReBuildGuide and BackupData can repeat the search later.
        Me.SearchGuideString = BumonCode

        'シート設定を復元した後、ガイド設定を行う
        Me.shtBumon.Redraw = False

        ' The current additional filter is saved so a furigana search with no hits can reapply it.
        Me.oldAdditionalFilter = Me.nowAdditionalFilter

        'ガイド設定を行う
        Me.GuideSetting()

        Dim ret As Boolean = False

        ' An exact code match in the current display mode wins; only when none exists is the input
        ' treated as a furigana prefix.
        ret = Me.SelectHeader(NStr(BumonCode))
        If ret = False Then
            ret = Me.SelectFurigana(BumonCode)
        End If

        ' During ReBuildGuide redraw stays off here and is turned on by ReBuildGuide.
        If IsNotReBuildGuide Then
            Me.shtBumon.Redraw = True
        End If

        Return ret


    End Function

#End Region

#Region "部門内部IDを取得する"
    ''' <summary>
    ''' 部門内部IDを取得する
    ''' </summary>
    ''' <param name="BumonCode">部門コード</param>
    ''' <param name="DisplayMode">表示モード</param>
    ''' <returns>見つかった場合は部門内部ID、見つからない場合は-1</returns>
    ''' <remarks></remarks>
    Public Function GetBumonNaibuID(ByVal BumonCode As String, ByVal DisplayMode As BumonGuideType) As Integer

        ' The code is passed through EscapeQ before being quoted; when several rows match, the
        ' first row returned is used, and -1 means no row in the given mode.
        Dim Result() As DataRow = Me.m_GuideData.M_CmmZaiKomonsakiBumonInfo.Select(CreateFilter(DisplayMode) & " AND BumonCode='" & Strings.EscapeQ(BumonCode, False) & "'")
        If Result.Length = 0 Then
            Return -1
        End If
        Return NInt(Result(0)("BumonNaibuID"))

    End Function

#End Region

#Region "ガイド選択行を取得する"
    ''' <summary>
    ''' ガイド選択行を取得する
    ''' </summary>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="DisplayMode">表示モード</param>
    ''' <returns>見つかった場合、行オブジェクト</returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(ByVal BumonNaibuID As Integer, ByVal DisplayMode As BumonGuideType) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        ' The numeric ID is appended without quotes; the mode filter limits matches to that mode's
        ' KyotsuhiBumon values, so an ID outside them returns Nothing.
        Dim Result() As DataRow = Me.m_GuideData.M_CmmZaiKomonsakiBumonInfo.Select(CreateFilter(DisplayMode) & " AND BumonNaibuID=" & BumonNaibuID)
        If Result.Length = 0 Then
            Return Nothing
        End If
        Return CType(Result(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

    End Function

    Private Function GridViewCount() As Integer
        ' Counts the whole template rows, by the height of row 0, that fit in the sheet height; a
        ' 205-pixel sheet with 20-pixel rows gives 10. The same value pads the display table and
        ' sizes page scrolling.
        Return shtBumon.Height \ shtBumon.Template.Cells.GetRowHeight(0)
    End Function
#End Region

#Region "ヘッダー項目から検索を行う"
    ''' <summary>
    ''' ヘッダー項目から検索を行う
    ''' </summary>
    ''' <param name="BumonCode">検索文字列</param>
    ''' <returns>見つかった場合、True</returns>
    ''' <remarks></remarks>
    Private Function SelectHeader(ByVal BumonCode As String) As Boolean
        Dim getBumon As String = String.Empty
        Dim ret As Boolean = False

        ' The data table is checked first, so a code excluded by the current mode's filter fails
        ' even if it exists in the table.
        Dim foundBumon() As DataRow = Me.m_GuideData.M_CmmZaiKomonsakiBumonInfo.Select(CreateFilter(Me.m_DisplayMode) & " AND BumonCode='" & Strings.EscapeQ(BumonCode, False) & "'")
        If foundBumon.Length > 0 Then
            Dim aBreak As Boolean = False
            ' The grid scan only moves the active cell: rows top to bottom, code columns 0, 2, 4
            ' and 6 within each row, stopping at the first cell holding the code.
            For i As Integer = 0 To shtBumon.MaxMRows - 1
                For ii As Integer = 0 To 3 ' 1行4セル
                    Dim colNo As Integer = ii * 2
                    getBumon = NStr(Me.shtBumon(i, colNo, 0).Value)
                    If getBumon = BumonCode Then
                        Me.shtBumon.ActivePosition = New MPosition(i, colNo, 0)
                        aBreak = True
                        Exit For
                    End If
                Next
                If aBreak Then
                    Exit For
                End If
            Next
            ' Selection and True follow whenever the table lookup matched, even if the grid scan
            ' found no cell.
            Me.SelectGuide(BumonCode)
            Return True
        End If

        Return ret

    End Function

#End Region

#Region "フリガナ項目から検索を行う"
    ''' <summary>
    ''' フリガナ項目から検索を行う
    ''' </summary>
    ''' <param name="FuriganaString">検索文字列</param>
    ''' <returns>見つかった場合、True</returns>
    ''' <remarks></remarks>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean

        'フリガナ向けフィルター作成
        Me.GuideSetting("Furigana Like'" & Strings.EscapeQ(FuriganaString, True) & "*'")

        ' The guide has just been rebuilt with only rows whose Furigana starts with the input, so
        ' this count is the number of hits within the current mode.
        Select Case Me.m_GuideView.Count
            Case 0
                ' No hit: the saved additional filter is reapplied and the list returns to its
                ' earlier contents.
                Me.GuideSetting(Me.oldAdditionalFilter)
                Return False

            Case 1
                ' One hit: a one-record list puts it in the first display row, so only that row's
                ' code columns are checked before the active cell and scroll position move there.
                Dim bumonCode As String = NStr(Me.m_GuideView(0)("BumonCode"))
                Dim colNo As Integer
                If shtBumon.MaxMRows > 0 Then
                    For i As Integer = 0 To 3
                        colNo = i * 2
                        If Object.Equals(Me.shtBumon(New MPosition(0, colNo, 0)).Value, bumonCode) Then
                            Me.shtBumon.ActivePosition = New MPosition(0, colNo, 0)
                            Me.shtBumon.TopLeft = New MPosition(0, 0, 0)
                        End If
                    Next
                End If
                Me.SelectGuide(bumonCode)

                Return True

            ' Several hits leave the filtered list on screen for the user to choose from, with
            ' nothing selected.
            Case Else
                Return True
        End Select


    End Function
#End Region

#Region "ガイドの設定を行う"
    ''' <summary>ガイドの設定を行うメソッドです。</summary>
    ''' <remarks></remarks>
    Private Sub GuideSetting(Optional ByVal additionalFilter As String = "")

        'ガイド更新時に行うべき処理
        '1.表示用データセットのクリア
        '2.ビューの並べ替え、フィルター設定
        '3.データの移しかえ処理

        '１、表示用データセットのクリア
        m_DispData = m_InitDs.Copy()

        '２、ビューの並べ替え
        Me.m_GuideView.Sort = "BumonCode"

        ' viewCount is both the minimum number of display rows and the page height used to stagger
        ' the columns.
        Dim viewCount As Integer = GridViewCount()

        '追加条件をWHERE句に入れるテンプレ
        Dim cAdditionalFilter As String = CType(IIf(additionalFilter = "", "", " AND " & additionalFilter), String)

        ' Bumon and Project share one layout in which every filtered record feeds all four column
        ' pairs.
        If Me.m_DisplayMode = BumonGuideType.Bumon Or Me.m_DisplayMode = BumonGuideType.Project Then


            If m_DisplayMode = BumonGuideType.Bumon Then
                Me.lblTitle.Text = "部     門     一     覧"
                ' In Bumon mode the department title spans the whole sheet; in Project mode the
                ' project title does and the other label is hidden.
                lblTitle.SetBounds(0, 0, shtBumon.Width, lblTitle.Height)
                Me.lblTitle.Visible = True
                Me.lblTitleProject.Visible = False
            ElseIf m_DisplayMode = BumonGuideType.Project Then
                Me.lblTitle.Visible = False
                Me.lblTitleProject.SetBounds(0, 0, shtBumon.Width, lblTitleProject.Height)
                Me.lblTitleProject.Visible = True
            End If

            'フィルター設定
            m_GuideView.RowFilter = CreateFilter(m_DisplayMode) & cAdditionalFilter
            'データ数取得
            Dim dataTotalCount As Integer = m_GuideView.Count
            '表示用データセットのレコード設定
            ' 画面に設定できる数より少ない場合
            If dataTotalCount < viewCount Then dataTotalCount = viewCount

            'データ数分のレコードを表示レコードに追加
            For k As Integer = 0 To dataTotalCount - 1
                ' Rows are padded up to viewCount so the sheet always fills its visible area.
                Dim newR As DataRow = m_DispData.Tables("DispTable").NewRow
                m_DispData.Tables("DispTable").Rows.Add(newR)
            Next

            Dim pageCnt As Integer
            Dim recNo As Integer
            Dim target As DataRow
            Dim dv As DataRowView
            Dim i As Integer = 0
            For Each dv In m_GuideView
                For j As Integer = 0 To 3
                    ' Record i goes to pair j+1 at row i - j*viewCount whenever that is not
                    ' negative, so row r shows records r, r+v, r+2v and r+3v. Example: viewCount
                    ' 10 and 25 records give 25 rows; record 15 lands in row 15 of pair 1 and row
                    ' 5 of pair 2, and rows 15 to 24 of pair 2 stay empty.
                    pageCnt = i - (j * (viewCount))
                    If pageCnt >= 0 Then
                        target = m_DispData.Tables("DispTable").Rows(pageCnt)
                        ' NULLの場合は空白を図に出す時
                        If IsDBNull(dv("BumonCode")) Then
                            target("Code" & (j + 1)) = ""
                        Else
                            target("Code" & (j + 1)) = NStr(dv("BumonCode"))
                        End If
                        target("Name" & (j + 1)) = NStr(dv("BumonName"))
                    End If
                Next

                ' i counts records in view order, which is BumonCode order from the Sort above.
                i += 1

            Next '行数分繰り返し

        ElseIf m_DisplayMode = BumonGuideType.PjAndStaff Then
            ' 部門とプロジェクト両方を表示

            '本体の幅
            Dim bumonLabelWidth As Integer = shtBumon.GetColumnWidth(0) + shtBumon.GetColumnWidth(1)

            'ガイドの部門タイトル
            Me.lblTitle.Text = "部  門  一  覧"
            ' The department title covers the first Code/Name pair plus one pixel; the project
            ' title starts at that width and covers the rest of the sheet.
            lblTitle.SetBounds(0, 0, bumonLabelWidth + 1, lblTitle.Height)
            Me.lblTitle.Visible = True

            ' プロジェクト
            lblTitleProject.SetBounds(bumonLabelWidth, 0, shtBumon.Width - bumonLabelWidth, lblTitleProject.Height)
            lblTitleProject.Visible = True

            ' 部門のみ用のフィルターを作成
            Dim cFilter As String = CreateFilter(BumonGuideType.Bumon) & cAdditionalFilter
            ' プロジェクト用のフィルターを作成
            Dim cFilterProj As String = CreateFilter(BumonGuideType.Project) & cAdditionalFilter

            '今回だけのオリジナル
            Dim bumonCnt As Integer = NInt(m_GuideData.M_CmmZaiKomonsakiBumonInfo.Compute("Count(JimushoID)", cFilter))
            ' The row count is the larger of these two counts, raised to viewCount when smaller.
            Dim projCnt As Integer = NInt(m_GuideData.M_CmmZaiKomonsakiBumonInfo.Compute("Count(JimushoID)", cFilterProj))

            '表示用データセットのレコード設定
            Dim totalCount As Integer = CType(IIf(bumonCnt < projCnt, projCnt, bumonCnt), Integer)
            ' 画面に設定できる数より少ない場合
            If totalCount < viewCount Then
                totalCount = viewCount
            End If

            'データ数分のレコードを表示レコードに追加
            Dim i As Integer
            For i = 0 To (totalCount - 1)
                Dim newRow As DataRow = m_DispData.Tables("DispTable").NewRow
                m_DispData.Tables("DispTable").Rows.Add(newRow)
            Next

            Dim j As Integer = 0
            Dim dvc As DataRowView

            ' 部門データセット
            m_GuideView.RowFilter = cFilter
            For Each dvc In m_GuideView
                ' Departments fill pair 1 straight down, one per row, with no staggering.
                Dim target As DataRow = m_DispData.Tables("DispTable").Rows(j)
                ' NULLの場合は空白を図に出す時
                If IsDBNull(dvc("BumonCode")) Then
                    target("Code1") = ""
                Else
                    target("Code1") = NStr(dvc("BumonCode"))
                End If
                target("Name1") = NStr(dvc("BumonName"))
                j += 1
            Next

            ' プロジェクト用データセット
            Dim pageCnt As Integer
            ' Projects restart at index 0 and use pairs 2 to 4 with the same staggering as the
            ' single-mode layout: project j goes to row j - k*viewCount of pair k+2.
            j = 0
            m_GuideView.RowFilter = cFilterProj
            For Each dvc In m_GuideView
                For k As Integer = 0 To 2

                    pageCnt = j - (k * viewCount)

                    If pageCnt >= 0 Then

                        Dim target As DataRow = m_DispData.Tables("DispTable").Rows(pageCnt)
                        ' NULLの場合は空白を図に出す時
                        If IsDBNull(dvc("BumonCode")) Then
                            target("Code" & (k + 2)) = ""
                        Else
                            target("Code" & (k + 2)) = NStr(dvc("BumonCode"))
                        End If
                        target("Name" & (k + 2)) = NStr(dvc("BumonName"))

                    End If

                Next
                j += 1
            Next

            ' The view is left with the combined filter, so in this mode its Count, which
            ' SelectFurigana reads, covers departments and projects together.
            m_GuideView.RowFilter = CreateFilter(BumonGuideType.PjAndStaff) & cAdditionalFilter

        Else
            Me.lblTitle.Text = "部     門     一     覧"
            ' Any other mode shows only viewCount blank rows under a department title with fixed
            ' bounds.
            lblTitle.SetBounds(0, 0, 994, 20)
            Me.lblTitle.Visible = True
            Me.lblTitleProject.Visible = False

            For z As Integer = 0 To (viewCount - 1)
                Dim newROW As DataRow = m_DispData.Tables("DispTable").NewRow
                m_DispData.Tables("DispTable").Rows.Add(newROW)
            Next z


        End If

        '３、データの移しかえ処理
        shtBumon.MaxMRows = 0
        ' MaxMRows is cleared before the new data set is bound, and InitCell runs on the freshly
        ' bound sheet.
        shtBumon.DataSource = m_DispData
        shtBumon.DataMember = "DispTable"

        Me.shtBumon.Controller.InitCell()

    End Sub

#End Region

#Region "ガイドマスタデータセットを元にガイドを設定する"
    ''' <summary>
    ''' ガイドマスタデータセットを元にガイドを設定する
    ''' </summary>
    ''' <remarks>2014/07/16</remarks>
    Public Overrides Sub GuideDataSetting()

        ' The earlier Redraw state is restored at the end, so a caller that had already turned
        ' redraw off keeps it off.
        Dim Redraw As Boolean = shtBumon.Redraw
        If Redraw Then shtBumon.Redraw = False
        ' 外部から参照時にガイドが表示されている場合のみガイド作成
        If Me.Visible Then
            ' A hidden guide skips the rebuild; ShowGuide rebuilds it when it is shown.
            GuideSetting()
        End If
        If Redraw Then shtBumon.Redraw = True
    End Sub

#End Region

#Region "フィルター作成"
    ''' <summary>
    ''' フィルター作成
    ''' </summary>
    ''' <param name="selectMode">選択時の表示</param>
    ''' <returns>フィルター文字列</returns>
    ''' <remarks>2014/11/26</remarks>
    Private Function CreateFilter(ByVal selectMode As BumonGuideType) As String
        ' Each mode maps to a KyotsuhiBumon value list, PjAndStaff being the union of the Bumon
        ' and Project lists, and any other mode gets a JimushoID IS NULL condition. Callers append
        ' further conditions after this string with AND.
        Select Case selectMode
            Case BumonGuideType.Bumon
                Return "KyotsuhiBumon IN ('0', '1') "
            Case BumonGuideType.Project
                Return "KyotsuhiBumon IN ('5', '6') "
            Case BumonGuideType.PjAndStaff
                Return "KyotsuhiBumon IN ('0', '1', '5', '6') "
            Case Else
                Return "JimushoID IS NULL"
        End Select
    End Function
#End Region

#Region "ガイドを再構築する"
    ''' <summary>
    ''' ガイドを再構築する 再構築も初期化の一部
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ReBuildGuide()
        ' Clearing the flag makes ShowGuide and SearchGuide leave redraw off, so the rebuild,
        ' search and position restore are painted once.
        IsNotReBuildGuide = False
        shtBumon.Redraw = False
        Me.ShowGuide()
        ' A saved search is repeated before the position restore, so the restored scroll position
        ' applies to the searched list.
        If Not Me.SearchGuideString.Equals(String.Empty) Then
            Me.SearchGuide(Me.SearchGuideString)
        End If
        Me.SetSheetPosition(Me.shtBumon, Me.m_shtPosition)

        ' Focus is returned only if the sheet had it when BackupData was read.
        If Me.m_IsFocus Then
            Me.shtBumon.Focus()
        End If
        IsNotReBuildGuide = True

        shtBumon.Redraw = True
    End Sub

#End Region

#Region "パブリックメソッド"

    ''' <summary>共通項目入力ガイド部門のカラーを設定します。</summary>
    ''' <param name="backColor">背景色</param>
    ''' <param name="foreColor">文字色</param>
    ''' <param name="borderColor">枠線色</param>
    ''' <param name="labelBackColor">ラベルの背景色</param>
    ''' <remarks></remarks>
    Public Sub ChangeColor(ByVal backColor As Color, ByVal foreColor As Color, ByVal borderColor As Color, ByVal labelBackColor As Color)
        Dim tmpTemplate As Template
        tmpTemplate = shtBumon.Template
        ' Cell colors go onto the sheet's template, and both title labels take the same fore and
        ' border colors; labelBackColor also colors the sheet's gray area.
        tmpTemplate.Cells.BackColor = backColor
        Me.lblTitle.BackColor = labelBackColor
        Me.lblTitleProject.BackColor = labelBackColor
        tmpTemplate.Cells.ForeColor = foreColor
        lblTitle.ForeColor = foreColor
        lblTitleProject.ForeColor = foreColor

        lblTitle.Appearance.BorderColor = borderColor
        lblTitleProject.Appearance.BorderColor = borderColor

        ' Template cells (0,0), (2,0), (4,0) and (6,0) get a full thin border in borderColor and
        ' (7,0) only a bottom one; the edited template is then assigned back to the sheet.
        tmpTemplate.Cells(0, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.All)
        tmpTemplate.Cells(2, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.All)
        tmpTemplate.Cells(4, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.All)
        tmpTemplate.Cells(6, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.All)
        tmpTemplate.Cells(7, 0).SetBorder(New BorderLine(borderColor, BorderLineStyle.Thin), Borders.Bottom)
        shtBumon.Template = tmpTemplate
        shtBumon.SingleBorderColor = borderColor
        shtBumon.GrayAreaColor = labelBackColor
    End Sub

#End Region

End Class
