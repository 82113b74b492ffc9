' Shows trading partners in a multi-row sheet and lets the user pick one by its two-digit display
' number, by double-click, or by narrowing on the reading (Furigana). GetGuideData copies the
' parent's partner data and adds computed columns: use count, wide upper-case search text for the
' abbreviation and address, and a sort reading in which a blank reading is replaced by Chr(255).
' GuideSetting then sorts and filters the DefaultView, copies the matching rows into a fresh
' display table bound to the sheet, and NumberReset numbers only the rows now in view.
' InitializeGuide has to run before GuideSetting, because it builds the empty display-table
' template m_InitDs that GuideSetting copies. Selections are counted in a dictionary held by the
' parent, and UpdateUseCount writes them out and then clears it. BackupData and ReBuildGuide carry
' the search text, filters, sheet position and focus across screen switches.
Imports GC = GrapeCity.Win.ElTabelle
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'***************************************************************************
' 取引先ガイドクラス
'***************************************************************************

Public Class ZaiFwImplantGuideTorihikisaki
Inherits ZaiFwImplantGuideBase

#Region "private定数"

    ''' <summary>
    ''' メインシートの列数
    ''' </summary>
    Const ColCount As Integer = 7

#End Region

#Region "private 変数"
    ''' <summary>
    ''' ガイドデータ
    ''' </summary>
    Private m_GuideData As CmmTorihikisakiData
    ''' <summary>
    ''' 取引先状況データ
    ''' </summary>
    Private m_UseStatusData As ZaiTorihikisakiUseStatusInfoData

    ''' <summary>
    ''' ガイドに表示するデータ
    ''' </summary>
    Private m_GuideView As DataView

    ''' <summary>
    ''' データテーブル
    ''' </summary>
    Private m_DispData As DataSet

    ''' <summary>
    ''' 初期化データ
    ''' </summary>
    Private m_InitDs As DataSet

    ''' <summary>
    ''' 現在の追加フィルター文字列
    ''' </summary>
    Private nowAdditionalFilter As String

    ''' <summary>
    ''' 一つ古いフィルター文字列
    ''' </summary>
    Private oldAdditionalFilter As String

    ''' <summary>
    ''' 和暦変換インスタンス
    ''' </summary>
    Dim MyDate As New DateUtil

    ''' <summary>
    ''' ソートフラグ
    ''' </summary>
    Private m_SortKbn As Integer = 0

    ''' <summary>
    ''' 振り仮名を使用して検索するか
    ''' </summary>
    Private m_IsFuriganaSearch As Boolean = False

    ''' <summary>
    ''' 色が変更されているかどうか
    ''' </summary>
    Private isChangeColor As Boolean

#End Region

#Region "private プロパティ"
    ''' <summary>
    ''' デフォルトのフォントサイズ
    ''' </summary>
    Private defaultFontSize As Single = 0.0F

    ''' <summary>
    ''' シート情報
    ''' </summary>
    Private m_shtPosition As SheetPositionStatus
    ''' <summary>
    ''' フォーカス状態
    ''' </summary>
    Private m_IsFocus As Boolean

    ''' <summary>
    ''' 画面切替時に復元するフィルター文字列
    ''' </summary>
    Private _SwitchScreenFilter As String = String.Empty
#End Region

#Region "ガイド設定時に外部から変更するプロパティ"

    ''' <summary>
    ''' ガイドデータを格納したデータセット
    ''' </summary>
    <Description("ガイド内のデータセットを取得または設定します。") _
    , Category("Jalnorex")> _
    Public Property GuideData() As CmmTorihikisakiData
        Get
            Return m_GuideData
        End Get
        Set(ByVal value As CmmTorihikisakiData)
            m_GuideData = value
        End Set
    End Property

    ''' <summary>
    ''' ソート順
    ''' </summary>
    <Description("ガイドのソート順を指定します。") _
    , Category("Jalnorex") _
    , DefaultValue(0)> _
    Public Property SortKbn() As Integer
        Get
            Return m_SortKbn
        End Get
        Set(ByVal value As Integer)
            m_SortKbn = value
        End Set
    End Property

    ''' <summary>
    ''' When True, SearchGuide narrows the list by reading if the input is not numeric, or if a
    ''' numeric input matches no display number.
    ''' </summary>
    <Description("振り仮名絞込みの使用有無を設定・取得する。") _
    , Category("Jalnorex") _
    , DefaultValue(False)> _
    Public Property IsFuriganaSerch() As Boolean
        Get
            Return m_IsFuriganaSearch
        End Get
        Set(ByVal value As Boolean)
            m_IsFuriganaSearch = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' バックアップデータ
    ''' </summary>
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            ' The state is a structure, so it needs no New and is boxed when returned as Object;
            ' the setter unboxes it with CType.
            Dim state As TorihikisakiGuideState

            state.SearchGuideString = SearchGuideString
            state.ShtPosition = Me.GetSheetPosition(shtTorihikisakiIchiran)
            state.IsFocus = shtTorihikisakiIchiran.Focused
            ' RowFilter already includes any additional filter, so this one string is enough to
            ' rebuild the same narrowed list later.
            state.Filter = m_GuideView.RowFilter

            state.nowAdditionalFilter = Me.nowAdditionalFilter
            state.oldAdditionalFilter = Me.oldAdditionalFilter

            Return state
        End Get
        Set(ByVal value As Object)
            ' Nothing leaves the current state unchanged.
            If Not value Is Nothing Then
                Dim myState As TorihikisakiGuideState
                myState = CType(value, TorihikisakiGuideState)

                SearchGuideString = myState.SearchGuideString
                ' Position and focus are only stored here; ReBuildGuide applies them after the
                ' list has been rebuilt.
                m_shtPosition = myState.ShtPosition
                m_IsFocus = myState.IsFocus

                Me.nowAdditionalFilter = myState.nowAdditionalFilter
                Me.oldAdditionalFilter = myState.oldAdditionalFilter

                ' The saved filter is not applied at once; the next GuideSetting call puts it in
                ' front of its own filter a single time and then clears it.
                Me._SwitchScreenFilter = myState.Filter
            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイドの表示
    ''' </summary>
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property GuideView() As DataView
        Get
            Return m_GuideView
        End Get
        Set(ByVal value As DataView)
            m_GuideView = value
        End Set
    End Property

    ''' <summary>
    ''' Counts of selections made since the last UpdateUseCount, keyed by TorihikisakiID. They are
    ''' kept in the parent's data holder, so they outlive a reload of this guide's data.
    ''' </summary>
    Private Property UseCountData() As Dictionary(Of String, Integer)
        Get
            Return Me.myParent.ShiwakeInputBaseDataHolder.TorihikisakiUseCountData
        End Get
        Set(ByVal value As Dictionary(Of String, Integer))
            Me.myParent.ShiwakeInputBaseDataHolder.TorihikisakiUseCountData = value
        End Set
    End Property


#Region "Sheet Event"
    ''' <summary>
    ''' ダブルクリック時
    ''' </summary>
    Private Sub shtTorihikisakiIchiran_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtTorihikisakiIchiran.CellDoubleClick
        ' Does nothing once Leave has cleared TargetControl. The clicked column is snapped to the
        ' first column of its 7-column block, for example (5 \ 7) * 7 = 0, so the number cell is
        ' read whichever cell was clicked. Blank and unnumbered rows hold no numeric value and are
        ' ignored.
        If TargetControl Is Nothing Then Return
        'セル座標
        Dim retCol As Integer = (e.Position.Column \ ColCount) * ColCount
        'セル値
        Dim retValue As Object = shtTorihikisakiIchiran(e.Position.MRow, retCol, e.Position.Row).Value
        '数値の場合はコード入力として処理
        If IsNumeric(retValue) Then
            SelectGuide(NullReplace.NStr(retValue))
        End If
    End Sub

    ''' <summary>
    ''' スクロール時
    ''' </summary>
    Private Sub shtTorihikisakiIchiran_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTorihikisakiIchiran.Scroll
        ' Scrolling changes which rows are in view, so the 01, 02… numbers are reassigned to the
        ' new visible rows; Redraw is off so the sheet is not repainted after each cell change.
        shtTorihikisakiIchiran.Redraw = False
        NumberReset()
        shtTorihikisakiIchiran.Redraw = True
    End Sub


    ''' <summary>
    ''' 画面Leave時の処理
    ''' </summary>
    Private Sub ZaiFwImplantGuideTorihikisaki_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        '遷移元の入力項目をクリアする
        TargetControl = Nothing
    End Sub

#End Region

#Region "Public Method"

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Overrides Sub InitializeGuide()
        shtTorihikisakiIchiran.Redraw = False
        '親クラスの処理
        MyBase.InitializeGuide()

        '初期化時用のテーブルを作成し初期セット
        m_InitDs = New DataSet
        ' This empty table is only a template; GuideSetting copies it on every call to start from
        ' a clean display table. Its column names must match what SetMeisaiRowData writes and what
        ' the sheet binds through the "DispTable" member.
        m_InitDs.Tables.Add("DispTable")

        m_InitDs.Tables("DispTable").Columns.Add("InputNumber", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("TorihikisakiID", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("Ryakusho", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("Address", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("InvoiceNumber", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("TorokuDate", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("TorokuTorikeshiDate", GetType(String))
        m_InitDs.Tables("DispTable").Columns.Add("Name", GetType(String))
        ' RowIndex is the source row's position in M_CmmTorihikisaki, which GetSelectRow uses to
        ' get from a display row back to the partner data.
        m_InitDs.Tables("DispTable").Columns.Add("RowIndex", GetType(Integer))

        ' Starting with both filters empty means the first SelectFurigana that matches nothing
        ' falls back to the unfiltered list.
        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty

        '取得した値をガイド用テーブルにセット
        GetGuideData(False)
        ' False uses the parent's data as it stands, without asking it to refresh first.
        shtTorihikisakiIchiran.Redraw = True
    End Sub

    ''' <summary>
    ''' 表示
    ''' </summary>
    Overrides Sub ShowGuide()
        shtTorihikisakiIchiran.Redraw = False
        '親クラスの処理
        MyBase.ShowGuide()

        'ガイドデータの取得
        GuideSetting()
        ' During ReBuildGuide, IsNotReBuildGuide is False, so drawing stays off until the search,
        ' position and focus have also been restored.
        If (IsNotReBuildGuide) Then
            shtTorihikisakiIchiran.Redraw = True
        End If

        '現在のガイドが表示されているとマーク
        myParent.CurrentImplantGuide = Me
    End Sub

    ''' <summary>
    ''' Rebuilds the display only while the guide is visible, so a hidden guide keeps its old rows
    ''' until its next ShowGuide. The sheet's Redraw setting is left as it was found. Calling
    ''' GuideSetting with no argument drops any additional filter.
    ''' </summary>
    Public Overrides Sub GuideDataSetting()
        Dim currentRedraw As Boolean = shtTorihikisakiIchiran.Redraw
        If currentRedraw Then
            shtTorihikisakiIchiran.Redraw = False
        End If

        Dim currentVisible As Boolean = Me.Visible
        If currentVisible Then
            GuideSetting()
        End If

        If currentRedraw Then
            shtTorihikisakiIchiran.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' ガイドデータの取得
    ''' </summary>
    Overrides Sub GetDBtoGuideData()

        ' True makes the parent refresh the partner and use-status data before they are copied.
        GetGuideData(True)
    End Sub
#End Region

#Region "Private Method"

    ''' <summary>
    ''' ガイドデータをデータテーブルに格納
    ''' </summary>
    Private Sub GetGuideData(ByVal isRead As Boolean)
        'デザイン時には処理を行わない
        If Me.DesignMode Then
            ' At design time there is no parent data to read.
            Return
        End If

        shtTorihikisakiIchiran.Redraw = False

        If isRead Then
            '全体ガイドデータ情報から全てのデータの取得
            myParent.RefreshTorihikisaki()
            '共通ガイドデータ情報から取引先状況データの更新
            myParent.RefreshTorihikisakiUseStatus()
        End If

        '取引先データ取得
        m_GuideData = myParent.TorihikisakiData.Copy
        ' The partner data above is a copy, so the four columns added next and any later UseCount
        ' changes exist only in this guide's table. The status data is used without copying.
        m_UseStatusData = myParent.TorihikisakiUseStatusData

        '列の追加
        m_GuideData.M_CmmTorihikisaki.Columns.Add("UseCount", GetType(Integer))              '利用回数
        m_GuideData.M_CmmTorihikisaki.Columns.Add("SearchRyakusho", GetType(String))         '検索用略称
        m_GuideData.M_CmmTorihikisaki.Columns.Add("SearchAddress", GetType(String))          '検索用住所
        m_GuideData.M_CmmTorihikisaki.Columns.Add("SortFurigana", GetType(String))           'ソート用フリガナ

        'ガイドデータ取得
        For Each m_GuideRow As CmmTorihikisakiData.M_CmmTorihikisakiRow In m_GuideData.M_CmmTorihikisaki
            '略称がない場合は名称から変換する
            If m_GuideRow.Ryakusho.Trim.Equals(String.Empty) Then
                ' A missing abbreviation is built from the name. Each corporate-form text
                ' (KbnNameItemName1) found in the name is replaced by its short form
                ' (KbnNameItemName2), in table order. A name with no match is used unchanged, and
                ' a blank name leaves the abbreviation blank.
                If Not m_GuideRow.Name.Trim.Equals(String.Empty) Then
                    Dim name As String = m_GuideRow.Name
                    For Each hojinkaku As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In myParent.HojinkakuNameData.M_ZaiKbnNameInfo.Rows
                        If name.Contains(hojinkaku.KbnNameItemName1) Then
                            name = name.Replace(hojinkaku.KbnNameItemName1, hojinkaku.KbnNameItemName2)
                        End If
                    Next
                    m_GuideRow.Ryakusho = name
                End If
            End If

            ' Rows with an empty ID get no UseCount value.
            If m_GuideRow.TorihikisakiID <> String.Empty Then
                '利用回数
                Dim localCount As Integer = 0
                ' The shown count is the stored count plus the selections not yet written, for
                ' example 5 stored and 2 pending gives 7; with no stored row it is just the
                ' pending count.
                If UseCountData.ContainsKey(m_GuideRow.TorihikisakiID) Then
                    localCount = UseCountData(m_GuideRow.TorihikisakiID)
                End If

                ' The stored use status is looked up per office, per client internal ID and per
                ' partner ID, taken from the user context.
                Dim useStatusDataRow As ZaiTorihikisakiUseStatusInfoData.M_ZaiTorihikisakiUseStatusInfoRow = myParent.TorihikisakiUseStatusData.M_ZaiTorihikisakiUseStatusInfo.FindByJimushoIDNaibuIDTorihikisakiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, m_GuideRow.TorihikisakiID)

                If Not useStatusDataRow Is Nothing Then
                    m_GuideRow("UseCount") = useStatusDataRow.UseCount + localCount
                Else
                    m_GuideRow("UseCount") = localCount
                End If
            End If

            '略称全角大文字半角小文字変換(検索用)
            m_GuideRow("SearchRyakusho") = StrConv(m_GuideRow.Ryakusho, VbStrConv.Wide Or VbStrConv.Uppercase)
            '住所全角大文字半角小文字変換(検索用)
            m_GuideRow("SearchAddress") = StrConv(m_GuideRow.Address, VbStrConv.Wide Or VbStrConv.Uppercase)
            'ソート用フリカナ
            m_GuideRow("SortFurigana") = If(m_GuideRow.Furigana.Equals(String.Empty), Chr(255), m_GuideRow.Furigana)
        Next
        'ガイドに表示するデータの設定
        m_GuideView = m_GuideData.M_CmmTorihikisaki.DefaultView

        ' When the data fills less than one page, the sheet is given exactly one page of rows.
        ' GuideSetting also pads its table with blank rows up to that count.
        shtTorihikisakiIchiran.MaxMRows = 0
        If (m_GuideView.Count < GridViewCount()) Then
            shtTorihikisakiIchiran.MaxMRows = GridViewCount()
        End If
        '取得した値をガイド用テーブルにセット
        GuideSetting()

        shtTorihikisakiIchiran.Redraw = True
    End Sub


    ''' <summary>
    ''' ページスクロール
    ''' </summary>
    ''' <param name="IsForward">前進するか</param>
    Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)
        'スクロール量をセット
        Dim FlipCount As Integer = If(isRow, 1, GridViewCount())

        ' A step is one row when isRow is set, otherwise one page of GridViewCount rows.
        shtTorihikisakiIchiran.Redraw = False
        '次ページの場合
        If IsForward Then
            ' The top row is clamped so that a forward step never starts after MaxMRows minus
            ' one page. For example, with 30 rows, a page of 10 and the top at 15, the top moves
            ' to 20, not 25.
            If shtTorihikisakiIchiran.TopLeft.MRow + FlipCount > shtTorihikisakiIchiran.MaxMRows - GridViewCount() Then
                ' Example: with 30 rows, a page of 10 and the top at 25, a forward page would
                ' start at 35, so the top is set to 30 − 10 = 20.
                shtTorihikisakiIchiran.TopLeft = New GC.MPosition(shtTorihikisakiIchiran.MaxMRows - GridViewCount(), shtTorihikisakiIchiran.TopLeft.Column, 0)
            Else
                shtTorihikisakiIchiran.TopLeft = New GC.MPosition(shtTorihikisakiIchiran.TopLeft.MRow + FlipCount, shtTorihikisakiIchiran.TopLeft.Column, 0)
            End If
        Else
            '前ページの場合
            If shtTorihikisakiIchiran.TopLeft.MRow - FlipCount < 0 Then
                ' Backward steps stop at the first row; for example, a top of 3 moved back a page
                ' of 10 becomes 0.
                shtTorihikisakiIchiran.TopLeft = New GC.MPosition(0, shtTorihikisakiIchiran.TopLeft.Column, 0)
            Else
                shtTorihikisakiIchiran.TopLeft = New GC.MPosition(shtTorihikisakiIchiran.TopLeft.MRow - FlipCount, shtTorihikisakiIchiran.TopLeft.Column, 0)
            End If
        End If

        ' The top row has moved, so the numbers are rebuilt for the rows now visible.
        NumberReset()
        shtTorihikisakiIchiran.Redraw = True
    End Sub

    ''' <summary>
    ''' ガイド検索処理
    ''' </summary>
    ''' <param name="Code">検索文字列</param>
    Overrides Function SearchGuide(ByVal Code As String) As Boolean
        ' The input is kept so that ReBuildGuide can run the same search again.
        SearchGuideString = Code

        'ヘッダーコード検索結果が選択されたか確認する変数
        Dim selectFlg As Boolean = False

        ' The current additional filter is saved as the old one, so SelectFurigana can go back to
        ' it when a reading matches nothing.
        shtTorihikisakiIchiran.Redraw = False
        ' 追加フィルター更新 
        Me.oldAdditionalFilter = Me.nowAdditionalFilter


        '検索を行う
        If IsNumeric(Code) Then
            '数字の場合は数字コードのみで検索
            selectFlg = SelectHeader(Code)

            'コードが一致しない場合で且つ振り仮名使用検索の場合はフィルター
            If (selectFlg = False) Then
                ' A numeric input that is not a shown number is then tried as a reading.
                ' GuideSetting first clears the additional filter, so the narrowing starts from
                ' the whole list.
                If (m_IsFuriganaSearch = True) Then
                    GuideSetting()
                    selectFlg = SelectFurigana(Code)
                End If
            End If
        Else
            '振り仮名使用検索
            If (m_IsFuriganaSearch = True) Then
                ' Without furigana search, a non-numeric input changes nothing and the result is
                ' False.
                GuideSetting()
                selectFlg = SelectFurigana(Code)
            End If
        End If

        ' Drawing stays off while ReBuildGuide is running; it turns drawing back on itself at the
        ' end.
        If IsNotReBuildGuide = True Then
            shtTorihikisakiIchiran.Redraw = True
        End If
        Return selectFlg
    End Function

    ''' <summary>
    ''' 選択行を取得する
    ''' </summary>
    ''' <param name="Number">表示番号</param>
    Function GetSelectRow(ByVal Number As String) As CmmTorihikisakiData.M_CmmTorihikisakiRow

        ' Column 0 of each multi-row holds the display number such as "03", and display-table row
        ' i lies under sheet row i, so the match gives the RowIndex of the partner row. Numbers
        ' exist only on visible rows up to 99, so any other number returns Nothing.
        For i As Integer = 0 To shtTorihikisakiIchiran.MaxMRows - 1
            If NStr(shtTorihikisakiIchiran(i, 0, 0).Value) = Number Then
                Return Me.GuideData.M_CmmTorihikisaki(NInt(m_DispData.Tables(0).Rows(i)("RowIndex")))
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' 利用回数を一つ増やす
    ''' </summary>
    ''' <param name="SelectCode">選択された取引先の表示番号</param>
    Public Sub IncrementUseCount(ByVal SelectCode As String)

        '選択されている取引先を取得
        Dim selectRow As CmmTorihikisakiData.M_CmmTorihikisakiRow

        ' An unknown number, or a row without a partner ID, records nothing.
        selectRow = Me.GetSelectRow(SelectCode)
        If selectRow Is Nothing Then Return
        If selectRow.TorihikisakiID = String.Empty Then Return

        ' The pending count is kept in the parent's dictionary until UpdateUseCount writes it out.
        If Me.UseCountData.ContainsKey(selectRow.TorihikisakiID) Then
            Me.UseCountData(selectRow.TorihikisakiID) += 1
        Else
            Me.UseCountData.Add(selectRow.TorihikisakiID, 1)
        End If

        Dim changeTorihikisakiRow As CmmTorihikisakiData.M_CmmTorihikisakiRow

        ' The row is found again in this guide's table by ID (the first match) and its UseCount is
        ' raised, so the most-used sort reflects the choice before the next reload.
        changeTorihikisakiRow = (From rowData In Me.m_GuideData.M_CmmTorihikisaki _
                            Where rowData.TorihikisakiID = selectRow.TorihikisakiID).FirstOrDefault()
        If changeTorihikisakiRow Is Nothing Then Return

        changeTorihikisakiRow("UseCount") = NInt(changeTorihikisakiRow("UseCount")) + 1
    End Sub

    ''' <summary>
    ''' 利用回数を取引先使用状況テーブルに書き込む
    ''' </summary>
    ''' <returns>書き込まれた行数</returns>
    Public Function UpdateUseCount() As Integer

        Dim servicegateway As Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTorihikisakiLogicGW
        servicegateway = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTorihikisakiLogicGW
        Dim affectedRowsCount As Integer = 0

        ' The service is called only when something is pending; with nothing pending the result is
        ' 0.
        If Me.UseCountData.Count <> 0 Then
            affectedRowsCount = servicegateway.MargeUseCount(Me.UserContext, Me.UseCountData)
        End If

        ' The dictionary is cleared in both cases, so the same counts are not sent twice and
        ' GetGuideData no longer adds them on top of the stored counts.
        Me.UseCountData.Clear()

        Return affectedRowsCount

    End Function

    ''' <summary>
    ''' 先頭から一致させる
    ''' </summary>
    ''' <param name="code">表示番号</param>
    Private Function SelectHeader(ByVal code As String) As Boolean
        ' The comparison is on the formatted text, so the input must match the number as shown,
        ' for example "03".
        For i As Integer = 0 To shtTorihikisakiIchiran.MaxMRows - 1
            If NStr(shtTorihikisakiIchiran(i, 0, 0).Value) = code Then
                '存在したのでアクティブセル更新
                shtTorihikisakiIchiran.ActivePosition = New GC.MPosition(i, 0, 0)
                '取引先決定処理
                SelectGuide(shtTorihikisakiIchiran(i, 0, 0).Value)
                ' The first match is made the active cell and chosen through SelectGuide, and the
                ' search reports success.
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' 振り仮名から絞込みする
    ''' </summary>
    ''' <param name="FuriganaString">振り仮名</param>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        'フィルターの設定
        GuideSetting(If(m_GuideView.RowFilter = String.Empty, "", " AND ") & "Furigana Like'" & Strings.EscapeQ(FuriganaString, True) & "%'")

        '状態によってアクセス
        Select Case m_GuideView.Count
            ' No match puts back the additional filter that was in effect before this search.
            ' Exactly one match is chosen as number "01". With two or more matches the list stays
            ' narrowed and False is returned.
            Case 0
                GuideSetting(Me.oldAdditionalFilter)
            Case 1
                SelectGuide("01")
                Return True
        End Select

        Return False
    End Function

    ''' <summary>
    ''' ガイドの表示設定
    ''' </summary>
    Sub GuideSetting(Optional ByVal additionalFilter As String = "")
        'データテーブルの初期化
        '表用データテーブル作成
        nowAdditionalFilter = additionalFilter
        ' Every call starts from an empty copy of the template. The additional filter is recorded
        ' here so BackupData and the next search can read it.
        m_DispData = m_InitDs.Copy

        'ソート用文字列
        Dim sortString As String = String.Empty
        ' 0 sorts by input order, 1 by reading then input order, and 2 by use count (highest
        ' first) then input order. Any other value leaves the sort string empty.
        Select Case m_SortKbn
            Case 0    '入力順
                sortString = "InputNumber"
            Case 1    'フリガナ
                sortString = "SortFurigana, InputNumber"
            Case 2    'よく使う順
                sortString = "UseCount DESC, InputNumber"
        End Select

        'ソート実行
        m_GuideView.Sort = sortString

        'フィルター文字列
        Dim filterString As String = _SwitchScreenFilter
        '初期化
        _SwitchScreenFilter = String.Empty
        ' A filter saved by BackupData is used once and then cleared. The additional filter is
        ' appended to it directly.
        If Not Equals(additionalFilter, String.Empty) Then
            filterString &= additionalFilter
        End If

        m_GuideView.RowFilter = filterString

        'データ件数の取得
        Dim gridcount As Integer = GridViewCount()
        '該当件数の取得
        Dim filterdataCount As Integer = m_GuideView.Count

        ' The display table gets as many rows as the larger of the page size and the match count.
        ' For example, with a page of 10, 4 matches give 10 rows (6 of them blank) and 25 matches
        ' give 25 rows.
        Dim maxcount As Integer = gridcount
        If maxcount < filterdataCount Then
            maxcount = filterdataCount
        End If

        '行数よりデータが少ない場合は空行を作成
        For i As Integer = 0 To maxcount - 1
            Dim row As DataRow
            row = m_DispData.Tables("DispTable").NewRow
            m_DispData.Tables("DispTable").Rows.Add(row)

            If i < filterdataCount Then
                SetMeisaiRowData(m_DispData.Tables("DispTable").Rows(i), m_GuideView(i))
            End If
        Next

        ' Rebinding to the new table replaces all the sheet's rows.
        shtTorihikisakiIchiran.DataSource = m_DispData
        shtTorihikisakiIchiran.DataMember = "DispTable"

        shtTorihikisakiIchiran.Controller.InitCell()

        '№の設定を行う
        NumberReset()
    End Sub

    ''' <summary>
    ''' 表示行にデータを設定
    ''' </summary>
    ''' <param name="row">表示行</param>
    ''' <param name="vRow">ガイドデータ行</param>
    Private Sub SetMeisaiRowData(ByVal row As DataRow, ByVal vRow As DataRowView)
        ' The number column is left empty here; NumberReset writes the numbers into the sheet for
        ' the visible rows.
        row("InputNumber") = ""
        row("TorihikisakiID") = NStr(vRow("TorihikisakiID"))
        row("InvoiceNumber") = NStr(vRow("InvoiceNumber"))
        row("Ryakusho") = NStr(vRow("Ryakusho"))
        row("Address") = NStr(vRow("Address"))
        ' Missing dates are shown as blank text; other dates are shown as Japanese-era text from
        ' DateUtil.
        If vRow("TorokuDate") Is DBNull.Value Then
            row("TorokuDate") = ""
        Else
            Dim TorokuDate As JapaneseEra
            TorokuDate = MyDate.ToJapaneseEra(CDate(vRow("TorokuDate")))
            row("TorokuDate") = TorokuDate.Text2
        End If
        If vRow("TorokuTorikeshiDate") Is DBNull.Value Then
            row("TorokuTorikeshiDate") = ""
        Else
            Dim TorokuTorikeshiDate As JapaneseEra
            TorokuTorikeshiDate = MyDate.ToJapaneseEra(CDate(vRow("TorokuTorikeshiDate")))
            row("TorokuTorikeshiDate") = TorokuTorikeshiDate.Text2
        End If
        row("Name") = NStr(vRow("Name"))
        ' The position is taken in the full table, not in the sorted and filtered view, so it
        ' still points to the right row after the sort or filter changes.
        row("RowIndex") = m_GuideData.M_CmmTorihikisaki.Rows.IndexOf(vRow.Row)
    End Sub

    ''' <summary>
    ''' ガイドの行数の取得 
    ''' </summary>
    Private Function GridViewCount() As Integer
        ' Integer division counts only whole rows; for example, a height of 230 with rows 20 high
        ' gives 11.
        Return shtTorihikisakiIchiran.Height \ shtTorihikisakiIchiran.Template.Cells.GetRowHeight(0)
    End Function

    ''' <summary>
    ''' 番号のセット
    ''' </summary>
    Private Sub NumberReset()
        '一覧の表示行数を取得
        Dim GridViewCount As Integer = Me.GridViewCount
        ' Numbering starts at 1 on the top visible row. Only rows inside the page from
        ' TopLeft.MRow that hold a value in column 1 are numbered; every other row has its number
        ' cell cleared. For example, with the top at 20 and a page of 10, rows 20 to 29 get 01 to
        ' 10.
        Dim CountVal As Integer = 1
        Dim CountMRow As Integer = 0
        Dim col As Integer = 0

        'シートの行数を回す
        For i As Integer = 0 To shtTorihikisakiIchiran.MaxMRows - 1
            If shtTorihikisakiIchiran.TopLeft.MRow <= i AndAlso _
                i < shtTorihikisakiIchiran.TopLeft.MRow + GridViewCount AndAlso _
                Not shtTorihikisakiIchiran(i, col + 1, 0).Value Is Nothing Then
                ' Numbers are limited to two digits, so 99 is the highest one shown.
                SetRowNumber(CountVal, 99, i, col)
                CountVal += 1
            Else
                shtTorihikisakiIchiran(i, col, 0).Value = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' 行番号候補のアクセス制限を行う
    ''' </summary>
    ''' <param name="val">表示する値</param>
    ''' <param name="max">最大値</param>
    ''' <param name="mrow">マルチロウ行</param>
    ''' <param name="col">列数</param>
    Private Sub SetRowNumber(ByVal val As Integer, ByVal max As Integer, ByVal mrow As Integer, ByVal col As Integer)
        '最大値を超える場合
        If val > max Then
            ' Past the limit, the number is removed, the first three data cells' text is turned
            ' white unless ChangeColor has set custom colors, and the row's cells can no longer be
            ' activated.
            shtTorihikisakiIchiran(mrow, col, 0).Value = Nothing
            '色が変更されていない場合は文字を消す
            If isChangeColor = False Then
                shtTorihikisakiIchiran(mrow, col + 1, 0).ForeColor = Color.White
                shtTorihikisakiIchiran(mrow, col + 2, 0).ForeColor = Color.White
                shtTorihikisakiIchiran(mrow, col + 3, 0).ForeColor = Color.White
            End If
            'アクセス制限
            shtTorihikisakiIchiran(mrow, col, 0).CanActivate = False
            shtTorihikisakiIchiran(mrow, col + 1, 0).CanActivate = False
            shtTorihikisakiIchiran(mrow, col + 2, 0).CanActivate = False
            shtTorihikisakiIchiran(mrow, col + 3, 0).CanActivate = False
        Else
            '値を表示
            shtTorihikisakiIchiran(mrow, col, 0).Value = Format(val, "00")
            '色が変更されていない場合は文字を表示
            If isChangeColor = False Then
                shtTorihikisakiIchiran(mrow, col + 1, 0).ForeColor = Color.Black
                shtTorihikisakiIchiran(mrow, col + 2, 0).ForeColor = Color.Black
                shtTorihikisakiIchiran(mrow, col + 3, 0).ForeColor = Color.Black
            End If
            'アクセス可能に設定
            shtTorihikisakiIchiran(mrow, col, 0).CanActivate = True
            shtTorihikisakiIchiran(mrow, col + 1, 0).CanActivate = True
            shtTorihikisakiIchiran(mrow, col + 2, 0).CanActivate = True
            shtTorihikisakiIchiran(mrow, col + 3, 0).CanActivate = True
        End If
    End Sub

    ''' <summary>
    ''' ガイドを再作成する場合
    ''' </summary>
    Public Overrides Sub ReBuildGuide()
        ' IsNotReBuildGuide is set to False, so ShowGuide and SearchGuide leave drawing off. The
        ' order matters: ShowGuide rebuilds the list with the saved filter, then the search is run
        ' again, then the position and focus stored by BackupData are restored.
        IsNotReBuildGuide = False
        shtTorihikisakiIchiran.Redraw = False

        'ガイドの再作成
        ShowGuide()
        '検索文字がある場合は検索を行う
        If SearchGuideString.Equals(String.Empty) = False Then
            SearchGuide(SearchGuideString)
        End If
        '位置の復元
        SetSheetPosition(shtTorihikisakiIchiran, m_shtPosition)
        'フォーカスセット
        If (m_IsFocus) Then
            shtTorihikisakiIchiran.Focus()
        End If

        IsNotReBuildGuide = True
        shtTorihikisakiIchiran.Redraw = True
    End Sub

    ''' <summary>
    ''' 色を変更する
    ''' </summary>
    ''' <param name="backColor">背景色</param>
    ''' <param name="foreColor">文字色</param>
    ''' <param name="borderColor">罫線色</param>
    ''' <param name="labelBackColor">ラベル背景色</param>
    Public Sub ChangeColor(ByVal backColor As Color, ByVal foreColor As Color, ByVal borderColor As Color, ByVal labelBackColor As Color)
        ' Once this flag is set, SetRowNumber no longer sets text colors, so the colors chosen
        ' here are kept.
        Me.isChangeColor = True
        '色を変更
        Dim tempTemplate As GC.Template = shtTorihikisakiIchiran.Template
        ' The template is read, changed and then set back at the end, so the sheet takes up the
        ' new colors and borders.
        tempTemplate.Cells.BackColor = backColor
        tempTemplate.Cells.DisabledBackColor = backColor
        lblTitle.BackColor = labelBackColor
        lblNumber.BackColor = labelBackColor
        lblTorihikisakiID.BackColor = labelBackColor
        lblRyakusho.BackColor = labelBackColor
        lblAddress.BackColor = labelBackColor
        lblInvoiceNumber.BackColor = labelBackColor
        lblTorokuDate.BackColor = labelBackColor
        lblTorokuTorikeshiDate.BackColor = labelBackColor

        tempTemplate.Cells.ForeColor = foreColor
        tempTemplate.Cells.DisabledForeColor = foreColor
        lblTitle.ForeColor = foreColor
        lblNumber.ForeColor = foreColor
        lblTorihikisakiID.ForeColor = foreColor
        lblRyakusho.ForeColor = foreColor
        lblAddress.ForeColor = foreColor
        lblInvoiceNumber.ForeColor = foreColor
        lblTorokuDate.ForeColor = foreColor
        lblTorokuTorikeshiDate.ForeColor = foreColor

        lblTitle.Appearance.BorderColor = borderColor
        lblNumber.Appearance.BorderColor = borderColor
        lblTorihikisakiID.Appearance.BorderColor = borderColor
        lblRyakusho.Appearance.BorderColor = borderColor
        lblAddress.Appearance.BorderColor = borderColor
        lblInvoiceNumber.Appearance.BorderColor = borderColor
        lblTorokuDate.Appearance.BorderColor = borderColor
        lblTorokuTorikeshiDate.Appearance.BorderColor = borderColor

        ' These seven template cells match the seven columns of the sheet.
        tempTemplate.Cells(0, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(1, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(2, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(3, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(4, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(5, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(6, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Box)
        tempTemplate.Cells(6, 0).SetBorder(New GC.BorderLine(borderColor, GC.BorderLineStyle.Thin), GC.Borders.Bottom)

        'テンプレートをセット
        shtTorihikisakiIchiran.Template = tempTemplate
        shtTorihikisakiIchiran.SingleBorderColor = borderColor
        shtTorihikisakiIchiran.GrayAreaColor = labelBackColor
    End Sub

#End Region

#Region "構造体"
    ' 取引先ガイドの状態
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Private Structure TorihikisakiGuideState
        ''' <summary>
        ''' 前回キー入力内容
        ''' </summary>
        Public SearchGuideString As String
        ''' <summary>
        ''' シート情報
        ''' </summary>
        Public ShtPosition As ZaiFwImplantGuideBase.SheetPositionStatus
        ''' <summary>
        ''' フォーカス状態
        ''' </summary>
        Public IsFocus As Boolean
        ''' <summary>
        ''' フィルター文字列
        ''' </summary>
        Public Filter As String
        ''' <summary>
        ''' 現在の追加フィルター文字列
        ''' </summary>
        Public nowAdditionalFilter As String
        ''' <summary>
        ''' 一つ古いフィルター文字列
        ''' </summary>
        Public oldAdditionalFilter As String
    End Structure
#End Region

End Class
