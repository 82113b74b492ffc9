' User control that shows a list of error-check rows for journal slips in an ElTabelle grid, or a
' separate no-data grid when there is nothing to show. SetShohizeiData and SetShiwakeData fetch
' rows through the service gateway and store them in m_ListData. The Load handler then binds that
' data through SetCheckList, which picks the visible grid, sets DataMember from DataSetName and
' resizes the control, so list data assigned after Load is not rebound. Enter, a cell double-click
' or a title double-click passes a table row to the delegate given through EnteredDataEvent. Up
' and Down at the ends of the grid move focus to a neighbouring instance of this control in the
' same parent, and KeyDownScroll scrolls the parent Panel.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Const
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersion("10.2.0")> _
Public Class ZaiKcErrorCheckListControl
    Inherits Fw2.UI.ZaiFw2ErrorCheckListControl

    ''' <summary>伝票枚数リミット</summary>
    Private Const RimitShiwakeDenpyoCount As Integer = 800
    ''' <summary>伝票枚数表示用列名</summary>
    Private Const ColumnShiwakeSerialNumber As String = "ShiwakeSerialNumber"

    ''' <summary>
    ''' Source for both grids and for row selection; Nothing or an empty first table makes
    ''' SetCheckList show the no-data grid.
    ''' </summary>
    Private m_ListData As DataSet = Nothing
    ''' <summary>
    ''' Callback invoked by EnteredDenpyo; while it is unset, selecting a row does nothing.
    ''' </summary>
    Private m_EnteredDataEvent As EnteredEventHander

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        SetTemplate()
    End Sub

    ''' <summary>
    ''' Only stores the reference; the grids are bound from it in SetCheckList during Load.
    ''' </summary>
    Public WriteOnly Property ListData() As DataSet
        Set(ByVal value As DataSet)
            Me.m_ListData = value
        End Set
    End Property

    ''' <summary>検索パターン名</summary>
    ''' <value></value>
    Public WriteOnly Property SearchPatternName() As String
        Set(value As String)
            lblSerchPattern.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Y coordinate of the control's bottom edge in parent coordinates, e.g. Location.Y 100 plus
    ''' Height 128 gives 228.
    ''' </summary>
    Public ReadOnly Property BottomLocation() As Integer
        Get
            Return Me.Location.Y + Me.Height
        End Get
    End Property

    Public WriteOnly Property EnteredDataEvent() As EnteredEventHander
        Set(ByVal value As EnteredEventHander)
            Me.m_EnteredDataEvent = value
        End Set
    End Property

    ''' <summary>
    ''' デリゲート
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Public Delegate Sub EnteredEventHander(ByVal row As DataRow)

    Private Sub ErrorCheckControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Skips binding in the designer, where no list data or gateway is available.
        If Me.DesignMode = True Then
            Return
        End If

        SetCheckList()

        'DefaultFocusが使用されなくなった（？）のでFocus制御に変更：2011/09/02
        Me.dgdNoDataMessage.Controller.IsCellMoveOnTab = False
        Me.dgdNoDataMessage.Controller.IsFocusMoveOnEnter = False
        Me.dgdNoDataMessage.Controller.IsMoveOnTab = False

        'DefaultFocusが使用されなくなった（？）のでFocus制御に変更：2011/09/02
        Me.dgdShiwakeErrorList.Controller.IsCellMoveOnTab = False
        Me.dgdShiwakeErrorList.Controller.IsFocusMoveOnEnter = False
        Me.dgdShiwakeErrorList.Controller.IsMoveOnTab = False
    End Sub

    ''' <summary>
    ''' キーを押した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeErrorList_KeyDown(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles dgdShiwakeErrorList.KeyDown
        ' Up on the first record (index 0) hands focus to the previous control, and Down on the
        ' last record (MaxMRows - 1) hands it to the next one; in both cases the parent is
        ' scrolled afterwards.
        If e.KeyCode = Keys.Up Then
            If dgdShiwakeErrorList.ActivePosition.MRow = 0 Then
                Me.SetNextFocus(False)
            End If
            Me.KeyDownScroll(False)
        ElseIf e.KeyCode = Keys.Down Then
            If dgdShiwakeErrorList.ActivePosition.MRow = dgdShiwakeErrorList.MaxMRows - 1 Then
                Me.SetNextFocus(True)
            End If
            Me.KeyDownScroll(True)
        ElseIf e.KeyCode = Keys.Enter Then
            ' The grid's active record index is used directly as the row index into table 0, so
            ' grid order must match table order.
            Me.EnteredDenpyo(Me.m_ListData.Tables(0).Rows(dgdShiwakeErrorList.ActivePosition.MRow))
        End If
    End Sub

    ''' <summary>
    ''' キーを押した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdNoDataMessage_KeyDown(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles dgdNoDataMessage.KeyDown
        If e.KeyCode = Keys.Up Then '前のコントロールにフォーカスを設定する
            Me.SetNextFocus(False)
        ElseIf e.KeyCode = Keys.Down Then  '後ろのコントロールにフォーカスを設定する
            Me.SetNextFocus(True)
        End If
    End Sub

    ''' <summary>
    ''' ダブルクリックされた時に、伝票を表示する
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeErrorList_CellDoubleClick(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShiwakeErrorList.CellDoubleClick
        ' The row is taken from the grid's active position, not from the click event data.
        Me.EnteredDenpyo(Me.m_ListData.Tables(0).Rows(dgdShiwakeErrorList.ActivePosition.MRow))
    End Sub

    ''' <summary>
    ''' タイトルがダブルクリックされた時に、１枚目の伝票を表示する
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub lblSerchPattern_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSerchPattern.DoubleClick
        ' Checks for Nothing, for no tables and for no rows before taking row 0, so a double-click
        ' on an empty list does nothing.
        If Me.m_ListData Is Nothing = False AndAlso Me.m_ListData.Tables.Count > 0 AndAlso Me.m_ListData.Tables(0).Rows.Count > 0 Then
            Me.EnteredDenpyo(Me.m_ListData.Tables(0).Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' エラーリストにマウスカーソルが重なった時に、カーソルをハンドにする
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeErrorList_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdShiwakeErrorList.MouseMove
        Try
            ' While item help mode is on, the cursor is left unchanged; any exception clears the
            ' control's cursor.
            If Framework.UI.HelpController.Instance.IsItemHelp Then
                Return
            End If
            Me.dgdShiwakeErrorList.CrossCursor = System.Windows.Forms.Cursors.Hand
        Catch ex As Exception
            Me.Cursor = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' タイトルにマウスカーソルが重なった時に、カーソルをハンドにする
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub lblSerchPattern_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSerchPattern.MouseMove
        Try
            If Framework.UI.HelpController.Instance.IsItemHelp Then
                Return
            End If
            ' The hand cursor appears only when rows exist; if the data set has no tables,
            ' Tables(0) throws and the catch clears the label's cursor.
            If m_ListData IsNot Nothing AndAlso m_ListData.Tables(0).Rows.Count > 0 Then
                Me.lblSerchPattern.Cursor = System.Windows.Forms.Cursors.Hand
            End If
        Catch ex As Exception
            Me.lblSerchPattern.Cursor = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' シートのテンプレートを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTemplate()
        'テンプレート

        Dim template As GrapeCity.Win.ElTabelle.Template
        ' Grid cells are bound by column name, so whichever table SetCheckList binds must supply
        ' these column names for them to show values.
        template = dgdShiwakeErrorList.Template

        template.Cells(0, 0).DataField = "DenpyoNumber"
        template.Cells(1, 0).DataField = "Tsuki"
        template.Cells(2, 0).DataField = "Hi"
        template.Cells(3, 0).DataField = "KariKamokuCode"
        template.Cells(4, 0).DataField = "KariBumonHyojiName"
        template.Cells(3, 1).DataField = "KariHojoCode"
        template.Cells(4, 1).DataField = "KariHojoHyojiName"
        template.Cells(5, 0).DataField = "KariJodanInputKazeiKbnName"
        template.Cells(5, 1).DataField = "KariGedanZeiritsuKbnName"
        template.Cells(6, 0).DataField = "KashiKamokuCode"
        template.Cells(7, 0).DataField = "KashiBumonHyojiName"
        template.Cells(6, 1).DataField = "KashiHojoCode"
        template.Cells(7, 1).DataField = "KashiHojoHyojiName"
        template.Cells(8, 0).DataField = "KashiJodanInputKazeiKbnName"
        template.Cells(8, 1).DataField = "KashiGedanZeiritsuKbnName"
        template.Cells(9, 0).DataField = "Kingaku"
        template.Cells(10, 0).DataField = "Tekiyo"

        dgdShiwakeErrorList.Template = template
    End Sub

    ''' <summary>
    ''' Uses a fixed 40 pixels per row plus 4, e.g. a 20-pixel label and 3 rows give 20 + 120 + 4 =
    ''' 144; with no rows the control gets one row's height for the no-data grid.
    ''' </summary>
    Private Sub SetHeight()
        If Me.m_ListData IsNot Nothing AndAlso Me.m_ListData.Tables(0) IsNot Nothing AndAlso 0 < Me.m_ListData.Tables(0).Rows.Count Then
            Me.Height = Me.lblSerchPattern.Height + 40 * Me.m_ListData.Tables(0).Rows.Count + 4
        Else
            Me.Height = Me.lblSerchPattern.Height + 40 + 4
        End If
    End Sub

    ''' <summary>
    ''' チェックリスト設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCheckList()
        'シートデータを入力エラーチェックリストデータもしくはNoDateに設定する
        If Me.m_ListData Is Nothing = True Then
            Me.dgdNoDataMessage.Visible = True
            Me.dgdShiwakeErrorList.Visible = False
            Me.TabStop = False
        ElseIf Me.m_ListData.Tables.Count = 0 Then
            Me.dgdNoDataMessage.Visible = True
            Me.dgdShiwakeErrorList.Visible = False
            Me.TabStop = False
        ElseIf 0 < Me.m_ListData.Tables(0).Rows.Count Then
            Me.dgdNoDataMessage.Visible = False
            Me.dgdShiwakeErrorList.Visible = True
            Me.TabStop = True
        Else
            Me.dgdNoDataMessage.Visible = True
            Me.dgdShiwakeErrorList.Visible = False
            Me.TabStop = False
        End If

        ' Bound even when the list data is Nothing, which clears the error grid's source.
        Me.dgdShiwakeErrorList.DataSource = Me.m_ListData


        If Me.m_ListData Is Nothing = False Then
            ' The data member is chosen from DataSetName; any other name leaves DataMember as it
            ' was.
            If Me.m_ListData.DataSetName = "CZaiShohizeiErrorListOutputMeisaiData" Then
                Me.dgdShiwakeErrorList.DataMember = "C_ZaiShohizeiErrorListOutputMeisai"
            ElseIf Me.m_ListData.DataSetName = "CZaiShiwakeErrorListMeisaiData" Then
                Me.dgdShiwakeErrorList.DataMember = "C_ZaiShiwakeErrorListMeisai"
            End If
        End If

        ' Resized last, after visibility and binding are settled.
        Me.SetHeight()
    End Sub

    ''' <summary>
    ''' 消費税エラーリストのデータを設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="meisaiData">回送する消費税エラーリスト出力明細データ</param>
    ''' <param name="number">表示するシーケンス番号</param>
    ''' <returns>True 検索成功 False 検索失敗</returns>
    ''' <remarks></remarks>
    Public Function SetShohizeiData(ByVal userContext As UserContextData, ByVal meisaiData As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiDataTable, ByVal number As String) As Boolean
        Dim gw As New ServiceGateway.ZaiKcErrorCheckListControlLogicGW
        Dim ShohizeiData As CZaiShohizeiErrorListOutputMeisaiData
        ShohizeiData = gw.SetShohizeiData(userContext, meisaiData, number)


        ' Hitting the row limit returns False and leaves the current list data unchanged.
        If ShohizeiData.C_ZaiShohizeiErrorListOutputMeisai.Rows.Count >= RimitShiwakeDenpyoCount Then
            Return False
        End If

        ' Data is stored only when no row has both GyoKbn = 0 and ShiwakeSerialNumber = 0;
        ' otherwise the method still returns True but keeps the previous list data.
        If IsNothing(ShohizeiData) = False AndAlso ShohizeiData.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 0 And ShiwakeSerialNumber = 0").Length = 0 Then
            ListData = ShohizeiData
        End If

        ' True means only that the row limit was not reached, not that the list data was replaced.
        Return True
    End Function

    ''' <summary>
    ''' 通常のエラーリストのデータを設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="meisaiData">回送する通常のエラーリスト出力明細データ</param>
    ''' <param name="number">検索するシーケンス番号</param>
    ''' <returns>True 検索成功 False 検索失敗</returns>
    ''' <remarks></remarks>
    Public Function SetShiwakeData(ByVal userContext As UserContextData, ByVal meisaiData As CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiDataTable, ByVal number As String) As Boolean
        Dim gw As New ServiceGateway.ZaiKcErrorCheckListControlLogicGW
        Dim Shiwakedata As CZaiShiwakeErrorListMeisaiData
        Shiwakedata = gw.SetShiwakeData(userContext, meisaiData, number)
        ' Same limit and storing rule as SetShohizeiData, applied to the ordinary error list
        ' table.
        If Shiwakedata.C_ZaiShiwakeErrorListMeisai.Rows.Count >= RimitShiwakeDenpyoCount Then
            Return False
        End If
        If IsNothing(Shiwakedata) = False AndAlso Shiwakedata.C_ZaiShiwakeErrorListMeisai.Select("GyoKbn = 0 And ShiwakeSerialNumber = 0").Length = 0 Then
            ListData = Shiwakedata
        End If

        Return True
    End Function

    ''' <summary>
    ''' Looks up the neighbouring control in the parent's tab order and acts only when it is exactly
    ''' this type, so other controls or subclasses receive no focus. Going backward lands on the
    ''' neighbour's last record and going forward on its first; a neighbour whose list data is
    ''' Nothing gets focus on its no-data grid at 0, 0, 0.
    ''' </summary>
    Private Sub SetNextFocus(ByVal forward As Boolean)
        Dim fNextControl As Control
        fNextControl = Me.Parent.GetNextControl(Me, forward)
        If fNextControl Is Nothing = False AndAlso fNextControl.GetType Is GetType(ZaiKcErrorCheckListControl) Then
            Dim fnextErrorList As ZaiKcErrorCheckListControl
            fnextErrorList = CType(Me.Parent.GetNextControl(Me, forward), ZaiKcErrorCheckListControl)
            If forward = False Then
                If fnextErrorList.m_ListData Is Nothing = True Then
                    fnextErrorList.dgdNoDataMessage.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                    fnextErrorList.dgdNoDataMessage.Focus()
                Else
                    fnextErrorList.dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(fnextErrorList.dgdShiwakeErrorList.MaxMRows - 1, 0, 0)
                    fnextErrorList.dgdShiwakeErrorList.Focus()
                End If
            Else
                If fnextErrorList.m_ListData Is Nothing = True Then
                    fnextErrorList.dgdNoDataMessage.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                    fnextErrorList.dgdNoDataMessage.Focus()
                Else
                    fnextErrorList.dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                    fnextErrorList.dgdShiwakeErrorList.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scrolls the parent, which must be a Panel or the casts throw, by the height of the active
    ''' record when the estimated position of the active row nears the panel edge. Every record is
    ''' assumed to be as tall as the active one. For example, with record height 39, Row 5,
    ''' Location.Y 0 and grid Y 20, moving forward estimates 0 + 39 * 7 + 20 = 293; in a 300-pixel
    ''' panel, 300 - 39 = 261 is less than 293, so the scroll offset grows by 39.
    ''' </summary>
    Private Sub KeyDownScroll(ByVal forward As Boolean)
        Dim p As Point
        Dim moveFlag As Boolean
        Dim parentHeight As Integer

        Dim Row As Integer = dgdShiwakeErrorList.ActivePosition.MRow
        ' Starting at -1 makes the total one less than the summed row heights, e.g. two 20-pixel
        ' rows give 39.
        Dim mrowSum As Integer = -1

        For i As Integer = 0 To dgdShiwakeErrorList.GetMRow(Row).MaxRows - 1
            mrowSum += dgdShiwakeErrorList.GetMRow(Row).GetRowHeight(i)
        Next i

        moveFlag = False
        ' The AutoScrollPosition getter reports a negative Y, so it is negated to get the positive
        ' offset that the setter expects.
        Dim scrollValue As Integer = -CType(Me.Parent, Panel).AutoScrollPosition.Y

        If forward = True Then
            Dim activeControlLocation As Integer

            parentHeight = DirectCast(Me.Parent, Panel).Height

            activeControlLocation = Me.Location.Y + (mrowSum * (Row + 2)) + Me.dgdShiwakeErrorList.Location.Y

            If parentHeight - mrowSum < activeControlLocation Then
                p = New System.Drawing.Point(0, scrollValue + mrowSum)
                moveFlag = True
            End If
        Else
            Dim activeControlLocation As Integer

            parentHeight = DirectCast(Me.Parent, Panel).Height

            ' The backward estimate uses only one record height, not the row index, and scrolls up
            ' by mrowSum when it lies above the panel height minus that height.
            activeControlLocation = Me.Location.Y + (mrowSum) + Me.dgdShiwakeErrorList.Location.Y

            If parentHeight - mrowSum > activeControlLocation Then
                p = New System.Drawing.Point(0, scrollValue - mrowSum)
                moveFlag = True
            End If
        End If
        If moveFlag = True Then
            CType(Me.Parent, Panel).AutoScrollPosition = p
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no callback was assigned.
    ''' </summary>
    Private Sub EnteredDenpyo(ByVal row As DataRow)
        If m_EnteredDataEvent Is Nothing = False Then
            m_EnteredDataEvent.Invoke(row)
        End If
    End Sub

    ''' <summary>
    ''' Focuses the first row whose serial number column matches, so with duplicates the earliest
    ''' wins. With no match it falls back to row 0, and with list data of Nothing it focuses the
    ''' no-data grid instead.
    ''' </summary>
    Public Sub ShiwakeDenpyoSelect(ByVal selectSerialNumber As Integer)
        If m_ListData Is Nothing = False Then
            Dim selectFlag As Boolean = False

            For i As Integer = 0 To m_ListData.Tables(0).Rows.Count - 1
                If NullReplace.NInt(m_ListData.Tables(0).Rows(i).Item(ColumnShiwakeSerialNumber)) = selectSerialNumber Then
                    dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, 0, 0)
                    dgdShiwakeErrorList.Focus()
                    selectFlag = True
                    Exit For
                End If
            Next

            If selectFlag = False Then
                dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                dgdShiwakeErrorList.Focus()
            End If
        Else
            dgdNoDataMessage.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
            dgdNoDataMessage.Focus()
        End If
    End Sub

End Class
