' Backs one page of the basic-info input wizard hosted by frmZaiMsBasicInfoInput, whose result
' data and user context it borrows on load. On load it fills read-only labels with the client's
' fiscal-year range, closing month and day, industry and account-system names, resolving names
' through the shared division-name table. Moving onto the page copies the stored journal-input
' start month into its input control. Leaving the page writes that value back into the same first
' basic-info row through GetData. The F2/F3 keys, Previous/Next and confirm handlers run the
' overloaded Validate, whose result lands in HasInpuError.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' frmZaiMsBasicShiwakeInputMonth
''' </summary>
''' <remarks></remarks>
Public Class frmZaiMsBasicShiwakeInputMonth

#Region "コンストラクタ"

    ''' <summary>基本情報ユーザコントロールのコンストラクタ</summary>
    ''' <remarks>コンストラクタ</remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "デリゲート"

    ''' <summary>
    ''' ユーザーコンテキスト
    ''' </summary>
    ''' <remarks></remarks>
    Private userContext As UserContextData

    ''' <summary>基本情報データ</summary>
    Private basicInfo As ZaiBasicInfoData

    ''' <summary> 部門情報データ</summary>
    Private kbnNameInfo As New ZaiKbnNameInfoData

    ''' <summary>入力検証エラーの有無(非UC)</summary>
    Private m_hasInpuError4NonUC As Boolean = False

#End Region

#Region "イベントハンドラー"

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicShiwakeInputMonth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only used for era conversion in this handler; the Finally block drops the reference.
        Dim dateU As New DateUtil()

        ' The fields assigned here are read by PageAfterSelect, GetData and the validating
        ' handler, so those depend on this Load having run with a parent of type
        ' frmZaiMsBasicInfoInput; any other parent makes DirectCast throw into the Catch below.
        Try
            ' 基本情報データを保持
            basicInfo = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData
            '部門名称取得データの取得
            kbnNameInfo = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiKbnNameInfoData
            ' ユーザーコンテキストを保持
            userContext = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).UserContext

            ' 初期処理
            Dim from As DateTime = userContext.Komonsaki.FromJigyoNendo
            ' Each part of the era result is placed unpadded, e.g. era E with year 5, month 4, day
            ' 1 gives E followed by "5年4月1日".
            Dim fromjap As JapaneseEra = dateU.ToJapaneseEra(from)

            'フォーマット変更
            lblFromJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", fromjap.Era, fromjap.Year, fromjap.Month, fromjap.Day)

            ' The end of the fiscal year gets the same era formatting as its start.
            Dim Toto As DateTime = userContext.Komonsaki.ToJigyoNendo
            Dim Totojap As JapaneseEra = dateU.ToJapaneseEra(Toto)

            'フォーマット変更
            lblToJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", Totojap.Era, Totojap.Year, Totojap.Month, Totojap.Day)

            '締月
            lblShimebiMonth.Text = userContext.Komonsaki.ShimebiMonth.ToString()

            '締日
            lblShimebiDay.Text = userContext.Komonsaki.ShimebiDay.ToString()

            ' 業種
            Dim zaiKbnNameInfoRowsKG As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() _
                            = CType(kbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = 59" + _
                                                    " AND KbnNameItemID = '{0}'", basicInfo.M_ZaiBasicInfo.Item(0).GyoshuKbn)), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            ' The industry filter quotes GyoshuKbn, so KbnNameItemID is compared as text; with no
            ' matching row the label keeps whatever text it already had.
            If 0 < zaiKbnNameInfoRowsKG.Length Then
                ' Only the first matching row is used when several share the key.
                lblGyoshu.Text = zaiKbnNameInfoRowsKG(0).KbnNameItemName1 'Viewに業種を表示
            End If

            '科目体系名称
            lblKamokuTaikeiName.Text = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiName

            '基本科目体系（大分類）
            Dim kbnNameId As Integer = 0
            ' KamokuTaikeiID values 0 to 4 pick table IDs 65 to 69 in order; any other value
            ' leaves kbnNameId at 0 and the lookup below runs with KbnNameID = 0.
            Select Case basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID
                Case Is = 0
                    kbnNameId = 65
                Case Is = 1
                    kbnNameId = 66
                Case Is = 2
                    kbnNameId = 67
                Case Is = 3
                    kbnNameId = 68
                Case Is = 4
                    kbnNameId = 69
            End Select

            ' Reuses the industry result array; the sub-ID is matched as text within the table
            ' chosen above.
            zaiKbnNameInfoRowsKG = _
                CType(kbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0}" + _
                                                    " AND KbnNameItemID = '{1}'", kbnNameId, basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiSubID)), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            ' As with the industry lookup, no match leaves the label untouched.
            If 0 < zaiKbnNameInfoRowsKG.Length Then
                lblKamokuTaikei.Text = zaiKbnNameInfoRowsKG(0).KbnNameItemName1 'Viewに基本科目体系を表示
            End If

        Catch ex As Exception

            '<メッセージ設定>
            UIUtil.ShowErrorMessage("Load処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally

            ' Runs on success and on failure alike.
            dateU = Nothing
        End Try

    End Sub

#End Region


#Region "ユーザーコントロールイベント"

    ''' <summary>
    ''' ページに移動してきた時に呼び出される処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Runs each time the page is entered, so the control is reloaded from the row, overwriting
        ' any unsaved edit.
        Try
            '仕訳入力開始月設定
            If basicInfo.M_ZaiBasicInfo.Count <> 0 Then
                ' The Count check guards against an empty table, unlike GetData, which indexes row
                ' 0 unconditionally.
                uclShiwakeInputKaishiTsuki.DBValue = basicInfo.M_ZaiBasicInfo(0).NShiwakeInputKaishiTsuki
            End If

            ' 過年度遷移制御
            ' 編集不能な場合、ボタンの無効化、編集不能状態にする
            If DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit Then
                ' The confirm button's name is the only entry in the list handed to SetPastNoEdit
                ' along with this page.
                ZaiFwUIUtil.SetPastNoEdit(Me, New List(Of String) From {btnAffirmation.Name})
            End If

        Catch ex As Exception
            ' The error is only shown; the page stays entered.
            UIUtil.ShowErrorMessage("ページに移動してきた時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページから移動する前に呼び出される処理
    ''' </summary>
    ''' <remarks>ページ移動前処理</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returns True, without calling GetData, when an input error is flagged or the start-month
        ' control fails its own Validate.
        Try
            '入力エラーがないかチェック
            If HasInpuError = True OrElse uclShiwakeInputKaishiTsuki.Validate() = False Then
                ' OrElse skips the control's Validate once HasInpuError is already True.
                Return True
            End If

            ' The success path and the Catch path both end without a Return, so the function
            ' yields the Boolean default False.
            GetData()

        Catch ex As Exception
            ' A failure inside GetData leaves the row unchanged.
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function


    ''' <summary>
    ''' [確認]ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        '次の画面に遷移
        Try
            ' On the last page the click does nothing.
            If IsLastPage = False Then
                ' MoveNext leads to PageBeforeSelect, which decides whether the value is saved.
                Me.MoveNext()
            End If

        Catch ex As Exception
            ' Shown instead of moving on.
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F2キーを押下時のイベントハンドラ定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicShiwakeInputMonth_F2KeyDown() Handles Me.F2KeyDown

        ' Validate's only lasting effect is the recorded HasInpuError; nothing follows it in this
        ' handler.
        Try

            '入力検証エラーがある場合、遷移抑制
            If Validate() = False Then
                ' Leaving here and falling through have the same outcome.
                Exit Sub
            End If

        Catch ex As Exception
            ' Validation exceptions surface here rather than reaching the key dispatcher.
            UIUtil.ShowErrorMessage("F2キー押下時でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F3キーを押下時のイベントハンドラ定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicShiwakeInputMonth_F3KeyDown() Handles Me.F3KeyDown

        '入力検証エラーがある場合、遷移抑制
        Try
            ' Same check as the F2 handler; the recorded error flag is its only effect.
            If Validate() = False Then
                ' Leaving here and falling through have the same outcome.
                Exit Sub
            End If

        Catch ex As Exception
            ' Validation exceptions surface here rather than reaching the key dispatcher.
            UIUtil.ShowErrorMessage("F3キー押下時でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "起動　検証"

    ''' <summary>
    ''' uclShiwakeInputKaishiTsuki_Validating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInputKaishiTsuki_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles uclShiwakeInputKaishiTsuki.Validating
        ' Only a missing value is rejected; any range rules belong to the control itself.
        Try
            '仕訳入力開始月設定
            If uclShiwakeInputKaishiTsuki.Value Is Nothing Then
                '検証エラー
                e.Cancel = True
                ' Cancelling keeps focus on the control, and SetError marks it so its IsError can
                ' feed HasInpuError.
                uclShiwakeInputKaishiTsuki.SetError()
                ' The message key is looked up with the held user context, so Load must have set
                ' userContext first.
                UIUtil.ShowMessage(userContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            End If

        Catch ex As Exception
            ' With an exception here, e.Cancel may already be True, so focus can still be held.
            UIUtil.ShowErrorMessage("仕訳入力開始月のエラーチェック時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "GetData"

    ''' <summary>
    ''' getData()
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        ' Requires basicInfo to hold at least one row; an empty table makes the index throw, which
        ' PageBeforeSelect catches.
        Dim rowDataItem As ZaiBasicInfoData.M_ZaiBasicInfoRow
        '-------------------------------------------------------------------
        'M_ZaiBasicInfo
        '-------------------------------------------------------------------
        rowDataItem = basicInfo.M_ZaiBasicInfo(0)

        '仕訳入力開始月設定
        rowDataItem.NShiwakeInputKaishiTsuki = uclShiwakeInputKaishiTsuki.DBValue

    End Sub
#End Region

#Region "Validateメソッドの改造"

    ''' <summary>入力検証エラーの有無</summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HasInpuError() As Boolean
        Get

            ' While the active control implements IJalnorexErrorControl, this reads the control's
            ' IsError and ignores the stored flag. The setter still writes the flag, so a value
            ' that is set is not always the value read back.
            If (TypeOf Me.ActiveControl Is IJalnorexErrorControl) Then
                '現在のコントロールが検証機能を持つ場合、エラー状態を返す
                Return (DirectCast(Me.ActiveControl, IJalnorexErrorControl).IsError)
            Else
                '非ユーザコントロールのエラー管理
                Return m_hasInpuError4NonUC
            End If

        End Get
        Set(ByVal value As Boolean)

            '非ユーザコントロールのエラー管理
            m_hasInpuError4NonUC = value

        End Set
    End Property


    ''' <summary>コントロールの検証を実行する、ユーザコントロールの場合、独自の検証メソッドを実行したのち親クラスの検証メソッドが着火する</summary>
    ''' <returns>True：検証成功、False：検証失敗</returns>
    ''' <remarks></remarks>
    Public Overloads Function Validate() As Boolean

        '現在のコントロールがユーザコントロールであり、検証機能を持つ場合
        If TypeOf Me.ActiveControl Is ZaiFwUserControlBase _
            And TypeOf Me.ActiveControl Is IJalnorexErrorControl Then

            ' The And operator evaluates both type tests; a control passing only one of them goes
            ' to the base validation.
            Dim targetUC As ZaiFwUserControlBase = DirectCast(Me.ActiveControl, ZaiFwUserControlBase)

            '独自の検証メソッドも実行
            Dim result As Boolean = targetUC.Validate()
            'エラー状態を保持
            HasInpuError = Not result

            ' HasInpuError was just set to the inverse, so a failure returns False while the flag
            ' reads True when no error control is active.
            Return result

        Else
            '非ユーザコントロールのエラー管理はフォームのメソッドをオーバーライドして行う
            Dim result As Boolean = MyBase.Validate()
            'エラー状態を保持
            HasInpuError = Not result

            ' Base validation covers ordinary controls, whose errors are tracked only through the
            ' stored flag.
            Return result

        End If

    End Function

#End Region


#Region " 資材情報マスタメンテナンス - 2011/07/16 追加"

    ''' <summary>
    ''' 仕訳帳入力開始月検証後に呼び出される処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShiwakeInputKaishiTsuki_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclShiwakeInputKaishiTsuki.Validated

        '仕訳帳入力開始月検証後に呼び出される処理
        Try

            'エラー状態を保持
            HasInpuError = False


        Catch ex As Exception
            ' Clearing the flag after a successful validation lets PageBeforeSelect pass once the
            ' value is fixed.
            UIUtil.ShowErrorMessage("仕訳伝票入力開始月検証後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>[前へ]ボタンを押した時に呼び出されるイベント処理</summary>
    ''' <remarks>[前へ]ボタンを押した時の処理</remarks>
    Private Sub My_btnBaseMovePrevious() Handles Me.Click_btnBaseMovePrevious

        ' Navigation itself happens elsewhere; this handler only validates and records the result.
        Try

            '入力エラーがないかチェック
            If Validate() = False Then
                ''エラーがある

                Exit Sub
            End If

        Catch ex As Exception

            ' The error is only shown here.
            UIUtil.ShowErrorMessage("「前へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>[次へ]ボタンを押した時に呼び出されるイベント処理</summary>
    ''' <remarks>[次へ]ボタンを押した時の処理</remarks>
    Private Sub My_btnBaseMoveNext() Handles Me.Click_btnBaseMoveNext

        ' Mirrors the Previous handler; PageBeforeSelect applies its own check afterwards.
        Try

            '入力エラーがないかチェック
            If Validate() = False Then
                ''エラーがある

                Exit Sub
            End If

        Catch ex As Exception
            ' The error is only shown here.
            UIUtil.ShowErrorMessage("「次へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

End Class
