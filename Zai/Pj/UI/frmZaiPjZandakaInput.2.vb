' Runs a balance-entry form built on two spreadsheet grids: one laid out by month
' (shtProjectKamokuZandakaTsuki) and one by year and month (shtProjectKamokuZandakaRengetsu),
' alongside option buttons, an elapsed-month field and a lookup code box. Load fetches the initial
' and basic-setting data, prepares both sheets and leaves them locked. The option and focus
' handlers then reshape the view through helper methods of the class. Closing and F9 share one
' save path that writes the visible sheet into C_ZaiProjectGokeiZandaka, checks for changes and
' calls UpdateKamokuZandaka. The data and option handlers wrap their work in the shared
' isExecuting flag, so events raised during that work return early.
Option Explicit On

Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data.DB
Imports Jalnorex.Ixvorio.Framework.Data.Entity
Imports Jalnorex.Ixvorio.Framework.Data.Entity.FW2
Imports Jalnorex.Ixvorio.Framework.Library.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data.Find.Zanka
Imports Jalnorex.Ixvorio.Zai.Pj.Data.Find.Kamoku
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

Partial Public Class frmZaiPjZandakaInput
    Inherits frmZaiFwFormBase

#Region "プロパティ"

    ''' <summary>前月行番号</summary>
    Private Property BeforeTangetsuRowIndex() As Integer
        Get
            Return Me._beforeTangetsuRowIndex
        End Get
        Set(ByVal value As Integer)
            ' Repaints only when the index really changes. The outgoing row first gets the plain
            ' look back, then the incoming row gets the highlight, so moving between rows leaves
            ' only the new row marked by this property. VALUE_MINUS_ONE means "no row", and either
            ' repaint step is skipped for it, so assigning it clears the highlight without drawing
            ' a new one.
            If Not Me._beforeTangetsuRowIndex = value Then
                If Not Me._beforeTangetsuRowIndex = ZaiFwConst.VALUE_MINUS_ONE Then
                    '前月行番号が有効値の場合、枠線を青に、背景色を通常色に変更
                    ' フォーカスのある行の強調表示(枠線と背景色を変える)　前月
                    shtProjectKamokuZandakaTsuki.SetBorder(New Range(0, Me._beforeTangetsuRowIndex, 4, Me._beforeTangetsuRowIndex), New BorderLine(Color.SteelBlue, CType(7, BorderLineStyle)), Borders.All)
                    ' Only columns 0 and 1 get their background reset, although the border covers
                    ' columns 0 through 4 of the row.
                    shtProjectKamokuZandakaTsuki(0, Me._beforeTangetsuRowIndex).BackColor = Me.readOnlyColor
                    shtProjectKamokuZandakaTsuki(1, Me._beforeTangetsuRowIndex).BackColor = Me.readOnlyColor
                End If

                ' The field is updated between the two repaint blocks, so the first block acts on
                ' the old row and the second on the new one; swapping this order would repaint the
                ' same row twice.
                Me._beforeTangetsuRowIndex = value

                ' Same sentinel test as above: setting VALUE_MINUS_ONE leaves no row in the month
                ' sheet highlighted.
                If Not Me._beforeTangetsuRowIndex = ZaiFwConst.VALUE_MINUS_ONE Then
                    '前月行番号が有効値の場合、枠線をオレンジに、背景色をフォーカスのある色に変更
                    ' フォーカスのある行の強調表示(枠線と背景色を変える)　前月
                    shtProjectKamokuZandakaTsuki.SetBorder(New Range(0, Me._beforeTangetsuRowIndex, 4, Me._beforeTangetsuRowIndex), New BorderLine(Color.DarkOrange, CType(12, BorderLineStyle)), Borders.All)
                    shtProjectKamokuZandakaTsuki(0, Me._beforeTangetsuRowIndex).BackColor = Me.shtProjectKamokuZandakaTsuki.FocusBackColor
                    shtProjectKamokuZandakaTsuki(1, Me._beforeTangetsuRowIndex).BackColor = Me.shtProjectKamokuZandakaTsuki.FocusBackColor
                End If
            End If
        End Set
    End Property

    ''' <summary>前月行番号</summary>
    Private Property BeforeRengetsuRowIndex() As Integer
        Get
            Return Me._beforeRengetsuRowIndex
        End Get
        Set(ByVal value As Integer)
            ' Same two-step repaint as the month-sheet property, applied to the year-month sheet:
            ' the old row is restored first, then the new row is highlighted, and VALUE_MINUS_ONE
            ' skips either step.
            If Not Me._beforeRengetsuRowIndex = value Then
                If Not Me._beforeRengetsuRowIndex = ZaiFwConst.VALUE_MINUS_ONE Then
                    '前月行番号が有効値の場合、枠線を青に、背景色を通常色に変更
                    ' フォーカスのある行の強調表示(枠線と背景色を変える)　前月
                    shtProjectKamokuZandakaRengetsu.SetBorder(New Range(0, Me._beforeRengetsuRowIndex, 15, Me._beforeRengetsuRowIndex), New BorderLine(Color.SteelBlue, CType(7, BorderLineStyle)), Borders.All)
                    ' On this sheet the border spans columns 0 through 15, but only columns 0 and
                    ' 1 have their background changed.
                    shtProjectKamokuZandakaRengetsu(0, Me._beforeRengetsuRowIndex).BackColor = Me.readOnlyColor
                    shtProjectKamokuZandakaRengetsu(1, Me._beforeRengetsuRowIndex).BackColor = Me.readOnlyColor
                End If

                ' Assigned between the two blocks so that each block sees the right row index.
                Me._beforeRengetsuRowIndex = value

                If Not Me._beforeRengetsuRowIndex = ZaiFwConst.VALUE_MINUS_ONE Then
                    '前月行番号が有効値の場合、枠線をオレンジに、背景色をフォーカスのある色に変更
                    ' フォーカスのある行の強調表示(枠線と背景色を変える)　前月
                    shtProjectKamokuZandakaRengetsu.SetBorder(New Range(0, Me._beforeRengetsuRowIndex, 15, Me._beforeRengetsuRowIndex), New BorderLine(Color.DarkOrange, CType(12, BorderLineStyle)), Borders.All)
                    shtProjectKamokuZandakaRengetsu(0, Me._beforeRengetsuRowIndex).BackColor = Me.shtProjectKamokuZandakaRengetsu.FocusBackColor
                    shtProjectKamokuZandakaRengetsu(1, Me._beforeRengetsuRowIndex).BackColor = Me.shtProjectKamokuZandakaRengetsu.FocusBackColor
                End If
            End If
        End Set
    End Property

#End Region

#Region "画面イベントプロシージャ"

    ''' <summary>
    ''' 画面読込イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is raised first, so that control events fired while the form is being set up
        ' (option changes, focus moves) return immediately instead of running their own
        ' processing.
        Try
            Me.isExecuting = True

            'タスク排他を実施する場合は排他アウト項目等をチェックする
            If Not MyBase.IsSelfExclusive Then
                ' When the exclusivity check fails, loading stops before any data is fetched or
                ' either sheet is prepared.
                Exit Sub
            End If

            '初期情報取得処理
            Dim logicGw As New ZaiPjZandakaCalcLogicGW
            ' resultData is kept for the form's lifetime and released in the Disposed handler.
            Me.resultData = logicGw.GetData(Me.UserContext)
            logicGw = Nothing

            '月を描画
            Me.DrawTsuki()

            ' 基本情報データを取得
            Dim fwLogicGw As New ZaiFwBasicInfoLogicGW()
            ' basicInfoData is also held until the Disposed handler releases it; only the first
            ' row of M_ZaiBasicInfo is read below.
            Me.basicInfoData = fwLogicGw.GetBasicInfoData(Me.UserContext)

            ' 基本情報マスタの値を取得
            If basicInfoData.M_ZaiBasicInfo(0).IsShiwakeInputKaishiTsukiNull = False Then
                ' The start month is shown in the label, and the label text is then parsed back
                ' into an Integer for the lookup that follows.
                lblShiwakeInputKaishiTsuki.Text = basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki.ToString

                Dim shiwakeInputKaishiTsuki As Integer = CType(lblShiwakeInputKaishiTsuki.Text, Integer)

                ' 期首月を基に、期首月操作を取得
                For intCnt As Integer = 0 To 12 ' 1年分まで検索
                    ' Scans indexes 0 to 12 of C_ZaiTsukisu and takes Tsukisu from the first row
                    ' whose Tsuki equals the start month. If no row matches,
                    ' shiwakeInputKaishiTsukisu keeps whatever value it already held. A null start
                    ' month skips the whole lookup.
                    If tsukisuData.C_ZaiTsukisu(intCnt).Tsuki = shiwakeInputKaishiTsuki Then
                        Me.shiwakeInputKaishiTsukisu = tsukisuData.C_ZaiTsukisu(intCnt).Tsukisu
                        Exit For
                    End If
                Next
            End If

            'プロジェクトコードによってコントロールの使用可否を設定
            Me.SetEnabledForProjectCodeChanged(Me.uclProjectCode.Text)

            '経過月ユーザーコントロールの描画関連を設定
            Me.uclKeikaTsuki.IsDrawGuideFlg = False
            Me.uclKeikaTsuki.ZeroValid = True
            Me.uclKeikaTsuki.KiKbn = ZaiFwConst.KiKbn.Ki1

            '年月シートを初期化
            ' 月
            Me.shtProjectKamokuZandakaTsuki.Controller.InitSheet()
            ' Both sheets are prepared the same way: reset through their controller, Tab moves
            ' between cells, and every row is given the height of row 0 so the rows come out
            ' uniform.
            Me.shtProjectKamokuZandakaTsuki.Controller.IsCellMoveOnTab = True
            Me.shtProjectKamokuZandakaTsuki.Rows.SetAllRowsHeight(Me.shtProjectKamokuZandakaTsuki.Rows(0).Height)

            ' 年月
            Me.shtProjectKamokuZandakaRengetsu.Controller.InitSheet()
            Me.shtProjectKamokuZandakaRengetsu.Controller.IsCellMoveOnTab = True
            Me.shtProjectKamokuZandakaRengetsu.Rows.SetAllRowsHeight(Me.shtProjectKamokuZandakaRengetsu.Rows(0).Height)

            ' シートの表示パターンを格納
            Me.SetDrawPattern()

            'シートをクリアする
            Me.ClearSheet()

            ' When past data may not be edited, both sheets switch to a different EditType before
            ' they are cleared and locked.
            If MyBase.IsPastNoEdit Then
                ' 過去データの取扱いが禁止の場合、編集禁止に切り替える
                Me.shtProjectKamokuZandakaTsuki.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
                Me.shtProjectKamokuZandakaRengetsu.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
            End If

            '入力を禁止する
            Me.shtProjectKamokuZandakaTsuki.CellLock = True
            ' Both sheets end the load locked and protected whatever the past-edit setting, so no
            ' cell accepts input straight after loading.
            Me.shtProjectKamokuZandakaTsuki.Protect = True
            Me.shtProjectKamokuZandakaRengetsu.CellLock = True
            Me.shtProjectKamokuZandakaRengetsu.Protect = True

            ' Cleared here on success and in the Catch on failure, so later events are not blocked
            ' after a normal load.
            Me.isExecuting = False

        Catch ex As Exception
            ' The exception is reported in a message box and the flag is reset, so the form stays
            ' usable even though loading was incomplete.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 画面クロージングイベント
    ''' </summary>
    Private Sub frmZaiPjZandakaInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' If another handler is still running, closing goes ahead without saving: the event is not
        ' cancelled.
        Try
            ' ESC又はバツボタンによる終了処理
            If Me.isExecuting Then
                Exit Sub
            End If

            'タスク排他を実施する場合は排他アウト項目等をチェックする
            If MyBase.IsSelfExclusive Then

                'プロジェクトコードまたは経過月が入力エラーの場合
                If Me.uclProjectCode.IsError = True OrElse Me.uclKeikaTsuki.IsError = True Then
                    ' An input error in the project code or the elapsed month cancels the close,
                    ' so the form stays open for correction.
                    e.Cancel = True
                    Exit Sub
                End If

                ' The flag is held while the elapsed month is swapped. The value now in the field
                ' is set aside, and the value captured when the field last gained focus
                ' (keikaTsukiTaihi) is put back, so that writing and change detection run under
                ' that month. The set-aside value is restored afterwards.
                Me.isExecuting = True

                '経過月を待避する
                Dim keikaTsuki As Object = Me.uclKeikaTsuki.Value

                ' F9押下時に経過月が変わっているかもしれないので、元に戻す
                Me.uclKeikaTsuki.Value = keikaTsukiTaihi

                ' Saving happens only when the work dataset exists and holds at least one row;
                ' otherwise only the month swap-and-restore runs.
                If cKamokuZandakaData IsNot Nothing AndAlso 0 < Me.cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count Then
                    ' 明細に変更がおこわれた場合、CZaiProjectGokeiZandakaテーブルを更新
                    If Me.dgdProjectKamokuZandakaTsuki.Visible = True Then
                        '月を表示している場合
                        'CZaiProjectGokeiZandakaテーブルに書き込む
                        Me.WriteTsukiToCZaiKamokuZandaka()

                        ' isModified may already be True from earlier edits. Only when it is False
                        ' is the written sheet compared against its hidden columns. Either way,
                        ' the sheet is written into the dataset first.
                        If isModified = False Then
                            '隠し項目と明細を比較して、変更有無を判定する
                            isModified = Me.IsModifiedTsuki
                        End If

                    ElseIf Me.dgdProjectKamokuZandakaRengetsu.Visible = True Then
                        '年月を表示している場合
                        'CZaiProjectGokeiZandakaテーブルに書き込む
                        Me.WriteRengetsuToCZaiKamokuZandaka()

                        If isModified = False Then
                            '隠し項目と明細を比較して、変更有無を判定する
                            isModified = Me.IsModifiedRengetsu
                        End If
                    End If
                    ' 更新有りの場合
                    If isModified Then
                        ' CZaiProjectGokeiZandakaテーブルを更新
                        Me.UpdateKamokuZandaka()
                        ' 更新が成功した場合
                        If isUpdated Then
                            'プロジェクト原価計算区分("1":未計算)に設定する
                            Dim logicGw As New ZaiFwPjGenkaCalcLogicGW
                            ' The project cost-calculation class is reset only when
                            ' UpdateKamokuZandaka reported success through isUpdated. A failed
                            ' update leaves it untouched.
                            logicGw.SetProjectCalcKbn(Me.UserContext)
                            logicGw = Nothing
                        End If
                        ' Reset after the save attempt, so a later save starts from a fresh
                        ' comparison.
                        isModified = False
                    End If
                End If

                '経過月を元に戻す
                Me.uclKeikaTsuki.Value = keikaTsuki

                ' Cleared only inside the exclusive branch; when exclusivity is off, the handler
                ' does nothing beyond the early checks.
                Me.isExecuting = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            ' The close itself is not cancelled on an exception, so the form can still shut after
            ' the error is shown.
            Me.isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 破棄イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Each held dataset is disposed if present and then set to Nothing, and the saved values
        ' are cleared. Any exception raised while releasing is swallowed, because the form is
        ' already being torn down.
        Try
            If resultData IsNot Nothing Then
                resultData.Dispose()
            End If
            resultData = Nothing
            If tsukisuData IsNot Nothing Then
                tsukisuData.Dispose()
            End If
            tsukisuData = Nothing
            If basicInfoData IsNot Nothing Then
                basicInfoData.Dispose()
            End If
            basicInfoData = Nothing
            If cKamokuZandakaData IsNot Nothing Then
                cKamokuZandakaData.Dispose()
            End If
            cKamokuZandakaData = Nothing
            If miseiZanShukei IsNot Nothing Then
                miseiZanShukei.Dispose()
            End If
            miseiZanShukei = Nothing

            rengetsuKishuZandakaTaihi = Nothing
            rengetsuDataTaihi = Nothing
            rengetsuKessanTsukiTaihi = Nothing
            keikaTsukiTaihi = Nothing

            ' Dropping this reference clears the last of the saved state held by the form.
            miseiKojiZandakaRow = Nothing
        Catch ex As Exception
            '破棄中の例外は画面表示せず
        End Try
    End Sub

#End Region

#Region "F1～F12操作イベント"
#Region "F9押下イベント"
    ''' <summary>
    ''' F9押下イベント
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' Declared outside the Try so the Finally block can dispose the output form on every path,
        ' including when building or showing it throws.
        Dim frm As frmZaiPjZandakaOutput = Nothing
        Try
            'バリデーションを実行し、エラーが存在する場合には処理を実行しない
            If Me.Validate = False Then
                ' A failed validation stops the key before the flag is raised or anything is
                ' saved.
                Exit Sub
            End If

            ' A second F9, or any press while another handler runs, is ignored.
            If Me.isExecuting Then
                Exit Sub
            End If
            Me.isExecuting = True

            '経過月を待避する
            Dim keikaTsuki As Object = Me.uclKeikaTsuki.Value
            ' F9押下時に経過月が変わっているかもしれないので、元に戻す
            Me.uclKeikaTsuki.Value = keikaTsukiTaihi

            ' The same save sequence as closing (restore month, write visible sheet, compare,
            ' update), except that the cost-calculation class is not reset here.
            If cKamokuZandakaData IsNot Nothing AndAlso 0 < Me.cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count Then
                ' 明細に変更がおこわれた場合、CZaiProjectGokeiZandakaテーブルを更新
                If Me.dgdProjectKamokuZandakaTsuki.Visible = True Then
                    '月を表示している場合
                    'CZaiProjectGokeiZandakaテーブルに書き込む
                    Me.WriteTsukiToCZaiKamokuZandaka()

                    If isModified = False Then
                        '隠し項目と明細を比較して、変更有無を判定する
                        isModified = Me.IsModifiedTsuki
                    End If

                ElseIf Me.dgdProjectKamokuZandakaRengetsu.Visible = True Then
                    '年月を表示している場合
                    'CZaiProjectGokeiZandakaテーブルに書き込む
                    Me.WriteRengetsuToCZaiKamokuZandaka()

                    If isModified = False Then
                        '隠し項目と明細を比較して、変更有無を判定する
                        isModified = Me.IsModifiedRengetsu
                    End If

                End If
                ' 更新有りの場合
                If isModified Then
                    ' CZaiProjectGokeiZandakaテーブルを更新
                    Me.UpdateKamokuZandaka()
                    ' Cleared once the update has been attempted, so closing the form later does
                    ' not save the same changes again unless new edits set the flag.
                    isModified = False
                End If
            End If

            '経過月を元に戻す
            Me.uclKeikaTsuki.Value = keikaTsuki

            ' The output form gets the project code. The elapsed month is passed only in the first
            ' input style: the field's value when the second input method is chosen and the field
            ' is not Nothing, otherwise VALUE_MINUS_ONE. In any other input style KeikaMonth is
            ' left unset.
            frm = New frmZaiPjZandakaOutput()
            frm.ProjectCode = Me.uclProjectCode.Text
            If Me.optInputStyle0.Checked Then
                If Me.optInputMethod1.Checked AndAlso Me.uclKeikaTsuki.Value IsNot Nothing Then
                    frm.KeikaMonth = CType(Me.uclKeikaTsuki.Value, Integer)
                Else
                    frm.KeikaMonth = ZaiFwConst.VALUE_MINUS_ONE
                End If
            End If
            ' The dialog is modal, and isExecuting stays True until it returns.
            FormController.Instance.ShowDialog(frm, Me, Nothing)

            ' Cleared after the dialog closes; the output form itself is disposed in Finally.
            Me.isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:プロジェクト残高一覧表画面表示実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.isExecuting = False
        Finally
            ' Disposed whether the dialog closed normally or an exception occurred after it was
            ' created.
            If frm IsNot Nothing Then
                frm.Dispose()
            End If
        End Try
    End Sub
#End Region

#Region "F10押下イベント"
    ''' <summary>
    ''' F10押下時イベント
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Only moves focus; no data is checked or saved.
        Try
            '確認へフォーカスを移す
            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F11押下イベント"
    ''' <summary>
    ''' F11押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        ' Only moves focus; no data is checked or saved.
        Try
            '科目コードへフォーカスが移る（押下）
            Me.uclAtamadashiKamokuCode.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11:科目コードへ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F12押下イベント"
    ''' <summary>
    ''' F12押下イベント
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Closing is delegated to CloseMe. Any exception it lets escape is shown here.
        Try
            '終了実行
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF2押下時処理"
    ''' <summary>
    ''' SF2押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' Both lookup boxes are asked to page in turn, with no focus test in this handler. True
        ' pages forward; SF3 passes False for the same pair.
        Try
            '案内を一覧内で1ページ分前進する
            'プロジェクトコードで案内を一覧内で1ページ分前進（プロジェクトコードにフォーカスがある場合）
            Me.uclProjectCode.PageScroll(True)
            '頭出し科目コードで案内を一覧内で1ページ分前進(頭出し科目コードにフォーカスがある場合）
            Me.uclAtamadashiKamokuCode.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF3押下イベント"
    ''' <summary>
    ''' SF3押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Mirrors SF2 with False, paging the same two lookup boxes backward.
        Try
            '案内を一覧内で1ページ後退する
            'プロジェクトコードで案内を一覧内で1ページ分後退（プロジェクトコードにフォーカスがある場合）
            Me.uclProjectCode.PageScroll(False)
            '頭出し科目コードで案内を一覧内で1ページ後退(頭出し科目コードにフォーカスがある場合）
            Me.uclAtamadashiKamokuCode.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF6押下イベント"
    ''' <summary>
    ''' The sheet is chosen only by whether the month grid is visible; in every other state,
    ''' including neither grid visible, the year-month sheet is paged.
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' 表示している明細で分岐
            If dgdProjectKamokuZandakaTsuki.Visible Then
                '月を表示している場合
                Me.shtProjectKamokuZandakaTsuki.Controller.PageScroll(True)
            Else
                '年月を表示している場合
                Me.shtProjectKamokuZandakaRengetsu.Controller.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF7押下イベント"
    ''' <summary>
    ''' Same choice of sheet as SF6, paging backward.
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' 表示している明細で分岐
            If dgdProjectKamokuZandakaTsuki.Visible Then
                '月を表示している場合
                Me.shtProjectKamokuZandakaTsuki.Controller.PageScroll(False)
            Else
                '年月を表示している場合
                Me.shtProjectKamokuZandakaRengetsu.Controller.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF12押下時処理（すべての画面を閉じる）"
    ''' <summary>
    ''' すべての画面を閉じる
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        ' Closes every form through FormController; unlike F12, no save step runs in this handler.
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "コントロールの値が変更された場合"

#Region "入力形式"
    ''' <summary>
    ''' '入力形式変更イベント
    ''' </summary>
    Private Sub optInputStyle0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optInputStyle0.CheckedChanged
        '入力形式変更
        Try
            ' The whole change is skipped while another handler runs, so a style change made by
            ' code during load or saving does not reshape the screen.
            If Me.isExecuting Then
                Exit Sub
            End If

            Me.isExecuting = True

            ' CheckedChanged fires both when the option is checked and when it is unchecked, so
            ' the current Checked state decides which style SetInputStyle applies.
            If Me.optInputStyle0.Checked Then
                '入力形式を切り替え処理
                Me.SetInputStyle(True)
            Else
                '入力形式を切り替え処理
                Me.SetInputStyle(False)
            End If

            ' The cursor-movement setting is reapplied after every style switch, because the set
            ' of visible controls may have changed.
            Me.CursorIdoSettei()

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力形式変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub
#End Region

#Region "入力方法"
    ''' <summary>
    ''' 入力方法変更イベント
    ''' </summary>
    Private Sub optInputMethod0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optInputMethod0.CheckedChanged
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            Me.isExecuting = True

            ' One call handles both the check and the uncheck event of the option, so
            ' SetInputMethod must read the current option state itself.
            Me.SetInputMethod()

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力方法変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub
#End Region

#Region "経過月"
    ''' <summary>
    ''' 経過月にフォーカスが移動した時
    ''' </summary>
    Private Sub uclKeikaTsuki_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKeikaTsuki.Enter
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            ' While the field is in error, the saved value is not overwritten, so keikaTsukiTaihi
            ' keeps the last month captured on a clean entry; Closing and F9 restore that value.
            If Me.uclKeikaTsuki.IsError = True Then
                Exit Sub
            End If

            ' Raised around a single assignment so that no event fired by it runs other
            ' processing.
            Me.isExecuting = True

            'フォーカス移動前の経過月を退避
            Me.keikaTsukiTaihi = Me.uclKeikaTsuki.Value

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 経過月からフォーカスが移動した時
    ''' </summary>
    Private Sub uclKeikaTsuki_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKeikaTsuki.Validated
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            ' Applying the new elapsed month runs under the flag, so focus and value events it
            ' raises return early.
            Me.isExecuting = True

            '経過月変更処理
            Me.ChangeKeikaTsuki()

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月からフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub
#End Region

#Region "発生・残高"
    ''' <summary>
    ''' 発生・残高変更イベント
    ''' </summary>
    Private Sub optInputTanni0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optInputTanni0.CheckedChanged
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            Me.isExecuting = True

            ' Like the other option handlers, this runs on both check and uncheck, so
            ' SetInputTanni0 must read the option state itself.
            Me.SetInputTanni0()

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("発生・残高変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub
#End Region

#Region "頭出し科目コード"
    ''' <summary>
    ''' 頭出し科目コードにフォーカスが移動した時
    ''' </summary>
    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Enter
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            ' SF2/SF3 are enabled only while the lookup box has focus; the Validated handler below
            ' disables them again.
            Me.isExecuting = True

            ' 機能キー作成
            'SF2,SF3描画
            Me.SetEnabledSF2AndSF3(True)

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' 頭出し科目コードからフォーカスが移動した時
    ''' </summary>
    Private Sub uclAtamadashiKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Validated
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            Me.isExecuting = True

            ' 機能キー作成
            Me.SetEnabledSF2AndSF3(False)

            ' データグリッドが表示されて場合
            If Me.pnlCursorIdoSettei.Visible = False Then
                ' フォーカスコントロールがデータグリッドの場合
                If Me.ActiveControl.Name = Me.shtProjectKamokuZandakaTsuki.Name Then
                    ' データグリッドが表示されている場合
                    If Me.dgdProjectKamokuZandakaTsuki.Visible Then
                        Dim i As Integer = 0
                        Dim column As Integer = 0

                        ' The target column depends on the draw pattern: patterns 1 and 3 use
                        ' column 4, pattern 2 uses column 2, and any other pattern stays at column
                        ' 0.
                        If Me.sheetDrawPattern = 1 OrElse Me.sheetDrawPattern = 3 Then
                            column = 4
                        ElseIf Me.sheetDrawPattern = 2 Then
                            column = 2
                        End If

                        ' Looks for the first row whose cell in that column can be activated. For
                        ' example, with pattern 2 and rows 0 and 1 not activatable, row 2 is
                        ' activated at column 2. If no row qualifies, the active position is left
                        ' unchanged and i stays 0.
                        For ROW As Integer = 0 To Me.shtProjectKamokuZandakaTsuki.MaxRows - 1
                            If Me.shtProjectKamokuZandakaTsuki(column, ROW).CanActivate Then
                                Me.shtProjectKamokuZandakaTsuki.ActivePosition = New Position(column, ROW)
                                i = ROW
                                Exit For
                            End If
                        Next
                        ' Scrolls so that the chosen cell (or row 0 when no row qualified) sits at
                        ' the top left, then gives the sheet focus.
                        ZaiFw2GridUtility.ScrollTopLeft(Me.shtProjectKamokuZandakaTsuki, New Position(column, i))
                        shtProjectKamokuZandakaTsuki.Focus()
                    End If
                End If
            End If

            ' 頭出し科目コードリストを更新
            Me.SearchAtamaDashiKamokuCode()

            ' Cleared only after the list refresh; an exception is handled in the Catch, which
            ' also clears the flag.
            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 勘定科目ガイドが選択される事によってコードが変更された場合の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclAtamadashiKamokuCode.GuideSelected
        Try
            If Me.isExecuting Then
                Exit Sub
            End If

            ' After a guide pick, the list is refreshed first. SF2/SF3 are disabled only when
            ' focus is no longer in the box; if it stays there, the keys keep the state set on
            ' Enter.
            Me.isExecuting = True

            ' 頭出し科目コードリストを更新
            Me.SearchAtamaDashiKamokuCode()

            ' 頭出し科目コードにフォーカスがない場合
            If Me.ActiveControl IsNot Me.uclAtamadashiKamokuCode OrElse Me.uclAtamadashiKamokuCode.Focused = False Then

                ' 機能キー作成
                Me.SetEnabledSF2AndSF3(False)
            End If
            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイドが選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Me.isExecuting = False
        End Try
    End Sub

#End Region

#Region "カーソル移動設定"
    ''' <summary>
    ''' カーソル移動設定変更イベント
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            If Me.isExecuting Then
                Exit Sub
            End If
            Me.isExecuting = True

            ' Applies the chosen cursor-movement setting; the style handler makes the same call
            ' after each style switch.
            Me.CursorIdoSettei()

            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.isExecuting = False
        End Try
    End Sub

#End Region
#End Region

End Class
