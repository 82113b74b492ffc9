' Fills a five-group ElTabelle sheet from the M_ZaiKanjoKamoku table that the parent screen
' supplies, and lets the user pick a code by double-click, by code entry or by furigana prefix.
' GetGuideData reads the parent's data and builds KamokuLimits, one array of YosoKbn prefixes per
' group, from the rows of five named ranges. GuideSetting then filters and sorts the table's
' DefaultView and copies the rows into a fresh DispTable that is bound to the sheet. In state 0
' each group gets its own three columns; in any other state one group's rows are spread across all
' five column groups. Searches, label clicks and the DispDataFilter property all end in
' GuideSetting, while BackupData and ReBuildGuide save and replay the search, the scroll position
' and the focus.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' 勘定科目ガイド
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwImplantGuideKamoku
    Inherits ZaiFwImplantGuideBase

    ''' <summary>
    ''' Together with C_KazeiKbnZeigai, this is appended as BSPLKbn = 'B' AND KazeiKbn = 0 to every
    ''' filter in this class when DispDataFilter is 1.
    ''' </summary>
    Private Const C_BSPLKbnTaisyaku As String = "B"
    Private Const C_KazeiKbnZeigai As Integer = 0

    ''' <summary>
    ''' 0 shows all five groups side by side; any other value shows only group m_KamokuStatus. Set
    ''' by GuideStatusChange and by the BackupData setter.
    ''' </summary>
    Private m_GuideStatus As Integer    '一覧表示状態

    Private m_GuideData As Data.ZaiKanjoKamokuData  '勘定科目データセット
    ''' <summary>
    ''' Empty template holding the 15 DispTable columns; GuideSetting copies it so that every
    ''' rebuild starts from zero rows.
    ''' </summary>
    Private m_InitDs As DataSet
    ''' <summary>
    ''' Set to the table's DefaultView, so the Sort and RowFilter written by GuideSetting change
    ''' that view itself. After GuideSetting it holds the last filter applied, and SelectFurigana
    ''' reads its Count.
    ''' </summary>
    Private m_GuideView As DataView
    ''' <summary>
    ''' Rebuilt on each GuideSetting and bound to the sheet as its data source.
    ''' </summary>
    Private m_DispData As DataSet

    ''' <summary>
    ''' Group index 0–4, used to pick a KamokuLimits entry when m_GuideStatus is not 0. It is -1
    ''' after a return to the all-groups view.
    ''' </summary>
    Private m_KamokuStatus As Integer   '勘定科目状態

    '勘定科目大区分毎の要素取得区分配列
    Private KamokuLimits(4)() As String


    ''' <summary>
    ''' Filter fragment last passed to GuideSetting, appended as is after the other conditions;
    ''' empty means none.
    ''' </summary>
    Private nowAdditionalFilter As String     '現状の追加フィルター
    ''' <summary>
    ''' Filter in effect before the current search; SelectFurigana restores it when the furigana
    ''' prefix matches nothing.
    ''' </summary>
    Private oldAdditionalFilter As String     '直前の追加フィルター

    ''' <summary>
    ''' 0 sorts by GuideDispKbn, then KamokuCodeChar; any other value sorts by KamokuCodeChar only.
    ''' </summary>
    Private m_SortKbn As Integer = 0        'ソート区分
    ''' <summary>
    ''' 1 restricts every filter and lookup to BSPLKbn 'B' and KazeiKbn 0; other values add no
    ''' condition.
    ''' </summary>
    Private m_DispDataFilter As Integer     'データフィルター
    ''' <summary>
    ''' Set by SelectHeader when it lands on the nearest larger code instead of an exact one.
    ''' SearchGuide then reports False even though the cursor moved. Cleared at the start of each
    ''' search.
    ''' </summary>
    Private m_CodeHeaderUmuFlg As Boolean   'コード入力検索時のヘッダ有無フラグ

    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Structure KamokuGuideState
        Dim SearchGuideString As String
        Dim ShtPosition As ZaiFwImplantGuideBase.SheetPositionStatus
        Dim IsFocus As Boolean
        Dim DispDataFilter As Integer
        Dim GuideStatus As Integer
        Dim KamokuStatus As Integer
        Dim nowAdditionalFilter As String
        Dim oldAdditionalFilter As String
    End Structure

    'フォーミュラ戻し用
    Private m_shtPosition As ZaiFwImplantGuideBase.SheetPositionStatus
    ''' <summary>
    ''' This field and m_shtPosition hold the restored sheet position and focus until ReBuildGuide
    ''' applies them after its search.
    ''' </summary>
    Private m_IsFocus As Boolean

#Region " インプリメント部 "

    ''' <summary>
    ''' 保持するデータセットを取得・設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("ガイド内のデータセットを取得または設定します。")> _
    <Category("Jalnorex")>
    Public Property GuideData() As Data.ZaiKanjoKamokuData
        Get
            Return m_GuideData
        End Get
        Set(ByVal Value As Data.ZaiKanjoKamokuData)
            m_GuideData = Value
        End Set
    End Property

    <DefaultValue(0)> _
    <Category("Jalnorex")>
    <Description("ガイドのソート順を指定します。")> _
    Public Property SortKbn() As Integer
        Get
            Return m_SortKbn
        End Get
        Set(ByVal Value As Integer)
            m_SortKbn = Value
        End Set
    End Property
    <DefaultValue(0)> _
    <Category("Jalnorex")>
    <Description("ガイドの表示データフィルタを指定します。")>
    Public Property DispDataFilter() As Integer
        Get
            Return m_DispDataFilter
        End Get
        Set(ByVal Value As Integer)
            ' Storing the value alone changes nothing on screen. The rebuild below runs only at
            ' run time, and only once GetGuideData has created m_GuideView.
            m_DispDataFilter = Value
            'データ設定
            If Not Me.DesignMode AndAlso Not m_GuideView Is Nothing Then
                GuideDataSetting()
            End If
        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackupData() As Object
        Get
            ' The getter captures what ReBuildGuide needs: the search text, the sheet's current
            ' position and focus, and both list states with their filter strings.
            Dim state As New KamokuGuideState
            state.SearchGuideString = MyBase.SearchGuideString
            state.ShtPosition = GetSheetPosition(shtKamoku)
            state.IsFocus = shtKamoku.Focused
            state.DispDataFilter = m_DispDataFilter
            state.GuideStatus = m_GuideStatus
            state.KamokuStatus = m_KamokuStatus
            state.nowAdditionalFilter = nowAdditionalFilter
            state.oldAdditionalFilter = oldAdditionalFilter
            Return state
        End Get
        Set(ByVal value As Object)
            ' The setter only stores values; nothing is redrawn until ReBuildGuide runs. Position
            ' and focus go to m_shtPosition and m_IsFocus instead of the sheet, since the replayed
            ' search moves the sheet again. Nothing converts to an all-default state; a value of
            ' any other type fails the cast.
            Dim state As KamokuGuideState = CType(value, KamokuGuideState)
            MyBase.SearchGuideString = state.SearchGuideString
            m_shtPosition = state.ShtPosition
            m_IsFocus = state.IsFocus
            m_DispDataFilter = state.DispDataFilter
            m_GuideStatus = state.GuideStatus
            m_KamokuStatus = state.KamokuStatus
            nowAdditionalFilter = state.nowAdditionalFilter
            oldAdditionalFilter = state.oldAdditionalFilter
        End Set
    End Property

    Private Sub shtKamoku_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtKamoku.CellDoubleClick
        '一覧上のコードセルをダブルクリックしたときの処理
        If Me.TargetControl Is Nothing Then
            Return
        End If

        ' Each group occupies three columns (Code, Flg, Name), so integer division snaps any
        ' clicked column to its group's Code column. Column 7 gives 7 \ 3 × 3 = 6, the Code cell
        ' of the third group. Only a numeric value there reaches SelectGuide.
        Dim colNum As Integer = (e.Position.Column \ 3) * 3
        Dim value = shtKamoku(e.Position.MRow, colNum, e.Position.Row).Value
        If IsNumeric(value) Then
            '一覧上の数値項目が選択された場合、選択子画面より得た値をコントロールに設定
            SelectGuide(NInt(value))
        End If

    End Sub

    ''' <summary>
    ''' Returns to the all-groups view. The group index is left at -1 because it is read only in the
    ''' single-group view.
    ''' </summary>
    Private Sub lblTitle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.Click
        '一覧表示切替
        Call GuideStatusChange(0)
    End Sub

    Private Sub lblShisan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShisan.Click
        '一覧表示切替
        If m_GuideStatus = 0 Then
            Call GuideStatusChange(1, 0)
        End If
    End Sub

    Private Sub lblHusai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHusai.Click
        '一覧表示切替
        If m_GuideStatus = 0 Then
            Call GuideStatusChange(1, 1)
        End If
    End Sub

    Private Sub lblHiyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHiyou.Click
        '一覧表示切替
        If m_GuideStatus = 0 Then
            Call GuideStatusChange(1, 2)
        End If
    End Sub

    Private Sub lblSyueki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSyueki.Click
        '一覧表示切替
        If m_GuideStatus = 0 Then
            Call GuideStatusChange(1, 3)
        End If
    End Sub

    Private Sub lblSeizo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSeizo.Click
        '一覧表示切替
        If m_GuideStatus = 0 Then
            Call GuideStatusChange(1, 4)
        End If
    End Sub


    Private Sub ZaiFwImplantGuideKamoku_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        ' Clearing the target makes the double-click handler return early until a target is
        ' assigned again.
        TargetControl = Nothing
    End Sub

    Public Overrides Sub InitializeGuide()
        MyBase.InitializeGuide()
        ' 表示用データセット設定
        m_InitDs = New DataSet
        ' DispTable gets its columns in the order Code1, Flg1, Name1, Code2, … Name5, three per
        ' group. This matches the group × 3 Code-column arithmetic used when the sheet is clicked
        ' or searched.
        m_InitDs.Tables.Add("DispTable")
        For i As Integer = 1 To 5
            m_InitDs.Tables("DispTable").Columns.Add("Code" & i, GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Flg" & i, GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Name" & i, GetType(String))
        Next

        '変数初期化
        m_GuideStatus = 0
        m_KamokuStatus = 0

        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty

        m_DispDataFilter = 0

        m_CodeHeaderUmuFlg = False

        ' False uses the parent's current data without asking it to reload; GetDBtoGuideData
        ' passes True.
        Call GetGuideData(False)
    End Sub

    Public Overrides Sub ShowGuide()
        ' Redraw stays off during the rebuild. It is turned back on here only outside
        ' ReBuildGuide, which clears IsNotReBuildGuide and restores redraw itself after replaying
        ' the search and position.
        shtKamoku.Redraw = False

        MyBase.ShowGuide()

        '一覧情報表示
        Call GuideSetting()

        If Me.IsNotReBuildGuide Then
            shtKamoku.Redraw = True
        End If

        ' Registers this guide as the parent's current guide each time it is shown.
        Me.myParent.CurrentImplantGuide = Me

    End Sub

    Public Overrides Sub GetDBtoGuideData()
        Call GetGuideData(True)
    End Sub

    Private Sub GetGuideData(ByVal isRead As Boolean)
        ' In design mode nothing is loaded, so m_GuideView stays Nothing and the DispDataFilter
        ' setter does not rebuild.
        If Me.DesignMode Then
            Return
        End If
        '一覧の再表示停止
        shtKamoku.Redraw = False
        If isRead Then
            '必要な場合勘定科目を再読込する
            Me.myParent.RefreshKanjoKamoku()
        End If

        '親画面から勘定科目データセットを取得
        Me.m_GuideData = Me.myParent.KanjoKamoku

        Dim rowKamoku() As Data.ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim YosoKbnCnt As Integer
        Dim i As Integer
        Dim Limits() As String

        '勘定科目大区分毎のループ   
        Dim RangeNames() As String = {"RangeShisan", "RangeFusaiJunshisan",
                                          "RangeHiyo2", "RangeShueki", "RangeSeizogenka"}
        ' The order of RangeNames fixes group indexes 0–4, matching the label handlers and the
        ' Code1–Code5 column groups. Each range name is passed wrapped in single quotes, and the
        ' YosoKbn of each returned row becomes one LIKE prefix for that group.
        For rangeIndex As Integer = 0 To RangeNames.Length - 1
            '資産・負債・費用・収益・製造に指定された区分の取得
            rowKamoku = ZaiFwUIUtil.GetYosoShikibestuRow(ZaiFwUIUtil.KamokuKbn.KanjoKamoku, String.Format("'{0}'", RangeNames(rangeIndex)), Me.myParent.YosoShikibetsuData)
            ' With no rows the count is -1, and Limits becomes an empty array.
            YosoKbnCnt = rowKamoku.Length - 1
            ReDim Limits(YosoKbnCnt)

            For i = 0 To YosoKbnCnt
                Limits(i) = rowKamoku(i).YosoKbn
            Next
            '取得した区分を区分毎の保管配列に格納
            KamokuLimits(rangeIndex) = CType(Limits.Clone, String())
        Next

        'データセットの変更を反映
        m_GuideData.AcceptChanges()

        '一覧に表示するDataView作成
        m_GuideView = m_GuideData.M_ZaiKanjoKamoku.DefaultView

        '一覧情報表示
        Call GuideSetting()

        '一覧の再表示開始
        shtKamoku.Redraw = True


    End Sub

    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)
        Dim step_ As Integer
        Dim tlPos As GrapeCity.Win.ElTabelle.MPosition

        ' A row step moves one line; otherwise the step is one screen of GridViewCount rows.
        If isRow = True Then
            step_ = 1
        Else
            step_ = GridViewCount()
        End If

        shtKamoku.Redraw = False
        If IsForward Then   '次頁へのスクロール
            tlPos = shtKamoku.TopLeft
            ' Forward paging stops so that TopLeft never passes MaxMRows minus one page. With 40 rows, a
            ' step of 10 and the top at 25, 35 exceeds 30 and the top goes to 30.
            If tlPos.MRow + step_ > shtKamoku.MaxMRows - GridViewCount() Then
                shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtKamoku.MaxMRows - GridViewCount(), shtKamoku.TopLeft.Column, 0)
            Else
                shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtKamoku.TopLeft.MRow + step_, shtKamoku.TopLeft.Column, 0)
            End If
        Else   '前頁へのスクロール
            tlPos = shtKamoku.TopLeft
            ' Backward paging clamps at the first row: a top at 5 with a step of 10 goes to 0.
            ' Both directions keep the current column and set the sub-row to 0.
            If (tlPos.MRow - step_) < 0 Then
                shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, shtKamoku.TopLeft.Column, 0)
            Else
                shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtKamoku.TopLeft.MRow - step_, shtKamoku.TopLeft.Column, 0)
            End If
        End If
        shtKamoku.Redraw = True

    End Sub

    Public Overrides Function SearchGuide(ByVal KamokuCode As String) As Boolean
        ' Stored so that ReBuildGuide can replay the search.
        SearchGuideString = KamokuCode

        '一覧情報表示
        shtKamoku.Redraw = False

        ' The filter shown before this search is kept as the fallback for a failed furigana
        ' search. The list is then rebuilt with no additional filter, so the code search sees
        ' every row of the current list state.
        oldAdditionalFilter = nowAdditionalFilter
        m_CodeHeaderUmuFlg = False

        Call GuideSetting()

        Dim selectResult As Boolean = False

        '全角入力時とコード入力時で検索が異なる
        If IsNumeric(KamokuCode) AndAlso KamokuCode.Length < 5 Then
            ' Digit strings shorter than five characters are tried as a code first. "12" looks for
            ' code 12, then for the smallest larger code on the sheet; only if neither exists is
            ' the text tried as a furigana prefix. "12345" and any non-numeric text go straight to
            ' the furigana search.
            selectResult = SelectHeader(NInt(KamokuCode))
            'コード入力(導出系以外)の場合にヘッダーが検索できなかった場合、フリガナ検索
            If Not selectResult Then
                '数字入力の場合にマスタがあるかどうかで確認し、なければフリガナ検索
                selectResult = SelectFurigana(KamokuCode)
            Else
                ' Landing on a nearest larger code counts as no match, although the cursor has
                ' already moved there.
                If m_CodeHeaderUmuFlg Then selectResult = False
            End If
        Else
            selectResult = SelectFurigana(KamokuCode)
        End If

        If Me.IsNotReBuildGuide Then
            shtKamoku.Redraw = True
        End If
        Return selectResult

    End Function

    ''' <summary>
    ''' Looks in the whole table, not the filtered view, so the list state and the search filter do
    ''' not affect it. Only ShiyoKbn 1 rows count, plus the BSPLKbn/KazeiKbn restriction when
    ''' DispDataFilter is 1. Returns -1 when nothing matches, and the first row's KamokuNaibuID when
    ''' several rows match.
    ''' </summary>
    Public Function GetKamokuNaibuID(ByVal KamokuCode As Integer) As Integer
        Dim filter As String = "ShiyoKbn = 1 and KamokuCode=" & KamokuCode
        If DispDataFilter = 1 Then
            filter = filter & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
        End If
        Dim _dr() As DataRow = m_GuideData.M_ZaiKanjoKamoku.Select(filter)
        If _dr.Length = 0 Then
            Return -1
        End If
        Return NInt(_dr(0).Item("KamokuNaibuID"))
    End Function

    ''' <summary>
    ''' Same table-wide lookup, keyed by KamokuNaibuID, returning the typed row or Nothing.
    ''' </summary>
    Public Function GetSelectRow(ByVal KamokuNaibuID As Integer) As Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim filter As String = "ShiyoKbn = 1 and KamokuNaibuID=" & KamokuNaibuID
        If DispDataFilter = 1 Then
            filter = filter & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
        End If
        Dim _dr() As DataRow = m_GuideData.M_ZaiKanjoKamoku.Select(filter)
        If _dr.Length = 0 Then
            Return Nothing
        End If
        Return CType(_dr(0), Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
    End Function

    ''' <summary>
    ''' Only a ShiyoKbn 1 row with ShuyoChangeKbn 1 is touched, and only when its GuideDispKbn is 1.
    ''' With SortKbn 0 the sort puts GuideDispKbn first, so on the next GuideSetting the row moves
    ''' among the entries with 0. The change stays in m_GuideData, which UpdateGuideDispKbn passes
    ''' to the gateway.
    ''' </summary>
    Public Sub ChangePrincipal(ByVal KamokuNaibuID As Integer)
        Dim drs() As DataRow = m_GuideData.M_ZaiKanjoKamoku.Select("ShiyoKbn = 1 and ShuyoChangeKbn=1 AND KamokuNaibuID=" & KamokuNaibuID)
        If drs.Length > 0 Then
            If NInt(drs(0).Item("GuideDispKbn")) = 1 Then '0:通常表示,1:ワンポイントアドバイス特殊表示
                drs(0).Item("GuideDispKbn") = 0
            End If
        End If
    End Sub

#Region " プライベートメソッド群 "

    ''' <summary>
    ''' Visible row count: the sheet height divided by the template's first row height, rounded
    ''' down, so a 200-pixel sheet with 18-pixel rows gives 11. It sets the page step for PageScroll
    ''' and the minimum row count and column offset in GuideSetting.
    ''' </summary>
    Private Function GridViewCount() As Integer
        Return shtKamoku.Height \ shtKamoku.Template.Cells.GetRowHeight(0)
    End Function

    ''' <summary>
    ''' Returns False only when the table lacks the code and no larger code is on the sheet.
    ''' </summary>
    Private Function SelectHeader(ByVal KamokuCode As Integer) As Boolean
        Dim findResult As Boolean = False
        Dim _searchPos As GrapeCity.Win.ElTabelle.MPosition
        Dim diff As Integer = Integer.MaxValue          '差分
        Dim Hit As Boolean = False  '要素が見つかったとき True に設定される変数

        'コード全体でヘッダ検索
        Dim filter As String = "ShiyoKbn = 1 and KamokuCode=" & KamokuCode
        If DispDataFilter = 1 Then
            filter = filter & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
        End If
        Dim _dr() As DataRow = m_GuideData.M_ZaiKanjoKamoku.Select(filter)
        ' An exact match in the table is enough to call SelectGuide and return True, whether or
        ' not the scan below finds its cell. In the single-group view, a code of another group is
        ' in the table but not on the sheet.
        If _dr.Length > 0 Then
            Dim _loopEnd As Boolean = False

            'MultiRowの設定によってループ回数変える
            '% MultiRowの表示行数分ループ
            For _row As Integer = 0 To shtKamoku.MaxMRows - 1
                For _clm As Integer = 0 To 4
                    Dim _objClm As Integer = _clm * 3
                    Dim _CurDispCode As Integer = NInt(shtKamoku.Item(_row, _objClm, 0).Value)
                    '検索コードと比較
                    If _CurDispCode = KamokuCode Then
                        shtKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(_row, _objClm, 0)
                        _loopEnd = True
                        Exit For
                    End If
                Next
                If _loopEnd Then
                    Exit For
                End If
            Next

            Call SelectGuide(KamokuCode)
            Return True
        End If

        ' With no exact match, the scan runs column by column for the smallest code above the
        ' search value. Searching 12 with 10, 15 and 20 on the sheet gives differences 3 and 8, so
        ' 15 wins; on a tie the strict > keeps the first cell found. The row found is scrolled to
        ' the top.
        For _clm As Integer = 0 To 4
            Dim _objClm As Integer = _clm * 3

            '% MultiRowの表示行数分ループ
            For _row As Integer = 0 To shtKamoku.MaxMRows - 1
                Dim _CurDispCode As Integer = NInt(shtKamoku.Item(_row, _objClm, 0).Value)

                '検索コードより大きい値で且つ最も差分が小さいものを検索(先頭コードを検索)
                If _CurDispCode > KamokuCode AndAlso diff > (_CurDispCode - KamokuCode) Then
                    diff = (_CurDispCode - KamokuCode)
                    _searchPos = New GrapeCity.Win.ElTabelle.MPosition(_row, _objClm, 0)
                    Hit = True
                End If
            Next
        Next
        If Hit Then
            shtKamoku.ActivePosition = _searchPos
            shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(_searchPos.MRow, 0, 0)

            ' Marks the result as a near hit for SearchGuide.
            m_CodeHeaderUmuFlg = True

            Return True
        Else
            Return findResult
        End If

    End Function

    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        ' Rebuilds the list with a prefix match on Furigana, after passing the text through
        ' EscapeQ. After GuideSetting the view's filter covers every matching row, or only the
        ' current group's rows in the single-group view, so Count is the number of hits.
        Call GuideSetting(" AND Furigana Like'" & EscapeQ(FuriganaString, True) & "%'")
        Select Case m_GuideView.Count
            Case 0  'ヒットなし
                '% ガイドの追加フィルタは一旦削除
                GuideSetting(oldAdditionalFilter)
                Return False
            Case 1  '1件ヒット時の処理
                Dim _searchKamokuCode As Integer = NInt(m_GuideView.Item(0).Item("KamokuCode"))
                ' With one hit the filtered list holds a single row, so only row 0 of each group
                ' is checked for its code.
                If shtKamoku.MaxMRows > 0 Then
                    '% 科目群の列数分ループ
                    Dim _col As Integer = 0
                    Do While _col < 5
                        Dim _clm As Integer = _col * 3
                        Dim _pos As New GrapeCity.Win.ElTabelle.MPosition(0, _clm, 0)
                        If NInt(shtKamoku.Item(_pos).Value) = _searchKamokuCode Then
                            shtKamoku.ActivePosition = _pos
                            shtKamoku.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                        End If
                        _col = _col + 1
                    Loop
                End If
                Call SelectGuide(_searchKamokuCode)
                Return True
            Case Else   '複数件ヒット時の処理

                ' Several hits leave the narrowed list on screen with nothing selected and still
                ' report success.
                Return True

        End Select
    End Function

    ''' <summary>
    ''' Clears the search text so a later ReBuildGuide does not replay an old search, then rebuilds
    ''' with no additional filter.
    ''' </summary>
    Private Sub GuideStatusChange(ByVal gs As Integer, Optional ByVal ks As Integer = -1)
        Me.SearchGuideString = String.Empty

        m_GuideStatus = gs
        m_KamokuStatus = ks

        shtKamoku.Redraw = False

        '一覧情報表示
        Call GuideSetting()

        shtKamoku.Redraw = True


    End Sub

    'ガイド情報設定
    Private Sub GuideSetting(Optional ByVal additionalFilter As String = "")

        ' Records the filter for SearchGuide to save as its fallback; a call with no argument
        ' resets it to empty.
        nowAdditionalFilter = additionalFilter

        ' 表示データ設定
        m_DispData = m_InitDs.Copy

        If m_SortKbn = 0 Then
            'sort = ガイド表示区分昇順、コード昇順   
            m_GuideView.Sort = "GuideDispKbn,KamokuCodeChar"
        Else
            'sort = コード昇順
            m_GuideView.Sort = "KamokuCodeChar"
        End If

        '行数(一覧に表示する数)
        Dim intMaxRows As Integer = GridViewCount()

        Dim Limits() As String


        Dim i As Integer
        Dim KamokuNum As Integer

        Dim KamokuArrayNum As Integer

        ' The all-groups view makes two passes over the five groups with the same filter per
        ' group. The first pass finds the largest group's row count, at least one screen of rows,
        ' and that many empty rows are added. The second pass writes each group's rows top-down
        ' into its own Code, Flg and Name columns.
        If Me.m_GuideStatus = 0 Then
            Dim limit As String = String.Empty      '現在のライン数を格納する変数
            Dim maxKamokuNum As Integer = intMaxRows '科目数

            For _KamokuGroupNum As Integer = 0 To 4
                Limits = KamokuLimits(_KamokuGroupNum)

                '科目群(資産・負債・～)毎で区分取得数のループ
                '資産群に含まれる区分値でグループ化した場合、データビューから何件取得できるのかを調べるためのもの
                '複数区分でデータが取得される場合、データセットの各テーブルから何件取得出来るか個別ループ(科目名を含む)
                limit = "ShiyoKbn = 1 and (YosoKbn LIKE '" & Limits(0) & "%' "
                For i = 1 To Limits.Length - 1
                    limit = limit & "OR YosoKbn LIKE '" & Limits(i) & "%' "
                Next
                limit = limit & ")"
                '文字列からレコード取得時、文字列内にアポストロフィがあるとエラーになる
                If DispDataFilter = 1 Then
                    limit = limit & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
                End If
                If Not Object.Equals(additionalFilter, String.Empty) Then
                    limit = limit & additionalFilter
                End If
                m_GuideView.RowFilter = limit

                ' maxKamokuNum starts at the screen row count, so a short list is padded with
                ' blank rows to fill the sheet.
                If maxKamokuNum < m_GuideView.Count Then
                    maxKamokuNum = m_GuideView.Count
                End If
            Next

            '行数不足を補うために、ビューから取得した件数が、1行目のデータ分だけだった場合、条件を満たすレコードが取得出来るまで行
            '追加する
            For KamokuArrayNum = 0 To maxKamokuNum - 1
                Dim _drHeader As DataRow = m_DispData.Tables("DispTable").NewRow
                m_DispData.Tables("DispTable").Rows.Add(_drHeader)
            Next

            For _KamokuGroupNum As Integer = 0 To 4
                '発生区分と、その下にぶら下がる科目名を一度に取得する際 データが何件取得できるか調査(Free区分時は、取得できないのでエラーになる)
                Limits = KamokuLimits(_KamokuGroupNum)

                limit = "ShiyoKbn = 1 and (YosoKbn LIKE '" & Limits(0) & "%' "
                For i = 1 To Limits.Length - 1
                    limit = limit & "OR YosoKbn LIKE '" & Limits(i) & "%' "
                Next
                limit = limit & ")"
                '文字列からレコード取得時、文字列内にアポストロフィがあるとエラーになる
                If DispDataFilter = 1 Then
                    limit = limit & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
                End If
                If Not Object.Equals(additionalFilter, String.Empty) Then
                    limit = limit & additionalFilter
                End If
                m_GuideView.RowFilter = limit
                'まず、行頭の値を取得する。(それぞれ同じ件数取得出来る筈なので問題ない)
                KamokuNum = 0
                Dim _drv As DataRowView
                For Each _drv In m_GuideView
                    '表示するデータセットの行を取得
                    Dim _dr As DataRow = m_DispData.Tables("DispTable").Rows(KamokuNum)
                    '先程取得した各発生区分毎のレコードを一つずつ処理
                    If IsDBNull(_drv.Item("KamokuCode")) Then
                        _dr("Code" & _KamokuGroupNum + 1) = ""
                    Else
                        ' Codes go through NInt into the string column, and a null code leaves an
                        ' empty cell. Rows with HojoShiyoKbn set get "*" in Flg.
                        _dr("Code" & _KamokuGroupNum + 1) = NInt(_drv.Item("KamokuCode"))
                    End If
                    If NBool(_drv.Item("HojoShiyoKbn")) Then
                        _dr("Flg" & _KamokuGroupNum + 1) = "*"
                    Else
                        _dr("Flg" & _KamokuGroupNum + 1) = ""
                    End If
                    _dr("Name" & _KamokuGroupNum + 1) = NStr(_drv.Item("HyojiName"))
                    KamokuNum = KamokuNum + 1
                Next
            Next
            ' The final filter drops the group prefixes and keeps every ShiyoKbn 1 row whose
            ' YosoKbn matches '%' and passes the other conditions. SelectFurigana reads its hit
            ' count from this state.
            limit = "ShiyoKbn = 1 and YosoKbn LIKE '%' "
            If Not Object.Equals(additionalFilter, String.Empty) Then
                limit = limit & additionalFilter
            End If
            If DispDataFilter = 1 Then
                limit = limit & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
            End If
            m_GuideView.RowFilter = limit

        Else
            ' The single-group view builds one filter for group m_KamokuStatus and adds at least
            ' one screen of rows.
            Limits = KamokuLimits(m_KamokuStatus)
            Dim limit As String = String.Empty
            limit = "ShiyoKbn = 1 and (YosoKbn LIKE '" & Limits(0) & "%' "
            For i = 1 To Limits.Length - 1
                limit = limit & "OR YosoKbn LIKE '" & Limits(i) & "%' "
            Next
            limit = limit & ")"
            '文字列からレコード取得時、文字列内にアポストロフィがあるとエラーになる
            If DispDataFilter = 1 Then
                limit = limit & " AND BSPLKbn = '" & C_BSPLKbnTaisyaku & "' AND KazeiKbn = " & C_KazeiKbnZeigai
            End If
            If Not Object.Equals(additionalFilter, String.Empty) Then
                limit = limit & additionalFilter
            End If
            m_GuideView.RowFilter = limit

            KamokuArrayNum = m_GuideView.Count
            If KamokuArrayNum < intMaxRows Then KamokuArrayNum = intMaxRows
            For KamokuNum = 0 To KamokuArrayNum - 1
                Dim _drHeader As DataRow = m_DispData.Tables("DispTable").NewRow
                m_DispData.Tables("DispTable").Rows.Add(_drHeader)
            Next

            Dim _drv As DataRowView
            Dim _CellID As Integer
            Dim _addRow As Integer
            KamokuNum = 0
            ' Each item n is written into every group g with n - g × intMaxRows ≥ 0, so group g at
            ' row r shows item r + g × intMaxRows. With 10 rows per screen and 25 items, group 0
            ' lists items 0–24, group 1 items 10–24 and group 2 items 20–24. The first screen
            ' therefore reads as one list running down five columns.
            For Each _drv In m_GuideView
                For _addRow = 0 To 4
                    _CellID = KamokuNum - _addRow * intMaxRows
                    If _CellID >= 0 Then

                        Dim _dr As DataRow = m_DispData.Tables("DispTable").Rows(_CellID)
                        If IsDBNull(_drv.Item("KamokuCode")) Then
                            _dr("Code" & _addRow + 1) = ""
                        Else
                            _dr("Code" & _addRow + 1) = NInt(_drv.Item("KamokuCode"))
                        End If

                        If NBool(_drv.Item("HojoShiyoKbn")) Then
                            _dr("Flg" & _addRow + 1) = "*"
                        Else
                            _dr("Flg" & _addRow + 1) = ""
                        End If
                        _dr("Name" & _addRow + 1) = NStr(_drv.Item("HyojiName"))
                    End If
                Next
                KamokuNum = KamokuNum + 1
            Next


        End If

        ' MaxMRows is cleared before the new DispTable is bound, and InitCell runs once the
        ' binding is in place.
        shtKamoku.MaxMRows = 0
        shtKamoku.DataSource = m_DispData
        shtKamoku.DataMember = "DispTable"
        '一覧の初期処理
        shtKamoku.Controller.InitCell()


        ' In the all-groups view each label shows its own group name. In the single-group view all
        ' five labels show the chosen group's name, and an index outside 0–4 leaves them empty.
        If m_GuideStatus = 0 Then
            lblShisan.Text = "資産科目"
            lblHusai.Text = "負債・純資産科目"
            lblHiyou.Text = "費用科目"
            lblSyueki.Text = "収益科目"
            lblSeizo.Text = "製造科目"
        Else
            '状態に応じてタイトル表示
            Dim _shubetsu As String = String.Empty

            Select Case Me.m_KamokuStatus
                Case 0 : _shubetsu = "資産科目"
                Case 1 : _shubetsu = "負債・純資産科目"
                Case 2 : _shubetsu = "費用科目"
                Case 3 : _shubetsu = "収益科目"
                Case 4 : _shubetsu = "製造科目"
            End Select

            lblShisan.Text = _shubetsu
            lblHusai.Text = _shubetsu
            lblHiyou.Text = _shubetsu
            lblSyueki.Text = _shubetsu
            lblSeizo.Text = _shubetsu
        End If

    End Sub

    ''' <summary>
    ''' Called by the DispDataFilter setter. It rebuilds only while the control is visible, and it
    ''' switches redraw off and back on only if redraw was on, so a caller that suspended redraw
    ''' keeps it suspended.
    ''' </summary>
    Public Overrides Sub GuideDataSetting()
        '再構成フラグを一時バックアップ
        Dim isRedraw As Boolean = shtKamoku.Redraw
        If isRedraw Then
            shtKamoku.Redraw = False
        End If
        Dim isVisible As Boolean = Me.Visible
        If isVisible Then
            Call GuideSetting()
        End If
        If isRedraw Then
            shtKamoku.Redraw = True
        End If
    End Sub
    ''' <summary>
    ''' 選択勘定科目の活動区分を更新します
    ''' </summary>
    Public Function UpdateGuideDispKbn() As Integer

        Dim KanjoKamokuLogicGW As ZaiFwKanjoKamokuLogicGW

        KanjoKamokuLogicGW = New ZaiFwKanjoKamokuLogicGW
        ' A new gateway is made on each call and given the user context and the whole GuideData
        ' set; its result is returned unchanged.
        Return KanjoKamokuLogicGW.UpdateGuideDispKbn(UserContext, GuideData)

    End Function

    ''' <summary>
    ''' Replays the state stored through BackupData. With IsNotReBuildGuide False, ShowGuide and
    ''' SearchGuide leave redraw off, and the saved search runs again. Only then are the saved sheet
    ''' position and focus applied, because the search moves the active cell and the top row.
    ''' </summary>
    Public Overrides Sub ReBuildGuide()
        Me.IsNotReBuildGuide = False

        '再描画を一時停止
        shtKamoku.Redraw = False

        Call ShowGuide()
        If Not Me.SearchGuideString.Equals(String.Empty) Then
            Call SearchGuide(Me.SearchGuideString)
        End If
        SetSheetPosition(shtKamoku, m_shtPosition)
        If m_IsFocus Then
            shtKamoku.Focus()
        End If

        Me.IsNotReBuildGuide = True
        '再描画を戻す
        shtKamoku.Redraw = True

    End Sub


    Public Sub ChangeColor(ByVal backColor As System.Drawing.Color, ByVal foreColor As System.Drawing.Color, ByVal borderColor As System.Drawing.Color, ByVal labelBackColor As System.Drawing.Color)
        ' Changes go to the sheet's template, which is assigned back at the end so that the sheet
        ' takes them up.
        Dim Template As GrapeCity.Win.ElTabelle.Template = shtKamoku.Template
        Template.Cells.BackColor = backColor
        lblTitle.BackColor = labelBackColor
        lblShisan.BackColor = labelBackColor
        lblHusai.BackColor = labelBackColor
        lblHiyou.BackColor = labelBackColor
        lblSyueki.BackColor = labelBackColor
        lblSeizo.BackColor = labelBackColor

        Template.Cells.ForeColor = foreColor
        lblTitle.ForeColor = foreColor
        lblShisan.ForeColor = foreColor
        lblHusai.ForeColor = foreColor
        lblHiyou.ForeColor = foreColor
        lblSyueki.ForeColor = foreColor
        lblSeizo.ForeColor = foreColor

        lblTitle.Appearance.BorderColor = borderColor
        lblShisan.Appearance.BorderColor = borderColor
        lblHusai.Appearance.BorderColor = borderColor
        lblHiyou.Appearance.BorderColor = borderColor
        lblSyueki.Appearance.BorderColor = borderColor
        lblSeizo.Appearance.BorderColor = borderColor

        ' Fine solid right borders on template cells (0, 0), (3, 0), (6, 0), (9, 0) and (12, 0)
        ' mark the start of each three-cell group. Cell (14, 0), the last one, gets a bottom
        ' border.
        Template.Cells(0, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Right)
        Template.Cells(3, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Right)
        Template.Cells(6, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Right)
        Template.Cells(9, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Right)
        Template.Cells(12, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Right)
        Template.Cells(14, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.SolidFine), GrapeCity.Win.ElTabelle.Borders.Bottom)
        shtKamoku.Template = Template

        shtKamoku.SingleBorderColor = borderColor

        shtKamoku.GrayAreaColor = labelBackColor
    End Sub

#End Region

#End Region

End Class
