' Code-behind for the comparative profit-appropriation statement page. It has three jobs: choosing
' the automatic captions for the title and two name fields, wiring focus, validation and overwrite
' events onto every nested editor, and giving keyed access to the amount, name and original-name
' data tables. A validated numeric edit recalculates and then re-derives all three captions.
' Turning overwrite off re-derives only the caption of the active control. The wrappers match rows
' by item ID, and for amounts also by period. They add a row on write when exactly one match is
' not found.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data.ZaiKsConst

Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits TreePageBase2


#Region "FormField"
#End Region

    ''' <summary>
    ''' Callers pass the control's current text, so a caption the user has overwritten is written
    ''' back unchanged and is never replaced.
    ''' </summary>
    Private Sub SetTitleString(overWriteValue As String)
        If txtTitle.IsOverWrite Then
            txtTitle.Text = overWriteValue
            Return
        End If

        ' The loss title is chosen only when the current-period unappropriated amount is negative
        ' and every listed appropriation amount is zero. For example, -500 with a reserve of 100
        ' still produces the profit title.
        If tokiMishobunRieki < 0 AndAlso
               txtRiekiTokiRiekiJunbiKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiYakuinShoyoKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiNiniTsumitateKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiKaigaiToshiKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiTokuShokyakuKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiKoteiShisanKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiKaikaeShisanKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiAsshukuKanjoKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiHaitoJunbiKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiTaishokuKyufuKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiBettoTsumitateKingaku.CalculateValue = 0 AndAlso
               txtRiekiTokiSonotaNiniTsumitateKingaku.CalculateValue = 0 Then
            txtTitle.Text = "比較損失金処理計算書"
        Else
            txtTitle.Text = "比較利益金処分計算書"
        End If

    End Sub
    Private Sub SetMishobunRieki(overWriteValue As String)
        If txtRiekiTokiMishobunRiekiName.IsOverWrite Then
            txtRiekiTokiMishobunRiekiName.Text = overWriteValue
        Else
            ' The profit label wins if either period is zero or positive, so the loss label needs
            ' both the current and prior values to be negative.
            If tokiMishobunRieki >= 0 OrElse zenkiMishobunRieki >= 0 Then
                txtRiekiTokiMishobunRiekiName.Text = "未処分利益"
            Else
                txtRiekiTokiMishobunRiekiName.Text = "未処理損失"
            End If
        End If
    End Sub
    Private Sub SetKurikoshi(overWriteValue As String)
        If txtRiekiKurikoshiName.IsOverWrite Then
            txtRiekiKurikoshiName.Text = overWriteValue
        Else
            ' This follows the same rule as the unappropriated label: it reads as a
            ' carried-forward loss only when both periods are negative.
            If tokiKurikoshi >= 0 OrElse zenkiKurikoshi >= 0 Then
                txtRiekiKurikoshiName.Text = "繰越利益"
            Else
                txtRiekiKurikoshiName.Text = "繰越損失"
            End If
        End If
    End Sub


#Region "コントロール外観設定"
    'すべてのコントロールへの個別設定制御
    Private Sub LoopAllControl(c As Control)
        Dim cc As Control
        Dim controlResult As JalnorexResultTextEditor
        ' Select Case True runs only the first matching Case, so a control that fits more than one
        ' listed type gets just that case's handlers. Each child is then walked recursively, so
        ' editors inside nested panels are wired too.
        For Each cc In c.Controls
            '個別設定
            Select Case True
                Case TypeOf cc Is JalnorexResultTextEditor
                    controlResult = CType(cc, JalnorexResultTextEditor)
                    AddHandler CType(controlResult, Control).Enter, AddressOf ControlResult_Enter
                    AddHandler controlResult.OverWriteCheckedChanged, AddressOf Control_OverWriteCheckedChanged
                Case TypeOf cc Is JalnorexTextEditor
                    AddHandler cc.Enter, AddressOf ControlCommon_Enter
                Case TypeOf cc Is JalnorexNumericEditor
                    AddHandler cc.Enter, AddressOf ControlCommon_Enter
                    AddHandler cc.Validated, AddressOf Control_Validated
                Case TypeOf cc Is JalnorexButton
                    AddHandler cc.Enter, AddressOf ControlCommon_Enter
                Case TypeOf cc Is JalnorexRadioButton
                    AddHandler cc.Enter, AddressOf ControlCommon_Enter
            End Select

            If c.Controls.Count > 0 Then
                LoopAllControl(cc)
            End If
        Next
    End Sub

    Private Sub ControlCommon_Enter(sender As Object, e As EventArgs)
        Try
            ' The F5 overwrite toggle only makes sense on result editors, so entering any other
            ' listed control clears and disables it.
            FunctionControler.F5KeyText = ""
            FunctionControler.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールのEnterイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub ControlResult_Enter(sender As Object, e As EventArgs)
        Try
            ' This enables F5 as the overwrite toggle for whichever result editor has focus.
            FunctionControler.F5KeyText = "上書切替"
            FunctionControler.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("上書コントロールのEnterイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub Control_Validated(sender As Object, e As EventArgs)
        Try
            ' 結果パネルのみの処理を行いたい場合など必要に応じて判定をいれる
            If TypeOf (sender) Is JalnorexNumericEditor Then
                ' Read-only numeric fields are skipped, so only user-editable amounts trigger
                ' recalculation.
                If CType(sender, JalnorexNumericEditor).ReadOnly Then Return
                ' Calculate runs first so the three caption choices below read the values it
                ' leaves behind.
                Calculate()
                SetTitleString(txtTitle.Text)
                SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)
                SetKurikoshi(txtRiekiKurikoshiName.Text)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールの検証イベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub Control_OverWriteCheckedChanged()
        Try
            ' The event carries no sender, so the focused control is taken as the one whose
            ' overwrite state changed.
            If Not TypeOf ActiveControl Is JalnorexResultTextEditor Then Return
            Dim control = CType(ActiveControl, JalnorexResultTextEditor)
            ' When overwrite is switched on, the typed text is simply kept. Only switching it off
            ' re-derives the automatic caption, for the three captioned controls.
            If Not control.IsOverWrite() Then
                Select Case True
                    Case control Is txtTitle
                        SetTitleString(txtTitle.Text)
                    Case control Is txtRiekiTokiMishobunRiekiName
                        SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)
                    Case control Is txtRiekiKurikoshiName
                        SetKurikoshi(txtRiekiKurikoshiName.Text)
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールの上書変更イベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "ZaiKessanshoRiekikinShobunDataのラッパー"
    ''' <summary>
    ''' This default indexer over the amount table is keyed by item and period.
    ''' </summary>
    Friend Default Property KingakuValue(Column As RiekiKomokuName, kikbn As Integer) As Object
        Get
            Dim rows = GetRiekikinShobunRow(Column, kikbn)
            ' A missing row and duplicate rows both read as DBNull.
            If rows.Length = 1 Then Return rows(0).NKingaku
            Return DBNull.Value
        End Get
        Set(value As Object)
            Dim rows = GetRiekikinShobunRow(Column, kikbn)
            ' If the match is not exactly one row, a new row is appended, stamped with the office
            ' and internal IDs from the parent form's user context.
            If rows.Length = 1 Then
                rows(0).NKingaku = value
            Else
                Dim newRow As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow
                newRow = m_RiekikinData.M_ZaiKessanshoRiekikinShobun.NewM_ZaiKessanshoRiekikinShobunRow
                newRow.NJimushoID = ParentForm.UserContext.JimushoID
                newRow.NNaibuID = ParentForm.UserContext.Komonsaki.NaibuID
                newRow.NKiKbn = kikbn
                newRow.NKomokuID = CInt(Column)
                newRow.NKingaku = value
                m_RiekikinData.M_ZaiKessanshoRiekikinShobun.Rows.Add(newRow)
            End If

        End Set
    End Property
    Private Function GetRiekikinShobunRow(Column As RiekiKomokuName, kikbn As Integer) As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow()
        ' The filter compares the period as a quoted string. For example, an item whose enum value
        ' is 3 with period 1 gives "KomokuID=3 and KiKbn='1'".
        Return m_RiekikinData.M_ZaiKessanshoRiekikinShobun.Select($"KomokuID={CInt(Column)} and KiKbn='{kikbn}'")
    End Function
#End Region
#Region "ZaiKessanshoRiekikinShobunNameDataのラッパー"
    ''' <summary>
    ''' Name rows are keyed by item only, with no period, and a missing or duplicated row reads as
    ''' an empty string.
    ''' </summary>
    Private Property NameValue(Column As RiekiKomokuName) As Object
        Get
            Dim rows = GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then Return rows(0).NHikakuColumnName
            Return String.Empty
        End Get
        Set(Value As Object)
            Dim rows = GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                rows(0).NHikakuColumnName = Value
            Else
                Dim newRow As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
                newRow = m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                newRow.NJimushoID = ParentForm.UserContext.JimushoID
                newRow.NNaibuID = ParentForm.UserContext.Komonsaki.NaibuID
                newRow.NKomokuID = CInt(Column)
                newRow.NHikakuColumnName = Value
                ' A row created through the name setter starts with overwrite off.
                newRow.NHikakuColumnNameKbn = False
                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(newRow)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This shares the name rows with NameValue, so both properties read and update the same record
    ''' for an item.
    ''' </summary>
    Private Property OverWriteValue(Column As RiekiKomokuName) As Boolean
        Get
            Dim rows = GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then Return rows(0).HikakuColumnNameKbn
            Return False
        End Get
        Set(Value As Boolean)
            Dim rows = GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                rows(0).NHikakuColumnNameKbn = Value
            Else
                Dim newRow As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
                newRow = m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                newRow.NJimushoID = ParentForm.UserContext.JimushoID
                newRow.NNaibuID = ParentForm.UserContext.Komonsaki.NaibuID
                newRow.NKomokuID = CInt(Column)
                ' A row created through the overwrite setter starts with an empty name, which
                ' NameValue then returns until a name is set.
                newRow.NHikakuColumnName = String.Empty
                newRow.NHikakuColumnNameKbn = Value
                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(newRow)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This reads the same item's name from the separate original-name table and has no setter, so
    ''' that table is never written here.
    ''' </summary>
    Private ReadOnly Property GenponNameValue(Column As RiekiKomokuName) As Object
        Get
            Dim rows = GetRiekikinShobunNameGenponRow(Column)
            If rows.Length = 1 Then Return rows(0).NHikakuColumnName
            Return String.Empty
        End Get
    End Property

    Private Function GetRiekikinShobunNameRow(Column As RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow()
        ' Both name lookups filter on the numeric item ID alone.
        Return m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Select($"KomokuID={CInt(Column)}")
    End Function
    Private Function GetRiekikinShobunNameGenponRow(Column As RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow()
        Return m_RiekikinNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenpon.Select($"KomokuID={CInt(Column)}")
    End Function
#End Region
End Class
