' Builds the client-selection dialog and collects its result. A derived form fills the
' three-column sheet and the matching DataView. This base form then turns the chosen sheet rows
' into KomonsakiSelectData objects in KomonsakiSelectCollection. Typing a number moves the active
' cell to the row with that code; F10, or a double click outside multi-select mode, confirms, and
' F12 cancels. In multi-select mode rows are marked with Space, a double click or the all-select
' button, and m_Marked holds those row indexes until Confirm. Sheet row r is read from row r of
' the view, so the view must list rows in the sheet's order.
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>選択された顧問先(ユーザーコンテキストの顧問先情報と同じ項目)</summary>
    <Serializable()>
    Public Class KomonsakiSelectData
        Inherits UserContextData.KomonsakiInfo
    End Class

    ''' <summary>顧問先選択の結果の一件</summary>
    Public Class KomonsakiSelectItem
        Public Sub New(ByVal komonsaki As KomonsakiSelectData)
            Me.Komonsaki = komonsaki
        End Sub
        ''' <summary>選択された顧問先</summary>
        Public ReadOnly Property Komonsaki As KomonsakiSelectData
    End Class

    ''' <summary>顧問先選択の結果(選ばれた順)</summary>
    Public Class KomonsakiSelectCollection
        ''' <summary>
        ''' Items are kept in the order Confirm adds them, which is ascending row order for marked
        ''' rows.
        ''' </summary>
        Private ReadOnly m_Items As New List(Of KomonsakiSelectItem)()

        Public ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1; any other value throws from the List indexer.
        ''' </summary>
        Public Function GetKomonsakiSelectData(ByVal index As Integer) As KomonsakiSelectItem
            Return m_Items(index)
        End Function

        ''' <summary>
        ''' These members are Friend, so only code in this assembly fills or empties the result;
        ''' callers outside it only read.
        ''' </summary>
        Friend Sub Add(ByVal item As KomonsakiSelectItem)
            m_Items.Add(item)
        End Sub

        Friend Sub Clear()
            m_Items.Clear()
        End Sub
    End Class

    ''' <summary>
    ''' 顧問先選択画面の基本。顧問先一覧(shtKomonsakiList、列はコード・名称・事業年度)と顧問先番号の入力欄を持ちます。
    ''' 一覧の内容(KomonsakiDataset / KomonsakiDataview と一覧への表示)は派生画面が作ります。
    ''' 番号を入力するとその顧問先の行へ移ります。F10(確定)または行のダブルクリックで、現在の行
    ''' (IsMultiSelectMode では印を付けた行、なければ現在の行)を KomonsakiSelectCollection に入れて OK で閉じ、
    ''' F12(終了)で Cancel で閉じます。IsMultiSelectMode では Space で行の印を切り替え、btnAllSelect で全行に印を付けます。
    ''' </summary>
    Public Class KomonsakiSelectBase
        Inherits FormBase

        ''' <summary>
        ''' Sheet column 0 holds the code that the number entry is matched against.
        ''' </summary>
        Private Const ColumnKomonsakiID As Integer = 0
        ''' <summary>
        ''' This is the background of marked rows; unmarking sets Color.Empty on each cell instead.
        ''' </summary>
        Private Shared ReadOnly MarkColor As Color = Color.LightSkyBlue

        Protected Friend WithEvents uclHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclFunction As JalnorexFunctionControl
        Protected Friend WithEvents dgdKomonsakiList As WorkBook
        Protected Friend WithEvents shtKomonsakiList As JalnorexSheet
        Protected Friend WithEvents lblKomonsakiSelect As JalnorexLabel
        Protected Friend WithEvents txtKomonsakiSelect As JalnorexNumericEditor
        Protected Friend WithEvents gpbSearch As JalnorexGroupBox
        Protected Friend WithEvents btnAllSelect As JalnorexButton
        Protected Friend WithEvents staKomonsakiSelect As JalnorexStatusBar

        ''' <summary>
        ''' Holds the row indexes of marked rows. A sorted set keeps each row once and gives Confirm
        ''' the rows in ascending order.
        ''' </summary>
        Private ReadOnly m_Marked As New SortedSet(Of Integer)()

        Public Sub New()
            MyBase.New()
            ' Controls are placed with fixed bounds that fit the 866 by 620 client size set below.
            ' The search group box and the all-select button start hidden.
            uclHeader = New JalnorexHeaderControl() With {.Name = "uclHeader", .Dock = DockStyle.Top}
            uclFunction = New JalnorexFunctionControl() With {.Name = "uclFunction", .Dock = DockStyle.Bottom}
            staKomonsakiSelect = New JalnorexStatusBar() With {.Name = "staKomonsakiSelect"}
            lblKomonsakiSelect = New JalnorexLabel() With {.Name = "lblKomonsakiSelect", .Text = "顧問先番号", .AutoSize = False}
            lblKomonsakiSelect.SetBounds(20, 490, 100, 24)
            txtKomonsakiSelect = New JalnorexNumericEditor() With {.Name = "txtKomonsakiSelect"}
            txtKomonsakiSelect.SetBounds(124, 488, 80, 24)
            btnAllSelect = New JalnorexButton() With {.Name = "btnAllSelect", .Text = "全選択", .Visible = False}
            btnAllSelect.SetBounds(760, 488, 88, 28)
            gpbSearch = New JalnorexGroupBox() With {.Name = "gpbSearch", .Visible = False}
            dgdKomonsakiList = New WorkBook() With {.Name = "dgdKomonsakiList"}
            dgdKomonsakiList.SetBounds(20, 72, 828, 409)
            shtKomonsakiList = New JalnorexSheet() With {.Name = "shtKomonsakiList", .Dock = DockStyle.Fill}
            shtKomonsakiList.MaxColumns = 3
            ' The sheet has no rows until a derived form fills it. The row loops run to MaxRows -
            ' 1, so with an empty sheet they do nothing.
            shtKomonsakiList.MaxRows = 0
            shtKomonsakiList.Columns(0).Caption = "コード"
            shtKomonsakiList.Columns(0).Width = 80
            shtKomonsakiList.Columns(1).Caption = "顧問先名"
            shtKomonsakiList.Columns(1).Width = 480
            shtKomonsakiList.Columns(2).Caption = "事業年度"
            shtKomonsakiList.Columns(2).Width = 220
            ' Cells can't be edited; the sheet is only used to choose rows.
            shtKomonsakiList.EditType = EditType.NonEditable
            dgdKomonsakiList.Controls.Add(shtKomonsakiList)
            uclFunction.F10KeyText = "確定"
            uclFunction.F12KeyText = "終了"
            Me.Controls.Add(dgdKomonsakiList)
            Me.Controls.Add(gpbSearch)
            Me.Controls.Add(lblKomonsakiSelect)
            Me.Controls.Add(txtKomonsakiSelect)
            Me.Controls.Add(btnAllSelect)
            Me.Controls.Add(uclFunction)
            Me.Controls.Add(staKomonsakiSelect)
            Me.Controls.Add(uclHeader)
            Me.ClientSize = New Size(866, 620)
            Me.IsModalDialog = True
        End Sub

        ''' <summary>複数の顧問先を選べるか</summary>
        <DefaultValue(False)>
        Public Property IsMultiSelectMode As Boolean

        ''' <summary>一覧のもとの顧問先情報(派生画面が設定します)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property KomonsakiDataset As DataSet

        ''' <summary>一覧に表示している顧問先の並び(派生画面が設定します。一覧の行と同じ順)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property KomonsakiDataview As DataView

        ''' <summary>選ばれた顧問先</summary>
        <Browsable(False)>
        Public ReadOnly Property KomonsakiSelectCollection As New KomonsakiSelectCollection()

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' A derived form may already have shown the button. Multi-select mode can show it but
            ' never hides it. This runs before MyBase.OnLoad, so Load handlers see the final
            ' state.
            btnAllSelect.Visible = btnAllSelect.Visible OrElse IsMultiSelectMode
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>一覧の行の顧問先の並び(KomonsakiDataview、なければ一覧のデータ元)</summary>
        Private Function ListView() As DataView
            ' KomonsakiDataview comes first. Otherwise the sheet's DataSource is used if it is a
            ' DataView, or a DataTable through its DefaultView. Anything else gives Nothing, and
            ' Confirm then does nothing.
            If KomonsakiDataview IsNot Nothing Then Return KomonsakiDataview
            Dim source As Object = shtKomonsakiList.DataSource
            If TypeOf source Is DataView Then Return DirectCast(source, DataView)
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            Return Nothing
        End Function

        ''' <summary>入力した番号の顧問先の行へ移ります</summary>
        Private Sub txtKomonsakiSelect_ValueChanged(sender As Object, e As EventArgs) Handles txtKomonsakiSelect.ValueChanged
            Dim number As Object = txtKomonsakiSelect.Value
            ' An empty entry moves nothing.
            If number Is Nothing Then Return
            ' Rows are scanned from the top, and the first row whose code equals the number wins,
            ' so later duplicates are never reached.
            For r As Integer = 0 To shtKomonsakiList.MaxRows - 1
                Dim code As Object = shtKomonsakiList(ColumnKomonsakiID, r).Value
                Dim n As Decimal
                ' Codes are compared as numbers, so code "0012" matches an entry of 12.
                ' Non-numeric or empty codes are skipped, and if nothing matches the active cell
                ' stays where it was.
                If code IsNot Nothing AndAlso Decimal.TryParse(code.ToString(), n) AndAlso n = CDec(number) Then
                    shtKomonsakiList.ActivePosition = New Position(ColumnKomonsakiID, r)
                    Return
                End If
            Next
        End Sub

        Private Sub shtKomonsakiList_CellDoubleClick(sender As Object, e As ClickEventArgs) Handles shtKomonsakiList.CellDoubleClick
            ' Negative rows are not data rows and are ignored.
            If e.Row < 0 Then Return
            ' In multi-select mode a double click only toggles the mark; confirming is left to
            ' F10.
            If IsMultiSelectMode Then
                ToggleMark(e.Row)
            Else
                Confirm()
            End If
        End Sub

        Private Sub shtKomonsakiList_KeyDown(sender As Object, e As KeyEventArgs) Handles shtKomonsakiList.KeyDown
            If IsMultiSelectMode AndAlso e.KeyCode = Keys.Space Then
                ToggleMark(shtKomonsakiList.ActivePosition.Row)
                ' Handled keeps the sheet from also processing the Space key.
                e.Handled = True
            End If
        End Sub

        Private Sub btnAllSelect_Click(sender As Object, e As EventArgs) Handles btnAllSelect.Click
            For r As Integer = 0 To shtKomonsakiList.MaxRows - 1
                ' Only unmarked rows are toggled, so every row ends up marked and nothing is
                ' unmarked here.
                If Not m_Marked.Contains(r) Then ToggleMark(r)
            Next
        End Sub

        Private Sub ToggleMark(ByVal row As Integer)
            ' Indexes outside the sheet, such as a missing active row, are ignored.
            If row < 0 OrElse row >= shtKomonsakiList.MaxRows Then Return
            Dim marked As Boolean = Not m_Marked.Contains(row)
            If marked Then m_Marked.Add(row) Else m_Marked.Remove(row)
            ' All columns of the row are colored so the mark shows across the whole line.
            For c As Integer = 0 To shtKomonsakiList.MaxColumns - 1
                shtKomonsakiList(c, row).BackColor = If(marked, MarkColor, Color.Empty)
            Next
        End Sub

        Private Sub uclFunction_F10KeyDown() Handles uclFunction.F10KeyDown
            Confirm()
        End Sub

        Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
            ' Cancel leaves KomonsakiSelectCollection as it was.
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End Sub

        ''' <summary>選んだ行の顧問先を結果に入れて OK で閉じます(行がなければ閉じません)</summary>
        Protected Sub Confirm()
            Dim rows As New List(Of Integer)()
            ' In multi-select mode, marks take priority. With no marks, or outside that mode, the
            ' active row is used, and an empty sheet gives no rows. Example: marks on rows 4 and 1
            ' give rows 1, then 4.
            If IsMultiSelectMode AndAlso m_Marked.Count > 0 Then
                rows.AddRange(m_Marked)
            ElseIf shtKomonsakiList.MaxRows > 0 Then
                rows.Add(shtKomonsakiList.ActivePosition.Row)
            End If
            Dim view As DataView = ListView()
            ' With nothing to choose or no view, the dialog stays open and the previous result is
            ' kept.
            If rows.Count = 0 OrElse view Is Nothing Then Return
            ' The previous result is replaced only once there is something to read.
            KomonsakiSelectCollection.Clear()
            For Each r As Integer In rows
                ' Rows past the end of the view are skipped, so the dialog can close with OK
                ' holding fewer items, even none.
                If r < 0 OrElse r >= view.Count Then Continue For
                KomonsakiSelectCollection.Add(New KomonsakiSelectItem(ToSelectData(view(r).Row)))
            Next
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End Sub

        Private Shared Function ToSelectData(ByVal row As DataRow) As KomonsakiSelectData
            Dim k As New KomonsakiSelectData()
            Dim t As DataTable = row.Table
            ' Each field is copied only when its column exists and is not DBNull; otherwise it
            ' keeps the default of a new KomonsakiSelectData. HyojiName fills Name. NaibuID is
            ' converted with CInt, and FromJigyoNendo and ToJigyoNendo with CDate.
            If t.Columns.Contains("NaibuID") AndAlso Not IsDBNull(row("NaibuID")) Then k.NaibuID = CInt(row("NaibuID"))
            If t.Columns.Contains("KomonsakiID") AndAlso Not IsDBNull(row("KomonsakiID")) Then k.KomonsakiID = row("KomonsakiID").ToString()
            If t.Columns.Contains("HyojiName") AndAlso Not IsDBNull(row("HyojiName")) Then k.Name = row("HyojiName").ToString()
            If t.Columns.Contains("FromJigyoNendo") AndAlso Not IsDBNull(row("FromJigyoNendo")) Then k.FromJigyoNendo = CDate(row("FromJigyoNendo"))
            If t.Columns.Contains("ToJigyoNendo") AndAlso Not IsDBNull(row("ToJigyoNendo")) Then k.ToJigyoNendo = CDate(row("ToJigyoNendo"))
            Return k
        End Function

    End Class

End Namespace
