' Lets the user narrow a trading-partner DataView supplied by the caller, by abbreviation,
' furigana, address, partner ID, invoice number and trade type. The caller sets the filter
' properties and TorihikisakiDateView before showing the form. On load, the form saves the view's
' current RowFilter and copies the properties into the controls. Pressing Filter builds a new
' RowFilter from the controls and applies it straight to the shared view. If rows remain, the form
' copies the control values back into the properties and closes with OK. If no rows remain, or
' Close is pressed, the saved RowFilter is put back.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Public Class frmZaiFwTorihikisakiFilter
    ''' <summary>
    ''' Holds the RowFilter the view had when the form loaded, so the caller's list can be returned
    ''' to that state when filtering finds no rows or Close is pressed.
    ''' </summary>
    Private oldFilter As String

#Region "#フィルタプロパティ"

    Public Property Ryakusho As String

    Public Property Furigana As String

    Public Property Address As String

    Public Property TorihikisakiID As String

    ''' <summary>
    ''' When True, SetFilter matches only rows whose TorihikisakiID is null or blank, and the
    ''' TorihikisakiID text is left out of the filter.
    ''' </summary>
    Public Property TorihikisakiIDEmptyKbn As Boolean

    Public Property InvoiceNumber As String

    Public Property InvoiceNumberEmptyKbn As Boolean

    ''' <summary>
    ''' 取引区分
    ''' 0: すべて、1: 仕入のみ、2: 売上のみ
    ''' </summary>
    Public Property TorihikiKbn As String

    ''' <summary>
    ''' 得意先マスター一覧テーブル。
    ''' </summary>
    Public Property TorihikisakiDateView As DataView

#End Region

#Region "#フォーム制御"

    ''' <summary>
    ''' フォームロード時に、フォームの表示
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwTorihikisakiFilter_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Must run before any SetFilter call, or the restore in btnFilter_Click and
            ' btnClose_Click would bring back a filter this form built rather than the caller's.
            oldFilter = TorihikisakiDateView.RowFilter
            OutputTorihikisakiFilter()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ロード時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' キーDown時のイベント処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwTorihikisakiFilter_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
            'f10_PFボタン（絞込）
            If e.KeyCode = Keys.F10 Then
                ' PerformClick runs the button's handler, so F10 validates exactly like a mouse
                ' click. Handled stops any further processing of the key.
                btnFilter.PerformClick()
                e.Handled = True
                Exit Sub
            End If
            'f12_PFボタン（閉じる）
            If e.KeyCode = Keys.F12 Then
                btnClose.PerformClick()
                e.Handled = True
                Exit Sub
            End If
            'f5_クリア
            If e.KeyCode = Keys.F5 Then
                ' Clear asks for confirmation first, so F5 may leave the controls unchanged.
                Clear()
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("KeyDown時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    ''' <summary>
    ''' クリアボタン押下時の処理。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            Clear()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5key押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

#End Region

#Region "#フィルタボタンクリック制御"

    ''' <summary>
    ''' フィルターボタンを押下後の動作
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
        Try
            If Not IsValidData() Then
                ' IsValidData has already applied the new conditions to the view. Without this
                ' restore, the caller's list would be left empty.
                TorihikisakiDateView.RowFilter = oldFilter
                Exit Sub
            End If
            ' The properties are updated only after validation passes, so the caller reads back
            ' the conditions that produced a non-empty result.
            SetResult()
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            UIUtil.ShowErrorMessage("絞込ボタン押下時の処理で例外が発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    System.Windows.Forms.MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub


    ''' <summary>
    ''' [閉じる]ボタン押下時に、処理を実行します。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            TorihikisakiDateView.RowFilter = oldFilter

        Catch ex As Exception
            UIUtil.ShowErrorMessage("閉じるボタン押下時の処理で例外が発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

#End Region

#Region "#チェックボックス制御"

    Private Sub chkTorihikisakiIDEmptyKbn_Click(sender As Object, e As EventArgs) Handles chkTorihikisakiIDEmptyKbn.CheckedChanged
        Try
            ' Disabling the box only shows that its text is ignored. SetFilter skips the text
            ' whenever the box is checked, yet SetResult still saves it.
            txtTorihikisakiID.Enabled = Not chkTorihikisakiIDEmptyKbn.Checked
        Catch ex As Exception
            UIUtil.ShowErrorMessage("取引先ID未設定のみ押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

    Private Sub chkInvoiceNumberEmptyKbn_Click(sender As Object, e As EventArgs) Handles chkInvoiceNumberEmptyKbn.CheckedChanged
        Try
            txtInvoiceNumber.Enabled = Not chkInvoiceNumberEmptyKbn.Checked
        Catch ex As Exception
            UIUtil.ShowErrorMessage("登録(法人)番号未設定のみ押下時の処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub

#End Region

#Region "#txtに条件を出力"

    Private Sub OutputTorihikisakiFilter()
        txtRyakusho.Text = Ryakusho
        txtFurigana.Text = Furigana
        txtAddress.Text = Address
        txtTorihikisakiID.Text = TorihikisakiID
        chkTorihikisakiIDEmptyKbn.Checked = TorihikisakiIDEmptyKbn
        txtInvoiceNumber.Text = InvoiceNumber
        chkInvoiceNumberEmptyKbn.Checked = InvoiceNumberEmptyKbn
        ' Any other value, such as "0" or Nothing, leaves the option buttons in their designer
        ' state.
        Select Case TorihikiKbn
            Case "1"
                optTorihikiKbn1.Checked = True
            Case "2"
                optTorihikiKbn2.Checked = True
        End Select
    End Sub

#End Region

#Region "#データのフィルター"

    ''' <summary>
    ''' フィルタをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFilter()
        ' The conditions are joined with AND. When none are added, the RowFilter becomes an empty
        ' string, which removes filtering and shows every row.
        Dim filterItems = New List(Of String)

        '略称
        If txtRyakusho.Text <> "" Then filterItems.Add(String.Format("{0} LIKE '%{1}%'", "SearchRyakusho", Strings.EscapeQ(StrConv(txtRyakusho.Text, VbStrConv.Uppercase Or VbStrConv.Wide), False)))

        'フリガナ
        If txtFurigana.Text <> "" Then filterItems.Add(String.Format("{0} LIKE '%{1}%'", "Furigana", Strings.EscapeQ(txtFurigana.Text, False)))

        '所在地
        If txtAddress.Text <> "" Then filterItems.Add(String.Format("{0} LIKE '%{1}%'", "SearchAddress", Strings.EscapeQ(StrConv(txtAddress.Text, VbStrConv.Uppercase Or VbStrConv.Wide), False)))

        '取引先ID未設定のみ
        If chkTorihikisakiIDEmptyKbn.Checked Then
            ' ISNULL turns null into '' and TRIM removes surrounding spaces, so null, empty and
            ' space-only IDs all match.
            filterItems.Add("TRIM(ISNULL(TorihikisakiID, '')) = ''")

            '取引先ID
        ElseIf txtTorihikisakiID.Text <> "" Then
            filterItems.Add(String.Format("{0} LIKE '%{1}%'", "TorihikisakiID", Strings.EscapeQ(txtTorihikisakiID.Text, False)))
        End If

        '登録(法人)番号未設定のみ
        If chkInvoiceNumberEmptyKbn.Checked Then
            filterItems.Add("TRIM(ISNULL(InvoiceNumber, '')) = ''")

        ElseIf txtInvoiceNumber.Text <> "" Then
            filterItems.Add(String.Format("{0} LIKE '%{1}%'", "InvoiceNumber", Strings.EscapeQ(txtInvoiceNumber.Text, False)))
        End If

        '取引区分
        If optTorihikiKbn1.Checked Then
            ' Option 0 adds no condition, so rows of both trade types pass.
            filterItems.Add("ShiireKbn = True")
        ElseIf optTorihikiKbn2.Checked Then
            filterItems.Add("UriageKbn = True")
        End If

        ' With abbreviation "abc" and option 1 checked, the result is the SearchRyakusho LIKE
        ' condition followed by " AND ShiireKbn = True".
        TorihikisakiDateView.RowFilter = String.Join(" AND ", filterItems.ToArray())
    End Sub

    ''' <summary>
    ''' チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidData() As Boolean
        ' The filter is applied to the shared view before counting, so Count reflects the new
        ' conditions.
        SetFilter()
        'データ無しの場合エラー出力
        If TorihikisakiDateView.Count = 0 Then
            UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData", "", "", "", "", "", "")
            ' The dialog stays open with focus on the Filter button, so the user can change the
            ' conditions and try again.
            btnFilter.Focus()
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' フィルターの検索結果
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResult()
        Ryakusho = txtRyakusho.Text
        Furigana = txtFurigana.Text
        Address = txtAddress.Text
        TorihikisakiID = txtTorihikisakiID.Text
        TorihikisakiIDEmptyKbn = chkTorihikisakiIDEmptyKbn.Checked
        InvoiceNumber = txtInvoiceNumber.Text
        InvoiceNumberEmptyKbn = chkInvoiceNumberEmptyKbn.Checked
        If optTorihikiKbn1.Checked Then
            TorihikiKbn = "1"
        ElseIf optTorihikiKbn2.Checked Then
            TorihikiKbn = "2"
        Else
            ' This keeps the 0/1/2 coding documented on TorihikiKbn, with 0 meaning that neither
            ' type restriction was chosen.
            TorihikiKbn = "0"
        End If
    End Sub

    ''' <summary>
    ''' クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Clear()
        ' Only the controls are reset. The properties and the view's RowFilter stay as they are
        ' until Filter is pressed.
        If UIUtil.ShowMessage(UserContext, "Zai_Con_Clear", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
            txtRyakusho.Clear()
            txtFurigana.Clear()
            txtAddress.Clear()
            txtTorihikisakiID.Clear()
            ' Unchecking the box also enables the text box through its CheckedChanged handler.
            ' Setting Enabled here keeps the box usable without depending on that handler.
            txtTorihikisakiID.Enabled = True
            chkTorihikisakiIDEmptyKbn.Checked = False
            txtInvoiceNumber.Clear()
            txtInvoiceNumber.Enabled = True
            chkInvoiceNumberEmptyKbn.Checked = False

            ' All three option buttons are set explicitly, so the "all" choice ends up checked
            ' whatever state the others were in.
            optTorihikiKbn0.Checked = True
            optTorihikiKbn1.Checked = False
            optTorihikiKbn2.Checked = False
        End If
    End Sub

#End Region

End Class
