' Implements the sub-account (補助科目) picker that is embedded in a parent form and filtered to one
' account (科目) at a time. Data comes from the parent's shared HojoKamoku data set. GuideSetting
' rebuilds two bound sheets from it: shtHojoCode lists codes and names in code order, and
' shtHojoName spreads the same rows over four code/name column pairs grouped by the first
' character of the reading (Furigana). The kana-row labels, the KamokuNaibuID setter and
' SearchGuide change the filters and then call GuideSetting again. BackupData and ReBuildGuide
' save and restore the filters, search text, sheet positions and focus.
Option Explicit On
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiFwImplantGuideHojoKamoku
    Inherits ZaiFwImplantGuideBase

#Region "フィールド・プロパティ"
    <Category("Jalnorex")> _
    <Description("ガイド内のデータセットを取得または設定します。")> _
    Public Property GuideData() As ZaiHojoKamokuData
        Get
            Return m_GuideData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            m_GuideData = Value
        End Set
    End Property
    Private m_GuideData As ZaiHojoKamokuData
    ''' <summary>
    ''' Always the DefaultView of the M_ZaiHojoKamoku table. GuideSetting and GetSheet2DrawData
    ''' overwrite its RowFilter and Sort on every rebuild, so whatever was set before a rebuild is
    ''' lost.
    ''' </summary>
    Private m_GuideView As DataView
    ''' <summary>
    ''' A new DataSet is built on each GuideSetting call. Its DispTable1 is bound to shtHojoCode and
    ''' its DispTable2 to shtHojoName.
    ''' </summary>
    Private m_DispData As DataSet
    ''' <summary>
    ''' The extra RowFilter clause used by the last GuideSetting call, added to the account
    ''' condition with AND. An empty string means no extra clause.
    ''' </summary>
    Private nowAdditionalFilter As String
    ''' <summary>
    ''' Set to nowAdditionalFilter at the start of SearchGuide, so SelectFurigana can put the list
    ''' back when a reading search finds nothing.
    ''' </summary>
    Private oldAdditionalFilter As String

    <Category("Jalnorex")> _
    <Description("科目内部IDを取得または設定します")> _
    <DefaultValue(-1)> _
    Public Property KamokuNaibuID() As Integer
        Get
            Return m_KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' Changes made in the designer are ignored, because rebuilding would read the parent's
            ' data.
            If DesignMode Then
                Exit Property
            End If
            ' The same ID is skipped only while the target control is unchanged. A new target
            ' control, or one cleared by its Leave event, forces a rebuild even when the ID is the
            ' same.
            If m_tempTargetControl Is TargetControl Then
                If m_KamokuNaibuID = Value Then Exit Property
            Else
                m_tempTargetControl = TargetControl
            End If
            ' A new account also clears any kana-row filter and label highlight, so the list
            ' starts in its full four-column layout.
            m_KamokuNaibuID = Value
            m_OptionFilter = ""
            SetLabelColor(Nothing)
            Me.GuideSetting()
        End Set
    End Property
    Private m_KamokuNaibuID As Integer

    <Category("Jalnorex")> _
    <Description("科目名称を取得または設定します")> _
    <DefaultValue("")> _
    Public Property KamokuName() As String
        Get
            Return m_KamokuName
        End Get
        Set(ByVal Value As String)
            m_KamokuName = Value
        End Set
    End Property
    Private m_KamokuName As String
    Private m_OptionFilter As String
    ''' <summary>
    ''' The target control at the last KamokuNaibuID assignment. Its Leave handler sets it back to
    ''' Nothing, which turns off the same-ID shortcut in the setter.
    ''' </summary>
    Private WithEvents m_tempTargetControl As Control
#End Region

    ''' <summary>色変更するか表すフラグ</summary>
    Private isChangeColor As Boolean = False
    ''' <summary>変更する背景色</summary>
    Private changeBackColor As Color

#Region "ガイド位置 バックアップ・リストア"
    ''' <summary>
    ''' The getter takes a snapshot of the search text, filters, account, both sheet positions and
    ''' which sheet has focus. The setter only stores these values. The sheets are not touched until
    ''' ReBuildGuide rebuilds the lists and applies the saved positions and focus.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            Dim GuideState As HojoGuideState
            GuideState.SearchGuideString = Me.SearchGuideString
            GuideState.shtHojoCodePosition = Me.GetSheetPosition(shtHojoCode)
            GuideState.shtHojoNamePosition = Me.GetSheetPosition(shtHojoName)
            GuideState.IsFocusHojoCode = shtHojoCode.Focused
            GuideState.IsFocusHojoName = shtHojoName.Focused
            GuideState.KamokuName = m_KamokuName
            GuideState.KamokuNaibuID = m_KamokuNaibuID
            GuideState.OptionFilter = m_OptionFilter
            GuideState.nowAdditionalFilter = nowAdditionalFilter
            GuideState.oldAdditionalFilter = oldAdditionalFilter
            Return GuideState
        End Get
        Set(ByVal value As Object)
            Dim GuideState As HojoGuideState = CType(value, HojoGuideState)
            Me.SearchGuideString = GuideState.SearchGuideString
            m_shtHojoCodePosition = GuideState.shtHojoCodePosition
            m_shtHojoNamePosition = GuideState.shtHojoNamePosition
            m_IsFocusHojoCode = GuideState.IsFocusHojoCode
            m_IsFocusHojoName = GuideState.IsFocusHojoName
            m_KamokuName = GuideState.KamokuName
            m_KamokuNaibuID = GuideState.KamokuNaibuID
            m_OptionFilter = GuideState.OptionFilter
            nowAdditionalFilter = GuideState.nowAdditionalFilter
            oldAdditionalFilter = GuideState.oldAdditionalFilter
        End Set
    End Property
    ''' <summary>
    ''' Positions and focus flags restored from BackupData. ReBuildGuide applies them after it
    ''' rebuilds and searches.
    ''' </summary>
    Private m_shtHojoCodePosition As SheetPositionStatus
    Private m_shtHojoNamePosition As SheetPositionStatus
    Private m_IsFocusHojoCode As Boolean
    Private m_IsFocusHojoName As Boolean
    ''' <summary>
    ''' Value type holding the state that BackupData returns and accepts. It is passed around boxed
    ''' as Object.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private Structure HojoGuideState
        Public SearchGuideString As String
        Public shtHojoCodePosition As SheetPositionStatus
        Public shtHojoNamePosition As SheetPositionStatus
        Public IsFocusHojoCode As Boolean
        Public IsFocusHojoName As Boolean
        Public KamokuName As String
        Public KamokuNaibuID As Integer
        Public OptionFilter As String
        Public nowAdditionalFilter As String
        Public oldAdditionalFilter As String
    End Structure
#End Region

    ''' <summary>
    ''' Double-clicking any cell selects the sub-account whose code is in that cell's row.
    ''' </summary>
    Private Sub shtHojoCode_CellDoubleClick(ByVal sender As Object, _
                                            ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) _
                                        Handles shtHojoCode.CellDoubleClick
        If TargetControl Is Nothing Then
            Return
        End If
        Dim ucColumns As Integer
        Dim ucRows As Object

        ' Integer division rounds the column down to an even number, which is the code column of
        ' its code/name pair. For example, column 1 becomes 0.
        ucColumns = (e.Position.Column \ 2) * 2
        ucRows = shtHojoCode(e.Position.MRow, ucColumns, e.Position.Row).Value
        Me.SelectGuide(NStr(ucRows))
    End Sub

    ''' <summary>
    ''' Same as the code sheet handler, but this sheet has four code/name pairs in columns 0 to 7.
    ''' </summary>
    Private Sub shtHojoName_CellDoubleClick(ByVal sender As Object, _
                                            ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) _
                                        Handles shtHojoName.CellDoubleClick
        If TargetControl Is Nothing Then
            Return
        End If
        Dim ucColumns As Integer
        Dim ucRows As Object

        ' For example, a double-click on column 3 (Name2) becomes column 2 (Code2), so the code in
        ' that pair is passed to SelectGuide.
        ucColumns = (e.Position.Column \ 2) * 2
        ucRows = shtHojoName(e.Position.MRow, ucColumns, e.Position.Row).Value
        Me.SelectGuide(NStr(ucRows))
    End Sub
#Region "操作ボタンイベント"
    ''' <summary>
    ''' Each kana-row label clears the search text, highlights itself and then rebuilds with its own
    ''' pattern. The pattern changes the four-column sheet into a single paged column. Passing ""
    ''' clears any reading filter left on the code list.
    ''' </summary>
    Private Sub lblHojoKamokuA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuA.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        ' The pattern is used with VB's Like operator against the first character of the
        ' full-width reading. ReSetLabelColor matches this exact string to find the label again,
        ' so the two must be changed together.
        m_OptionFilter = "[ア-オ, ァ-ォ,ヴ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuKa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuKa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[カ-ゴ,ヵ,ヶ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuSa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[サ-ゾ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuTa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuTa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[タ-ド]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuNa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuNa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[ナ-ノ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuHa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuHa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[ハ-ポ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuMa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuMa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[マ-モ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuYa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuYa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[ヤ-ヨ,ャ-ョ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuRa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuRa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[ラ-ロ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuWa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuWa.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        m_OptionFilter = "[ワ-ン]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuAlpha.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        ' Full-width Latin letters. Readings are widened with StrConv before matching, so
        ' half-width letters match as well.
        m_OptionFilter = "[Ａ-ｚ]*"
        GuideSetting("")
    End Sub

    Private Sub lblHojoKamokuOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuOther.Click
        SearchGuideString = String.Empty
        SetLabelColor(sender)
        ' Readings whose first character is outside the kana and full-width Latin ranges.
        m_OptionFilter = "[!ア-ヶ,!Ａ-ｚ]*"
        GuideSetting("")
    End Sub

    ''' <summary>
    ''' The list label goes back to the unfiltered four-column grouping and removes the highlight.
    ''' </summary>
    Private Sub lblHojoKamokuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles lblHojoKamokuList.Click
        SearchGuideString = String.Empty
        SetLabelColor(Nothing)
        m_OptionFilter = ""
        GuideSetting()
    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' Leaving the guide drops the link to the target control, so a selection made later is not
    ''' sent to a stale control.
    ''' </summary>
    Private Sub ZaiFwImplantGuideHojoKamoku_Leave( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        TargetControl = Nothing
    End Sub

    ''' <summary>
    ''' Clearing the stored control makes the next KamokuNaibuID assignment rebuild even if the ID
    ''' has not changed.
    ''' </summary>
    Private Sub m_tempTargetControl_Leave( _
            ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_tempTargetControl.Leave
        m_tempTargetControl = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Resets to no account (-1) and no filters. It then binds to the parent's data as already
    ''' loaded, without asking the parent to refresh it.
    ''' </summary>
    Public Overrides Sub InitializeGuide()
        MyBase.InitializeGuide()
        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty
        m_KamokuNaibuID = -1
        m_KamokuName = ""
        m_OptionFilter = ""
        GetGuideData(False)
    End Sub

    ''' <summary>
    ''' ガイドの表示
    ''' </summary>
    Public Overrides Sub ShowGuide()
        MyBase.ShowGuide()
        SetLabelColor(Nothing)
        ' Registers this guide with the parent as the current embedded guide.
        myParent.CurrentImplantGuide = Me
    End Sub
    ''' <summary>
    ''' Reloads from the database and then highlights the label again for the kana-row filter that
    ''' is still active, because GetGuideData clears the highlight.
    ''' </summary>
    Public Overrides Sub GetDBtoGuideData()
        GetGuideData(True)
        ReSetLabelColor()
    End Sub
    ''' <summary>
    ''' isRead True asks the parent to refresh its HojoKamoku data first. False uses whatever the
    ''' parent already holds.
    ''' </summary>
    Private Sub GetGuideData(ByVal isRead As Boolean)
        If DesignMode Then Exit Sub
        If isRead Then
            myParent.RefreshHojoKamoku()
        End If
        Me.m_GuideData = myParent.HojoKamoku
        ' Marks every row of the parent's data set as unchanged, which affects any other code that
        ' reads the same data set's row states.
        Me.m_GuideData.AcceptChanges()
        ' Reads the view only after the data is in place. GuideSetting, called next, needs it,
        ' because it sets RowFilter and Sort on this view.
        m_GuideView = Me.m_GuideData.M_ZaiHojoKamoku.DefaultView
        SetLabelColor(Nothing)
        GuideSetting()
    End Sub
    ''' <summary>
    ''' ガイドのページをスクロールする。
    ''' </summary>
    ''' <param name="IsForward">前にスクロールするか？(True: 前,  False: 後)</param>
    ''' <param name="isRow">スクロール一行(1レコード)単位にするかを表すフラグ</param>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        ' Step size is one record or one full visible page.
        Dim localGridLine As Integer
        If isRow Then
            localGridLine = 1
        Else
            localGridLine = GridViewCount()
        End If
        If IsForward Then

            ' Forward scrolling stops where the last page fits. For example, with
            ' 40 rows, a 12-row page and the top at 25, 37 > 28, so the top becomes 28.
            ' Backward scrolling stops at 0. Only the code sheet scrolls.
            If shtHojoCode.TopLeft.MRow + localGridLine > shtHojoCode.MaxMRows - GridViewCount() Then
                shtHojoCode.TopLeft = New MPosition(shtHojoCode.MaxMRows - GridViewCount(), shtHojoCode.TopLeft.Column, 0)
            Else
                shtHojoCode.TopLeft = New MPosition(shtHojoCode.TopLeft.MRow + localGridLine, shtHojoCode.TopLeft.Column, 0)
            End If
        Else
            If shtHojoCode.TopLeft.MRow - localGridLine < 0 Then
                shtHojoCode.TopLeft = New MPosition(0, shtHojoCode.TopLeft.Column, 0)
            Else
                shtHojoCode.TopLeft = New MPosition(shtHojoCode.TopLeft.MRow - localGridLine, shtHojoCode.TopLeft.Column, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the row by account and sub-account ID in the whole table, ignoring the current view
    ''' filter. Returns Nothing when there is no match, otherwise the first match.
    ''' </summary>
    Public Function GetSelectRow(ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim find As DataRow() = m_GuideData.M_ZaiHojoKamoku.Select( _
                                                    "KamokuNaibuID =" & KamokuNaibuID & _
                                                    " and HojoNaibuID=" & HojoNaibuID)
        If find.Length = 0 Then
            Return Nothing
        End If
        Return find(0)
    End Function
    Private Function GridViewCount() As Integer
        ' Number of whole rows that fit in the sheet, using the template's first row height. For
        ' example, a height of 250 with 20-pixel rows gives 12. The code sheet's size is also used
        ' for the name sheet.
        Return shtHojoCode.Height \ shtHojoCode.Template.Cells.GetRowHeight(0)
    End Function

    ''' <summary>
    ''' ガイドを選択して表示する
    ''' </summary>
    ''' <param name="Code">検索する文字列</param>
    ''' <returns>選択されたか否か</returns>
    Public Overrides Function SearchGuide(ByVal Code As String) As Boolean
        Dim IsSelect As Boolean = False
        SearchGuideString = Code
        ' Saves the current reading filter before SelectFurigana overwrites it, so a search with
        ' no match can bring it back.
        oldAdditionalFilter = nowAdditionalFilter
        ' An exact code match wins. Only when no row has this code is the text treated as the
        ' start of a reading.
        IsSelect = SelectHeader(Code)
        If Not IsSelect Then
            IsSelect = SelectFurigana(Code)
        End If
        Return IsSelect
    End Function

    Public Function GetHojoNaibuID(ByVal KamokuNaibuID As Integer, _
                                    ByVal HojoCode As String) As Integer

        ' Searches only the given account. EscapeQ is applied to the code before it goes into the
        ' quoted literal. Returns -1 when there is no match.
        Dim matchRows As DataRow() = m_GuideData.M_ZaiHojoKamoku.Select( _
                                        "KamokuNaibuID =" & KamokuNaibuID & _
                                        " and HojoCode='" & EscapeQ(HojoCode) & "'")
        If matchRows.Length = 0 Then
            Return -1
        Else
            Return NInt(matchRows(0)("HojoNaibuID"))
        End If
    End Function
#Region "ガイド 一覧表示"
    ''' <summary>
    ''' Rebuilds both sheets from m_GuideView for the current account, m_OptionFilter and the given
    ''' additionalFilter. Every call resets nowAdditionalFilter, so calling with no argument also
    ''' removes a reading filter.
    ''' </summary>
    Private Sub GuideSetting( _
    Optional ByVal additionalFilter As String = "")
        nowAdditionalFilter = additionalFilter
        ' Redraw stays off while the data source is replaced, to avoid repainting half-built
        ' grids.
        shtHojoCode.Redraw = False
        shtHojoName.Redraw = False
        m_DispData = New DataSet()
        ' Code, Nameテーブル
        m_DispData.Tables.Add("DispTable1")
        m_DispData.Tables("DispTable1").Columns.Add("Code", GetType(String))
        m_DispData.Tables("DispTable1").Columns.Add("Name", GetType(String))
        ' HojoCode : Furiganaテーブル
        m_GuideView.RowFilter = "KamokuNaibuID = " & m_KamokuNaibuID
        m_DispData.Tables.Add(GetSheet2DrawData(m_GuideView, "DispTable2", m_OptionFilter))
        ' データ行がグリッドに足りない場合は行追加
        Dim maxMRows As Integer = GridViewCount()
        Dim mRows As Integer = m_DispData.Tables("DispTable2").Rows.Count
        For i As Integer = mRows To maxMRows - 1
            Dim iRow As DataRow = m_DispData.Tables("DispTable2").NewRow()
            m_DispData.Tables("DispTable2").Rows.Add(iRow)
        Next
        ' The code list is in HojoCode order, unlike the reading order used by GetSheet2DrawData.
        m_GuideView.Sort = "HojoCode"
        ' フィルタ設定
        Dim stringFilter As String = "KamokuNaibuID = " & m_KamokuNaibuID
        If Not Equals(additionalFilter, String.Empty) Then
            stringFilter &= " AND " & additionalFilter
        End If
        ' m_GuideView.Count from here on reflects the reading filter. SelectFurigana relies on
        ' this count after calling this method.
        m_GuideView.RowFilter = stringFilter
        ' データ行がグリッドに足りない場合は行追加
        Dim Count As Integer = GridViewCount()
        ' Row count is the larger of one page and the number of matches. For example, 5 matches in
        ' a 12-row page give 12 rows, 7 of them blank. 30 matches give 30 rows.
        If Count < m_GuideView.Count Then
            Count = m_GuideView.Count ' フィルタ後の行数分グリッドを表示
        End If
        For i As Integer = 0 To (Count - 1)
            Dim iRow As DataRow = m_DispData.Tables("DispTable1").NewRow()
            If i < m_GuideView.Count Then
                iRow("Code") = NStr(m_GuideView(i)("HojoCode"))
                iRow("Name") = NStr(m_GuideView(i)("HyojiName"))
            End If
            m_DispData.Tables("DispTable1").Rows.Add(iRow)
        Next
        ' 共通モードではMRowsをゼロにしてからでないと、データセット設定時に行数が以前のままになり、
        ' ダミーデータとなった不要な行がデータソースと同時に表示されるため。
        shtHojoCode.MaxMRows = 0
        shtHojoCode.DataSource = m_DispData
        Me.shtHojoCode.DataMember = "DispTable1"
        ' 表示テーブルの設定 HojoFurigana
        shtHojoName.MaxMRows = 0
        shtHojoName.DataSource = m_DispData
        Me.shtHojoName.DataMember = "DispTable2"
        ' Cell state is reset after rebinding so the new rows are laid out from the template.
        shtHojoCode.Controller.InitCell()
        shtHojoName.Controller.InitCell()

        ' During ReBuildGuide this flag is False and redraw stays off. ReBuildGuide turns it back
        ' on only after restoring positions.
        If IsNotReBuildGuide Then
            shtHojoCode.Redraw = True
            shtHojoName.Redraw = True
        End If

        ' The list label shows the current account name before the fixed heading.
        lblHojoKamokuList.Text = m_KamokuName & "      補  助  科  目  一  覧"
    End Sub
#End Region
    ''' <summary>
    ''' 値が渡されたDataViewをシートにて表示されるDataTableに変換してそれを返す
    ''' </summary>
    ''' <param name="Value">値が渡されたDataView</param>
    ''' <param name="tableName">出力するDataTableの名称</param>
    ''' <param name="drawOption">表示するデータのフィルタ条件</param>
    Private Function GetSheet2DrawData( _
            ByVal Value As DataView, _
            ByVal tableName As String, Optional ByVal drawOption As String = "") As DataTable
        ' Holds the widened reading of the current record, so half-width kana and letters compare
        ' against the full-width ranges in the patterns.
        Dim lwFuriganaHead As String
        Dim dtReturn As DataTable = New DataTable(tableName)
        Dim dvGridView As DataView = Value
        ' The sort is set on the caller's view object itself, so both Value and dvGridView are
        ' read in reading order, then code order.
        dvGridView.Sort = "Furigana,HojoCode"
        ' Output always has eight columns, Code1/Name1 to Code4/Name4, matching the four column
        ' pairs on shtHojoName.
        For i As Integer = 1 To 4
            dtReturn.Columns.Add("Code" & i, GetType(String))
            dtReturn.Columns.Add("Name" & i, GetType(String))
        Next
        Dim dtOther As DataTable = New DataTable
        dtOther.Columns.Add("Code", GetType(String))
        dtOther.Columns.Add("Name", GetType(String))
        dtOther.Columns.Add("Furigana", GetType(String))
        ' With no option, records are grouped by the reading's first character into four columns.
        ' Each column is filled from the top by its own counter. Rows are added as the longest
        ' column needs them. For example, 3 records in column 1, 1 in column 2 and 5 in column 4
        ' give 5 rows.
        If drawOption.Length = 0 Then
            Dim drawOptions As String() = {"", "", "", ""}
            drawOptions(0) = "[ア-オ, ァ-ォ,ヴ,カ-ゴ,ヵ,ヶ,サ-ゾ]*"
            drawOptions(1) = "[タ-ド,ナ-ノ,ハ-ポ]*"
            drawOptions(2) = "[マ-モ,ヤ-ヨ,ャ-ョ,ラ-ロ]*"
            drawOptions(3) = "[ワ-ン,Ａ-ｚ]*"

            ' Next free row in each of the four columns.
            Dim pCount() As Integer = {0, 0, 0, 0}
            ' 『ア行』『カ行』『サ行』『その他』の順にソートを行う
            ' 『ア行』『カ行』『サ行』
            For i As Integer = 0 To Value.Count - 1
                ' ふりがな１行目
                lwFuriganaHead = StrConv(NStr(dvGridView(i)("Furigana")), VbStrConv.Wide)
                ' A new row is added only when this column's counter has reached the current row
                ' count. Otherwise the row created earlier by a longer column is reused.
                If lwFuriganaHead Like drawOptions(0) Then
                    If dtReturn.Rows.Count = pCount(0) Then
                        dtReturn.Rows.Add(dtReturn.NewRow)
                    End If
                    With dtReturn.Rows(pCount(0))
                        .Item("Code1") = NStr(dvGridView(i)("HojoCode"))
                        .Item("Name1") = NStr(dvGridView(i)("HyojiName"))
                    End With
                    pCount(0) += 1
                End If
                ' ふりがな２行目
                If lwFuriganaHead Like drawOptions(1) Then
                    If dtReturn.Rows.Count = pCount(1) Then
                        dtReturn.Rows.Add(dtReturn.NewRow)
                    End If
                    With dtReturn.Rows(pCount(1))
                        .Item("Code2") = NStr(dvGridView(i)("HojoCode"))
                        .Item("Name2") = NStr(dvGridView(i)("HyojiName"))
                    End With
                    pCount(1) += 1
                End If
                If lwFuriganaHead Like drawOptions(2) Then
                    If dtReturn.Rows.Count = pCount(2) Then
                        dtReturn.Rows.Add(dtReturn.NewRow)
                    End If
                    With dtReturn.Rows(pCount(2))
                        .Item("Code3") = NStr(dvGridView(i)("HojoCode"))
                        .Item("Name3") = NStr(dvGridView(i)("HyojiName"))
                    End With
                    pCount(2) += 1
                End If
                ' その他
                Dim AddSIchekFlg As Boolean = False
                ' Column 4 takes readings that are empty, start with the last kana row or
                ' full-width Latin, or fall outside the kana and Latin ranges. These records are
                ' collected in dtOther first so they can be reordered.
                If Equals(lwFuriganaHead, "") Then
                    AddSIchekFlg = True
                Else
                    If lwFuriganaHead Like drawOptions(3) OrElse lwFuriganaHead Like "[!ア-ヶ,!Ａ-ｚ]*" Then
                        AddSIchekFlg = True
                    End If
                End If
                If AddSIchekFlg = True Then
                    If dtReturn.Rows.Count = pCount(3) Then
                        dtReturn.Rows.Add(dtReturn.NewRow)
                    End If
                    ' dtOther grows in step with pCount(3), so the index in the With below is
                    ' always its newest row.
                    dtOther.Rows.Add(dtOther.NewRow)
                    With dtOther.Rows(pCount(3))
                        .Item("Code") = NStr(dvGridView(i)("HojoCode"))
                        .Item("Name") = NStr(dvGridView(i)("HyojiName"))
                        .Item("Furigana") = lwFuriganaHead
                    End With
                    pCount(3) += 1
                End If

            Next
            ' その他にソートを行う
            ' 『ワ行』
            Dim WaCount As Integer = 0
            ' Column 4 is written in three passes over dtOther: the last kana row first, then
            ' Latin letters, then the rest. dtReturn already has enough rows for all of them
            ' because of pCount(3).
            For i As Integer = 0 To dtOther.Rows.Count - 1
                If StrConv(NStr(dtOther.Rows(i)("Furigana")), VbStrConv.Wide) Like "[ワ-ン]*" Then
                    With dtReturn.Rows(WaCount)
                        .Item("Code4") = NStr(dtOther.Rows(i)("Code"))
                        .Item("Name4") = NStr(dtOther.Rows(i)("Name"))
                    End With
                    WaCount += 1
                End If
            Next
            ' 『ア-ン』以外
            For i As Integer = 0 To dtOther.Rows.Count - 1
                ' The second pass continues at the next free row after the kana entries.
                If StrConv(NStr(dtOther.Rows(i)("Furigana")), VbStrConv.Wide) Like "[Ａ-ｚ]*" Then
                    With dtReturn.Rows(WaCount)
                        .Item("Code4") = NStr(dtOther.Rows(i)("Code"))
                        .Item("Name4") = NStr(dtOther.Rows(i)("Name"))
                    End With
                    WaCount += 1
                End If
            Next
            ' 空白
            Dim matchLeftPhrase As Boolean = False
            ' The last pass places empty readings and readings outside both ranges below the Latin
            ' entries.
            For i As Integer = 0 To dtOther.Rows.Count - 1
                matchLeftPhrase = False
                Dim tempString As String = StrConv(NStr(dtOther.Rows(i)("Furigana")), VbStrConv.Wide)
                If Equals(tempString, "") Then
                    matchLeftPhrase = True
                Else
                    If tempString Like "[!ア-ヶ,!Ａ-ｚ]*" Then
                        matchLeftPhrase = True
                    End If
                End If
                If matchLeftPhrase = True Then
                    With dtReturn.Rows(WaCount)
                        .Item("Code4") = NStr(dtOther.Rows(i)("Code"))
                        .Item("Name4") = NStr(dtOther.Rows(i)("Name"))
                    End With
                    WaCount += 1
                End If
            Next

        Else
            ' With an option pattern, every matching record, and every record with an empty
            ' reading, is first listed in Code1/Name1 in reading order.
            Dim controlFurigana As String
            Dim pCount As Integer = 0
            ' 対象データを１列目へ
            For i As Integer = 0 To Value.Count - 1
                ' ふりがな１行目
                controlFurigana = StrConv(NStr(dvGridView(i)("Furigana")), VbStrConv.Wide)
                Dim matchRange As Boolean = False
                If Equals(controlFurigana, "") Then
                    matchRange = True
                Else
                    If controlFurigana Like drawOption Then
                        matchRange = True
                    End If
                End If
                If matchRange = True Then
                    dtReturn.Rows.Add(dtReturn.NewRow)
                    With dtReturn.Rows(pCount)
                        .Item("Code1") = NStr(dvGridView(i)("HojoCode"))
                        .Item("Name1") = NStr(dvGridView(i)("HyojiName"))
                    End With
                    pCount += 1
                End If
            Next
            ' Records are spread into columns 2 to 4 one page apart. With 12 visible rows and 30
            ' matches, record 12 also goes to Code2 of row 0 and record 24 to Code3 of row 0.
            ' Records 12 to 29 stay in Code1 of their own rows as well.
            Dim GridCount As Integer = GridViewCount()
            For i As Integer = 1 To 3
                For tempLine As Integer = 0 To dtReturn.Rows.Count - 1
                    ' The target row is the source row moved up by one page per column. Negative
                    ' targets are skipped, so only rows from a later page are copied.
                    Dim temp_Idx As Integer = tempLine - (i * GridCount)
                    If temp_Idx >= 0 AndAlso temp_Idx < dtReturn.Rows.Count Then
                        With dtReturn.Rows(temp_Idx)
                            .Item("Code" & i + 1) = _
                            NStr(dtReturn.Rows(tempLine).Item("Code1"))
                            .Item("Name" & i + 1) = _
                            NStr(dtReturn.Rows(tempLine).Item("Name1"))
                        End With
                    End If
                Next
            Next
        End If
        Return dtReturn
    End Function
#Region "ガイドカラー変更"

    ''' <summary>
    ''' Sets all twelve kana-row labels to the base color, then gives the given control the
    ''' highlight color. Passing Nothing only resets the labels.
    ''' </summary>
    Private Sub SetLabelColor(ByVal Value As Control)
        ' 背景色
        Dim m_backColor As Color
        ' 前景色
        Dim m_foreColor As Color
        ' After ChangeColor the base and highlight colors are both the custom label color.
        ' Otherwise the base is the system control color with a light-yellow highlight.
        If Me.isChangeColor = True Then
            ' 背景色を変更する場合
            ' 標準色
            m_backColor = Me.changeBackColor
            ' クリック時の色
            m_foreColor = Me.changeBackColor

        Else
            ' 背景色を変更しない場合　
            ' 標準色
            m_backColor = SystemColors.Control
            ' クリック時の色
            m_foreColor = Color.FromArgb(255, 255, 192)
        End If
        lblHojoKamokuA.BackColor = m_backColor
        lblHojoKamokuKa.BackColor = m_backColor
        lblHojoKamokuSa.BackColor = m_backColor
        lblHojoKamokuTa.BackColor = m_backColor
        lblHojoKamokuNa.BackColor = m_backColor
        lblHojoKamokuHa.BackColor = m_backColor
        lblHojoKamokuMa.BackColor = m_backColor
        lblHojoKamokuYa.BackColor = m_backColor
        lblHojoKamokuRa.BackColor = m_backColor
        lblHojoKamokuWa.BackColor = m_backColor
        lblHojoKamokuAlpha.BackColor = m_backColor
        lblHojoKamokuOther.BackColor = m_backColor
        ' クリックされたコントロールの色変更（クリックされた時）
        If Not Value Is Nothing Then
            ' Any control can be passed. The click handlers pass the clicked label as sender.
            Value.BackColor = m_foreColor
        End If
    End Sub
#End Region

#Region "検索・ガイド選択"
    ' HojoCodeで検索（ヘッダー部）
    Private Function SelectHeader(ByVal Code As String) As Boolean
        Dim lwComFinded As Boolean = False
        ' Exact code match limited to the current account, with EscapeQ applied to the code for
        ' the quoted literal.
        Dim Rows As DataRow() = m_GuideData.M_ZaiHojoKamoku.Select( _
                        "HojoCode='" & EscapeQ(Code) & _
                        "' And KamokuNaibuID = " & KamokuNaibuID.ToString)
        Dim cellString, Code2 As String
        Dim r, r2, c2 As Integer
        ' The sheets are scanned only when the table has the code. The caller returns True here
        ' even if neither sheet shows the code, which stops the reading search.
        If Rows.Length > 0 Then
            ' The first row whose trimmed code-column value equals the search text becomes active.
            ' Code itself is not trimmed.
            For r = 0 To shtHojoCode.MaxMRows - 1
                Code2 = NStr(shtHojoCode(r, 0, 0).Value)
                If Not Code2 Is Nothing AndAlso _
                                        Code2.Trim = Code Then
                    shtHojoCode.ActivePosition = New MPosition(r, 0, 0)
                    Exit For
                End If
            Next
            ' HojoFuriganaにフォーカス
            lwComFinded = False
            ' The four code columns of the name sheet (0, 2, 4 and 6) are scanned row by row. The
            ' first hit sets the active cell and ends both loops.
            For r2 = 0 To shtHojoName.MaxMRows - 1
                For c2 = 0 To 3
                    Dim iCol As Integer = c2 * 2
                    cellString = NStr(shtHojoName(r2, iCol, 0).Value)
                    If Not cellString Is Nothing AndAlso _
                                        cellString.Trim = Code Then
                        shtHojoName.ActivePosition = New MPosition(r2, iCol, 0)
                        lwComFinded = True
                        Exit For
                    End If
                Next c2
                If lwComFinded Then
                    Exit For
                End If
            Next r2
            ' The guide is selected whenever the code exists, even if neither sheet shows it, for
            ' example under a kana-row filter that hides it.
            SelectGuide(Code)
            ' Furiganaによる検索を行わない
            Return True
        End If
        Return lwComFinded
    End Function

    ' Furigana,KamokuMeiで検索
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        ' Narrows the code list to readings that begin with the search text. The four-column sheet
        ' is rebuilt without this reading clause.
        GuideSetting(" Furigana Like'" & EscapeQ(FuriganaString, True) & "*'")
        ' 0 matches restores the previous list and reports failure. 1 match selects it. More than
        ' one reports success with the narrowed list left open for the user to choose.
        Select Case m_GuideView.Count
            Case 0
                GuideSetting(oldAdditionalFilter)
                Return False
            Case 1
                Dim getHojoCode As String = NStr(m_GuideView(0)("HojoCode"))
                ' Only row 0 of the name sheet is checked. If the code is in one of its code
                ' columns, that cell is activated and the sheet scrolls to the top.
                If shtHojoName.MaxMRows > 0 Then
                    For i As Integer = 0 To 3
                        Dim ucColumns As Integer
                        ucColumns = i * 2
                        Dim findActivePosition As New MPosition(0, ucColumns, 0)
                        If Equals(shtHojoName(findActivePosition).Value, getHojoCode) Then
                            shtHojoName.ActivePosition = findActivePosition
                            shtHojoName.TopLeft = New MPosition(0, 0, 0)
                        End If
                    Next
                End If
                SelectGuide(getHojoCode)
                Return True
            Case Else
                ' Several candidates remain, so no guide is selected, but the search still counts
                ' as handled.
                Return True
        End Select
    End Function
#End Region


    ''' <summary>
    ''' Rebuilds only while the guide is visible. A hidden guide is refreshed later by ReBuildGuide
    ''' or the next filter change.
    ''' </summary>
    Public Overrides Sub GuideDataSetting()
        ' Code sheet redraw is turned off only if it was on, and turned back on afterwards. A
        ' redraw already turned off by a caller stays off.
        Dim redrawAfterNotice As Boolean = shtHojoCode.Redraw
        If redrawAfterNotice Then shtHojoCode.Redraw = False
        If Me.Visible Then
            GuideSetting()
        End If
        If redrawAfterNotice Then shtHojoCode.Redraw = True
    End Sub
    Public Overrides Sub ReBuildGuide()
        ' Clearing this flag makes GuideSetting leave redraw off, so the sheets do not paint until
        ' positions and focus are restored below.
        IsNotReBuildGuide = False
        shtHojoCode.Redraw = False
        shtHojoName.Redraw = False
        Me.ShowGuide()
        GuideSetting()
        ' ShowGuide has cleared the label highlight. This puts it back from the restored
        ' m_OptionFilter.
        ReSetLabelColor()
        If Not SearchGuideString.Equals(String.Empty) Then
            SearchGuide(SearchGuideString)
        End If
        ' Saved positions are applied after the search, so they override the active cells chosen
        ' by SelectHeader or SelectFurigana.
        SetSheetPosition(shtHojoCode, Me.m_shtHojoCodePosition)
        SetSheetPosition(shtHojoName, Me.m_shtHojoNamePosition)
        If Me.m_IsFocusHojoCode Then shtHojoCode.Focus()
        If Me.m_IsFocusHojoName Then shtHojoName.Focus()
        IsNotReBuildGuide = True
        shtHojoCode.Redraw = True
        shtHojoName.Redraw = True
    End Sub
    Private Sub ReSetLabelColor()
        ' Each case string must stay identical to the pattern set by its label's click handler. An
        ' empty filter matches no case and leaves every label unhighlighted.
        Select Case m_OptionFilter
            Case "[ア-オ, ァ-ォ,ヴ]*"
                SetLabelColor(Me.lblHojoKamokuA)
            Case "[カ-ゴ,ヵ,ヶ]*"
                SetLabelColor(Me.lblHojoKamokuKa)
            Case "[サ-ゾ]*"
                SetLabelColor(Me.lblHojoKamokuSa)
            Case "[タ-ド]*"
                SetLabelColor(Me.lblHojoKamokuTa)
            Case "[ナ-ノ]*"
                SetLabelColor(Me.lblHojoKamokuNa)
            Case "[ハ-ポ]*"
                SetLabelColor(Me.lblHojoKamokuHa)
            Case "[マ-モ]*"
                SetLabelColor(Me.lblHojoKamokuMa)
            Case "[ヤ-ヨ,ャ-ョ]*"
                SetLabelColor(Me.lblHojoKamokuYa)
            Case "[ラ-ロ]*"
                SetLabelColor(Me.lblHojoKamokuRa)
            Case "[ワ-ン]*"
                SetLabelColor(Me.lblHojoKamokuWa)
            Case "[Ａ-ｚ]*"
                SetLabelColor(Me.lblHojoKamokuAlpha)
            Case "[!ア-ヶ,!Ａ-ｚ]*"
                SetLabelColor(Me.lblHojoKamokuOther)
        End Select
    End Sub
    ''' <summary>
    ''' 一覧の色を変える
    ''' </summary>
    ''' <param name="backColor">背景色</param>
    ''' <param name="foreColor">文字色</param>
    ''' <param name="borderColor">枠線色</param>
    ''' <param name="labelBackColor">ラベル背景色</param>
    Public Sub ChangeColor(ByVal backColor As Color, _
                           ByVal foreColor As Color, _
                           ByVal borderColor As Color, _
                           ByVal labelBackColor As Color)
        ' 色変更フラグを立てる
        Me.isChangeColor = True
        ' 変更する背景色
        Me.changeBackColor = labelBackColor
        ' The templates of both sheets are edited and then assigned back at the end, so the new
        ' colors and borders take effect.
        Dim tInsert As Template = shtHojoCode.Template
        Dim tDelete As Template = shtHojoName.Template

        ' 背景色の設定
        tInsert.Cells.BackColor = backColor
        tDelete.Cells.BackColor = backColor
        ' ラベルの背景色
        Me.lblHojoCode.BackColor = labelBackColor
        Me.lblHojoKamokuList.BackColor = labelBackColor
        Me.lblHojoKamokuA.BackColor = labelBackColor
        Me.lblHojoKamokuKa.BackColor = labelBackColor
        Me.lblHojoKamokuSa.BackColor = labelBackColor
        Me.lblHojoKamokuTa.BackColor = labelBackColor
        Me.lblHojoKamokuNa.BackColor = labelBackColor
        Me.lblHojoKamokuHa.BackColor = labelBackColor
        Me.lblHojoKamokuMa.BackColor = labelBackColor
        Me.lblHojoKamokuYa.BackColor = labelBackColor
        Me.lblHojoKamokuRa.BackColor = labelBackColor
        Me.lblHojoKamokuWa.BackColor = labelBackColor
        Me.lblHojoKamokuAlpha.BackColor = labelBackColor
        Me.lblHojoKamokuOther.BackColor = labelBackColor
        ' 前景色（文字色）の設定
        tInsert.Cells.ForeColor = foreColor
        tDelete.Cells.ForeColor = foreColor
        Me.lblHojoCode.ForeColor = foreColor
        Me.lblHojoKamokuList.ForeColor = foreColor
        Me.lblHojoKamokuA.ForeColor = foreColor
        Me.lblHojoKamokuKa.ForeColor = foreColor
        Me.lblHojoKamokuSa.ForeColor = foreColor
        Me.lblHojoKamokuTa.ForeColor = foreColor
        Me.lblHojoKamokuNa.ForeColor = foreColor
        Me.lblHojoKamokuHa.ForeColor = foreColor
        Me.lblHojoKamokuMa.ForeColor = foreColor
        Me.lblHojoKamokuYa.ForeColor = foreColor
        Me.lblHojoKamokuRa.ForeColor = foreColor
        Me.lblHojoKamokuWa.ForeColor = foreColor
        Me.lblHojoKamokuAlpha.ForeColor = foreColor
        Me.lblHojoKamokuOther.ForeColor = foreColor
        ' ラベルの枠線色
        Me.lblHojoCode.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuList.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuA.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuKa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuSa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuTa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuNa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuHa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuMa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuYa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuRa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuWa.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuAlpha.Appearance.BorderColor = borderColor
        Me.lblHojoKamokuOther.Appearance.BorderColor = borderColor

        ' シートの枠線色を設定する
        tInsert.Cells(0, 0). _
                SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                        (Borders.Top))

        ' Medium borders in the color given are set on the code template cells (0,0) and (1,0),
        ' with a right border on (1,0).
        tInsert.Cells(1, 0). _
                SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                        (Borders.Top))

        tInsert.Cells(1, 0). _
                SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                        (Borders.Right))

        ' The name template gets top borders on cells (0,0) to (7,0) and a right border on (7,0).
        tDelete.Cells(0, 0). _
                 SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                         (Borders.Top))

        tDelete.Cells(1, 0). _
                 SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                         (Borders.Top))

        tDelete.Cells(2, 0). _
                    SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                            (Borders.Top))

        tDelete.Cells(3, 0). _
                    SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                            (Borders.Top))

        tDelete.Cells(4, 0). _
                    SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                            (Borders.Top))


        tDelete.Cells(5, 0). _
                    SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                            (Borders.Top))

        tDelete.Cells(6, 0). _
        SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                (Borders.Top))


        tDelete.Cells(7, 0). _
        SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                (Borders.Top))

        tDelete.Cells(7, 0). _
        SetBorder(New BorderLine(borderColor, BorderLineStyle.Medium), _
                (Borders.Right))


        ' Assigning the edited templates back is what applies them to the sheets.
        shtHojoCode.Template = tInsert
        shtHojoName.Template = tDelete

        ' The area outside the grid cells uses the label color, and the single border uses the
        ' border color, so the sheets match the labels.
        shtHojoCode.GrayAreaColor = labelBackColor
        shtHojoName.GrayAreaColor = labelBackColor

        shtHojoCode.SingleBorderColor = borderColor
        shtHojoName.SingleBorderColor = borderColor

    End Sub

End Class
