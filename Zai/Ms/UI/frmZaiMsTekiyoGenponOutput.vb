' Print-instruction form that collects a From/To range of account codes and hands report data to
' the shared print routine. MyLoad stores the open parameters in OpenParameter, builds the header
' title from items 1 and 4, and gives item 0 to both code editors; MyF9KeyDown later reads the
' same three items. F9 runs IsValidForm first and only then calls the gateway; it shows a no-data
' message or passes the result to ReportStartCallingAuto. The Enter/Leave handlers turn SF2/SF3 on
' only while a code field has focus, so the page-scroll handlers act only on those editors. The
' Validated, KeyExit and GuideSelected handlers keep the name boxes and error marks in step with
' the codes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' Inherits the print-instruction base form, which raises the Load, F9, F12, SF2, SF3 and SF12
''' events handled below and supplies DataHolder, UserContext and ReportStartCallingAuto.
''' </summary>
<ClassVersion("1.7.0")> Public Class frmZaiMsTekiyoGenponOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Set once in MyLoad and read again in MyF9KeyDown; GeneralData(0) must convert to Int32,
    ''' GeneralData(1) is used both as header text and as an Int32, and GeneralData(4) is passed on
    ''' as a string.
    ''' </summary>
    Private m_openParameter As GeneralDataHolder

    ''' <summary>pm引数へのアクセサプロパティです。</summary>
    Private Property OpenParameter() As GeneralDataHolder
        Get
            Return Me.m_openParameter
        End Get
        Set(ByVal Value As GeneralDataHolder)
            Me.m_openParameter = Value
        End Set
    End Property

    '案内ボタン変更用定数
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    ''' <summary> 
    ''' フォームロード時に実行されます。
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks>
    ''' </remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DataHolder that is not a GeneralDataHolder, or a non-numeric GeneralData(0), throws
        ' here and lands in the Catch, which shows the error and calls CloseMe.
        Try
            'オープン時のパラメータデータを取得します。
            Me.OpenParameter = CType(DataHolder, GeneralDataHolder)
            'ヘッダー業務名の設定
            uclHeader.GyomuName = String.Format("{0} {1}", Me.OpenParameter.GeneralData(1), Me.OpenParameter.GeneralData(4))
            '科目ガイドコードテキストエクステンダーへPMの設定
            Me.uclFromKamokuCode.KamokuTaikeiNaibuID = Convert.ToInt32(Me.OpenParameter.GeneralData(0))
            ' Both editors get the same internal ID, so the From and To codes are looked up within
            ' one and the same account system.
            Me.uclToKamokuCode.KamokuTaikeiNaibuID = Convert.ToInt32(Me.OpenParameter.GeneralData(0))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' The form is closed rather than left open with no usable parameters.
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力開始押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        ' Validation must pass before the gateway is called; on failure IsValidForm has already
        ' shown its message and focused the faulty field, so this simply returns.
        Try
            'リッチクライアント入力チェック(form単位)
            If IsValidForm() = False Then
                Return
            End If

            '科目_自
            Dim FromCode As String = uclFromKamokuCode.Text.Trim
            '科目_至
            Dim ToCode As String = uclToKamokuCode.Text.Trim

            'リソース処理を呼ぶ
            Dim ResultData As ZaiMsRensoTekiyoGenponOutputResultData
            ' Arguments come from the open parameters in the order item 1 (Int32), item 4
            ' (String), item 0 (Int32), followed by the trimmed From and To codes; both codes may
            ' be empty strings when both fields were left blank.
            ResultData = (New ZaiMsRensoTekiyoGenponOutputCreateLogicGW) _
                          .CreateReportData(Me.UserContext, _
                                            Convert.ToInt32(Me.OpenParameter.GeneralData(1)), _
                                            Convert.ToString(Me.OpenParameter.GeneralData(4)), _
                                            Convert.ToInt32(Me.OpenParameter.GeneralData(0)), _
                                            FromCode, _
                                            ToCode)

            ' When the gateway reports no output data, only the Zai_Err_OutputNoData message is
            ' shown and no print instruction is built.
            If (ResultData.OutputDataFlg = False) Then
                'エラーメッセージの表示
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            Else
                '位置指示データを設定します。
                Dim printInfo As New PrintShijiDataInfo

                '帳票印字データは、個別業務のデータを設定します。ZaiMsInjiOutputEditクラスを参照し、クラス名とクラスのキー項目を設定して下さい。
                printInfo.Add("ZaiMsRensoTekiyoGenponOutputEdit", Nothing, ResultData)

                '共通メソッド「帳票自動印刷処理」を呼び出して下さい。(ユーザー入力されていない項目はデフォルト）
                Me.ReportStartCallingAuto(printInfo)
            End If

        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage("F9:出力開始時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:出力終了押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        ' Closes only this form; SF12 is the handler that closes every child screen.
        Try
            '画面クローズ
            Me.Close()
        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Acts only when focus sits on a code editor; PageScroll(True) pages forward, and SF3
            ' below passes False to page back.
            If TypeOf Me.ActiveControl Is ZaiFwGenponKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwGenponKamokuIDTextEditor).PageScroll(True)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwGenponKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwGenponKamokuIDTextEditor).PageScroll(False)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12全終了押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        ' Goes through the FormController singleton instead of Me.Close, so other open screens are
        ' closed as well.
        Try
            '全終了ボタン押下時にすべての子画面を閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclFromKamokuCode:科目コード(自)]にフォーカスがセット時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        Try
            ' Entering a code field shows and enables the guide-paging keys; moving from From to
            ' To fires From's Leave and then To's Enter, so the keys end up enabled again.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclFromKamokuCode:科目コード(自)-]からフォーカスが移る時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' Leaving a code field blanks and disables SF2/SF3, so the paging handlers are not
            ' reachable from other controls.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclFromKamokuCode:科目コード(自)]確定時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclFromKamokuCode.Validated
        Try
            '科目コードのModified=Falseならば処理を終了
            If (Not uclFromKamokuCode.Modified) Then
                Return
            End If

            ' Reset first, so a later validation without a new edit does not look the name up
            ' again.
            uclFromKamokuCode.Modified = False

            txtFromKamokuName.Text = uclFromKamokuCode.GetKamokuname()

        Catch ex As Exception
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage("科目コード(自)が確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclFromKamokuCode:科目コード(自）]からキー押下でフォーカスが移る時のイベント
    ''' </summary> 
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKamokuCode.KeyExit
        Try
            '実行キーが【補助】、科目コード(自)が未入力の場合
            If (e.Key = CType(3, GrapeCity.Win.Input.ExitKeys)) _
                AndAlso (uclFromKamokuCode.DBValue Is DBNull.Value) Then
                '科目コード(至)をクリアする
                uclToKamokuCode.DBValue = DBNull.Value
                '科目名(至)をクリアする
                Me.txtToKamokuName.Clear()
                'フォームのエラープロパティをクリアする
                uclFromKamokuCode.ClearError()
                uclToKamokuCode.ClearError()
                '促し項目へ飛ぶ
                Me.SelectNextControl(uclToKamokuCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclFromKamokuCode:科目コード(自）]のガイドダイアログの確定時のイベント
    ''' </summary> 
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclFromKamokuCode.GuideSelected
        Try
            'フォーカス移動
            txtFromKamokuName.Text = uclFromKamokuCode.GetKamokuname()
            Me.SelectNextControl(uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclToKamokuCode:科目コード(至）]にフォーカスが移った時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Enter
        Try
            ' Same key setup as the From field, so paging works in either code field.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclToKamokuCode:科目コード(至）]からフォーカスが移る時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Leave
        Try
            ' Same reset as the From field's Leave.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclToKamokuCode:科目コード(至）]確定時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Validated
        Try
            '科目コードのModified=Falseならば処理を終了
            If (Not uclToKamokuCode.Modified) Then
                Return
            End If

            ' Cleared as on the From side, so the name is not fetched twice for one edit.
            uclToKamokuCode.Modified = False

            '科目名(至)を再表示する
            txtToKamokuName.Text = uclToKamokuCode.GetKamokuname()

        Catch ex As Exception
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage("科目コード(至)が確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclToKamokuCode:科目コード(至）]からキー押下でフォーカスが移る時のイベント
    ''' </summary>
    ''' <param name="sender">呼出し元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        Try
            '実行キーが【補助】、科目コード(至)が未入力の場合
            If (e.Key = CType(3, GrapeCity.Win.Input.ExitKeys)) _
                AndAlso (uclToKamokuCode.DBValue Is DBNull.Value) Then
                '科目コード(至)に科目コード(自)を復元する
                uclToKamokuCode.DBValue = uclFromKamokuCode.DBValue
                '科目名(至)に科目名(自)を復元する
                Me.txtToKamokuName.DBValue = Me.txtFromKamokuName.DBValue
                'フォームのエラープロパティをクリアする
                uclFromKamokuCode.ClearError()
                ' Both fields lose their error marks, because the copied range can no longer fail
                ' the blank checks in IsValidForm.
                uclToKamokuCode.ClearError()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [uclToKamokuCode:科目コード(至）]のガイドダイアログの確定時のイベント
    ''' </summary> 
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToKamokuCode.GuideSelected
        Try
            'フォーカス移動
            txtToKamokuName.Text = uclToKamokuCode.GetKamokuname()
            ' Sets the name from the chosen guide entry and moves focus past the To field.
            Me.SelectNextControl(uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' リッチクライアント入力チェック処理(form単位)
    ''' </summary>
    ''' <returns>True:入力チェック結果OK、False:入力チェック結果NG</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        'エラー解除
        uclFromKamokuCode.ClearError()
        ' Earlier error marks are removed so that only the failure found in this run stays marked.
        uclToKamokuCode.ClearError()

        '科目コード(自)が入力されていない時に科目コードを入力チェック
        If uclFromKamokuCode.DBValue Is DBNull.Value AndAlso _
            uclToKamokuCode.DBValue IsNot DBNull.Value Then
            '科目コードが入力されていません。
            uclFromKamokuCode.SetError()

            ' Reached only when From is blank and To is filled; when both are blank, both blank
            ' checks pass.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            uclFromKamokuCode.Focus()
            Return False
        End If

        '科目コード(至)が入力されていない時に科目コードを入力チェック
        If uclToKamokuCode.DBValue Is DBNull.Value AndAlso _
            uclFromKamokuCode.DBValue IsNot DBNull.Value Then
            '科目コードが入力されていません。
            uclToKamokuCode.SetError()

            ' Reached only when To is blank and From is filled.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            uclToKamokuCode.Focus()
            Return False
        End If

        'From To大小チェック
        If uclToKamokuCode.Text < uclFromKamokuCode.Text Then
            '科目コードの範囲が不正です。
            uclToKamokuCode.SetError()

            ' The range check compares the two Text values as strings rather than numbers, so From
            ' "90" with To "100" is rejected because "1" sorts before "9".
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToKamokuCode.Focus()
            Return False
        End If

        ' True when both fields are blank, or both are filled and To does not sort before From.
        Return True

    End Function

End Class
