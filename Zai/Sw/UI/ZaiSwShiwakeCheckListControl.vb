' Shows one titled section of journal search results in an ElTabelle grid, one multi-row per
' result row, with a checkbox in column 0 that the user toggles by clicking or pressing Space. On
' Load the control builds a grid template with two image combo editors filled from the host form's
' image lists, binds CheckListData, fills the icon, date and account cells, and then sizes itself
' to the row count. Several sections sit in a scrolling parent Panel. The arrow, Enter and Tab
' keys move through rows inside the grid, hand focus to the neighbouring section at either end,
' and scroll the panel as they go. GetSelectedSerialNumber later reads back the serial numbers of
' the checked rows.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI


Public Class ZaiSwShiwakeCheckListControl
    Inherits ZaiFw2ErrorCheckListControl


    ''' <summary>
    ''' SetGridData binds this data and GetSelectedSerialNumber indexes it by grid row, so it must
    ''' be set before the control's Load event fires.
    ''' </summary>
    Private _CheckListData As CZaiShiwakeSearchKekkaInfoData = Nothing

    ''' <summary>
    ''' Copied into the title label only on Load, so a change made after Load does not update the
    ''' label.
    ''' </summary>
    Private _CheckListTitle As String = String.Empty

    ''' <summary>
    ''' GetShiwakeDenpyoExtensionIconTypeValue searches this by serial number for every result row,
    ''' so it must be set before Load. A result with no matching row gets an empty icon value.
    ''' </summary>
    Private _ExtensionIconDS As Fw.Data.ZaiShiwakeDenpyoExtensionData


    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Public Overloads Property CheckListData As CZaiShiwakeSearchKekkaInfoData
        Get
            Return _CheckListData
        End Get
        Set(ByVal value As CZaiShiwakeSearchKekkaInfoData)
            _CheckListData = value
        End Set
    End Property

    Public Property CheckListTitle As String
        Get
            Return _CheckListTitle
        End Get
        Set(ByVal value As String)
            _CheckListTitle = value
        End Set
    End Property

    ''' <summary>
    ''' 済マーク列設定のために仕訳伝票情報を保持する
    ''' </summary>
    Public Property ExtensionIconDS As Fw.Data.ZaiShiwakeDenpyoExtensionData
        Get
            Return _ExtensionIconDS
        End Get
        Set(ByVal value As Fw.Data.ZaiShiwakeDenpyoExtensionData)
            _ExtensionIconDS = value
        End Set
    End Property


    ''' <summary>
    ''' 親パネル
    ''' </summary>
    ''' <returns>パネル</returns>
    Private ReadOnly Property MyParentPanel() As System.Windows.Forms.Panel
        Get
            ' CType throws InvalidCastException when the parent is a control other than a Panel,
            ' so this control must be hosted directly in a Panel. SetNextFocus and KeyDownScroll
            ' both scroll through this panel.
            Return CType(Parent, System.Windows.Forms.Panel)
        End Get
    End Property

    ''' <summary>
    ''' コントロールの下部分の高さ位置を返す
    ''' </summary>
    ''' <returns>Y座標</returns>
    Public ReadOnly Property BottomLocation() As Integer
        Get
            ' Returns the same value as GetBottomLocationY, in the parent's coordinates.
            Return Me.Location.Y + Me.Height
        End Get
    End Property


    Private Sub MyLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Returning here means SetGridData, which needs the data and the host form, never runs in
        ' the designer.
        If DesignMode Then
            Exit Sub
        End If

        lblSerchPattern.Text = Me.CheckListTitle

        '----------------------------
        '初期設定
        '----------------------------
        Me.SetGridData()

        ' With the grid's own Tab and Enter movement turned off, dgdShiwakeErrorList_KeyDown
        ' handles those keys itself, so it can pass focus to the next section at either end.
        dgdShiwakeErrorList.Controller.IsCellMoveOnTab = False
        dgdShiwakeErrorList.Controller.IsFocusMoveOnEnter = False
        dgdShiwakeErrorList.Controller.IsMoveOnTab = False


        dgdShiwakeErrorList.ImeMode = System.Windows.Forms.ImeMode.Disable

    End Sub

    ''' <summary>
    ''' キー押下時処理
    ''' </summary>
    Private Sub dgdShiwakeErrorList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeErrorList.KeyDown
        ' The key checks run in this order. Up and Down are handled even when Shift is held, and
        ' Space toggles whether or not Shift is held. Only Shift with Enter or Tab reaches the
        ' Shift branch.
        If e.KeyCode = Keys.Up Then
            If Me.dgdShiwakeErrorList.ActivePosition.MRow = 0 Then
                'そのセクションではすでに一番上の項目なので、次のセクションへ移動
                Me.SetNextFocus(False)
            Else
                Me.KeyDownScroll(False)
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Me.dgdShiwakeErrorList.ActivePosition.MRow = Me.dgdShiwakeErrorList.MaxMRows - 1 Then
                'そのセクションではすでに一番下の項目なので、次のセクションへ移動
                Me.SetNextFocus(True)
            Else
                Me.KeyDownScroll(True)
            End If
        ElseIf e.KeyCode = Keys.Space Then
            ' Space reuses the click handler, which toggles the active row's checkbox. Setting
            ' Handled keeps the grid from also acting on the key.
            Me.dgdShiwakeErrorList_CellClick(dgdShiwakeErrorList, New GrapeCity.Win.ElTabelle.MClickEventArgs(dgdShiwakeErrorList.ActivePosition))
            e.Handled = True
        ElseIf e.Shift Then
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                ' Shift with Enter or Tab moves upward, the reverse of plain Enter or Tab. On the
                ' first row it gives focus to the previous section instead.
                If Me.dgdShiwakeErrorList.ActivePosition.MRow = 0 Then
                    'そのセクションではすでに一番上の項目なので、次のセクションへ移動
                    Me.SetNextFocus(False)
                Else
                    dgdShiwakeErrorList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MoveUpFocusToNextCell)
                    Me.KeyDownScroll(False)
                End If
            End If
        ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            If Me.dgdShiwakeErrorList.ActivePosition.MRow = Me.dgdShiwakeErrorList.MaxMRows - 1 Then
                'そのセクションではすでに一番下の項目なので、次のセクションへ移動
                Me.SetNextFocus(True)
            Else
                dgdShiwakeErrorList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MoveDownwardFocusToNextCell)
                Me.KeyDownScroll(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' セルクリック時処理
    ''' </summary>
    Private Sub dgdShiwakeErrorList_CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShiwakeErrorList.CellClick
        ' The position is always column 0 of the active row, whatever cell was clicked, so every
        ' click or Space toggles that row's checkbox. The NBool reading of the stored value is
        ' inverted and written back.
        Dim pos As New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeErrorList.ActivePosition.MRow, 0)

        dgdShiwakeErrorList.Controller.SetDBValue(pos, Not NBool(dgdShiwakeErrorList.Controller.GetDBValue(pos)))
    End Sub

    ''' <summary>
    ''' コントロールの高さを設定
    ''' </summary>
    ''' <remarks>高さを求める</remarks>
    Private Sub SetHeight()
        ' The height grows by 40 for each result row, plus the label height and 4. For example, a
        ' 20 pixel label and 3 rows give 20 + 120 + 4 = 144.
        Me.Height = Me.lblSerchPattern.Height + (40 * Me.CheckListData.C_ZaiShiwakeSearchKekkaInfo.Rows.Count) + 4
    End Sub

    ''' <summary>
    ''' コントロールにデータを設定する
    ''' </summary>
    Private Sub SetGridData()
        ' CType requires the host form to be frmZaiSwShiwakeOverlapCheck. Its ClipNoteImageList
        ' and FintechImageList supply the icons for the two combo editors.
        Dim MyParentForm As frmZaiSwShiwakeOverlapCheck = CType(Me.ParentForm, frmZaiSwShiwakeOverlapCheck)

        'クローンを作成し、値をセットする
        Dim newTemplate As GrapeCity.Win.ElTabelle.Template = CType(Me.dgdShiwakeErrorList.Template.Clone(), GrapeCity.Win.ElTabelle.Template)

        ' A read-only, label-style combo with no dropdown, which only shows the image picked by
        ' the cell's value.
        Dim supercombo As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = Nothing
        supercombo = New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor()
        supercombo.Editable = False
        supercombo.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.List
        supercombo.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.Label
        supercombo.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Never
        supercombo.ImageWidth = 30

        Dim myitem As GrapeCity.Win.ElTabelle.Editors.ComboItem = Nothing
        ' Each item's value is its image index as a string, so a cell holding "3" shows the fourth
        ' image. An empty image list leaves the combo with no items.
        For i As Integer = 0 To MyParentForm.ClipNoteImageList.Images.Count - 1
            myitem = New GrapeCity.Win.ElTabelle.Editors.ComboItem()
            myitem.Value = i.ToString()
            myitem.Content = i.ToString()
            myitem.Image = MyParentForm.ClipNoteImageList.Images(i)
            supercombo.Items.Add(myitem)
        Next
        newTemplate.Cells(1, 1).Editor = supercombo

        Dim supercomboFintech As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = Nothing
        supercomboFintech = New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor()
        supercomboFintech.Editable = False
        supercomboFintech.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.List
        supercomboFintech.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.Label
        supercomboFintech.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Never
        supercomboFintech.ImageWidth = 15

        For i As Integer = 0 To MyParentForm.FintechImageList.Images.Count - 1 Step 1
            myitem = New GrapeCity.Win.ElTabelle.Editors.ComboItem()
            myitem.Value = i.ToString()
            myitem.Content = i.ToString()
            myitem.Image = MyParentForm.FintechImageList.Images(i)
            supercomboFintech.Items.Add(myitem)
        Next
        newTemplate.Cells(2, 1).Editor = supercomboFintech
        myitem = Nothing

        ' The edited clone takes effect by saving it to an in-memory stream and loading that
        ' stream back into the grid.
        Using ms = New System.IO.MemoryStream()
            GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(ms, newTemplate)
            dgdShiwakeErrorList.LoadTemplate(ms)
        End Using

        ' Redraw stays off while the rows are filled, and Finally turns it back on even if filling
        ' a row throws.
        Try
            dgdShiwakeErrorList.Redraw = False

            'setData
            dgdShiwakeErrorList.DataSource = CheckListData.C_ZaiShiwakeSearchKekkaInfo


            Dim kekkaRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = Nothing
            Dim clipnoteImage As String = String.Empty
            Dim fintechImage As String = String.Empty

            ' Grid row i is filled from table row i. GetSelectedSerialNumber relies on the same
            ' index mapping.
            For i As Integer = 0 To CheckListData.C_ZaiShiwakeSearchKekkaInfo.Count - 1 Step 1
                kekkaRow = CheckListData.C_ZaiShiwakeSearchKekkaInfo(i)

                ' The icon value comes from the extension data. It is "" when the serial number
                ' has no extension row.
                Me.dgdShiwakeErrorList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 2, 1), Me.GetShiwakeDenpyoExtensionIconTypeValue(kekkaRow.SerialNumber))

                ' When DenpyoDate is null, the month and day cells are left as they are.
                If Not kekkaRow.IsDenpyoDateNull Then
                    Me.dgdShiwakeErrorList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 3), kekkaRow.DenpyoDate.Month)
                    Me.dgdShiwakeErrorList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 4), kekkaRow.DenpyoDate.Day)
                End If

                ' Columns 6 and 9 show the kari-side and kashi-side names. Each gets its bumon
                ' code appended when one is present.
                Me.dgdShiwakeErrorList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 6), CreateKomokuNameValue(kekkaRow.KariBumonCode, kekkaRow.KariHyojiName))
                Me.dgdShiwakeErrorList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 9), CreateKomokuNameValue(kekkaRow.KashiBumonCode, kekkaRow.KashiHyojiName))

            Next
        Finally
            dgdShiwakeErrorList.Redraw = True
        End Try
        ' The height is set only after binding, because SetHeight counts the rows of the bound
        ' table.
        Me.SetHeight()

    End Sub


    ''' <summary>
    ''' 済マーク処理
    ''' </summary>
    Private Function GetShiwakeDenpyoExtensionIconTypeValue(serialNumber As Integer) As String
        Dim result As String = String.Empty

        ' The finder looks up the typed table by its key of JimushoID, NaibuID and serial number,
        ' taking the first two from UserContext. It returns Nothing when no row matches.
        Dim dr As Fw.Data.ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = ExtensionIconDS.M_ZaiShiwakeDenpyoExtension.FindByJimushoIDNaibuIDSerialNumber(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, serialNumber)

        If Not dr Is Nothing Then
            ' Returns AnalysisPositionX as text, raised by 6 only when X is 1 and ImageType is
            ' "5". So X=1 with "5" gives "7", X=1 with any other type gives "1", and X=4 gives
            ' "4".
            result = CStr(dr.AnalysisPositionX + If(dr.AnalysisPositionX = 1 AndAlso dr.ImageType = "5", 6, 0))

        End If
        Return result
    End Function

    ''' <summary>
    ''' カラムに設定する科目名＋補助コードを作成
    ''' </summary>
    Private Function CreateKomokuNameValue(bumonCode As String, KamokuHyojiName As String) As String
        Dim result As String = String.Empty

        ' Without a bumon code, the display name is returned unchanged. Otherwise the name is
        ' right-padded to at least 12 characters and passed to StringDivide with 1 and 12, and the
        ' first element of the result is joined to the code with a single space.
        If String.IsNullOrEmpty(bumonCode) Then
            result = KamokuHyojiName
        Else
            result = String.Format("{0} {1}", StringDivide(KamokuHyojiName.PadRight(12), 1, 12)(0), bumonCode)
        End If

        Return result
    End Function

    ''' <summary>
    ''' 次のフォーカスセクションに移動する（タブ順に並んでいるので非常に簡易的に移動する）
    ''' </summary>
    ''' <param name="isForward">順方向へ移動する場合、True</param>
    Private Sub SetNextFocus(ByVal isForward As Boolean)
        ' GetNextControl follows the parent's tab order, so the sections must sit in that order
        ' from top to bottom. If the neighbour is a control of any other type (not Nothing),
        ' nothing happens.
        Dim nextControl As System.Windows.Forms.Control = CType(Parent.GetNextControl(Me, isForward), System.Windows.Forms.Control)

        If TypeOf nextControl Is ZaiSwShiwakeCheckListControl Then
            Dim curControl As ZaiSwShiwakeCheckListControl = CType(nextControl, ZaiSwShiwakeCheckListControl)

            ' Moving backward lands on the previous section's last row; moving forward lands on
            ' the next section's first row.
            If isForward = False Then
                '逆が順（上が下）の場合、下のセクションにフォーカスをセットする
                curControl.SetActiveGridBottom()

                '自分の親パネルの高さがセクションより小さかったらスクロール
                If MyParentPanel.Height < nextControl.Height Then
                    ' Scrolls so that the previous section's bottom, plus one grid row height,
                    ' comes into view. For example, Y 300, height 200, panel height 150 and row
                    ' height 20 give 300 + 200 - 150 + 20 = 370.
                    MyParentPanel.AutoScrollPosition = New Point(nextControl.Location.X, nextControl.Location.Y + nextControl.Height - MyParentPanel.Height + Me.dgdShiwakeErrorList.GetMRow(0).GetRowHeight(0))
                End If
            Else
                '1つ上の項目にフォーカスを取りたい場合
                curControl.SetActiveGridTop()
            End If

            curControl = Nothing
        ElseIf nextControl Is Nothing Then
            '最後のコントロール(退避用)の場合は、次の操作選択にフォーカスを移す
            Parent.Parent.SelectNextControl(Parent, isForward, True, False, True)
        End If
    End Sub

    ''' <summary>
    ''' キー押下時にスクロールをする
    ''' </summary>
    ''' <param name="forward">順方向へ移動する場合、True</param>
    Private Sub KeyDownScroll(ByVal forward As Boolean)
        Dim sb As Point = New Point()

        'セクション内の移動
        Dim nowRow As Integer = Me.dgdShiwakeErrorList.ActivePosition.MRow
        ' Because the sum starts at -1, it ends one less than the total of the active multi-row's
        ' sub-row heights. For example, two 20 pixel sub-rows give 39.
        Dim rowHeight As Integer = -1 'アクティブセクション内での１行の幅
        For i As Integer = 0 To CType(Me.dgdShiwakeErrorList.GetMRow(nowRow).MaxRows - 1, Integer)
            rowHeight += Me.dgdShiwakeErrorList.GetMRow(nowRow).GetRowHeight(i)
        Next

        ' AutoScrollPosition reads back as a negative number, so negating it gives the current
        ' scroll offset in pixels.
        Dim nowY As Integer = -1 * MyParentPanel.AutoScrollPosition.Y 'パネルの上端のスクロールバーの位置
        Dim nowHeight As Integer = MyParentPanel.Height   'パネルの表示幅

        Dim nowBottom As Integer = 0
        Dim nowTop As Integer = 0

        If forward Then
            ' This estimates the bottom of the row after the active one. The panel scrolls down by
            ' one row height when that bottom passes the panel height minus one row.
            nowBottom = Me.Location.Y + ((rowHeight * (nowRow + 2)) + dgdShiwakeErrorList.Location.Y)
            If nowHeight - rowHeight < nowBottom Then
                sb = New Point(0, nowY + rowHeight)
            End If
        Else
            ' The upward test does not use nowRow. It compares the section's first-row offset with
            ' the panel height minus one row and, if the offset is smaller, scrolls up by one row
            ' height.
            nowTop = Me.Location.Y + rowHeight + dgdShiwakeErrorList.Location.Y
            If nowTop < nowHeight - rowHeight Then
                sb = New Point(0, nowY - rowHeight)
            End If
        End If

        ' If neither test passed, sb is still empty and the panel is not scrolled.
        If Not sb.IsEmpty Then MyParentPanel.AutoScrollPosition = sb

    End Sub

    ''' <summary>
    ''' 選択状態にあるSerialNumber(Values)を取得する
    ''' </summary>
    ''' <returns>選択状態にあるSerialNumber(Values)</returns>
    Public Function GetSelectedSerialNumber() As List(Of Integer)
        ' The capacity is the grid row count. The list keeps grid order and is empty when no row
        ' is checked.
        Dim result As New List(Of Integer)(Me.dgdShiwakeErrorList.MaxMRows)

        For i As Integer = 0 To Me.dgdShiwakeErrorList.MaxMRows - 1
            If NBool(Me.dgdShiwakeErrorList.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, 0))) Then
                ' Relies on grid row i matching table row i, as SetGridData filled them.
                result.Add(Me.CheckListData.C_ZaiShiwakeSearchKekkaInfo(i).SerialNumber)
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Y軸最大値を返す
    ''' </summary>
    Public Function GetBottomLocationY() As Integer
        Return Me.Location.Y + Me.Height
    End Function

    ''' <summary>
    ''' 先頭行へフォーカスを移動する
    ''' </summary>
    Public Sub SetActiveGridTop()
        ' Column 0 holds the checkbox, so when focus lands here Space can toggle it right away.
        Me.dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0)

        Me.dgdShiwakeErrorList.Focus()

    End Sub

    ''' <summary>
    ''' 最終行へフォーカスを移動する
    ''' </summary>
    Public Sub SetActiveGridBottom()
        ' Called by the next section's SetNextFocus(False) when moving upward from that section's
        ' top row.
        Me.dgdShiwakeErrorList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdShiwakeErrorList.MaxMRows - 1, 0)

        Me.dgdShiwakeErrorList.Focus()
    End Sub


    Private Sub ZaiSwShiwakeCheckListControl_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Drops this control's references to the shared data sets when it is disposed. The data
        ' sets themselves are not disposed here.
        CheckListData = Nothing
        ExtensionIconDS = Nothing

    End Sub
End Class
