' Hosts a two-sheet guide for key-based descriptions (摘要). shtKeyList lists header keys from a
' sorted DataView over the parent's header data. Entering a key row stores its internal ID in
' nowTekiyoNaibuID, and GuideSetting_Meisai then rebuilds shtKeyTekiyo from a filtered, sorted
' view of the detail data, copied into a display table laid out as two five-column blocks.
' InitializeGuide must run before any GuideSetting_Meisai call, because it builds the m_InitDs
' template that each rebuild copies. SearchGuide matches either header codes or the visible detail
' numbers and furigana. BackupData captures the search string, positions, focus, filters and key
' ID, and ReBuildGuide replays them.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Esm = Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class ZaiFwImplantGuideKeyTekiyo
    Inherits ZaiFwImplantGuideBase


#Region " メンバ定義 "

    '-----------------------------------------------
    '　オリジナルデータセット
    '-----------------------------------------------
    ''' <summary>ガイドのヘッダーオリジナルデータセット</summary>
    Private m_GuideData_Header As ZaiTekiyoKeyData
    ''' <summary>ガイドのヘッダーフィルタリング設定に使用するビューテーブル</summary>
    Private m_GuideView_Header As DataView
    ''' <summary>ガイドの明細オリジナルデータセット</summary>
    Private m_GuideData_Meisai As ZaiTekiyoKeyMeisaiData
    ''' <summary>ガイドの明細データフィルタリング設定に使用するビューテーブル</summary>
    Private m_GuideView_Meisai As DataView
    ''' <summary>画面の表示に利用されるデータセット</summary>
    Private m_DispData As DataSet
    ''' <summary>メモ</summary>
    Private m_InitDs As DataSet

    ''' <summary>
    ''' <para>初期化時に指定されるフィルタの条件</para>
    ''' <para>絞込みが起爆剤の会計明細の摘要ボタンからの起動だった場合、その時のフィルムが何だったかを保持する</para>
    ''' </summary>
    Private nowAdditionalFilter As String
    ''' <summary>
    ''' Set by SearchGuide just before a search, so that SelectFurigana can restore the filter that
    ''' was in force when its furigana filter finds nothing.
    ''' </summary>
    Private oldAdditionalFilter As String
    ''' <summary>選択中の摘要内部ID</summary>
    Private nowTekiyoNaibuID As Integer

    ''' <summary>
    ''' 0 sorts details by KeyTekiyoNumber, 1 by Furigana then number, and 2 by UseCount descending
    ''' then number. Any other value leaves the detail view unsorted.
    ''' </summary>
    Private m_SortKbn As Integer = 0
    ''' <summary>
    ''' When True, SearchGuide in detail mode falls back to a furigana prefix search.
    ''' </summary>
    Private m_IsFuriganaSearch As Boolean = False
    ''' <summary>
    ''' 0 routes SearchGuide to the header code search and 1 to the detail search. Any other value
    ''' makes SearchGuide return False without searching.
    ''' </summary>
    Private m_KeyTekiyoKbn As Integer
    ''' <summary>
    ''' Becomes "1" in InitializeGuide when the tax-category option license is on. It is passed to
    ''' GetGuideShohizeiKbnName, and the whole cell-coloring pass in GuideSetting_Meisai runs only
    ''' when it is "1".
    ''' </summary>
    Private m_KazeiKbnOutputKbn As String = "0"
    ''' <summary>
    ''' Back colors for detail rows whose KazeiKbn falls in 40–47, 50–57 or 60–67. They are read
    ''' once in InitializeGuide.
    ''' </summary>
    Private m_ShohizeiKazeiKbn40Color As Color
    Private m_ShohizeiKazeiKbn50Color As Color
    Private m_ShohizeiKazeiKbn60Color As Color

    ''' <summary>
    ''' Turned on by ChangeColor and never turned off here. Once it is set, colored tax cells also
    ''' get black text, and the Case Else branch stops resetting other cells to white.
    ''' </summary>
    Private isChangeColor As Boolean

    ''' <summary>
    ''' Loaded in InitializeGuide. It is passed to GetGuideShohizeiKbnName and searched by SeikyuKbn
    ''' for each detail row to fill the SeikyuControlKbn columns.
    ''' </summary>
    Private seikyuKbnMasterData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
#End Region

#Region " 定数定義 "
    ''' <summary>
    ''' Width of one column block in shtKeyTekiyo. Offset 0 holds the display number written by
    ''' NumberReset, offset 4 the key number read on selection, and offsets 2 and 3 are the cells
    ''' colored by tax and invoice category.
    ''' </summary>
    Private Const ColCount As Integer = 5

    'Ver5.28.00 会計ガイド復旧対応
    ''' <summary>シートの位置を保持するための内部用変数</summary>
    Private m_keyListPosition As SheetPositionStatus
    ''' <summary>シートの位置を保持するための内部用変数</summary>
    Private m_keyTekiyoPosition As SheetPositionStatus
    ''' <summary>シートの位置を保持するための内部用変数</summary>
    Private m_IsFocusKeyList As Boolean
    ''' <summary>シートの位置を保持するための内部用変数</summary>
    Private m_IsFocusKeyTekiyo As Boolean
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " プロパティ用情報の定義 "

    ''' <summary>
    ''' <para>コントロールが保持するヘッダーテーブルデータセットを設定します。</para>
    ''' <para>データセットについては呼び出し元で生成する必要があります。</para>
    ''' </summary>
    <Description("ガイド内のキー情報データセットを取得または設定します。")>
    <Category("Jalnorex")>
    Public Property GuideData_Header() As ZaiTekiyoKeyData
        Get
            Return Me.m_GuideData_Header
        End Get
        Set(ByVal value As ZaiTekiyoKeyData)
            ' Only the field changes. m_GuideView_Header still points at the view taken in
            ' GetGuideData, and the next GetGuideData overwrites this field with the parent's
            ' data.
            Me.m_GuideData_Header = value
        End Set
    End Property

    ''' <summary>
    ''' <para>コントロールが保持する明細テーブルデータセットを設定します。</para>
    ''' <para>データセットについては呼び出し元で生成する必要があります。</para>
    ''' </summary>
    <Category("Jalnorex")>
    <Description("ガイド内の明細データセットを取得または設定します。")>
    Public Property GuideData_Meisai() As ZaiTekiyoKeyMeisaiData
        Get
            Return Me.m_GuideData_Meisai
        End Get
        Set(ByVal value As ZaiTekiyoKeyMeisaiData)
            ' UpdateUseCount sends whatever dataset this field holds. GetGuideData replaces it
            ' with the parent's detail data.
            Me.m_GuideData_Meisai = value
        End Set
    End Property

    <DefaultValue(0)>
    <Category("Jalnorex")>
    <Description("ガイドのソート順を指定します。")>
    Public Property SortKbn() As Integer
        Get
            Return Me.m_SortKbn
        End Get
        Set(ByVal value As Integer)
            ' Takes effect on the next GuideSetting_Meisai call; the current display is not
            ' re-sorted here.
            Me.m_SortKbn = value
        End Set
    End Property

    <Category("Jalnorex")>
    <DefaultValue(0)>
    <Description("操作対象のシートを指定します。")>
    Public Property KeyTekiyoKbn() As Integer
        Get
            Return Me.m_KeyTekiyoKbn
        End Get
        Set(ByVal value As Integer)
            ' InitializeGuide resets this to 0, and BackupData saves and restores it.
            Me.m_KeyTekiyoKbn = value
        End Set
    End Property

    <DefaultValue(False)>
    <Description("振り仮名絞込みの使用有無を設定・取得する。")>
    <Category("Jalnorex")>
    Public Property IsFuriganaSerch() As Boolean
        Get
            Return Me.m_IsFuriganaSearch
        End Get
        Set(ByVal value As Boolean)
            ' Read only by SearchGuide, in detail mode.
            Me.m_IsFuriganaSearch = value
        End Set
    End Property

    ''' <summary>
    ''' ガイドの現在状態をデータに落としたものを返します。
    ''' </summary>
    ''' <returns>コントロール内部のガイドデータ</returns>
    ''' <remarks>シリアライズされた同基データの情報をセットする場合、GuideStatus型にデシリアライズを行う必要があります。</remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackupData() As Object
        Get
            ' GuideStatus is a structure, so it is returned boxed as Object. The setter unboxes it
            ' with DirectCast, which fails for a value of any other type.
            Dim result As GuideStatus

            '検索時の文字列
            result.SearchGuideString = Me.SearchGuideString

            ' Positions come from the live sheets. The setter only stores them; ReBuildGuide
            ' applies them later.
            result.KeyListPosition = Me.GetSheetPosition(Me.shtKeyList)
            result.KeyTekiyoPosition = Me.GetSheetPosition(Me.shtKeyTekiyo)

            'フォーカス
            result.IsFocusKeyList = shtKeyList.Focused
            result.IsFocusKeyTekiyo = shtKeyTekiyo.Focused

            '初期化時に指定されるフィルタの条件
            result.nowAdditionalFilter = nowAdditionalFilter
            result.oldAdditionalFilter = oldAdditionalFilter

            '選択中の摘要内部ID
            result.nowTekiyoNaibuID = nowTekiyoNaibuID

            'キー項目か摘要内容か
            result.KeyTekiyoKbn = Me.m_KeyTekiyoKbn

            Return result
        End Get
        Set(value As Object)
            ' Values are only stored here. Nothing is redrawn or repositioned until ReBuildGuide
            ' applies the positions, focus and search string.
            Dim obj As GuideStatus = DirectCast(value, GuideStatus)

            '検索時の文字列
            Me.SearchGuideString = obj.SearchGuideString

            '摘要一覧の位置
            Me.m_keyListPosition = obj.KeyListPosition
            Me.m_keyTekiyoPosition = obj.KeyTekiyoPosition

            'フォーカス
            Me.m_IsFocusKeyList = obj.IsFocusKeyList
            Me.m_IsFocusKeyTekiyo = obj.IsFocusKeyTekiyo

            '初期化時に指定されるフィルタの条件
            Me.nowAdditionalFilter = obj.nowAdditionalFilter
            Me.oldAdditionalFilter = obj.oldAdditionalFilter

            '選択中の摘要内部ID
            Me.nowTekiyoNaibuID = obj.nowTekiyoNaibuID

            'キー項目か摘要内容か
            Me.m_KeyTekiyoKbn = obj.KeyTekiyoKbn
        End Set
    End Property
    ''' <summary>
    ''' ガイドの状態を保持するため保存する値を定義します。
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Structure GuideStatus
        '検索時の文字列
        Public SearchGuideString As String

        'シートの位置
        Public KeyListPosition As SheetPositionStatus
        ''' <summary>
        ''' Filled by GetSheetPosition in BackupData and consumed by SetSheetPosition in
        ''' ReBuildGuide.
        ''' </summary>
        Public KeyTekiyoPosition As SheetPositionStatus

        'フォーカス
        Public IsFocusKeyList As Boolean
        Public IsFocusKeyTekiyo As Boolean

        '初期化時に指定されるフィルタの条件
        Public nowAdditionalFilter As String
        Public oldAdditionalFilter As String

        '選択中の摘要内部ID
        Public nowTekiyoNaibuID As Integer

        'キー項目か摘要内容か
        Public KeyTekiyoKbn As Integer
    End Structure
#End Region

    ''' <summary>
    ''' Column 1 of the key list holds the internal ID. Padding rows added by GuideSetting_Header
    ''' have no numeric ID, so the ID becomes -1 and the detail filter reads "KeyTekiyoNaibuID=-1".
    ''' </summary>
    Private Sub shtKeyList_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKeyList.EnteredCell
        ' Clearing the string stops ReBuildGuide from re-running an earlier detail search after
        ' the user has moved to another key.
        SearchGuideString = String.Empty
        Dim MP As MPosition = Me.shtKeyList.ActivePosition

        '-- 選択された摘要内部IDの設定 --
        Dim TekiyoNaibuID As Object
        TekiyoNaibuID = Me.shtKeyList(MP.MRow, 1, MP.Row).Value

        If IsNumeric(TekiyoNaibuID) Then
            Me.nowTekiyoNaibuID = NInt(TekiyoNaibuID)
        Else
            Me.nowTekiyoNaibuID = -1
        End If

        ' During ReBuildGuide, IsNotReBuildGuide is False, so redraw stays off here and
        ' ReBuildGuide turns it back on at its end.
        Me.shtKeyTekiyo.Redraw() = False
        GuideSetting_Meisai()
        If Me.IsNotReBuildGuide Then
            Me.shtKeyTekiyo.Redraw() = True
        End If
    End Sub

    ''' <summary>
    ''' The clicked column is snapped to the key-number cell of its block. Column 7 gives (7\5)*5+4
    ''' = 9, the key cell of the second block; column 2 gives 4.
    ''' </summary>
    Private Sub shtKeyTekiyo_CellDoubleClick(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtKeyTekiyo.CellDoubleClick
        ' Without a target control there is nothing to hand the selection to, so double-clicks are
        ' ignored.
        If TargetControl Is Nothing Then Return

        Dim RealColumn As Integer
        Dim Key As Object
        RealColumn = ((e.Position.Column \ 5) * 5) + 4

        Key = shtKeyTekiyo(e.Position.MRow, RealColumn, e.Position.Row).Value

        ' Padding rows have no numeric key number, so double-clicking them selects nothing.
        If IsNumeric(Key) = True Then
            SelectGuide(NInt(Key))
        End If
    End Sub

    ''' <summary>
    ''' Display numbers depend on TopLeft, so every scroll rewrites the numbers of the visible rows.
    ''' </summary>
    Private Sub shtKeyTekiyo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKeyTekiyo.Scroll
        Me.shtKeyTekiyo.Redraw() = False
        NumberReset()
        Me.shtKeyTekiyo.Redraw() = True
    End Sub

    ''' <summary>
    ''' After the guide loses focus, double-clicks do nothing until TargetControl is set again.
    ''' </summary>
    Private Sub ZaiFwImplantGuideKeyTekiyo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        TargetControl = Nothing
    End Sub

    ''' <summary>
    ''' Order matters here: the m_InitDs template, colors, license flag and invoice master must all
    ''' exist before GetGuideData calls GuideSetting_Meisai.
    ''' </summary>
    Public Overrides Sub InitializeGuide()
        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw() = False
        MyBase.InitializeGuide()

        ' Builds an empty DispTable with seven columns for each of the two blocks
        ' (Number1…SeikyuControlKbn1, then the same names ending in 2), 14 columns in all.
        ' GuideSetting_Meisai copies this table on every rebuild.
        m_InitDs = New DataSet()
        m_InitDs.Tables.Add("DispTable")

        '月次入力グリッドの列数分クリア
        For j As Integer = 1 To 2

            '科目コードをデータテーブルに追加
            Me.m_InitDs.Tables("DispTable").Columns.Add("Number" & j, GetType(String))

            '科目名をデータテーブルに追加
            Me.m_InitDs.Tables("DispTable").Columns.Add("Name" & j, GetType(String))

            '消費税区分をデータテーブルに追加
            Me.m_InitDs.Tables("DispTable").Columns.Add("SyohizeiKbn" & j, GetType(String))

            '請求書区分をデータテーブルに追加
            Me.m_InitDs.Tables("DispTable").Columns.Add("SeikyuKbn" & j, GetType(String))

            '摘要番号をデータテーブルに追加
            Me.m_InitDs.Tables("DispTable").Columns.Add("KeyTekiyoNumber" & j, GetType(Integer))

            '課税区分をデータテーブルに追加
            With Me.m_InitDs.Tables("DispTable").Columns.Add("KazeiKbn" & j, GetType(Integer))
                ' Padding rows keep -1, which falls to Case Else in the coloring pass.
                .DefaultValue = -1
            End With
            '請求書管理区分
            Me.m_InitDs.Tables("DispTable").Columns.Add("SeikyuControlKbn" & j, GetType(String))
        Next

        ' Only a license value of exactly 1 turns the tax-category output on. Otherwise the field
        ' keeps its earlier value.
        If Me.myParent.OptionLicense(ZaiFwConst.OP_KazeiKbn) = 1 Then
            Me.m_KazeiKbnOutputKbn = "1"
        End If

        '消費税／課税区分ごとの色を取得
        Me.m_ShohizeiKazeiKbn40Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ShohizeiKazeiKbn40)
        Me.m_ShohizeiKazeiKbn50Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ShohizeiKazeiKbn50)
        Me.m_ShohizeiKazeiKbn60Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.ShohizeiKazeiKbn60)

        ' The invoice category master is fetched once per initialization and reused by every
        ' detail rebuild.
        Me.seikyuKbnMasterData = New Esm.ZaiFwSeikyuKbnLogicGW().GetSeikyuKbnGenpon(Me.UserContext)

        ' Both filters start empty, so the first detail build filters by key ID alone.
        Me.nowAdditionalFilter = String.Empty
        Me.oldAdditionalFilter = String.Empty

        ' New guides start in header-search mode.
        Me.m_KeyTekiyoKbn = 0

        ' False uses the parent's current data without asking it to refresh.
        GetGuideData(False)
        Me.shtKeyList.Redraw() = True
        Me.shtKeyTekiyo.Redraw() = True
    End Sub

    ''' <summary>
    ''' Unlike EnteredCell, a non-numeric active header cell leaves the previous nowTekiyoNaibuID
    ''' unchanged instead of setting it to -1.
    ''' </summary>
    Public Overrides Sub ShowGuide()
        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw() = False
        MyBase.ShowGuide()

        GuideSetting_Header()
        Dim TekiyoNaibuID As Object
        TekiyoNaibuID = Me.shtKeyList(Me.shtKeyList.ActivePosition.MRow, 1, Me.shtKeyList.ActivePosition.Row).Value

        If IsNumeric(TekiyoNaibuID) Then
            Me.nowTekiyoNaibuID = NInt(TekiyoNaibuID)
        End If
        ' Called without an argument, so any furigana filter is dropped and nowAdditionalFilter
        ' becomes empty.
        GuideSetting_Meisai()

        ' Redraw stays off while ReBuildGuide runs, so it can restore positions without flicker.
        If Me.IsNotReBuildGuide Then
            Me.shtKeyList.Redraw() = True
            Me.shtKeyTekiyo.Redraw() = True
        End If

        'Ver5.22.00 会計ガイド復旧対応

        Me.myParent.CurrentImplantGuide = Me

    End Sub

    ''' <summary>
    ''' The public reload path: unlike InitializeGuide, it asks the parent to refresh its key data
    ''' first.
    ''' </summary>
    Public Overrides Sub GetDBtoGuideData()
        GetGuideData(True)
    End Sub

    Private Sub GetGuideData(ByVal isRead As Boolean)
        ' In the designer there is no parent data, so loading is skipped.
        If DesignMode = True Then Exit Sub

        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw() = False

        'キー、摘要データが入っているデータセットをグローバル変数m_GuideData、m_GuideDataにコピー
        If isRead = True Then
            ' The parent must refresh before its TekiyoKeyData and TekiyoKeyMeisaiData are read on
            ' the next lines.
            Me.myParent.RefreshTekiyoKey()
        End If

        Me.m_GuideData_Header = Me.myParent.TekiyoKeyData
        Me.m_GuideData_Meisai = Me.myParent.TekiyoKeyMeisaiData

        ' DefaultView is a single view per DataTable, so the Sort and RowFilter set later in this
        ' class are seen by any other code that uses the same tables' DefaultView.
        Me.m_GuideView_Header = Me.m_GuideData_Header.M_ZaiTekiyoKey.DefaultView
        Me.m_GuideView_Meisai = Me.m_GuideData_Meisai.M_ZaiTekiyoKeyMeisai.DefaultView

        GuideSetting_Header()
        Dim TekiyoNaibuID As Object
        ' MRow is -1 when the key list has no active row; the ID then stays unchanged.
        If Me.shtKeyList.ActivePosition.MRow <> -1 Then
            TekiyoNaibuID = Me.shtKeyList(Me.shtKeyList.ActivePosition.MRow, 1, Me.shtKeyList.ActivePosition.Row).Value

            If IsNumeric(TekiyoNaibuID) Then
                Me.nowTekiyoNaibuID = NInt(TekiyoNaibuID)
            End If
        End If

        GuideSetting_Meisai()
        Me.shtKeyList.Redraw() = True
        Me.shtKeyTekiyo.Redraw() = True
    End Sub

    ''' <summary>
    ''' Moves only the detail sheet's top row. Example: with 10 visible rows, MaxMRows 35 and
    ''' TopLeft 20, a forward page asks for 30, which exceeds 25, so TopLeft is clamped to 25.
    ''' Backward from 5 by 10 is clamped to 0. isRow steps a single row.
    ''' </summary>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        Dim fCnt As Integer
        ' スクロール数をセット（行数 or 画面に表示しているデータ件数）
        fCnt = If(isRow, 1, GridViewCount())

        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw() = False

        With Me.shtKeyTekiyo
            If (IsForward) Then
                ' The clamp keeps the last page full instead of scrolling past the final rows.
                If (.TopLeft.MRow + fCnt) > (.MaxMRows - GridViewCount()) Then
                    .TopLeft = New MPosition(.MaxMRows - GridViewCount(), .TopLeft.Column, 0)
                Else
                    .TopLeft = New MPosition(.TopLeft.MRow + fCnt, .TopLeft.Column, 0)
                End If
            Else
                If (.TopLeft.MRow - fCnt) < 0 Then
                    .TopLeft = New MPosition(0, .TopLeft.Column, 0)
                Else
                    .TopLeft = New MPosition(.TopLeft.MRow - fCnt, .TopLeft.Column, 0)
                End If
            End If
        End With

        ' Numbers follow TopLeft, so they are rewritten after the move.
        NumberReset()
        Me.shtKeyList.Redraw() = True
        Me.shtKeyTekiyo.Redraw() = True
    End Sub

    Public Overrides Function SearchGuide(Code As String) As Boolean
        Dim result As Boolean = False

        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw() = False

        'Ver6.9.1.0
        Me.oldAdditionalFilter = Me.nowAdditionalFilter
        ' Mode 0 matches header codes. Mode 1 tries the visible detail numbers first, then
        ' furigana when enabled. Any other mode returns False.
        Select Case Me.m_KeyTekiyoKbn
            Case 0
                result = SelectHeader_Header(Code)
            Case 1
                ' Only detail searches record the string, so ReBuildGuide repeats only those.
                Me.SearchGuideString = Code

                ' A numeric code is first compared with the two-digit display numbers. If that
                ' fails and furigana search is on, the filter is reset and the same text is tried
                ' as a furigana prefix.
                If IsNumeric(Code) Then
                    result = SelectHeader_Meisai(Code)
                    ' GuideSetting_Meisai without an argument clears the previous furigana filter,
                    ' so the new one is not combined with it.
                    If Not result And Me.m_IsFuriganaSearch Then
                        GuideSetting_Meisai()
                        result = SelectFurigana(Code)
                    End If
                ElseIf Me.m_IsFuriganaSearch Then
                    GuideSetting_Meisai()
                    result = SelectFurigana(Code)
                Else
                    'ありえないはず。
                End If
        End Select

        ' During ReBuildGuide, redraw is left for ReBuildGuide to restore.
        If Me.IsNotReBuildGuide Then
            Me.shtKeyList.Redraw() = True
            Me.shtKeyTekiyo.Redraw() = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' 選択行のヘッダー1行分をゲットします
    ''' </summary>
    Public Function GetSelectRow_Header() As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow
        ' Reads the ID of the active key row and looks it up in the first table of the view's
        ' DataSet, ordered by the view's Sort. It returns the first match, or Nothing when there
        ' is no match.
        Dim TekiyoNaibuID As Integer
        Dim rtnRow As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow = Nothing
        TekiyoNaibuID = NInt(Me.shtKeyList(Me.shtKeyList.ActivePosition.MRow, 1, Me.shtKeyList.ActivePosition.Row).Value)
        Dim DR() As DataRow

        ' Table.Select searches the whole table, so a RowFilter on the header view does not limit
        ' this lookup.
        DR = Me.m_GuideView_Header.DataViewManager.DataSet.Tables(0).Select("KeyTekiyoNaibuID=" & TekiyoNaibuID, Me.m_GuideView_Header.Sort)
        If DR.Length <> 0 Then
            rtnRow = CType(DR(0), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow)
        End If

        Return rtnRow
    End Function

    ''' <summary>
    ''' 選択行の明細1行分をゲットします
    ''' </summary>
    Public Function GetSelectRow_Meisai(ByVal KeyTekiyoNumber As Integer) As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow
        ' Narrows the current detail filter to one key number, reads the first row, then restores
        ' the filter. Example: "KeyTekiyoNaibuID=3" becomes "KeyTekiyoNaibuID=3 AND
        ' KeyTekiyoNumber=12" for the lookup.
        Dim rtnRow As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow = Nothing

        Dim zRowFilter As String
        zRowFilter = Me.m_GuideView_Meisai.RowFilter()
        Me.m_GuideView_Meisai.RowFilter &= " AND KeyTekiyoNumber=" & KeyTekiyoNumber
        If Me.m_GuideView_Meisai.Count = 0 Then
            rtnRow = Nothing
        Else
            rtnRow = CType(Me.m_GuideView_Meisai(0).Row, ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow)
        End If
        ' Restoring the filter keeps the view matching the rows the sheet was built from, which
        ' SelectFurigana's Count checks and later lookups rely on.
        Me.m_GuideView_Meisai.RowFilter = zRowFilter

        Return rtnRow
    End Function

    ''' <summary>
    ''' Raises UseCount in memory only, on the first row under the selected key with this number.
    ''' UpdateUseCount sends the change to the gateway. The display table is not rebuilt, so the
    ''' shown order is unchanged until the next GuideSetting_Meisai.
    ''' </summary>
    Public Sub IncrementUseCount(ByVal KeyTekiyoNumber As Integer)
        Dim zRowFilter As String
        zRowFilter = Me.m_GuideView_Meisai.RowFilter()
        Dim dr As DataRowView
        Me.m_GuideView_Meisai.RowFilter &= " AND KeyTekiyoNumber=" & KeyTekiyoNumber
        If Me.m_GuideView_Meisai.Count <> 0 Then
            dr = Me.m_GuideView_Meisai(0)
            dr.Item("UseCount") = NInt(dr.Item("UseCount")) + 1
        End If

        Me.m_GuideView_Meisai.RowFilter = zRowFilter
    End Sub

    ''' <summary>
    ''' 選択 - ヘッダー
    ''' </summary>
    Private Function SelectHeader_Header(ByVal code As String) As Boolean
        ' Returns True only when a header code matches exactly. An empty code moves to the first
        ' row and returns False, leaving the details as they are.
        Dim result As Boolean = False

        If Not Object.Equals(code, "") Then
            '-- ヘッダー --
            Dim rowLoop As Integer
            ' A linear scan of column 0 with exact string comparison; the first match wins.
            For rowLoop = 0 To Me.shtKeyList.MaxMRows - 1
                If NStr(Me.shtKeyList(rowLoop, 0, 0).Value) = code Then
                    '見つかれば選択
                    Me.shtKeyList.ActivePosition = New MPosition(rowLoop, 0, 0)
                    ' Scrolls so that the matched key is the top row.
                    Me.shtKeyList.TopLeft = New MPosition(rowLoop, 0, 0)

                    Dim TekiyoNaibuID As Object
                    TekiyoNaibuID = Me.shtKeyList(rowLoop, 1, 0).Value

                    If (IsNumeric(TekiyoNaibuID)) Then
                        Me.nowTekiyoNaibuID = NInt(TekiyoNaibuID)
                    End If

                    ' The details are rebuilt with no additional filter for the newly selected
                    ' key.
                    GuideSetting_Meisai()
                    result = True

                    Exit For
                End If
            Next
        Else
            Me.shtKeyList.ActivePosition = New MPosition(0, 0, 0)
            Me.shtKeyList.TopLeft = New MPosition(0, 0, 0)
        End If

        Return result
    End Function

    ''' <summary>
    ''' 選択 - 明細
    ''' </summary>
    Private Function SelectHeader_Meisai(ByVal code As String) As Boolean
        ' Searches only the rows currently visible, in block 0 and then block 1, comparing the
        ' code with the display numbers written by NumberReset. Because those are two-digit
        ' strings, "1" does not match "01".
        Dim result As Boolean = False

        '-- 明細 --
        Dim gridSetCount As Integer
        gridSetCount = GridViewCount()


        Dim colLoop, rowLoop As Integer, rowCount As Integer
        For colLoop = 0 To 1
            Dim RealColumn As Integer
            RealColumn = colLoop * ColCount

            For rowLoop = 0 To Me.shtKeyTekiyo.MaxMRows - 1

                '全行数と現在行+1が一緒もしくは多い場合ループを終了
                If (gridSetCount - 1) < rowLoop Then
                    Exit For
                End If

                ' Visible row indexes are offset by TopLeft to get sheet rows.
                rowCount = Me.shtKeyTekiyo.TopLeft.MRow + rowLoop

                '最大行以上なら
                If Me.shtKeyTekiyo.MaxMRows <= rowCount Then
                    Exit For
                End If

                If NStr(Me.shtKeyTekiyo(rowCount, RealColumn, 0).Value) = code Then
                    Me.shtKeyTekiyo.ActivePosition = New MPosition(rowCount, RealColumn, 0)
                    ' The value at block offset 4 is the row's key number.
                    SelectGuide(Me.shtKeyTekiyo(rowCount, RealColumn + 4, 0).Value)
                    result = True
                    Exit For
                End If
            Next

            '-- ループ終了 --
            If result = True Then
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Filters the details by furigana prefix. No match restores the filter saved in SearchGuide
    ''' and returns False. Exactly one match selects it and returns True. Several matches leave the
    ''' list narrowed and return False.
    ''' </summary>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        Dim result As Boolean = False

        ' Example: the text "ka" for key 3 produces the filter "KeyTekiyoNaibuID=3 AND Furigana
        ' Like'ka%'". EscapeQ is applied to the typed text before it is inserted.
        GuideSetting_Meisai(" AND Furigana Like'" & EscapeQ(FuriganaString, True) & "%'")

        '見つかれば選択
        Select Case Me.m_GuideView_Meisai.Count
            Case 0
                '見つからなければリセット
                GuideSetting_Meisai(Me.oldAdditionalFilter)
            Case 1
                '１件ならそれでＯＫ
                Dim KeyTekiyoNumber As Integer
                KeyTekiyoNumber = NInt(Me.m_GuideView_Meisai.Item(0).Item("KeyTekiyoNumber"))

                Dim colLoop As Integer
                For colLoop = 0 To 1
                    ' Skips the cell lookup when the sheet has no rows.
                    If Me.shtKeyTekiyo.MaxMRows <= 0 Then
                        Exit For
                    End If
                    Dim RealColumn As Integer
                    RealColumn = colLoop * 5 + 4
                    Dim mp As New MPosition(0, RealColumn, 0)

                    ' With a single match, the rebuild places it in row 0 of block 0, so only row
                    ' 0 is checked, in both blocks.
                    If Object.Equals(Me.shtKeyTekiyo(mp).Value, KeyTekiyoNumber) Then
                        Me.shtKeyTekiyo.ActivePosition = mp
                        Me.shtKeyTekiyo.TopLeft = New MPosition(0, 0, 0)
                    End If
                Next
                ' SelectGuide is called with the number from the view even when no cell matched.
                SelectGuide(KeyTekiyoNumber)
                result = True
            Case Else
                '２件以上なら選択状態だけにする
        End Select

        Return result
    End Function

#Region " ガイドのセット "

    ''' <summary>
    ''' キー項目データセット
    ''' </summary>
    Private Sub GuideSetting_Header()

        'キー項目データセットソート順変更
        m_GuideView_Header.Sort = "KeyTekiyoKey"

        ' Unbinding and zeroing the rows before rebinding makes the sheet reload from the
        ' re-sorted view.
        Me.shtKeyList.DataSource = Nothing
        Me.shtKeyList.MaxMRows = 0
        Me.shtKeyList.DataSource = m_GuideView_Header

        '行数の補正
        Dim gridSetCount As Integer
        ' Pads the list to fill the visible area. Example: 4 keys and 12 visible rows add 8 empty
        ' rows. These have no ID, which is why readers check IsNumeric.
        gridSetCount = GridViewCount()
        If Me.shtKeyList.MaxMRows < gridSetCount Then
            Dim addL As Integer = gridSetCount - Me.shtKeyList.MaxMRows
            Me.shtKeyList.MaxMRows += addL
        End If

        'シート初期化
        Me.shtKeyList.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' 摘要データセット
    ''' </summary>
    ''' <param name="additionalFilter">追加するフィルタ</param>
    Private Sub GuideSetting_Meisai(Optional ByVal additionalFilter As String = "")

        '現在設定している追加フィルタを保持しておく
        Me.nowAdditionalFilter = additionalFilter

        '-- 内容クリア --
        Me.m_DispData = m_InitDs.Copy

        'Tekiyoの絞込み方指定
        Me.m_GuideView_Meisai.Sort = ""
        ' Sort is cleared first, so an unknown m_SortKbn leaves the view unsorted rather than
        ' keeping the previous order.
        Select Case m_SortKbn
            Case 0
                'TekiyoNumber順
                Me.m_GuideView_Meisai.Sort = "KeyTekiyoNumber"
            Case 1
                'Furigana順
                Me.m_GuideView_Meisai.Sort = "Furigana,KeyTekiyoNumber"
            Case 2
                'UseCount降順
                Me.m_GuideView_Meisai.Sort = "UseCount DESC,KeyTekiyoNumber"
        End Select

        '摘要データセットでフィルタ指定
        Dim rowFilter As String
        ' The additional filter is appended as-is, so it must start with " AND", as
        ' SelectFurigana's does.
        rowFilter = "KeyTekiyoNaibuID=" & Me.nowTekiyoNaibuID
        If Not Object.Equals(additionalFilter, String.Empty) Then
            rowFilter &= additionalFilter
        End If

        Me.m_GuideView_Meisai.RowFilter = rowFilter

        ' The table gets at least one page of rows, so the sheet always fills its visible area.
        Dim 件数 As Integer = Me.m_GuideView_Meisai.Count
        Dim gridSetCount As Integer

        gridSetCount = GridViewCount()

        If 件数 < gridSetCount Then
            件数 = gridSetCount
        End If

        Dim nowRow As Integer
        ' Layout example: with 10 visible rows and 14 items, the table has 14 rows. Block 0 holds
        ' items 0–13 in rows 0–13. Block 1 starts one page later, holding items 10–13 in rows 0–3,
        ' so items from index 10 on appear in both blocks.
        For nowRow = 0 To 件数 - 1
            Dim dr As DataRow
            dr = Me.m_DispData.Tables("DispTable").NewRow()
            Me.m_DispData.Tables("DispTable").Rows.Add(dr)
        Next

        Dim BaseRow As Integer = 0
        For Each cm As DataRowView In Me.m_GuideView_Meisai
            Dim colNo As Integer
            For colNo = 0 To 1
                '横もーどなら１－２列目 縦モードなら１列目
                Dim RealColumn As Integer
                ' Despite its name, this value is the target row index. It is negative for block 1
                ' until BaseRow reaches a full page.
                RealColumn = (BaseRow - (colNo * gridSetCount))

                If RealColumn >= 0 Then

                    Dim dr As DataRow
                    dr = Me.m_DispData.Tables("DispTable").Rows(RealColumn)

                    dr("Number" & colNo + 1) = ""
                    dr("Name" & colNo + 1) = NStr(cm("Tekiyo"))

                    '消費税区分データを取得
                    Dim ShohizeiKbnData As Object

                    ShohizeiKbnData = cm("KazeiKbn")

                    ' A missing KazeiKbn becomes -1 both for the name lookup and for the stored
                    ' value, so the coloring pass treats it like padding.
                    If ShohizeiKbnData Is DBNull.Value Then
                        ShohizeiKbnData = -1
                    End If

                    Dim ShohizeiKbn As String
                    ' The returned text may hold a tax part and an invoice part separated by a
                    ' tab.
                    ShohizeiKbn = ZaiFwUIUtil.GetGuideShohizeiKbnName(Me.UserContext, Me.myParent.KazeiKbnData, Me.myParent.FwkZeiritsuData, Me.myParent.FwkInputData, Me.seikyuKbnMasterData, NInt(ShohizeiKbnData), NStr(cm("ZeiRituKbn")), NStr(cm("InputKbn")), NStr(cm("SeikyuKbn")), Me.m_KazeiKbnOutputKbn, Nothing)

                    If Not ShohizeiKbn = String.Empty Then
                        Dim SubString() As String = ShohizeiKbn.Split(ControlChars.Tab)
                        dr("SyohizeiKbn" & colNo + 1) = SubString(0)
                        ' Only exactly two parts fill the invoice column; any other count leaves
                        ' it empty.
                        If SubString.Length = 2 Then
                            dr("SeikyuKbn" & colNo + 1) = SubString(1)
                        Else
                            dr("SeikyuKbn" & colNo + 1) = String.Empty
                        End If
                    Else
                        dr("SyohizeiKbn" & colNo + 1) = String.Empty
                        dr("SeikyuKbn" & colNo + 1) = String.Empty
                    End If

                    dr("KeyTekiyoNumber" & colNo + 1) = NInt(cm("KeyTekiyoNumber"))

                    'Ver6.9.9.2
                    dr("KazeiKbn" & colNo + 1) = ShohizeiKbnData

                    ' When no master row has this SeikyuKbn, a new ZaiFwSeikyuKbnData supplies the
                    ' ControlKbn.
                    Dim tmpseikyuKbn As ZaiFwSeikyuKbnData = Me.seikyuKbnMasterData.FirstOrDefault(Function(x) x.SeikyuKbn = NStr(cm("SeikyuKbn")))
                    Dim seikyuKbn As ZaiFwSeikyuKbnData = If(tmpseikyuKbn IsNot Nothing, tmpseikyuKbn, New ZaiFwSeikyuKbnData())
                    dr("SeikyuControlKbn" & colNo + 1) = seikyuKbn.ControlKbn
                End If

            Next
            '縦に次のページ
            BaseRow += 1
        Next

        ' Zeroing the rows before binding forces the sheet to rebuild from the new table.
        Me.shtKeyTekiyo.MaxMRows = 0
        Me.shtKeyTekiyo.DataSource = Me.m_DispData
        Me.shtKeyTekiyo.DataMember = "DispTable"

        ' Numbers must be written after binding, because NumberReset writes into the sheet cells.
        NumberReset()

        'シート初期化
        Me.shtKeyTekiyo.Controller.InitCell()

        ' 請求書区分は表示しない場合
        Dim isNotShowSeikyuKbn As Boolean = Not Not (ZaiFwUIUtil.GetSeikyuKbnDspKbn(Me.myParent.ShiwakeInputBaseDataHolder) = "0")

        ' 課税区分ＯＰや請求書区分使用しない場合はメソッドを抜ける
        If Not ZaiFwUIUtil.IsUseableSeikyuKbnKazeiKbnOption(Me.myParent.ShiwakeInputBaseDataHolder.OptionLicense) AndAlso isNotShowSeikyuKbn Then Exit Sub

        '消費税／課税区分ごとに色を設定する
        If Me.m_KazeiKbnOutputKbn.Equals("1") Then
            ' For each block k, the tax cell is at column (k+1)*5-3 and the invoice cell at
            ' (k+1)*5-2. Example: k=1 gives columns 7 and 8. Every table row is colored, not just
            ' the visible ones.
            For k As Integer = 0 To 1
                For i As Integer = 0 To Me.m_DispData.Tables.Item("DispTable").Rows.Count - 1

                    ' Padding rows read the -1 default and fall to Case Else.
                    Dim kazeiKbn As Integer = NInt(Me.m_DispData.Tables.Item("DispTable").Rows(i).Item("KazeiKbn" + (k + 1).ToString))

                    '消費税／課税区分に応じて色を設定
                    Select Case kazeiKbn
                        ' Each range of eight values shares one color read in InitializeGuide.
                        Case 40, 41, 42, 43, 44, 45, 46, 47
                            Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn40Color
                            If isChangeColor Then
                                Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).ForeColor = Color.Black
                            End If
                        Case 50, 51, 52, 53, 54, 55, 56, 57
                            Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn50Color
                            If isChangeColor Then
                                Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).ForeColor = Color.Black
                            End If
                        Case 60, 61, 62, 63, 64, 65, 66, 67
                            Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).BackColor = Me.m_ShohizeiKazeiKbn60Color
                            If isChangeColor Then
                                Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).ForeColor = Color.Black
                            End If
                        ' Before ChangeColor runs, cells outside the ranges are reset to white,
                        ' which clears colors left by an earlier rebind. Afterwards they keep the
                        ' template color.
                        Case Else
                            If Not isChangeColor Then
                                Dim c As Color = Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).BackColor
                                If Not c.Equals(Color.White) Then
                                    Me.shtKeyTekiyo(i, (k + 1) * 5 - 3, 0).BackColor = Color.White
                                End If
                            End If
                    End Select

                    ' Invoice coloring sits inside the tax-output check, so it happens only when
                    ' m_KazeiKbnOutputKbn is "1".
                    If Not isNotShowSeikyuKbn Then
                        ' 請求書区分の総合マスタの設定に応じて背景色を設定
                        ' デフォルト系色
                        Dim defColor As Color = Nothing

                        ' 請求書のコントロール区分より判断
                        Dim seikyuKbn As String = NStr(Me.m_DispData.Tables.Item("DispTable").Rows(i).Item("SeikyuControlKbn" + (k + 1).ToString))
                        If seikyuKbn = "1" Then
                            defColor = Color.FromArgb(-256)
                        ElseIf seikyuKbn = "2" Then
                            defColor = Color.FromArgb(-29696)
                        ElseIf seikyuKbn = "3" Then
                            defColor = Color.FromArgb(-6632142)
                        End If

                        ' Control values other than "1", "2" and "3" assign Nothing, which is the
                        ' default Color value.
                        Me.shtKeyTekiyo(i, (k + 1) * 5 - 2, 0).BackColor = defColor
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>ガイドの表示行数を返します。</summary>
    Private Function GridViewCount() As Integer
        ' Both sheets use this count, taken from the key list's height divided by its first row's
        ' height with integer division. Example: height 300 and row height 24 give 12.
        Return (Me.shtKeyList.Height \ Me.shtKeyList.Template.Cells.GetRowHeight(0))
    End Function

    ''' <summary>
    ''' ヘッダーの表示順に応じて番号設定を行います。
    ''' </summary>
    Private Sub NumberReset()
        ' Numbers the visible rows of both blocks with one counter. Example: 10 visible rows with
        ' TopLeft 5 give rows 5–14 the numbers "01"–"10" in block 0 and "11"–"20" in block 1. Rows
        ' outside the visible area keep their old values.
        Dim gridSetCount As Integer
        gridSetCount = GridViewCount()

        Dim nowLoopNo As Integer = 1
        For colLoop As Integer = 0 To 1
            Dim RealColumn As Integer
            RealColumn = colLoop * ColCount

            For rowLoop As Integer = 0 To Me.shtKeyTekiyo.MaxMRows - 1

                '全行数と現在行+1が一緒もしくは多い場合ループを終了
                If (gridSetCount - 1) < rowLoop Then
                    Exit For
                End If

                Dim nowRowLoop As Integer
                nowRowLoop = Me.shtKeyTekiyo.TopLeft.MRow + rowLoop

                '最大行以上なら
                If Me.shtKeyTekiyo.MaxMRows <= nowRowLoop Then
                    Exit For
                End If

                ' A row whose offset-1 cell is Nothing is treated as empty and gets no number.
                If Not (Object.Equals(Me.shtKeyTekiyo(nowRowLoop, RealColumn + 1, 0).Value, Nothing)) Then
                    Me.shtKeyTekiyo(nowRowLoop, RealColumn, 0).Value = Format(nowLoopNo, "00")
                Else
                    Me.shtKeyTekiyo(nowRowLoop, RealColumn, 0).Value = Nothing
                End If
                ' The counter also advances for empty rows, so block 1 always starts at one page
                ' plus one, and SelectHeader_Meisai sees the same numbering.
                nowLoopNo += 1
            Next
        Next
    End Sub

#End Region

#Region " データタイプ別のデータ取得関連 "

    ''' <summary>
    ''' ガイド上のデータを更新します。
    ''' </summary>
    Public Overrides Sub GuideDataSetting()
        ' 再描画の制御
        Dim isRedraw As Boolean = Me.shtKeyTekiyo.Redraw
        ' The caller's redraw state is kept, so a call made while redraw is off does not turn it
        ' back on.
        If isRedraw Then
            Me.shtKeyTekiyo.Redraw = False
            Me.shtKeyList.Redraw = False
        End If

        Dim isVisible As Boolean = Me.Visible
        ' A hidden guide is not refreshed; its display stays as it was until the next rebuild.
        If isVisible Then
            ' ヘッダー、明細データを更新
            GuideSetting_Header()
            ' No argument is passed, so any furigana filter is dropped during the refresh.
            GuideSetting_Meisai()
        End If

        ' 再描画の復旧
        If isRedraw Then
            Me.shtKeyTekiyo.Redraw = True
            Me.shtKeyList.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' DB上の各摘要の使用件数をインクリメントする
    ''' </summary>
    ''' <returns>更新件数</returns>
    ''' <remarks>更新に成功した場合１、失敗の場合は０が返ってきます。</remarks>
    Public Function UpdateUseCount() As Integer
        ' Sends the whole detail dataset, including counts raised by IncrementUseCount, to the
        ' gateway.
        Dim GW As New Esm.ZaiFwTekiyoKeyLogicGW
        Return GW.UpdateUseCount(Me.UserContext, Me.m_GuideData_Meisai)
    End Function

#End Region

    ''' <summary>
    ''' IsNotReBuildGuide is set to False first so that ShowGuide and SearchGuide leave redraw off.
    ''' The header position is restored before the search is replayed, and the detail position is
    ''' restored after it, so the saved detail scroll is what remains.
    ''' </summary>
    Public Overrides Sub ReBuildGuide()
        Me.IsNotReBuildGuide = False
        Me.shtKeyList.Redraw() = False
        Me.shtKeyTekiyo.Redraw = False
        Me.ShowGuide()

        Me.SetSheetPosition(Me.shtKeyList, Me.m_keyListPosition)
        If Not Me.SearchGuideString.Equals(String.Empty) Then
            Me.SearchGuide(Me.SearchGuideString)
        End If
        Me.SetSheetPosition(Me.shtKeyTekiyo, Me.m_keyTekiyoPosition)

        ' If both saved flags are True, the detail sheet takes focus last.
        If Me.m_IsFocusKeyList = True Then
            Me.shtKeyList.Focus()
        End If
        If Me.m_IsFocusKeyTekiyo = True Then
            Me.shtKeyTekiyo.Focus()
        End If

        Me.IsNotReBuildGuide = True
        Me.shtKeyList.Redraw = True
        Me.shtKeyTekiyo.Redraw = True
    End Sub

    ''' <summary>
    ''' 指定の色にガイドのデザインを変更します。
    ''' </summary>
    ''' <param name="backColor">背景色</param>
    ''' <param name="foreColor">文字色</param>
    ''' <param name="borderColor">ボーダーカラー</param>
    ''' <remarks>変更対象の色がないものは、背景色と同色を指定する必要があります。</remarks>
    Public Sub ChangeColor(
        ByVal backColor As Color,
        ByVal foreColor As Color,
        ByVal borderColor As Color,
        ByVal labelBackColor As Color
        )
        ' Turns on the black-text and no-white-reset behavior used by the coloring pass in
        ' GuideSetting_Meisai.
        Me.isChangeColor = True

        ' The templates are edited and then assigned back further down, which applies the new
        ' colors and borders to the sheets.
        Dim listTemplate As GrapeCity.Win.ElTabelle.Template = Me.shtKeyList.Template
        Dim tekiyoTemplate As GrapeCity.Win.ElTabelle.Template = Me.shtKeyTekiyo.Template

        listTemplate.Cells.BackColor = backColor
        tekiyoTemplate.Cells.BackColor = backColor
        Me.lblTitle.BackColor = labelBackColor
        Me.lblKey.BackColor = labelBackColor
        Me.txtTekiyoInfo1.BackColor = labelBackColor
        Me.txtTekiyoInfo2.BackColor = labelBackColor

        listTemplate.Cells.ForeColor = foreColor
        tekiyoTemplate.Cells.ForeColor = foreColor
        Me.lblTitle.ForeColor = foreColor
        Me.lblKey.ForeColor = foreColor
        Me.txtTekiyoInfo1.ForeColor = foreColor
        Me.txtTekiyoInfo2.ForeColor = foreColor

        Me.lblTitle.Appearance.BorderColor = borderColor
        Me.lblKey.Appearance.BorderColor = borderColor
        Me.txtTekiyoInfo1.Appearance.BorderColor = borderColor
        Me.txtTekiyoInfo2.Appearance.BorderColor = borderColor

        ' Draws thin top or left border lines in the border color on fixed template cells of each
        ' sheet.
        listTemplate.Cells.Item(0, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Top)
        tekiyoTemplate.Cells.Item(0, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Top)
        tekiyoTemplate.Cells.Item(2, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Top)
        tekiyoTemplate.Cells.Item(3, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Left)
        tekiyoTemplate.Cells.Item(7, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Top)
        tekiyoTemplate.Cells.Item(8, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Left)

        Me.shtKeyList.Template = listTemplate
        Me.shtKeyTekiyo.Template = tekiyoTemplate

        Me.shtKeyList.SingleBorderColor = borderColor
        Me.shtKeyTekiyo.SingleBorderColor = borderColor
        ' The sheets' gray area takes the label back color, not the cell back color.
        Me.shtKeyList.GrayAreaColor = labelBackColor
        Me.shtKeyTekiyo.GrayAreaColor = labelBackColor
    End Sub
End Class
