' Edits a code-range selection held in a ZaiSpCodeKbnSetteiHolder taken from the base form's
' DataHolder. On load, SetData copies the holder's data kind, code ranges and two option codes
' into radio buttons and text boxes, and DoScreenControl then enables or blanks controls to match
' the chosen data kind; each data-kind radio click reruns DoScreenControl. OK runs CheckInputData,
' which validates only when optDataKbn2 is chosen, then GetData writes every control back into the
' same holder and closes with DialogResult.OK. Cancel closes without GetData, so the holder keeps
' its values, and a failure during load reports the error and closes the form.
Imports Jalnorex.Ixvorio.Framework.UI

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.2")> _
Partial Public Class frmZaiSpCodeKbnSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage with UserContext: JiOver comes from the From/To
    ''' order checks, HojoCode from the blank-space check, and KamokuCode when the kamoku range is
    ''' half filled or a hojo bound lacks the kamoku bound on the same side.
    ''' </summary>
    Private Const MessageZaiErrJiOver As String = "Zai_Err_JiOver"
    Private Const MessageZaiErrHojoCode As String = "Zai_Err_HojoCode"
    Private Const MessageZaiErrKamokuCode As String = "Zai_Err_KamokuCode"
    ''' <summary>
    ''' Data kind codes stored in DataKbn; "0" to "3" pair with optDataKbn0 to optDataKbn3 in both
    ''' SetData and GetData.
    ''' </summary>
    Private Const DataKbnKanjoKamoku As String = "0"
    Private Const DataKbnBumon As String = "1"
    Private Const DataKbnHojoKamoku As String = "2"
    Private Const DataKbnShikinGuri As String = "3"
    ''' <summary>
    ''' KessanShiwakeKbnOn ("1") pairs with optKessanShiwake0 and Off ("0") with optKessanShiwake1,
    ''' in both directions.
    ''' </summary>
    Private Const KessanShiwakeKbnOff As String = "0"
    Private Const KessanShiwakeKbnOn As String = "1"
    ''' <summary>
    ''' MeisaiGokeiKbn codes "0" to "2" pair with optMeisaiGokeiKbn0 to optMeisaiGokeiKbn2.
    ''' </summary>
    Private Const MeisaiGokeiKbnMeisaiOnly As String = "0"
    Private Const MeisaiGokeiKbnGokeiOnly As String = "1"
    Private Const MeisaiGokeiKbnMeisaiGokei As String = "2"

    ''' <summary>
    ''' Set once on load from DataHolder; SetData reads it and GetData overwrites its properties, so
    ''' the caller sees the result in the object it supplied.
    ''' </summary>
    Private codeKbnSetteiHolder As ZaiSpCodeKbnSetteiHolder

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' SetData must run before DoScreenControl, which reads the data-kind radio that SetData
    ''' checked and then blanks the code boxes for every kind but optDataKbn2 and forces
    ''' optMeisaiGokeiKbn0 for kinds 2 and 3, overriding values just loaded.
    ''' </summary>
    Private Sub frmZaiSpCodeKbnSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The cast throws if DataHolder holds another type, which lands in the Catch below and
            ' closes the form.
            codeKbnSetteiHolder = CType(DataHolder, ZaiSpCodeKbnSetteiHolder)

            'データの設定
            SetData()

            '画面項目の制御
            DoScreenControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' When a check fails it has already shown its message and focused the field, so Return leaves
    ''' the dialog open and the holder unchanged.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try
            ' 入力チェック
            If Not CheckInputData() Then
                Return
            End If

            'データの取得
            GetData()

            ' Set before Close so the code that opened the dialog sees OK and knows GetData has
            ' filled the holder.
            DialogResult = DialogResult.OK

            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：OK処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' GetData is not called here, so closing through Cancel leaves every holder property as it was
    ''' loaded.
    ''' </summary>
    Private Sub btnCansel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：キャンセル処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the four data-kind handlers reruns DoScreenControl so the code boxes and MeisaiGokei
    ''' options follow the new selection.
    ''' </summary>
    Private Sub optDataKbn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDataKbn0.Click

        Try
            '画面項目の制御
            DoScreenControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：データ区分選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optDataKbn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDataKbn1.Click

        Try
            '画面項目の制御
            DoScreenControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：データ区分選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optDataKbn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDataKbn2.Click

        Try
            '画面項目の制御
            DoScreenControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：データ区分選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optDataKbn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDataKbn3.Click

        Try
            '画面項目の制御
            DoScreenControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ区分設定画面：データ区分選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub DoScreenControl()

        ' Kind 0 disables and empties the code boxes, so a range typed under kind 2 is lost on
        ' switching away; all MeisaiGokei options are re-enabled because kinds 2 and 3 disable two
        ' of them.
        If optDataKbn0.Checked Then
            '画面項目の制御（勘定科目の場合）
            Me.txtHojoKamokuFrom.Enabled = False
            Me.txtHojoKamokuTo.Enabled = False
            Me.txtKanjoKamokuFrom.Enabled = False
            Me.txtKanjoKamokuTo.Enabled = False
            Me.txtHojoKamokuFrom.Text = String.Empty
            Me.txtHojoKamokuTo.Text = String.Empty
            Me.txtKanjoKamokuFrom.Text = String.Empty
            Me.txtKanjoKamokuTo.Text = String.Empty
            Me.optMeisaiGokeiKbn0.Enabled = True
            Me.optMeisaiGokeiKbn1.Enabled = True
            Me.optMeisaiGokeiKbn2.Enabled = True
        ElseIf optDataKbn1.Checked Then
            '画面項目の制御（部門の場合）
            Me.txtHojoKamokuFrom.Enabled = False
            Me.txtHojoKamokuTo.Enabled = False
            Me.txtKanjoKamokuFrom.Enabled = False
            Me.txtKanjoKamokuTo.Enabled = False
            Me.txtHojoKamokuFrom.Text = String.Empty
            Me.txtHojoKamokuTo.Text = String.Empty
            Me.txtKanjoKamokuFrom.Text = String.Empty
            Me.txtKanjoKamokuTo.Text = String.Empty
            Me.optMeisaiGokeiKbn0.Enabled = True
            Me.optMeisaiGokeiKbn1.Enabled = True
            Me.optMeisaiGokeiKbn2.Enabled = True
        ElseIf optDataKbn2.Checked Then
            '画面項目の制御（補助科目の場合）
            Me.txtHojoKamokuFrom.Enabled = True
            Me.txtHojoKamokuTo.Enabled = True
            Me.txtKanjoKamokuFrom.Enabled = True
            Me.txtKanjoKamokuTo.Enabled = True
            Me.optMeisaiGokeiKbn1.Enabled = False
            Me.optMeisaiGokeiKbn2.Enabled = False
            Me.optMeisaiGokeiKbn0.Checked = True
        Else
            '画面項目の制御（資金繰りの場合）
            Me.txtHojoKamokuFrom.Enabled = False
            Me.txtHojoKamokuTo.Enabled = False
            Me.txtKanjoKamokuFrom.Enabled = False
            Me.txtKanjoKamokuTo.Enabled = False
            Me.txtHojoKamokuFrom.Text = String.Empty
            Me.txtHojoKamokuTo.Text = String.Empty
            Me.txtKanjoKamokuFrom.Text = String.Empty
            Me.txtKanjoKamokuTo.Text = String.Empty
            Me.optMeisaiGokeiKbn1.Enabled = False
            Me.optMeisaiGokeiKbn2.Enabled = False
            Me.optMeisaiGokeiKbn0.Checked = True
        End If
    End Sub

    Private Function CheckInputData() As Boolean

        ' Only kind 2 is validated, since other kinds have empty boxes; error marks from an
        ' earlier failed OK are cleared first so only the field failing now stays marked, and
        ' presence checks run before the order checks so both kamoku bounds are either filled or
        ' empty when compared.
        If Me.optDataKbn2.Checked Then

            ' エラー解除
            txtKanjoKamokuFrom.ClearError()
            txtKanjoKamokuTo.ClearError()
            txtHojoKamokuFrom.ClearError()
            txtHojoKamokuTo.ClearError()

            '検索コードの範囲
            If Not CheckInputKamokuCode() Then
                Return False
            End If

            '補助コードの範囲
            If Not CheckInputHojoCode() Then
                Return False
            End If

            '検索コードの範囲(から～まで)
            If Not CheckCompareKamokuCode() Then
                ' An order failure marks and focuses the From box, never the To box.
                txtKanjoKamokuFrom.SetError()
                UIUtil.ShowMessage(UserContext, MessageZaiErrJiOver, "", "", "", "", "", "")
                txtKanjoKamokuFrom.Focus()
                Return False
            End If

            '補助コードの範囲(から～まで)
            If Not CheckCompareHojoCode() Then
                txtHojoKamokuFrom.SetError()
                UIUtil.ShowMessage(UserContext, MessageZaiErrJiOver, "", "", "", "", "", "")
                txtHojoKamokuFrom.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Compares the kamoku bounds as strings with the default culture-sensitive String.Compare, not
    ''' as numbers: From "500" to "1000" fails because "1" sorts before "5", while "0500" to "1000"
    ''' passes; equal bounds pass.
    ''' </summary>
    Private Function CheckCompareKamokuCode() As Boolean

        Dim txtKamokuCodeFrom As String = Me.txtKanjoKamokuFrom.Text
        Dim txtKamokuCodeTo As String = Me.txtKanjoKamokuTo.Text
        Dim txtHojoCodeFrom As String = Me.txtHojoKamokuFrom.Text
        Dim txtHojoCodeTo As String = Me.txtHojoKamokuTo.Text

        '何も入力されていない場合はreturn
        If txtKamokuCodeFrom.Equals(String.Empty) AndAlso _
           txtHojoCodeFrom.Equals(String.Empty) AndAlso _
           txtKamokuCodeTo.Equals(String.Empty) AndAlso _
           txtHojoCodeTo.Equals(String.Empty) Then
            Return True
        End If

        If String.Compare(txtKamokuCodeTo, txtKamokuCodeFrom) < 0 Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Hojo order matters only when both kamoku bounds are equal; with different kamoku bounds any
    ''' hojo pair is accepted. Example: kamoku "100" to "100" with hojo "20" to "10" fails, and hojo
    ''' "05" with an empty To also fails, since an empty string sorts before any non-empty one.
    ''' </summary>
    Private Function CheckCompareHojoCode() As Boolean

        Dim txtKamokuCodeFrom As String = Me.txtKanjoKamokuFrom.Text
        Dim txtKamokuCodeTo As String = Me.txtKanjoKamokuTo.Text
        Dim txtHojoCodeFrom As String = Me.txtHojoKamokuFrom.Text
        Dim txtHojoCodeTo As String = Me.txtHojoKamokuTo.Text

        ' 検索コードFROM＝検索コードTO の場合
        If String.Compare(txtKamokuCodeFrom, txtKamokuCodeTo) = 0 Then

            '補助コードFromがToより大きい場合はエラー
            If String.Compare(txtHojoCodeTo, txtHojoCodeFrom) < 0 Then
                Return False
            End If

            '補助コードToが空で、補助コードFromが空でない場合はエラー
            If txtHojoCodeFrom.Equals(String.Empty) = False _
                AndAlso txtHojoCodeTo.Equals(String.Empty) Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Requires both kamoku bounds or neither, and allows a hojo bound only beside the kamoku bound
    ''' on the same side; the first broken rule marks its box and returns. Example: kamoku From
    ''' "100", To empty, no hojo fails at the second rule and marks the To box.
    ''' </summary>
    Private Function CheckInputKamokuCode() As Boolean

        Dim txtKamokuCodeFrom As String = Me.txtKanjoKamokuFrom.Text
        Dim txtKamokuCodeTo As String = Me.txtKanjoKamokuTo.Text
        Dim txtHojoCodeFrom As String = Me.txtHojoKamokuFrom.Text
        Dim txtHojoCodeTo As String = Me.txtHojoKamokuTo.Text

        ' 何も入力されていない場合
        If txtKamokuCodeFrom.Equals(String.Empty) AndAlso _
           txtHojoCodeFrom.Equals(String.Empty) AndAlso _
           txtKamokuCodeTo.Equals(String.Empty) AndAlso _
           txtHojoCodeTo.Equals(String.Empty) Then
            Return True
        End If

        If txtKamokuCodeFrom.Equals(String.Empty) AndAlso _
           Not txtKamokuCodeTo.Equals(String.Empty) Then
            txtKanjoKamokuFrom.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrKamokuCode, "", "", "", "", "", "")
            txtKanjoKamokuFrom.Focus()
            Return False
        End If

        If Not txtKamokuCodeFrom.Equals(String.Empty) AndAlso _
           txtKamokuCodeTo.Equals(String.Empty) Then
            txtKanjoKamokuTo.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrKamokuCode, "", "", "", "", "", "")
            txtKanjoKamokuTo.Focus()
            Return False
        End If

        ' Example: hojo From "05" with both kamoku boxes empty fails here, marking kamoku From.
        If txtKamokuCodeFrom.Equals(String.Empty) AndAlso _
           Not txtHojoCodeFrom.Equals(String.Empty) Then
            txtKanjoKamokuFrom.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrKamokuCode, "", "", "", "", "", "")
            txtKanjoKamokuFrom.Focus()
            Return False
        End If

        If txtKamokuCodeTo.Equals(String.Empty) AndAlso _
           Not txtHojoCodeTo.Equals(String.Empty) Then
            txtKanjoKamokuTo.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrKamokuCode, "", "", "", "", "", "")
            txtKanjoKamokuTo.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rejects a hojo bound made of exactly one or two spaces; any other text, empty included,
    ''' passes this check.
    ''' </summary>
    Private Function CheckInputHojoCode() As Boolean

        Dim txtHojoCodeFrom As String = Me.txtHojoKamokuFrom.Text
        Dim txtHojoCodeTo As String = Me.txtHojoKamokuTo.Text

        If txtHojoCodeFrom.Equals(" ") OrElse txtHojoCodeFrom.Equals("  ") Then
            txtHojoKamokuFrom.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrHojoCode, "", "", "", "", "", "")
            txtHojoKamokuFrom.Focus()
            Return False
        End If

        If txtHojoCodeTo.Equals(" ") OrElse txtHojoCodeTo.Equals("  ") Then
            txtHojoKamokuTo.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrHojoCode, "", "", "", "", "", "")
            txtHojoKamokuTo.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Nothing falls back to the first option of each group, and an unknown DataKbn value, such as
    ''' "9", selects optDataKbn3.
    ''' </summary>
    Private Sub SetData()

        'データ区分の設定
        If codeKbnSetteiHolder.DataKbn Is Nothing Then
            Me.optDataKbn0.Checked = True
        ElseIf codeKbnSetteiHolder.DataKbn.Equals(DataKbnKanjoKamoku) Then
            Me.optDataKbn0.Checked = True
        ElseIf codeKbnSetteiHolder.DataKbn.Equals(DataKbnBumon) Then
            Me.optDataKbn1.Checked = True
        ElseIf codeKbnSetteiHolder.DataKbn.Equals(DataKbnHojoKamoku) Then
            Me.optDataKbn2.Checked = True
        Else
            Me.optDataKbn3.Checked = True
        End If

        '勘定科目の設定
        If Not codeKbnSetteiHolder.KamokuCodeFrom Is Nothing Then
            Me.txtKanjoKamokuFrom.Text = codeKbnSetteiHolder.KamokuCodeFrom
        End If

        If Not codeKbnSetteiHolder.KamokuCodeTo Is Nothing Then
            Me.txtKanjoKamokuTo.Text = codeKbnSetteiHolder.KamokuCodeTo
        End If

        '補助コードの設定
        If Not codeKbnSetteiHolder.HojoCodeFrom Is Nothing Then
            Me.txtHojoKamokuFrom.Text = codeKbnSetteiHolder.HojoCodeFrom
        End If
        If Not codeKbnSetteiHolder.HojoCodeTo Is Nothing Then
            Me.txtHojoKamokuTo.Text = codeKbnSetteiHolder.HojoCodeTo
        End If

        '決算仕訳区分の設定
        If codeKbnSetteiHolder.KessanShiwakeKbn Is Nothing Then
            Me.optKessanShiwake0.Checked = True
        ElseIf codeKbnSetteiHolder.KessanShiwakeKbn.Equals(KessanShiwakeKbnOn) Then
            Me.optKessanShiwake0.Checked = True
        Else
            Me.optKessanShiwake1.Checked = True
        End If

        '明細合計区分の設定
        If codeKbnSetteiHolder.MeisaiGokeiKbn Is Nothing Then
            Me.optMeisaiGokeiKbn0.Checked = True
        ElseIf codeKbnSetteiHolder.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiOnly) Then
            Me.optMeisaiGokeiKbn0.Checked = True
        ElseIf codeKbnSetteiHolder.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnGokeiOnly) Then
            Me.optMeisaiGokeiKbn1.Checked = True
        Else
            Me.optMeisaiGokeiKbn2.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Every holder property is written, replacing what SetData loaded, and empty boxes become
    ''' Nothing rather than an empty string.
    ''' </summary>
    Private Sub GetData()

        'データ区分の設定
        If Me.optDataKbn0.Checked = True Then
            codeKbnSetteiHolder.DataKbn = DataKbnKanjoKamoku
        ElseIf Me.optDataKbn1.Checked = True Then
            codeKbnSetteiHolder.DataKbn = DataKbnBumon
        ElseIf Me.optDataKbn2.Checked = True Then
            codeKbnSetteiHolder.DataKbn = DataKbnHojoKamoku
        Else
            codeKbnSetteiHolder.DataKbn = DataKbnShikinGuri
        End If

        '勘定科目の設定
        If Me.txtKanjoKamokuFrom.Text.Trim().Equals(String.Empty) Then
            codeKbnSetteiHolder.KamokuCodeFrom = Nothing
        Else
            codeKbnSetteiHolder.KamokuCodeFrom = txtKanjoKamokuFrom.Text
        End If

        If Me.txtKanjoKamokuTo.Text.Trim().Equals(String.Empty) Then
            codeKbnSetteiHolder.KamokuCodeTo = Nothing
        Else
            codeKbnSetteiHolder.KamokuCodeTo = txtKanjoKamokuTo.Text
        End If

        '補助コードの設定
        If Me.txtHojoKamokuFrom.Text.Equals(String.Empty) Then
            codeKbnSetteiHolder.HojoCodeFrom = Nothing
        Else
            codeKbnSetteiHolder.HojoCodeFrom = txtHojoKamokuFrom.Text
        End If

        If Me.txtHojoKamokuTo.Text.Equals(String.Empty) Then
            codeKbnSetteiHolder.HojoCodeTo = Nothing
        Else
            codeKbnSetteiHolder.HojoCodeTo = txtHojoKamokuTo.Text
        End If

        '決算仕訳区分の設定
        If Me.optKessanShiwake0.Checked Then
            codeKbnSetteiHolder.KessanShiwakeKbn = KessanShiwakeKbnOn
        Else
            codeKbnSetteiHolder.KessanShiwakeKbn = KessanShiwakeKbnOff
        End If

        '明細合計区分の設定
        If Me.optMeisaiGokeiKbn0.Checked Then
            codeKbnSetteiHolder.MeisaiGokeiKbn = MeisaiGokeiKbnMeisaiOnly
        ElseIf Me.optMeisaiGokeiKbn1.Checked Then
            codeKbnSetteiHolder.MeisaiGokeiKbn = MeisaiGokeiKbnGokeiOnly
        Else
            codeKbnSetteiHolder.MeisaiGokeiKbn = MeisaiGokeiKbnMeisaiGokei
        End If
    End Sub

End Class
