' Collects a From/To department code range, checks it and, on F9, asks a service gateway to build
' report data that the inherited print flow then starts. On load the form can prefill both ends
' from BumonCode, configures the two department guide editors and loads the BmHaifuritsu report
' list. Entering either code box enables the SF2/SF3 guide-scroll keys and leaving it disables
' them, so the scroll handlers act only while a code box has focus. Department names are refreshed
' from the editors on validation and guide selection, and the Down key fills in or resets empty
' codes.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.5")> _
Public Class frmZaiBmHaifuritsuOutput
    Inherits frmZaiFwPrintShijiBase

#Region "メンバー変数"

    ''' <summary>
    ''' SF2前進のスクロールフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private ScrollUp As Boolean = True

    ''' <summary>
    ''' SF3後進のスクロールフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private ScrollDown As Boolean = False

    ''' <summary>
    ''' 部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BumonCode As String = Nothing
    ''' <summary>
    ''' コメント：部門コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>部門コード取得処理を記述</remarks>
    Friend Property BumonCode() As String
        Get
            ' When set before the form loads, Initialize copies this code into both range ends;
            ' left as Nothing, the code boxes keep their designer values.
            Return m_BumonCode
        End Get
        Set(ByVal value As String)
            m_BumonCode = value
        End Set
    End Property

    ''' <summary>
    ''' 部門ガイドデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = Nothing
    ''' <summary>
    ''' 概要：部門ガイド情報取得処理
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return m_CmmZaiKomonsakiBumonInfoData
        End Get
        Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
            m_CmmZaiKomonsakiBumonInfoData = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 画面読込イベント
    ''' </summary>
    ''' <param name="sender">イベントソースであるオブジェクト</param>
    ''' <param name="e">イベントに関連付けるデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifuritsuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Initialize runs before InitializeBumonGuide, so any prefilled names are looked up before
        ' the editors' level and flag settings are applied.
        Try
            ' 初期処理を行う
            Initialize()
            InitializeBumonGuide()
            ' 帳票ID一覧の取得
            GetReportList("BmHaifuritsu")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキー[F9]が押下された場合の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown

        ' Declared outside Try so the Finally block can release them whichever path is taken.
        Dim gw As ZaiBmHaifuritsuOutputCreateLogicGW = Nothing
        Dim result As ZaiBmHaifuritsuOutputResultData = Nothing
        Try
            ' 入力チェック
            If Not Me.Validate() Then
                Exit Sub
            End If

            ' Me.Validate() raises Validated on the control losing focus, which refreshes its
            ' name; a False result ends the handler before the range rules in IsValidInputData
            ' run.
            If IsValidInputData() Then

                ' サービスゲートウェイを呼び出し、帳票パラメータを設定する
                gw = New ZaiBmHaifuritsuOutputCreateLogicGW
                ' The raw Text of both editors is sent, so two blank codes that IsValidInputData
                ' accepted reach the gateway unchanged.
                result = gw.CreateReportData(UserContext, uclFromBumonCode.Text, uclToBumonCode.Text)

                ' ヒットデータがない場合は、メッセージを表示する
                If Not result.OutputDataFlg Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")

                Else
                    ' 帳票起動
                    Dim printDataInfo As New PrintShijiDataInfo()
                    ' The gateway result is attached under the name ZaiBmHaifuritsuOutputEdit,
                    ' with Nothing as the second argument, and ReportStartCallingAuto from the
                    ' base form takes it from there.
                    printDataInfo.Add("ZaiBmHaifuritsuOutputEdit", Nothing, result)
                    ReportStartCallingAuto(printDataInfo)
                End If
            End If
        Catch ex As Exception
            ' Any exception from validation, the gateway or the report start ends up here; Finally
            ' still clears both locals.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        Finally
            gw = Nothing
            result = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー[F12]が押下された場合の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown

        Try

            ' 画面を閉じる
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理で失敗しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー[SF2]が押下された場合の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown

        Try
            ' True only after SetEnableFunction(True) has run on Enter of either code box; both
            ' guides are scrolled, not only the one with focus.
            If (Me.uclFunction.SF2Enabled) Then

                ' ポップアップガイド前進スクロール
                Me.uclFromBumonCode.PageScroll(ScrollUp)
                Me.uclToBumonCode.PageScroll(ScrollUp)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進スクロールでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー[SF3]が押下された場合の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown

        Try
            ' Same gating as SF2, passing ScrollDown (False) to both editors.
            If (Me.uclFunction.SF3Enabled) Then

                ' ポップアップガイド後進スクロール
                Me.uclFromBumonCode.PageScroll(ScrollDown)
                Me.uclToBumonCode.PageScroll(ScrollDown)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退スクロールでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー[SF12]が押下された場合の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown

        ' F12 closes only this form through CloseMe; SF12 instead calls AllClose on the
        ' FormController singleton.
        Try

            ' システムを終了する
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了処理で失敗しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードが編集状態になった時の処理を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Enter(ByVal sender As Object, _
                                ByVal e As EventArgs) Handles uclFromBumonCode.Enter, uclToBumonCode.Enter

        Try
            ' ファンクションキーの押下可能状態に設定
            SetEnableFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードが編集状態になった時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 概要：部門コードがフォーカスを失った時の処理を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Leave, uclToBumonCode.Leave

        ' ファンクションキーの押下不可状態に設定
        SetEnableFunction(False)

        ' 部門コードが空の場合は名称を空欄にする
        If String.Empty.Equals(uclFromBumonCode.Text) Then
            ' This is an exact empty-string test, unlike IsNullOrEmpty: a code of only spaces
            ' keeps its name here, while DisplayBumonName skips it and IsValidInputData treats it
            ' as empty.
            txtFromBumonName.Text = String.Empty
        End If
        If String.Empty.Equals(uclToBumonCode.Text) Then
            txtToBumonName.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' 部門コードのフォーカスアウト時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                Handles uclToBumonCode.KeyExit,
                          uclFromBumonCode.KeyExit

        ' Declared outside Try and assigned only on the path where the From code is empty.
        Dim umcSheet As JalnorexSheet

        Try
            ' フォーカスアウトキーは下キーのみ
            If GrapeCity.Win.Input.ExitKeys.Down.Equals(e.Key) Then
                ' Reached only for the Down exit key, so other exit keys leave the codes
                ' untouched. Both editors share this handler, and the sender is told apart by its
                ' control name.
                Select Case CType(sender, ZaiFwBumonIDTextEditor).Name
                    ' 部門コードが編集中の場合
                    Case uclFromBumonCode.Name

                        ' 空の場合
                        If IsNullOrEmpty(uclFromBumonCode.Text) Then
                            ' Down on an empty From code clears the whole range and both names,
                            ' then moves focus past the To box into the grid sheet and sets its
                            ' active position to (1, 0).
                            uclFromBumonCode.Text = String.Empty
                            uclToBumonCode.Text = String.Empty
                            txtFromBumonName.Text = String.Empty
                            txtToBumonName.Text = String.Empty
                            ' This assumes the first control in JalnorexPanel2 is an ElTabelle
                            ' WorkBook whose active sheet is a JalnorexSheet. Any other layout
                            ' makes the cast throw, and the Catch below reports it.
                            umcSheet = CType(CType(Me.JalnorexPanel2.Controls(0), GrapeCity.Win.ElTabelle.WorkBook).ActiveSheet, JalnorexSheet)
                            umcSheet.Focus()
                            umcSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
                        End If

                    Case uclToBumonCode.Name
                        If IsNullOrEmpty(uclToBumonCode.Text) Then
                            ' Down on an empty To code copies the From code and name, giving a
                            ' one-department range: From 120 with an empty To becomes 120 to 120.
                            ' If From is also blank, the blank value is copied.
                            uclToBumonCode.Text = uclFromBumonCode.Text
                            txtToBumonName.Text = txtFromBumonName.Text
                        End If
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードのフォーカスアウト時処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門ガイド選択時の処理を行う
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected, uclToBumonCode.GuideSelected
        Try
            ' Both editors share this handler, so both names are refreshed whichever guide was
            ' used. The per-control GuideSelected handlers below also handle the same event and
            ' move focus onward.
            DisplayBumonName()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 部門名を表示する
    ''' </summary>
    ''' <remarks>
    ''' 処理概要
    ''' （1）部門コードが変更された場合の処理を行う
    ''' </remarks>
    Private Sub uclBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Validated, uclToBumonCode.Validated

        ' This can also run from Me.Validate() in the F9 handler, so the names are current before
        ' printing.
        Try
            ' 部門名を表示処理
            DisplayBumonName()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードの値が確定した時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' (自)部門コードのガイドが選択された時の処理を行う
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected
        Try
            ' Moves to the next tab stop after a From guide pick, searching nested containers and
            ' wrapping at the end.
            SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' (至)部門コードのガイドが選択された時の処理を行う
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected
        Try
            SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize()
        ' Both ends receive the same code, so a form opened with BumonCode starts on a
        ' one-department range. GetBumonName results pass through NStr before display.
        If BumonCode IsNot Nothing Then
            uclFromBumonCode.Text = BumonCode
            uclToBumonCode.Text = BumonCode
            txtFromBumonName.Text = NullReplace.NStr(Me.uclFromBumonCode.GetBumonName)
            txtToBumonName.Text = NullReplace.NStr(Me.uclToBumonCode.GetBumonName)
        End If
    End Sub

    ''' <summary>
    ''' 部門コードの初期化を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeBumonGuide()

        ' Both editors get identical level, flag and IME settings, so the From and To guides are
        ' configured alike.
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.ImeMode = ImeMode.Disable

        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.ImeMode = ImeMode.Disable


    End Sub

    ''' <summary>
    ''' 部門名を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisplayBumonName()

        ' 部門コードが空でない場合
        If Not IsNullOrEmpty(uclFromBumonCode.Text) Then
            ' Each name is looked up only when its code is non-blank, so a blank code leaves the
            ' old name in place; clearing it is left to the Leave and KeyExit handlers.
            txtFromBumonName.Text = NullReplace.NStr(uclFromBumonCode.GetBumonName())
        End If
        If Not IsNullOrEmpty(uclToBumonCode.Text) Then
            txtToBumonName.Text = NullReplace.NStr(uclToBumonCode.GetBumonName())
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーを使用可能に設定する
    ''' </summary>
    ''' <param name="isEnable"></param>
    ''' <remarks></remarks>
    Private Sub SetEnableFunction(ByVal isEnable As Boolean)

        ' SF2キー
        uclFunction.SF2Enabled = isEnable
        ' SF3キー
        uclFunction.SF3Enabled = isEnable

        ' 使用不可の場合はキーテキストを削除する
        If isEnable Then
            ' Key captions are shown only while the keys are usable and are blanked otherwise.
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF3KeyText = String.Empty
        End If

    End Sub


#End Region

#Region "入力チェック処理"

    ''' <summary>
    ''' 帳票開始する前の入力チェック処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        ' isResult is never changed, so reaching the end means all three checks passed.
        Dim isResult As Boolean = True

        Dim convFromBumonCodeIsNullOrEmpty As Boolean = False
        Dim convToBumonCodeIsNullOrEmpty As Boolean = False

        ' （1）部門コードチェック処理
        convFromBumonCodeIsNullOrEmpty = IsNullOrEmpty(uclFromBumonCode.Text)
        convToBumonCodeIsNullOrEmpty = IsNullOrEmpty(uclToBumonCode.Text)
        ' When exactly one end is blank, that side is marked in error and the message is shown.
        ' Only if the message returns OK is the mark cleared and focus moved to that box; False is
        ' returned either way.
        If convFromBumonCodeIsNullOrEmpty AndAlso Not convToBumonCodeIsNullOrEmpty Then
            uclFromBumonCode.SetError()
            ' エラーメッセージ表示 
            If UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode").Equals(DialogResult.OK) Then
                uclFromBumonCode.ClearError()
                uclFromBumonCode.Focus()
            End If
            Return False
        ElseIf Not convFromBumonCodeIsNullOrEmpty AndAlso convToBumonCodeIsNullOrEmpty Then
            uclToBumonCode.SetError()
            ' エラーメッセージ表示 
            If UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode").Equals(DialogResult.OK) Then
                uclToBumonCode.ClearError()
                uclToBumonCode.Focus()
            End If
            Return False
        ElseIf uclToBumonCode.Text.CompareTo(uclFromBumonCode.Text) < 0 Then
            uclFromBumonCode.SetError()
            If UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver").Equals(DialogResult.OK) Then
                uclFromBumonCode.ClearError()
                uclFromBumonCode.Focus()
            End If
            Return False
        End If

        Return isResult

    End Function

    ''' <summary>
    ''' NULLまたは空かを判断する
    ''' </summary>
    ''' <param name="value">入力値</param>
    ''' <returns>判定結果</returns>
    ''' <remarks>処理概要　①NULLまたはスペースであればTrueを返す</remarks>
    Private Function IsNullOrEmpty(ByVal value As String) As Boolean

        Dim isResult As Boolean = False

        ' Trim makes whitespace-only input count as empty, so "   " returns True. Nothing is
        ' tested first, so Trim is never called on it.
        If (value Is Nothing OrElse String.Empty.Equals(value.Trim())) Then
            isResult = True
        End If

        Return isResult
    End Function
#End Region

End Class
