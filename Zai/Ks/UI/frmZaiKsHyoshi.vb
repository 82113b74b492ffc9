' Edits the cover page of a financial statement inside a paged input form: a title plus the period
' number, the name and two address lines. All reads and writes go to row 0 of the parent
' frmZaiKsInput's shared ResultData. On the first visit, SetInitData finds the function key bar,
' creates a default M_ZaiKessansho row if none exists, and fills the boxes. Leaving the page runs
' PageSave, which calls GetData to copy the boxes back into that row. Each of the four boxes has
' an IsOverWrite flag that F5 toggles: with the flag off the box shows the CmmKomonsakiInfo master
' value, with it on the box holds a custom value kept in M_ZaiKessansho. The title goes to one of
' twelve columns, chosen by the parent's FormKbn, KessanKbn and ShihankiKbn.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Infragistics.Win.UltraWinTabControl
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' frmZaiKsHyoshi
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.5.0")> _
Public Class frmZaiKsHyoshi
    Inherits Framework.UI.TreePageBase2

#Region "Private Constant"

    ''' <summary>
    ''' FormKbn values. GetData treats every value other than 0 as comparative and writes the Hikaku
    ''' columns, while HyodaiTitleChange loads the comparative title only when FormKbn is exactly 1.
    ''' </summary>
    Private Const DispKessan As Integer = 0
    Private Const DispHikakuKessan As Integer = 1

    ''' <summary>
    ''' KessanKbn values: 0 picks the Kessan title column, 1 the Chukan column, and 2 hands the
    ''' choice to ShihankiKbn. Any other value matches no case, so GetData saves no title and
    ''' HyodaiTitleChange leaves txtHyodai unchanged.
    ''' </summary>
    Private Const KessanKbnZero As Integer = 0
    Private Const KessanKbnOne As Integer = 1
    Private Const KessanKbnTwo As Integer = 2

    ''' <summary>
    ''' ShihankiKbn 0 to 3 map to the Shihanki1 to Shihanki4 columns, one above the code value; for
    ''' example, 2 selects HyodaiShihanki3. These are consulted only when KessanKbn is 2.
    ''' </summary>
    Private Const ShihankiKbnZero As Integer = 0
    Private Const ShihankiKbnOne As Integer = 1
    Private Const ShihankiKbnTwo As Integer = 2
    Private Const ShihankiKbnThree As Integer = 3

    ''' <summary>
    ''' Matched with String.Equals, which is case-sensitive, against the direct children of the
    ''' parent form; controls nested inside containers are not searched.
    ''' </summary>
    Private Const FunctionControlName As String = "uclBaseFunction"

#End Region

#Region " イベント"

#Region "ページ遷移処理"

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Any exception from GetData, such as a failed cast of ParentForm or a missing row 0, is
        ' shown in a message box and not rethrown.
        Try
            PageSave()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' ページに移動してきたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' m_InitFinishedFlg is set only at the very end of SetInitData. So the full load runs on
        ' the first visit, and again on later visits if an earlier load threw part way. Once the
        ' load has finished, later visits keep whatever the boxes already hold and only reset the
        ' function key labels.
        Try
            If m_InitFinishedFlg = False Then
                ' 初期データ設定
                SetInitData()
            Else
                ' Functionキー設定
                SetFunctionText()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "F2キー処理"

    ''' <summary>
    ''' F5キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsHyoshi_F5KeyDown() Handles MyBase.F5KeyDown
        ' ZaiKsInputDataHolder 生成
        Dim resultData As New ZaiKsInputResultData

        ' With nothing focused there is no box to toggle.
        If Me.ActiveControl Is Nothing Then
            Exit Sub
        End If

        ' Only the focused control counts, matched by its Name; txtHyodai and any other control
        ' leave F5 with no effect.
        Dim activeControlName As String = Me.ActiveControl.Name
        Select Case activeControlName
            Case txtAddress1.Name
                txtAddress1.IsOverWrite = Not txtAddress1.IsOverWrite
            Case txtAddress2.Name
                txtAddress2.IsOverWrite = Not txtAddress2.IsOverWrite
            Case txtKisu.Name
                txtKisu.IsOverWrite = Not txtKisu.IsOverWrite
            Case txtKomonsakiName.Name
                txtKomonsakiName.IsOverWrite = Not txtKomonsakiName.IsOverWrite
        End Select
    End Sub

#End Region

#Region "F10キー処理"

    ''' <summary>
    ''' F10キーが押下されたときの処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_F10KeyDown() Handles MyBase.F10KeyDown

        Try
            ' Moves focus instead of clicking, so the user still confirms with the button. Leaving
            ' a text box this way fires its Leave handlers, which disable F5.
            btnAffirmation.Focus()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' フォーカス取得
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress1.Enter, txtAddress2.Enter, txtKisu.Enter, txtKomonsakiName.Enter
        ' 上書切替動作
        Me.m_UclFunc.F5Enabled = True
        ' F5 is offered only while one of the four overwritable boxes has focus. m_UclFunc must
        ' already be set by SetFunctionEnabled; if no control named uclBaseFunction was found it
        ' stays Nothing and this line throws.
        Me.m_UclFunc.F5KeyText = "上書切替"

    End Sub

    ''' <summary>
    ''' フォーカスロスト
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress1.Leave, txtKomonsakiName.Leave, txtAddress2.Leave, txtKisu.Leave
        ' 上書切替 を無効にする
        Me.m_UclFunc.F5Enabled = False
        ' Leave reverses Enter, so the F5 label and enabled state never linger on the other
        ' controls.
        Me.m_UclFunc.F5KeyText = String.Empty
    End Sub

    ''' <summary>
    ''' フォーカスロスト
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtAddress1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress1.Leave, txtAddress2.Leave, txtKisu.Leave, txtKomonsakiName.Leave
        ' 上書切替 を無効にする
        Me.m_UclFunc.F5Enabled = False
    End Sub

    ''' <summary>
    ''' 確認ボタン押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            ' The cast requires this page to be hosted in a frmZaiKsInput; otherwise the
            ' InvalidCastException is reported by the handler below.
            Dim parentForm As frmZaiKsInput = CType(Me.ParentForm, frmZaiKsInput)

            ' 最終ページならば
            If MyBase.IsLastNode Then
                ' 画面を閉じる
                parentForm.Close()
                ' On the last page the parent form is closed instead of moving on, and Exit Sub
                ' keeps MoveNext from running after the close.
                Exit Sub
            End If

            ' 次のページへ
            Me.MoveNext()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' 上書切替ボタンの上書設定を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OverWriteCheckedChanged() Handles txtAddress1.OverWriteCheckedChanged, txtAddress2.OverWriteCheckedChanged, txtKisu.OverWriteCheckedChanged, txtKomonsakiName.OverWriteCheckedChanged
        ' ZaiKsInputDataHolder 生成
        Dim resultData As New ZaiKsInputResultData

        ' From here resultData is the parent's shared ResultData object, so anything read below
        ' reflects what the other pages have saved.
        resultData = CType(CType(Me.ParentForm, frmZaiKsInput), frmZaiKsInput).ResultData

        ' Without a focused control the changed box cannot be identified, since sender is not
        ' used.
        If Me.ActiveControl Is Nothing Then
            Exit Sub
        End If

        ' The reaction is decided by which box has focus, not by which control raised the event.
        Dim activeControlName As String = Me.ActiveControl.Name
        Select Case activeControlName
            Case txtAddress1.Name
                ' Address1 and Address2 share a single overwrite state: toggling either copies the
                ' flag to the other. This matches SetInitData, which sets both together, and
                ' GetData, which saves the address only when both flags are set.
                txtAddress2.IsOverWrite = txtAddress1.IsOverWrite
                If txtAddress1.IsOverWrite = False Then
                    ' Turning overwrite off discards the typed text and restores both lines from
                    ' master row 0. Turning it on keeps the current text as the starting point for
                    ' editing. For example, typed text "X" becomes the master Address1 after a
                    ' toggle off, and that master text stays in the box after a toggle back on.
                    txtAddress1.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1
                    txtAddress2.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
                End If
            Case txtAddress2.Name
                txtAddress1.IsOverWrite = txtAddress2.IsOverWrite
                If txtAddress2.IsOverWrite = False Then
                    txtAddress1.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1
                    txtAddress2.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
                End If
            Case txtKisu.Name
                If txtKisu.IsOverWrite = False Then
                    ' Kisu is numeric in the master row and is shown as its ToString text.
                    txtKisu.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Kisu.ToString
                End If
            Case txtKomonsakiName.Name
                If txtKomonsakiName.IsOverWrite = False Then
                    txtKomonsakiName.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiName
                End If
        End Select
    End Sub

#End Region

#Region "PageSave"
    ''' <summary>
    ''' 画面入力情報の保持
    ''' </summary>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' Only copies screen input into the parent's in-memory ResultData; nothing here writes to
        ' a database.
        GetData()

    End Function

    ''' <summary>
    ''' 画面入力をdao用フォーマットに変換
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        Dim resultData As New ZaiKsInputResultData
        Dim oldHolder As frmZaiKsInput = CType(Me.ParentForm, frmZaiKsInput)

        ' resultData is the parent's shared object, so the edits below to row 0 are seen by every
        ' page that reads ResultData. Row 0 must exist, which SetInitData ensures on the first
        ' visit.
        resultData = CType(CType(Me.ParentForm, frmZaiKsInput), frmZaiKsInput).ResultData


        '期数入力項目設定
        If txtKisu.IsOverWrite = True Then
            ' A true Kbn flag marks row 0 as holding a custom value. When the flag is false only
            ' the flag is cleared and the stored HyoshiKisu keeps its old value, which SetInitData
            ' then ignores in favour of the master value.
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiKisuKbn = True
            ' The text is converted by NullReplace.NInt, so what blank or non-numeric input
            ' becomes depends on that helper.
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiKisu = NullReplace.NInt(txtKisu.Text)
        Else
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiKisuKbn = False
        End If

        '会計士名項目設定
        If txtKomonsakiName.IsOverWrite = True Then
            ' Same flag-and-value rule as the period number: the custom name is stored only while
            ' overwrite is on.
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshikomonsakiNameKbn = True
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshikomonsakiName = txtKomonsakiName.Text
        Else
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshikomonsakiNameKbn = False
        End If

        '住所項目設定
        If txtAddress1.IsOverWrite = True And txtAddress2.IsOverWrite = True Then
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddressKbn = True
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddress1 = txtAddress1.Text
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddress2 = txtAddress2.Text
        Else
            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddressKbn = False
        End If


        '関与先区分取得のためにキャスト
        Dim currentFormHolder As frmZaiKsInput
        currentFormHolder = CType(Me.ParentForm, frmZaiKsInput)

        ' The destination column is chosen by the same FormKbn, KessanKbn and ShihankiKbn tests
        ' that HyodaiTitleChange uses to load it, so the saved text reloads into the same box. For
        ' example, FormKbn 0, KessanKbn 2 and ShihankiKbn 1 write HyodaiShihanki2.
        If currentFormHolder.InputHolder.FormKbn = DispKessan Then

            '決算書区分による分岐
            Select Case currentFormHolder.InputHolder.KessanKbn

                Case KessanKbnZero

                    'Holder更新
                    resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiKessan = txtHyodai.Text
                    Exit Select

                Case KessanKbnOne

                    'Holder更新
                    resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiChukan = txtHyodai.Text
                    Exit Select

                Case KessanKbnTwo

                    ' Inner Select for quarterly statements; an Exit Select inside it leaves only
                    ' this inner block.
                    Select Case currentFormHolder.InputHolder.ShihankiKbn

                        Case ShihankiKbnZero

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiShihanki1 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnOne

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiShihanki2 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnTwo

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiShihanki3 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnThree

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiShihanki4 = txtHyodai.Text
                            Exit Select
                    End Select
            End Select
        Else

            ' 比較決算書判定
            Select Case currentFormHolder.InputHolder.KessanKbn

                ' Comparative branch, using the same mapping but writing the Hikaku columns.
                Case KessanKbnZero

                    'Holder更新
                    resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuKessan = txtHyodai.Text
                    Exit Select

                Case KessanKbnOne

                    'Holder更新
                    resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuChukan = txtHyodai.Text
                    Exit Select

                Case KessanKbnTwo

                    ' Quarter mapping again: ShihankiKbn 0 to 3 map to HyodaiHikakuShihanki1 to
                    ' HyodaiHikakuShihanki4.
                    Select Case currentFormHolder.InputHolder.ShihankiKbn

                        Case ShihankiKbnZero

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuShihanki1 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnOne

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuShihanki2 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnTwo

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuShihanki3 = txtHyodai.Text
                            Exit Select

                        Case ShihankiKbnThree

                            'Holder更新
                            resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyodaiHikakuShihanki4 = txtHyodai.Text
                            Exit Select

                    End Select

            End Select
        End If

    End Sub

#End Region

#Region "Method"

    ''' <summary>
    ''' Functionコントロール検索関数
    ''' 見つけたら上書切替「無効」
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionEnabled()
        ' Keeps the first control named uclBaseFunction in m_UclFunc for the Enter and Leave
        ' handlers, and starts it with F5 disabled.
        Dim parentForm As frmZaiKsInput = CType(Me.ParentForm, frmZaiKsInput)

        For Each c As Control In parentForm.Controls
            If c.Name.Equals(FunctionControlName) Then
                Me.m_UclFunc = CType(c, Framework.UI.JalnorexFunctionControl)
                Me.m_UclFunc.F5Enabled = False
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Functionキーコントロール検索関数
    ''' 初期表示では全て「非表示」
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionText()
        Dim parentForm As frmZaiKsInput = CType(Me.ParentForm, frmZaiKsInput)

        ' Unlike SetFunctionEnabled, this has no Exit For, so every matching control is reset, and
        ' it does not touch m_UclFunc. F5 to F8, SF5, SF6 and SF8 are also disabled; the other
        ' keys listed only lose their labels and keep their enabled state.
        For Each c As Control In parentForm.Controls
            If c.Name.Equals(FunctionControlName) Then
                Dim uclFunc As Framework.UI.JalnorexFunctionControl = CType(c, Framework.UI.JalnorexFunctionControl)
                uclFunc.F4KeyText = String.Empty
                uclFunc.F5KeyText = String.Empty
                uclFunc.F5Enabled = False
                uclFunc.F6KeyText = String.Empty
                uclFunc.F6Enabled = False
                uclFunc.F7KeyText = String.Empty
                uclFunc.F7Enabled = False
                uclFunc.F8KeyText = String.Empty
                uclFunc.F8Enabled = False
                uclFunc.F11KeyText = String.Empty
                uclFunc.SF1KeyText = String.Empty
                uclFunc.SF2KeyText = String.Empty
                uclFunc.SF3KeyText = String.Empty
                uclFunc.SF4KeyText = String.Empty
                uclFunc.SF5KeyText = String.Empty
                uclFunc.SF5Enabled = False
                uclFunc.SF6KeyText = String.Empty
                uclFunc.SF6Enabled = False
                uclFunc.SF7KeyText = String.Empty
                uclFunc.SF8Enabled = False
                uclFunc.SF8KeyText = String.Empty
                uclFunc.SF9KeyText = String.Empty
                uclFunc.SF10KeyText = String.Empty
                uclFunc.SF11KeyText = String.Empty
            End If
        Next
    End Sub

    ''' <summary>
    ''' 初期データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInitData()

        'Functionコントロール設定
        SetFunctionEnabled()
        ' SetFunctionEnabled runs first so m_UclFunc is set before any text box Enter handler uses
        ' it.
        SetFunctionText()

        '起動元判定処理のためにキャスト
        Dim currentFormHolder As frmZaiKsInput
        currentFormHolder = CType(Me.ParentForm, frmZaiKsInput)

        ' ZaiKsInputDataHolder を親フォームから参照
        Dim resultData As New ZaiKsInputResultData

        ' The New instance is replaced by the parent's shared ResultData, so the loads and the
        ' default row below act on the object the other pages use.
        resultData = CType(CType(Me.ParentForm, frmZaiKsInput), frmZaiKsInput).ResultData

        resultData.ZaiKessanshoData = CType(CType(Me.ParentForm, frmZaiKsInput), frmZaiKsInput).ResultData.ZaiKessanshoData
        resultData.CmmKomonsakiInfoData = CType(CType(Me.ParentForm, frmZaiKsInput), frmZaiKsInput).ResultData.CmmKomonsakiInfoData

        '初回入力時は初期値をセット
        If resultData.ZaiKessanshoData.M_ZaiKessansho.Rows.Count = 0 Then
            ' An empty table gets one default row, so every M_ZaiKessansho(0) access afterwards is
            ' valid. No such row is created for CmmKomonsakiInfo, which must already hold at least
            ' one row.
            CreateKessanshoInitialData(resultData.ZaiKessanshoData)
        End If

        ' 期数項目設定
        If resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiKisuKbn = True Then
            ' For each field, a true flag shows the saved custom value with overwrite on, and a
            ' false flag shows the master value with overwrite off, matching what GetData stores.
            txtKisu.IsOverWrite = True
            txtKisu.Text = resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiKisu.ToString
        Else
            txtKisu.IsOverWrite = False
            txtKisu.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Kisu.ToString
        End If

        '会計士名項目設定
        If resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshikomonsakiNameKbn = True Then
            txtKomonsakiName.IsOverWrite = True
            txtKomonsakiName.Text = resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshikomonsakiName
        Else
            txtKomonsakiName.IsOverWrite = False
            txtKomonsakiName.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiName
        End If

        '住所項目設定
        If resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddressKbn = True Then
            ' Both address boxes are loaded together under the single HyoshiAddressKbn flag.
            txtAddress1.IsOverWrite = True
            txtAddress2.IsOverWrite = True
            txtAddress1.Text = resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddress1
            txtAddress2.Text = resultData.ZaiKessanshoData.M_ZaiKessansho(0).HyoshiAddress2
        Else
            txtAddress1.IsOverWrite = False
            txtAddress2.IsOverWrite = False
            txtAddress1.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1
            txtAddress2.Text = resultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
        End If

        ' Holder から表示データの設定
        HyodaiTitleChange()

        ' Set last, after HyodaiTitleChange has filled the title, so an exception anywhere above
        ' leaves the flag False and the next visit retries the full load.
        m_InitFinishedFlg = True

    End Sub

    ''' <summary>
    ''' 初回入力時の初期DB値作成
    ''' </summary>
    ''' <param name="kessansho">ZaiKessanshoData</param>
    ''' <remarks></remarks>
    Private Sub CreateKessanshoInitialData(ByVal kessansho As ZaiKessanshoData)
        'Dao格納用
        Dim zaiKessanRow As ZaiKessanshoData.M_ZaiKessanshoRow = kessansho.M_ZaiKessansho.NewM_ZaiKessanshoRow

        '事務所ID取得のため、キャストを行う
        Dim currentFormHolder As frmZaiKsInput
        currentFormHolder = CType(Me.ParentForm, frmZaiKsInput)

        '初期インプットデータ生成
        zaiKessanRow.JimushoID = currentFormHolder.UserContext.JimushoID
        ' The row is tied to the current office and client through the parent's UserContext
        ' JimushoID and Komonsaki.NaibuID.
        zaiKessanRow.NaibuID = currentFormHolder.UserContext.Komonsaki.NaibuID
        ' One default title for each plain statement variant that HyodaiTitleChange and GetData
        ' can select.
        zaiKessanRow.HyodaiKessan = "決算報告書"
        zaiKessanRow.HyodaiChukan = "中間決算報告書"
        zaiKessanRow.HyodaiShihanki1 = "第１四半期決算報告書"
        zaiKessanRow.HyodaiShihanki2 = "第２四半期決算報告書"
        zaiKessanRow.HyodaiShihanki3 = "第３四半期決算報告書"
        zaiKessanRow.HyodaiShihanki4 = "第４四半期決算報告書"
        ' Cover flags start false, so the cover page first follows the master data until the user
        ' switches a box to overwrite.
        zaiKessanRow.HyoshiKisuKbn = False
        zaiKessanRow.HyoshikomonsakiNameKbn = False
        zaiKessanRow.HyoshiAddressKbn = False
        ' Fields this page never reads or writes are also seeded here, because this method creates
        ' the one shared row.
        zaiKessanRow.YakuinText1 = "以上の通り提出します"
        zaiKessanRow.YakuinText2 = "以上の決算書を公正妥当な監査基準により監査し"
        zaiKessanRow.YakuinText3 = "                            いずれも適法正確なる事を証明する。"
        zaiKessanRow.GengoKbn1 = "4"
        zaiKessanRow.YakuinkomonsakiNameKbn = False
        zaiKessanRow.GengoKbn2 = "4"
        zaiKessanRow.KabunushiShihontoHendoKeisanshoTitle = "株主資本等変動計算書"
        zaiKessanRow.KabunushiShihonRowName1 = "積立金"
        zaiKessanRow.KyakuchuKanjoName1 = "受取手形割引高"
        zaiKessanRow.KyakuchuKanjoKingaku1Kbn = False
        zaiKessanRow.KyakuchuKanjoName2 = "受取手形裏書高"
        zaiKessanRow.KyakuchuKanjoKingaku2Kbn = False
        zaiKessanRow.KyakuchuChui1 = "１．有形固定資産の減価償却累計額"
        zaiKessanRow.KyakuchuPLChui = "１株当たりの当期純利益　円　銭"
        ' Default titles for the comparative variants, used when FormKbn selects the Hikaku
        ' columns.
        zaiKessanRow.HyodaiHikakuKessan = "比較決算報告書"
        zaiKessanRow.HyodaiHikakuChukan = "中間比較決算報告書"
        zaiKessanRow.HyodaiHikakuShihanki1 = "第１四半期比較決算報告書"
        zaiKessanRow.HyodaiHikakuShihanki2 = "第２四半期比較決算報告書"
        zaiKessanRow.HyodaiHikakuShihanki3 = "第３四半期比較決算報告書"
        zaiKessanRow.HyodaiHikakuShihanki4 = "第４四半期比較決算報告書"
        zaiKessanRow.KyakuchuKanjoZenkiKingaku1Kbn = False
        zaiKessanRow.KyakuchuKanjoZenkiKingaku2Kbn = False

        '追加
        kessansho.M_ZaiKessansho.AddM_ZaiKessanshoRow(zaiKessanRow)

    End Sub


    ''' <summary>
    ''' 表題の表示変更
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub HyodaiTitleChange()

        ' Holder の参照
        Dim zaiHolder As ZaiKsInputHolder = CType(Me.ParentForm, frmZaiKsInput).InputHolder
        ' zaiKessan is the parent's shared ResultData; Item(0) reads the same row 0 that GetData
        ' writes.
        Dim zaiKessan As ZaiKsInputResultData = CType(Me.ParentForm, frmZaiKsInput).ResultData

        ' Plain statement titles are loaded only when FormKbn is exactly 0.
        If zaiHolder.FormKbn = DispKessan Then

            ' 決算書判定
            Select Case zaiHolder.KessanKbn

                Case KessanKbnZero
                    'View更新
                    txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiKessan
                    Exit Select

                Case KessanKbnOne
                    'View更新
                    txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiChukan
                    Exit Select

                Case KessanKbnTwo

                    ' Quarterly titles: ShihankiKbn 0 to 3 show HyodaiShihanki1 to
                    ' HyodaiShihanki4.
                    Select Case zaiHolder.ShihankiKbn
                        Case ShihankiKbnZero
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiShihanki1
                            Exit Select

                        Case ShihankiKbnOne
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiShihanki2
                            Exit Select

                        Case ShihankiKbnTwo
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiShihanki3
                            Exit Select

                        Case ShihankiKbnThree
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiShihanki4
                            Exit Select
                    End Select
            End Select

        ElseIf zaiHolder.FormKbn = DispHikakuKessan Then
            ' 比較決算書判定
            Select Case zaiHolder.KessanKbn

                Case KessanKbnZero
                    'View更新
                    txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuKessan
                    Exit Select

                Case KessanKbnOne
                    'View更新
                    txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuChukan
                    Exit Select

                Case KessanKbnTwo

                    ' Same quarter mapping, applied to the HyodaiHikakuShihanki columns.
                    Select Case zaiHolder.ShihankiKbn
                        Case ShihankiKbnZero
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuShihanki1
                            Exit Select

                        Case ShihankiKbnOne
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuShihanki2
                            Exit Select

                        Case ShihankiKbnTwo
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuShihanki3
                            Exit Select

                        Case ShihankiKbnThree
                            'View更新
                            txtHyodai.Text = zaiKessan.ZaiKessanshoData.M_ZaiKessansho.Item(0).HyodaiHikakuShihanki4
                            Exit Select

                    End Select
            End Select

        End If


    End Sub

#End Region

#Region "Field"
    ''' <summary>
    ''' Reference to the parent's function key bar, assigned only in SetFunctionEnabled and used by
    ''' the Enter and Leave handlers to switch F5.
    ''' </summary>
    Private m_UclFunc As Framework.UI.JalnorexFunctionControl
    ''' <summary>
    ''' Set to True only when SetInitData completes; PageAfterSelect reads it to choose between a
    ''' full load and a label reset.
    ''' </summary>
    Private m_InitFinishedFlg As Boolean = False
#End Region

#Region "Constructor"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

End Class
