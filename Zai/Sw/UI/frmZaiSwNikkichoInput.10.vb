' Drives the journal-entry list form: it colours the two-line records of grid dgdNikkiChoList,
' maps between positions in ShiwakeDataView and grid rows, scrolls the list, and toggles the
' filter panel, overriding hooks of frmZaiSwZaimu2InputBase. Throughout, vsbDenpyoIchiran.Value is
' the view index shown on grid row 0, so view index = scrollbar value + grid row; ScrollDenpyo and
' CheckShiwakeListAndInputArea rely on this in opposite directions. Journal rows in
' ShiwakeDataView are tied to single-entry rows in the Tannitsu tables only through SerialNumber.
' Several steps rebind the list through ReBindShiwakeDenpyo(True) after changing layout or scroll
' position.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.Dialog
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwNikkichoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

#Region "メンバ変数"

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Left empty, so this form adds nothing of its own to the initial data step.
    ''' </summary>
    Public Overrides Sub GetInitData()
        '特別に設定するものがあればここへ
    End Sub

#Region "行色設定"

    ''' <summary>
    ''' 指定行の色を設定します.	
    ''' </summary>
    ''' <param name="rowIndex">設定する行.</param>
    ''' <param name="flg">設定対象(1:仕訳内容を設定,2:摘要・手入力を設定)</param>
    ''' <param name="rowColor">設定する色</param>
    ''' <remarks></remarks>
    Private Sub SetRowColor(ByVal rowIndex As Integer, ByVal flg As Integer, ByVal rowColor As Color)

        ' Indexes past the last visible grid record are ignored; with MaxMRows = 10, valid rows
        ' are 0 to 9, and rowIndex 10 exits at once.
        If dgdNikkiChoList.MaxMRows - 1 < rowIndex Then
            Exit Sub
        End If

        ' flg is a bit set: bit 1 colours columns 4 to 6, bit 2 colours columns 7 to 9, each on
        ' both sub-rows 0 and 1 of the record, so flg = 3 colours all six columns on both lines
        ' and flg = 0 changes nothing.
        If (flg And 1) <> 0 Then
            ' 以下の段の場合のみ仕訳内容の背景色設定
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 4, 0), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 0), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 6, 0), rowColor)

            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 4, 1), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 1), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 6, 1), rowColor)
        End If

        If (flg And 2) <> 0 Then
            ' 以下の段セル
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 7, 0), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 8, 0), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 0), rowColor)

            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 7, 1), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 8, 1), rowColor)
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 1), rowColor)

        End If

        ' With isFormColorChange set, the same bits also set the text colour of those cells, using
        ' formBackColor rather than rowColor.
        If isFormColorChange = True Then
            If (flg And 1) <> 0 Then
                ' 以下の段の場合のみ仕訳内容の文字色設定
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 4, 0), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 5, 0), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 6, 0), formBackColor)

                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 4, 1), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 5, 1), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 6, 1), formBackColor)
            End If

            If (flg And 2) <> 0 Then
                ' 以下の段セル
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 7, 0), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 8, 0), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 9, 0), formBackColor)

                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 7, 1), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 8, 1), formBackColor)
                dgdNikkiChoList.Controller.SetCellForeColor(New MPosition(rowIndex, 9, 1), formBackColor)
            End If
        End If

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Returns False for every month count, so this form never reports a lock change for unfixed
    ''' months.
    ''' </summary>
    Protected Overrides Function GetChangeUnFixLock(Optional ByVal tsukisu As Integer = 0) As Boolean
        Return False
    End Function

    Protected Overrides Sub SetFunctionSF5Key(ByVal sender As Object)
        ' The SF5 function is applied only in edit mode; in any other mode the key does nothing.
        If CurrentInputAreaMode <> InputAreaMode.Edit Then
            Return
        End If

        SetFunction(FunctionType.SF5Key, "")
    End Sub

#Region "処理の共通化用に作られたオーバーライド関数"
    Protected Overrides Function IsSelectedNoKakuteiTsuki() As Boolean
        ' Returns True at the first month in FromTsukisu..ToTsukisu for which both checks are
        ' False; if FromTsukisu exceeds ToTsukisu the loop is skipped and the result is False.
        For index As Integer = FromTsukisu To ToTsukisu
            If (GetUseOtherUser(index) = False) AndAlso (GetFixLockNoneGetsujiSelector(index) = False) Then
                Return True
            End If
        Next

        Return False
    End Function
#End Region

    ''' <summary>
    ''' 指定された伝票行から最も近い次の伝票行を取得する
    ''' </summary>
    ''' <param name="index"></param>
    ''' <param name="isForward">trueは前への検索。 false は後ろへの検索</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNextShiwakeData(ByVal index As Integer, ByVal isForward As Boolean) As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
        ' The base method signals "no further journal row" with -1, which becomes Nothing here;
        ' otherwise the index is read from ShiwakeDataView.
        Dim nextIndex As Integer = MyBase.GetNextShiwakeIndex(index, isForward)
        If nextIndex = -1 Then
            Return Nothing
        Else
            Return DirectCast(ShiwakeDataView(nextIndex).Row, CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow)
        End If

    End Function

    ''' <summary>
    ''' 伝票ブック上の行インデックスから現在の伝票ビュー上のインデックスを取得する
    ''' </summary>
    ''' <param name="index"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNikkichoIndexShiwakeData(ByVal index As Integer) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' An index beyond the end of the view yields Nothing rather than an exception.
        If index > ShiwakeDataView.Count - 1 Then
            Return Nothing
        End If
        Dim tmp As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = DirectCast(ShiwakeDataView(index).Row, CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow)

        If tmp Is Nothing Then
            Return Nothing
        End If

        ' Matching is by SerialNumber only; FirstOrDefault returns Nothing when no single-entry
        ' row matches and the first one when several do.
        Return ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) x.SerialNumber = tmp.SerialNumber)
    End Function

    ''' <summary>
    ''' 伝票を直接スクロールします。（カーソルも移動する）
    ''' </summary>
    ''' <param name="targetIndex">移動する伝票インデックス</param>
    ''' <remarks></remarks>
    Private Sub ScrollDenpyo(ByVal targetIndex As Integer)
        ' scope is the target's grid row under the current scroll value. With MaxMRows = 10, Value
        ' = 20 and target 35, scope 15 exceeds 9, so Value becomes 20 + 15 - 9 = 26 and scope 9,
        ' putting the target on the last visible row; with target 18, scope -2 sets Value to 18
        ' and scope to 0, putting it on the top row.
        Dim scope As Integer = targetIndex - vsbDenpyoIchiran.Value
        If dgdNikkiChoList.MaxMRows - 1 < scope Then
            '伝票スクロールバーの位置を移動
            vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Value + scope - (dgdNikkiChoList.MaxMRows - 1)
            scope = targetIndex - vsbDenpyoIchiran.Value
        ElseIf scope <= 0 Then
            '伝票スクロールバーの位置を移動
            vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Value + scope
            scope = targetIndex - vsbDenpyoIchiran.Value
        End If

        ' If grid drawing is switched off, the list is rebound before the scrollbar is refreshed.
        If dgdNikkiChoList.Redraw = False Then ReBindShiwakeDenpyo(True)
        vsbDenpyoIchiran.Refresh()

        Dim byackcol As Color

        'カーソルをスクロールバーの位置に移動
        If dgdNikkiChoList.MaxMRows > 0 Then
            ' The cursor ends on column 0 of sub-row 1 of the target record, reached by setting
            ' column 2 of sub-row 0 first.
            dgdNikkiChoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(scope, 2, 0)

            dgdNikkiChoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(scope, 0, 1)

            If CurrentInputAreaMode = InputAreaMode.Add Then
                If dgdNikkiChoList.ActiveCell IsNot Nothing Then dgdNikkiChoList.ActiveCell.BackColor = byackcol
            End If
        End If


    End Sub

    ''' <summary>
    ''' 関連検索の一覧作成を行います
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub CallRenzokuSearchShiji()
        ' Without the option licence "VerR07" no related-search list is built.
        If IsOptionLicence("VerR07") = False Then Exit Sub

        ' Single-entry rows are indexed by SerialNumber; when a serial repeats, the first row is
        ' kept.
        Dim dic As New Dictionary(Of Integer, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In TannitsuShiwakeData.C_ZaiTannitsuInfo.Rows
            If dic.ContainsKey(dr.SerialNumber) = False Then
                dic.Add(dr.SerialNumber, dr)
            End If
        Next
        Dim renzokuTanitsuData As New CZaiTannitsuInfoData
        ' Rows are collected in search-result order, and results with no matching single-entry row
        ' are skipped, so the new table can be shorter than the result list.
        For Each dr As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo
            Dim tanitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing
            If dic.TryGetValue(dr.SerialNumber, tanitsuRow) Then
                renzokuTanitsuData.C_ZaiTannitsuInfo.ImportRow(tanitsuRow)
            End If
        Next

        ' The collected rows are handed over through the shared interface data before the
        ' related-search display is opened with -1, -1 and Nothing.
        ShiwakeInterfaceData.NikkichoMotochoTanitsuData = renzokuTanitsuData
        Me.ShowRenzokuSearchShiji(-1, -1, Nothing)


    End Sub

    Private Sub FilterPanelControl()

        Try

            ' Sheet redraw is suspended for the resize and restored in Finally, even if the rebind
            ' throws.
            MyBase.SetSheetRedraw(False)

            '独自の制御として、高さの判断で絞込エリアが開いているのか、閉じているのかを判断している
            If pnlBaseUserArea.Height = btnFilter.Top + btnFilter.Height Then
                ' Opening the panel stretches the user area down to the bottom of pnlFilter.
                pnlBaseUserArea.Height = pnlFilter.Location.Y + pnlFilter.Height
                btnFilter.Text = "▲絞込指示"
                btnFilter.Appearance.ForeColor = Nothing
            Else
                ' Closing it shrinks the area to the bottom of the button, which is the height the
                ' check above tests for.
                pnlBaseUserArea.Height = btnFilter.Top + btnFilter.Height

                btnFilter.Text = "▽絞込指示"
                ' While closed, red button text shows that a row filter is still applied to the
                ' view.
                If ShiwakeDataView.RowFilter <> String.Empty Then
                    btnFilter.Appearance.ForeColor = System.Drawing.Color.Red
                Else
                    btnFilter.Appearance.ForeColor = Nothing
                End If

            End If

            ' The panel sizes are recalculated before rebinding so the list uses the new height.
            MyBase.PanelSizeSetting()

            ReBindShiwakeDenpyo(True)
        Finally

            MyBase.SetSheetRedraw(True)

        End Try

    End Sub

    Protected Overrides Sub SetShiwakeFilterEnabled(ByVal isEnabled As Boolean)

        ' The filter panel and its toggle button are always enabled or disabled together.
        pnlFilter.Enabled = isEnabled
        btnFilter.Enabled = isEnabled

    End Sub

    Protected Overrides Function GetShiwakeSortKey() As String
        ' Both orders start with the month count and end with SerialNumber as the final tie-break;
        ' kind "1" orders by input sequence, any other value by date, then journal number, then
        ' input sequence.
        If MyDataHolder.SortNumberKbn = "1" Then
            Return "Tsukisu asc,InputSortNumber asc,SerialNumber asc"
        Else
            Return "Tsukisu asc,DenpyoDate asc,Denpyonumber asc,InputSortNumber asc,SerialNumber asc"
        End If

    End Function

    ''' <summary>
    ''' リストとインプットエリアのデータが異なる場合対応を取る
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub CheckShiwakeListAndInputArea()
        Dim wkIndex As Integer

        ' Only acts when the grid has a non-negative active row that stays highlighted; the scroll
        ' value plus that row gives the view index, the reverse of the mapping in ScrollDenpyo.
        If 0 <= dgdNikkiChoList.ActivePosition.MRow AndAlso dgdNikkiChoList.KeepHighlighted Then
            wkIndex = vsbDenpyoIchiran.Value + dgdNikkiChoList.ActivePosition.MRow
            If CurrentDenpyoIndex <> wkIndex Then
                ' The input area is redisplayed only when it shows a different journal entry than
                ' the list's active row.
                ShowInputAreaByIndex(vsbDenpyoIchiran.Value + dgdNikkiChoList.ActivePosition.MRow, False, True, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Forwards the duplicate-stacker event to the handler method of the form.
    ''' </summary>
    Private Sub OnShiwakeStackerDuplicate(ByVal value As Boolean) Handles Me.ShiwakeStackerDuplicateEvent
        frmZaiSwNikkichoInput_ShiwakeSrackDuplicateEvent()
    End Sub

End Class
