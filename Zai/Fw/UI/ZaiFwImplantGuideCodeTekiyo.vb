' A picker control that lists fixed description codes and their tax and billing classes in a
' three-group sheet and hands the chosen code to the base guide through SelectGuide.
' InitializeGuide builds an empty display template and loads the code table from myParent.
' GuideSetting then copies the template, filters and sorts the table's DefaultView, and lays the
' rows out across the groups. SearchGuide, PageScroll and double-click all work on that laid-out
' sheet. BackupData captures the search text, filters, position and focus, and ReBuildGuide
' replays them after ShowGuide.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Public Class ZaiFwImplantGuideCodeTekiyo
    Inherits ZaiFwImplantGuideBase

    ''' <summary>
    ''' Code table taken from myParent; GetGuideData replaces it, and SelectHeader and GetSelectRow
    ''' query it directly.
    ''' </summary>
    Private m_GuideData As ZaiTekiyoCodeData
    ''' <summary>
    ''' The DefaultView of the code table itself, so the Sort and RowFilter that GuideSetting sets
    ''' on it stay on the shared table view.
    ''' </summary>
    Private m_GuideView As DataView
    ''' <summary>
    ''' Rebuilt from a copy of m_InitDs on every GuideSetting call and bound to the sheet as its
    ''' data source.
    ''' </summary>
    Private m_DispData As DataSet

    ''' <summary>
    ''' Empty display schema with three groups of six columns, built once in InitializeGuide and
    ''' never filled itself.
    ''' </summary>
    Private m_InitDs As DataSet

    ''' <summary>
    ''' Filter last passed to GuideSetting; an empty string means the full list is shown.
    ''' </summary>
    Private nowAdditionalFilter As String

    ''' <summary>
    ''' Filter saved by SearchGuide before a search, so SelectFurigana can put it back when nothing
    ''' matches.
    ''' </summary>
    Private oldAdditionalFilter As String

    ' 振り仮名検索を行うか否か
    Private m_IsFuriganaSearch As Boolean = False

    ' 課税区分出力区分 (課税区分出力オプションが有りの場合は1、無しの場合は0)
    Private m_KazeiKbnOutputKbn As String = "0"

    ''' <summary>
    ''' Background colours for tax classes 40–47, 50–57 and 60–67, read in InitializeGuide and used
    ''' only when tax-class output is on.
    ''' </summary>
    Private m_ShohizeiKazeiKbn40Color As Color
    Private m_ShohizeiKazeiKbn50Color As Color
    Private m_ShohizeiKazeiKbn60Color As Color
    'ショートカットキー(Ctrl+E)実行時にtureとする
    Private isChangeColor As Boolean

    '請求区分マスタ情報
    Private seikyuKbnMasterData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>
    ''' Sheet columns per display group; a clicked or searched column index is rounded down to a
    ''' multiple of this to reach the group's ID cell.
    ''' </summary>
    Private Const ColCount As Integer = 4

    ''' <summary>
    ''' Position and focus restored through BackupData and applied only by ReBuildGuide.
    ''' </summary>
    Private m_shtPosition As SheetPositionStatus

    Private m_IsFocus As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " コード摘要一覧 プロパティ "
    ''' <summary>
    ''' コード摘要データを保持する。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ガイド内のデータセットを取得または設定します。"), _
    Category("Jalnorex")> _
    Public Property GuideData() As ZaiTekiyoCodeData
        Get
            Return m_GuideData
        End Get
        Set(ByVal Value As ZaiTekiyoCodeData)
            m_GuideData = Value
        End Set
    End Property

    ''' <summary>
    ''' 振り仮名検索を行うかどうか取得・設定する。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("振り仮名絞込みの使用有無を設定・取得する。"), _
    Category("Jalnorex"), _
    DefaultValue(False)> _
    Public Property IsFuriganaSerch() As Boolean
        Get
            Return m_IsFuriganaSearch
        End Get

        Set(ByVal value As Boolean)
            m_IsFuriganaSearch = value
        End Set
    End Property

#End Region

#Region " ガイド用保存データ "

    ''' <summary>
    ''' ガイドの状態
    ''' </summary>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private Structure CodeTekiyoState
        Dim SearchGuideString As String
        Dim ShtPosition As SheetPositionStatus
        Dim IsFocus As Boolean
        Dim nowAdditionalFilter As String
        Dim oldAdditionalFilter As String
    End Structure

    ''' <summary>
    ''' ガイドの状態を保存する構造体
    ''' </summary>
    ''' <value>CodeTekiyoState</value>
    ''' <returns>CodeTekiyoState</returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            ' Captures the live sheet position and focus, so the snapshot reflects the screen at
            ' the moment it is read.
            Dim sd As CodeTekiyoState = New CodeTekiyoState()
            sd.SearchGuideString = Me.SearchGuideString
            sd.ShtPosition = Me.GetSheetPosition(Me.shtKoteiTekiyo)
            sd.IsFocus = Me.shtKoteiTekiyo.Focused
            sd.nowAdditionalFilter = Me.nowAdditionalFilter
            sd.oldAdditionalFilter = Me.oldAdditionalFilter
            Return sd
        End Get

        Set(ByVal value As Object)
            ' The setter only stores values; nothing moves on screen until ReBuildGuide uses them.
            ' A value that is not a CodeTekiyoState makes CType throw.
            Dim sd As CodeTekiyoState = CType(value, CodeTekiyoState)
            Me.SearchGuideString = sd.SearchGuideString
            Me.m_shtPosition = sd.ShtPosition
            Me.m_IsFocus = sd.IsFocus
            Me.nowAdditionalFilter = sd.nowAdditionalFilter
            Me.oldAdditionalFilter = sd.oldAdditionalFilter
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Clearing the target on leave makes a later double-click do nothing until the base class sets
    ''' a target again.
    ''' </summary>
    Private Sub ZaiFwImplantGuideCodeTekiyo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        MyBase.TargetControl = Nothing
    End Sub

    ''' <summary>
    ''' シートのダブルクリックイベント内で選択処理を行う。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKoteiTekiyo_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) _
        Handles shtKoteiTekiyo.CellDoubleClick

        ' With no target control, a selection has nowhere to go, so the click is ignored.
        If Me.TargetControl Is Nothing Then Return

        'クリックされた位置
        Dim x As Integer = (e.Position.Column \ ColCount) * ColCount

        ' Reads the ID cell of the clicked group, e.g. a click in column 6 gives (6 \ 4) * 4 = 4,
        ' the start of the second group, in the same multi-row and row.
        Dim strGuideViewTekiyoID As Object = Me.shtKoteiTekiyo(e.Position.MRow, x, e.Position.Row).Value

        If Not (strGuideViewTekiyoID Is Nothing) Then
            Me.SelectGuide(NStr(strGuideViewTekiyoID))
        End If
    End Sub

#Region "ガイドの初期処理"

    ''' <summary>
    ''' ガイドの情報を生成する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub InitializeGuide()
        ' Base initialisation runs first, since the option check, UserContext and the data load
        ' below all read state it sets up.
        MyBase.InitializeGuide()

        '画面表示用データセット生成
        m_InitDs = New DataSet()
        ' Groups are numbered 1 to ColCount - 1, i.e. 1 to 3, which matches the j + 1 and k
        ' suffixes used in GuideSetting.
        m_InitDs.Tables.Add("DispTable")
        For i As Integer = 1 To ColCount - 1
            m_InitDs.Tables("DispTable").Columns.Add("CodeTekiyoID" & CStr(i), GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Tekiyo" & CStr(i), GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Shohizei" & CStr(i), GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("SeikyuKbn" & CStr(i), GetType(String))

            ' Defaulting to -1 makes padding rows fall into Case Else of the colouring switch, so
            ' they get no tax-class colour.
            m_InitDs.Tables("DispTable").Columns.Add("KazeiKbn" & CStr(i), GetType(Integer)). _
                DefaultValue = -1
            m_InitDs.Tables("DispTable").Columns.Add("SeikyuControlKbn" & CStr(i), GetType(String))
        Next

        ' 課税区分出力オプションが有りの場合は課税区分出力区分を1とする
        If myParent.OptionLicense(UserOptionType.KAZEI_KBN_OUTPUT) = UseOptionValue.YES_OPTION Then
            m_KazeiKbnOutputKbn = "1"
        End If

        'セルの背景色
        m_ShohizeiKazeiKbn40Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.KAZEI_KBN_40)
        m_ShohizeiKazeiKbn50Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.KAZEI_KBN_50)
        m_ShohizeiKazeiKbn60Color = ZaiFwUIUtil.GetZaimuColor(ZaiFwConst.ColorPattern.KAZEI_KBN_60)
        '請求区分マスタ情報を取得
        Dim gw As New ZaiFwSeikyuKbnLogicGW
        ' Billing-class master data is loaded once here and used for every tax-name lookup and
        ' control-class colour in GuideSetting.
        seikyuKbnMasterData = gw.GetSeikyuKbnGenpon(UserContext)

        Me.nowAdditionalFilter = String.Empty
        Me.oldAdditionalFilter = String.Empty

        ' Passing False uses the data myParent already holds, with no refresh from the database.
        GetGuideData(False)
    End Sub

    ''' <summary>
    ''' ガイドのシートに表示するデータを設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ShowGuide()
        ' Redraw stays off during a rebuild; ReBuildGuide clears IsNotReBuildGuide so that only
        ' its own last step turns painting back on.
        Me.shtKoteiTekiyo.Redraw = False
        MyBase.ShowGuide()

        GuideSetting()


        If IsNotReBuildGuide Then
            Me.shtKoteiTekiyo.Redraw = True
        End If

        ' Marks this guide as the active one on the parent.
        myParent.CurrentImplantGuide = Me
    End Sub

    ''' <summary>
    ''' Unlike the initial load, this path asks myParent to refresh the code data before showing it.
    ''' </summary>
    Public Overrides Sub GetDBtoGuideData()
        GetGuideData(True)
    End Sub

    ''' <summary>
    ''' ガイドのデータを取得する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetGuideData(isRead As Boolean)
        If Me.DesignMode Then Return

        Me.shtKoteiTekiyo.Redraw = False
        If isRead = True Then
            ' After the refresh, myParent.TekiyoCodeData is read again below, so the new data is
            ' picked up.
            myParent.RefreshTekiyoCode()
        End If

        m_GuideData = myParent.TekiyoCodeData
        ' AcceptChanges discards the row-state history of the shared data, so pending edits become
        ' unchanged rows.
        m_GuideData.AcceptChanges()
        m_GuideView = m_GuideData.M_ZaiTekiyoCode.DefaultView

        Me.GuideSetting()

        Me.shtKoteiTekiyo.Redraw = True
    End Sub

    ''' <summary>
    ''' ページスクロール
    ''' </summary>
    ''' <param name="IsForward">flase:前ページ / true:次ページ</param>
    ''' <remarks></remarks>
    Public Overrides Sub PageScroll(IsForward As Boolean, Optional isRow As Boolean = False)
        ' Moves by one row when isRow is set, otherwise by one screenful.
        Dim Cnt As Integer = If(isRow, 1, GridViewCount())
        Me.shtKoteiTekiyo.Redraw = False

        If IsForward Then
            Dim TargetAllocationRow As MPosition = Me.shtKoteiTekiyo.TopLeft
            ' Forward moves stop at the last full page, e.g. MaxMRows 50, 10 visible rows, top 35,
            ' a page move gives 45 > 40, so the top becomes 40.
            If TargetAllocationRow.MRow + Cnt > Me.shtKoteiTekiyo.MaxMRows - GridViewCount() Then
                Me.shtKoteiTekiyo.TopLeft = New MPosition(shtKoteiTekiyo.MaxMRows - GridViewCount(), Me.shtKoteiTekiyo.TopLeft.Column, 0)
            Else
                Me.shtKoteiTekiyo.TopLeft = New MPosition(shtKoteiTekiyo.TopLeft.MRow + Cnt, Me.shtKoteiTekiyo.TopLeft.Column, 0)
            End If
        Else
            ' Backward moves clamp at the first row instead of going negative.
            If Me.shtKoteiTekiyo.TopLeft.MRow - Cnt < 0 Then
                Me.shtKoteiTekiyo.TopLeft = New MPosition(0, Me.shtKoteiTekiyo.TopLeft.Column, 0)
            Else
                Me.shtKoteiTekiyo.TopLeft = New MPosition(Me.shtKoteiTekiyo.TopLeft.MRow - Cnt, Me.shtKoteiTekiyo.TopLeft.Column, 0)
            End If
        End If

        Me.shtKoteiTekiyo.Redraw = True
    End Sub

    ''' <summary>
    ''' 補助科目の検索処理
    ''' </summary>
    ''' <param name="Code">補助科目コード</param>
    ''' <returns>選択処理の成否[true...UIへの転記実施/false...UIへの転記なし]</returns>
    ''' <remarks></remarks>
    Public Overrides Function SearchGuide(ByVal Code As String) As Boolean
        ' Stored so that ReBuildGuide can replay the search.
        SearchGuideString = Code
        Dim found As Boolean = False
        Me.shtKoteiTekiyo.Redraw = False

        'フィルタ条件を保持しておき、検索失敗時は元に戻す
        Me.oldAdditionalFilter = Me.nowAdditionalFilter
        ' Clears any furigana filter, so the lookup below starts from the full list.
        Me.GuideSetting()

        '英数字の場合（補助科目コードの場合）
        If IsNumeric(Code) Then
            found = Me.SelectHeader(Code)
            If found = False Then
                If m_IsFuriganaSearch Then
                    found = Me.SelectFurigana(Code)
                End If
            End If
        Else
            If m_IsFuriganaSearch Then
                '全角・半角の判定およびふりがなへの検索
                found = Me.SelectFurigana(Code)
            End If
        End If

        If IsNotReBuildGuide Then
            Me.shtKoteiTekiyo.Redraw = True
        End If

        Return found
    End Function

    Public Function GetSelectRow(ByVal CodeTekiyoID As String) As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow
        ' EscapeQ wraps the ID before it goes into the Select expression; the first match is
        ' returned, or Nothing when there is none.
        Dim rows() As DataRow = Me.m_GuideData.M_ZaiTekiyoCode.Select("CodeTekiyoID= '" & Strings.EscapeQ(CodeTekiyoID, False) & "'")
        If rows.Length = 0 Then
            Return Nothing
        End If
        Return CType(rows(0), ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow)
    End Function

    ''' <summary>
    ''' 現在表示してるシートに行数を算出する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GridViewCount() As Integer
        ' Visible row count is the sheet height divided by the first template row's height, e.g.
        ' 300 \ 20 = 15; fractional rows are dropped.
        Return Me.shtKoteiTekiyo.Height \ shtKoteiTekiyo.Template.Cells.GetRowHeight(0)
    End Function

#End Region

#Region " ガイドの表示処理 "

    ''' <summary>
    ''' ガイドを設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GuideSetting(Optional ByVal additionalFilter As String = "")

        ' Records the filter before it is applied, so SearchGuide can save it as the old filter.
        Me.nowAdditionalFilter = additionalFilter

        'データの生成
        m_DispData = m_InitDs.Copy()

        'データセットの生成
        Dim dv As DataView = m_GuideView
        Dim ColumnCount As Integer
        Dim MColCount As Integer = GridViewCount()
        Dim changeBackColor As Boolean

        ' The sort is set on the shared view, so the layout below follows code order.
        dv.Sort = "CodeTekiyoID"

        'source編集
        Dim dv_sort As String = ""

        '絞り込みを行う場合と行わない場合を区別する。
        If Not Object.Equals(additionalFilter, String.Empty) Then
            dv_sort &= additionalFilter
        End If
        dv.RowFilter = dv_sort

        ' Pads the table to at least one screenful, so a short or empty list still fills the
        ' visible rows with blank entries.
        Dim RowCount As Integer = dv.Count
        If (RowCount < MColCount) Then
            RowCount = MColCount
        End If
        For i As Integer = 0 To RowCount - 1 Step 1
            Dim row As DataRow = m_DispData.Tables("DispTable").NewRow
            m_DispData.Tables("DispTable").Rows.Add(row)
        Next

        ' Counts data rows. Group j + 1 shows the same list shifted up by j screenfuls: with 10
        ' visible rows, item 15 goes to group 1 row 15 and group 2 row 5, and group 3 skips it
        ' because 15 - 20 is negative.
        ColumnCount = 0
        '行の追加
        For Each dr As DataRowView In dv
            '型をリシェイプ
            For j As Integer = 0 To 2 Step 1
                Dim rowIndex As Integer = ColumnCount - (j * MColCount)
                If rowIndex >= 0 Then
                    Dim row As DataRow = m_DispData.Tables("DispTable").Rows(rowIndex)
                    row("CodeTekiyoID" & CStr(j + 1)) = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(dr("CodeTekiyoID"))
                    row("Tekiyo" & CStr(j + 1)) = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(dr("Tekiyo"))

                    Dim kazeiKbnVal As Object = dr("KazeiKbn")
                    If kazeiKbnVal Is DBNull.Value Then
                        ' A missing tax class is stored as -1, the same value as padding rows.
                        kazeiKbnVal = -1
                    End If
                    '課税区分名
                    Dim shohizeiName As String = ZaiFwUIUtil.GetGuideShohizeiKbnName(UserContext, _
                                                                                 myParent.KazeiKbnData, _
                                                                                 myParent.FwkZeiritsuData, _
                                                                                 myParent.FwkInputData, _
                                                                                 seikyuKbnMasterData, _
                                                                                 NInt(kazeiKbnVal), _
                                                                                 NStr(dr("ZeiRituKbn")), _
                                                                                 NStr(dr("InputKbn")), _
                                                                                 NStr(dr("SeikyuKbn")), _
                                                                                 m_KazeiKbnOutputKbn, Nothing)
                    If shohizeiName <> String.Empty Then
                        ' The returned name may carry a tab; the text before it is the tax name
                        ' and the text after it is the billing class. Without a tab, the billing
                        ' class is left blank.
                        Dim shohizeiSeikyuKbnSplit() As String = shohizeiName.Split(vbTab.ToCharArray())
                        row("Shohizei" & CStr(j + 1)) = shohizeiSeikyuKbnSplit(0)
                        If shohizeiSeikyuKbnSplit.Length = 2 Then
                            row("SeikyuKbn" & CStr(j + 1)) = shohizeiSeikyuKbnSplit(1)
                        Else
                            row("SeikyuKbn" & CStr(j + 1)) = String.Empty
                        End If
                    Else
                        row("Shohizei" & CStr(j + 1)) = String.Empty
                        row("SeikyuKbn" & CStr(j + 1)) = String.Empty
                    End If


                    row("KazeiKbn" & CStr(j + 1)) = kazeiKbnVal

                    ' 請求区分マスタを基に取得
                    ''請求区分から請求区分マスタ情報を取得する（１件しかないはず）
                    Dim foundPattern As ZaiFwSeikyuKbnData = seikyuKbnMasterData.FirstOrDefault(Function(p) p.SeikyuKbn = NStr(dr("SeikyuKbn")))
                    ' If no master row matches, a fresh instance's ControlKbn is used.
                    Dim targetPattern As ZaiFwSeikyuKbnData = If(foundPattern, New ZaiFwSeikyuKbnData())
                    row("SeikyuControlKbn" & CStr(j + 1)) = targetPattern.ControlKbn
                End If
            Next
            ColumnCount += 1
        Next

        'シートにデータを設定
        Me.shtKoteiTekiyo.MaxMRows = 0

        Me.shtKoteiTekiyo.DataSource = m_DispData
        Me.shtKoteiTekiyo.DataMember = "DispTable"

        shtKoteiTekiyo.Controller.InitCell()

        ' Billing-class colours below apply only when the journal colour setting is "0".
        changeBackColor = (myParent.ShiwakeInputBaseDataHolder.ShiwakeColor <> "0")

        ' All cell colouring, including the billing-class colours, runs only when the tax-class
        ' output option is on.
        If m_KazeiKbnOutputKbn.Equals("1") Then
            For i As Integer = 0 To m_DispData.Tables("DispTable").Rows.Count - 1 Step 1
                For k As Integer = 1 To 3 Step 1
                    Select Case Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(m_DispData.Tables("DispTable").Rows(i)("KazeiKbn" & CStr(k)))
                        Case 40, 41, 42, 43, 44, 45, 46, 47
                            '課税区分40～47の背景色は水色
                            shtKoteiTekiyo(i, k * ColCount - 2, 0).BackColor = m_ShohizeiKazeiKbn40Color
                            If isChangeColor Then
                                shtKoteiTekiyo(i, k * ColCount - 2, 0).ForeColor = Color.Black
                            End If

                        Case 50, 51, 52, 53, 54, 55, 56, 57
                            shtKoteiTekiyo(i, k * ColCount - 2, 0).BackColor = m_ShohizeiKazeiKbn50Color
                            If isChangeColor Then
                                shtKoteiTekiyo(i, k * ColCount - 2, 0).ForeColor = Color.Black
                            End If

                        Case 60, 61, 62, 63, 64, 65, 66, 67
                            shtKoteiTekiyo(i, k * ColCount - 2, 0).BackColor = m_ShohizeiKazeiKbn60Color
                            If isChangeColor Then
                                shtKoteiTekiyo(i, k * ColCount - 2, 0).ForeColor = Color.Black
                            End If

                        Case Else
                            ' After ChangeColor, Case Else keeps the template colour instead of
                            ' resetting the cell to white.
                            If isChangeColor = False Then
                                Dim oldColor As Color = shtKoteiTekiyo(i, k * ColCount - 2, 0).BackColor
                                If oldColor.Equals(Color.White) = False Then
                                    shtKoteiTekiyo(i, k * ColCount - 2, 0).BackColor = Color.White
                                End If
                            End If
                    End Select
                    'シートの仕訳背景色指定値が0なら請求区分の色を設定
                    If changeBackColor = False Then
                        ' Control classes other than "1", "2" or "3" leave this as the default
                        ' Color value.
                        Dim targetKbnColor As Color = Nothing

                        Dim controlKbn As String = NStr(m_DispData.Tables("DispTable").Rows(i)("SeikyuControlKbn" & CStr(k)))
                        If controlKbn = "1" Then
                            targetKbnColor = Color.FromArgb(-256)
                        ElseIf controlKbn = "2" Then
                            targetKbnColor = Color.FromArgb(-29696)
                        ElseIf controlKbn = "3" Then
                            targetKbnColor = Color.FromArgb(-6632142)
                        End If
                        ' Offset 3 inside group k, e.g. column 7 for group 2.
                        shtKoteiTekiyo(i, k * ColCount - 1, 0).BackColor = targetKbnColor
                    End If
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' ふりがな検索処理
    ''' 行き着いてしまったため大変いやな実装だわ
    ''' </summary>
    ''' <param name="FuriganaString">ふりがな文字列</param>
    ''' <returns>選択処理の成否[true...UIへの転記実施/false...UIへの転記なし]</returns>
    ''' <remarks></remarks>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        Dim result As Boolean = False
        Dim codeTekiyoId As String

        'ふりがなで検索する
        Me.GuideSetting(" Furigana Like'" & Strings.EscapeQ(FuriganaString, True) & "*'")

        ' Zero matches restores the old filter; exactly one match is selected; with two or more,
        ' the filtered list stays on screen and False is returned.
        Select Case m_GuideView.Count
            Case 0
                'データが存在しない場合
                Me.GuideSetting(Me.oldAdditionalFilter)
            Case 1
                codeTekiyoId = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(m_GuideView(0).Item("CodeTekiyoID"))
                ' Only the top row is scanned for the code, because the single match is laid out
                ' at row 0.
                If shtKoteiTekiyo.MaxMRows > 0 Then
                    For i As Integer = 0 To 2 Step 1
                        Dim columnIndex As Integer = i * 2
                        Dim position As New MPosition(0, columnIndex, 0)
                        If Object.Equals(shtKoteiTekiyo(position).Value, codeTekiyoId) Then
                            shtKoteiTekiyo.ActivePosition = position
                            shtKoteiTekiyo.TopLeft = New MPosition(0, 0, 0)
                        End If
                    Next
                End If
                ' The code is selected even when no sheet cell was made active.
                SelectGuide(codeTekiyoId)

                result = True
        End Select

        Return result
    End Function

    ''' <summary>
    ''' ガイドデータを設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub GuideDataSetting()
        ' Keeps the caller's redraw state, so calling this during a rebuild does not turn painting
        ' on early.
        Dim isRedraw As Boolean = Me.shtKoteiTekiyo.Redraw
        If isRedraw Then
            Me.shtKoteiTekiyo.Redraw = False
        End If

        Dim isVisible As Boolean = MyBase.Visible
        ' A hidden guide is not rebuilt; its data is refreshed at the next ShowGuide.
        If isVisible Then
            Me.GuideSetting()
        End If

        If isRedraw Then
            Me.shtKoteiTekiyo.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' ガイド再構築
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ReBuildGuide()
        ' While this is False, ShowGuide and SearchGuide leave Redraw off, so the replay steps
        ' below do not flicker.
        Me.IsNotReBuildGuide = False
        Me.shtKoteiTekiyo.Redraw = False

        'コントロールのリセットが必要な項目等
        Me.ShowGuide()
        ' The saved search runs again first, because it can change the filter and the active cell
        ' before the saved position is restored.
        If Not Me.SearchGuideString.Equals(String.Empty) Then
            Me.SearchGuide(Me.SearchGuideString)
        End If
        Me.SetSheetPosition(Me.shtKoteiTekiyo, m_shtPosition)
        If m_IsFocus Then
            Me.shtKoteiTekiyo.Focus()
        End If

        Me.IsNotReBuildGuide = True
        Me.shtKoteiTekiyo.Redraw = True
    End Sub

    ''' <summary>
    ''' データセットから一致する行を選択する。
    ''' </summary>
    ''' <param name="Code">コード</param>
    ''' <returns>選択処理の成否[true...UIへの転記実施/false...UIへの転記なし]</returns>
    ''' <remarks></remarks>
    Private Function SelectHeader(ByVal Code As String) As Boolean
        Dim result As Boolean = False

        ' The check is made against the data, not the sheet; if the code exists, it is selected
        ' and True is returned even when the loop below finds no matching cell.
        Dim rows() As DataRow = Me.m_GuideData.M_ZaiTekiyoCode.Select("CodeTekiyoID='" & Framework.Library.Strings.EscapeQ(Code, False) & "'")

        If rows.Length > 0 Then
            Dim isFlg As Boolean = False
            Dim codeTekiyoId As String
            ' Scans each row's three group ID cells (columns 0, 4, 8) and activates the first
            ' match; a code shifted into later groups is found at its first-group row first.
            For i As Integer = 0 To Me.shtKoteiTekiyo.MaxMRows - 1
                '番号から位置を逆算
                For column As Integer = 0 To 2
                    Dim columnIndex As Integer = column * ColCount
                    codeTekiyoId = Framework.Library.NullReplace.NStr(shtKoteiTekiyo(i, columnIndex, 0).Value)
                    '行を取得する
                    If codeTekiyoId = Code Then
                        Me.shtKoteiTekiyo.ActivePosition = New MPosition(i, columnIndex, 0)
                        isFlg = True
                        Exit For
                    End If
                Next

                If isFlg Then
                    Exit For
                End If
            Next

            SelectGuide(Code)
            result = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' 色の変更をする
    ''' </summary>
    ''' <param name="backColor">背景色</param>
    ''' <param name="foreColor">前景色</param>
    ''' <param name="borderColor">境界色</param>
    ''' <param name="labelBackColor">ラベル背景色</param>
    ''' <remarks></remarks>
    Public Sub ChangeColor(ByVal backColor As Color, ByVal foreColor As Color, ByVal borderColor As Color, ByVal labelBackColor As Color)
        '色の設定メソッドはctrl+Eの実行時にしか発生しない
        isChangeColor = True

        'シートの色等を変更
        Dim tmp As GrapeCity.Win.ElTabelle.Template = shtKoteiTekiyo.Template
        tmp.Cells.BackColor = backColor
        lblTitle.BackColor = labelBackColor
        tmp.Cells.ForeColor = foreColor
        lblTitle.ForeColor = foreColor

        '境界色を変更
        lblTitle.Appearance.BorderColor = borderColor

        ' Borders are redrawn on the same template rows with the new colour.
        tmp.Cells(0, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Top)
        tmp.Cells(2, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Top)
        tmp.Cells(3, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Bottom)

        tmp.Cells(6, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Top)
        tmp.Cells(7, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Bottom)

        tmp.Cells(10, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Top)
        tmp.Cells(11, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Bottom)

        shtKoteiTekiyo.Template = tmp

        shtKoteiTekiyo.SingleBorderColor = borderColor

        'ガイドの背景色の設定
        Me.shtKoteiTekiyo.GrayAreaColor = labelBackColor
    End Sub
#End Region

End Class
