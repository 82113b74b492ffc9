' Collects the output conditions for a report printed per account, on a form built on the shared
' print-instruction base. The output-kind radio buttons choose a period kind and push it into the
' from and to month editors. The account-mode radio buttons switch between all accounts, a from/to
' range, and a list of up to ten account slots. Each list slot unlocks only after the slot before
' it resolves to an account. Load fetches the advisory-client data, stores it for the
' KomonsakiInfo property, and sets m_isLoadStart so that later output-kind changes rerun
' InitOutputJigyoKbn. SF2 and SF3 are enabled only while a month or account field has focus, and
' F6 opens the print style dialog.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.SQLBuilder
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiShKamokuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase


#Region "コンポーネント参照"

    ''' <summary>
    ''' Gives the first row of the advisory-client data set that Load stored in m_KomonsakiInfo, or
    ''' Nothing if Load has not stored it yet. Taking row 0 assumes the loaded table holds at least
    ''' one row; any further rows are ignored.
    ''' </summary>
    Private ReadOnly Property KomonsakiInfo() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            If (Not Me.m_KomonsakiInfo Is Nothing) Then
                Return Me.m_KomonsakiInfo.M_CmmKomonsakiInfo(0)    'NONUPD
            Else
                Return Nothing
            End If
        End Get
    End Property

    '期区分プロパティ
    Private ReadOnly Property KiKbn() As KiKbn
        Get
            ' Turns the output-kind radio buttons into a period kind: optOutputKbn0 yields Hanki
            ' and optOutputKbn1 yields Nennji. The buttons are tested in that order.
            If Me.optOutputKbn0.Checked Then
                Return KiKbn.Hanki
            ElseIf Me.optOutputKbn1.Checked Then
                Return KiKbn.Nennji
            Else
                ' Neither button checked: an enum cannot hold Nothing, so Return Nothing hands
                ' back the enum's default zero value, not a null.
                Return Nothing
            End If
        End Get
    End Property

    '期首月プロパティ
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' The start month is read from the editor's DBValue and converted to Integer by
            ' NullReplace.NInt. ToTsuki reads the end editor in the same way.
            Return NullReplace.NInt(Me.uclFromOutputMonth.DBValue)
        End Get
    End Property

    '累計月数プロパティ
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' The month count is not computed here; it is whatever the start editor's GetTsukisu
            ' returns. ToTsukisu asks the end editor in the same way.
            Return Me.uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

    '期末月プロパティ
    Private ReadOnly Property ToTsuki() As Integer
        Get
            Return NullReplace.NInt(Me.uclToOutputMonth.DBValue)
        End Get
    End Property

    '累計月数プロパティ
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return Me.uclToOutputMonth.GetTsukisu()
        End Get
    End Property

    '科目コードテキストボックスコレクションプロパティ
    Private ReadOnly Property UclKamokuCode(ByVal i As Integer) As ZaiFwKamokuIDTextEditor
        Get
            ' Maps a 1-based slot number to one of the ten account-code editors so that loops can
            ' address them by index. Any number outside 1 to 10 gives Nothing, so callers must
            ' keep their index inside that range or fail when they use the result.
            Select Case i
                Case 1
                    Return Me.uclKamokuCode1
                Case 2
                    Return Me.uclKamokuCode2
                Case 3
                    Return Me.uclKamokuCode3
                Case 4
                    Return Me.uclKamokuCode4
                Case 5
                    Return Me.uclKamokuCode5
                Case 6
                    Return Me.uclKamokuCode6
                Case 7
                    Return Me.uclKamokuCode7
                Case 8
                    Return Me.uclKamokuCode8
                Case 9
                    Return Me.uclKamokuCode9
                Case 10
                    Return Me.uclKamokuCode10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

    '表示科目名称テキストボックスコレクションプロパティ
    Private ReadOnly Property TxtHyojiName(ByVal i As Integer) As JalnorexTextEditor
        Get
            ' Uses the same 1-based mapping for the name boxes paired with the code slots, so
            ' UclKamokuCode(i) and TxtHyojiName(i) always describe the same entry. Out-of-range
            ' numbers give Nothing here as well.
            Select Case i
                Case 1
                    Return Me.txtHyojiName1
                Case 2
                    Return Me.txtHyojiName2
                Case 3
                    Return Me.txtHyojiName3
                Case 4
                    Return Me.txtHyojiName4
                Case 5
                    Return Me.txtHyojiName5
                Case 6
                    Return Me.txtHyojiName6
                Case 7
                    Return Me.txtHyojiName7
                Case 8
                    Return Me.txtHyojiName8
                Case 9
                    Return Me.txtHyojiName9
                Case 10
                    Return Me.txtHyojiName10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property
#End Region

#Region "イベントハンドラ"

    '******************************************************************************************
    '処理概要   ：画面load時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub frmZaiShKamokuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters. The flag is raised first, then the slots are reset, then the client
        ' data is fetched, and InitOutputJigyoKbn runs last. Once m_isLoadStart is True, every
        ' later output-kind change reruns that initialisation.
        Try
            '個別初期化フラグON
            Me.m_isLoadStart = True

            '科目の押下可能をセット
            Me.UclKamokuCode(1).Enabled = True
            ' Only slot 1 starts usable. Slots 2 up to JigyoKbnAll are emptied and disabled, and
            ' each is unlocked later once the slot before it receives a valid code. Because
            ' UclKamokuCode maps only 1 to 10, this loop needs JigyoKbnAll to lie within that
            ' range.
            For i As Integer = 2 To JigyoKbnAll
                ' Clearing each value as well as disabling the slot means no code from an earlier
                ' state stays hidden in a locked slot.
                Me.UclKamokuCode(i).DBValue = DBNull.Value
                Me.UclKamokuCode(i).Enabled = False
            Next

            '顧問先情報の取得
            Dim KomonsakiInfo As New ZaiFwKomonsakiInfoLogicGW
            ' The local named KomonsakiInfo is the gateway object, not the property of the same
            ' name. The data set it returns for the current UserContext is kept in
            ' m_KomonsakiInfo, and the KomonsakiInfo property reads row 0 from there.
            Me.m_KomonsakiInfo = KomonsakiInfo.GetKomonsakiInfoData(Me.UserContext)

            '出力事業区分を選択
            Call InitOutputJigyoKbn()

        Catch ex As Exception
            ' A failure anywhere in loading is only reported in a message box. The form stays open
            ' with whatever state had been reached before the exception.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力区分変更　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) Handles optOutputKbn1.CheckedChanged, _
                                                                                 optOutputKbn0.CheckedChanged

        ' Both output-kind buttons share this handler. Switching raises it once for the button
        ' being cleared and once for the button being checked.
        Try
            'チェックされていない場合何もしない
            If (CType(sender, JalnorexRadioButton).Checked = False) Then
                ' Only the newly checked button goes past this point, so the work below runs once
                ' per switch, not twice.
                Exit Sub
            End If

            '期区分が変わると期首期末もイベントが発生してしまうので実装しない
            Me.uclFromOutputMonth.KiKbn = KiKbn
            ' The end editor gets the same value as the start editor, so both ends of the period
            ' always use one period kind.
            Me.uclToOutputMonth.KiKbn = KiKbn
            '個別初期化が呼ばれており、フォームフィールド上の事業区分が変わっている場合
            If Me.m_isLoadStart Then
                '事業区分を読み込んだ上でソートしコンボボックスをセットする
                InitOutputJigyoKbn()

            End If

        Catch ex As Exception
            ' Errors from either step are only reported. The editors may then keep the period kind
            ' from before the switch.
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)

        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月自　フォーカス取得時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        ' Each Enter handler on a month or account field sets the SF2Text and SF3Text captions and
        ' enables both keys. The matching Leave handler blanks and disables them again, so the
        ' keys are live only while such a field has focus.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月自　フォーカス喪失時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Leaving the start month resets both keys to empty captions and disabled.
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月自　ガイド選択時　イベントハンドラ
    '引数       ：[SelectData]　選択されたデータ群
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        ' Picking an entry from the guide moves focus forward in tab order: forward, tab stops
        ' only, nested controls included, wrapping at the end.
        Try
            '次の項目へ移動する
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月至　フォーカス取得時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            ' This is the same key set-up as the start month, repeated for the end month.
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月至　フォーカス喪失時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            ' This is the same key reset as the start month, repeated for the end month.
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月至　キー押下時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, _
                                         ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Enter on an empty end month copies the start month into it, so the default
            ' is a single-month period. Another exit key, or an end month that already has a
            ' value, leaves the field untouched.
            If e.Key = ExitKeys.Enter AndAlso Me.uclToOutputMonth.Value Is Nothing Then
                Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力月至　ガイド選択時　イベントハンドラ
    '引数       ：[SelectData]　選択されたデータ群
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        ' This is the same guide behaviour as the start month: the pick is followed by a forward
        ' move in tab order.
        Try
            '次の項目へ移動する
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：出力科目区分変更　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub optOutputKamoku_CheckedChanged(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles optOutputKamoku0.CheckedChanged, _
                                                                                    optOutputKamoku1.CheckedChanged, _
                                                                                    optOutputKamoku2.CheckedChanged
        ' Three mode buttons share this handler. As with the output-kind buttons, only the button
        ' that became checked does any work.
        Try
            'チェックされていない場合何もしない
            If (CType(sender, JalnorexRadioButton).Checked = False) Then
                Exit Sub
            End If

            '科目エラーを削除
            Me.uclFromKamokuCode.ClearError()
            Me.uclToKamokuCode.ClearError()

            ' Select Case True runs the first Case whose expression is True. The checked button
            ' therefore picks the branch.
            Select Case True
                '全ての科目
                Case optOutputKamoku0.Checked
                    ' All accounts: the ten-slot group is captioned with JogaiKamoku and the range
                    ' group is disabled.
                    gpbJogaiShiteiKamoku.Text = JogaiKamoku
                    gpbKamokuHanni.Enabled = False

                    '科目範囲指定
                Case optOutputKamoku1.Checked
                    ' Range mode: the slot group keeps the JogaiKamoku caption, and the range
                    ' group is enabled so that from/to codes can be entered.
                    gpbJogaiShiteiKamoku.Text = JogaiKamoku
                    gpbKamokuHanni.Enabled = True

                    '科目指定
                Case optOutputKamoku2.Checked
                    ' Specified mode: the same ten slots are relabelled with ShiteiKamoku rather
                    ' than replaced, and the range group is disabled again.
                    gpbJogaiShiteiKamoku.Text = ShiteiKamoku
                    gpbKamokuHanni.Enabled = False
                ' If no button is checked, the empty Case Else leaves the captions and the enabled
                ' state unchanged.
                Case Else

            End Select


        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(自)　フォーカス取得時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        ' This is the same SF2/SF3 set-up as the month fields, for the from-code of the range.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(自)　フォーカス喪失時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(自)　値確定時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromKamokuCode_Validated(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) Handles uclFromKamokuCode.Validated

        ' The name lookup runs only when the code was edited since the last validation.
        Try
            '変更点がない場合
            If Me.uclFromKamokuCode.Modified = False Then
                ' Modified is reset right after this check, so a later validation without new
                ' typing skips the lookup and keeps the shown name.
                Exit Sub
            End If

            '変更取消
            Me.uclFromKamokuCode.Modified = False

            '科目名設定
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(自)　補助キー押下時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromKamokuCode_HojoKeyExit(ByVal sender As Object, _
                                              ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKamokuCode.KeyExit
        ' On Enter, a from-code that holds a value ends this handler, and normal navigation
        ' carries on.
        Try
            '次の項目へ移動する
            If e.Key = ExitKeys.Enter Then
                If Not Me.uclFromKamokuCode.DBValue Is DBNull.Value Then
                    Exit Sub
                End If
                ' An empty from-code means the range is not used. The to-code and its name are
                ' cleared, and focus jumps straight to account slot 1, skipping the to field.
                Me.uclToKamokuCode.DBValue = DBNull.Value
                Me.txtToKamokuName.Clear()
                '次の項目へ移動
                Me.uclKamokuCode1.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(自)　ガイド選択時　イベントハンドラ
    '引数       ：[SelectData]　選択されたデータ群
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclFromKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromKamokuCode.GuideSelected
        ' After a guide pick the name is filled here straight from the editor rather than through
        ' the Validated handler, and focus then moves forward in tab order.
        Try
            'ガイドの結果をセット
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
            '次の項目へ移動する
            Me.SelectNextControl(Me.uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(至)　フォーカス取得時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToKamokuCode_Enter(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles uclToKamokuCode.Enter
        ' The to-code gets the same SF2/SF3 handling as the from-code.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(至)　フォーカス喪失時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToKamokuCode_Leave(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles uclToKamokuCode.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(至)　値確定時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToKamokuCode_Validated(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) Handles uclToKamokuCode.Validated
        ' The to-code uses the same Modified check and reset as the from-code before it looks up a
        ' name.
        Try
            '変更点がない場合
            If Me.uclToKamokuCode.Modified = False Then
                Exit Sub
            End If

            '変更取消
            Me.uclToKamokuCode.Modified = False

            '科目名設定
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(至)　補助キー押下時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToKamokuCode_HojoKeyExit(ByVal sender As Object, _
                                            ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        ' Enter on an empty to-code copies both the from-code and its name into it. A to-code that
        ' already has a value is left alone.
        Try
            '次の項目へ移動する
            If e.Key = ExitKeys.Enter Then
                If Not Me.uclToKamokuCode.DBValue Is DBNull.Value Then
                    Exit Sub
                End If
                ' Example: with 100 entered as the from-code, pressing Enter on a blank to-code
                ' gives the range 100 to 100, a single account. The value is copied as DBValue, so
                ' an empty from-code stays empty.
                Me.uclToKamokuCode.DBValue = Me.uclFromKamokuCode.DBValue
                Me.txtToKamokuName.DBValue = Me.txtFromKamokuName.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目コード(至)　ガイド選択時　イベントハンドラ
    '引数       ：[SelectData]　選択されたデータ群
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclToKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToKamokuCode.GuideSelected
        ' The to-code's guide pick fills its name and moves forward, like the from-code.
        Try
            'ガイドの結果をセット
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
            '次の項目へ移動する
            Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目　フォーカス取得時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclKamokuCode_Enter(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles uclKamokuCode1.Enter, _
                                                                         uclKamokuCode2.Enter, _
                                                                         uclKamokuCode3.Enter, _
                                                                         uclKamokuCode4.Enter, _
                                                                         uclKamokuCode5.Enter, _
                                                                         uclKamokuCode6.Enter, _
                                                                         uclKamokuCode7.Enter, _
                                                                         uclKamokuCode8.Enter, _
                                                                         uclKamokuCode9.Enter, _
                                                                         uclKamokuCode10.Enter
        ' All ten slots share these focus handlers, so every slot offers SF2 and SF3 only while it
        ' has focus.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目　フォーカス喪失時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclKamokuCode_Leave(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles uclKamokuCode1.Leave, _
                                                                         uclKamokuCode2.Leave, _
                                                                         uclKamokuCode3.Leave, _
                                                                         uclKamokuCode4.Leave, _
                                                                         uclKamokuCode5.Leave, _
                                                                         uclKamokuCode6.Leave, _
                                                                         uclKamokuCode7.Leave, _
                                                                         uclKamokuCode8.Leave, _
                                                                         uclKamokuCode9.Leave, _
                                                                         uclKamokuCode10.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードからフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目　値確定時　イベントハンドラ
    '引数       ：[sender]　イベント呼出し元、[e]　イベント発生時にシステム側から発生させるイベントの情報
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclKamokuCode_Validated(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) Handles uclKamokuCode1.Validated, _
                                                                             uclKamokuCode2.Validated, _
                                                                             uclKamokuCode3.Validated, _
                                                                             uclKamokuCode4.Validated, _
                                                                             uclKamokuCode5.Validated, _
                                                                             uclKamokuCode6.Validated, _
                                                                             uclKamokuCode7.Validated, _
                                                                             uclKamokuCode8.Validated, _
                                                                             uclKamokuCode9.Validated, _
                                                                             uclKamokuCode10.Validated
        ' All ten slots raise this Validated handler, so sender is the only way to tell which slot
        ' changed.
        Dim KamokuCode As ZaiFwKamokuIDTextEditor
        Try

            KamokuCode = CType(sender, ZaiFwKamokuIDTextEditor)

            '変更点がない場合
            If Not KamokuCode.Modified Then
                ' An unchanged slot is skipped; as in the range fields, Modified is cleared before
                ' the name lookup.
                Exit Sub
            End If

            '変更取消
            KamokuCode.Modified = False
            ' IndexOfKamokuCode converts the editor into its slot number. That number then picks
            ' both the paired name box and the next slot.
            Dim index As Integer = IndexOfKamokuCode(KamokuCode)
            ' The name box of the same slot receives the looked-up name, whether or not the code
            ' resolved to an account.
            Me.TxtHyojiName(index).Text = KamokuCode.GetKamokuname()
            '科目の値が存在する場合
            If KamokuCode.GetKamokuNaibuID.Equals(-1) = False Then
                '最大科目の入力でない場合、かつ、次の科目が押下可能でない場合、次の科目を押下可能に
                If index.Equals(JigyoKbnAll) = False AndAlso Me.UclKamokuCode(index + 1).Enabled = False Then
                    ' A GetKamokuNaibuID of -1 counts as no account, so the next slot stays
                    ' locked. Otherwise, unless this is the last slot (index equal to
                    ' JigyoKbnAll), a next slot that is still disabled is enabled and focused.
                    ' Example: a valid code in slot 3 while slot 4 is disabled enables slot 4 and
                    ' focuses it. Editing slot 3 again later finds slot 4 already enabled, so
                    ' focus is not moved. Emptying a slot never locks the slots after it.
                    Me.UclKamokuCode(index + 1).Enabled = True
                    '次の科目にフォーカス
                    Me.UclKamokuCode(index + 1).Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードが確定した時に例外が発生しました。", ex)

        End Try
    End Sub

    '******************************************************************************************
    '処理概要   ：科目　ガイド選択時　イベントハンドラ
    '引数       ：[SelectData]　選択されたデータ群
    '戻り値     ：
    '作成日     ：
    '更新       ：
    '更新日     ：
    '備考       ：
    '******************************************************************************************
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKamokuCode1.GuideSelected, _
                                                                                             uclKamokuCode2.GuideSelected, _
                                                                                             uclKamokuCode3.GuideSelected, _
                                                                                             uclKamokuCode4.GuideSelected, _
                                                                                             uclKamokuCode5.GuideSelected, _
                                                                                             uclKamokuCode6.GuideSelected, _
                                                                                             uclKamokuCode7.GuideSelected, _
                                                                                             uclKamokuCode8.GuideSelected, _
                                                                                             uclKamokuCode9.GuideSelected, _
                                                                                             uclKamokuCode10.GuideSelected
        Dim KamokuCode As ZaiFwKamokuIDTextEditor
        Dim index As Integer
        Try
            ' The guide event carries no sender, so the slot is taken from ActiveControl. This
            ' expects the guide to have been opened from the focused slot; any other active
            ' control makes the cast throw, which ends in the error message below.
            KamokuCode = CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
            ' The same slot number drives the name box, the account check and the possible unlock
            ' of the following slot.
            index = IndexOfKamokuCode(KamokuCode)

            '科目名称設定
            Me.TxtHyojiName(index).Text = Me.UclKamokuCode(index).GetKamokuname()
            '科目の値が存在する場合
            If KamokuCode.GetKamokuNaibuID.Equals(-1) = False Then
                '最大科目の入力でない場合、かつ、次の科目が押下可能でない場合、次の科目を押下可能に
                If index.Equals(JigyoKbnAll) = False AndAlso Me.UclKamokuCode(index + 1).Enabled = False Then
                    ' This is the same unlock rule as in Validated, but the next slot is not
                    ' focused here. Focus is moved by the SelectNextControl call below, which
                    ' follows tab order from the active control.
                    Me.UclKamokuCode(index + 1).Enabled = True
                End If
            End If
            '次の項目へ移動する
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドで項目を選択した時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' F6 opens the print style input dialog modally through FormController, with this form passed
    ''' as owner.
    ''' </summary>
    Private Sub frmZaiShKamokuOutput_F6KeyDown() Handles Me.F6KeyDown
        Try           '出力様式ダイヤログ
            ' The Using block disposes the dialog once ShowDialog returns, however the dialog was
            ' closed.
            Using diag As New Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2PrintStyleInput
                FormController.Instance.ShowDialog(diag, Me, Nothing)
            End Using
        Catch ex As Exception
            ' Failures while opening the dialog are only reported in a message box, and the form
            ' stays as it was.
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex)
        End Try
    End Sub
#End Region

End Class
