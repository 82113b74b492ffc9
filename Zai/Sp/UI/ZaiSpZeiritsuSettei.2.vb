' Shows and edits up to eight consumption tax rate rows. Each row is a set of controls whose names
' end in the row number 1–8: txtZeiritsu, txtNationalTexRate, lblReducedTax, and chkDisplay inside
' pnlDisplay. SetData spreads a ZaiZeiritsuData table onto those rows by ZeiritsuInputNo and keeps
' the start date in fromData. GetData reads the rows back, skipping any whose rate reads "0.00",
' ordering them by the rate class held in each rate editor's Tag and renumbering the classes from
' 1. RowPositionUp and RowPositionDown swap adjacent filled rows, and the focus handlers steer the
' cursor to a row's display checkbox only when _haveVer31License is set.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class ZaiSpZeiritsuSettei
    Inherits Fw.UI.ZaiFwUserControlBase

#Region "Fields,Constants"
    '税率開始日

    '適用期間を3.1にする：pub201904
    Private _haveVer31License As Boolean

#End Region

    ''' <summary>
    ''' Gates every focus handler and the checkbox highlight colours, and together with a non-zero
    ''' NaibuID it decides in SetData whether display checkboxes can be edited.
    ''' </summary>
    Public Property haveVer31License As Boolean
        Get
            Return _haveVer31License
        End Get
        Set(ByVal value As Boolean)
            _haveVer31License = value
        End Set
    End Property

#Region "プロパティ"
    <Browsable(True)> _
    Public Property lblNumberText() As String
        Get
            Return Me.lblNumber.Text
        End Get
        Set(ByVal value As String)
            Me.lblNumber.Text = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The table must hold at least one row, because the start date is read from row 0. Every
    ''' ZeiritsuInputNo must be 1–8, since it picks the controls by name suffix and an unmatched
    ''' name yields no control.
    ''' </summary>
    Public Sub SetData(setteiData As ZaiZeiritsuData)
        '消費税率登録時の年月日
        fromData = setteiData.M_ZaiZeiritsu(0).ZeiritsuTekiyoKikanFrom
        '和暦計算
        Dim dtUtil As New DateUtil
        Dim jpEraObj As JapaneseEra = dtUtil.ToJapaneseEra(fromData)
        '年月日表示編集
        lblGYMD.Text = String.Format("{0} {1,2}年 {2,2}月 {3,2}日", _
                       jpEraObj.Era, jpEraObj.Year, jpEraObj.Month, jpEraObj.Day)
        '行数の取得
        Dim RowCnt As Integer = setteiData.M_ZaiZeiritsu.Rows.Count


        ' Resets all eight rows first, so rows with no data keep a disabled checkbox and no
        ' reduced-tax mark.
        For i As Integer = 1 To 8
            Me.GetChkDisplay(i).Enabled = False
            Me.Controls("lblReducedTax" & i.ToString).Visible = False
        Next

        ' Rows are filled in ascending input number. The row's ZeiritsuKbn is parked in the rate
        ' editor's Tag, where GetData later reads it to restore class order.
        For Each _zeiritsuData As ZaiZeiritsuData.M_ZaiZeiritsuRow In setteiData.M_ZaiZeiritsu.Select("", "ZeiritsuInputNo ASC")
            Dim index As Integer = _zeiritsuData.ZeiritsuInputNo
            Dim txtZeiritsu As JalnorexNumericEditor = DirectCast(Me.Controls("txtZeiritsu" & index.ToString), JalnorexNumericEditor)
            txtZeiritsu.Tag = _zeiritsuData.ZeiritsuKbn
            txtZeiritsu.Value = _zeiritsuData.Zeiritsu

            DirectCast(Me.Controls("txtNationalTexRate" & index.ToString), JalnorexNumericEditor).Value = _zeiritsuData.NationalTexRate
            DirectCast(Me.Controls("lblReducedTax" & index.ToString), JalnorexLabel).Visible = _zeiritsuData.IsReducedTax
            Me.GetChkDisplay(index).Checked = _zeiritsuData.DisplayKbn
            'B01135(開始)
            Dim chk As JalnorexCheckEditor = Me.GetChkDisplay(index)
            ' The checkbox stays disabled unless the office has a non-zero NaibuID and the licence
            ' flag is set, so the flag should be assigned before SetData runs.
            chk.Enabled = If(UserContext.Komonsaki.NaibuID <> 0 AndAlso haveVer31License, True, False)
            'B01135(終了)
        Next

    End Sub

    ''' <summary>
    ''' The result is ordered by the class number in each editor's Tag rather than by screen row.
    ''' For example, if row 1 has Tag 3 and row 2 has Tag 1 (both rates non-zero), row 2 comes out
    ''' first with ZeiritsuKbn 1 and row 1 second with ZeiritsuKbn 2.
    ''' </summary>
    Public Function GetData() As ZaiZeiritsuData
        Dim returnDs As New ZaiZeiritsuData

        For kbn As Integer = 1 To 8
            For index As Integer = 1 To 8
                Dim txtZeiritsu As JalnorexNumericEditor = DirectCast(Me.Controls("txtZeiritsu" & index.ToString), JalnorexNumericEditor)

                ' A Tag of Nothing converts to 0 and so never matches a class 1–8. Such rows are
                ' never written.
                If CInt(txtZeiritsu.Tag) = kbn Then
                    CreateZeiritsuData(txtZeiritsu, _
                                       DirectCast(Me.Controls("txtNationalTexRate" & index.ToString), JalnorexNumericEditor), _
                                       DirectCast(Me.Controls("lblReducedTax" & index.ToString), JalnorexLabel), _
                                       GetChkDisplay(index), _
                                       returnDs, index)
                    ' Only the first screen row carrying a given class is used; a later row with
                    ' the same Tag is skipped for that class.
                    Exit For
                End If
            Next
        Next

        ' Renumbers the classes consecutively from 1, closing any gaps left by skipped "0.00" rows
        ' or missing Tags.
        For i As Integer = 0 To returnDs.M_ZaiZeiritsu.Rows.Count - 1
            returnDs.M_ZaiZeiritsu.Rows(i).Item("ZeiritsuKbn") = i + 1
        Next

        Return returnDs
    End Function

    Private Sub CreateZeiritsuData(txt As JalnorexNumericEditor, txt2 As JalnorexNumericEditor, lbl As JalnorexLabel, chk As JalnorexCheckEditor, ByRef dt As ZaiZeiritsuData, ByRef inpNo As Integer)
        ' The match is on the displayed text, so only a rate shown exactly as "0.00" counts as an
        ' empty row.
        If txt.Text.Equals("0.00") Then
            Return
        End If

        Dim M_ZaiZeiritsuRow As ZaiZeiritsuData.M_ZaiZeiritsuRow = dt.M_ZaiZeiritsu.NewM_ZaiZeiritsuRow

        M_ZaiZeiritsuRow.JimushoID = UserContext.JimushoID
        M_ZaiZeiritsuRow.ZeiritsuTekiyoKikanFrom = fromData
        ' Every saved rate is open-ended from fromData (taken in SetData) up to this fixed end
        ' date.
        M_ZaiZeiritsuRow.ZeiritsuTekiyoKikanTo = Date.Parse("9998/12/31")
        M_ZaiZeiritsuRow.ZeiritsuKbn = Convert.ToString(txt.Tag)
        M_ZaiZeiritsuRow.Zeiritsu = Convert.ToDecimal(txt.Value)
        ' A reduced rate shown as "8.00" becomes "軽8.00%"; a standard rate shown as "10.00"
        ' becomes "10.00%".
        M_ZaiZeiritsuRow.ZeiritsuName = If(lbl.Visible, "軽", "") & txt.Text & "%"
        ' Stores the screen row the rate currently sits in, so a row swap changes the input number
        ' that is saved.
        M_ZaiZeiritsuRow.ZeiritsuInputNo = inpNo.ToString
        M_ZaiZeiritsuRow.IsReducedTax = lbl.Visible
        M_ZaiZeiritsuRow.NationalTexRate = Convert.ToDecimal(txt2.Value)
        M_ZaiZeiritsuRow.DisplayKbn = chk.Checked

        dt.M_ZaiZeiritsu.AddM_ZaiZeiritsuRow(M_ZaiZeiritsuRow)
    End Sub

    ''' <summary>
    ''' The row is taken from the last character of the sender's name (for example "lblReducedTax4"
    ''' gives 4), so the name must end in a single digit 1–8.
    ''' </summary>
    Private Sub SetFocus(ByVal sender As Object)
        If _haveVer31License = False Then
            Return
        End If

        Dim _curControlIndex As Integer = Strings.Right(CType(sender, Control).Name, 1)

        If Me.ActiveControl Is Me.GetChkDisplay(_curControlIndex) Then
            Return
        Else
            If Me.GetChkDisplay(_curControlIndex).Enabled Then
                Me.ActiveControl = Me.GetChkDisplay(_curControlIndex)
            Else
                ' When the row's checkbox is disabled, focus moves forward from the sender to the
                ' next tab stop on the parent form.
                Me.ParentForm.SelectNextControl(sender, True, True, True, True)
            End If
        End If
    End Sub

    Public Sub SetControlFocusEnable()
        Me.SetStyle(ControlStyles.Selectable, True)
    End Sub

    ''' <summary>
    ''' Any exception is swallowed, and the function then returns False, the default Boolean value.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            Select Case keyData
                ' On the first row, Shift+Enter moves focus backward out of this control to the
                ' previous tab stop on the form. Other rows use the default backward step.
                Case Keys.Shift + Keys.Enter
                    Dim Cindex As Integer = Strings.Right(Me.ActiveControl.Name, 1)
                    If Cindex <> 1 Then
                        Return MyBase.ProcessDialogKey(keyData)
                    Else
                        Me.ParentForm.SelectNextControl(Me.ParentForm.ActiveControl, False, True, True, True)
                        Return True
                    End If
                Case Else
                    Return MyBase.ProcessDialogKey(keyData)
            End Select
        Catch ex As Exception

        End Try
    End Function

#Region "コントロール操作"

#Region "フォーカス操作"
    ''' <summary>
    ''' 無効設定時に軽減税率ラベルを非表示にする
    ''' </summary>
    Public Shadows Property Enabled() As Boolean
        Get
            Return MyBase.Enabled
        End Get
        Set(ByVal value As Boolean)
            ' Because the property shadows rather than overrides, the labels are hidden only when
            ' it is set through a reference typed as this class. Setting MyBase.Enabled also
            ' raises EnabledChanged.
            MyBase.Enabled = value

            If value = False Then
                For i As Integer = 1 To 8
                    Me.Controls("lblReducedTax" & i.ToString).Visible = False
                Next
            End If
        End Set
    End Property

    ''' <summary>
    ''' フォーカス関連ユーザイベント
    ''' </summary>
    Private Sub focus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lblReducedTax1.Click, lblReducedTax2.Click, lblReducedTax3.Click, lblReducedTax4.Click, lblReducedTax5.Click, lblReducedTax6.Click, lblReducedTax7.Click, lblReducedTax8.Click
        ' Clicking a reduced-tax mark sends focus to that row's display checkbox.
        Try
            SetFocus(sender)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub focus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtZeiritsu1.Enter, txtZeiritsu2.Enter, txtZeiritsu3.Enter, txtZeiritsu4.Enter, txtZeiritsu5.Enter, txtZeiritsu6.Enter, chkDisplay6.Enter, chkDisplay5.Enter, chkDisplay4.Enter, chkDisplay3.Enter, chkDisplay2.Enter, chkDisplay1.Enter, chkDisplay8.Enter, chkDisplay7.Enter, txtZeiritsu7.Enter, txtZeiritsu8.Enter, txtNationalTexRate7.Enter, txtNationalTexRate8.Enter, txtNationalTexRate1.Enter, txtNationalTexRate2.Enter, txtNationalTexRate3.Enter, txtNationalTexRate4.Enter, txtNationalTexRate5.Enter, txtNationalTexRate6.Enter
        Try
            ' The exact type test leaves any subclass of the check editor unhighlighted. The
            ' colours set here are reset in chkDisplay_Leave.
            If sender.GetType Is GetType(JalnorexCheckEditor) Then
                If _haveVer31License Then
                    With CType(sender, JalnorexCheckEditor)
                        .BackColor = Color.FromArgb(244, 226, 189)
                        .BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                    End With
                End If
            End If
            SetFocus(sender)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub chkDisplay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkDisplay6.Leave, chkDisplay5.Leave, chkDisplay4.Leave, chkDisplay3.Leave, chkDisplay2.Leave, chkDisplay1.Leave, chkDisplay8.Leave, chkDisplay7.Leave
        Try
            If _haveVer31License Then
                With CType(sender, JalnorexCheckEditor)
                    .BackColor = Color.FromArgb(241, 239, 226)
                    .BorderStyle = Infragistics.Win.UIElementBorderStyle.None
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Acts like SetFocus, but moves to the checkbox even when it already has focus.
    ''' </summary>
    Private Sub lineFocus1_Click(sender As Object, e As EventArgs) _
        Handles lineFocus1.Click, lineFocus2.Click, lineFocus3.Click, lineFocus4.Click, lineFocus5.Click, lineFocus6.Click, lineFocus7.Click, lineFocus8.Click
        Try
            If _haveVer31License = False Then
                Return
            End If

            Dim row As Integer = Strings.Right(CType(sender, Control).Name, 1)
            If Me.GetChkDisplay(row).Enabled Then
                Me.ActiveControl = Me.GetChkDisplay(row)
            Else
                Me.ParentForm.SelectNextControl(sender, True, True, True, True)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 有効を設定時にコントロールを使用可に設定
    ''' </summary>
    Private Sub ZaiSpZeiritsuSettei_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        Try
            Dim _backColor As Color
            Dim _foreColor As Color

            ' The disabled colours are white and black while this control is enabled. A child
            ' editor that is itself disabled then still looks like an active field, and only when
            ' the whole control is disabled does it look greyed.
            If Me.Enabled = True Then
                _backColor = Color.White
                _foreColor = Color.Black
            Else
                _backColor = SystemColors.Control
                _foreColor = SystemColors.GrayText
            End If

            For i As Integer = 1 To 8
                Dim zeiritsuKbn As JalnorexTextEditor = DirectCast(Me.Controls("txtZeiritsuKbn" & i.ToString), JalnorexTextEditor)
                zeiritsuKbn.DisabledBackColor = _backColor
                zeiritsuKbn.DisabledForeColor = _foreColor

                Dim zeiritsu As JalnorexNumericEditor = DirectCast(Me.Controls("txtZeiritsu" & i.ToString), JalnorexNumericEditor)
                zeiritsu.DisabledBackColor = _backColor
                zeiritsu.DisabledForeColor = _foreColor

                Dim nationalRate As JalnorexNumericEditor = DirectCast(Me.Controls("txtNationalTexRate" & i.ToString), JalnorexNumericEditor)
                nationalRate.DisabledBackColor = _backColor
                nationalRate.DisabledForeColor = _foreColor
            Next
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税率設定ユーザコントロール活性制御時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "行制御"
    ''' <summary>
    ''' 行選択状態を上へ移動する
    ''' </summary>
    Public Sub RowPositionUp()
        ' The active control's name must end in the row digit, as the checkbox names do, or the
        ' conversion fails.
        Dim rowNum As Integer = Strings.Right(Me.ActiveControl.Name, 1)
        If rowNum = -1 Then
            Return
        End If
        If rowNum = 1 Then
            Return
        End If

        ' Only a filled row can move, and never onto a "0.00" row. For example, with focus on
        ' chkDisplay3 and rates in rows 3 and 2, the rows swap and focus follows to chkDisplay2.
        If Me.Controls("txtZeiritsu" & rowNum.ToString).Text <> "0.00" Then
            If Me.Controls("txtZeiritsu" & (rowNum - 1).ToString).Text = "0.00" Then
                Return
            End If

            SwitchRowData(rowNum, rowNum - 1)
            Me.ActiveControl = Me.GetChkDisplay(rowNum - 1)
            Return
        End If
    End Sub

    ''' <summary>
    ''' 行選択状態を下へ移動する
    ''' </summary>
    Public Sub RowPositionDown()
        ' Mirrors RowPositionUp. Row 8 cannot move down, and an empty row below blocks the move.
        Dim RowNum As Integer = Strings.Right(Me.ActiveControl.Name, 1)
        If RowNum = -1 Then
            Return
        End If
        If RowNum = 8 Then
            Return
        End If

        ' Both the current row and the row below must show a rate other than "0.00" before the
        ' swap is made.
        If Me.Controls("txtZeiritsu" & RowNum.ToString).Text <> "0.00" Then
            If Me.Controls("txtZeiritsu" & (RowNum + 1).ToString).Text = "0.00" Then
                Return
            End If

            SwitchRowData(RowNum, RowNum + 1)
            Me.ActiveControl = Me.GetChkDisplay(RowNum + 1)
            Return
        End If
    End Sub

    ''' <summary>
    ''' 行のビジネスデータを入れ替える
    ''' </summary>
    ''' <param name="Row1">入れ替える行番号１</param>
    ''' <param name="Row2">入れ替える行番号２</param>
    Private Sub SwitchRowData(Row1 As Integer, Row2 As Integer)
        '親税率データ
        Dim PtxtZeiritsu As JalnorexNumericEditor = Me.Controls("txtZeiritsu" & Row1.ToString)
        Dim PtxtNationalTexRate As JalnorexNumericEditor = Me.Controls("txtNationalTexRate" & Row1.ToString)
        Dim PlblReducedTax As JalnorexLabel = Me.Controls("lblReducedTax" & Row1.ToString)
        Dim PchkDisplay As JalnorexCheckEditor = Me.GetChkDisplay(Row1)
        '子税率データ
        Dim CtxtZeiritsu As JalnorexNumericEditor = Me.Controls("txtZeiritsu" & Row2.ToString)
        Dim CtxtNationalTexRate As JalnorexNumericEditor = Me.Controls("txtNationalTexRate" & Row2.ToString)
        Dim ClblReducedTax As JalnorexLabel = Me.Controls("lblReducedTax" & Row2.ToString)
        Dim CchkDisplay As JalnorexCheckEditor = Me.GetChkDisplay(Row2)

        ' Passing properties here works through VB's copy-back of ByRef arguments, so each value
        ' is written back only if Swap takes its parameters ByRef. The Tag moves with the rate,
        ' keeping the class bound to its values, while checkbox enabled states stay in place.
        ZaiFwUIUtil.Swap(PtxtZeiritsu.Tag, CtxtZeiritsu.Tag)
        ZaiFwUIUtil.Swap(PtxtZeiritsu.Text, CtxtZeiritsu.Text)
        ZaiFwUIUtil.Swap(PtxtNationalTexRate.Text, CtxtNationalTexRate.Text)
        ZaiFwUIUtil.Swap(PlblReducedTax.Visible, ClblReducedTax.Visible)
        ZaiFwUIUtil.Swap(PchkDisplay.Checked, CchkDisplay.Checked)
    End Sub

    ''' <summary>
    ''' 表示有効チェックを返す
    ''' </summary>
    Private Function GetChkDisplay(ByVal rowIndex As Integer) As JalnorexCheckEditor
        ' Each display checkbox sits inside its own pnlDisplay panel, so it must be looked up
        ' through that panel rather than in this control's Controls.
        Return DirectCast(Me.Controls("pnlDisplay" & rowIndex.ToString).Controls("chkDisplay" & rowIndex.ToString), _
                          JalnorexCheckEditor)
    End Function

#End Region
#End Region

End Class
