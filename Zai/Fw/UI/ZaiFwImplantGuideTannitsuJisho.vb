' Shows a pickable list of journal dictionary entries in the upper sheet (shtShiwakeJisho) and, in
' the lower sheet (shtShiwakeJishoMeisai), the detail lines of whichever entry is active. Header
' data is copied from the parent's dictionary data into m_GuideData, whose DefaultView is
' re-sorted and re-filtered by kana-row labels, by code or furigana search, and by an account
' selection that keeps only entries whose detail lines all match. Each change of the header view
' ends with GuideSetting_Meisai, which narrows the detail view to the active header row's JishoID.
' BackupData saves the filters, kana choice, account selection, sheet positions and focus, and
' ReBuildGuide replays them in order. While IsNotReBuildGuide is False, the intermediate steps
' leave Redraw off so only the final state is painted.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiFwImplantGuideTannitsuJisho
    Inherits ZaiFwImplantGuideBase

    ''' <summary>エントリースタイル区分</summary>
    Private Const EntryStyleKbn As Integer = 0
    ''' <summary>
    ''' Parent's unfiltered dictionary data, kept only by reference; SelectJishoData imports rows
    ''' from it back into the working copy.
    ''' </summary>
    Private BaseData As Data.ZaiShiwakeJishoData = New Data.ZaiShiwakeJishoData
    ''' <summary>
    ''' Working copy of BaseData that the header sheet is bound to; SelectJishoData clears and
    ''' refills it, so BaseData itself is left untouched.
    ''' </summary>
    Private m_GuideData As Data.ZaiShiwakeJishoData = New Data.ZaiShiwakeJishoData
    Private m_GuideDataMeisai As Data.VZaiShiwakeJishoMeisaiData = New Data.VZaiShiwakeJishoMeisaiData
    Private m_GuideView As DataView
    Private m_GuideViewMeisai As DataView
    ''' <summary>
    ''' Row filter currently applied to the header view; SearchGuide moves it to oldAdditionalFilter
    ''' so a failed furigana search can put it back.
    ''' </summary>
    Private nowAdditionalFilter As String
    Private oldAdditionalFilter As String
    ''' <summary>
    ''' Set when a search fell back to the nearest higher numeric code instead of an exact code;
    ''' SearchGuide then reports no match even though the cursor moved.
    ''' </summary>
    Private m_CodeHeaderUmuFlg As Boolean
    ''' <summary>
    ''' Index of the highlighted kana label: 0 for all, 1 to 11 in the order used by Label_Click and
    ''' LabelReSelect.
    ''' </summary>
    Private m_selectKana As Integer

    ''' <summary>
    ''' When False, ReBuildGuide skips replaying the saved search text; ReBuildGuide sets it back to
    ''' True every time it runs.
    ''' </summary>
    Private m_IsNotModified As Boolean = True
    ''' <summary>
    ''' These three IDs hold the last SelectJishoData arguments, with -1 meaning no selection, so
    ''' ReBuildGuide can repeat the filter.
    ''' </summary>
    Private m_SelectJishoDataKamokuNaibuID As Integer
    Private m_SelectJishoDataHojoNaibuID As Integer
    Private m_SelectJishoDataBumonNaibuID As Integer

    ''' <summary>
    ''' Set once ChangeColor has run, after which SetLabelColor uses changeBackColor for both the
    ''' normal and the highlighted label.
    ''' </summary>
    Private isChangeColor As Boolean = False
    Private changeBackColor As System.Drawing.Color
    ''' <summary>
    ''' Positions and focus flags restored by the BackupData setter; they are applied only at the
    ''' end of ReBuildGuide, after the data has been rebound.
    ''' </summary>
    Private m_shtJishoPosition As SheetPositionStatus
    Private m_shtJishoMeisaiPosition As SheetPositionStatus
    Private m_IsFocusJisho As Boolean
    Private m_IsFocusJishoMeisai As Boolean

    <Description("仕訳伝票のデータを設定・取得する。")> _
    <Browsable(False)> _
    <Category("Jalnorex")> _
    Public Property GuideData() As Data.ZaiShiwakeJishoData
        Get
            Return m_GuideData
        End Get
        Set(ByVal Value As Data.ZaiShiwakeJishoData)
            m_GuideData = Value
        End Set
    End Property

    <Description("仕訳伝票の明細データを設定・取得する。")> _
    <Browsable(False)> _
    <Category("Jalnorex")> _
    Public Property GuideDataMeisai() As Data.VZaiShiwakeJishoMeisaiData
        Get
            Return m_GuideDataMeisai
        End Get
        Set(ByVal Value As Data.VZaiShiwakeJishoMeisaiData)
            m_GuideDataMeisai = Value
        End Set
    End Property


    Public Property IsNotModified As Boolean
        Get
            Return m_IsNotModified
        End Get
        Set(ByVal value As Boolean)
            m_IsNotModified = value
        End Set
    End Property


    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            ' Positions and focus are read live from the sheets, while the remaining values come
            ' from fields, so the snapshot matches what is on screen.
            Dim State As TannitsuJishoState
            State.SearchGuideString = Me.SearchGuideString
            ' フォーカス情報保存
            State.JishoPosition = GetSheetPosition(shtShiwakeJisho)
            State.JishoMeisaiPosition = GetSheetPosition(shtShiwakeJishoMeisai)
            State.IsFocusJisho = shtShiwakeJisho.Focused
            State.IsFocusJishoMeisai = shtShiwakeJishoMeisai.Focused

            State.nowAdditionalFilter = nowAdditionalFilter
            State.oldAdditionalFilter = oldAdditionalFilter
            State.CodeHeaderUmuFlg = m_CodeHeaderUmuFlg
            State.SelectKana = m_selectKana

            State.SelectJishoDataKamokuNaibuID = m_SelectJishoDataKamokuNaibuID
            State.SelectJishoDataHojoNaibuID = m_SelectJishoDataHojoNaibuID
            State.SelectJishoDataBumonNaibuID = m_SelectJishoDataBumonNaibuID

            Return State
        End Get
        Set(ByVal value As Object)
            ' Only fields are restored here; nothing is redrawn until ReBuildGuide applies them.
            Dim state As TannitsuJishoState = CType(value, TannitsuJishoState)
            Me.SearchGuideString = state.SearchGuideString
            m_shtJishoPosition = state.JishoPosition
            m_shtJishoMeisaiPosition = state.JishoMeisaiPosition
            m_IsFocusJisho = state.IsFocusJisho
            m_IsFocusJishoMeisai = state.IsFocusJishoMeisai

            nowAdditionalFilter = state.nowAdditionalFilter
            oldAdditionalFilter = state.oldAdditionalFilter
            m_CodeHeaderUmuFlg = state.CodeHeaderUmuFlg
            m_selectKana = state.SelectKana

            m_SelectJishoDataKamokuNaibuID = state.SelectJishoDataKamokuNaibuID
            m_SelectJishoDataHojoNaibuID = state.SelectJishoDataHojoNaibuID
            m_SelectJishoDataBumonNaibuID = state.SelectJishoDataBumonNaibuID
        End Set
    End Property

    Public ReadOnly Property SelectJishoDataKamokuNaibuID() As Integer
        Get
            Return m_SelectJishoDataKamokuNaibuID
        End Get
    End Property

    Public ReadOnly Property SelectJishoDataHojoNaibuID() As Integer
        Get
            Return m_SelectJishoDataHojoNaibuID
        End Get
    End Property

    Public ReadOnly Property SelectJishoDataBumonNaibuID() As Integer
        Get
            Return m_SelectJishoDataBumonNaibuID
        End Get
    End Property

#Region "状態用構造体"
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Private Structure TannitsuJishoState
        Dim SearchGuideString As String
        Dim JishoPosition As SheetPositionStatus
        Dim JishoMeisaiPosition As SheetPositionStatus
        Dim IsFocusJisho As Boolean
        Dim IsFocusJishoMeisai As Boolean

        Dim nowAdditionalFilter As String
        Dim oldAdditionalFilter As String
        Dim CodeHeaderUmuFlg As Boolean
        Dim SelectKana As Integer

        Dim SelectJishoDataKamokuNaibuID As Integer
        Dim SelectJishoDataHojoNaibuID As Integer
        Dim SelectJishoDataBumonNaibuID As Integer
    End Structure
#End Region

    Private Sub ZaiFwImplantGuideShiwakezisho_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Skipping this in the designer keeps the label handlers from being attached to a
        ' design-time instance.
        If Me.DesignMode Then Return


        ' All twelve kana labels share Label_Click, which tells them apart by reference.
        AddHandler lblAll.Click, AddressOf Label_Click
        AddHandler lblA.Click, AddressOf Label_Click
        AddHandler lblKa.Click, AddressOf Label_Click
        AddHandler lblSa.Click, AddressOf Label_Click
        AddHandler lblTa.Click, AddressOf Label_Click
        AddHandler lblNa.Click, AddressOf Label_Click
        AddHandler lblHa.Click, AddressOf Label_Click
        AddHandler lblMa.Click, AddressOf Label_Click
        AddHandler lblYa.Click, AddressOf Label_Click
        AddHandler lblRa.Click, AddressOf Label_Click
        AddHandler lblWa.Click, AddressOf Label_Click
        AddHandler lblOther.Click, AddressOf Label_Click


    End Sub

    Private Sub shtShiwakeJisho_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShiwakeJisho.EnteredCell
        '必須な変数がセットされてない場合は、処理を行わない
        If Me.TargetControl Is Nothing Then Return

        ' During a rebuild the details are not refreshed per cell move, because ReBuildGuide calls
        ' GuideSetting_Meisai itself once positions are restored.
        If Me.IsNotReBuildGuide Then
            shtShiwakeJishoMeisai.Redraw = False
            Me.GuideSetting_Meisai()
            shtShiwakeJishoMeisai.Redraw = True
        End If
    End Sub

    Private Sub shtShiwakeJisho_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtShiwakeJisho.CellDoubleClick
        '必須な変数がセットされてない場合は、処理を行わない
        If Me.TargetControl Is Nothing Then Return

        '仕訳辞書コードセルがダブルクリックされた場合だけ処理を行う
        Dim CodeValue As Object = shtShiwakeJisho(e.Position.MRow, 1, e.Position.Row).Value
        If CodeValue IsNot Nothing AndAlso Not CodeValue.Equals(String.Empty) Then
            Me.SelectGuide(NullReplace.NStr(CodeValue))

        End If
    End Sub
    ''' <summary>
    ''' ガイド定義データを初期化する
    ''' </summary>
    ''' <remarks>継承元のInitializeGuideメソッドを上書き</remarks>
    Public Overrides Sub InitializeGuide()
        MyBase.InitializeGuide()
        ' Filters, kana choice and the account selection go back to their empty states before the
        ' data is reloaded; -1 is the value ReBuildGuide reads as no selection.
        nowAdditionalFilter = String.Empty
        oldAdditionalFilter = String.Empty
        m_CodeHeaderUmuFlg = False

        m_selectKana = 0
        ' 以前の連続表示時の選択情報をクリア
        m_SelectJishoDataKamokuNaibuID = -1
        m_SelectJishoDataHojoNaibuID = -1
        m_SelectJishoDataBumonNaibuID = -1

        ' False reuses the parent's current data without asking it to reload.
        Me.GetGuideData(False)
    End Sub

    Public Overrides Sub ShowGuide()
        shtShiwakeJisho.Redraw = False
        shtShiwakeJishoMeisai.Redraw = False

        MyBase.ShowGuide()
        SetLabelColor(lblAll)
        ' ShowGuide always returns to the unfiltered, code-sorted view with the All label lit, so
        ' any kana or search filter has to be applied again afterwards, as ReBuildGuide does.
        Me.GuideSetting()    '「すべて」抽出し、データ設定
        Me.GuideSetting_Meisai()

        If IsNotReBuildGuide Then
            shtShiwakeJisho.Redraw = True
            shtShiwakeJishoMeisai.Redraw = True
        End If

        ' Registers this guide with the parent as the one currently in use.
        myParent.CurrentImplantGuide = Me
    End Sub

    ''' <summary>
    ''' 細別コード指定された明細科目といずれかの行が一致
    ''' </summary>
    ''' <param name="KamokuNaibuID">科目内部コード</param>
    ''' <param name="HojoNaibuID">細別内部コード</param>
    ''' <remarks></remarks>
    Public Sub SelectJishoData(ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal BumonNaibuID As Integer)
        ' Stored first, even when the method exits early, so that a later ReBuildGuide repeats the
        ' same selection.
        m_SelectJishoDataKamokuNaibuID = KamokuNaibuID
        m_SelectJishoDataHojoNaibuID = HojoNaibuID
        m_SelectJishoDataBumonNaibuID = BumonNaibuID

        shtShiwakeJisho.Redraw = False

        ' 以前の情報をクリア
        m_GuideData.M_ZaiShiwakeJisho.Clear()

        ' A Kamoku ID of -1 leaves the header list empty rather than showing every entry.
        If KamokuNaibuID = -1 Then

            shtShiwakeJisho.Redraw = True
            Exit Sub
        End If

        ' 仕訳伝票明細の科目と一致するもの抽出
        Dim CandidateRows() As DataRow
        Dim DenpyoID As Integer
        ' With no Hojo ID given, the first detail row that uses the account decides the outcome:
        ' if that side of the row uses Hojo, the list stays empty; otherwise only rows whose Hojo
        ' ID is 0 are accepted.
        If HojoNaibuID = -1 Then '科目のみを見て対象伝票選別とする場合
            CandidateRows = m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.Select("KariKamokuNaibuID=" & KamokuNaibuID & " OR KashiKamokuNaibuID=" & KamokuNaibuID)
            If CandidateRows.Length = 0 Then
                shtShiwakeJisho.Redraw = True
                Exit Sub
            End If

            Dim wRow As Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = CandidateRows(0)
            If (wRow.KariKamokuNaibuID = KamokuNaibuID And wRow.KariHojoShiyoKbn) Or (wRow.KashiKamokuNaibuID = KamokuNaibuID And wRow.KashiHojoShiyoKbn) Then
                shtShiwakeJisho.Redraw = True
                Exit Sub
            End If

            HojoNaibuID = 0
        End If


        ' Builds a filter matching either the debit or the credit side. For Kamoku 5, Hojo 0 and
        ' Bumon -1 it reads ((KariKamokuNaibuID=5 AND KariHojoNaibuID=0) OR (KashiKamokuNaibuID=5
        ' AND KashiHojoNaibuID=0)), and a Bumon other than -1 adds a Bumon test to each side.
        Dim sb As New System.Text.StringBuilder
        ' 借方側が当該科目コード
        sb.Append("((KariKamokuNaibuID=")
        sb.Append(KamokuNaibuID)
        sb.Append(" AND ")
        sb.Append("KariHojoNaibuID=")
        sb.Append(HojoNaibuID)
        If BumonNaibuID <> -1 Then
            sb.AppendFormat(" AND KariBumonNaibuID={0}", BumonNaibuID)
        End If
        ' OR
        sb.Append(") OR (")
        ' 貸方側が当該科目コード
        sb.Append("KashiKamokuNaibuID=")
        sb.Append(KamokuNaibuID)
        sb.Append(" AND ")
        sb.Append("KashiHojoNaibuID=")
        sb.Append(HojoNaibuID)
        If BumonNaibuID <> -1 Then
            sb.AppendFormat(" AND KashiBumonNaibuID={0}", BumonNaibuID)
        End If
        sb.Append(")) ")
        ' 該当する明細取得
        CandidateRows = m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.Select(sb.ToString, "JishoID ASC")

        ' 伝票IDごとに該当科目の明細が一致しているか（一致するものはひとつでよいため）
        Dim teepID As Integer = -1
        ' Candidates are sorted by JishoID, so teepID makes each entry be checked once. An entry
        ' is kept only if every one of its detail rows matches the filter; for example, 3 of 3
        ' matching rows is kept, while 2 of 3 is dropped.
        For Each wRowX As DataRow In CandidateRows
            DenpyoID = wRowX("JishoID")
            If teepID < DenpyoID Then
                If m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.Select(sb.ToString & " AND JishoID=" & DenpyoID).Length = m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.Select("JishoID=" & DenpyoID).Length Then
                    ' The row is imported from BaseData because m_GuideData was cleared above; the
                    ' header view, being that table's DefaultView, shows the imported rows.
                    Dim TargetRows() As DataRow = BaseData.M_ZaiShiwakeJisho.Select("JishoID=" & DenpyoID)
                    If TargetRows.Length <> 0 Then
                        m_GuideData.M_ZaiShiwakeJisho.ImportRow(TargetRows(0))
                    End If
                End If
                teepID = DenpyoID
            End If
        Next

        ' During a rebuild Redraw stays off; ReBuildGuide turns it back on at the end.
        If IsNotReBuildGuide Then shtShiwakeJisho.Redraw = True

    End Sub
    Public Overrides Sub GetDBtoGuideData()
        ' True asks the parent to reload the dictionary before it is copied.
        GetGuideData(True)
    End Sub

    ''' <summary>
    ''' ガイドデータを設定
    ''' </summary>
    ''' <param name="isRead">TRUE=DB読み込み</param>
    ''' <remarks></remarks>
    Private Sub GetGuideData(ByVal isRead As Boolean)
        If Me.DesignMode Then Exit Sub
        shtShiwakeJisho.Redraw = False
        shtShiwakeJishoMeisai.Redraw = False
        'データ取得
        If isRead Then myParent.RefrashShiwakeJisho(0)
        ' The header table is copied so that it can be cleared and refilled, while the detail data
        ' is used as the parent provides it. Both sheets are then rebound to the tables'
        ' DefaultViews.
        BaseData = myParent.ShiwakeJishoData
        m_GuideData = CType(BaseData.Copy, Data.ZaiShiwakeJishoData)
        m_GuideDataMeisai = myParent.ShiwakeJishoGuideMeisai

        ' 表示用DataViewセット
        m_GuideView = m_GuideData.M_ZaiShiwakeJisho.DefaultView
        m_GuideViewMeisai = m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.DefaultView
        shtShiwakeJisho.DataSource = m_GuideView
        shtShiwakeJishoMeisai.DataSource = m_GuideViewMeisai

        '「すべて」抽出し、データ設定
        Me.GuideSetting("")
        Me.GuideSetting_Meisai()
        shtShiwakeJisho.Redraw = True
        shtShiwakeJishoMeisai.Redraw = True
    End Sub
    ''' <summary>
    ''' ガイドデータを設定（メインデータを使用するため再作成は不要）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GuideSetting(Optional ByVal additionalFilter As String = "")
        'clear
        shtShiwakeJisho.DataSource = Nothing

        nowAdditionalFilter = additionalFilter

        ' Filtered views are ordered by furigana first, so kana and furigana searches list entries
        ' alphabetically, with the code breaking ties.
        If additionalFilter = "" Then
            m_GuideView.Sort = "JishoCode Asc"
        Else
            m_GuideView.Sort = "TorihikiTekiyoNameFurigana Asc, JishoCode Asc"
        End If

        m_GuideView.RowFilter = additionalFilter

        shtShiwakeJisho.MaxMRows = 0
        shtShiwakeJisho.DataSource = m_GuideView

        ' Pads the sheet to at least one page of rows. For example, if the sheet has 4 rows after
        ' binding and 11 fit on a page, MaxMRows becomes 11; these padding rows have empty cells.
        Dim lrows As Integer = GridViewCount()
        If shtShiwakeJisho.MaxMRows < lrows Then
            Dim cnt As Integer = lrows - shtShiwakeJisho.MaxMRows
            shtShiwakeJisho.MaxMRows += cnt
        End If

        shtShiwakeJisho.Controller.InitCell()
    End Sub

    Private Sub GuideSetting_Meisai()
        ' Detail rows are always sorted by MeisaiID, which matches the order GetSelectRow_Meisai
        ' returns.
        shtShiwakeJishoMeisai.DataSource = Nothing

        m_GuideViewMeisai.Sort = "MeisaiID Asc"

        Dim Row As GrapeCity.Win.ElTabelle.MPosition
        Dim JishoID As Integer = -1

        '現在選択している行に固有のフィルターを追加
        Row = shtShiwakeJisho.ActivePosition
        ' When no header row is active, the previous detail filter is left in place.
        If (Row.MRow <> -1) Then                                                    '現在選択している行が存在する場合。

            ' Column 0 of the header row carries the JishoID. If that value is not numeric, as on
            ' padding rows, the filter becomes JishoID=-1.
            Dim dr As Object = shtShiwakeJisho(Row.MRow, 0, Row.Row).Value
            If IsNumeric(dr) Then
                JishoID = NullReplace.NInt(dr)
            End If

            m_GuideViewMeisai.RowFilter = "JishoID=" & JishoID
        End If


        shtShiwakeJishoMeisai.MaxMRows = 0
        shtShiwakeJishoMeisai.DataSource = m_GuideViewMeisai

        ' Same page padding as GuideSetting, but counted in whole multi-row records.
        Dim lrows As Integer = GridViewCount_Meisai()
        If shtShiwakeJishoMeisai.MaxMRows < lrows Then
            Dim cnt As Integer = lrows - shtShiwakeJishoMeisai.MaxMRows
            shtShiwakeJishoMeisai.MaxMRows += cnt
        End If

        shtShiwakeJishoMeisai.Controller.InitCell()

    End Sub


    Public Overrides Sub GuideDataSetting()

        ' When a caller has already turned Redraw off, it is left off for that caller to restore.
        Dim redrawFlag As Boolean = shtShiwakeJisho.Redraw
        If redrawFlag Then
            shtShiwakeJisho.Redraw = False
            shtShiwakeJishoMeisai.Redraw = False
        End If

        ' 表示中か？
        Dim isVisible As Boolean = Me.Visible
        ' 表示中なら
        If isVisible Then
            ' ガイド設定
            Me.GuideSetting()
            Me.GuideSetting_Meisai()
        End If


        If redrawFlag Then
            shtShiwakeJisho.Redraw = True
            shtShiwakeJishoMeisai.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' 仕訳辞書コードから仕訳辞書IDを取得する
    ''' </summary>
    ''' <param name="JishoCode">仕訳辞書コード</param>
    ''' <returns>仕訳辞書ID</returns>
    ''' <remarks></remarks>
    Public Function GetJishoID(ByVal JishoCode As String) As Integer
        Dim Rows() As DataRow

        ' The code is passed through EscapeQ before being placed inside the quoted filter literal.
        ' The result is -1 when no entry has this code or its JishoID is null.
        Rows = m_GuideData.M_ZaiShiwakeJisho.Select("JishoCode='" & Strings.EscapeQ(JishoCode, False) & "'")
        GetJishoID = -1
        If Not Rows Is Nothing Then
            If Rows.Length > 0 Then
                Dim Row As Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow = Rows(0)
                If Row.NJishoID IsNot DBNull.Value Then GetJishoID = Row.JishoID
            End If
        End If
    End Function

    ''' <summary>
    ''' 選択中の仕訳辞書行の情報を取得する
    ''' </summary>
    ''' <param name="JishoID">仕訳辞書ID</param>
    ''' <returns>仕訳辞書の１行</returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(ByVal JishoID As Integer) As Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow
        Dim rows As DataRow() = m_GuideData.M_ZaiShiwakeJisho.Select("JishoID=" & JishoID)

        ' Returns Nothing, not an empty row, when the ID is not in the current working copy, which
        ' may have been narrowed by SelectJishoData.
        If rows Is Nothing OrElse rows.Length = 0 Then
            Return Nothing
        End If

        Return CType(rows(0), Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)

    End Function

    ''' <summary>
    ''' 選択中の仕訳辞書明細行の情報を取得する
    ''' </summary>
    ''' <param name="JishoID">仕訳辞書ID</param>
    ''' <returns>仕訳辞書明細の行配列</returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow_Meisai(ByVal JishoID As Integer) As Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow()
        Dim rows As DataRow() = m_GuideDataMeisai.V_ZaiShiwakeJishoMeisai.Select("JishoID=" & JishoID, "MeisaiID")

        If rows Is Nothing OrElse rows.Length = 0 Then
            ' Returns Nothing rather than an empty array when the entry has no detail rows;
            ' otherwise the rows are ordered by MeisaiID.
            Return Nothing
        End If

        Return CType(rows, Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow())
    End Function

    Public Overrides Function SearchGuide(ByVal Code As String) As Boolean
        SearchGuideString = Code
        shtShiwakeJisho.Redraw = False
        shtShiwakeJishoMeisai.Redraw = False
        Dim retFlg As Boolean = False
        Me.m_CodeHeaderUmuFlg = False

        ' The current filter is saved before it is reset, so that SelectFurigana can restore it if
        ' the furigana search finds nothing.
        Me.oldAdditionalFilter = Me.nowAdditionalFilter
        GuideSetting("")
        ' The code is tried first, then furigana. A nearest-code hit moves the cursor but still
        ' returns False.
        retFlg = SelectHeader(Code)
        If retFlg = False Then
            retFlg = SelectFurigana(Code)
        Else
            'ヘッダコード数字のときのみ
            If Me.m_CodeHeaderUmuFlg Then
                retFlg = False
            End If
        End If

        Me.GuideSetting_Meisai()

        If IsNotReBuildGuide Then
            shtShiwakeJisho.Redraw = True
            shtShiwakeJishoMeisai.Redraw = True
        End If


        Return retFlg
    End Function
    ''' <summary>
    ''' コードに入力された値と一致するヘッダがあればそれを選択状態にする
    ''' </summary>
    ''' <param name="Code">コード（オブジェクトのValue)</param>
    Private Function SelectHeader(ByVal Code As String) As Boolean
        Dim retFlg As Boolean = False

        Dim Rows() As DataRow = m_GuideData.M_ZaiShiwakeJisho.Select("JishoCode='" & Strings.EscapeQ(Code, False) & "'")

        ' An exact code match resets the kana choice to all, since the view was just cleared by
        ' SearchGuide, then finds the match among the grid rows and selects it through
        ' SelectGuide.
        If Rows.Length > 0 Then
            SetLabelColor(lblAll)
            Me.m_selectKana = 0

            Dim UseCode As String
            Dim cl As Integer

            For rw As Integer = 0 To shtShiwakeJisho.MaxMRows - 1

                cl = 1 '行ヘッダありのため+1

                UseCode = NullReplace.NStr(shtShiwakeJisho(rw, cl, 0).Value)

                If UseCode IsNot Nothing AndAlso UseCode.Trim = Code Then

                    shtShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(rw, cl, 0)
                    Exit For
                End If
            Next

            shtShiwakeJishoMeisai.Redraw = False
            Me.GuideSetting_Meisai()
            shtShiwakeJishoMeisai.Redraw = True

            SelectGuide(Code)
            retFlg = True
        Else

            Dim findNum As Integer
            Dim findRow As Integer
            ' Fallback for short numeric input: the cursor moves to the row whose code is the
            ' smallest value strictly above the input. For example, with input 5 and codes 3, 7
            ' and 12, the differences are 2 and 7 for codes 7 and 12, so the row with 7 is chosen
            ' and scrolled to the top.
            If IsNumeric(Code) And Code.Length < 4 Then

                findNum = Integer.MaxValue
                Dim existsFlg As Boolean = False
                For i As Integer = 0 To shtShiwakeJisho.MaxMRows - 1

                    Dim targetValue As Object = shtShiwakeJisho(i, 1, 0).Value
                    If IsNumeric(targetValue) Then
                        Dim targetCode As Integer = NullReplace.NInt(targetValue)
                        Dim baseCode As Integer = CInt(Code)

                        If targetCode > baseCode AndAlso (findNum > targetCode - baseCode) Then
                            findNum = targetCode - baseCode
                            findRow = i
                            existsFlg = True
                        End If
                    End If
                Next

                If existsFlg Then

                    shtShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(findRow, 1, 0)
                    shtShiwakeJisho.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(findRow, 1, 0)

                    Me.m_CodeHeaderUmuFlg = True    '被ったヘッダコードにカーソルが当たったことを設定。

                    retFlg = True
                End If
            End If

        End If
        Return retFlg

    End Function
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        Dim retFlg As Boolean = False
        ' Prefix match on furigana; the view is replaced before Count is checked.
        GuideSetting("TorihikiTekiyoNameFurigana like '" & Strings.EscapeQ(FuriganaString, True) & "*'")

        If m_GuideView.Count > 0 Then

            SetLabelColor(lblAll)
            Me.m_selectKana = 0

            Dim newPos As New GrapeCity.Win.ElTabelle.MPosition(0, 1, 0)
            shtShiwakeJisho.ActivePosition = newPos
            shtShiwakeJisho.TopLeft = newPos

            shtShiwakeJishoMeisai.Redraw = False
            Me.GuideSetting_Meisai()
            shtShiwakeJishoMeisai.Redraw = True

            ' When exactly one entry matches, it is selected through SelectGuide, just as an exact
            ' code would be.
            If m_GuideView.Count = 1 Then

                Dim code As String = m_GuideView(0).Item("JishoCode").ToString

                'ヘッダーに一致コードに移動
                Me.SelectGuide(code)

            End If

            retFlg = True
        Else
            ' On no match, the filter that was in place before SearchGuide is restored.
            GuideSetting(oldAdditionalFilter)
            retFlg = False
        End If
        Return retFlg
    End Function

    ''' <summary>
    ''' Moving forward, the top row is clamped to MaxMRows minus one page. For example, with 30 rows, 11
    ''' per page and top row 15, the new top is 19 rather than 26. Moving back clamps at 0. When
    ''' isRow is set, the view moves by one row.
    ''' </summary>
    Public Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)


        Dim viewCnt As Integer
        If isRow Then
            viewCnt = 1
        Else
            ' A one-row step still uses a full page when clamping. For example, with 30 rows, 11
            ' per page and top row 19, moving forward one row gives 20, which is more than 19, so
            ' the top stays at 19.
            viewCnt = GridViewCount()
        End If

        Dim newPos As GrapeCity.Win.ElTabelle.MPosition
        shtShiwakeJisho.Redraw = False
        If IsForward Then
            newPos = shtShiwakeJisho.TopLeft
            If newPos.MRow + viewCnt > shtShiwakeJisho.MaxMRows - GridViewCount() Then
                shtShiwakeJisho.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShiwakeJisho.MaxMRows - GridViewCount(), shtShiwakeJisho.TopLeft.Column, 0)
            Else
                shtShiwakeJisho.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShiwakeJisho.TopLeft.MRow + viewCnt, shtShiwakeJisho.TopLeft.Column, 0)
            End If
        Else
            newPos = shtShiwakeJisho.TopLeft
            If newPos.MRow - viewCnt < 0 Then
                shtShiwakeJisho.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, shtShiwakeJisho.TopLeft.Column, 0)
            Else
                shtShiwakeJisho.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShiwakeJisho.TopLeft.MRow - viewCnt, shtShiwakeJisho.TopLeft.Column, 0)
            End If
        End If
        shtShiwakeJisho.Redraw = True
    End Sub

    Private Sub Label_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim lbl As Framework.UI.JalnorexLabel = CType(sender, Framework.UI.JalnorexLabel)
        ' The clicked label is highlighted first; each branch then builds a furigana filter and
        ' records the label's index for LabelReSelect.
        SetLabelColor(lbl)

        Dim nstring As String
        Dim searchName As String = "TorihikiTekiyoNameFurigana"
        Select Case True
            Case lbl Is lblAll
                nstring = ""
                m_selectKana = 0
            Case lbl Is lblA
                ' ｱ行
                nstring = CreateFilter(searchName, "ァ-オ,ヴ,ｧ-ｫ,ｱ-ｵ", False)
                m_selectKana = 1
            Case lbl Is lblKa
                ' ｶ行
                nstring = CreateFilter(searchName, "カ-ゴ,ヵ,ヶ,ｶ-ｺ,ｶﾞ-ｺﾞ", False)
                m_selectKana = 2
            Case lbl Is lblSa
                ' ｻ行
                nstring = CreateFilter(searchName, "サ-ゾ,ｻ-ｿ,ｻﾞ-ｿﾞ", False)
                m_selectKana = 3
            Case lbl Is lblTa
                ' ﾀ行
                nstring = CreateFilter(searchName, "タ-ド,ｯ,ﾀ-ﾄ,ﾀﾞ-ﾄﾞ", False)
                m_selectKana = 4
            Case lbl Is lblNa
                ' ﾅ行
                nstring = CreateFilter(searchName, "ナ-ノ,ﾅ-ﾉ", False)
                m_selectKana = 5
            Case lbl Is lblHa
                ' ﾊ行
                nstring = CreateFilter(searchName, "ハ-ポ,ﾊ-ﾎ,ﾊﾞ-ﾎﾞ,ﾊﾟ-ﾎﾟ", False)
                m_selectKana = 6
            Case lbl Is lblMa
                ' ﾏ行
                nstring = CreateFilter(searchName, "マ-モ,ﾏ-ﾓ", False)
                m_selectKana = 7
            Case lbl Is lblYa
                ' ﾔ行
                nstring = CreateFilter(searchName, "ャ-ヨ,ｬ-ｮ,ﾔ-ﾖ", False)
                m_selectKana = 8
            Case lbl Is lblRa
                ' ﾗ行
                nstring = CreateFilter(searchName, "ラ-ロ,ﾗ-ﾛ", False)
                m_selectKana = 9
            Case lbl Is lblWa
                ' ﾜ行
                nstring = CreateFilter(searchName, "ワ-ン,ｦ,ﾜ-ﾝ", False)
                m_selectKana = 10
            Case lbl Is lblOther
                ' その他
                nstring = CreateFilter(searchName, "ァ-ヶ,ｦ-ﾝ,ｶﾞ-ｺﾞ,ｻﾞ-ｿﾞ,ﾀﾞ-ﾄﾞ,ﾊﾞ-ﾎﾞ,ﾊﾟ-ﾎﾟ", True)
                m_selectKana = 11
        End Select

        ' The search text is cleared so that ReBuildGuide will not replay an older search over the
        ' kana filter.
        SearchGuideString = String.Empty
        shtShiwakeJisho.Redraw = False
        shtShiwakeJishoMeisai.Redraw = False

        GuideSetting(nstring)

        Me.GuideSetting_Meisai()

        If IsNotReBuildGuide Then
            shtShiwakeJisho.Redraw = True
            shtShiwakeJishoMeisai.Redraw = True
        End If

    End Sub

    ''' <summary>
    ''' Builds a LIKE filter from comma-separated items. An item such as X-Y expands to every
    ''' character from X to Y, and a voiced or semi-voiced mark written after X is appended to each
    ''' expanded character. For example, ｶﾞ-ｺﾞ gives ｶﾞ, ｷﾞ, ｸﾞ, ｹﾞ and ｺﾞ, each becoming FieldName
    ''' LIKE 'ｶﾞ%' and so on, joined by OR.
    ''' </summary>
    Private Function CreateFilter(ByVal FieldName As String, ByVal pattern As String, ByVal isOther As Boolean) As String

        Dim retFilter As String = String.Empty
        Dim searchList As String() = pattern.Split(",")
        Dim searchItem As String
        Dim kana As String()
        For Each searchItem In searchList
            Dim kanaPattern As String() = searchItem.Split("-")
            If kanaPattern.Length = 2 Then
                Dim startKana As String = kanaPattern(0)
                Dim readKana As Char = startKana.Chars(0)
                ' Only the first character of the range end is used, so the mark on the end part
                ' does not matter.
                Dim endKana As Char = kanaPattern(1).Chars(0)

                Dim readFix As String = String.Empty
                If startKana.Length = 2 Then
                    Select Case startKana.Chars(1)
                        Case "ﾞ"c
                            readFix = "ﾞ"
                        Case "ﾟ"c
                            readFix = "ﾟ"
                    End Select
                End If

                ' The array gets one slot per character code in the range; the loop stops once it
                ' passes endKana.
                Dim itemCnt As Integer = System.Convert.ToInt32(endKana) - System.Convert.ToInt32(readKana)
                ReDim kana(itemCnt)
                Dim itemCnt2 As Integer = 0
                Do
                    Dim readKana2 As Char = System.Convert.ToChar(System.Convert.ToInt32(readKana) + itemCnt2)
                    If readKana2 > endKana Then Exit Do
                    kana(itemCnt2) = String.Concat(readKana2.ToString, readFix)
                    itemCnt2 = itemCnt2 + 1
                Loop
            Else
                ReDim kana(0)
                kana(0) = searchItem
            End If


            Dim kanaItem As String
            For Each kanaItem In kana
                If isOther Then
                    retFilter = retFilter & FieldName & " NOT LIKE '" & kanaItem & "%' AND "
                Else
                    retFilter = retFilter & FieldName & " LIKE '" & kanaItem & "%' OR "
                End If
            Next
        Next
        ' The trailing OR or AND left by the last term is removed. An empty pattern returns an
        ' empty filter, which shows all entries.
        If retFilter <> String.Empty Then
            If isOther Then
                retFilter = retFilter.Remove(retFilter.LastIndexOf(" AND "), 5)
            Else
                retFilter = retFilter.Remove(retFilter.LastIndexOf(" OR "), 4)
            End If
        End If
        Return retFilter
    End Function

    Private Function GridViewCount() As Integer
        ' The number of header records that fit, from the sheet height divided by the first
        ' template row's height; for example, 230 divided by 20 gives 11.
        Return shtShiwakeJisho.Height \ shtShiwakeJisho.Template.Cells.GetRowHeight(0)
    End Function
    Private Function GridViewCount_Meisai() As Integer
        ' A detail record spans all template rows, so their heights are summed. For example, three
        ' rows of 18 make 54, and a height of 270 gives 5 records.
        Dim wHeight As Integer = 0
        With shtShiwakeJishoMeisai.Template
            For wRow As Integer = 0 To .Cells.MaxRows - 1
                wHeight += .Cells.GetRowHeight(wRow)
            Next
        End With
        Return shtShiwakeJishoMeisai.Height \ wHeight
    End Function

    Private Sub SetLabelColor(ByVal Value As Windows.Forms.Control)
        'デフォルトの黄色を設定
        Dim yellowColor As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 255, 192)
        Dim allColor As System.Drawing.Color = System.Drawing.SystemColors.Control

        ' Once ChangeColor has run, the highlighted and normal labels get the same custom color.
        If isChangeColor Then
            yellowColor = changeBackColor
            allColor = changeBackColor
        End If
        lblA.BackColor = allColor
        lblKa.BackColor = allColor
        lblSa.BackColor = allColor
        lblTa.BackColor = allColor
        lblNa.BackColor = allColor
        lblHa.BackColor = allColor
        lblMa.BackColor = allColor
        lblYa.BackColor = allColor
        lblRa.BackColor = allColor
        lblWa.BackColor = allColor
        lblAll.BackColor = allColor
        lblOther.BackColor = allColor

        ' Nothing resets every label without highlighting any.
        If Value IsNot Nothing Then Value.BackColor = yellowColor
    End Sub

    ''' <summary>
    ''' ガイドの再作成を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ReBuildGuide()
        ' Turning this off keeps ShowGuide, SelectJishoData and the search methods from
        ' re-enabling Redraw partway through.
        Me.IsNotReBuildGuide = False
        shtShiwakeJisho.Redraw = False
        shtShiwakeJishoMeisai.Redraw = False

        ' ガイド表示
        Me.ShowGuide()

        ' 選択情報がある場合
        If m_SelectJishoDataKamokuNaibuID <> -1 Then
            SelectJishoData(m_SelectJishoDataKamokuNaibuID, m_SelectJishoDataHojoNaibuID, _
                            m_SelectJishoDataBumonNaibuID)

            Me.GuideDataSetting()
        End If

        LabelReSelect()

        ' The search is replayed only if m_IsNotModified is True; the flag is then set back to
        ' True for the next rebuild.
        If Not SearchGuideString.Equals(String.Empty) AndAlso m_IsNotModified Then
            Me.SearchGuide(SearchGuideString)
        End If
        m_IsNotModified = True

        ' フォーカス復元
        SetSheetPosition(shtShiwakeJisho, m_shtJishoPosition)
        Me.GuideSetting_Meisai()

        SetSheetPosition(shtShiwakeJishoMeisai, m_shtJishoMeisaiPosition)
        If m_IsFocusJisho Then shtShiwakeJisho.Focus()
        If m_IsFocusJishoMeisai Then shtShiwakeJishoMeisai.Focus()
        Me.IsNotReBuildGuide = True
        shtShiwakeJisho.Redraw = True
        shtShiwakeJishoMeisai.Redraw = True
    End Sub

    Private Sub LabelReSelect()
        ' 0, meaning all, needs no action because ShowGuide has already selected All.
        Select Case Me.m_selectKana
            Case 1 'A行
                Label_Click(lblA, Nothing)
            Case 2 'KA行
                Label_Click(lblKa, Nothing)
            Case 3 'SA行
                Label_Click(lblSa, Nothing)
            Case 4 'TA行
                Label_Click(lblTa, Nothing)
            Case 5 'NA行
                Label_Click(lblNa, Nothing)
            Case 6 'Ha行
                Label_Click(lblHa, Nothing)
            Case 7 'MA行
                Label_Click(lblMa, Nothing)
            Case 8 'YA行
                Label_Click(lblYa, Nothing)
            Case 9 'RA行
                Label_Click(lblRa, Nothing)
            Case 10 'WA行
                Label_Click(lblWa, Nothing)
            Case 11 'OTHER
                Label_Click(lblOther, Nothing)
        End Select
    End Sub

    Public Sub ChangeColor(ByVal backColor As System.Drawing.Color, ByVal foreColor As System.Drawing.Color, ByVal borderColor As System.Drawing.Color, ByVal labelBackColor As System.Drawing.Color)

        ' The label color is stored so that later SetLabelColor calls keep using it instead of the
        ' default highlight.
        isChangeColor = True
        changeBackColor = labelBackColor

        ' テンプレート作成
        Dim template As GrapeCity.Win.ElTabelle.Template = shtShiwakeJisho.Template
        Dim template_Meisai As GrapeCity.Win.ElTabelle.Template = shtShiwakeJishoMeisai.Template

        ' 表示項目用セルの設定
        template.Cells.BackColor = backColor
        template_Meisai.Cells.BackColor = backColor

        ' ラベルの背景色設定
        lblTitle.BackColor = labelBackColor
        lblAll.BackColor = labelBackColor
        lblA.BackColor = labelBackColor
        lblKa.BackColor = labelBackColor
        lblSa.BackColor = labelBackColor
        lblTa.BackColor = labelBackColor
        lblNa.BackColor = labelBackColor
        lblHa.BackColor = labelBackColor
        lblMa.BackColor = labelBackColor
        lblYa.BackColor = labelBackColor
        lblRa.BackColor = labelBackColor
        lblWa.BackColor = labelBackColor
        lblOther.BackColor = labelBackColor
        lblKarikataKamoku.BackColor = labelBackColor
        lblKashikataKamoku.BackColor = labelBackColor
        lblTekiyo.BackColor = labelBackColor

        ' 前景色設定
        template.Cells.ForeColor = foreColor
        template_Meisai.Cells.ForeColor = foreColor

        ' ラベルの前景色設定
        lblTitle.ForeColor = foreColor
        lblAll.ForeColor = foreColor
        lblA.ForeColor = foreColor
        lblKa.ForeColor = foreColor
        lblSa.ForeColor = foreColor
        lblTa.ForeColor = foreColor
        lblNa.ForeColor = foreColor
        lblHa.ForeColor = foreColor
        lblMa.ForeColor = foreColor
        lblYa.ForeColor = foreColor
        lblRa.ForeColor = foreColor
        lblWa.ForeColor = foreColor
        lblOther.ForeColor = foreColor
        lblKarikataKamoku.ForeColor = foreColor
        lblKashikataKamoku.ForeColor = foreColor
        lblTekiyo.ForeColor = foreColor

        ' 境界線の色設定
        lblTitle.Appearance.BorderColor = borderColor
        lblAll.Appearance.BorderColor = borderColor
        lblA.Appearance.BorderColor = borderColor
        lblKa.Appearance.BorderColor = borderColor
        lblSa.Appearance.BorderColor = borderColor
        lblTa.Appearance.BorderColor = borderColor
        lblNa.Appearance.BorderColor = borderColor
        lblHa.Appearance.BorderColor = borderColor
        lblMa.Appearance.BorderColor = borderColor
        lblYa.Appearance.BorderColor = borderColor
        lblRa.Appearance.BorderColor = borderColor
        lblWa.Appearance.BorderColor = borderColor
        lblOther.Appearance.BorderColor = borderColor
        lblKarikataKamoku.Appearance.BorderColor = borderColor
        lblKashikataKamoku.Appearance.BorderColor = borderColor
        lblTekiyo.Appearance.BorderColor = borderColor

        ' Double borders are drawn on fixed template cells, with the same border color as the
        ' labels.
        template.Cells(1, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Double), GrapeCity.Win.ElTabelle.Borders.Top)
        template.Cells(2, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Double), GrapeCity.Win.ElTabelle.Borders.Bottom)

        template_Meisai.Cells(0, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Double), GrapeCity.Win.ElTabelle.Borders.Top)
        template_Meisai.Cells(0, 1).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Double), GrapeCity.Win.ElTabelle.Borders.Top)
        template_Meisai.Cells(2, 0).SetBorder(New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Double), GrapeCity.Win.ElTabelle.Borders.Bottom)
        template_Meisai.Cells.EdgeLine = New GrapeCity.Win.ElTabelle.GridLine(GrapeCity.Win.ElTabelle.GridLineStyle.Solid, borderColor)

        ' 上記で設定できなかったテンプレートを再設定
        shtShiwakeJisho.Template = template
        shtShiwakeJishoMeisai.Template = template_Meisai

        shtShiwakeJisho.SingleBorderColor = borderColor
        shtShiwakeJishoMeisai.SingleBorderColor = borderColor

        ' すべての残りエリアの背景色を設定
        shtShiwakeJisho.GrayAreaColor = labelBackColor
        shtShiwakeJishoMeisai.GrayAreaColor = labelBackColor

        ' フォームの背景色を設定
        Me.BackColor = labelBackColor

    End Sub


End Class
