' Drives one tree page of the form: function keys, the confirm button, automatic captions, and
' indexed access to amount and name rows held in three DataSets. LoopAllControl walks the control
' tree and attaches handlers. Focusing a result editor enables F5, which toggles that editor's
' override mode. Validating an editable numeric editor runs Calculate and then refreshes the
' title, unappropriated-profit and carried-forward captions, which depend on mishobunRieki,
' jikiKurikoshi and the amount editors. F6 reloads every item name from the default-name table
' after the user confirms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class frmZaiKsRiekikinShobun
    Inherits Framework.UI.TreePageBase2

#Region " メンバー変数 "

#End Region

#Region " ファンクションイベント処理 "
    ''' <summary>
    ''' F5 flips override mode on the focused result editor, letting the user type their own caption
    ''' instead of the automatic one.
    ''' </summary>
    Private Sub frmZaiKsRiekikinShobun_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5Enabled is only true while a result editor has focus, because ControlResult_Enter
            ' sets it and ControlCommon_Enter clears it. The type test guards the DirectCast
            ' below.
            If (Not FunctionControler.F5Enabled) OrElse (Not TypeOf Me.ActiveControl Is JalnorexResultTextEditor) Then Exit Sub
            Dim txt As JalnorexResultTextEditor = DirectCast(Me.ActiveControl, JalnorexResultTextEditor)
            txt.IsOverWrite = Not txt.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("上書切替の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6 restores every item name on the page to its default from the Genpon table, then
    ''' recomputes the three automatic captions.
    ''' </summary>
    Private Sub frmZaiKsRiekikinShobun_F6KeyDown() Handles Me.F6KeyDown
        Try
            If Not FunctionControler.F6Enabled Then Exit Sub

            ' Only a No answer cancels. Any other DialogResult goes on to overwrite the names.
            If UIUtil.ShowMessage(ParentForm.UserContext, "Zai_Con_BackDefaultKomokuName") = DialogResult.No Then Exit Sub

            '初期名称セット
            txtRiekiNiniTsumitateTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiNiniTsumitateTorikuzushiName)
            ' GenponNameValue returns String.Empty when an item has no single default row, so such
            ' a field is blanked rather than left unchanged.
            txtRiekiKaigaiToshiTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKaigaiToshiTorikuzushiName)
            txtRiekiTokuShokyakuTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiTokuShokyakuTorikuzushiName)
            txtRiekiKoteiShisanTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKoteiShisanTorikuzushiName)
            txtRiekiKaikaeShisanTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKaikaeShisanTorikuzushiName)
            txtRiekiAsshukuKanjoTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiAsshukuKanjoTorikuzushiName)
            txtRiekiHaitoJunbiTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiHaitoJunbiTorikuzushiName)
            txtRiekiTaishokuKyufuTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiTaishokuKyufuTorikuzushiName)
            txtRiekiBettoTsumitateTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiBettoTsumitateTorikuzushiName)
            txtRiekiTotalName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiTotalName)
            txtRiekiBunshoNaiyo.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiBunshoNaiyo)

            ' The first group covers the reversal (Torikuzushi) items plus the total and text
            ' items. This second group covers the appropriation items.
            txtRiekiRiekiJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiRiekiJunbiName)
            txtRiekiYakuinShoyoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiYakuinShoyoName)
            txtRiekiNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiNiniTsumitateName)
            txtRiekiKaigaiToshiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKaigaiToshiName)
            txtRiekiTokuShokyakuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiTokuShokyakuName)
            txtRiekiKoteiShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKoteiShisanName)
            txtRiekiKaikaeShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiKaikaeShisanName)
            txtRiekiAsshukuKanjoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiAsshukuKanjoName)
            txtRiekiHaitoJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiHaitoJunbiName)
            txtRiekiTaishokuKyufuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiTaishokuKyufuName)
            txtRiekiBettoTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiBettoTsumitateName)
            txtRiekiSonotaNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.riekiSonotaNiniTsumitateName)

            'タイトル
            txtTitle.IsOverWrite = False
            ' Clearing IsOverWrite first makes SetTitleString take its automatic branch, so the
            ' text passed in is ignored and the title is recomputed.
            SetTitleString(txtTitle.Text)
            '当期未処分利益(損)名称
            txtRiekiTokiMishobunRiekiName.IsOverWrite = False
            ' The same pattern as the title: override is cleared so the caption follows the sign
            ' of mishobunRieki.
            SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)
            '次期繰越利益(損)名称
            txtRiekiJikiKurikoshiName.IsOverWrite = False
            SetJikiKurikoshi(txtRiekiJikiKurikoshiName.Text)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目初期の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region
#Region " ファンクション"
    ''' <summary>
    ''' On the last tree node the hosting form is closed; otherwise the page advances. If ParentForm
    ''' is not a Form, DirectCast throws and the error is reported by the handler below.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            If Me.IsLastNode Then
                DirectCast(ParentForm, System.Windows.Forms.Form).Close()
            Else
                MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "privateMethod"
    ''' <summary>
    ''' With override on, the supplied text is kept. Otherwise the loss title is used only when
    ''' mishobunRieki is negative and all twelve appropriation amounts below are zero. Example:
    ''' mishobunRieki = -500 with every amount 0 gives 損失金処理計算書. The same -500 with YakuinShoyo =
    ''' 100 gives 利益金処分計算書. Zero profit also gives the profit title, because the test is strictly
    ''' less than zero.
    ''' </summary>
    Private Sub SetTitleString(ByVal overWriteValue As String)
        If txtTitle.IsOverWrite Then
            ' Callers pass the control's own current text, so in override mode the user's entry is
            ' simply written back.
            txtTitle.Text = overWriteValue
        Else
            If mishobunRieki < 0 AndAlso _
                txtRiekiRiekiJunbiKingaku.CalculateValue = 0 AndAlso txtRiekiYakuinShoyoKingaku.CalculateValue = 0 AndAlso _
                txtRiekiNiniTsumitateKingaku.CalculateValue = 0 AndAlso txtRiekiKaigaiToshiKingaku.CalculateValue = 0 AndAlso txtRiekiTokuShokyakuKingaku.CalculateValue = 0 AndAlso _
                txtRiekiKoteiShisanKingaku.CalculateValue = 0 AndAlso txtRiekiKaikaeShisanKingaku.CalculateValue = 0 AndAlso txtRiekiAsshukuKanjoKingaku.CalculateValue = 0 AndAlso _
                txtRiekiHaitoJunbiKingaku.CalculateValue = 0 AndAlso txtRiekiTaishokuKyufuKingaku.CalculateValue = 0 AndAlso txtRiekiBettoTsumitateKingaku.CalculateValue = 0 AndAlso _
                txtRiekiSonotaNiniTsumitateKingaku.CalculateValue = 0 Then

                txtTitle.Text = "損失金処理計算書"
            Else
                txtTitle.Text = "利益金処分計算書"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Zero counts as profit. mishobunRieki = 0 gives 当期未処分利益, and -1 gives 当期未処理損失.
    ''' </summary>
    Private Sub SetMishobunRieki(ByVal overWriteValue As String)
        If txtRiekiTokiMishobunRiekiName.IsOverWrite Then
            txtRiekiTokiMishobunRiekiName.Text = overWriteValue
        Else
            If mishobunRieki >= 0 Then
                txtRiekiTokiMishobunRiekiName.Text = "当期未処分利益"
            Else
                txtRiekiTokiMishobunRiekiName.Text = "当期未処理損失"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule keyed on jikiKurikoshi. For example, 0 gives 次期繰越利益 and -200 gives 次期繰越損失.
    ''' </summary>
    Private Sub SetJikiKurikoshi(ByVal overWriteValue As String)
        If txtRiekiJikiKurikoshiName.IsOverWrite Then
            txtRiekiJikiKurikoshiName.Text = overWriteValue
        Else
            If jikiKurikoshi >= 0 Then
                txtRiekiJikiKurikoshiName.Text = "次期繰越利益"
            Else
                txtRiekiJikiKurikoshiName.Text = "次期繰越損失"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recursively attaches Enter, Validated and override handlers to every descendant of c. Each
    ''' call adds handlers again, so calling it twice on the same tree makes each handler run twice.
    ''' </summary>
    Private Sub LoopAllControl(ByVal c As Control)
        Dim ct As Control 'タブコントロールを格納する
        Dim txt As JalnorexResultTextEditor
        For Each ct In c.Controls
            ' Select Case True takes only the first matching case, so each control gets one set of
            ' handlers, and result editors are tested before plain text editors.
            Select Case True
                '読取のテキストボックスの場合
                Case TypeOf ct Is JalnorexResultTextEditor
                    txt = DirectCast(ct, JalnorexResultTextEditor)
                    AddHandler txt.Enter, AddressOf ControlResult_Enter
                    AddHandler txt.OverWriteCheckedChanged, AddressOf Control_OverWriteCheckedChanged
                Case TypeOf ct Is JalnorexTextEditor
                    AddHandler ct.Enter, AddressOf ControlCommon_Enter
                Case TypeOf ct Is JalnorexNumericEditor
                    AddHandler ct.Enter, AddressOf ControlCommon_Enter
                    AddHandler ct.Validated, AddressOf Control_Validated
                Case TypeOf ct Is JalnorexButton
                    AddHandler ct.Enter, AddressOf ControlCommon_Enter
            End Select
            ' This tests the parent's count, which is above zero inside the loop, so recursion
            ' happens for every child. A child without children just ends that call at once.
            If 0 < c.Controls.Count Then
                Me.LoopAllControl(ct)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Focusing any non-result editor or a button hides and disables F5, so the toggle cannot act
    ''' on the wrong control.
    ''' </summary>
    Private Sub ControlCommon_Enter(ByVal sender As Object, ByVal e As EventArgs)
        FunctionControler.F5KeyText = ""
        FunctionControler.F5Enabled = False
    End Sub

    Private Sub ControlResult_Enter(ByVal sender As Object, ByVal e As EventArgs)
        FunctionControler.F5KeyText = "上書切替"
        FunctionControler.F5Enabled = True
    End Sub

    ''' <summary>
    ''' Read-only numeric editors are skipped. For editable ones, Calculate runs before the captions
    ''' are refreshed so they see the new totals and signs.
    ''' </summary>
    Private Sub Control_Validated(ByVal sender As Object, ByVal e As EventArgs)
        If TypeOf sender Is JalnorexNumericEditor Then
            If DirectCast(sender, JalnorexNumericEditor).ReadOnly Then
                Exit Sub
            End If
            Me.Calculate()

            SetTitleString(txtTitle.Text)
            SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)
            SetJikiKurikoshi(txtRiekiJikiKurikoshiName.Text)
        End If

    End Sub

    ''' <summary>
    ''' When override is switched off, only the focused editor's automatic caption is recomputed,
    ''' and only if it is one of the three captioned editors. The focused control is used rather
    ''' than the event sender.
    ''' </summary>
    Private Sub Control_OverWriteCheckedChanged()
        If TypeOf Me.ActiveControl Is JalnorexResultTextEditor Then
            Dim txt As JalnorexResultTextEditor = DirectCast(Me.ActiveControl, JalnorexResultTextEditor)
            If Not txt.IsOverWrite Then
                Select Case True
                    Case txt Is txtTitle
                        SetTitleString(txt.Text)
                    Case txt Is txtRiekiTokiMishobunRiekiName
                        SetMishobunRieki(txt.Text)
                    Case txt Is txtRiekiJikiKurikoshiName
                        SetJikiKurikoshi(txt.Text)
                End Select
            End If
        End If
    End Sub

#End Region

#Region "値アクセス"
    ''' <summary>
    ''' Default indexer over amount rows for the current period (KiKbn '1'). Get yields DBNull.Value
    ''' unless exactly one row matches. Set updates the single match; otherwise it adds a new row,
    ''' including when two or more rows already match.
    ''' </summary>
    Friend Default Property KingakuValue(ByVal Column As ZaiKsConst.RiekiKomokuName) As Object
        Get
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = Me.GetRiekikinShobunRow(Column)
            If rows.Length = 1 Then
                Return rows(0).NKingaku
            Else
                Return DBNull.Value
            End If

        End Get
        Set(ByVal Value As Object)
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = Me.GetRiekikinShobunRow(Column)
            If rows.Length = 1 Then
                rows(0).NKingaku = Value
            Else
                Dim newRow As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = Me.m_RiekikinData.M_ZaiKessanshoRiekikinShobun.NewM_ZaiKessanshoRiekikinShobunRow
                newRow.NJimushoID = Me.ParentForm.UserContext.JimushoID
                newRow.NNaibuID = Me.ParentForm.UserContext.Komonsaki.NaibuID
                ' The value "1" matches the KiKbn filter in GetRiekikinShobunRow, so later reads
                ' find the row that was added.
                newRow.NKiKbn = "1"

                newRow.NKomokuID = CInt(Column)
                newRow.NKingaku = Value
                Me.m_RiekikinData.M_ZaiKessanshoRiekikinShobun.Rows.Add(newRow)
            End If
        End Set
    End Property

    ''' <summary>
    ''' User-edited item name. Get returns String.Empty unless exactly one row matches. Set creates
    ''' a missing row with the override flag False.
    ''' </summary>
    Private Property NameValue(ByVal Column As ZaiKsConst.RiekiKomokuName) As Object
        Get
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                Return rows(0).NColumnName
            Else
                Return String.Empty
            End If

        End Get
        Set(ByVal Value As Object)
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                rows(0).NColumnName = Value
            Else
                Dim newRow As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                newRow.NJimushoID = Me.ParentForm.UserContext.JimushoID
                newRow.NNaibuID = Me.ParentForm.UserContext.Komonsaki.NaibuID
                newRow.NKomokuID = CInt(Column)
                newRow.NColumnName = Value
                newRow.NColumnNameKbn = False
                Me.m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(newRow)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Per-item override flag stored in the name row. Get returns False when there is not exactly
    ''' one row. Set creates a missing row with an empty name.
    ''' </summary>
    Private Property OverWriteValue(ByVal Column As ZaiKsConst.RiekiKomokuName) As Boolean
        Get
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.GetRiekikinShobunNameRow(Column)
            Return If(rows.Length = 1, rows(0).ColumnNameKbn, False)

        End Get
        Set(ByVal Value As Boolean)
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.GetRiekikinShobunNameRow(Column)
            If rows.Length = 1 Then
                rows(0).ColumnNameKbn = Value
            Else
                Dim newRow As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = Me.m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                newRow.NJimushoID = Me.ParentForm.UserContext.JimushoID
                newRow.NNaibuID = Me.ParentForm.UserContext.Komonsaki.NaibuID
                newRow.NKomokuID = CInt(Column)
                newRow.NColumnName = String.Empty
                newRow.NColumnNameKbn = Value
                Me.m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(newRow)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read-only default name from the Genpon table, with String.Empty when there is not exactly
    ''' one row. F6 copies these defaults into the editors.
    ''' </summary>
    Private ReadOnly Property GenponNameValue(ByVal Column As ZaiKsConst.RiekiKomokuName) As Object
        Get
            Dim rows() As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow = Me.GetRiekikinShobunNameGenponRow(Column)
            If rows.Length = 1 Then
                Return rows(0).NColumnName
            Else
                Return String.Empty
            End If

        End Get

    End Property

    Private Function GetRiekikinShobunRow(ByVal Column As ZaiKsConst.RiekiKomokuName) As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow()
        ' The filter uses the enum's integer value and also restricts rows to KiKbn '1'. For
        ' example, an item with value 3 becomes the filter KomokuID=3 and KiKbn='1'.
        Return DirectCast(Me.m_RiekikinData.M_ZaiKessanshoRiekikinShobun.Select(String.Format("KomokuID={0} and KiKbn='1'", CInt(Column))), Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow())
    End Function

    Private Function GetRiekikinShobunNameRow(ByVal Column As ZaiKsConst.RiekiKomokuName) As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow()
        ' Name rows are filtered by KomokuID only, without the period condition used for amounts.
        Return DirectCast(Me.m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Select(String.Format("KomokuID={0}", CInt(Column))), Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow())
    End Function

    Private Function GetRiekikinShobunNameGenponRow(ByVal Column As ZaiKsConst.RiekiKomokuName) As Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow()
        Return DirectCast(Me.m_RiekikinNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenpon.Select(String.Format("KomokuID={0}", CInt(Column))), Ixvorio.Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow())
    End Function

#End Region

End Class
